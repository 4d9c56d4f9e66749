''' <summary>
''' Edits the description, date and time of a sub-recommendation identified by the SubID and
''' ImageText the caller sets. Load picks Arabic or English labels from Language.txt. Edit checks
''' the network and the description, writes the row through SubRecommendationsForm's table adapter
''' with MainForm.userid, then disposes the form.
''' </summary>
Public Class EditSubRecommendationForm
    Public SubID As Long
    Public MainID As Long
    Public ImageText As String
    Private Sub EditButton_Click(sender As Object, e As EventArgs) Handles EditButton.Click
        Try
            If My.Computer.Network.IsAvailable = True Then
                If DescriptionTextBox.Text = "" Then
                    MsgBox("Please Fill All The Information", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
                ' Single quotes are doubled, so it's becomes it''s. The two pickers are joined as
                ' yyyy/MM/dd HH:mm:ss text, which CDate parses back into one date.
                SubRecommendationsForm.SubRecommendationsTableAdapter.UpdateSubrecommendations(SubRecommendationsForm.StockMarketDataSet.SubRecommendations, SubID, ImageText, Replace(DescriptionTextBox.Text, "'", "''"), CDate(DateTextBox.Value.ToString("yyyy/MM/dd") & " " & TimeTextBox.Value.ToString("HH:mm:ss")), MainForm.userid)
                Dispose()
            Else
                MsgBox("Please Check Your Internet Connection", MsgBoxStyle.Critical, "Missing Network Connection")
            End If
        Catch ex As Exception
            Errormsg(ex, sender, Me)
        End Try

    End Sub

    Private Sub EditSubRecommendationForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DateTextBox.Focus()
        ' Only the exact text AR selects Arabic; anything else gives English.
        If My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\Language.txt") = "AR" Then
            ArabicLanguage()
        Else
            EnglishLanguage()
        End If
    End Sub
    Public Sub EnglishLanguage()
        DescriptionLabel.Text = "Description:"
        DateLabel.Text = "Date:"
        TimeLabel.Text = "Time:"
        EditButton.Text = "Edit"
    End Sub
    Public Sub ArabicLanguage()
        DescriptionLabel.Text = "الوصف"
        DateLabel.Text = "التاريخ"
        TimeLabel.Text = "الوقت"
        EditButton.Text = "تعديل"
    End Sub
End Class
