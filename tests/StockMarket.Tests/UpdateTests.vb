Imports System.Reflection
Imports App = StockMarket.My.MyProject
Imports StockMarket.StockMarketDataSetTableAdapters

''' <summary>
''' Each test starts with an emptied database, one admin user, English messages and a served Version
''' file equal to the program's own version.
''' </summary>
Public Class UpdateTests
    ''' <summary>The folder that the update and image server stand-in serves.</summary>
    Private Const Site As String = "/srv/stockmarket-updates"

    Public Sub New()
        Db.Empty()
        ' A check for updates against this value must answer "You have the latest version"; tests
        ' that change it restore it.
        IO.File.WriteAllText(IO.Path.Combine(Site, "Version"), "1.0.0.0")
        ' The assertions compare English message texts, so the program's language file is set to
        ' EN.
        IO.File.WriteAllText(IO.Path.Combine(Application.StartupPath, "Language.txt"), "EN")
        NewUser("admin", "Secret#2026a", True, True)
    End Sub

    ''' <summary>A picture of that size, stored in the served Images folder under that name.</summary>
    Private Shared Sub ServeImage(name As String, width As Integer, height As Integer)
        ' A new Bitmap is transparent. Only its size matters, so each served picture can be told
        ' from the others and from the placeholder by width and height alone.
        Using picture As New Drawing.Bitmap(width, height)
            picture.Save(IO.Path.Combine(Site, "Images", name), Drawing.Imaging.ImageFormat.Png)
        End Using
    End Sub

    ''' <summary>
    ''' The first pump gives the worker time to start. The loop then waits up to 20 seconds while it
    ''' is busy. The last pump lets its completion, which arrives through the message loop, be
    ''' handled.
    ''' </summary>
    Private Shared Sub WaitForPicture(box As PictureBox, worker As ComponentModel.BackgroundWorker)
        Pump(300)
        Dim until As Date = Now.AddSeconds(20)
        Do While worker.IsBusy AndAlso Now < until
            Pump(100)
        Loop
        Pump(200)
    End Sub

    Public Sub NewerVersionRunsTheWholeSelfUpdate()
        ' The update replaces files in a copy of the whole output folder, so the files of this
        ' running test are never overwritten.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "stockmarket-update-test")
        If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
        IO.Directory.CreateDirectory(folder)
        For Each file As String In IO.Directory.GetFiles(Application.StartupPath)
            IO.File.Copy(file, IO.Path.Combine(folder, IO.Path.GetFileName(file)))
        Next
        ' Mono writes registry changes back a few seconds later: let this process's pending writes land
        ' first, so that they cannot overwrite the update's own.
        Threading.Thread.Sleep(3500)
        Dim program As String = IO.Path.Combine(folder, "StockMarket.Tests.exe")
        ' The served download is the program's own build, so after the update the copied test
        ' executable must match it byte for byte.
        Dim download As String = IO.Path.Combine(Site, "StockMarket.exe")
        IO.File.Copy(IO.Path.Combine(Application.StartupPath, "StockMarket.exe"), download, True)
        Try
            ' The log-in window's Check for Updates runs in a program copied to its own folder, which
            ' the update then replaces with the downloaded StockMarket.exe and starts again. Two checks
            ' before the newer version must leave the server's connections free for the download.
            Dim start As New ProcessStartInfo("mono", """" & program & """ --child LogInUpdate") With {.UseShellExecute = False, .WorkingDirectory = folder}
            ' MONO_PATH makes the child resolve its assemblies from the copied folder rather than
            ' from the test's own folder.
            start.EnvironmentVariables("MONO_PATH") = folder
            Process.Start(start).WaitForExit(60000)
            ' The update goes on in other processes after the child exits. This loop waits up to
            ' 90 seconds for the update folder to disappear and for ulevel to read "3".
            Dim until As Date = Now.AddSeconds(90)
            Do While Now < until AndAlso (IO.Directory.Exists(IO.Path.Combine(folder, "update")) OrElse Ulevel() <> "3")
                Threading.Thread.Sleep(500)
            Loop
            Check(Not IO.Directory.Exists(IO.Path.Combine(folder, "update")), "update folder removed")
            Same("3", Ulevel(), "ulevel")
            Check(IO.File.ReadAllBytes(program).SequenceEqual(IO.File.ReadAllBytes(download)), "the program was replaced by the download")
            ' On Linux, /proc/<id>/cmdline holds a process's command line, so a mono process whose
            ' command line names the copied program shows that the program restarted from there.
            Check(Process.GetProcesses().Any(Function(p) p.ProcessName.StartsWith("mono") AndAlso IO.File.Exists("/proc/" & p.Id & "/cmdline") AndAlso IO.File.ReadAllText("/proc/" & p.Id & "/cmdline").Contains(program)), "the updated program runs again from its folder")
        Finally
            ' pkill -f ends every process whose command line mentions the copied folder, including
            ' the restarted program. The served Version file, download and ulevel are then put
            ' back for later tests.
            Process.Start("pkill", "-f " & folder).WaitForExit()
            IO.File.WriteAllText(IO.Path.Combine(Site, "Version"), "1.0.0.0")
            IO.File.Delete(download)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "ulevel", "3")
        End Try
    End Sub

    ''' <summary>The registry's ulevel, read by a new process: Mono keeps a process's own copy of a key it has read.</summary>
    Private Shared Function Ulevel() As String
        ' The test executable is started again with --child PrintUlevel from its own folder, and
        ' only its standard output is read.
        Dim child As Process = Process.Start(New ProcessStartInfo("mono", "StockMarket.Tests.exe --child PrintUlevel") With {.UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = Application.StartupPath})
        Dim output As String = child.StandardOutput.ReadToEnd()
        child.WaitForExit()
        ' Only the first line is returned, without its line feed, so an empty value comes back as
        ' "".
        Return output.Split({vbLf}, StringSplitOptions.None)(0)
    End Function

    ''' <summary>
    ''' Friend Shared so that the runner's --child lookup, which searches non-public static methods,
    ''' finds it by name.
    ''' </summary>
    Friend Shared Sub PrintUlevel()
        Console.WriteLine(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\StockMarket", "ulevel", ""))
    End Sub

    ''' <summary>
    ''' The first two checks happen while the served version equals the program's. The third sees
    ''' the newer version and starts the update, and the final pump keeps the message loop alive
    ''' while it runs. Message boxes are answered OK by the UI watch timer, which the runner's child
    ''' branch starts.
    ''' </summary>
    Friend Shared Sub LogInUpdate()
        App.Forms.LogIn.Show()
        Pump()
        App.Forms.LogIn.CheckForUpdatesToolStripMenuItem.PerformClick()
        App.Forms.LogIn.CheckForUpdatesToolStripMenuItem.PerformClick()
        IO.File.WriteAllText(IO.Path.Combine(Site, "Version"), "1.0.0.1")
        App.Forms.LogIn.CheckForUpdatesToolStripMenuItem.PerformClick()
        Pump(3000)
    End Sub

    Public Sub ChangeImageStoresTheChosenFileName()
        Dim id As Long = NewMain("Pictured", True)
        Dim notes As New StockMarket.StockMarketDataSet.SubRecommendationsDataTable()
        ' One note under the recommendation gives the notes window a row to change.
        Call New SubRecommendationsTableAdapter().InsertSubrecommendations(notes, id, Nothing, "A note", #3/2/2026#, Nothing)
        Dim chosen As String = IO.Path.Combine(IO.Path.GetTempPath(), "logo.png")
        ServeImage("logo.png", 2, 2)
        ' The chosen file lives in the temp folder, so the stored value can be checked as a bare
        ' file name rather than the path.
        IO.File.Copy(IO.Path.Combine(Site, "Images", "logo.png"), chosen, True)
        LogInTests.LogInAs("admin", "Secret#2026a")
        Dim main As StockMarket.MainForm = App.Forms.MainForm
        ' FileChoice is still Nothing at this point, so the watch timer presses Cancel in the file
        ' dialog.
        main.ChangeMainImage.PerformClick()
        Pump()
        Same("", Stored(True).Single()("Image"), "cancel changes nothing")
        ' From here on, the watch timer types this path into the dialog's empty file name box and
        ' presses Open.
        UI.FileChoice = chosen
        main.ChangeMainImage.PerformClick()
        Pump()
        Same("logo.png", Stored(True).Single()("Image"), "main image name")
        ' FileChoice is still set, so the note's dialog picks the same file.
        NotesTests.OpenNotes("Pictured").ChangeSubImage.PerformClick()
        Pump()
        Same("logo.png", App.Forms.SubRecommendationsForm.StockMarketDataSet.SubRecommendations.Rows(0)("Image"), "note image name")
    End Sub

    Public Sub ShowImageLoadsItFromTheServerOrShowsThePlaceholder()
        ServeImage("stock-a.png", 3, 2)
        ServeImage("note-b.png", 5, 4)
        Dim adapter As New MainRecommendationsTableAdapter()
        Dim table As New StockMarket.StockMarketDataSet.MainRecommendationsDataTable()
        Dim pictured As Long = NewMain("Pictured", True)
        adapter.ChangeImage(table, pictured, "stock-a.png", True)
        NewMain("Empty name", True)
        ' Three rows to check: one named after a served file, one never given a name, and one set
        ' to Nothing. Both unnamed rows must show the placeholder resource.
        adapter.ChangeImage(table, NewMain("No name", True), Nothing, True)
        Dim notes As New StockMarket.StockMarketDataSet.SubRecommendationsDataTable()
        Dim subAdapter As New SubRecommendationsTableAdapter()
        subAdapter.InsertSubrecommendations(notes, pictured, Nothing, "A note", #3/2/2026#, Nothing)
        ' The note's ID is read back from the table that the insert filled.
        subAdapter.ChangeImagesub(notes, CLng(notes.Rows(0)("ID")), "note-b.png", Nothing)
        LogInTests.LogInAs("admin", "Secret#2026a")
        Dim main As StockMarket.MainForm = App.Forms.MainForm
        Dim placeholder As Drawing.Size = StockMarket.My.Resources.Resources.StockEmpty.Size
        ' The order alternates placeholder, picture, placeholder, so each selection must replace
        ' the image rather than leave the previous one in place.
        For Each row In {"Empty name", "Pictured", "No name"}
            RecommendationsTests.SelectRow(main.MainRecommendationsDataGridView, main.MainRecommendationsName.Name, row)
            WaitForPicture(main.PictureBox1, main.BackgroundLoadImages)
            Same(If(row = "Pictured", New Drawing.Size(3, 2), placeholder), main.PictureBox1.Image.Size, row)
        Next
        Same(0, Messages.Count, "no error")
        RecommendationsTests.SelectRow(main.MainRecommendationsDataGridView, main.MainRecommendationsName.Name, "Pictured")
        WaitForPicture(main.PictureBox1, main.BackgroundLoadImages)
        ' OnMouseDoubleClick is protected, so it is raised through reflection: left button, two
        ' clicks, at (5, 5).
        GetType(Control).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.PictureBox1, {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
        Pump()
        ' Reference equality: the viewer must show the very same Image object, not a copy loaded
        ' again.
        Check(App.Forms.LoadImage.Visible AndAlso App.Forms.LoadImage.PictureBox1.Image Is main.PictureBox1.Image, "LoadImage shows the same picture")
        NotesTests.OpenNotes("Pictured")
        ' The notes window loads its picture with its own worker, so the wait must watch that
        ' worker.
        WaitForPicture(App.Forms.SubRecommendationsForm.PictureBox1, App.Forms.SubRecommendationsForm.BackgroundLoadImages)
        Same(New Drawing.Size(5, 4), App.Forms.SubRecommendationsForm.PictureBox1.Image.Size, "note picture")
    End Sub

    Public Sub CheckForUpdatesSaysLatestWhenTheServerHasThisVersion()
        ' The log-in window has its own Check for Updates item, tested before logging in.
        App.Forms.LogIn.Show()
        App.Forms.LogIn.CheckForUpdatesToolStripMenuItem.PerformClick()
        Same("Update information: You have the latest version", LastMessage(), "log-in window")
        Messages.Clear()
        LogInTests.LogInAs("admin", "Secret#2026a")
        App.Forms.MainForm.CheckForUpdatesToolStripMenuItem.PerformClick()
        Same("Update information: You have the latest version", LastMessage(), "main window")
        ' A lower served version, compared field by field (0 < 1 in the first field), must not be
        ' offered as an update.
        IO.File.WriteAllText(IO.Path.Combine(Site, "Version"), "0.12.0.0")
        Messages.Clear()
        App.Forms.MainForm.CheckForUpdatesToolStripMenuItem.PerformClick()
        Same("Update information: You have the latest version", LastMessage(), "an older version on the server")
    End Sub
End Class
