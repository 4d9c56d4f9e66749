' Test helpers for the database: users and rows are made through the program's own adapters;
' only what no adapter does (activating a user, emptying the tables) goes to MariaDB directly.
Imports StockMarket.StockMarketDataSetTableAdapters

Module Db
    ''' <summary>Runs SQL on the StockMarket database with the mysql client.</summary>
    Public Sub Sql(statement As String)
        Dim p As Process = Process.Start(New ProcessStartInfo("mysql", "StockMarket") With {.UseShellExecute = False, .RedirectStandardInput = True})
        p.StandardInput.WriteLine(statement)
        p.StandardInput.Close()
        p.WaitForExit()
        Check(p.ExitCode = 0, "mysql: " & statement)
    End Sub

    Public Sub Empty()
        Sql("DELETE FROM SubRecommendations; DELETE FROM MainRecommendations; DELETE FROM Users;")
    End Sub

    ''' <summary>A user signed up from this machine, as the sign-up form stores one, then activated as support does.</summary>
    Public Function NewUser(userName As String, password As String, active As Boolean, admin As Boolean) As Long
        Dim users As New StockMarket.StockMarketDataSet.UsersDataTable()
        Call New UsersTableAdapter().InsertUsers(users, "Test User", userName, userName & "@example.com", password, "0100", StockMarket.My.MyProject.Forms.LogIn.getMacAddress())
        Sql("UPDATE Users SET IsActive = " & If(active, 1, 0) & ", IsAdmin = " & If(admin, 1, 0) & " WHERE UserName = '" & userName & "';")
        Return users.Rows(0)("ID")
    End Function

    ''' <summary>A recommendation stored as the add form stores one (closed ones as the edit form closes them).</summary>
    Public Function NewMain(name As String, open As Boolean, Optional buy As Decimal = 10D, Optional current As Decimal = 11D, Optional stopLoss As Decimal = 9D,
                            Optional target As Decimal = 15D, Optional xAge As String = "Short-Age ", Optional opened As Date = #3/1/2026 10:30:00 AM#, Optional closeRatio As Decimal = 0D) As Long
        Dim table As New StockMarket.StockMarketDataSet.MainRecommendationsDataTable()
        Call New MainRecommendationsTableAdapter().InsertMainRecommendations(table, name, open, opened, #4/1/2026 11:00:00 AM#, buy, 0D, stopLoss, current,
                                                                            Decimal.Round((current - buy) / buy * 100, 2), If(open, 0D, buy * (1 + closeRatio / 100)), closeRatio, "", open, target, xAge)
        Return table.Select("Name = '" & name & "'")(0)("ID")
    End Function

    ''' <summary>The stored recommendations that are open (or closed), as the adapter returns them.</summary>
    Public Function Stored(open As Boolean) As DataRow()
        Dim table As New StockMarket.StockMarketDataSet.MainRecommendationsDataTable()
        Call New MainRecommendationsTableAdapter().RetreiveDataMainRecommendations(table, open)
        Return table.Select()
    End Function
End Module
