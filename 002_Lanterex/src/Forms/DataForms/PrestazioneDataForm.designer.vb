Namespace Forms.DataForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrestazioneDataForm
    Inherits DataForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents myDataControl As Lanterex.Forms.DataControls.PrestazioneDataControl

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        myDataControl = New Lanterex.Forms.DataControls.PrestazioneDataControl
        CType(uiBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        '
        'uiBackground
        '
        uiBackground.Location = New System.Drawing.Point(0, 26)
        uiBackground.Name = "uiBackground"
        uiBackground.Size = New System.Drawing.Size(624, 364)
        '
        'myDataControl
        '
        myDataControl.AllowEdit = True
        myDataControl.BackColor = System.Drawing.SystemColors.ControlLight
        myDataControl.Dock = System.Windows.Forms.DockStyle.Fill
        myDataControl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        myDataControl.IsAddNew = False
        myDataControl.Location = New System.Drawing.Point(0, 26)
        myDataControl.Name = "myDataControl"
        myDataControl.Size = New System.Drawing.Size(624, 364)
        myDataControl.TabIndex = 3
        myDataControl.UseTabBackground = False
        '
        'PrestazioneDataForm
        '
        AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        ClientSize = New System.Drawing.Size(624, 390)
        Controls.Add(myDataControl)
        Name = "PrestazioneDataForm"
        Controls.SetChildIndex(uiBackground, 0)
        Controls.SetChildIndex(myDataControl, 0)
        CType(uiBackground, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)

    End Sub
End Class
End Namespace
