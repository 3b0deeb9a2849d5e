Namespace Forms.DataForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class StampaDataForm
    Inherits Lanterex.Forms.DataForms.DataForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.StampaDataControl1 = New Lanterex.Forms.DataControls.StampaDataControl()
		CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'StampaDataControl1
		'
		Me.StampaDataControl1.AllowEdit = True
		Me.StampaDataControl1.BackColor = System.Drawing.SystemColors.ControlLight
		Me.StampaDataControl1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.StampaDataControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.StampaDataControl1.IsAddNew = False
		Me.StampaDataControl1.Location = New System.Drawing.Point(0, 28)
		Me.StampaDataControl1.Name = "StampaDataControl1"
		Me.StampaDataControl1.Size = New System.Drawing.Size(632, 370)
		Me.StampaDataControl1.TabIndex = 3
		Me.StampaDataControl1.UseTabBackground = False
		'
		'StampaDataForm
		'
		Me.ClientSize = New System.Drawing.Size(632, 398)
		Me.Controls.Add(Me.StampaDataControl1)
		Me.Name = "StampaDataForm"
		Me.Controls.SetChildIndex(Me.uiBackground, 0)
		Me.Controls.SetChildIndex(Me.StampaDataControl1, 0)
		CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents StampaDataControl1 As Lanterex.Forms.DataControls.StampaDataControl

End Class
End Namespace
