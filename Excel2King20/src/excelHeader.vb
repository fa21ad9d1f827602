''' <summary>
''' Wraps one column name, set in the constructor and writable afterwards.
''' </summary>
Public Class excelHeader

    Public Sub New(ByVal strColumnName As String)
        ColumnName = strColumnName
    End Sub
    Public Property ColumnName As String

End Class
