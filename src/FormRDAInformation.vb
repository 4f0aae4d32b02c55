''' <summary>
''' Information window; FormRDA's LinkLabelRDAInformation opens it to explain the RDA row.
''' </summary>
Public Class FormRDAInformation

End Class
