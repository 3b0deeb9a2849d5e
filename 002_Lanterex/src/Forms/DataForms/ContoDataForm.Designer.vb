Namespace Forms.DataForms
Partial Class ContoDataForm
    Inherits Lanterex.Forms.DataForms.DataForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ContoDataControl1 As DataControls.ContoDataControl
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ContoDataControl1 = New Lanterex.Forms.DataControls.ContoDataControl()
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uiBackground
        '
        Me.uiBackground.Name = "uiBackground"
        Me.uiBackground.Size = New System.Drawing.Size(416, 172)
        '
        'ContoDataControl1
        '
        Me.ContoDataControl1.AllowEdit = True
        Me.ContoDataControl1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ContoDataControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContoDataControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContoDataControl1.IsAddNew = False
        Me.ContoDataControl1.Location = New System.Drawing.Point(0, 26)
        Me.ContoDataControl1.Name = "ContoDataControl1"
        Me.ContoDataControl1.Size = New System.Drawing.Size(416, 172)
        Me.ContoDataControl1.TabIndex = 4
        Me.ContoDataControl1.UseTabBackground = False
        '
        'ContoDataForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(416, 198)
        Me.Controls.Add(Me.ContoDataControl1)
        Me.Name = "ContoDataForm"
        Me.Controls.SetChildIndex(Me.uiBackground, 0)
        Me.Controls.SetChildIndex(Me.ContoDataControl1, 0)
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
