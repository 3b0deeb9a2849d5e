' Preferences data form class; declares no members or overrides here.
Namespace Forms.DataForms
Public Class PreferenzeDataForm

End Class
End Namespace
