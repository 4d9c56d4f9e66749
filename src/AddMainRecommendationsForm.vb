''' <summary>
''' Data-entry form that collects one stock recommendation, checks it, and inserts it through
''' MainForm's MainRecommendationsTableAdapter into MainForm's StockMarketDataSet. The form then
''' disposes itself. Key filtering and live change-ratio calculation run as the user types. On load,
''' the label language is chosen from a file in the application folder.
''' </summary>
Public Class AddMainRecommendationsForm
    Private Sub PriceLimits_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PurchasePriceTextBox.KeyPress, CurrentPriceTextBox.KeyPress, StopLossTextBox.KeyPress, ChangeRatioTextBox.KeyPress
        ' Blocks every key outside the digits '0'–'9' (codes 48–57). For example, typing 'a' (code
        ' 97) is discarded.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        ' Re-allows backspace (8) and the period (46), so values can be corrected and entered with
        ' decimals.
        If Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then e.Handled = False
    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        Try

            If My.Computer.Network.IsAvailable = True Then

                ' Every text field and both combo boxes must be non-empty. The date and time
                ' pickers always hold a value, so they are not checked.
                If NameTextBox.Text = "" Or StateComboBox.Text = "" Or PurchasePriceTextBox.Text = "" Or StopLossTextBox.Text = "" Or CurrentPriceTextBox.Text = "" Or ChangeRatioTextBox.Text = "" Or TargetTextBox.Text = "" Or XAgeComboBox.Text = "" Then
                    MsgBox("Please Fill All The Information", MsgBoxStyle.Critical, "Error")
                Else

                    Dim State As Boolean
                    ' Only the exact text "Open" maps to True; any other choice stores False.
                    If (StateComboBox.Text = "Open") Then
                        State = True
                    Else
                        State = False
                    End If

                    ' The open date and time are joined into one "yyyy/MM/dd HH:mm:ss" string.
                    ' Date.Now supplies the second date argument. Decimal.Parse on a value like
                    ' "1.2.3" throws, and the Catch below reports it through Errormsg instead of
                    ' inserting.
                    MainForm.MainRecommendationsTableAdapter.InsertMainRecommendations(MainForm.StockMarketDataSet.MainRecommendations,
                                                                                       Replace(NameTextBox.Text, "'", "''"), State,
                                                                                       OpenDateTextBox.Value.ToString("yyyy/MM/dd") & " " & TimeTextBox.Value.ToString("HH:mm:ss"),
                                                                                       Date.Now,
                                                                                       Decimal.Parse(PurchasePriceTextBox.Text), 0, Decimal.Parse(StopLossTextBox.Text),
                                                                                       Decimal.Parse(CurrentPriceTextBox.Text), Decimal.Parse(ChangeRatioTextBox.Text),
                                                                                       0, 0, "", True, Decimal.Parse(TargetTextBox.Text), Replace(XAgeComboBox.Text, "'", "''"))
                    ' Disposing closes the form, and this happens only after the insert returned
                    ' without throwing.
                    Me.Dispose()
                End If
            Else
                MsgBox("Please Check Your Internet Connection", MsgBoxStyle.Critical, "Missing Network Connection")
            End If

        Catch ex As Exception
            Errormsg(ex, sender, Me)
        End Try
    End Sub


    Private Sub StopLossTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentPriceTextBox.TextChanged, PurchasePriceTextBox.TextChanged, StopLossTextBox.TextChanged
        Try
            ' The ratio is (current − purchase) / purchase × 100, rounded to two places. For
            ' example, purchase 50 and current 55 give a difference of 5 and a ratio of 10.
            If PurchasePriceTextBox.Text <> "" And CurrentPriceTextBox.Text <> "" Then
                Dim diff As Decimal = Decimal.Parse(CurrentPriceTextBox.Text) - Decimal.Parse(PurchasePriceTextBox.Text)

                ' Skipping a zero purchase price avoids dividing by zero, which leaves the
                ' previous ratio unchanged.
                If Val(PurchasePriceTextBox.Text) <> 0 Then
                    ' ChangeRatioTextBox is not in this handler's Handles list, so writing to it
                    ' does not re-enter this method.
                    ChangeRatioTextBox.Text = Decimal.Round(
                       Decimal.Parse((diff / Decimal.Parse(PurchasePriceTextBox.Text)) * 100), 2).ToString
                End If
            End If

        Catch ex As Exception
            Errormsg(ex, sender, Me)
        End Try

    End Sub

    Private Sub AddMainRecommendationsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        StateComboBox.Text = "Open"
        NameTextBox.Focus()

        ' ReadAllText throws if Language.txt is absent. Only the exact content "AR", with no
        ' trailing newline, selects Arabic; anything else falls back to English.
        If My.Computer.FileSystem.ReadAllText(Application.StartupPath + "\Language.txt") = "AR" Then
            ArabicLanguage()
        Else
            EnglishLanguage()
        End If
    End Sub


    Sub EnglishLanguage()
        NameLabel.Text = "Name:"
        StateLabel.Text = "State:"
        OpenDateLabel.Text = "Open Date:"
        OpenTimeLabel.Text = "Open Time:"
        PurchasePriceLabel.Text = "Buy Price:"
        StopLossLabel.Text = "Stop Loss:"
        CurrentPriceLabel.Text = "Current Price"
        ChangeRatioLabel.Text = "Change Ratio:"
        TargetLabel.Text = "Target"
        XAgeLabel.Text = "X-Age"
        AddButton.Text = "Add"
    End Sub
    Sub ArabicLanguage()
        NameLabel.Text = "الاسم"
        StateLabel.Text = "الحالة"
        OpenDateLabel.Text = "تاريخ الشراء"
        OpenTimeLabel.Text = "وقت الشراء"
        PurchasePriceLabel.Text = "سعر الشراء"
        StopLossLabel.Text = "وقف الخسارة"
        CurrentPriceLabel.Text = "السعر الحالي"
        ChangeRatioLabel.Text = "نسبة التغير"
        TargetLabel.Text = "هدف"
        XAgeLabel.Text = "نوع التوصية"
        AddButton.Text = "إضافة"
    End Sub
End Class
