Namespace Forms.DataForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BancaDataForm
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

    Friend WithEvents BancaDataControl As Lanterex.Forms.DataControls.BancaDataControl
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BancaDataControl = New Lanterex.Forms.DataControls.BancaDataControl()
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uiBackground
        '
        Me.uiBackground.Size = New System.Drawing.Size(562, 328)
        '
        'BancaDataControl
        '
        Me.BancaDataControl.AllowEdit = True
        Me.BancaDataControl.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BancaDataControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BancaDataControl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BancaDataControl.IsAddNew = False
        Me.BancaDataControl.Location = New System.Drawing.Point(0, 26)
        Me.BancaDataControl.Name = "BancaDataControl"
        Me.BancaDataControl.Size = New System.Drawing.Size(562, 328)
        Me.BancaDataControl.TabIndex = 3
        Me.BancaDataControl.UseTabBackground = False
        '
        'BancaDataForm
        '
        Me.ClientSize = New System.Drawing.Size(562, 354)
        Me.Controls.Add(Me.BancaDataControl)
        Me.Name = "BancaDataForm"
        Me.Controls.SetChildIndex(Me.uiBackground, 0)
        Me.Controls.SetChildIndex(Me.BancaDataControl, 0)
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
