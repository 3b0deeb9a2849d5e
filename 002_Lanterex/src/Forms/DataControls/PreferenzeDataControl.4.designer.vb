Namespace Forms.DataControls
Partial Public Class PreferenzeDataControl
    Inherits DataControl

End Class
End Namespace
