Imports System.Text.RegularExpressions
Public Class ChangePasswordForm

    ''' <summary>
    ''' These values are passed unchanged to UpdateUsers along with the new password, so the caller
    ''' must fill them for the user being edited before the button is clicked.
    ''' </summary>
    Public UserIDu As Long
    Public nameu As String
    Public UserNameu As String
    Public Emailu As String
    Public Phoneu As String
    Public macaddress As String

    Private Sub ChangePasswordButton_Click(sender As Object, e As EventArgs) Handles ChangePasswordButton.Click
        Try
            If My.Computer.Network.IsAvailable Then
                ' Each failed check sets an ErrorProvider message and returns, so at most one new
                ' error appears per click and nothing is saved.
                If NewPasswordTextBox.Text = "" Then
                    ErrorProvider2.SetError(NewPasswordTextBox, "Empty Password is Invalid")
                    Return
                End If
                ' The lookaheads require at least 10 characters overall, plus one digit, one
                ' lowercase letter, one uppercase letter and one of @#$%^&+=. For example,
                ' Abcdefgh1@ passes with exactly 10 characters, while Abc1@ fails on length alone.
                Dim pattern As String = "^.*(?=.{10,})(?=.*\d)(?=.*[a-z])(?=.*[A-Z])(?=.*[@#$%^&+=]).*$"
                If NewPasswordTextBox.Text.Trim <> "" Then
                    If Not Regex.IsMatch(NewPasswordTextBox.Text, pattern) Then
                        ErrorProvider2.SetError(NewPasswordTextBox, "Password must contain at least one Lowercase letter, one uppercase letter, one digit and one special character")
                        Return
                    End If
                End If
                If ConfirmNewPasswordTextBox.Text = "" Then
                    ErrorProvider2.SetError(ConfirmNewPasswordTextBox, "Empty Password is Invalid")
                    Return
                End If
                If ConfirmNewPasswordTextBox.Text <> NewPasswordTextBox.Text Then
                    ErrorProvider2.SetError(ConfirmNewPasswordTextBox, "Passwords didn't match")
                    Return
                End If
                ' Single quotes in the password are doubled before it is passed. The form is
                ' disposed only if this update returns without throwing.
                LogIn.UsersTableAdapter.UpdateUsers(LogIn.StockMarketDataSet.Users, UserIDu, nameu, UserNameu, Emailu, Replace(NewPasswordTextBox.Text, "'", "''"), Phoneu, macaddress, False)
                MsgBox("Password Changed successfully", MsgBoxStyle.Information, "Change Password")
                Me.Dispose()
            Else
                MsgBox("Please Check Your Internet Connection", MsgBoxStyle.Critical, "Missing Network Connection")
            End If

        Catch ex As Exception
            Errormsg(ex, sender, Me)
        End Try
    End Sub

    Private Sub ChangePasswordForm_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
