Imports System.IO
Imports System.Net
Imports Microsoft.Win32
''' <summary>
''' Login form that checks for a network and a readable hardware address, looks the user up through
''' the table adapter and, on an active match, passes the ID and admin flag to MainForm and disposes
''' itself. On load it keeps a per-user registry key that holds the executable path, the install
''' folder, an update stage value "ulevel", and optionally a remembered user name with a
''' DPAPI-protected password. The ulevel stages drive a self-replacing update: a copy started with
''' "1" overwrites the registered executable, sets "2" and launches it, and that copy deletes the
''' update folder and returns the stage to "3". Menu items compare against a remote version number,
''' open other forms and write the language choice to a file.
''' </summary>
Public Class LogIn


    ''' <summary>
    ''' Checks run in a fixed order: network, then each empty field (which exits early and leaves
    ''' its ErrorProvider message), then the hardware address, then the lookup. Any exception is
    ''' passed to ErrorModule.Errormsg instead of escaping the handler.
    ''' </summary>
    Private Sub LogInButton_Click(sender As Object, e As EventArgs) Handles LogInButton.Click
        Try
            If My.Computer.Network.IsAvailable Then


                If UserNameText.Text = "" Then
                    ErrorProvider1.SetError(UserNameText, "Empty User Name")
                    Exit Sub
                Else
                    ErrorProvider1.SetError(UserNameText, "")
                End If
                If PasswordText.Text = "" Then
                    ErrorProvider1.SetError(PasswordText, "Empty Password")
                    Exit Sub
                Else
                    ErrorProvider1.SetError(PasswordText, "")
                End If

                ' Here the address only decides whether login may proceed; RetUser receives "" for
                ' it, unlike the change-password path.
                Dim macaddress As String = getMacAddress()
                If macaddress <> "" Then

                    ' Doubling single quotes keeps names such as O'Neil valid inside the quoted
                    ' values used here and in the row filter below.
                    UsersTableAdapter.RetUser(StockMarketDataSet.Users, Replace(UserNameText.Text, "'", "''"), Replace(PasswordText.Text, "'", "''"), "")
                    ' The filled Users table is filtered again on the same name and password, so
                    ' an empty result means no matching account.
                    Dim view As DataRow() = StockMarketDataSet.Users.Select("UserName = '" & Replace(UserNameText.Text, "'", "''") & "' and Password = '" & Replace(PasswordText.Text, "'", "''") & "'")


                    If view.Count > 0 Then


                        ' Only the first matching row is used; IsActive is converted to Boolean
                        ' implicitly.
                        If view(0)("IsActive") Then
                            MainForm.userid = view(0)("ID")
                            MainForm.userrole = view(0)("IsAdmin")
                            ' The password is encrypted with DPAPI in CurrentUser scope and stored
                            ' as Base64, so LogIn_Load can decrypt it only for the same Windows
                            ' user; unchecking clears both stored values.
                            If SavePassCheck.Checked Then
                                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "UserName", UserNameText.Text)
                                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "Password", Convert.ToBase64String(System.Security.Cryptography.ProtectedData.Protect(System.Text.Encoding.UTF8.GetBytes(PasswordText.Text), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser)))
                            Else
                                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "UserName", "")
                                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "Password", "")
                            End If
                            MainForm.Show()
                            ' The form is disposed only after MainForm has been shown.
                            Me.Dispose()

                        Else
                            MsgBox("Your account is not active!" & vbNewLine & "Please contact our support team", MsgBoxStyle.Critical, "Not Activated")
                        End If

                    Else
                        MsgBox("Invalid User Name or Password!", MsgBoxStyle.Critical, "Error")

                    End If
                Else
                    MsgBox("Invalid Mac Address, Please contact the support team!", MsgBoxStyle.Critical, "Invalid Mac Address")
                End If


            Else
                MsgBox("Cannot connect to the network, Please check your netwrok!", MsgBoxStyle.Critical, "Invalid connection")
            End If

        Catch ex As Exception
            ErrorModule.Errormsg(ex, sender, Me)
        End Try

    End Sub
    ''' <summary>
    ''' Returns the first non-empty physical address in the order GetAllNetworkInterfaces lists
    ''' them, as unseparated hex digits such as "001A2B3C4D5E", or "" when no adapter has one. With
    ''' no As clause the return type is Object.
    ''' </summary>
    Public Function getMacAddress()
        Dim nics As System.Net.NetworkInformation.NetworkInterface() = System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
        Return If(nics.Select(Function(n) n.GetPhysicalAddress().ToString).FirstOrDefault(Function(a) a <> ""), "")
    End Function

    ''' <summary>
    ''' When the key is missing (first run), it is created and seeded with stage "3", the quoted
    ''' executable path as the default value, the quoted startup folder and empty credentials; any
    ''' failure there is ignored. When it exists, the ulevel value picks the update stage.
    ''' </summary>
    Private Sub LogIn_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Registry.CurrentUser.OpenSubKey("SOFTWARE\StockMarket") Is Nothing Then
            Try
                Registry.CurrentUser.OpenSubKey("SOFTWARE\", True).CreateSubKey("StockMarket")

                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "ulevel", "3")
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "", Chr(34) + Application.ExecutablePath + Chr(34))
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "Path", Chr(34) + Application.StartupPath + Chr(34))
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "UserName", "")
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "Password", "")
            Catch ex As Exception

            End Try
        Else

            Try
                If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "ulevel", "").ToString = "1" Then

                    Threading.Thread.Sleep(2000)
                    ' The stored path is quoted, so the quotes are stripped before the running
                    ' executable overwrites that file.
                    Dim exepath As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "", Nothing).ToString
                    exepath = exepath.Replace(Chr(34), "")

                    My.Computer.FileSystem.CopyFile(Application.ExecutablePath, exepath, True)
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "ulevel", "2")
                    ' The stage is flushed to disk before the relaunch, so the new process reads
                    ' "2"; End then stops this process at once.
                    Registry.CurrentUser.OpenSubKey("SOFTWARE\StockMarket").Flush()
                    Process.Start(exepath)
                    End
                ElseIf My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "ulevel", "").ToString = "2" Then
                    Threading.Thread.Sleep(2000)
                    ' Stage 2 recursively deletes the "update" folder under the startup path, then
                    ' resets the stage to "3".
                    IO.Directory.Delete(Application.StartupPath & "\update", True)
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "ulevel", "3")
                Else
                    ' Normal start re-records the current executable and folder, so the registered
                    ' paths follow the install if it moves.
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "", Chr(34) + Application.ExecutablePath + Chr(34))
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "Path", Chr(34) + Application.StartupPath + Chr(34))
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "ulevel", "3")
                End If
            Catch ex As Exception
                ' Any failure in the stages above (missing value, locked file, missing folder)
                ' forces stage "3", so the next start takes the normal branch.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "ulevel", "3")
            End Try


        End If
        Try
            ' A remembered name triggers decryption of the stored password; if that fails (another
            ' Windows user, corrupt Base64), both stored values are wiped.
            Dim savedun As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "UserName", "").ToString
            If savedun <> "" Then
                UserNameText.Text = savedun
                Dim savedpw As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "Password", "").ToString
                PasswordText.Text = System.Text.Encoding.UTF8.GetString(System.Security.Cryptography.ProtectedData.Unprotect(Convert.FromBase64String(savedpw), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser))
                SavePassCheck.CheckState = CheckState.Checked
            End If
        Catch ex As Exception
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "UserName", "")
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "Password", "")
        End Try
        UserNameText.Focus()
    End Sub

    ''' <summary>
    ''' One handler serves both text boxes, so Enter in either one runs the login click.
    ''' </summary>
    Private Sub UserNameText_KeyDown(sender As Object, e As KeyEventArgs) Handles UserNameText.KeyDown, PasswordText.KeyDown
        If e.KeyCode = Keys.Enter Then
            LogInButton.PerformClick()
        End If
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click


        Try
            If My.Computer.Network.IsAvailable Then


                Dim request As HttpWebRequest = WebRequest.Create("https://updates.example/Version")
                Dim response As HttpWebResponse = request.GetResponse()
                Dim sr As New StreamReader(response.GetResponseStream())
                Dim vers As String
                Dim newversion As Version
                vers = sr.ReadToEnd()
                sr.Close()
                newversion = New Version(vers)
                Dim thisversion As New Version(Application.ProductVersion)

                If newversion > thisversion Then

                    updateform.ShowDialog()
                Else
                    MsgBox("You have the latest version", vbInformation, "Update information")

                End If
            Else
                MsgBox("Please check your network!", MsgBoxStyle.Critical, "Network unavailable")
            End If
        Catch ex As Exception

            ErrorModule.Errormsg(ex, sender, Me)
        End Try

    End Sub

    Private Sub SignUpLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles SignUpLabel.LinkClicked
        SignUpForm.Show()
    End Sub

    Private Sub ChangePasswordLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles ChangePasswordLabel.LinkClicked
        ' Unlike login, this path sends the address to RetUser, and the row filter also requires
        ' Devices to contain it through LIKE '%…%', so a match needs a registered device. IsActive
        ' is not checked, and nothing here catches exceptions.
        Dim macaddress As String = getMacAddress()
        If macaddress <> "" Then

            UsersTableAdapter.RetUser(StockMarketDataSet.Users, Replace(UserNameText.Text, "'", "''"), Replace(PasswordText.Text, "'", "''"), Replace(macaddress, "'", "''"))
            Dim view As DataRow() = StockMarketDataSet.Users.Select("UserName = '" & Replace(UserNameText.Text, "'", "''") & "' and Password = '" & Replace(PasswordText.Text, "'", "''") & "' and Devices like '%" & Replace(macaddress, "'", "''") & "%'")
            If view.Count > 0 Then
                ' The matched row's fields are copied into ChangePasswordForm before it is shown,
                ' so that form opens with them already filled.
                ChangePasswordForm.UserIDu = view(0)("ID")
                ChangePasswordForm.nameu = view(0)("Name")
                ChangePasswordForm.UserNameu = view(0)("UserName")
                ChangePasswordForm.Emailu = view(0)("Email")
                ChangePasswordForm.Phoneu = view(0)("Phone")
                ChangePasswordForm.macaddress = view(0)("Devices")
                ChangePasswordForm.Show()
            Else
                MsgBox("Invalid User Name or Password!", MsgBoxStyle.Critical, "Error")
            End If
        Else
            MsgBox("Invalid Mac Address, Please contact the support team!", MsgBoxStyle.Critical, "Invalid Mac Address")
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        AboutForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, without closing the other forms in turn.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    ''' <summary>
    ''' Saves the language in Language.txt, which every form reads when it opens.
    ''' </summary>
    Private Sub ARToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ARToolStripMenuItem.Click
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\Language.txt", "AR", False)
        ARToolStripMenuItem.Checked = True
        ENToolStripMenuItem.Checked = False
    End Sub

    Private Sub ENToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ENToolStripMenuItem.Click
        ' WriteAllText with append False replaces the file contents, and the two check marks are
        ' set so that only one language is ever shown as checked.
        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\Language.txt", "EN", False)
        ENToolStripMenuItem.Checked = True
        ARToolStripMenuItem.Checked = False
    End Sub
End Class
