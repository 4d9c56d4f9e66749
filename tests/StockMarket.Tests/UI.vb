' Test helpers: pump the message loop, answer the modal message boxes that the forms raise
' (keeping their text for the assertions), and close what a test left open.
Imports System.Reflection

Module UI
    ''' <summary>Every message box seen, as "caption: text".</summary>
    Public Messages As New List(Of String)
    ''' <summary>How the next message boxes are answered.</summary>
    Public Answer As DialogResult = DialogResult.OK
    ''' <summary>The file that the next file dialogs choose, typed into their file name box; Nothing cancels them.</summary>
    Public FileChoice As String
    Private WithEvents Watch As Timer

    Public Sub Pump(Optional ms As Integer = 300)
        If Watch Is Nothing Then
            Watch = New Timer With {.Interval = 50}
            Watch.Start()
        End If
        Dim until As Date = Now.AddMilliseconds(ms)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Private Sub Watch_Tick(sender As Object, e As EventArgs) Handles Watch.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Messages.Add(f.Text & ": " & text.GetValue(f))
                f.DialogResult = Answer
            ElseIf f.GetType().Name = "DialogForm" AndAlso f.Visible Then
                If FileChoice IsNot Nothing Then f.Controls.OfType(Of ComboBox)().First(Function(c) c.Text = "").Text = FileChoice
                f.Controls.OfType(Of Button)().First(Function(b) b.Text = If(FileChoice Is Nothing, "Cancel", "Open")).PerformClick()
            End If
        Next
    End Sub

    ''' <summary>Raises the control's KeyDown and, for a character, KeyPress, as typing that key does.</summary>
    Public Function Press(control As Control, key As Keys, Optional character As Char = Nothing) As Boolean
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {New KeyEventArgs(key)})
        If character = Nothing Then Return False
        Dim e As New KeyPressEventArgs(character)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
        Return e.Handled
    End Function

    ''' <summary>The last message box's "caption: text", or "" when none came.</summary>
    Public Function LastMessage() As String
        Return If(Messages.Count = 0, "", Messages(Messages.Count - 1))
    End Function

    Public Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Pump(50)
        Messages.Clear()
        Answer = DialogResult.OK
        FileChoice = Nothing
    End Sub

    ''' <summary>Runs the action with the culture of that name, as on a machine set to it.</summary>
    Public Sub InCulture(name As String, action As Action)
        Dim was As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(name)
        Try
            action()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = was
        End Try
    End Sub

    Public Sub Check(condition As Boolean, what As String)
        If Not condition Then Throw New Exception("Check failed: " & what)
    End Sub

    Public Sub Same(expected As Object, actual As Object, what As String)
        If Not Object.Equals(expected, actual) Then Throw New Exception(what & ": expected <" & If(expected, "Nothing").ToString() & "> but was <" & If(actual, "Nothing").ToString() & ">")
    End Sub
End Module
