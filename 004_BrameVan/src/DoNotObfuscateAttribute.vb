' Declares a member-less marker attribute usable on classes, methods, fields and parameters.
Imports System

<AttributeUsage(AttributeTargets.Class Or AttributeTargets.Method Or AttributeTargets.Field Or AttributeTargets.Parameter)>
Public Class DoNotObfuscateAttribute
    Inherits Attribute

End Class
