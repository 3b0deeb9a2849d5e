' Creating this form only runs InitializeComponent, which lays out its controls.
Namespace Forms.DataForms
Public Class ContoDataForm
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
