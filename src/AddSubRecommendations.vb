''' <summary>
''' Collects a description, date and time for a new sub-recommendation and inserts it under
''' SubRecommendationsForm.MainID along with MainForm.userid. Load sets the label language from a
''' text file next to the executable. The Add click checks for a network and a non-empty description
''' before inserting, then disposes the form.
''' </summary>
Public Class AddSubRecommendations
    Private Sub AddButton_Click(sender As Object, e As EventArgs) Handles AddButton.Click
        Try
            If My.Computer.Network.IsAvailable Then
                If DescriptionTextBox.Text = "" Then
                    MsgBox("Please Fill All The Information", MsgBoxStyle.Critical, "Error")
                Else
                    ' The timestamp joins the two pickers as yyyy/MM/dd and HH:mm:ss. Single
                    ' quotes in the description are doubled, so it's becomes it''s.
                    SubRecommendationsForm.SubRecommendationsTableAdapter.InsertSubrecommendations(SubRecommendationsForm.StockMarketDataSet.SubRecommendations, SubRecommendationsForm.MainID, Nothing, Replace(DescriptionTextBox.Text, "'", "''"), DateTextBox.Value.ToString("yyyy/MM/dd") + " " + TimeTextBox.Value.ToString("HH:mm:ss"), MainForm.userid)

                    Me.Dispose()
                End If
            Else
                MsgBox("Please Check Your Internet Connection", MsgBoxStyle.Critical, "Missing Network Connection")
            End If

        Catch ex As Exception
            Errormsg(ex, sender, Me)
        End Try
    End Sub

    Private Sub AddSubRecommendations_Load(sender As Object, e As EventArgs) Handles Me.Load
        DescriptionTextBox.Focus()
        ' Only the exact text AR selects Arabic, so AR followed by a newline falls back to
        ' English. A missing file throws here, because Load has no Try.
        Dim str As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\Language.txt")
        If str = "AR" Then
            ArabicLanguage()
        Else
            EnglishLanguage()
        End If
    End Sub
    Sub EnglishLanguage()
        DescriptionLabel.Text = "Description:"
        DateLabel.Text = "Date:"
        TimeLabel.Text = "Time:"
        AddButton.Text = "Add"
    End Sub
    Sub ArabicLanguage()
        DescriptionLabel.Text = "الوصف"
        DateLabel.Text = "التاريخ"
        TimeLabel.Text = "الوقت"
        AddButton.Text = "إضافة"
    End Sub

End Class
