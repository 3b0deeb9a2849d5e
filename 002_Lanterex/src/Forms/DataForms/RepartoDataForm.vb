' Builds the form by running its generated component initialisation in the constructor.
Namespace Forms.DataForms

    Partial Public Class RepartoDataForm

        Public Sub New()
            InitializeComponent()
        End Sub

    End Class

End Namespace
