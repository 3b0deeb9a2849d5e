' The constructor's only job is calling InitializeComponent to create the form's controls.
Namespace Forms.DataForms
Public Class CausaleMagazzinoDataForm
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
