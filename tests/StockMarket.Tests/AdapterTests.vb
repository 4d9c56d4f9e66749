Imports StockMarket.StockMarketDataSetTableAdapters

Public Class AdapterTests
    Public Sub New()
        Db.Empty()
    End Sub

    ''' <summary>
    ''' Round-trips one closed row through the adapter: Arabic text, a date with seconds, decimals
    ''' of up to four places, a nine-digit price and a negative ratio must all read back equal, and
    ''' the columns given Nothing must read back as DBNull.
    ''' </summary>
    Public Sub NullsDecimalsDatesAndArabicComeBackUnchanged()
        Dim adapter As New MainRecommendationsTableAdapter()
        Dim table As New StockMarket.StockMarketDataSet.MainRecommendationsDataTable()
        Dim opened As New Date(2026, 1, 31, 23, 59, 58)
        ' Arguments follow the adapter's column order as the assertions below map them; Nothing
        ' goes to CloseDate, SellPrice, ClosePrice and Image, and State is False.
        adapter.InsertMainRecommendations(table, "سهم الراجحي", False, opened, Nothing, 12.3456D, Nothing, 0.0001D, 987654321.5D, -12.345D, Nothing, 99.999D, Nothing, False, 15D, "٣ أيام")
        ' Reading with False returns the row because it was stored with State False.
        adapter.RetreiveDataMainRecommendations(table, False)
        Same(1, table.Rows.Count, "rows")
        Dim row As DataRow = table.Rows(0)
        Same("سهم الراجحي", row("Name"), "Arabic name")
        Same("٣ أيام", row("XAge"), "Arabic X-age")
        Same(opened, row("OpenDate"), "open date")
        Same(12.3456D, row("PurchasePrice"), "buy price")
        Same(0.0001D, row("StopLoss"), "stop loss")
        Same(987654321.5D, row("CurrentPrice"), "current price")
        Same(-12.345D, row("ChangeRatio"), "negative ratio")
        Same(99.999D, row("CloseChangeRatio"), "close ratio")
        Same(False, row("State"), "state")
        For Each column As String In {"CloseDate", "SellPrice", "ClosePrice", "Image"}
            Check(IsDBNull(row(column)), column & " is NULL")
        Next
    End Sub

    Public Sub DatabaseErrorReachesTheProgramAsSqlException()
        Dim users As New StockMarket.StockMarketDataSet.UsersDataTable()
        Dim adapter As New UsersTableAdapter()
        adapter.InsertUsers(users, "A", "twice", "a@example.com", "p", "1", "")
        Try
            adapter.InsertUsers(users, "B", "twice", "b@example.com", "p", "2", "")
            ' A plain Exception is not caught by the SqlException clause, so reaching this line
            ' fails the test.
            Throw New Exception("no error for a taken user name")
        Catch ex As Data.SqlClient.SqlException
            ' 1062 is the MySQL/MariaDB duplicate-entry error; only the user name repeats between
            ' the two inserts, so the unique rule on it is what fires.
            Same(1062, ex.Number, "error number")
            Check(ex.Message.Contains("Duplicate entry 'twice'"), ex.Message)
        End Try
    End Sub
End Class
