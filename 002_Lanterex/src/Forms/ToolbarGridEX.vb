Namespace Forms

    Public Class ToolbarGridEX

        ''' <summary>
        ''' Exposes the inner grid so callers configure it directly.
        ''' </summary>
        Public ReadOnly Property GridEX As Janus.Windows.GridEX.GridEX
            Get
                Return internalGridEX
            End Get
        End Property

        Public Sub New()
            ' This call is required by the Windows Form Designer.
            InitializeComponent()

            ' Add any initialization after the InitializeComponent() call.
        End Sub

    End Class

End Namespace
