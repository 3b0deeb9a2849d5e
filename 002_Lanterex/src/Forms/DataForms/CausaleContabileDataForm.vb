' The constructor only calls InitializeComponent, which builds the form's controls at creation.
Namespace Forms.DataForms
Public Class CausaleContabileDataForm
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
