' Partial form class whose constructor only runs the designer-generated InitializeComponent setup.
Namespace Forms.DataForms
Public Class TagliaDataForm

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
