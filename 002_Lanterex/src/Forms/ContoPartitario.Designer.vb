Namespace Forms
	Partial Class ContoPartitario
        Inherits Janus.Windows.GridEX.EditControls.EditBox

        'Componente sovrascritto dichiarazioni di annullamento
        Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

        'Richiesto da Progettazione Windows Form
        Private components As System.ComponentModel.IContainer

        'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
        'Può essere modificata in Progettazione Windows Form.  
        'Non modificarla nell'editor del codice.
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
        End Sub

    End Class
End Namespace
