''' <summary>
''' Creates objects from a runtime type and copies named properties between objects by reflection,
''' with PropertyAccessor looking each name up on the object's actual type.
''' </summary>
Public Module ObjectFactory

    Public Function NewAs(ByVal t As Type) As Object
        ' Relies on the type having a public parameterless constructor.
        Return t.Assembly.CreateInstance(t.FullName)
    End Function

    Public Function NewAs(ByVal x As Object) As Object
        Return NewAs(x.GetType)
    End Function

    Public Sub CloneProperties(ByVal target As Object, ByVal source As Object, ByVal ParamArray propertyNames() As String)
        Dim source_ As New PropertyAccessor(source)
        Dim target_ As New PropertyAccessor(target)
        ' Copies run in the given order, and a name missing on either object makes GetProperty
        ' return Nothing, so the call throws.
        For Each propertyName As String In propertyNames
            target_(propertyName) = source_(propertyName)
        Next
    End Sub

End Module

Public Class PropertyAccessor
    Public Sub New(ByVal target As Object)
        target_ = target
    End Sub
    Public ReadOnly Property Target As Object
        Get
            Return target_
        End Get
    End Property
    Private target_ As Object
    Default Public Property Item(ByVal propertyName As String) As Object
        Get
            ' The lookup runs on every access against the runtime type, so properties of a derived
            ' class are found even through a base reference.
            Return Target.GetType.GetProperty(propertyName).GetValue(Target, Nothing)
        End Get
        Set(ByVal Value As Object)
            Target.GetType.GetProperty(propertyName).SetValue(Target, Value, Nothing)
        End Set
    End Property
End Class
