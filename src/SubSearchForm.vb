''' <summary>
''' Filters the rows shown through SubRecommendationsForm's binding source by an optional date range
''' and a description substring, and clears that filter on request. Because it sets the other form's
''' binding source directly, that form's list changes at once. On load it reads Language.txt beside
''' the executable and sets Arabic captions when the text is exactly "AR", otherwise English.
''' </summary>
Public Class SubSearchForm

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        ' This only restores the full list; the search inputs keep their values.
        SubRecommendationsForm.SubRecommendationsBindingSource.RemoveFilter()
    End Sub

    Private Sub SubSearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubSearchButton.Click
        Try
            Dim CombinedAndCommand As String = ""
            ' Each search starts unfiltered. Clauses are appended to Filter, and CombinedAndCommand is
            ' "" before the first clause and " and " after it.
            SubRecommendationsForm.SubRecommendationsBindingSource.RemoveFilter()
            If DateCheckBox.Checked Then
                ' Dates use invariant-culture formatting inside # delimiters. The From day starts
                ' at 00:00:00 and the To day ends at 23:59:59, so choosing the same day for both
                ' takes in that whole day.
                SubRecommendationsForm.SubRecommendationsBindingSource.Filter = SubRecommendationsForm.SubRecommendationsBindingSource.Filter & CombinedAndCommand & "Date >= #" & DateFromTextBox.Value.ToString("yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture) & " 00:00:00# and Date <= #" & DateToTextBox.Value.ToString("yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture) & " 23:59:59#"
                CombinedAndCommand = " and "
            End If
            If Not DescriptionTextBox.Text = "" Then
                ' Doubling single quotes keeps input containing an apostrophe inside one string
                ' literal. The % signs on both sides match the text anywhere in Description.
                SubRecommendationsForm.SubRecommendationsBindingSource.Filter = SubRecommendationsForm.SubRecommendationsBindingSource.Filter & CombinedAndCommand & "Description like '%" & DescriptionTextBox.Text.Replace("'", "''") & "%'"
                CombinedAndCommand = " and "
            End If
        Catch ex As Exception
            ' Any error leaves the list unfiltered and is reported.
            SubRecommendationsForm.SubRecommendationsBindingSource.RemoveFilter()
            Errormsg(ex, sender, Me)
        End Try
    End Sub

    Private Sub SubSearchForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DateCheckBox.Focus()
        ' The whole file is compared as is, so a trailing newline or lowercase "ar" gives English.
        Dim language As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\Language.txt")
        If language = "AR" Then
            ArabicLanguage()
        Else
            EnglishLanguage()
        End If
    End Sub

    Sub EnglishLanguage()
        DateCheckBox.Text = "Search With Date"
        DateFromLabel.Text = "From:"
        DateToLabel.Text = "To:"
        DescriptionLabel.Text = "Description:"
        SubSearchButton.Text = "Search"
        ClearButton.Text = "Clear"
    End Sub

    Sub ArabicLanguage()
        DateCheckBox.Text = "بحث بالتاريخ"
        DateFromLabel.Text = "من"
        DateToLabel.Text = "الى"
        DescriptionLabel.Text = "الوصف"
        SubSearchButton.Text = "بحث"
        ClearButton.Text = "الغاء"
    End Sub

End Class
