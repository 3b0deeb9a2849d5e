' Declares an empty marker attribute for classes, methods, fields and parameters.
Namespace Forms

<AttributeUsage(AttributeTargets.Class Or _
        AttributeTargets.Method Or _
        AttributeTargets.Field Or _
        AttributeTargets.Parameter)> _
Friend Class DoNotObfuscateAttribute
    Inherits Attribute

End Class

End Namespace
