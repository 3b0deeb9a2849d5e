Namespace Forms.DataForms
Partial Class CausaleIVADataForm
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

    Friend WithEvents myDataControl As DataControls.CausaleIVADataControl
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.myDataControl = New DataControls.CausaleIVADataControl()
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uiBackground
        '
        Me.uiBackground.Size = New System.Drawing.Size(346, 122)
        '
        'myDataControl
        '
        Me.myDataControl.AllowEdit = True
        Me.myDataControl.BackColor = System.Drawing.SystemColors.ControlLight
        Me.myDataControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.myDataControl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.myDataControl.IsAddNew = False
        Me.myDataControl.Location = New System.Drawing.Point(0, 28)
        Me.myDataControl.Name = "myDataControl"
        Me.myDataControl.Size = New System.Drawing.Size(346, 122)
        Me.myDataControl.TabIndex = 3
        Me.myDataControl.UseTabBackground = False
        '
        'CausaleIVADataForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(346, 158)
        Me.Controls.Add(Me.myDataControl)
        Me.Name = "CausaleIVADataForm"
        Me.Controls.SetChildIndex(Me.uiBackground, 0)
        Me.Controls.SetChildIndex(Me.myDataControl, 0)
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
