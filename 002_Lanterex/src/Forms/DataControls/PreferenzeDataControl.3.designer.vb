Namespace Forms.DataControls
Partial Class PreferenzeDataControl
    Inherits DataControl

End Class
End Namespace
