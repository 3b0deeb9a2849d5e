Namespace Forms.DataForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AssegnoDataForm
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    Friend WithEvents AssegnoDataControl1 As Lanterex.Forms.DataControls.AssegnoDataControl
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.AssegnoDataControl1 = New Lanterex.Forms.DataControls.AssegnoDataControl()
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uiBackground
        '
        Me.uiBackground.Location = New System.Drawing.Point(0, 26)
        Me.uiBackground.Name = "uiBackground"
        Me.uiBackground.Size = New System.Drawing.Size(456, 316)
        '
        'AssegnoDataControl1
        '
        Me.AssegnoDataControl1.AllowEdit = True
        Me.AssegnoDataControl1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AssegnoDataControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AssegnoDataControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssegnoDataControl1.IsAddNew = False
        Me.AssegnoDataControl1.Location = New System.Drawing.Point(0, 26)
        Me.AssegnoDataControl1.Name = "AssegnoDataControl1"
        Me.AssegnoDataControl1.Size = New System.Drawing.Size(456, 316)
        Me.AssegnoDataControl1.TabIndex = 3
        Me.AssegnoDataControl1.UseTabBackground = False
        '
        'AssegnoDataForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(456, 342)
        Me.Controls.Add(Me.AssegnoDataControl1)
        Me.Name = "AssegnoDataForm"
        Me.Controls.SetChildIndex(Me.uiBackground, 0)
        Me.Controls.SetChildIndex(Me.AssegnoDataControl1, 0)
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
