Namespace Forms.DataForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegistroIvaDataForm
    Inherits Lanterex.Forms.DataForms.DataForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RegistroIvaDataControl1 As Lanterex.Forms.DataControls.RegistroIvaDataControl
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RegistroIvaDataControl1 = New Lanterex.Forms.DataControls.RegistroIvaDataControl
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uiBackground
        '
        Me.uiBackground.Name = "uiBackground"
        Me.uiBackground.Size = New System.Drawing.Size(336, 124)
        '
        'RegistroIvaDataControl1
        '
        Me.RegistroIvaDataControl1.AllowEdit = True
        Me.RegistroIvaDataControl1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RegistroIvaDataControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RegistroIvaDataControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegistroIvaDataControl1.IsAddNew = False
        Me.RegistroIvaDataControl1.Location = New System.Drawing.Point(0, 26)
        Me.RegistroIvaDataControl1.Name = "RegistroIvaDataControl1"
        Me.RegistroIvaDataControl1.Size = New System.Drawing.Size(336, 124)
        Me.RegistroIvaDataControl1.TabIndex = 4
        Me.RegistroIvaDataControl1.UseTabBackground = False
        '
        'RegistroIvaDataForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(336, 150)
        Me.Controls.Add(Me.RegistroIvaDataControl1)
        Me.Name = "RegistroIvaDataForm"
        Me.Controls.SetChildIndex(Me.uiBackground, 0)
        Me.Controls.SetChildIndex(Me.RegistroIvaDataControl1, 0)
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
