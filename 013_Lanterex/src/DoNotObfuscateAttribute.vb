''' <summary>
''' Memberless marker attribute that can be applied to classes, methods, fields and parameters.
''' </summary>
<AttributeUsage(
    AttributeTargets.Class Or AttributeTargets.Method Or
    AttributeTargets.Field Or AttributeTargets.Parameter)>
Friend Class DoNotObfuscateAttribute
    Inherits Attribute
End Class
