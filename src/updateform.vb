Public Class updateform
    ''' <summary>
    ''' Downloads the new program into the folder "update" beside this one, records ulevel 1 and
    ''' starts that copy, whose LogIn_Load copies it over this program and starts it again.
    ''' </summary>
    Private Sub updateform_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            Application.DoEvents()
            Dim folder As String = Application.StartupPath & "\update"
            IO.Directory.CreateDirectory(folder)
            Dim wc As New Net.WebClient
            wc.DownloadFile("https://updates.example/stockapp/StockMarket.exe", folder & "\StockMarket.exe")
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "ulevel", "1")
            ' Written now, before the copy starts and reads it (Mono keeps registry writes back for a while).
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE\StockMarket").Flush()
            Process.Start(folder & "\StockMarket.exe")
            End
        Catch ex As Exception
            Errormsg(ex, sender, Me)
        End Try
    End Sub
End Class
