''' <summary>
''' Declares a stateless marker attribute that may be applied to fields, methods, parameters and
''' classes.
''' </summary>
<AttributeUsage(AttributeTargets.Field Or _
                AttributeTargets.Method Or _
                AttributeTargets.Parameter Or _
                AttributeTargets.Class)> _
Friend Class DoNotObfuscateAttribute
    Inherits System.Attribute

    Public Sub New()
        MyBase.New()
    End Sub

End Class
