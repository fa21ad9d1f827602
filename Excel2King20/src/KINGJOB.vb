''' <summary>
''' Plain data holder of auto-properties describing one job record, with no behaviour.
''' </summary>
Public Class KINGJOB
    Public Property ConfigID As Integer
    Public Property AdminCode As String
    Public Property Jobnr As String
    Public Property Bestandsnaam As String
    Public Property Logbestand As String

End Class
