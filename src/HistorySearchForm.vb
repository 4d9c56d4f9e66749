''' <summary>
''' Builds a filter expression for the history's recommendations binding source from the filled
''' fields, joined with "and".
''' </summary>
Public Class HistorySearchForm
    ''' <summary>
    ''' Only the binding source's filter is removed, so the history list shows all rows again, while
    ''' checkboxes and date pickers keep their state as well as the text.
    ''' </summary>
    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        ' This clears the filter on the history list only. The search boxes keep their values for the
        ' next search.
        History.MainRecommendationsBindingSource.RemoveFilter()
    End Sub
    ''' <summary>
    ''' Shared by the purchase price, current price, stop loss, close price, change ratio and close
    ''' change ratio range boxes. The Target boxes are not wired here, so they accept any typed
    ''' character.
    ''' </summary>
    Private Sub PriceLimits_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PPToTextBox.KeyPress, PPFromTextBox.KeyPress, CurrentPriceToTextBox.KeyPress, CurrentPriceFromTextBox.KeyPress, StopLossToTextBox.KeyPress, StopLossFromTextBox.KeyPress, ClosePriceToTextBox.KeyPress, ClosePriceFromTextBox.KeyPress, ChangeRatioToTextBox.KeyPress, ChangeRatioFromTextBox.KeyPress, CloseChangeRatioToTextBox.KeyPress, CloseChangeRatioFromTextBox.KeyPress
        ' Character codes 48 to 57 are the digits 0 to 9. Every other typed key is marked handled,
        ' which keeps it out of the box.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        ' Re-allows code 8 (Backspace) and code 46 (the period), so editing and decimal values
        ' still work. A minus sign or comma stays blocked.
        If Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Each filled field adds one clause, and the clauses are joined with " and ". Example: a Name
    ''' of Al's with a State of Close gives "Name like '%Al''s%' and State = 'False'".
    ''' </summary>
    Private Sub HistorySearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistorySearchButton.Click
        Try
            ' Stays empty until the first clause is appended, then becomes " and ". This keeps the
            ' expression from starting with a dangling conjunction.
            Dim ANDOR As String = ""
            ' Clearing first makes each search start from an empty filter rather than extending
            ' the previous search's expression. Concatenating onto the cleared Filter then begins
            ' from an empty string.
            History.MainRecommendationsBindingSource.RemoveFilter()
            ' The wildcards on both sides make this a substring match. Doubling each apostrophe
            ' keeps a quote in the name from ending the string literal early.
            If NameTextBox.Text <> "" Then
                History.MainRecommendationsBindingSource.Filter = History.MainRecommendationsBindingSource.Filter & ANDOR & "Name like '%" & NameTextBox.Text.Replace("'", "''") & "%'"
                ANDOR = " and "
            End If
            ' Only the exact text "Close" maps to 'False'. Any other non-empty text, including
            ' different casing, maps to 'True'.
            If StateTextBox.Text <> "" Then
                Dim state As String = "True"
                If StateTextBox.Text = "Close" Then
                    state = "False"
                End If
                History.MainRecommendationsBindingSource.Filter = History.MainRecommendationsBindingSource.Filter & ANDOR & "State = '" & state & "'"
                ANDOR = " and "
            End If
            ' A range clause is added only when both its From and To boxes are filled. A single
            ' bound on its own adds nothing to the filter.
            If PPFromTextBox.Text <> "" And PPToTextBox.Text <> "" Then
                History.MainRecommendationsBindingSource.Filter = History.MainRecommendationsBindingSource.Filter & ANDOR & "PurchasePrice >= '" & PPFromTextBox.Text & "' and PurchasePrice <= '" & PPToTextBox.Text & "'"
                ANDOR = " and "
            End If
            If TargetFromTextBox.Text <> "" And TargetToTextBox.Text <> "" Then
                ' Unlike the other range boxes, these values get their apostrophes doubled, since
                ' the Target boxes are not limited to digits by the KeyPress handler.
                History.MainRecommendationsBindingSource.Filter = History.MainRecommendationsBindingSource.Filter & ANDOR & "Target >= '" & TargetFromTextBox.Text.Replace("'", "''") & "' and Target <= '" & TargetToTextBox.Text.Replace("'", "''") & "'"
                ANDOR = " and "
            End If
            ' The combo box text is used exactly as shown, so a typed value that matches no row
            ' filters everything out.
            If XAgeComboBox.Text <> "" Then
                History.MainRecommendationsBindingSource.Filter = History.MainRecommendationsBindingSource.Filter & ANDOR & "XAge = '" & XAgeComboBox.Text & "'"
                ANDOR = " and "
            End If

            If StopLossFromTextBox.Text <> "" And StopLossToTextBox.Text <> "" Then
                History.MainRecommendationsBindingSource.Filter = History.MainRecommendationsBindingSource.Filter & ANDOR & "StopLoss >= '" & StopLossFromTextBox.Text & "' and StopLoss <= '" & StopLossToTextBox.Text & "'"
                ANDOR = " and "
            End If

            If CurrentPriceFromTextBox.Text <> "" And CurrentPriceToTextBox.Text <> "" Then
                History.MainRecommendationsBindingSource.Filter = History.MainRecommendationsBindingSource.Filter & ANDOR & "CurrentPrice >= '" & CurrentPriceFromTextBox.Text & "' and CurrentPrice <= '" & CurrentPriceToTextBox.Text & "'"
                ANDOR = " and "
            End If
            If ClosePriceFromTextBox.Text <> "" And ClosePriceToTextBox.Text <> "" Then
                History.MainRecommendationsBindingSource.Filter = History.MainRecommendationsBindingSource.Filter & ANDOR & "ClosePrice >= '" & ClosePriceFromTextBox.Text & "' and ClosePrice <= '" & ClosePriceToTextBox.Text & "'"
                ANDOR = " and "
            End If
            If ChangeRatioFromTextBox.Text <> "" And ChangeRatioToTextBox.Text <> "" Then
                History.MainRecommendationsBindingSource.Filter = History.MainRecommendationsBindingSource.Filter & ANDOR & "ChangeRatio >= '" & ChangeRatioFromTextBox.Text & "' and ChangeRatio <= '" & ChangeRatioToTextBox.Text & "'"
                ANDOR = " and "
            End If
            If CloseChangeRatioFromTextBox.Text <> "" And CloseChangeRatioToTextBox.Text <> "" Then
                History.MainRecommendationsBindingSource.Filter = History.MainRecommendationsBindingSource.Filter & ANDOR & "CloseChangeRatio >= '" & CloseChangeRatioFromTextBox.Text & "' and CloseChangeRatio <= '" & CloseChangeRatioToTextBox.Text & "'"
                ANDOR = " and "
            End If

            ' Dates are included only when the box is ticked, because date pickers always hold
            ' some value and cannot signal an empty field.
            If OpenDateCheckBox.Checked = True Then
                ' The invariant culture with a "yyyy/MM/dd" format keeps the #...# literal from
                ' using local date separators. The range runs from midnight of the From day to
                ' 23:59:59 of the To day, so both whole days are included.
                History.MainRecommendationsBindingSource.Filter = History.MainRecommendationsBindingSource.Filter & ANDOR & "OpenDate >= #" & OpenDateFromTextBox.Value.ToString("yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture) & " 00:00:00# and OpenDate <= #" & OpenDateToTextBox.Value.ToString("yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture) & " 23:59:59#"
                ANDOR = " and "
            End If
            ' Follows the same rules as the open date clause, applied to the CloseDate column.
            If CloseDateCheckBox.Checked = True Then
                History.MainRecommendationsBindingSource.Filter = History.MainRecommendationsBindingSource.Filter & ANDOR & "CloseDate >= #" & CloseDateFromTextBox.Value.ToString("yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture) & " 00:00:00# and CloseDate <= #" & CloseDateToTextBox.Value.ToString("yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture) & " 23:59:59#"
                ANDOR = " and "
            End If
        Catch ex As Exception
            ' Filter is assigned clause by clause, so a failure part-way could leave a partial
            ' filter. Removing it shows all rows instead, and the error is reported.
            History.MainRecommendationsBindingSource.RemoveFilter()
            Errormsg(ex, sender, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Focus is set to the name box so typing can start at once. The labels are then localised
    ''' before the form is shown.
    ''' </summary>
    Private Sub HistorySearchForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        NameTextBox.Focus()
        ' The whole file text must equal "AR" exactly, so a trailing newline or any other content
        ' selects English.
        If My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\Language.txt") = "AR" Then
            ArabicLanguage()
        Else
            EnglishLanguage()
        End If

    End Sub

    ''' <summary>
    ''' Sets every caption on the form. Any new control needs a matching line here and in
    ''' ArabicLanguage, or it keeps its designer text in one of the two languages.
    ''' </summary>
    Sub EnglishLanguage()
        NameLabel.Text = "Name:"
        StateLabel.Text = "State:"
        TargetGroupBox.Text = "Target"
        XAgeLabel.Text = "X-Age"
        OpenDateGroupBox.Text = "Open Date"
        CloseDateGroupBox.Text = "Close Date"
        ChangeRatioGroupBox.Text = "Change Ratio"
        PurchasePriceGroupBox.Text = "Purchase Price"
        CurrentPriceGroupBox.Text = "Current Price"
        ClosePriceGroupBox.Text = "Close Price"
        CloseChangeRatioGroupBox.Text = "Close Change Ratio"
        StopLossGroupBox.Text = "Stop Loss"
        TargetFromLabel.Text = "From:"
        TargetToLabel.Text = "To:"
        OpenFromLabel.Text = "From:"
        OpenToLabel.Text = "To:"
        CloseFromLabel.Text = "From:"
        CloseToLabel.Text = "To:"
        PPFromLabel.Text = "From:"
        PPToLabel.Text = "To:"
        ClosePriceFromLabel.Text = "From:"
        ClosePriceToLabel.Text = "To:"
        StopLossFromLabel.Text = "From:"
        StopLossToLabel.Text = "To:"
        CurrentPriceFromLabel.Text = "From:"
        CurrentPriceToLabel.Text = "To:"
        ChangeRatioFromLabel.Text = "From:"
        ChangeRatioToLabel.Text = "To:"
        CloseChangeRatioFromLabel.Text = "From:"
        CloseChangeRatioToLabel.Text = "To:"
        HistorySearchButton.Text = "Search"
        ClearButton.Text = "Clear"
        OpenDateCheckBox.Text = "Search With Date"
        CloseDateCheckBox.Text = "Search With Date"
    End Sub

    ''' <summary>
    ''' Mirrors EnglishLanguage caption for caption, with the same controls in a different order.
    ''' </summary>
    Sub ArabicLanguage()
        NameLabel.Text = "الاسم"
        StateLabel.Text = "الحالة"
        TargetGroupBox.Text = "هدف"
        TargetFromLabel.Text = "من"
        TargetToLabel.Text = "إلي"
        XAgeLabel.Text = "نوع التوصية"
        OpenDateGroupBox.Text = "تاريخ الشراء"
        CloseDateGroupBox.Text = "تاريخ الإغلاق"
        PurchasePriceGroupBox.Text = "سعر الشراء"
        StopLossGroupBox.Text = "وقف الخسارة"
        CurrentPriceGroupBox.Text = "السعر الحالي"
        ChangeRatioGroupBox.Text = "نسبة التغير"
        ClosePriceGroupBox.Text = "سعر الإغلاق"
        CloseChangeRatioGroupBox.Text = "نسبة التغير للإغلاق"
        OpenFromLabel.Text = "من"
        OpenToLabel.Text = "إلي"
        CloseFromLabel.Text = "من"
        CloseToLabel.Text = "إلي"
        PPFromLabel.Text = "من"
        PPToLabel.Text = "إلي"
        ClosePriceFromLabel.Text = "من"
        ClosePriceToLabel.Text = "إلي"
        StopLossFromLabel.Text = "من"
        StopLossToLabel.Text = "إلي"
        CurrentPriceFromLabel.Text = "من"
        CurrentPriceToLabel.Text = "إلي"
        ChangeRatioFromLabel.Text = "من"
        ChangeRatioToLabel.Text = "إلي"
        CloseChangeRatioFromLabel.Text = "من"
        CloseChangeRatioToLabel.Text = "إلي"
        HistorySearchButton.Text = "بحث"
        ClearButton.Text = "مسح"
        OpenDateCheckBox.Text = "بحث بالتاريخ"
        CloseDateCheckBox.Text = "بحث بالتاريخ"
    End Sub
End Class
