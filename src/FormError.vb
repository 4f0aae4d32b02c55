''' <summary>
''' Error window; Form1 sets its LabelError text, and Form1's TimerError tick disposes it.
''' </summary>
Public Class FormError

End Class
