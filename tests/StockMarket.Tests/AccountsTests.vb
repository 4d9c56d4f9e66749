Imports System.Reflection
Imports App = StockMarket.My.MyProject
Imports StockMarket.StockMarketDataSetTableAdapters

Public Class AccountsTests
    ''' <summary>
    ''' Writing EN to Language.txt beside the program makes each test start in English, whatever
    ''' language an earlier test's menu click saved.
    ''' </summary>
    Public Sub New()
        Db.Empty()
        IO.File.WriteAllText(IO.Path.Combine(Application.StartupPath, "Language.txt"), "EN")
    End Sub

    ''' <summary>
    ''' LinkLabel has no public method that raises LinkClicked. So the protected OnLinkClicked is
    ''' invoked by reflection with the label's first link, as a click on it would do.
    ''' </summary>
    Private Shared Sub ClickLink(link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Pump()
    End Sub

    Private Shared Function SignUp(name As String, userName As String, password As String, confirm As String) As StockMarket.SignUpForm
        App.Forms.LogIn.Show()
        ClickLink(App.Forms.LogIn.SignUpLabel)
        Dim form As StockMarket.SignUpForm = App.Forms.SignUpForm
        form.NameTextBox.Text = name
        form.UserNameTextBox.Text = userName
        form.EmailTextBox.Text = userName & "@example.com"
        form.PasswordTextBox.Text = password
        form.ConfirmPasswordTextBox.Text = confirm
        form.PhoneTextBox.Text = "0100 200 300"
        form.SignUpButton.PerformClick()
        Pump()
        Return form
    End Function

    ''' <summary>
    ''' Reads the account back through RetUser with the user name, the password and an empty third
    ''' argument. SingleOrDefault gives Nothing when no row comes back and throws if more than one
    ''' does.
    ''' </summary>
    Private Shared Function StoredUser(userName As String, password As String) As DataRow
        Dim users As New StockMarket.StockMarketDataSet.UsersDataTable()
        Call New UsersTableAdapter().RetUser(users, userName, password, "")
        Return users.Select().SingleOrDefault()
    End Function

    ''' <summary>
    ''' After signing up through the form, the stored row is checked field by field. The Arabic
    ''' name, the phone and the device from LogIn.getMacAddress() must come back as entered, and the
    ''' account must be neither active nor admin.
    ''' </summary>
    Public Sub SignUpStoresAnInactiveAccountFromThisDevice()
        Dim form As StockMarket.SignUpForm = SignUp("نورة", "noura", "Noura#Pass2026", "Noura#Pass2026")
        Check(LastMessage().StartsWith("Sign Up: Your account was created"), LastMessage())
        Check(form.IsDisposed, "sign-up form closed")
        Dim user As DataRow = StoredUser("noura", "Noura#Pass2026")
        Same("نورة", user("Name"), "name")
        Same("0100 200 300", user("Phone"), "phone")
        Same(App.Forms.LogIn.getMacAddress(), user("Devices"), "device")
        Check(Not user("IsActive") And Not user("IsAdmin"), "inactive and not admin")
        ' The right password must still be refused with the Not Activated message, because sign-up
        ' never activates the account.
        LogInTests.LogInAs("noura", "Noura#Pass2026")
        Check(LastMessage().StartsWith("Not Activated:"), LastMessage())
    End Sub

    ''' <summary>
    ''' Walks the checks in order. The empty name stops at the first box. "weakpassword1#" has ten
    ''' or more characters, a digit, lower case and # but no capital, so the pattern fails, and the
    ''' Clear at the start of the click removes the old name error. The next password passes the
    ''' pattern but differs from the confirmation. Each of these paths returns before InsertUsers
    ''' and MsgBox.
    ''' </summary>
    Public Sub SignUpRefusesEmptyFieldsAndBadPasswords()
        Dim form As StockMarket.SignUpForm = SignUp("", "empty", "Noura#Pass2026", "Noura#Pass2026")
        Same("Empty Field is Invalid", form.ErrorProvider1.GetError(form.NameTextBox), "empty name")
        form.NameTextBox.Text = "Weak"
        form.PasswordTextBox.Text = "weakpassword1#"
        form.ConfirmPasswordTextBox.Text = "weakpassword1#"
        form.SignUpButton.PerformClick()
        Same("", form.ErrorProvider1.GetError(form.NameTextBox), "name error cleared")
        Check(form.ErrorProvider1.GetError(form.PasswordTextBox).StartsWith("Password must contain"), "pattern")
        form.PasswordTextBox.Text = "Strong#Pass2026"
        form.SignUpButton.PerformClick()
        Same("Passwords didn't match", form.ErrorProvider1.GetError(form.ConfirmPasswordTextBox), "confirmation")
        Same(0, Messages.Count, "no message box")
        Check(StoredUser("empty", "Strong#Pass2026") Is Nothing, "nothing stored")
    End Sub

    Public Sub SignUpWithATakenUserNameReachesTheErrorReport()
        NewUser("taken", "Taken#Pass2026", True, False)
        SignUp("Second", "taken", "Other#Pass2026", "Other#Pass2026")
        Check(LastMessage().Contains("SignUpButton" & vbNewLine & "Duplicate entry 'taken'"), LastMessage())
    End Sub

    ''' <summary>
    ''' The credentials are typed into LogIn before the link is followed, because the
    ''' change-password path is expected to judge whatever those boxes hold. The form is returned
    ''' whether or not it was shown.
    ''' </summary>
    Private Shared Function ChangePassword(userName As String, password As String) As StockMarket.ChangePasswordForm
        App.Forms.LogIn.Show()
        App.Forms.LogIn.UserNameText.Text = userName
        App.Forms.LogIn.PasswordText.Text = password
        ClickLink(App.Forms.LogIn.ChangePasswordLabel)
        Return App.Forms.ChangePasswordForm
    End Function

    ''' <summary>
    ''' The checks run in this order: an empty new password, the pattern, an empty confirmation and
    ''' a mismatch. "NoDigitsHere#" fails the pattern for want of a digit, and the next password
    ''' passes it. A confirmation differing in its last letter is refused, and none of these steps
    ''' may change the stored password.
    ''' </summary>
    Public Sub ChangePasswordChecksTheNewPassword()
        NewUser("sara", "Sara#Pass2026", True, False)
        Dim form As StockMarket.ChangePasswordForm = ChangePassword("sara", "Sara#Pass2026")
        Check(form.Visible, "form shown")
        form.ChangePasswordButton.PerformClick()
        Same("Empty Password is Invalid", form.ErrorProvider2.GetError(form.NewPasswordTextBox), "empty")
        form.NewPasswordTextBox.Text = "NoDigitsHere#"
        form.ChangePasswordButton.PerformClick()
        Check(form.ErrorProvider2.GetError(form.NewPasswordTextBox).StartsWith("Password must contain"), "pattern")
        form.NewPasswordTextBox.Text = "Sara#New2027x"
        form.ChangePasswordButton.PerformClick()
        Same("Empty Password is Invalid", form.ErrorProvider2.GetError(form.ConfirmNewPasswordTextBox), "empty confirmation")
        form.ConfirmNewPasswordTextBox.Text = "Sara#New2027y"
        form.ChangePasswordButton.PerformClick()
        Same("Passwords didn't match", form.ErrorProvider2.GetError(form.ConfirmNewPasswordTextBox), "mismatch")
        Check(StoredUser("sara", "Sara#Pass2026") IsNot Nothing, "old password kept")
    End Sub

    ''' <summary>
    ''' After a successful change, the old password must be refused and the new one must open
    ''' MainForm. This shows that the row was updated rather than a second one added.
    ''' </summary>
    Public Sub ChangePasswordStoresTheNewOne()
        NewUser("sara", "Sara#Pass2026", True, False)
        Dim form As StockMarket.ChangePasswordForm = ChangePassword("sara", "Sara#Pass2026")
        form.NewPasswordTextBox.Text = "Sara#New2027x"
        form.ConfirmNewPasswordTextBox.Text = "Sara#New2027x"
        form.ChangePasswordButton.PerformClick()
        Pump()
        Same("Change Password: Password Changed successfully", LastMessage(), "message")
        UI.CloseAll()
        LogInTests.LogInAs("sara", "Sara#Pass2026")
        Same("Error: Invalid User Name or Password!", LastMessage(), "old password")
        UI.CloseAll()
        LogInTests.LogInAs("sara", "Sara#New2027x")
        Check(App.Forms.MainForm.Visible, "logged in with the new password")
    End Sub

    Public Sub ChangePasswordRefusesAWrongPasswordOrAnotherDevice()
        NewUser("sara", "Sara#Pass2026", True, False)
        ' The second account is inserted straight through the table adapter, in the argument order
        ' SignUpForm uses, with a device string of its own. Its correct password must still be
        ' refused with the same message as a wrong one.
        Call New UsersTableAdapter().InsertUsers(New StockMarket.StockMarketDataSet.UsersDataTable(), "Away", "away", "a@example.com", "Away#Pass2026", "1", "0A0B0C0D0E0F")
        ChangePassword("sara", "Sara#Pass2027")
        Same("Error: Invalid User Name or Password!", LastMessage(), "wrong password")
        ' Without this, a second attempt that showed no message would leave the first error as
        ' LastMessage and pass the check.
        Messages.Clear()
        ChangePassword("away", "Away#Pass2026")
        Same("Error: Invalid User Name or Password!", LastMessage(), "another device")
        Check(Not App.Forms.ChangePasswordForm.Visible, "no change-password form")
    End Sub

    ''' <summary>
    ''' Switches to Arabic from MainForm and opens each other window to see that it comes up in
    ''' Arabic. It then logs in again to see the choice read back from Language.txt, and finally
    ''' switches back to English.
    ''' </summary>
    Public Sub LanguageSwitchesEveryFormAndIsRestoredAtTheNextStart()
        NewUser("admin", "Secret#2026a", True, True)
        NewMain("Aramco", True)
        LogInTests.LogInAs("admin", "Secret#2026a")
        Dim main As StockMarket.MainForm = App.Forms.MainForm
        main.ARToolStripMenuItem.PerformClick()
        Same("الاسم", main.MainRecommendationsName.HeaderText, "main column")
        Same("إضافة جديد", main.MainFormAddButton.Text, "main button")
        Same("AR", IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "Language.txt")), "Language.txt")
        main.MainFormAddButton.PerformClick()
        Same("الاسم", App.Forms.AddMainRecommendationsForm.NameLabel.Text, "add form")
        main.MainFormSearchButton.PerformClick()
        Same("بحث", App.Forms.SearchForm.SearchButton.Text, "search form")
        main.MainFormHistoryButton.PerformClick()
        Same("تعديل", App.Forms.History.HEditButton.Text, "history")
        App.Forms.History.HSearchButton.PerformClick()
        Same("الحالة", App.Forms.HistorySearchForm.StateLabel.Text, "history search")
        ' Edit acts on the selected row, so the row NewMain created above is selected first.
        RecommendationsTests.SelectRow(main.MainRecommendationsDataGridView, main.MainRecommendationsName.Name, "Aramco")
        main.MainFormEditButton.PerformClick()
        Same("تعديل", App.Forms.EditMainRecommendationsForm.EditButton.Text, "edit form")
        App.Forms.SubRecommendationsForm.Show()
        Same("الوصف", App.Forms.SubRecommendationsForm.SubDescription.HeaderText, "notes")
        App.Forms.SubRecommendationsForm.SubAddButton.PerformClick()
        Same("الوصف", App.Forms.AddSubRecommendations.DescriptionLabel.Text, "add note")
        App.Forms.SubRecommendationsForm.SubSearchButton.PerformClick()
        Same("من", App.Forms.SubSearchForm.DateFromLabel.Text, "notes search")
        UI.CloseAll()
        LogInTests.LogInAs("admin", "Secret#2026a")
        Check(App.Forms.MainForm.ARToolStripMenuItem.Checked, "Arabic restored")
        Same("الاسم", App.Forms.MainForm.MainRecommendationsName.HeaderText, "restored column")
        App.Forms.MainForm.ENToolStripMenuItem.PerformClick()
        Same("Name", App.Forms.MainForm.MainRecommendationsName.HeaderText, "English again")
        Same("EN", IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "Language.txt")), "Language.txt")
    End Sub

    ''' <summary>
    ''' The log-in window's menu writes Language.txt at once, and exactly one of its two items stays
    ''' checked.
    ''' </summary>
    Public Sub LogInMenuSavesTheLanguage()
        Dim login As StockMarket.LogIn = App.Forms.LogIn
        login.Show()
        login.ARToolStripMenuItem.PerformClick()
        Same("AR", IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "Language.txt")), "Arabic saved")
        Check(login.ARToolStripMenuItem.Checked And Not login.ENToolStripMenuItem.Checked, "AR checked")
        login.ENToolStripMenuItem.PerformClick()
        Same("EN", IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "Language.txt")), "English saved")
        Check(login.ENToolStripMenuItem.Checked And Not login.ARToolStripMenuItem.Checked, "EN checked")
    End Sub

    Public Sub AboutShowsFromEitherWindow()
        Dim seen As New List(Of String)
        ' The timer ticks on the UI thread every 200 ms while the About window is up, including
        ' during a modal loop. It records the three labels and presses OK, so each PerformClick
        ' that opens the window can return.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    Dim about As StockMarket.AboutForm = App.Forms.AboutForm
                                    If about.Visible Then
                                        seen.Add(about.ProductNameLabel.Text & " " & about.VersionLabel.Text & " " & about.DescriptionLabel.Text)
                                        about.OKButton.PerformClick()
                                    End If
                                End Sub
        closer.Start()
        App.Forms.LogIn.Show()
        App.Forms.LogIn.AboutToolStripMenuItem.PerformClick()
        NewUser("viewer", "Secret#2026a", True, False)
        LogInTests.LogInAs("viewer", "Secret#2026a")
        App.Forms.MainForm.AboutToolStripMenuItem.PerformClick()
        closer.Stop()
        Same(2, seen.Count, "shown twice")
        ' Cutting at the last space removes the description, so this check holds only while the
        ' description has no space; with an empty description only the trailing space is cut. What
        ' remains must be the product name, the word Version and the entry assembly's version.
        Same(String.Join(" ", Application.ProductName, "Version", Assembly.GetEntryAssembly().GetName().Version), seen(0).Substring(0, seen(0).LastIndexOf(" "c)), "name and version of the running program")
    End Sub

    ''' <summary>
    ''' Runs one of the scenarios below in a child process, since they end the program, and tells
    ''' whether it ended there (Mono may report a crash while it disposes the windows on its way out).
    ''' </summary>
    Private Shared Function Ends(scenario As String) As Boolean
        ' Standard output is read to its end before WaitForExit, so a full pipe cannot stall the
        ' child. The 60-second wait gives False on timeout, and output containing "still running"
        ' also counts as not ended.
        Dim child As Process = Process.Start(New ProcessStartInfo("mono", "StockMarket.Tests.exe --child " & scenario) With {.UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = Application.StartupPath})
        Dim output As String = child.StandardOutput.ReadToEnd()
        Return child.WaitForExit(60000) AndAlso Not output.Contains("still running")
    End Function

    Public Sub ExitAndClosingTheMainWindowEndTheProgram()
        ' The viewer account is created in the parent before any child starts, because MainExit
        ' and MainClose log in with it.
        NewUser("viewer", "Secret#2026a", True, False)
        Check(Ends("LogInExit"), "log-in window's Exit")
        Check(Ends("MainExit"), "main window's Exit")
        Check(Ends("MainClose"), "closing the main window")
    End Sub

    Friend Shared Sub LogInExit()
        App.Forms.LogIn.Show()
        App.Forms.LogIn.ExitToolStripMenuItem.PerformClick()
    End Sub

    Friend Shared Sub MainExit()
        LogInTests.LogInAs("viewer", "Secret#2026a")
        App.Forms.MainForm.ExitToolStripMenuItem.PerformClick()
    End Sub

    Friend Shared Sub MainClose()
        LogInTests.LogInAs("viewer", "Secret#2026a")
        ' Unlike the two Exit items, this closes MainForm directly, so the program must end from
        ' the window's closing alone.
        App.Forms.MainForm.Close()
        Pump()
    End Sub
End Class
