' Shows the sub-recommendations that belong to the main recommendation selected in MainForm, and
' lets the user add, edit, search, delete them and change their image. Load reads the parent ID
' from MainForm's grid and fills the table through the table adapter. Each selection change in the
' grid starts a background worker that downloads the row's image by name. The worker stores the
' image in the shared field tImage, and the completion handler copies it to the picture box on the
' UI thread.
Imports System.IO
Imports System.ComponentModel
Public Class SubRecommendationsForm
    Public MainID As Long
    ''' <summary>
    ''' Written by the worker thread and read in RunWorkerCompleted. The worker leaves it unchanged
    ''' when offline or when no row is selected, so the picture box then shows the last image again.
    ''' </summary>
    Dim tImage As Bitmap = My.Resources.StockEmpty

    Private Sub SubRecommendationsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If My.Computer.Network.IsAvailable Then
                ' MainForm's grid must have a current row here. Its MainID cell decides which
                ' sub-recommendations are loaded.
                MainID = MainForm.MainRecommendationsDataGridView.CurrentRow.Cells(MainForm.MainIDColumn.Name).Value
                SubRecommendationsTableAdapter.RetreiveDataSubRecommendations(StockMarketDataSet.SubRecommendations, Me.MainID)
                ' The role flag from MainForm decides the editing buttons. Search stays enabled
                ' for every user while online.
                SubAddButton.Enabled = MainForm.userrole
                SubEditButton.Enabled = MainForm.userrole
                SubSearchButton.Enabled = True
                SubDeleteButton.Enabled = MainForm.userrole
                ChangeSubImage.Enabled = MainForm.userrole
            Else
                MsgBox("Please Check Your Internet Connection", MsgBoxStyle.Critical, "Missing Network Connection")
                SubAddButton.Enabled = False
                SubEditButton.Enabled = False
                SubSearchButton.Enabled = False
                SubDeleteButton.Enabled = False
                ChangeSubImage.Enabled = False
            End If
        Catch ex As Exception
            Errormsg(ex, sender, Me)
        End Try
        ' Only a file containing exactly "AR" selects Arabic. Any other content selects English.
        If My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\Language.txt") = "AR" Then
            ArabicLanguage()
        Else
            EnglishLanguage()
        End If
    End Sub

    Public Sub EnglishLanguage()
        SubDescription.HeaderText = "Description"
        SubDate.HeaderText = "Date"
        SubAddButton.Text = "Add New"
        SubEditButton.Text = "Edit"
        SubSearchButton.Text = "Search"
        SubDeleteButton.Text = "Delete"
    End Sub

    Public Sub ArabicLanguage()
        SubDescription.HeaderText = "الوصف"
        SubDate.HeaderText = "التاريخ"
        SubAddButton.Text = "إضافة جديد"
        SubEditButton.Text = "تعديل"
        SubSearchButton.Text = "بحث"
        SubDeleteButton.Text = "الغاء"
    End Sub

    Private Sub SubSearchButton_Click(sender As Object, e As EventArgs) Handles SubSearchButton.Click
        SubSearchForm.Show()
    End Sub

    Private Sub SubEditButton_Click(sender As Object, e As EventArgs) Handles SubEditButton.Click
        Try
            ' One selected cell is enough. After that only the current row is used, even when
            ' several rows are selected.
            If SubRecommendationsDataGridView.SelectedRows.Count > 0 Or SubRecommendationsDataGridView.SelectedCells.Count > 0 Then
                ' The ID fields are set before Show. The text boxes are filled after it, so these
                ' row values overwrite anything the form's Load puts in them.
                EditSubRecommendationForm.SubID = SubRecommendationsDataGridView.CurrentRow.Cells(SubID.Name).Value
                EditSubRecommendationForm.MainID = SubRecommendationsDataGridView.CurrentRow.Cells(SubMainID.Name).Value
                EditSubRecommendationForm.ImageText = SubRecommendationsDataGridView.CurrentRow.Cells(SubImage.Name).Value
                EditSubRecommendationForm.Show()
                EditSubRecommendationForm.DescriptionTextBox.Text = SubRecommendationsDataGridView.CurrentRow.Cells(SubDescription.Name).Value
                ' Both pickers receive the same full date-time parsed from the one cell. Each
                ' control shows its own part of that value.
                EditSubRecommendationForm.DateTextBox.Value = DateTime.Parse(SubRecommendationsDataGridView.CurrentRow.Cells(SubDate.Name).Value)
                EditSubRecommendationForm.TimeTextBox.Value = DateTime.Parse(SubRecommendationsDataGridView.CurrentRow.Cells(SubDate.Name).Value)
            Else
                MsgBox("Please Select at least one cell or one row!", MsgBoxStyle.Critical, "Missing input")
            End If
        Catch ex As Exception
            Errormsg(ex, sender, Me)
        End Try
    End Sub

    Private Sub SubAddButton_Click(sender As Object, e As EventArgs) Handles SubAddButton.Click
        AddSubRecommendations.Show()
    End Sub

    Private Sub SubDeleteButton_Click(sender As Object, e As EventArgs) Handles SubDeleteButton.Click
        Try
            If My.Computer.Network.IsAvailable Then
                If SubRecommendationsDataGridView.SelectedRows.Count > 0 Or SubRecommendationsDataGridView.SelectedCells.Count > 0 Then
                    If MessageBox.Show("Are You Sure You Want to Delete This Data?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                        Dim recordID As Long
                        ' Only the current row's ID is deleted, so a multi-row selection still
                        ' removes a single record.
                        recordID = SubRecommendationsDataGridView.CurrentRow.Cells(SubID.Name).Value
                        SubRecommendationsTableAdapter.DeleteSubrecommendations(StockMarketDataSet.SubRecommendations, recordID, Nothing)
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

    Private Sub SubRecommendationsDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles SubRecommendationsDataGridView.SelectionChanged
        Try
            ' CancelAsync only requests cancellation. The loop pumps messages until the running
            ' worker has actually finished, because RunWorkerAsync may not start while it is busy.
            If BackgroundLoadImages.IsBusy Then
                BackgroundLoadImages.CancelAsync()
            End If
            While BackgroundLoadImages.IsBusy
                System.Windows.Forms.Application.DoEvents()
            End While
            ' The loading picture stays visible until RunWorkerCompleted replaces it with tImage.
            PictureBox1.Image = My.Resources.Loading
            ' The grid is read here, on the UI thread: the worker gets the image name, or Nothing with no selection.
            BackgroundLoadImages.RunWorkerAsync(If(SubRecommendationsDataGridView.SelectedRows.Count > 0 Or SubRecommendationsDataGridView.SelectedCells.Count > 0, SubRecommendationsDataGridView.CurrentRow.Cells(SubImage.Name).Value, Nothing))
        Catch ex As Exception
            ' If starting the worker fails, the placeholder is restored, because no completion
            ' event will follow.
            PictureBox1.Image = My.Resources.StockEmpty
            Errormsg(ex, sender, Me)
        End Try
    End Sub

    Private Sub BackgroundLoadImages_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundLoadImages.DoWork
        Try
            If My.Computer.Network.IsAvailable Then
                If e.Argument IsNot Nothing Then
                    Dim img As Object
                    img = e.Argument
                    ' A database null and an empty name both give the stock empty image. Only a
                    ' non-empty name is downloaded.
                    If Not IsDBNull(img) Then
                        If img <> "" Then
                            Using client As New System.Net.WebClient
                                ' The image name is appended to a fixed base address. The
                                ' downloaded bytes are decoded from a memory stream into a bitmap.
                                tImage = System.Drawing.Bitmap.FromStream(New System.IO.MemoryStream(client.DownloadData("https://raw.githubusercontent.com/ObveNia/Taltevel/master/Images/" & img.ToString)))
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
            ' A failed download or decode falls back to the empty image, so the completion handler
            ' still has something to show.
            tImage = My.Resources.StockEmpty
            Errormsg(ex, sender, Me)
        End Try
    End Sub

    Private Sub BackgroundLoadImages_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundLoadImages.RunWorkerCompleted
        PictureBox1.Image = tImage
    End Sub

    Private Sub PictureBox1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDoubleClick
        LoadImage.Show()
        ' The viewer receives whatever the picture box holds at that moment, which may still be
        ' the loading picture.
        LoadImage.PictureBox1.Image = PictureBox1.Image
    End Sub

    Private Sub ChangeSubImage_Click(sender As Object, e As EventArgs) Handles ChangeSubImage.Click
        Try
            If My.Computer.Network.IsAvailable Then

                If SubRecommendationsDataGridView.SelectedRows.Count > 0 Or SubRecommendationsDataGridView.SelectedCells.Count > 0 Then
                    Dim id As Long
                    ' The ID is read before the dialog opens, so the record being changed is fixed
                    ' before the user picks a file.
                    id = SubRecommendationsDataGridView.CurrentRow.Cells(SubID.Name).Value
                    Dim result As DialogResult = OpenFileDialogImages.ShowDialog()
                    If result = Windows.Forms.DialogResult.OK Then
                        ' Only the file name is passed on, without its folder or contents. DoWork
                        ' later fetches the image by this name from the base address.
                        Dim fileName As String = Path.GetFileName(OpenFileDialogImages.FileName)
                        ' GetFileName returns an empty string for a path that ends in a directory
                        ' separator, which this check rejects.
                        If fileName <> "" Then
                            SubRecommendationsTableAdapter.ChangeImagesub(StockMarketDataSet.SubRecommendations, id, fileName, True)
                        Else
                            MsgBox("Invalid image name", MsgBoxStyle.Critical, "Inavlid Input")
                        End If
                    Else
                        ' A cancelled dialog exits without any message.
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
