Namespace Forms.DataForms
Partial Class CausaleMagazzinoDataForm
    Inherits Lanterex.Forms.DataForms.DataForm

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CausaleMagazzinoDataControl As DataControls.CausaleMagazzinoDataControl
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CausaleMagazzinoDataControl = New DataControls.CausaleMagazzinoDataControl()
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uiBackground
        '
        Me.uiBackground.Name = "uiBackground"
        Me.uiBackground.Size = New System.Drawing.Size(360, 100)
        '
        'CausaleMagazzinoDataControl
        '
        Me.CausaleMagazzinoDataControl.AllowEdit = True
        Me.CausaleMagazzinoDataControl.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CausaleMagazzinoDataControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CausaleMagazzinoDataControl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CausaleMagazzinoDataControl.IsAddNew = False
        Me.CausaleMagazzinoDataControl.Location = New System.Drawing.Point(0, 26)
        Me.CausaleMagazzinoDataControl.Name = "CausaleMagazzinoDataControl"
        Me.CausaleMagazzinoDataControl.Size = New System.Drawing.Size(360, 100)
        Me.CausaleMagazzinoDataControl.TabIndex = 3
        Me.CausaleMagazzinoDataControl.UseTabBackground = False
        '
        'CausaleMagazzinoDataForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(360, 126)
        Me.Controls.Add(Me.CausaleMagazzinoDataControl)
        Me.Name = "CausaleMagazzinoDataForm"
        Me.Controls.SetChildIndex(Me.uiBackground, 0)
        Me.Controls.SetChildIndex(Me.CausaleMagazzinoDataControl, 0)
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
