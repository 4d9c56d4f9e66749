Public Class StatisticsForm
    Private Sub StatisticsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Statistics are loaded only when a network connection is reported; otherwise the user
            ' is warned and the form is closed.
            If My.Computer.Network.IsAvailable Then

                ' Fills the statistics table, then Select with no filter returns every row; only
                ' the first row is read below.
                Me.Sp_ret_StatisticsTableAdapter.Fill(Me.StockMarketDataSet.sp_ret_Statistics)
                Dim Data() As DataRow = Me.StockMarketDataSet.sp_ret_Statistics.Select

                If Data.Count > 0 Then
                    ' Val turns the column value into a number, so the label always shows a
                    ' numeric string.
                    NumberofWinnings.Text = Val(Data(0)("NumberofWinnings")).ToString
                    NumberofLoss.Text = Val(Data(0)("NumberofLoss")).ToString

                    Dim ProfitRatio As Decimal = Decimal.Parse(Data(0)("ProfitRatio"))
                    ProfitRatioC.Text = ProfitRatio.ToString("N2") & "%"
                    ' The bar shows the magnitude capped at 100, while the text keeps the sign and
                    ' full value; for example, -150.5 gives the text "-150.50%" and a bar value of
                    ' 100.
                    If Math.Abs(ProfitRatio) > 100 Then
                        ProfitRatioC.Value = 100
                    Else
                        ProfitRatioC.Value = Math.Abs(ProfitRatio)
                    End If

                    Dim LossRatio As Decimal = Decimal.Parse(Data(0)("LossRatio"))
                    LossRatioC.Text = LossRatio.ToString("N2") & "%"
                    ' Same clamping as the profit ratio.
                    If Math.Abs(LossRatio) > 100 Then
                        LossRatioC.Value = 100
                    Else
                        LossRatioC.Value = Math.Abs(LossRatio)
                    End If
                    Dim ProfitMargin As Decimal = Decimal.Parse(Data(0)("ProfitMargin"))
                    ProfitMarginC.Text = ProfitMargin.ToString("N2") & "%"
                    ' Same clamping as the profit ratio.
                    If Math.Abs(ProfitMargin) > 100 Then
                        ProfitMarginC.Value = 100
                    Else
                        ProfitMarginC.Value = Math.Abs(ProfitMargin)
                    End If
                Else
                    ' With no rows, every label and bar is set to zero.
                    NumberofWinnings.Text = "0"
                    NumberofLoss.Text = "0"
                    ProfitRatioC.Text = "0%"
                    LossRatioC.Text = "0%"
                    ProfitMarginC.Text = "0%"
                    ProfitRatioC.Value = 0
                    LossRatioC.Value = 0
                    ProfitMarginC.Value = 0
                End If

            Else
                MsgBox("Please Check Your Internet Connection", MsgBoxStyle.Critical, "Missing Network Connection")
                ' Disposing closes the form right after the warning, so it never shows without
                ' data.
                MyBase.Dispose()
            End If
        Catch ex As Exception
            ' Any failure, such as a value that Decimal.Parse cannot read, goes to Errormsg with
            ' the sender and this form.
            Errormsg(ex, sender, Me)
        End Try
    End Sub

End Class
