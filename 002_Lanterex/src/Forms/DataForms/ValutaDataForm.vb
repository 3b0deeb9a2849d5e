' Partial form class whose constructor only runs the designer-generated InitializeComponent setup.
Namespace Forms.DataForms
Public Class ValutaDataForm

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
