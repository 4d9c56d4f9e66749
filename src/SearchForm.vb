''' <summary>
''' Narrows the rows shown through MainForm's MainRecommendationsBindingSource by building a filter
''' expression from the criteria on this form. Search first removes any existing filter, then
''' appends one clause per filled-in criterion, joined with " and ", so the filter reflects only the
''' current inputs. Clear drops the filter again. On load, the captions are set in Arabic or English
''' depending on the contents of Language.txt in the startup folder.
''' </summary>
Public Class SearchForm

    Private Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click
        ' Only the filter on the shared binding source is removed; the inputs on this form keep
        ' their values, so a later Search applies them again.
        MainForm.MainRecommendationsBindingSource.RemoveFilter()
    End Sub

    ''' <summary>
    ''' The Target boxes are not wired to this handler, so they accept any characters.
    ''' </summary>
    Private Sub PriceLimits_KeyPress(sender As Object, e As KeyPressEventArgs) Handles StopLossFromTextBox.KeyPress, StopLossToTextBox.KeyPress, PPFromTextBox.KeyPress, PPToTextBox.KeyPress, CurrentPriceFromTextBox.KeyPress, CurrentPriceToTextBox.KeyPress, ChangeRatioFromTextBox.KeyPress, ChangeRatioToTextBox.KeyPress
        ' Any character outside '0' to '9' (codes 48 to 57) is swallowed.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        ' Backspace (8) and the period (46) are then let through again, so decimals can be typed
        ' and corrected; a minus sign is still blocked.
        If Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then e.Handled = False
    End Sub


    Private Sub SearchButton_Click(sender As Object, e As EventArgs) Handles SearchButton.Click

        Try
            ' The joiner placed before the next clause is empty until the first clause is added,
            ' then " and ", so the expression never starts with a dangling "and".
            Dim CombinedAndCommand As String = ""
            ' Each clause is appended with &=, so without this reset the clauses from the previous
            ' search would be joined onto the new ones.
            MainForm.MainRecommendationsBindingSource.RemoveFilter()

            If NameTextBox.Text <> "" Then
                ' Single quotes are doubled so the text stays inside the quoted literal. The % on
                ' both sides matches the text anywhere in Name, e.g. "ab" gives Name like '%ab%'.
                MainForm.MainRecommendationsBindingSource.Filter &= CombinedAndCommand & "Name like '%" & NameTextBox.Text.Replace("'", "''") & "%'"
                CombinedAndCommand = " and "
            End If


            ' A range counts only when both bounds are filled; a single bound is ignored. Bounds
            ' are written as quoted literals, e.g. From 5 and To 10 give PurchasePrice >= '5' and
            ' PurchasePrice <= '10'.
            If PPFromTextBox.Text <> "" And PPToTextBox.Text <> "" Then
                MainForm.MainRecommendationsBindingSource.Filter &= CombinedAndCommand & "PurchasePrice >= '" & PPFromTextBox.Text.Replace("'", "''") & "' and PurchasePrice <= '" & PPToTextBox.Text.Replace("'", "''") & "'"
                CombinedAndCommand = " and "
            End If

            If TargetFromTextBox.Text <> "" And TargetToTextBox.Text <> "" Then
                MainForm.MainRecommendationsBindingSource.Filter &= CombinedAndCommand & "Target >= '" & TargetFromTextBox.Text.Replace("'", "''") & "' and Target <= '" & TargetToTextBox.Text.Replace("'", "''") & "'"
                CombinedAndCommand = " and "
            End If

            If XAgeComboBox.Text <> "" Then
                ' The combo text is matched exactly, not as a pattern.
                MainForm.MainRecommendationsBindingSource.Filter &= CombinedAndCommand & "XAge = '" & XAgeComboBox.Text.Replace("'", "''") & "'"
                CombinedAndCommand = " and "
            End If

            If StopLossFromTextBox.Text <> "" And StopLossToTextBox.Text <> "" Then
                MainForm.MainRecommendationsBindingSource.Filter &= CombinedAndCommand & "StopLoss >= '" & StopLossFromTextBox.Text.Replace("'", "''") & "' and StopLoss <= '" & StopLossToTextBox.Text.Replace("'", "''") & "'"

                CombinedAndCommand = " and "
            End If

            If CurrentPriceFromTextBox.Text <> "" And CurrentPriceToTextBox.Text <> "" Then
                MainForm.MainRecommendationsBindingSource.Filter &= CombinedAndCommand & "CurrentPrice >= '" & CurrentPriceFromTextBox.Text.Replace("'", "''") & "' and CurrentPrice <= '" & CurrentPriceToTextBox.Text.Replace("'", "''") & "'"

                CombinedAndCommand = " and "
            End If

            If ChangeRatioFromTextBox.Text <> "" And ChangeRatioToTextBox.Text <> "" Then
                MainForm.MainRecommendationsBindingSource.Filter &= CombinedAndCommand & "ChangeRatio >= '" & ChangeRatioFromTextBox.Text.Replace("'", "''") & "' and ChangeRatio <= '" & ChangeRatioToTextBox.Text.Replace("'", "''") & "'"

                CombinedAndCommand = " and "
            End If

            If OpenDateCheckBox.Checked Then
                ' The invariant culture keeps the #...# date literals the same under any regional
                ' setting. The span is inclusive, from 00:00:00 on the From day to 23:59:59 on the
                ' To day.
                MainForm.MainRecommendationsBindingSource.Filter &= CombinedAndCommand & "OpenDate >= #" & FromTextBox.Value.ToString("yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture) & " 00:00:00# and OpenDate <= #" & ToTextBox.Value.ToString("yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture) & " 23:59:59#"
                CombinedAndCommand = " and "
            End If


        Catch ex As Exception
            ' If any clause makes the filter expression fail, the list is left unfiltered rather
            ' than half-filtered, and the error is reported.
            MainForm.MainRecommendationsBindingSource.RemoveFilter()
            Errormsg(ex, sender, Me)
        End Try

    End Sub


    Private Sub SearchForm_Load(sender As Object, e As EventArgs) Handles Me.Load

        NameTextBox.Focus()

        ' Arabic is chosen only when the file's whole content equals "AR" exactly, with no
        ' trailing newline; any other content gives English.
        If My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\Language.txt") = "AR" Then
            ArabicLanguage()
        Else
            EnglishLanguage()
        End If
    End Sub

    ''' <summary>
    ''' Sets the captions of the labels, group boxes, buttons and check box; ArabicLanguage sets the
    ''' same controls, so either can be called to switch.
    ''' </summary>
    Public Sub EnglishLanguage()
        NameLabel.Text = "Name:"
        TargetGroupBox.Text = "Target"
        XAgeLabel.Text = "X-Age"
        OpenDateGroupBox.Text = "Open Date"
        ChangeRatioGroupBox.Text = "Change Ratio"
        PPGroupBox.Text = "Purchase Price"
        CurrentPriceGroupBox.Text = "Current Price"
        StopLossGroupBox.Text = "Stop Loss"

        TargetFromLabel.Text = "From:"
        TargetToLabel.Text = "To:"
        OpenDateFromLabel.Text = "From:"
        OpenDateToLabel.Text = "To:"
        PPFromLabel.Text = "From:"
        PPToLabel.Text = "To:"
        StopLossFromLabel.Text = "From:"
        StopLossToLabel.Text = "To:"
        CurrentPriceFromLabel.Text = "From:"
        CurrentPriceToLabel.Text = "To:"
        ChangeRatioFromLabel.Text = "From:"
        ChangeRatioToLabel.Text = "To:"

        SearchButton.Text = "Search"
        ClearButton.Text = "Clear"
        OpenDateCheckBox.Text = "Search With Date"
    End Sub

    ''' <summary>
    ''' Only the text changes; right-to-left and layout settings are left as they are.
    ''' </summary>
    Public Sub ArabicLanguage()
        NameLabel.Text = "الاسم"
        TargetGroupBox.Text = "هدف"
        XAgeLabel.Text = "نوع التوصية"
        OpenDateGroupBox.Text = "تاريخ الشراء"
        PPGroupBox.Text = "سعر الشراء"
        StopLossGroupBox.Text = "وقف الخسارة"
        CurrentPriceGroupBox.Text = "السعر الحالي"
        ChangeRatioGroupBox.Text = "نسبة التغير"

        TargetFromLabel.Text = "من"
        TargetToLabel.Text = "إلي"
        OpenDateFromLabel.Text = "من"
        OpenDateToLabel.Text = "إلي"
        PPFromLabel.Text = "من"
        PPToLabel.Text = "إلي"
        StopLossFromLabel.Text = "من"
        StopLossToLabel.Text = "إلي"
        CurrentPriceFromLabel.Text = "من"
        CurrentPriceToLabel.Text = "إلي"
        ChangeRatioFromLabel.Text = "من"
        ChangeRatioToLabel.Text = "إلي"

        SearchButton.Text = "بحث"
        ClearButton.Text = "مسح"
        OpenDateCheckBox.Text = "بحث بالتاريخ"
    End Sub
End Class
