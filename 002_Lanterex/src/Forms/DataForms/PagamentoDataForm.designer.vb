Namespace Forms.DataForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PagamentoDataForm
    Inherits Lanterex.Forms.DataForms.DataForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents myDataControl As Lanterex.Forms.DataControls.PagamentoDataControl

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.myDataControl = New Lanterex.Forms.DataControls.PagamentoDataControl
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uiBackground
        '
        Me.uiBackground.Location = New System.Drawing.Point(0, 26)
        Me.uiBackground.Name = "uiBackground"
        Me.uiBackground.Size = New System.Drawing.Size(514, 318)
        '
        'myDataControl
        '
        Me.myDataControl.AllowEdit = True
        Me.myDataControl.BackColor = System.Drawing.SystemColors.ControlLight
        Me.myDataControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.myDataControl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.myDataControl.IsAddNew = False
        Me.myDataControl.Location = New System.Drawing.Point(0, 26)
        Me.myDataControl.Name = "myDataControl"
        Me.myDataControl.Size = New System.Drawing.Size(514, 318)
        Me.myDataControl.TabIndex = 3
        Me.myDataControl.UseTabBackground = False
        '
        'PagamentoDataForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(514, 344)
        Me.Controls.Add(Me.myDataControl)
        Me.Name = "PagamentoDataForm"
        Me.Controls.SetChildIndex(Me.uiBackground, 0)
        Me.Controls.SetChildIndex(Me.myDataControl, 0)
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
