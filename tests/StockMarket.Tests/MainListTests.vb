Imports App = StockMarket.My.MyProject

''' <summary>
''' Checks that the main list shows only open recommendations and picks up new rows on Reload and on
''' its timer.
''' </summary>
Public Class MainListTests
    Public Sub New()
        Db.Empty()
        NewUser("viewer", "Secret#2026a", True, False)
    End Sub

    ''' <summary>
    ''' Reads one column of every grid row as text, in display order; other test classes reuse it
    ''' for their lists.
    ''' </summary>
    Public Shared Function Names(grid As DataGridView, column As String) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(column).Value)).ToList()
    End Function

    Public Sub ShowsOpenRecommendationsAndRefreshes()
        NewMain("Open One", True)
        ' The closed row must stay out of the list.
        NewMain("Closed One", False)
        LogInTests.LogInAs("viewer", "Secret#2026a")
        Dim main As StockMarket.MainForm = App.Forms.MainForm
        Dim column As String = main.MainRecommendationsName.Name
        Same("Open One", String.Join(",", Names(main.MainRecommendationsDataGridView, column)), "list at load")
        NewMain("Open Two", True)
        main.ReloadButton.PerformClick()
        Same("Open One,Open Two", String.Join(",", Names(main.MainRecommendationsDataGridView, column)), "list after Reload")
        NewMain("Open Three", True)
        ' A 100 ms interval lets the timer refresh the list during the Pump(600) that follows, so
        ' Open Three appears without a click.
        main.Timer1.Interval = 100
        Pump(600)
        Same("Open One,Open Two,Open Three", String.Join(",", Names(main.MainRecommendationsDataGridView, column)), "list after the timer")
        Same(0, Messages.Count, "no message box")
    End Sub
End Class
