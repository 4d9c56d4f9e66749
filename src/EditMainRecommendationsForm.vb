''' <summary>
''' Edits one existing main recommendation and saves it through MainForm's table adapter. The price
''' text boxes accept only digits, backspace and a period. Two TextChanged handlers keep the two
''' change-ratio boxes in step with the purchase price. The Edit button validates the fields,
''' converts them and sends one update keyed by the ID held in the form's Tag, then disposes the
''' form. Load picks English or Arabic captions from a Language.txt file in the startup folder.
''' </summary>
Public Class EditMainRecommendationsForm
    ''' <summary>
    ''' Nothing in this form assigns this field, so whatever it holds when Edit is clicked goes into
    ''' the update unchanged.
    ''' </summary>
    Public MainImageText As String
    Private Sub PriceLimits_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles PurchasePriceTextBox.KeyPress, ChangeRatioTextBox.KeyPress, CloseChangeRatioTextBox.KeyPress, CurrentPriceTextBox.KeyPress, ClosePriceTextBox.KeyPress, StopLossTextBox.KeyPress
        ' Codes 48 to 57 are the digits 0 to 9, and every other key is blocked. The next line then
        ' lets backspace (8) and period (46) through, so the two checks must stay in this order.
        If (Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57) Then e.Handled = True
        If (Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46) Then e.Handled = False
    End Sub
    Private Sub EditButton_Click(sender As System.Object, e As System.EventArgs) Handles EditButton.Click
        Try


            If My.Computer.Network.IsAvailable Then
                ' Close price and close change ratio are not required here; when empty they are
                ' sent as 0.
                If NameTextBox.Text = "" Or _
                    StateComboBox.Text = "" Or _
                    PurchasePriceTextBox.Text = "" Or _
                    StopLossTextBox.Text = "" Or _
                    CurrentPriceTextBox.Text = "" Or _
                    ChangeRatioTextBox.Text = "" Or _
                    TargetTextBox.Text = "" Or _
                    XAgeComboBox.Text = "" Then
                    MsgBox("Please Fill All The Information", vbCritical, "Error")
                    Exit Sub
                End If
                Dim State As Boolean
                ' Only the exact text "Open" gives True; any other text gives False.
                If StateComboBox.Text = "Open" Then State = True Else State = False
                ' Tag must hold the row's numeric ID. A non-numeric Tag throws here and is handled
                ' by the Catch block.
                Dim ID As Long = Long.Parse(Me.Tag)
                ' Each date and time picker pair is joined into a "yyyy/MM/dd HH:mm:ss" string,
                ' and single quotes in the name and X-Age text are doubled. Any Decimal.Parse
                ' failure jumps to Errormsg before Dispose, so the form stays open.
                MainForm.MainRecommendationsTableAdapter.UpdateMainRecommendations _
                                              (MainForm.StockMarketDataSet.MainRecommendations, ID, Replace(NameTextBox.Text, "'", "''"), State,
                                               OpenDateTextBox.Value.ToString("yyyy/MM/dd") + " " + TimeTextBox.Value.ToString("HH:mm:ss"),
                                               CloseDateTextBox.Value.ToString("yyyy/MM/dd") + " " + CloseTimeTextBox.Value.ToString("HH:mm:ss"),
                                              Decimal.Parse(PurchasePriceTextBox.Text), 0, Decimal.Parse(StopLossTextBox.Text),
                                              Decimal.Parse(CurrentPriceTextBox.Text), Decimal.Parse(ChangeRatioTextBox.Text),
                                              If(ClosePriceTextBox.Text = "", 0, Decimal.Parse(ClosePriceTextBox.Text)), If(CloseChangeRatioTextBox.Text = "", 0, Decimal.Parse(CloseChangeRatioTextBox.Text)), MainImageText, True,
                                              Decimal.Parse(TargetTextBox.Text), Replace(XAgeComboBox.Text, "'", "''"))
                Me.Dispose()
            Else
                MsgBox("Please Check Your Internet Connection", vbCritical, "Missing Network Connection")
            End If
        Catch ex As Exception
            Errormsg(ex, sender, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the close change ratio to (close − purchase) / purchase × 100, rounded to 2 places. For
    ''' example, purchase 20 and close 25 give 5 / 20 × 100 = 25.00.
    ''' </summary>
    Private Sub StopLossTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles PurchasePriceTextBox.TextChanged, StopLossTextBox.TextChanged, ClosePriceTextBox.TextChanged
        Try


            If PurchasePriceTextBox.Text <> "" And ClosePriceTextBox.Text <> "" Then
                Dim change As Decimal = Decimal.Parse(ClosePriceTextBox.Text) - Decimal.Parse(PurchasePriceTextBox.Text)
                ' Val treats text such as "0" or "0.00" as zero, so the division is skipped and
                ' the previous ratio is kept.
                If Val(PurchasePriceTextBox.Text) <> 0 Then
                    CloseChangeRatioTextBox.Text = Decimal.Round(Decimal.Parse((change / Decimal.Parse(PurchasePriceTextBox.Text) * 100)), 2).ToString
                End If
            End If
        Catch ex As Exception
            Errormsg(ex, sender, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the live change ratio the same way from the current price. For example, purchase 40 and
    ''' current 38 give −2 / 40 × 100 = −5.00.
    ''' </summary>
    Private Sub CurrentPriceTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles PurchasePriceTextBox.TextChanged, StopLossTextBox.TextChanged, CurrentPriceTextBox.TextChanged
        Try


            If PurchasePriceTextBox.Text <> "" And CurrentPriceTextBox.Text <> "" Then
                Dim change As Decimal = Decimal.Parse(CurrentPriceTextBox.Text) - Decimal.Parse(PurchasePriceTextBox.Text)
                If Val(PurchasePriceTextBox.Text) <> 0 Then
                    ChangeRatioTextBox.Text = Decimal.Round(Decimal.Parse((change / Decimal.Parse(PurchasePriceTextBox.Text) * 100)), 2).ToString
                End If
            End If
        Catch ex As Exception
            Errormsg(ex, sender, Me)
        End Try
    End Sub

    Private Sub EditMainRecommendationsForm_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        NameTextBox.Focus()
        ' The whole file content must equal "AR" exactly, so extra whitespace or a newline selects
        ' English.
        If My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\Language.txt") = "AR" Then ArabicLanguage() Else EnglishLanguage()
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
        CloseChangeRatioLabel.Text = "Close Change Ratio:"
        CloseDateLabel.Text = "Close Date"
        CloseTimeLabel.Text = "Close Time"
        ClosePriceLabel.Text = "Close Price"
        TargetLabel.Text = "Target"
        XAgeLabel.Text = "X-Age"
        EditButton.Text = "Edit"
    End Sub
    ''' <summary>
    ''' Sets the same captions as EnglishLanguage, so any new label must be added to both methods.
    ''' </summary>
    Sub ArabicLanguage()
        NameLabel.Text = "الاسم"
        StateLabel.Text = "الحالة"
        OpenDateLabel.Text = "تاريخ الشراء"
        OpenTimeLabel.Text = "وقت الشراء"
        PurchasePriceLabel.Text = "سعر الشراء"
        StopLossLabel.Text = "وقف الخسارة"
        CurrentPriceLabel.Text = "السعر الحالي"
        ChangeRatioLabel.Text = "نسبة التغير"
        CloseChangeRatioLabel.Text = "نسبة التغير للاغلاق"
        CloseDateLabel.Text = "تاريخ الاغلاق"
        CloseTimeLabel.Text = "وقت الاغلاق"
        ClosePriceLabel.Text = "سعر الاغلاق"
        TargetLabel.Text = "هدف"
        XAgeLabel.Text = "نوع التوصية"
        EditButton.Text = "تعديل"
    End Sub
End Class
