''' <summary>
''' Declares the window class; it adds no members or event handlers of its own.
''' </summary>
Public Class FormConnecting

End Class
