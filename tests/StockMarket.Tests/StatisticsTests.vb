Imports App = StockMarket.My.MyProject

''' <summary>
''' The runner makes a new instance for every test method, so each test starts from the data the
''' constructor sets up here.
''' </summary>
Public Class StatisticsTests
    Public Sub New()
        Db.Empty()
        NewUser("viewer", "Secret#2026a", True, False)
        ' This open recommendation is present in every test and must never count as a win or a
        ' loss.
        NewMain("Open", True)
    End Sub

    Private Shared Function Shown() As String
        LogInTests.LogInAs("viewer", "Secret#2026a")
        App.Forms.MainForm.StatisticsButton.PerformClick()
        Pump()
        Dim s As StockMarket.StatisticsForm = App.Forms.StatisticsForm
        ' The joined order is: wins, losses, then the text and gauge value of the profit ratio,
        ' the loss ratio and the profit margin.
        Return String.Join(" ", s.NumberofWinnings.Text, s.NumberofLoss.Text, s.ProfitRatioC.Text, s.ProfitRatioC.Value, s.LossRatioC.Text, s.LossRatioC.Value, s.ProfitMarginC.Text, s.ProfitMarginC.Value)
    End Function

    Public Sub FiguresOfTheClosedRecommendations()
        NewMain("Win", False, closeRatio:=300D)
        NewMain("Loss", False, closeRatio:=-400D)
        NewMain("Bigger loss", False, closeRatio:=-500.5D)
        ' Three closed recommendations give 1 win and 2 losses: 1/3 = 33.33% (gauge 33) and 2/3 =
        ' 66.67% (gauge 67). The margin is (300 - 400 - 500.5) / 3 = -200.17%, while the gauge
        ' shows 100.
        Same("1 2 33.33% 33 66.67% 67 -200.17% 100", Shown(), "wins, losses, ratios and margin (capped gauge, signed text)")
    End Sub

    Public Sub ZerosWithNoClosedRecommendations()
        ' Only the open recommendation exists here, so every figure must read zero.
        Same("0 0 0% 0 0% 0 0% 0", Shown(), "figures")
    End Sub
End Class
