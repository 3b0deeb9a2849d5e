' Partial form class whose constructor only runs the designer-generated InitializeComponent setup.
Namespace Forms.DataForms
Public Class SpesaDataForm

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
