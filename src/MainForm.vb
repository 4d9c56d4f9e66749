' Shows the recommendations table in a grid and keeps it refreshed from a table adapter while the
' network is reachable. The Boolean userrole decides whether the add, edit, delete and
' change-image buttons are enabled. The chosen language is stored in Language.txt beside the
' executable; two menu items whose CheckedChanged handlers keep each other exclusive rewrite that
' file and relabel the grid and buttons. Changing the selection starts a BackgroundWorker that
' downloads the row's image into the shared field tImage, and the completion handler shows it in
' PictureBox1. Edit copies the current row into the edit form, while delete and image change go
' through adapter calls that take the data set table.
Imports StockMarket.StockMarketDataSetTableAdapters
Public Class MainForm
    ''' <summary>
    ''' When True, enables the add, edit and delete buttons on load, on every timer tick and on
    ''' reload; the change-image button is set only on load.
    ''' </summary>
    Public userrole As Boolean
    Public userid As Long
    ''' <summary>
    ''' The refresh, the button states and the timer start all depend on the network check; without
    ''' a network at load the timer is never started, so the grid fills only after Reload.
    ''' </summary>
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If My.Computer.Network.IsAvailable = True Then
                Me.MainRecommendationsTableAdapter.RetreiveDataMainRecommendations(StockMarketDataSet.MainRecommendations, True)
                MainFormAddButton.Enabled = userrole
                MainFormEditButton.Enabled = userrole
                MainFormHistoryButton.Enabled = True
                MainFormSearchButton.Enabled = True
                MainFormDeleteButton.Enabled = userrole
                ChangeMainImage.Enabled = userrole
                Timer1.Start()
            Else
                MainFormAddButton.Enabled = False
                MainFormEditButton.Enabled = False
                MainFormHistoryButton.Enabled = False
                MainFormSearchButton.Enabled = False
                MainFormDeleteButton.Enabled = False
                ChangeMainImage.Enabled = False
                MsgBox("Please Check Your Internet Connection", MsgBoxStyle.Critical, "Missing Network Connection")
            End If

            ' A missing file is created with "EN" and English is checked; the Checked change fires
            ' ENToolStripMenuItem_CheckedChanged, which relabels the UI and writes the file again
            ' before the early Return.
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\Language.txt") = False Then
                My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\Language.txt", "EN", False)
                ENToolStripMenuItem.Checked = True
                Return
            End If
            Dim filetext As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath + "\Language.txt")
            ' The comparison is exact, so any other content, including "AR" followed by a line
            ' break, falls back to English.
            If filetext = "AR" Then
                ARToolStripMenuItem.Checked = True
            Else
                ENToolStripMenuItem.Checked = True
            End If
        Catch ex As Exception
            Errormsg(ex, sender, Me)
        End Try
    End Sub
    ''' <summary>
    ''' Runs from ENToolStripMenuItem_CheckedChanged; it saves the choice first, so the next load
    ''' restores English.
    ''' </summary>
    Public Sub EnglishLanguage()
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\Language.txt", "EN", False)
        MainRecommendationsName.HeaderText = "Name"
        MainRecommendationsOpenDate.HeaderText = "Open Date"
        MainRecommendationsPurchasePrice.HeaderText = "Buy Price"
        MainRecommendationsSellPrice.HeaderText = "Sell Price"
        MainRecommendationsStopLoss.HeaderText = "Stop Loss"
        MainRecommendationsCurrentPrice.HeaderText = "Current Price"
        MainRecommendationsChangeRatio.HeaderText = "Change Ratio"
        MainRecommendationsTarget.HeaderText = "Target"
        MainXAge.HeaderText = "X-Age"
        MainFormAddButton.Text = "Add New"
        MainFormEditButton.Text = "Edit"
        MainFormSearchButton.Text = "Search"
        MainFormHistoryButton.Text = "History"
        MainFormDeleteButton.Text = "Delete"

    End Sub
    ''' <summary>
    ''' Arabic counterpart of EnglishLanguage; it relabels the same columns and buttons, so a
    ''' control added to one routine needs a caption in the other too.
    ''' </summary>
    Public Sub ArabicLanguage()
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\Language.txt", "AR", False)
        MainRecommendationsName.HeaderText = "الاسم"
        MainRecommendationsOpenDate.HeaderText = "تاريخ الشراء"
        MainRecommendationsPurchasePrice.HeaderText = "سعر الشراء"
        MainRecommendationsSellPrice.HeaderText = "سعر البيع"
        MainRecommendationsStopLoss.HeaderText = "وقف الخسارة"
        MainRecommendationsCurrentPrice.HeaderText = "السعر الحالي"
        MainRecommendationsChangeRatio.HeaderText = "نسبة التغير"
        MainRecommendationsTarget.HeaderText = "هدف"
        MainXAge.HeaderText = "نوع التوصية"
        MainFormAddButton.Text = "إضافة جديد"
        MainFormEditButton.Text = "تعديل"
        MainFormSearchButton.Text = "بحث"
        MainFormHistoryButton.Text = "السجل"
        MainFormDeleteButton.Text = "الغاء"
    End Sub
    ''' <summary>
    ''' Written by DoWork on the worker thread and read by RunWorkerCompleted on the UI thread; when
    ''' DoWork assigns nothing, the previously loaded image is shown again.
    ''' </summary>
    Dim tImage As Bitmap = My.Resources.StockEmpty
    Private Sub MainFormHistoryButton_Click(sender As Object, e As EventArgs) Handles MainFormHistoryButton.Click
        History.Show()
    End Sub

    Private Sub MainFormAddButton_Click(sender As Object, e As EventArgs) Handles MainFormAddButton.Click
        AddMainRecommendationsForm.Show()

    End Sub

    ''' <summary>
    ''' End stops the whole process, so closing this window also closes every other open form.
    ''' </summary>
    Private Sub MainForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        End
    End Sub
    ''' <summary>
    ''' The guard passes with a single selected cell, but every value comes from CurrentRow, so only
    ''' one row is edited even with several rows selected.
    ''' </summary>
    Private Sub MainFormEditButton_Click(sender As Object, e As EventArgs) Handles MainFormEditButton.Click
        Try
            If MainRecommendationsDataGridView.SelectedRows.Count > 0 Or MainRecommendationsDataGridView.SelectedCells.Count > 0 Then
                EditMainRecommendationsForm.MainImageText = MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsImage.Name).Value
                ' Show comes before Tag and the fields are assigned, so if this first Show raises
                ' the edit form's Load, that handler sees only MainImageText.
                EditMainRecommendationsForm.Show()
                EditMainRecommendationsForm.Tag = MainRecommendationsDataGridView.CurrentRow.Cells(MainIDColumn.Name).Value
                EditMainRecommendationsForm.NameTextBox.Text = MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsName.Name).Value
                Dim State As String = "Open"
                ' A cleared State cell gives the text "Close"; any other value gives "Open".
                If MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsState.Name).Value = False Then State = "Close"
                EditMainRecommendationsForm.StateComboBox.Text = State
                ' The same open-date cell feeds both the date control and the time control below.
                EditMainRecommendationsForm.OpenDateTextBox.Value = DateTime.Parse(MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsOpenDate.Name).Value)
                EditMainRecommendationsForm.TimeTextBox.Value = DateTime.Parse(MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsOpenDate.Name).Value)
                ' Decimal.Round uses banker's rounding here: 12.345 becomes 12.34 and 12.355
                ' becomes 12.36; an empty cell makes Parse throw, which lands in the Catch with
                ' the edit form already shown.
                EditMainRecommendationsForm.PurchasePriceTextBox.Text = Decimal.Round(Decimal.Parse(MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsPurchasePrice.Name).Value), 2)
                EditMainRecommendationsForm.ChangeRatioTextBox.Text = Decimal.Round(Decimal.Parse(MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsChangeRatio.Name).Value), 2)
                EditMainRecommendationsForm.StopLossTextBox.Text = Decimal.Round(Decimal.Parse(MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsStopLoss.Name).Value), 2)
                EditMainRecommendationsForm.CurrentPriceTextBox.Text = Decimal.Round(Decimal.Parse(MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsCurrentPrice.Name).Value), 2)
                EditMainRecommendationsForm.ClosePriceTextBox.Text = Decimal.Round(Decimal.Parse(MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsClosePrice.Name).Value), 2)
                EditMainRecommendationsForm.CloseChangeRatioTextBox.Text = Decimal.Round(Decimal.Parse(MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsCloseChangeRatio.Name).Value), 2)
                ' An empty close-date cell makes Parse throw, leaving the later fields of the edit
                ' form unfilled.
                EditMainRecommendationsForm.CloseDateTextBox.Value = DateTime.Parse(MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsCloseDate.Name).Value)
                EditMainRecommendationsForm.CloseTimeTextBox.Value = DateTime.Parse(MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsCloseDate.Name).Value)
                EditMainRecommendationsForm.TargetTextBox.Text = MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsTarget.Name).Value
                EditMainRecommendationsForm.XAgeComboBox.Text = MainRecommendationsDataGridView.CurrentRow.Cells(MainXAge.Name).Value
            Else
                MsgBox("Please Select at least one cell or one row!", MsgBoxStyle.Critical, "Missing input")
            End If
        Catch ex As Exception
            Errormsg(ex, sender, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Requires a network, a selection and a Yes answer, in that order, before anything is deleted.
    ''' </summary>
    Private Sub MainFormDeleteButton_Click(sender As Object, e As EventArgs) Handles MainFormDeleteButton.Click
        Try
            If My.Computer.Network.IsAvailable = True Then
                If MainRecommendationsDataGridView.SelectedRows.Count > 0 Or MainRecommendationsDataGridView.SelectedCells.Count > 0 Then
                    If MessageBox.Show("Are You Sure You Want to Delete This Data?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                        ' The ID is taken from CurrentRow, so one row is deleted even when several
                        ' rows are selected.
                        Dim ID As Long = MainRecommendationsDataGridView.CurrentRow.Cells(MainIDColumn.Name).Value
                        Me.MainRecommendationsTableAdapter.DeleteMainRecommendations(StockMarketDataSet.MainRecommendations, ID, True)
                    End If
                Else
                    MsgBox("Please Select at least one cell or one row!", MsgBoxStyle.Critical, "Missing input")
                End If
            Else
                MsgBox("Please Check Your Internet Connection", MsgBoxStyle.Critical, "Missing Network Connection")

            End If
        Catch ex As Exception
            Errormsg(ex, sender, Me)
        End Try
    End Sub

    Private Sub MainFormSearchButton_Click(sender As Object, e As EventArgs) Handles MainFormSearchButton.Click
        SearchForm.Show()
    End Sub

    ''' <summary>
    ''' Nothing is passed to the sub-recommendations form here; the checks only stop it from opening
    ''' without a network or a selection.
    ''' </summary>
    Private Sub MainRecommendationsDataGridView_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles MainRecommendationsDataGridView.CellMouseDoubleClick
        Try
            If My.Computer.Network.IsAvailable = True Then
                If MainRecommendationsDataGridView.SelectedRows.Count > 0 Or MainRecommendationsDataGridView.SelectedCells.Count > 0 Then
                    SubRecommendationsForm.Show()
                Else
                    MsgBox("Please Select at least one cell or one row!", MsgBoxStyle.Critical, "Missing input")
                End If
            Else
                MsgBox("Please Check Your Internet Connection", MsgBoxStyle.Critical, "Missing Network Connection")

            End If
        Catch ex As Exception
            Errormsg(ex, sender, Me)
        End Try

    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        AboutForm.ShowDialog()
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        Try
            If My.Computer.Network.IsAvailable = True Then
                Dim webrequest As System.Net.HttpWebRequest = System.Net.WebRequest.Create("https://updates.example/stockapp/Version")
                Dim webresponse As System.Net.HttpWebResponse = webrequest.GetResponse
                Dim strmreader As New IO.StreamReader(webresponse.GetResponseStream)
                Dim versiontext As String = strmreader.ReadToEnd
                strmreader.Close()
                ' Text that is not a valid version makes the constructor throw, which is reported
                ' through Errormsg.
                Dim newversion As New Version(versiontext)
                Dim thisversion As New Version(Application.ProductVersion)
                If newversion > thisversion Then
                    updateform.ShowDialog()
                Else
                    MsgBox("You have the latest version", MsgBoxStyle.Information, "Update information")
                End If
            Else
                MsgBox("Please check your network!", vbCritical, "Network unavailable")
            End If

        Catch ex As Exception
            Errormsg(ex, sender, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Checking AR unchecks EN; that change fires EN's handler with Checked False, which does
    ''' nothing, so only ArabicLanguage runs.
    ''' </summary>
    Private Sub ARToolStripMenuItem_CheckedChanged(sender As Object, e As EventArgs) Handles ARToolStripMenuItem.CheckedChanged
        If ARToolStripMenuItem.Checked = True Then
            ENToolStripMenuItem.Checked = False
            ArabicLanguage()
            Return
        End If

    End Sub

    ''' <summary>
    ''' Mirror of the AR handler: only the newly checked item applies its language and saves it.
    ''' </summary>
    Private Sub ENToolStripMenuItem_CheckedChanged(sender As Object, e As EventArgs) Handles ENToolStripMenuItem.CheckedChanged
        If ENToolStripMenuItem.Checked = True Then
            ARToolStripMenuItem.Checked = False
            EnglishLanguage()
            Return
        End If
    End Sub

    ''' <summary>
    ''' Clicking AR while EN is checked sets AR's Checked, which runs the handler pair above; when
    ''' AR is already checked, nothing is set here.
    ''' </summary>
    Private Sub ARToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ARToolStripMenuItem.Click
        If ENToolStripMenuItem.Checked = True Then ARToolStripMenuItem.Checked = True
    End Sub

    ''' <summary>
    ''' Same as the AR click handler with the roles swapped.
    ''' </summary>
    Private Sub ENToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ENToolStripMenuItem.Click
        If ARToolStripMenuItem.Checked = True Then ENToolStripMenuItem.Checked = True
    End Sub
    ''' <summary>
    ''' RunWorkerAsync throws while the worker is busy, so a running load is cancelled and the loop
    ''' pumps messages until it ends; DoWork never reads CancellationPending, so the wait lasts
    ''' until the current download finishes.
    ''' </summary>
    Private Sub MainRecommendationsDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles MainRecommendationsDataGridView.SelectionChanged

        Try
            If BackgroundLoadImages.IsBusy Then BackgroundLoadImages.CancelAsync()
            While BackgroundLoadImages.IsBusy
                Application.DoEvents()
            End While
            ' The loading image stays until RunWorkerCompleted puts tImage in its place.
            PictureBox1.Image = My.Resources.Loading
            ' The grid is read here, on the UI thread: the worker gets the image name, or Nothing with no selection.
            BackgroundLoadImages.RunWorkerAsync(If(MainRecommendationsDataGridView.SelectedRows.Count > 0 Or MainRecommendationsDataGridView.SelectedCells.Count > 0, MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsImage.Name).Value, Nothing))
        Catch ex As Exception
            ' An error while starting the load shows the empty image so the loading image does not
            ' stay.
            PictureBox1.Image = My.Resources.StockEmpty
            Errormsg(ex, sender, Me)
        End Try
    End Sub

    Private Sub StatisticsButton_Click(sender As Object, e As EventArgs) Handles StatisticsButton.Click
        StatisticsForm.Show()
    End Sub

    ''' <summary>
    ''' Repeats the load-time refresh on each tick, except the change-image button; with no network,
    ''' every tick disables the buttons and shows the message box again.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            If My.Computer.Network.IsAvailable = True Then
                Me.MainRecommendationsTableAdapter.RetreiveDataMainRecommendations(StockMarketDataSet.MainRecommendations, True)
                MainFormAddButton.Enabled = userrole
                MainFormEditButton.Enabled = userrole
                MainFormHistoryButton.Enabled = True
                MainFormSearchButton.Enabled = True
                MainFormDeleteButton.Enabled = userrole
            Else
                MainFormAddButton.Enabled = False
                MainFormEditButton.Enabled = False
                MainFormHistoryButton.Enabled = False
                MainFormSearchButton.Enabled = False
                MainFormDeleteButton.Enabled = False
                MsgBox("Please Check Your Internet Connection", MsgBoxStyle.Critical, "Missing Network Connection")
            End If
        Catch ex As Exception
            Errormsg(ex, sender, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Same refresh as a timer tick, run on demand; it does not start the timer.
    ''' </summary>
    Private Sub ReloadButton_Click(sender As Object, e As EventArgs) Handles ReloadButton.Click
        Try
            If My.Computer.Network.IsAvailable = True Then
                Me.MainRecommendationsTableAdapter.RetreiveDataMainRecommendations(StockMarketDataSet.MainRecommendations, True)
                MainFormAddButton.Enabled = userrole
                MainFormEditButton.Enabled = userrole
                MainFormHistoryButton.Enabled = True
                MainFormSearchButton.Enabled = True
                MainFormDeleteButton.Enabled = userrole
            Else
                MainFormAddButton.Enabled = False
                MainFormEditButton.Enabled = False
                MainFormHistoryButton.Enabled = False
                MainFormSearchButton.Enabled = False
                MainFormDeleteButton.Enabled = False
                MsgBox("Please Check Your Internet Connection", MsgBoxStyle.Critical, "Missing Network Connection")

            End If

        Catch ex As Exception
            Errormsg(ex, sender, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the worker thread: a Nothing argument or no network leaves tImage as it was, DBNull
    ''' or an empty name give the empty image, and any other name is downloaded from the fixed image
    ''' folder and decoded.
    ''' </summary>
    Private Sub BackgroundLoadImages_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundLoadImages.DoWork
        Try
            If My.Computer.Network.IsAvailable = True Then
                If e.Argument IsNot Nothing Then
                    Dim img As Object = e.Argument
                    If IsDBNull(img) = False Then
                        ' img is typed Object, so this comparison is made at run time as a string
                        ' comparison.
                        If img <> "" Then
                            Using wc As New Net.WebClient
                                tImage = Image.FromStream(New IO.MemoryStream(wc.DownloadData("https://updates.example/stockapp/Images/" & img.ToString)))
                            End Using
                        Else
                            tImage = My.Resources.StockEmpty
                        End If
                    Else
                        tImage = My.Resources.StockEmpty
                    End If
                End If

            End If
        Catch ex As Exception
            ' Any download or decode failure shows the empty image instead of a broken one.
            tImage = My.Resources.StockEmpty
            Errormsg(ex, sender, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Raised on the UI thread, so it is the only place the downloaded image is put into the
    ''' PictureBox.
    ''' </summary>
    Private Sub BackgroundLoadImages_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundLoadImages.RunWorkerCompleted
        PictureBox1.Image = tImage
    End Sub

    ''' <summary>
    ''' Shows whatever is currently displayed, including the loading or empty image, in the
    ''' LoadImage window.
    ''' </summary>
    Private Sub PictureBox1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDoubleClick
        LoadImage.Show()
        LoadImage.PictureBox1.Image = PictureBox1.Image
    End Sub

    ''' <summary>
    ''' The ID is read before the file dialog opens, so the row selected when the button was clicked
    ''' is the one that changes.
    ''' </summary>
    Private Sub ChangeMainImage_Click(sender As Object, e As EventArgs) Handles ChangeMainImage.Click
        Try
            If My.Computer.Network.IsAvailable = True Then
                If MainRecommendationsDataGridView.SelectedRows.Count > 0 Or MainRecommendationsDataGridView.SelectedCells.Count > 0 Then
                    Dim ID As Long = MainRecommendationsDataGridView.CurrentRow.Cells(MainIDColumn.Name).Value
                    If OpenFileDialogImages.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' Only the file name, without its folder or contents, goes to ChangeImage;
                        ' the image loader later requests that name from the image folder.
                        Dim imgname As String = IO.Path.GetFileName(OpenFileDialogImages.FileName)
                        If imgname <> "" Then
                            Me.MainRecommendationsTableAdapter.ChangeImage(StockMarketDataSet.MainRecommendations, ID, imgname, True)
                        Else
                            MsgBox("Invalid image name", MsgBoxStyle.Critical, "Inavlid Input")

                        End If
                    Else
                        ' Cancelling the dialog ends the handler without a message.
                        Return
                    End If
                Else
                    MsgBox("Please Select at least one cell or one row!", MsgBoxStyle.Critical, "Missing input")
                End If
            Else
                MsgBox("Please Check Your Internet Connection", MsgBoxStyle.Critical, "Missing Network Connection")
            End If
        Catch ex As Exception
            Errormsg(ex, sender, Me)
        End Try

    End Sub
End Class
