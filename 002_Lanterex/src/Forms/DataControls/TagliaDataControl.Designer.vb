Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TagliaDataControl
    Inherits Lanterex.Forms.DataControls.DataControl

    'Control overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents gbBackGround As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents gbMisure As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents cmdSize2 As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdSize3 As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdSize1 As Janus.Windows.EditControls.UIButton
    Friend WithEvents editTaglia2 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editTaglia3 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editTaglia4 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editTaglia5 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editTaglia8 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editTaglia14 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editTaglia15 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editTaglia16 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editTaglia9 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editTaglia10 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editTaglia11 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editTaglia12 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editTaglia13 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editTaglia7 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editTaglia6 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editTaglia1 As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents gbNome As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents lblNome As System.Windows.Forms.Label
    Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.gbBackGround = New Janus.Windows.EditControls.UIGroupBox()
        Me.gbMisure = New Janus.Windows.EditControls.UIGroupBox()
        Me.cmdSize2 = New Janus.Windows.EditControls.UIButton()
        Me.cmdSize3 = New Janus.Windows.EditControls.UIButton()
        Me.cmdSize1 = New Janus.Windows.EditControls.UIButton()
        Me.editTaglia2 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editTaglia3 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editTaglia4 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editTaglia5 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editTaglia8 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editTaglia14 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editTaglia15 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editTaglia16 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editTaglia9 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editTaglia10 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editTaglia11 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editTaglia12 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editTaglia13 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editTaglia7 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editTaglia6 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editTaglia1 = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.gbNome = New Janus.Windows.EditControls.UIGroupBox()
        Me.lblNome = New System.Windows.Forms.Label()
        Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
        CType(Me.gbBackGround, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gbMisure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbMisure.SuspendLayout()
        CType(Me.gbNome, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbNome.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackGround
        '
        Me.gbBackGround.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ButtonFace
        Me.gbBackGround.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackGround.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackGround.Location = New System.Drawing.Point(0, 0)
        Me.gbBackGround.Name = "gbBackGround"
        Me.gbBackGround.Size = New System.Drawing.Size(560, 144)
        Me.gbBackGround.TabIndex = 0
        Me.gbBackGround.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Standard
        '
        'gbMisure
        '
        Me.gbMisure.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ButtonFace
        Me.gbMisure.Controls.Add(Me.cmdSize2)
        Me.gbMisure.Controls.Add(Me.cmdSize3)
        Me.gbMisure.Controls.Add(Me.cmdSize1)
        Me.gbMisure.Controls.Add(Me.editTaglia2)
        Me.gbMisure.Controls.Add(Me.editTaglia3)
        Me.gbMisure.Controls.Add(Me.editTaglia4)
        Me.gbMisure.Controls.Add(Me.editTaglia5)
        Me.gbMisure.Controls.Add(Me.editTaglia8)
        Me.gbMisure.Controls.Add(Me.editTaglia14)
        Me.gbMisure.Controls.Add(Me.editTaglia15)
        Me.gbMisure.Controls.Add(Me.editTaglia16)
        Me.gbMisure.Controls.Add(Me.editTaglia9)
        Me.gbMisure.Controls.Add(Me.editTaglia10)
        Me.gbMisure.Controls.Add(Me.editTaglia11)
        Me.gbMisure.Controls.Add(Me.editTaglia12)
        Me.gbMisure.Controls.Add(Me.editTaglia13)
        Me.gbMisure.Controls.Add(Me.editTaglia7)
        Me.gbMisure.Controls.Add(Me.editTaglia6)
        Me.gbMisure.Controls.Add(Me.editTaglia1)
        Me.gbMisure.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbMisure.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gbMisure.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.gbMisure.Location = New System.Drawing.Point(0, 40)
        Me.gbMisure.Name = "gbMisure"
        Me.gbMisure.Size = New System.Drawing.Size(560, 104)
        Me.gbMisure.TabIndex = 6
        Me.gbMisure.Text = "Misure"
        Me.gbMisure.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Standard
        '
        'cmdSize2
        '
        Me.cmdSize2.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.Check
        Me.cmdSize2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSize2.Location = New System.Drawing.Point(96, 16)
        Me.cmdSize2.Name = "cmdSize2"
        Me.cmdSize2.Size = New System.Drawing.Size(32, 16)
        Me.cmdSize2.TabIndex = 19
        Me.cmdSize2.Text = "¼"
        Me.cmdSize2.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'cmdSize3
        '
        Me.cmdSize3.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.Check
        Me.cmdSize3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSize3.Location = New System.Drawing.Point(136, 16)
        Me.cmdSize3.Name = "cmdSize3"
        Me.cmdSize3.Size = New System.Drawing.Size(32, 16)
        Me.cmdSize3.TabIndex = 18
        Me.cmdSize3.Text = "¾"
        Me.cmdSize3.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'cmdSize1
        '
        Me.cmdSize1.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.Check
        Me.cmdSize1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSize1.Location = New System.Drawing.Point(56, 15)
        Me.cmdSize1.Name = "cmdSize1"
        Me.cmdSize1.Size = New System.Drawing.Size(32, 16)
        Me.cmdSize1.TabIndex = 1
        Me.cmdSize1.Text = "½"
        Me.cmdSize1.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'editTaglia2
        '
        Me.editTaglia2.Location = New System.Drawing.Point(115, 38)
        Me.editTaglia2.MaxLength = 5
        Me.editTaglia2.Name = "editTaglia2"
        Me.editTaglia2.Size = New System.Drawing.Size(56, 22)
        Me.editTaglia2.TabIndex = 3
        Me.editTaglia2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTaglia2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editTaglia3
        '
        Me.editTaglia3.Location = New System.Drawing.Point(174, 38)
        Me.editTaglia3.MaxLength = 5
        Me.editTaglia3.Name = "editTaglia3"
        Me.editTaglia3.Size = New System.Drawing.Size(56, 22)
        Me.editTaglia3.TabIndex = 4
        Me.editTaglia3.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTaglia3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editTaglia4
        '
        Me.editTaglia4.Location = New System.Drawing.Point(233, 38)
        Me.editTaglia4.MaxLength = 5
        Me.editTaglia4.Name = "editTaglia4"
        Me.editTaglia4.Size = New System.Drawing.Size(56, 22)
        Me.editTaglia4.TabIndex = 5
        Me.editTaglia4.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTaglia4.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editTaglia5
        '
        Me.editTaglia5.Location = New System.Drawing.Point(292, 38)
        Me.editTaglia5.MaxLength = 5
        Me.editTaglia5.Name = "editTaglia5"
        Me.editTaglia5.Size = New System.Drawing.Size(56, 22)
        Me.editTaglia5.TabIndex = 6
        Me.editTaglia5.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTaglia5.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editTaglia8
        '
        Me.editTaglia8.Location = New System.Drawing.Point(471, 38)
        Me.editTaglia8.MaxLength = 5
        Me.editTaglia8.Name = "editTaglia8"
        Me.editTaglia8.Size = New System.Drawing.Size(54, 22)
        Me.editTaglia8.TabIndex = 9
        Me.editTaglia8.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTaglia8.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editTaglia14
        '
        Me.editTaglia14.Location = New System.Drawing.Point(351, 61)
        Me.editTaglia14.MaxLength = 5
        Me.editTaglia14.Name = "editTaglia14"
        Me.editTaglia14.Size = New System.Drawing.Size(56, 22)
        Me.editTaglia14.TabIndex = 15
        Me.editTaglia14.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTaglia14.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editTaglia15
        '
        Me.editTaglia15.Location = New System.Drawing.Point(411, 61)
        Me.editTaglia15.MaxLength = 5
        Me.editTaglia15.Name = "editTaglia15"
        Me.editTaglia15.Size = New System.Drawing.Size(56, 22)
        Me.editTaglia15.TabIndex = 16
        Me.editTaglia15.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTaglia15.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editTaglia16
        '
        Me.editTaglia16.Location = New System.Drawing.Point(471, 61)
        Me.editTaglia16.MaxLength = 5
        Me.editTaglia16.Name = "editTaglia16"
        Me.editTaglia16.Size = New System.Drawing.Size(54, 22)
        Me.editTaglia16.TabIndex = 17
        Me.editTaglia16.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTaglia16.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editTaglia9
        '
        Me.editTaglia9.Location = New System.Drawing.Point(56, 61)
        Me.editTaglia9.MaxLength = 5
        Me.editTaglia9.Name = "editTaglia9"
        Me.editTaglia9.Size = New System.Drawing.Size(56, 22)
        Me.editTaglia9.TabIndex = 10
        Me.editTaglia9.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTaglia9.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editTaglia10
        '
        Me.editTaglia10.Location = New System.Drawing.Point(115, 61)
        Me.editTaglia10.MaxLength = 5
        Me.editTaglia10.Name = "editTaglia10"
        Me.editTaglia10.Size = New System.Drawing.Size(56, 22)
        Me.editTaglia10.TabIndex = 11
        Me.editTaglia10.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTaglia10.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editTaglia11
        '
        Me.editTaglia11.Location = New System.Drawing.Point(174, 61)
        Me.editTaglia11.MaxLength = 5
        Me.editTaglia11.Name = "editTaglia11"
        Me.editTaglia11.Size = New System.Drawing.Size(56, 22)
        Me.editTaglia11.TabIndex = 12
        Me.editTaglia11.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTaglia11.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editTaglia12
        '
        Me.editTaglia12.Location = New System.Drawing.Point(233, 61)
        Me.editTaglia12.MaxLength = 5
        Me.editTaglia12.Name = "editTaglia12"
        Me.editTaglia12.Size = New System.Drawing.Size(56, 22)
        Me.editTaglia12.TabIndex = 13
        Me.editTaglia12.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTaglia12.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editTaglia13
        '
        Me.editTaglia13.Location = New System.Drawing.Point(292, 61)
        Me.editTaglia13.MaxLength = 5
        Me.editTaglia13.Name = "editTaglia13"
        Me.editTaglia13.Size = New System.Drawing.Size(56, 22)
        Me.editTaglia13.TabIndex = 14
        Me.editTaglia13.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTaglia13.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editTaglia7
        '
        Me.editTaglia7.Location = New System.Drawing.Point(411, 38)
        Me.editTaglia7.MaxLength = 5
        Me.editTaglia7.Name = "editTaglia7"
        Me.editTaglia7.Size = New System.Drawing.Size(56, 22)
        Me.editTaglia7.TabIndex = 8
        Me.editTaglia7.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTaglia7.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editTaglia6
        '
        Me.editTaglia6.Location = New System.Drawing.Point(351, 38)
        Me.editTaglia6.MaxLength = 5
        Me.editTaglia6.Name = "editTaglia6"
        Me.editTaglia6.Size = New System.Drawing.Size(56, 22)
        Me.editTaglia6.TabIndex = 7
        Me.editTaglia6.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTaglia6.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editTaglia1
        '
        Me.editTaglia1.Location = New System.Drawing.Point(56, 38)
        Me.editTaglia1.MaxLength = 5
        Me.editTaglia1.Name = "editTaglia1"
        Me.editTaglia1.Size = New System.Drawing.Size(56, 22)
        Me.editTaglia1.TabIndex = 2
        Me.editTaglia1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTaglia1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'gbNome
        '
        Me.gbNome.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ButtonFace
        Me.gbNome.Controls.Add(Me.lblNome)
        Me.gbNome.Controls.Add(Me.editNome)
        Me.gbNome.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbNome.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbNome.Location = New System.Drawing.Point(0, 0)
        Me.gbNome.Name = "gbNome"
        Me.gbNome.Size = New System.Drawing.Size(560, 40)
        Me.gbNome.TabIndex = 5
        Me.gbNome.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Standard
        '
        'lblNome
        '
        Me.lblNome.AutoSize = True
        Me.lblNome.BackColor = System.Drawing.Color.Transparent
        Me.lblNome.Location = New System.Drawing.Point(8, 7)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Size = New System.Drawing.Size(45, 13)
        Me.lblNome.TabIndex = 11
        Me.lblNome.Text = "Nome:"
        '
        'editNome
        '
        Me.editNome.Location = New System.Drawing.Point(56, 4)
        Me.editNome.MaxLength = 40
        Me.editNome.Name = "editNome"
        Me.editNome.Size = New System.Drawing.Size(364, 21)
        Me.editNome.TabIndex = 0
        Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'TagliaDataControl
        '
        Me.Controls.Add(Me.gbMisure)
        Me.Controls.Add(Me.gbNome)
        Me.Controls.Add(Me.gbBackGround)
        Me.Name = "TagliaDataControl"
        Me.Size = New System.Drawing.Size(560, 144)
        CType(Me.gbBackGround, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gbMisure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbMisure.ResumeLayout(False)
        Me.gbMisure.PerformLayout()
        CType(Me.gbNome, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbNome.ResumeLayout(False)
        Me.gbNome.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
