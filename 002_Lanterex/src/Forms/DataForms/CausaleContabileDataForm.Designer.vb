Namespace Forms.DataForms
Partial Class CausaleContabileDataForm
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

    Friend WithEvents CausaleContabileDataControl1 As Lanterex.Forms.DataControls.CausaleContabileDataControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CausaleContabileDataControl1 = New Lanterex.Forms.DataControls.CausaleContabileDataControl()
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uiBackground
        '
        Me.uiBackground.Location = New System.Drawing.Point(0, 26)
        Me.uiBackground.Name = "uiBackground"
        Me.uiBackground.Size = New System.Drawing.Size(368, 220)
        '
        'CausaleContabileDataControl1
        '
        Me.CausaleContabileDataControl1.AllowEdit = True
        Me.CausaleContabileDataControl1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CausaleContabileDataControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CausaleContabileDataControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CausaleContabileDataControl1.IsAddNew = False
        Me.CausaleContabileDataControl1.Location = New System.Drawing.Point(0, 26)
        Me.CausaleContabileDataControl1.Name = "CausaleContabileDataControl1"
        Me.CausaleContabileDataControl1.Size = New System.Drawing.Size(368, 220)
        Me.CausaleContabileDataControl1.TabIndex = 3
        Me.CausaleContabileDataControl1.UseTabBackground = False
        '
        'CausaleContabileDataForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(368, 246)
        Me.Controls.Add(Me.CausaleContabileDataControl1)
        Me.Name = "CausaleContabileDataForm"
        Me.Controls.SetChildIndex(Me.uiBackground, 0)
        Me.Controls.SetChildIndex(Me.CausaleContabileDataControl1, 0)
        CType(Me.uiBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
