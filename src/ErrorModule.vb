' Reports an exception by showing its message and the sender's name, saving a JPEG of the form's
' screen area under Errors, then appending a timestamped line to Errors.txt. Errormsg reads
' sender.name late-bound, and screenshot failures are logged to the same file without a sender.
Imports System.IO
Module ErrorModule
    Public Sub Errormsg(ex As Exception, sender As Object, frm As Form)
        MsgBox("There was an error occured" & vbNewLine & sender.name & vbNewLine & ex.Message, MsgBoxStyle.Critical)
        errorcapture(frm)
        File.AppendAllText(Application.StartupPath & "\Errors.txt", DateTime.Now.ToString("dd-MM-yyyy hh;mm;ss") & " : " & sender.name & " --" & ex.Message & vbNewLine)
    End Sub

    Public Sub errorcapture(ByVal frm As Form)
        Try
            Dim bm As New Bitmap(frm.Width, frm.Height, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
            Dim g As Graphics = Graphics.FromImage(bm)
            ' Copies the screen pixels at the form's bounds, so any window covering the form also
            ' appears in the image.
            g.CopyFromScreen(frm.Bounds.X, frm.Bounds.Y, 0, 0, frm.Bounds.Size, CopyPixelOperation.SourceCopy)
            g.Dispose()
            If My.Computer.FileSystem.DirectoryExists(Application.StartupPath & "\Errors\") = False Then
                Directory.CreateDirectory(Application.StartupPath & "\Errors\")
            End If
            ' Semicolons replace colons, which Windows file names reject.
            Using shot As FileStream = File.Create(Application.StartupPath & "\Errors\" & DateTime.Now.ToString("dd-MM-yyyy hh;mm;ss") & ".jpeg")
                bm.Save(shot, System.Drawing.Imaging.ImageFormat.Jpeg)
            End Using
            bm.Dispose()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\Errors.txt", DateTime.Now.ToString("dd-MM-yyyy hh;mm;ss") & " : " & ex.Message & vbNewLine)
        End Try
    End Sub
End Module
