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

    Public Function NewMain(name As String, open As Boolean, Optional buy As Decimal = 10D, Optional closeRatio As Decimal? = Nothing) As Long
        Dim table As New StockMarket.StockMarketDataSet.MainRecommendationsDataTable()
        Call New MainRecommendationsTableAdapter().InsertMainRecommendations(table, name, open, New Date(2026, 3, 1, 10, 30, 0), If(open, Nothing, New Date?(New Date(2026, 4, 1, 11, 0, 0))), buy, 12D, 9D, 11D, 10D, If(open, Nothing, New Decimal?(11D)), closeRatio, Nothing, open, 15D, "3")
        Return table.Select("Name = '" & name & "'")(0)("ID")
    End Function
End Module
