''' <summary>
''' Window listing the main recommendations history in a grid bound to
''' StockMarketDataSet.MainRecommendations, which the table adapter fills on Load only when a
''' network is available. Column headers and button captions come from Language.txt in the startup
''' folder. Delete removes the grid's current row by its ID through the adapter. Edit opens
''' EditMainRecommendationsForm and copies the current row's cells into its controls. Search opens
''' HistorySearchForm. Whenever an action runs without a network, its buttons are disabled or it
''' stops with a message.
''' </summary>
Public Class History
   
    Private Sub History_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            If My.Computer.Network.IsAvailable = True Then
                ' Fills the dataset table that the grid shows, so this must run before any delete
                ' or edit can find a current row.
                Me.MainRecommendationsTableAdapter.RetreiveDataMainRecommendations(Me.StockMarketDataSet.MainRecommendations, False)
                ' Delete and Edit take their enabled state straight from MainForm.userrole, while
                ' Search is enabled for every role once online.
                HDeleteButton.Enabled = MainForm.userrole
                HEditButton.Enabled = MainForm.userrole
                HSearchButton.Enabled = True
            Else
                ' Offline, all three buttons are disabled, so no action can run against an
                ' unfilled table.
                MsgBox("Please Check Your Internet Connection", MsgBoxStyle.Critical, "Missing Network Connection")
                HDeleteButton.Enabled = False
                HEditButton.Enabled = False
                HSearchButton.Enabled = False
            End If

        Catch err As Exception
            ' A failure during the fill is reported through Errormsg, and Load still continues on
            ' to set the language below.
            Errormsg(err, sender, Me)
        End Try

        ' The file content must equal "AR" exactly; any other text, including "AR" followed by a
        ' newline, selects English.
        If My.Computer.FileSystem.ReadAllText(Application.StartupPath + "\Language.txt") = "AR" Then
            ArabicLanguage()
        Else
            EnglishLanguage()
        End If
    End Sub
    ''' <summary>
    ''' Both language methods set the same eleven headers and three captions, so either one fully
    ''' overwrites the other's text.
    ''' </summary>
    Sub EnglishLanguage()
        MainRecommendationsHName.HeaderText = "Name"
        MainRecommendationsHState.HeaderText = "State"
        MainRecommendationsHOpenDate.HeaderText = "Open Date"
        MainRecommendationsHCloseDate.HeaderText = "Close Date"
        MainRecommendationsHPurchasePrice.HeaderText = "Buy Price"
        MainRecommendationsHSellPrice.HeaderText = "Sell Price"
        MainRecommendationsHStopLoss.HeaderText = "Stop Loss"
        MainRecommendationsHCurrentPrice.HeaderText = "Current Price"
        MainRecommendationsHChangeRatio.HeaderText = "Change Ratio"
        MainRecommendationsHClosePrice.HeaderText = "Close Price"
        MainRecommendationsHCloseChangeRatio.HeaderText = "Close Change Ratio"
        HDeleteButton.Text = "Delete"
        HSearchButton.Text = "Search"
        HEditButton.Text = "Edit"
    End Sub
    Sub ArabicLanguage()
        MainRecommendationsHName.HeaderText = "الاسم"
        MainRecommendationsHState.HeaderText = "الحالة"
        MainRecommendationsHOpenDate.HeaderText = "تاريخ الشراء"
        MainRecommendationsHCloseDate.HeaderText = "تاريخ الإغلاق"
        MainRecommendationsHPurchasePrice.HeaderText = "سعر الشراء"
        MainRecommendationsHSellPrice.HeaderText = "سعر البيع"
        MainRecommendationsHStopLoss.HeaderText = "وقف الخسارة"
        MainRecommendationsHCurrentPrice.HeaderText = "السعر الحالي"
        MainRecommendationsHChangeRatio.HeaderText = "نسبة التغير"
        MainRecommendationsHClosePrice.HeaderText = "سعر الإغلاق"
        MainRecommendationsHCloseChangeRatio.HeaderText = "نسبة التغير للإغلاق"
        HDeleteButton.Text = "مسح"
        HSearchButton.Text = "بحث"
        HEditButton.Text = "تعديل"
    End Sub

    Private Sub HDeleteButton_Click(sender As Object, e As System.EventArgs) Handles HDeleteButton.Click
        Try
            If My.Computer.Network.IsAvailable = True Then
                ' Any selected cell is enough to pass this check, but only the current row is
                ' deleted, even when several rows are selected.
                If MainRecommendationsDataGridView.SelectedRows.Count > 0 Or MainRecommendationsDataGridView.SelectedCells.Count > 0 Then
                    If MessageBox.Show("Are You Sure You Want to Delete This Data?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                        ' The ID is read by column name from MainIDColumnH and narrowed with CInt,
                        ' so an ID outside the Int32 range throws an OverflowException that the
                        ' Catch below reports.
                        Dim ID As Long = MainRecommendationsDataGridView.CurrentRow.Cells(MainIDColumnH.Name).Value
                        ' The adapter deletes by ID from the same dataset table the grid is bound
                        ' to.
                        MainRecommendationsTableAdapter.DeleteMainRecommendations(StockMarketDataSet.MainRecommendations, CInt(ID), False)
                    End If
                Else
                    MsgBox("Please Select at least one cell or one row!", MsgBoxStyle.Critical, "Missing input")
                End If
            Else
                MsgBox("Please Check Your Internet Connection", MsgBoxStyle.Critical, "Missing Network Connection")
            End If
        Catch err As Exception
            Errormsg(err, sender, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike Delete, Edit does not check the network before opening the edit form.
    ''' </summary>
    Private Sub HEditButton_Click(sender As Object, e As System.EventArgs) Handles HEditButton.Click
        Try
            If MainRecommendationsDataGridView.SelectedRows.Count > 0 Or MainRecommendationsDataGridView.SelectedCells.Count > 0 Then
                ' Show runs first, so the edit form's own Load handler finishes before the row
                ' values below are written into its controls.
                EditMainRecommendationsForm.Show()
                ' Tag carries the row ID to the edit form.
                EditMainRecommendationsForm.Tag = MainRecommendationsDataGridView.CurrentRow.Cells(MainIDColumnH.Name).Value
                EditMainRecommendationsForm.NameTextBox.Text = MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsHName.Name).Value
                ' The state starts as "Open", and only a cell equal to False switches it to
                ' "Close".
                Dim state As String = "Open"
                ' A closed row (State False) shows "Close"; any other value leaves "Open".
                If MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsHState.Name).Value = False Then
                    state = "Close"
                End If
                EditMainRecommendationsForm.StateComboBox.Text = state
                ' The single open-date cell feeds both the date picker and the time picker; the
                ' close date below is handled the same way.
                EditMainRecommendationsForm.OpenDateTextBox.Value = Date.Parse(MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsHOpenDate.Name).Value)
                EditMainRecommendationsForm.TimeTextBox.Value = Date.Parse(MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsHOpenDate.Name).Value)
                ' Each price cell is parsed as Decimal with the current culture and assigned back
                ' as text. An empty or unparsable cell throws, which leaves the edit form shown
                ' with the fields after that point still unset.
                EditMainRecommendationsForm.PurchasePriceTextBox.Text = Decimal.Parse(MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsHPurchasePrice.Name).Value)
                EditMainRecommendationsForm.ChangeRatioTextBox.Text = Decimal.Parse(MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsHChangeRatio.Name).Value)
                EditMainRecommendationsForm.StopLossTextBox.Text = Decimal.Parse(MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsHStopLoss.Name).Value)
                EditMainRecommendationsForm.CurrentPriceTextBox.Text = Decimal.Parse(MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsHCurrentPrice.Name).Value)
                EditMainRecommendationsForm.CloseChangeRatioTextBox.Text = Decimal.Parse(MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsHCloseChangeRatio.Name).Value)
                EditMainRecommendationsForm.ClosePriceTextBox.Text = Decimal.Parse(MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsHClosePrice.Name).Value)
                EditMainRecommendationsForm.CloseDateTextBox.Value = Date.Parse(MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsHCloseDate.Name).Value)
                EditMainRecommendationsForm.CloseTimeTextBox.Value = Date.Parse(MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsHCloseDate.Name).Value)
                ' The image value goes to the MainImageText member rather than to a control.
                EditMainRecommendationsForm.MainImageText = MainRecommendationsDataGridView.CurrentRow.Cells(MainRecommendationsHImage.Name).Value
                EditMainRecommendationsForm.TargetTextBox.Text = MainRecommendationsDataGridView.CurrentRow.Cells(TargetMainRecommendation.Name).Value
                EditMainRecommendationsForm.XAgeComboBox.Text = MainRecommendationsDataGridView.CurrentRow.Cells(XAgeMainRecommendation.Name).Value

            Else
                MsgBox("Please Select at least one cell or one row!", MsgBoxStyle.Critical, "Missing input")
            End If
        Catch err As Exception
            Errormsg(err, sender, Me)
        End Try
    End Sub

    Private Sub HSearchButton_Click(sender As System.Object, e As System.EventArgs) Handles HSearchButton.Click
        ' Shows the search form's default instance; this form does nothing more after showing it.
        HistorySearchForm.Show()
    End Sub
End Class
