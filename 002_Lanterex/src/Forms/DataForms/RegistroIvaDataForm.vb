Imports Lanterex.Forms.DataControls

Namespace Forms.DataForms
''' <summary>
''' Form utilizzato per RegistroIva
''' </summary>
Public Class RegistroIvaDataForm

End Class
End Namespace
