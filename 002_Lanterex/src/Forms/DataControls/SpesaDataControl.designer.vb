Namespace Forms.DataControls
Partial Class SpesaDataControl
    Inherits Lanterex.Forms.DataControls.DataControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents gbBackGround As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents editPrezzo As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents cboIVA As MultiColumnDataBoundCombo
    Friend WithEvents Label3 As System.Windows.Forms.Label


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SpesaDataControl))
        Me.gbBackGround = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboIVA = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.editPrezzo = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        CType(Me.gbBackGround, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackGround.SuspendLayout()
        CType(Me.cboIVA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbBackGround
        '
        Me.gbBackGround.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbBackGround.Controls.Add(Me.Label3)
        Me.gbBackGround.Controls.Add(Me.cboIVA)
        Me.gbBackGround.Controls.Add(Me.editNome)
        Me.gbBackGround.Controls.Add(Me.Label9)
        Me.gbBackGround.Controls.Add(Me.Label2)
        Me.gbBackGround.Controls.Add(Me.Label1)
        Me.gbBackGround.Controls.Add(Me.editPrezzo)
        Me.gbBackGround.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackGround.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackGround.Location = New System.Drawing.Point(0, 0)
        Me.gbBackGround.Name = "gbBackGround"
        Me.gbBackGround.Size = New System.Drawing.Size(424, 80)
        Me.gbBackGround.TabIndex = 0
        Me.gbBackGround.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(184, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 13)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "(IVA esclusa)"
        '
        'cboIVA
        '
        GridEXLayout1.LayoutString = resources.GetString("GridEXLayout1.LayoutString")
        Me.cboIVA.DesignTimeLayout = GridEXLayout1
        Me.cboIVA.Feature = Nothing
        Me.cboIVA.GridEX = Nothing
        Me.cboIVA.Location = New System.Drawing.Point(101, 27)
        Me.cboIVA.Name = "cboIVA"
        Me.cboIVA.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.IgnoreItem
        Me.cboIVA.SelectedIndex = -1
        Me.cboIVA.SelectedItem = Nothing
        Me.cboIVA.ShouldUpdateDataBase = True
        Me.cboIVA.ShowBorders = True
        Me.cboIVA.ShowEditButton = True
        Me.cboIVA.Size = New System.Drawing.Size(141, 19)
        Me.cboIVA.TabIndex = 1
        Me.cboIVA.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboIVA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'editNome
        '
        Me.editNome.Location = New System.Drawing.Point(101, 4)
        Me.editNome.MaxLength = 30
        Me.editNome.Name = "editNome"
        Me.editNome.Size = New System.Drawing.Size(312, 21)
        Me.editNome.TabIndex = 0
        Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 16)
        Me.Label9.TabIndex = 80
        Me.Label9.Text = "Nome:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "Prezzo:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 16)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "Causale IVA:"
        '
        'editPrezzo
        '
        Me.editPrezzo.DecimalDigits = 2
        Me.editPrezzo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPrezzo.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.editPrezzo.Location = New System.Drawing.Point(101, 50)
        Me.editPrezzo.Name = "editPrezzo"
        Me.editPrezzo.Size = New System.Drawing.Size(80, 21)
        Me.editPrezzo.TabIndex = 2
        Me.editPrezzo.Text = "€ 0,00"
        Me.editPrezzo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editPrezzo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'SpesaDataControl
        '
        Me.Controls.Add(Me.gbBackGround)
        Me.Name = "SpesaDataControl"
        Me.Size = New System.Drawing.Size(424, 80)
        CType(Me.gbBackGround, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackGround.ResumeLayout(False)
        Me.gbBackGround.PerformLayout()
        CType(Me.cboIVA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
