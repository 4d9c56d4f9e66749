Imports App = StockMarket.My.MyProject

''' <summary>
''' Every test starts from two closed recommendations and one open one, logged in as an admin, with
''' the history window already opened.
''' </summary>
Public Class HistoryTests
    Public Sub New()
        Db.Empty()
        NewUser("admin", "Secret#2026a", True, True)
        ' Db.NewMain gives a closed row a close price of buy × (1 + closeRatio / 100) and a close
        ' date of 4/1/2026 11:00 AM: here 10 × 1.125 = 11.25, and Closed Beta below gets 40 × 0.95
        ' = 38.
        NewMain("Closed Alpha", False, buy:=10D, closeRatio:=12.5D, opened:=#1/5/2026 9:00:00 AM#)
        NewMain("Closed Beta", False, buy:=40D, closeRatio:=-5D, xAge:="Medium-Age", opened:=#2/5/2026 9:00:00 AM#)
        ' The open row is there to show that the history list leaves it out.
        NewMain("Still Open", True)
        LogInTests.LogInAs("admin", "Secret#2026a")
        App.Forms.MainForm.MainFormHistoryButton.PerformClick()
        Pump()
    End Sub

    ''' <summary>
    ''' Joins the history grid's Name column with commas, so an empty grid gives an empty string.
    ''' </summary>
    Friend Shared Function Listed() As String
        Return String.Join(",", MainListTests.Names(App.Forms.History.MainRecommendationsDataGridView, App.Forms.History.MainRecommendationsHName.Name))
    End Function

    Public Sub ListsTheClosedAndEditOpensTheFormFilledFromTheRow()
        Dim history As StockMarket.History = App.Forms.History
        Same("Closed Alpha,Closed Beta", Listed(), "closed recommendations")
        RecommendationsTests.SelectRow(history.MainRecommendationsDataGridView, history.MainRecommendationsHName.Name, "Closed Alpha")
        history.HEditButton.PerformClick()
        Pump()
        Same(0, Messages.Count, "no error")
        Dim edit As StockMarket.EditMainRecommendationsForm = App.Forms.EditMainRecommendationsForm
        Same("Closed Alpha", edit.NameTextBox.Text, "name")
        ' 11.25 is the close price NewMain derived for Closed Alpha; the close date is NewMain's
        ' fixed 4/1/2026 11:00 AM.
        Same(11.25D, Decimal.Parse(edit.ClosePriceTextBox.Text), "close price")
        Same(12.5D, Decimal.Parse(edit.CloseChangeRatioTextBox.Text), "close change ratio")
        Same("Close Change Ratio:", edit.CloseChangeRatioLabel.Text, "the caption stays")
        Same(#4/1/2026 11:00:00 AM#, edit.CloseDateTextBox.Value, "close date")
        Same(#1/5/2026 9:00:00 AM#, edit.OpenDateTextBox.Value, "open date")
        Same("Close", edit.StateComboBox.Text, "state of a closed row")
        ' Saving without changes must not reopen the row or zero its close values, which the
        ' stored row is checked for below.
        edit.EditButton.PerformClick()
        Pump()
        Same(0, Messages.Count, "saved unchanged")
        Dim saved As DataRow = Stored(False).Single(Function(r) r("Name") = "Closed Alpha")
        Same(11.25D, saved("ClosePrice"), "still closed with its close price")
        Same(12.5D, saved("CloseChangeRatio"), "still closed with its close change ratio")
    End Sub

    Public Sub DeleteKeepsShowingTheOtherClosedOnes()
        Dim history As StockMarket.History = App.Forms.History
        RecommendationsTests.SelectRow(history.MainRecommendationsDataGridView, history.MainRecommendationsHName.Name, "Closed Beta")
        UI.Answer = DialogResult.Yes
        history.HDeleteButton.PerformClick()
        Pump()
        ' The grid is expected to be reloaded with the remaining closed row, not emptied.
        Same("Closed Alpha", Listed(), "history after the delete")
        Same(1, Stored(False).Length, "stored closed ones")
    End Sub

    ''' <summary>
    ''' Each expect call presses Search with all boxes set so far, so the clauses add up; the filter
    ''' string goes into the failure text.
    ''' </summary>
    Public Sub SearchFiltersTheHistoryListClauseByClauseAndClearShowsAll()
        App.Forms.History.HSearchButton.PerformClick()
        Dim search As StockMarket.HistorySearchForm = App.Forms.HistorySearchForm
        Dim expect As Action(Of String) = Sub(expected As String)
                                              search.HistorySearchButton.PerformClick()
                                              Same(expected, Listed(), "after the filter " & App.Forms.History.MainRecommendationsBindingSource.Filter)
                                          End Sub
        search.StateTextBox.Text = "Close"
        expect("Closed Alpha,Closed Beta")
        search.NameTextBox.Text = "Closed"
        search.ClosePriceToTextBox.Text = "100"
        search.CloseDateCheckBox.Checked = True
        ' From and To are the same day while both close dates are 11:00 AM on it, so the range has
        ' to take in the whole To day.
        search.CloseDateFromTextBox.Value = #4/1/2026#
        search.CloseDateToTextBox.Value = #4/1/2026#
        expect("Closed Alpha,Closed Beta")
        search.CloseChangeRatioToTextBox.Text = "20"
        expect("Closed Alpha")
        search.CloseChangeRatioToTextBox.Text = ""
        search.OpenDateCheckBox.Checked = True
        search.OpenDateFromTextBox.Value = #2/1/2026#
        search.OpenDateToTextBox.Value = #2/28/2026#
        ' Only Closed Beta was opened in February (2/5).
        expect("Closed Beta")
        ' Under ar-SA, whose default calendar is not Gregorian, the same picker dates must still
        ' give the same result.
        InCulture("ar-SA", Sub() expect("Closed Beta"))
        search.OpenDateCheckBox.Checked = False
        search.XAgeComboBox.Text = "Medium-Age"
        expect("Closed Beta")
        ' Closed Beta's close price is 38, above 20, so nothing is left.
        search.ClosePriceToTextBox.Text = "20"
        expect("")
        ' The history search must leave the main window's list as it was.
        Same("Still Open", RecommendationsTests.Listed(App.Forms.MainForm), "main list untouched")
        search.ClearButton.PerformClick()
        Same("Closed Alpha,Closed Beta", Listed(), "after Clear")
    End Sub
End Class
