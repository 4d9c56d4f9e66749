''' <summary>
''' Declares LoadImage with an empty body, defining no members or event handlers.
''' </summary>
Public Class LoadImage

End Class
