<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ECRManager
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ECRManager))
        Me.f = New AxFISCntrl.AxFISControl()
        CType(Me.f, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'f
        '
        Me.f.Enabled = True
        Me.f.Location = New System.Drawing.Point(40, 45)
        Me.f.Name = "f"
        Me.f.OcxState = CType(resources.GetObject("f.OcxState"), System.Windows.Forms.AxHost.State)
        Me.f.Size = New System.Drawing.Size(19, 19)
        Me.f.TabIndex = 0
        Me.Controls.Add(Me.f)
        Me.Name = "ECRManager"
        CType(Me.f, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents f As AxFISCntrl.AxFISControl

End Class
