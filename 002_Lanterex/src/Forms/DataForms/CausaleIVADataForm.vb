' Construction does nothing beyond InitializeComponent, which sets up the form's controls.
Namespace Forms.DataForms
Public Class CausaleIVADataForm
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
