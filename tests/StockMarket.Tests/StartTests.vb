''' <summary>
''' Runs the program's real entry point and, from a half-second timer that ticks inside that entry
''' point's message loop, records the type name and caption of the first open form. It then closes
''' that form so the entry point returns and the recorded text can be compared.
''' </summary>
Public Class StartTests
    ''' <summary>The program's own start (My.Application) shows LogIn as its start form.</summary>
    Public Sub StartShowsLogIn()
        Dim shown As String = ""
        Dim probe As New Timer With {.Interval = 500}
        AddHandler probe.Tick, Sub()
                                   If Application.OpenForms.Count > 0 Then
                                       probe.Stop()
                                       shown = Application.OpenForms(0).GetType().Name & ": " & Application.OpenForms(0).Text
                                       Application.OpenForms(0).Close()
                                   End If
                               End Sub
        probe.Start()
        GetType(StockMarket.LogIn).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        Same("LogIn: Log In", shown, "start form")
    End Sub
End Class
