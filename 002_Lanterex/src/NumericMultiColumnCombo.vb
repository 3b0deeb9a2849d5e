''' <summary>
''' Friend, so it can be used only inside this assembly. It adds nothing beyond the designer's
''' component container.
''' </summary>
Friend Class NumericMultiColumnCombo

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
