Imports App = StockMarket.My.MyProject

''' <summary>
''' Every test starts with an admin user only; each test adds its own rows and then logs in through
''' OpenMain.
''' </summary>
Public Class RecommendationsTests
    Public Sub New()
        Db.Empty()
        NewUser("admin", "Secret#2026a", True, True)
    End Sub

    ''' <summary>
    ''' Logs in as the admin and returns the main window the log-in opens.
    ''' </summary>
    Private Shared Function OpenMain() As StockMarket.MainForm
        LogInTests.LogInAs("admin", "Secret#2026a")
        Return App.Forms.MainForm
    End Function

    Friend Shared Function Listed(main As StockMarket.MainForm) As String
        Return String.Join(",", MainListTests.Names(main.MainRecommendationsDataGridView, main.MainRecommendationsName.Name))
    End Function

    ''' <summary>
    ''' Makes current the first row whose cell in that column equals value, as a click on it would;
    ''' First throws when no row matches, which fails the test.
    ''' </summary>
    Public Shared Sub SelectRow(grid As DataGridView, column As String, value As String)
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(column).Value) = value).Cells(column)
        Pump(100)
    End Sub

    Public Sub AddStoresTheRowAndTheListShowsIt()
        Dim main As StockMarket.MainForm = OpenMain()
        main.MainFormAddButton.PerformClick()
        Dim add As StockMarket.AddMainRecommendationsForm = App.Forms.AddMainRecommendationsForm
        Same("Open", add.StateComboBox.Text, "state at load")
        add.NameTextBox.Text = "Sabic"
        add.OpenDateTextBox.Value = #5/4/2026#
        add.TimeTextBox.Value = #5/4/2026 1:14:15 PM#
        add.PurchasePriceTextBox.Text = "3"
        add.CurrentPriceTextBox.Text = "5"
        ' Ratio = (current − buy) / buy × 100: (5 − 3) / 3 × 100 = 66.666…, shown as 66.67.
        Same("66.67", add.ChangeRatioTextBox.Text, "change ratio filled in")
        add.StopLossTextBox.Text = "2.5"
        add.TargetTextBox.Text = "6"
        add.XAgeComboBox.Text = "Medium-Age"
        add.AddButton.PerformClick()
        Pump()
        Check(add.IsDisposed, "add form closed")
        Same("Sabic", Listed(main), "main list")
        Dim row As DataRow = Stored(True).Single()
        ' The open date joins the day from the date picker with the time of day from the time
        ' picker.
        Same(#5/4/2026 1:14:15 PM#, row("OpenDate"), "open date from the pickers")
        Same(3D, row("PurchasePrice"), "buy price")
        Same(66.67D, row("ChangeRatio"), "change ratio")
        Same("Medium-Age", row("XAge"), "X-age")
    End Sub

    Public Sub AddWithAnEmptyFieldIsRefused()
        OpenMain().MainFormAddButton.PerformClick()
        Dim add As StockMarket.AddMainRecommendationsForm = App.Forms.AddMainRecommendationsForm
        add.NameTextBox.Text = "Incomplete"
        add.PurchasePriceTextBox.Text = "3"
        add.CurrentPriceTextBox.Text = "5"
        ' Stop loss and target are still empty, so the add must be refused and nothing stored.
        add.AddButton.PerformClick()
        Pump()
        Same("Error: Please Fill All The Information", LastMessage(), "message")
        Check(Not add.IsDisposed, "form stays open")
        Same(0, Stored(True).Length, "nothing stored")
    End Sub

    Public Sub RatioIsLeftAloneForAZeroBuyPrice()
        OpenMain().MainFormAddButton.PerformClick()
        Dim add As StockMarket.AddMainRecommendationsForm = App.Forms.AddMainRecommendationsForm
        add.PurchasePriceTextBox.Text = "50"
        add.CurrentPriceTextBox.Text = "45"
        ' (45 − 50) / 50 × 100 = −10, shown as -10.0, unlike the two-decimal 66.67 in the add
        ' test.
        Same("-10.0", add.ChangeRatioTextBox.Text, "falling price")
        ' A zero buy price would divide by zero; the expected result is that the ratio keeps its
        ' last value and no error box appears.
        add.PurchasePriceTextBox.Text = "0"
        Same("-10.0", add.ChangeRatioTextBox.Text, "zero buy price leaves the ratio")
        Same(0, Messages.Count, "no error")
    End Sub

    Public Sub PriceFieldsTakeDigitsPeriodAndBackspaceOnly()
        Dim main As StockMarket.MainForm = OpenMain()
        main.MainFormAddButton.PerformClick()
        Dim add As StockMarket.AddMainRecommendationsForm = App.Forms.AddMainRecommendationsForm
        ' The edit form's boxes are reached through its default instance without that form being
        ' opened.
        For Each box As TextBox In {add.PurchasePriceTextBox, add.CurrentPriceTextBox, add.StopLossTextBox, add.ChangeRatioTextBox, App.Forms.EditMainRecommendationsForm.CloseChangeRatioTextBox, App.Forms.EditMainRecommendationsForm.ClosePriceTextBox}
            ' Press returning True is read here as the key being refused, False as it being let
            ' through.
            Check(Not Press(box, Keys.D7, "7"c), box.Name & " takes a digit")
            Check(Not Press(box, Keys.OemPeriod, "."c), box.Name & " takes the period")
            Check(Not Press(box, Keys.Back, ChrW(8)), box.Name & " takes backspace")
            Check(Press(box, Keys.A, "a"c), box.Name & " refuses a letter")
            ' The minus is refused even in the ratio box, so a negative ratio can only come from
            ' the calculation.
            Check(Press(box, Keys.OemMinus, "-"c), box.Name & " refuses a minus")
        Next
        ' The search form's price boxes filter keys the same way.
        Check(Not Press(App.Forms.SearchForm.PPFromTextBox, Keys.D7, "7"c) And Press(App.Forms.SearchForm.PPFromTextBox, Keys.A, "a"c), "search price box")
    End Sub

    Public Sub EditClosesARecommendation()
        ' Buy 20 and current 22 give an open ratio of (22 − 20) / 20 × 100 = 10.
        NewMain("Maaden", True, buy:=20D, current:=22D)
        NewMain("Other", True)
        Dim main As StockMarket.MainForm = OpenMain()
        SelectRow(main.MainRecommendationsDataGridView, main.MainRecommendationsName.Name, "Maaden")
        main.MainFormEditButton.PerformClick()
        Pump()
        Dim edit As StockMarket.EditMainRecommendationsForm = App.Forms.EditMainRecommendationsForm
        Same("Maaden", edit.NameTextBox.Text, "name filled in")
        Same("Open", edit.StateComboBox.Text, "state filled in")
        ' Prices are shown with two decimals, while the ratio shows as 10.0.
        Same("20.00", edit.PurchasePriceTextBox.Text, "buy price filled in")
        Same("10.0", edit.ChangeRatioTextBox.Text, "ratio filled in (and computed again from the current price)")
        ' 3/1/2026 10:30 AM is NewMain's default open date.
        Same(#3/1/2026 10:30:00 AM#, edit.OpenDateTextBox.Value, "open date filled in")
        edit.StateComboBox.Text = "Close"
        edit.CloseDateTextBox.Value = #6/7/2026#
        edit.CloseTimeTextBox.Value = #6/7/2026 3:00:00 PM#
        edit.ClosePriceTextBox.Text = "23"
        ' Close ratio = (close − buy) / buy × 100 = (23 − 20) / 20 × 100 = 15, shown as 15.00.
        Same("15.00", edit.CloseChangeRatioTextBox.Text, "close change ratio computed")
        edit.EditButton.PerformClick()
        Pump()
        Check(edit.IsDisposed, "edit form closed")
        ' Once closed, Maaden leaves the open list and appears in history instead.
        Same("Other", Listed(main), "closed one leaves the main list")
        Dim closed As DataRow = Stored(False).Single()
        ' The stored close date joins the close-date picker's day with the close-time picker's
        ' time.
        Same(#6/7/2026 3:00:00 PM#, closed("CloseDate"), "close date")
        Same(23D, closed("ClosePrice"), "close price")
        Same(15D, closed("CloseChangeRatio"), "close change ratio")
        main.MainFormHistoryButton.PerformClick()
        Pump()
        Same("Maaden", HistoryTests.Listed(), "history")
    End Sub

    Public Sub EditOfAnOpenOneTakesEmptyCloseBoxes()
        NewMain("Maaden", True, buy:=20D, current:=22D)
        Dim main As StockMarket.MainForm = OpenMain()
        SelectRow(main.MainRecommendationsDataGridView, main.MainRecommendationsName.Name, "Maaden")
        main.MainFormEditButton.PerformClick()
        Pump()
        Dim edit As StockMarket.EditMainRecommendationsForm = App.Forms.EditMainRecommendationsForm
        edit.CurrentPriceTextBox.Text = "24"
        ' Empty close boxes on an open row must be accepted; the expected stored close price is 0,
        ' the value NewMain stores for open rows.
        edit.ClosePriceTextBox.Text = ""
        edit.CloseChangeRatioTextBox.Text = ""
        edit.EditButton.PerformClick()
        Pump()
        Same(0, Messages.Count, "no error")
        Check(edit.IsDisposed, "edit form closed")
        Dim row As DataRow = Stored(True).Single()
        Same(24D, row("CurrentPrice"), "current price")
        Same(0D, row("ClosePrice"), "no close price")
    End Sub

    Public Sub EditOrDeleteWithNoRowSelectedAsksForOne()
        Dim main As StockMarket.MainForm = OpenMain()
        ' No rows were added, so the grid has no current row.
        main.MainFormEditButton.PerformClick()
        Same("Missing input: Please Select at least one cell or one row!", LastMessage(), "edit")
        Messages.Clear()
        main.MainFormDeleteButton.PerformClick()
        Same("Missing input: Please Select at least one cell or one row!", LastMessage(), "delete")
    End Sub

    Public Sub DeleteRemovesTheRowOnlyWhenConfirmed()
        NewMain("Keep", True)
        NewMain("Drop", True)
        Dim main As StockMarket.MainForm = OpenMain()
        SelectRow(main.MainRecommendationsDataGridView, main.MainRecommendationsName.Name, "Drop")
        UI.Answer = DialogResult.No
        main.MainFormDeleteButton.PerformClick()
        Pump()
        ' The confirmation is asked each time, and after No both rows are still stored.
        Same("Delete: Are You Sure You Want to Delete This Data?", LastMessage(), "asked")
        Same(2, Stored(True).Length, "No keeps it")
        UI.Answer = DialogResult.Yes
        main.MainFormDeleteButton.PerformClick()
        Pump()
        ' After Yes the row is gone from the store and the list is reloaded.
        Same("Keep", Listed(main), "list refreshed")
        Same("Keep", Stored(True).Single()("Name"), "stored")
    End Sub

    Public Sub SearchNarrowsTheListClauseByClauseAndClearShowsAll()
        ' Ratios from NewMain: Alpha Bank (12 − 10) / 10 × 100 = 20, Alpha Steel (33 − 30) / 30 ×
        ' 100 = 10, Beta Steel (30 − 31) / 31 × 100 = −3.23.
        NewMain("Alpha Bank", True, buy:=10D, current:=12D, stopLoss:=8D, target:=20D, opened:=#1/10/2026 9:00:00 AM#)
        NewMain("Alpha Steel", True, buy:=30D, current:=33D, stopLoss:=25D, target:=40D, xAge:="Medium-Age", opened:=#2/10/2026 9:00:00 AM#)
        NewMain("Beta Steel", True, buy:=31D, current:=30D, stopLoss:=26D, target:=41D, xAge:="Medium-Age", opened:=#2/11/2026 9:00:00 AM#)
        Dim main As StockMarket.MainForm = OpenMain()
        main.MainFormSearchButton.PerformClick()
        Dim search As StockMarket.SearchForm = App.Forms.SearchForm
        ' Each call presses Search with every box set so far, so the clauses add up; the filter
        ' string goes into the failure text.
        Dim expect As Action(Of String) = Sub(expected As String)
                                              search.SearchButton.PerformClick()
                                              Same(expected, Listed(main), "after the filter " & main.MainRecommendationsBindingSource.Filter)
                                          End Sub
        search.NameTextBox.Text = "Steel"
        expect("Alpha Steel,Beta Steel")
        search.PPFromTextBox.Text = "29"
        expect("Alpha Steel,Beta Steel")
        ' Buy prices are 30 and 31, so only Alpha Steel is at or below 30.5.
        search.PPToTextBox.Text = "30.5"
        expect("Alpha Steel")
        search.PPToTextBox.Text = "32"
        search.XAgeComboBox.Text = "Medium-Age"
        search.TargetFromTextBox.Text = "40"
        search.TargetToTextBox.Text = "41"
        search.StopLossFromTextBox.Text = "25"
        search.StopLossToTextBox.Text = "26"
        search.CurrentPriceFromTextBox.Text = "30"
        search.CurrentPriceToTextBox.Text = "33"
        search.OpenDateCheckBox.Checked = True
        search.FromTextBox.Value = #2/10/2026#
        search.ToTextBox.Value = #2/11/2026#
        ' Every bound here holds for both Steel rows: buy 30 and 31, target 40 and 41, stop loss
        ' 25 and 26, current 33 and 30, opened 2/10 and 2/11.
        expect("Alpha Steel,Beta Steel")
        search.ChangeRatioFromTextBox.Text = "5"
        search.ChangeRatioToTextBox.Text = "15"
        ' Ratio 5 to 15 keeps Alpha Steel (10) and drops Beta Steel (−3.23).
        expect("Alpha Steel")
        search.ChangeRatioToTextBox.Text = ""
        ' With To set to 2/10, Alpha Steel, opened at 9:00 AM that day, stays, so the To day
        ' counts in full; Beta Steel, opened 2/11, drops out.
        search.ToTextBox.Value = #2/10/2026#
        expect("Alpha Steel")
        ' The same dates under ar-SA, whose default calendar is not Gregorian, must give the same
        ' row.
        InCulture("ar-SA", Sub() expect("Alpha Steel"))
        search.OpenDateCheckBox.Checked = False
        search.CurrentPriceToTextBox.Text = "31"
        ' Current price at most 31 keeps Beta Steel (30) and drops Alpha Steel (33).
        expect("Beta Steel")
        search.CurrentPriceToTextBox.Text = ""
        search.StopLossToTextBox.Text = "25.5"
        ' Stop loss at most 25.5 keeps only Alpha Steel (25).
        expect("Alpha Steel")
        search.StopLossToTextBox.Text = ""
        search.TargetToTextBox.Text = "40.5"
        ' Target at most 40.5 keeps only Alpha Steel (40).
        expect("Alpha Steel")
        search.TargetToTextBox.Text = ""
        search.PPToTextBox.Text = ""
        search.NameTextBox.Text = ""
        expect("Alpha Steel,Beta Steel")
        ' The trailing space matches the x-age text NewMain stores by default, and only Alpha Bank
        ' was stored with it.
        search.XAgeComboBox.Text = "Short-Age "
        expect("Alpha Bank")
        ' SelectedIndex -1 clears the x-age choice, so the search that follows is by name only.
        search.XAgeComboBox.SelectedIndex = -1
        search.NameTextBox.Text = "Beta"
        search.SearchButton.PerformClick()
        Same("Beta Steel", Listed(main), "name only")
        ' Clear must show all three open rows again.
        search.ClearButton.PerformClick()
        Same("Alpha Bank,Alpha Steel,Beta Steel", Listed(main), "after Clear")
    End Sub
End Class
