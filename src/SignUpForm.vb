Imports System.Text.RegularExpressions
Public Class SignUpForm

    ''' <summary>
    ''' Checks the fields in a fixed order and stops at the first failure, so only one error icon
    ''' shows at a time. The order is empty boxes, then the password pattern, then the confirmation.
    ''' Only when all three pass is the account inserted and the form disposed. With no network none
    ''' of this runs and only the connection message appears.
    ''' </summary>
    Private Sub SignUpButton_Click(sender As Object, e As EventArgs) Handles SignUpButton.Click
        Try
            If My.Computer.Network.IsAvailable Then
                ErrorProvider1.Clear()
                ' The boxes are tried in this order, so with Name and Email both empty only
                ' NameTextBox gets the error.
                For Each box As TextBox In {NameTextBox, UserNameTextBox, EmailTextBox, PasswordTextBox, ConfirmPasswordTextBox, PhoneTextBox}
                    If box.Text = "" Then
                        ErrorProvider1.SetError(box, "Empty Field is Invalid")
                        Return
                    End If
                Next
                ' The lookaheads require at least 10 characters, a digit, a lowercase letter, an
                ' uppercase letter and one of @#$%^&+=. So "Abcdefgh1#" passes, while
                ' "weakpassword1#" fails for want of an uppercase letter.
                Dim pattern As String = "^.*(?=.{10,})(?=.*\d)(?=.*[a-z])(?=.*[A-Z])(?=.*[@#$%^&+=]).*$"
                If Not Regex.IsMatch(PasswordTextBox.Text, pattern) Then
                    ErrorProvider1.SetError(PasswordTextBox, "Password must contain at least one Lowercase letter, one uppercase letter, one digit and one special character")
                    Return
                End If
                If ConfirmPasswordTextBox.Text <> PasswordTextBox.Text Then
                    ErrorProvider1.SetError(ConfirmPasswordTextBox, "Passwords didn't match")
                    Return
                End If
                ' Every single quote in each text is doubled before InsertUsers, so a name O'Neil
                ' is passed as O''Neil. The device column gets LogIn.getMacAddress() treated the
                ' same way.
                LogIn.UsersTableAdapter.InsertUsers(LogIn.StockMarketDataSet.Users, Replace(NameTextBox.Text, "'", "''"), Replace(UserNameTextBox.Text, "'", "''"), Replace(EmailTextBox.Text, "'", "''"), Replace(PasswordTextBox.Text, "'", "''"), Replace(PhoneTextBox.Text, "'", "''"), Replace(LogIn.getMacAddress(), "'", "''"))
                MsgBox("Your account was created" & vbNewLine & "Please contact our support team to activate it", MsgBoxStyle.Information, "Sign Up")
                Me.Dispose()
            Else
                MsgBox("Please Check Your Internet Connection", MsgBoxStyle.Critical, "Missing Network Connection")
            End If
        Catch ex As Exception
            ' The test for a taken user name expects this report to show the button's name and
            ' then the database's duplicate-entry text.
            Errormsg(ex, sender, Me)
        End Try
    End Sub
End Class
