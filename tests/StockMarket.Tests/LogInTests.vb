Imports App = StockMarket.My.MyProject

''' <summary>
''' Each test begins with empty tables and no remembered user name in the registry, so the log-in
''' window opens blank.
''' </summary>
Public Class LogInTests
    Public Sub New()
        Db.Empty()
        ' Clearing the saved name keeps a remembered log-in from an earlier test out of this one.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "UserName", "")
    End Sub

    ''' <summary>Shows the log-in window, types the user name and password and presses Log In.</summary>
    Public Shared Sub LogInAs(userName As String, password As String, Optional save As Boolean = False)
        App.Forms.LogIn.Show()
        App.Forms.LogIn.UserNameText.Text = userName
        App.Forms.LogIn.PasswordText.Text = password
        ' Save is set on every call, so a default call also unchecks a box left checked from
        ' before.
        App.Forms.LogIn.SavePassCheck.Checked = save
        App.Forms.LogIn.LogInButton.PerformClick()
        Pump()
    End Sub

    Public Sub EmptyUserNameOrPasswordSetsItsErrorAndStops()
        LogInAs("", "x")
        ' Only the user name is empty here, so only its error is expected.
        Same("Empty User Name", App.Forms.LogIn.ErrorProvider1.GetError(App.Forms.LogIn.UserNameText), "user name error")
        LogInAs("someone", "")
        ' The error from the previous attempt must be cleared once the name is filled in.
        Same("", App.Forms.LogIn.ErrorProvider1.GetError(App.Forms.LogIn.UserNameText), "user name error cleared")
        Same("Empty Password", App.Forms.LogIn.ErrorProvider1.GetError(App.Forms.LogIn.PasswordText), "password error")
        Same(0, Messages.Count, "no message box")
    End Sub

    Public Sub WrongPasswordIsRefused()
        NewUser("amira", "Secret#2026a", True, False)
        ' The password differs only in the case of its first letter, so the check is expected to
        ' be case-sensitive.
        LogInAs("amira", "secret#2026a")
        Same("Error: Invalid User Name or Password!", LastMessage(), "message")
        Check(Not App.Forms.LogIn.IsDisposed, "log-in window stays")
    End Sub

    Public Sub InactiveAccountIsTold()
        NewUser("omar", "Secret#2026a", False, False)
        LogInAs("omar", "Secret#2026a")
        ' StartsWith lets any text after the first sentence change without failing the test.
        Check(LastMessage().StartsWith("Not Activated: Your account is not active!"), LastMessage())
    End Sub

    Public Sub ActiveAccountOpensMainWithItsRole()
        Dim admin As Long = NewUser("admin", "Secret#2026a", True, True)
        Dim login As StockMarket.LogIn = App.Forms.LogIn
        LogInAs("admin", "Secret#2026a")
        ' A successful log-in disposes of the log-in window rather than hiding it.
        Check(login.IsDisposed, "log-in window closed")
        Check(App.Forms.MainForm.Visible, "main window shown")
        ' The main window must hold the ID that NewUser returned for the signed-in user.
        Same(admin, App.Forms.MainForm.userid, "user id")
        Check(App.Forms.MainForm.MainFormAddButton.Enabled And App.Forms.MainForm.MainFormEditButton.Enabled And App.Forms.MainForm.MainFormDeleteButton.Enabled And App.Forms.MainForm.ChangeMainImage.Enabled, "admin buttons enabled")
        UI.CloseAll()
        ' The plain user's log-in follows the admin's, so the admin-only buttons must be disabled
        ' again rather than left enabled.
        NewUser("plain", "Secret#2026a", True, False)
        LogInAs("plain", "Secret#2026a")
        Check(Not (App.Forms.MainForm.MainFormAddButton.Enabled Or App.Forms.MainForm.MainFormEditButton.Enabled Or App.Forms.MainForm.MainFormDeleteButton.Enabled Or App.Forms.MainForm.ChangeMainImage.Enabled), "plain user's buttons disabled")
        Check(App.Forms.MainForm.MainFormSearchButton.Enabled, "search enabled")
    End Sub

    Public Sub EnterInPasswordLogsIn()
        NewUser("enter", "Secret#2026a", True, False)
        App.Forms.LogIn.Show()
        App.Forms.LogIn.UserNameText.Text = "enter"
        App.Forms.LogIn.PasswordText.Text = "Secret#2026a"
        ' Enter in the password box must work like the Log In button.
        Press(App.Forms.LogIn.PasswordText, Keys.Enter)
        Pump()
        Check(App.Forms.MainForm.Visible, "main window shown")
    End Sub

    Public Sub SavedPasswordIsFilledInAtNextStart()
        NewUser("saver", "Secret#2026a", True, False)
        LogInAs("saver", "Secret#2026a", save:=True)
        ' The stored value must not contain the password as typed, yet the next start must fill it
        ' in again.
        Check(Not My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "Password", "").ToString.Contains("Secret#2026a"), "password not stored as plain text")
        UI.CloseAll()
        App.Forms.LogIn.Show()
        Same("saver", App.Forms.LogIn.UserNameText.Text, "user name")
        Same("Secret#2026a", App.Forms.LogIn.PasswordText.Text, "password")
        Check(App.Forms.LogIn.SavePassCheck.Checked, "box checked")
        ' Logging in with the box cleared must forget the saved name, as the reopened window
        ' shows.
        App.Forms.LogIn.SavePassCheck.Checked = False
        App.Forms.LogIn.LogInButton.PerformClick()
        Pump()
        UI.CloseAll()
        App.Forms.LogIn.Show()
        Same("", App.Forms.LogIn.UserNameText.Text, "user name cleared")
        Check(Not App.Forms.LogIn.SavePassCheck.Checked, "box unchecked")
    End Sub

    Public Sub DatabaseFailureReachesTheErrorReport()
        Dim errors As String = IO.Path.Combine(Application.StartupPath, "Errors.txt")
        Dim shots As String = IO.Path.Combine(Application.StartupPath, "Errors")
        ' Old report files are removed first so the single screenshot counted below can only come
        ' from this failure.
        If IO.File.Exists(errors) Then IO.File.Delete(errors)
        If IO.Directory.Exists(shots) Then IO.Directory.Delete(shots, True)
        ' Port 1 on localhost with a two-second timeout makes the connection fail quickly;
        ' swapping the live log-in window's connection makes the failure happen inside the Log In
        ' handler.
        App.Forms.LogIn.UsersTableAdapter.Connection = New Data.SqlClient.SqlConnection("Data Source=localhost,1;Initial Catalog=StockMarket;User ID=stockmarket;Password=x;Connect Timeout=2")
        LogInAs("anyone", "Secret#2026a")
        ' The message box and Errors.txt both name the failing handler, LogInButton.
        Check(LastMessage().Contains("There was an error occured" & vbNewLine & "LogInButton"), LastMessage())
        Check(IO.File.ReadAllText(errors).Contains("LogInButton --"), "Errors.txt line")
        Same(1, IO.Directory.GetFiles(shots, "*.jpeg").Length, "screenshot of the form")
    End Sub
End Class
