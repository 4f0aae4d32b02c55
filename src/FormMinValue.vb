''' <summary>
''' Information window; FormFooda's LinkLabel1 opens it, and its LabelMinValue explains amounts.
''' </summary>
Public Class FormMinValue

End Class
