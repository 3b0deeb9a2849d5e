Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MastrinoDataControl
    Inherits DataControl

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
        Dim cboAlConto_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MastrinoDataControl))
        Dim cboConto_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Mastrini = New Lanterex.Forms.DataGridWithViews()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.chkElaboraControPartite = New Janus.Windows.EditControls.UICheckBox()
        Me.btnElabora = New Janus.Windows.EditControls.UIButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboAlConto = New Lanterex.Forms.ContiMultiColumnCombo()
        Me.cboConto = New Lanterex.Forms.ContiMultiColumnCombo()
        Me.cboDataAl = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboDataDal = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboTipoConto = New Janus.Windows.EditControls.UIComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.cboAlConto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboConto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.PanelContainer
        Me.gbBackground.Controls.Add(Me.UiGroupBox2)
        Me.gbBackground.Controls.Add(Me.UiGroupBox1)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(696, 331)
        Me.gbBackground.TabIndex = 0
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox2.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.PanelContainer
        Me.UiGroupBox2.Controls.Add(Me.Mastrini)
        Me.UiGroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox2.Location = New System.Drawing.Point(0, 91)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(696, 240)
        Me.UiGroupBox2.TabIndex = 7
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Mastrini
        '
        Me.Mastrini.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Mastrini.DataSource = Nothing
        Me.Mastrini.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Mastrini.Location = New System.Drawing.Point(3, 10)
        Me.Mastrini.Name = "Mastrini"
        Me.Mastrini.ReadOnly = False
        Me.Mastrini.Size = New System.Drawing.Size(687, 224)
        Me.Mastrini.TabIndex = 0
        Me.Mastrini.ViewsTag = Nothing
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox1.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.PanelContainer
        Me.UiGroupBox1.Controls.Add(Me.chkElaboraControPartite)
        Me.UiGroupBox1.Controls.Add(Me.btnElabora)
        Me.UiGroupBox1.Controls.Add(Me.Label4)
        Me.UiGroupBox1.Controls.Add(Me.cboAlConto)
        Me.UiGroupBox1.Controls.Add(Me.cboConto)
        Me.UiGroupBox1.Controls.Add(Me.cboDataAl)
        Me.UiGroupBox1.Controls.Add(Me.Label3)
        Me.UiGroupBox1.Controls.Add(Me.cboDataDal)
        Me.UiGroupBox1.Controls.Add(Me.Label18)
        Me.UiGroupBox1.Controls.Add(Me.Label1)
        Me.UiGroupBox1.Controls.Add(Me.cboTipoConto)
        Me.UiGroupBox1.Controls.Add(Me.Label2)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.UiGroupBox1.Location = New System.Drawing.Point(0, 3)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(696, 92)
        Me.UiGroupBox1.TabIndex = 6
        Me.UiGroupBox1.Text = "Impostazioni"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'chkElaboraControPartite
        '
        Me.chkElaboraControPartite.BackColor = System.Drawing.Color.Transparent
        Me.chkElaboraControPartite.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.chkElaboraControPartite.Location = New System.Drawing.Point(421, 59)
        Me.chkElaboraControPartite.Name = "chkElaboraControPartite"
        Me.chkElaboraControPartite.Size = New System.Drawing.Size(204, 29)
        Me.chkElaboraControPartite.TabIndex = 149
        Me.chkElaboraControPartite.Text = "Elabora anche le contro partite"
        Me.chkElaboraControPartite.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnElabora
        '
        Me.btnElabora.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.btnElabora.Location = New System.Drawing.Point(372, 15)
        Me.btnElabora.Name = "btnElabora"
        Me.btnElabora.Size = New System.Drawing.Size(94, 21)
        Me.btnElabora.TabIndex = 6
        Me.btnElabora.Text = "&Elabora"
        Me.btnElabora.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label4.Location = New System.Drawing.Point(287, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 16)
        Me.Label4.TabIndex = 148
        Me.Label4.Text = "Al Conto:"
        '
        'cboAlConto
        '
        cboAlConto_DesignTimeLayout.LayoutString = resources.GetString("cboAlConto_DesignTimeLayout.LayoutString")
        Me.cboAlConto.DesignTimeLayout = cboAlConto_DesignTimeLayout
        Me.cboAlConto.Feature = Nothing
        Me.cboAlConto.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.cboAlConto.GridEX = Nothing
        Me.cboAlConto.Location = New System.Drawing.Point(372, 38)
        Me.cboAlConto.Name = "cboAlConto"
        Me.cboAlConto.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboAlConto.SelectedIndex = -1
        Me.cboAlConto.SelectedItem = Nothing
        Me.cboAlConto.ShouldUpdateDataBase = False
        Me.cboAlConto.ShowBorders = True
        Me.cboAlConto.ShowEditButton = False
        Me.cboAlConto.ShowPartitari = False
        Me.cboAlConto.Size = New System.Drawing.Size(168, 21)
        Me.cboAlConto.TabIndex = 3
        Me.cboAlConto.TextAlignment = Janus.Windows.GridEX.TextAlignment.[Default]
        Me.cboAlConto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'cboConto
        '
        cboConto_DesignTimeLayout.LayoutString = resources.GetString("cboConto_DesignTimeLayout.LayoutString")
        Me.cboConto.DesignTimeLayout = cboConto_DesignTimeLayout
        Me.cboConto.Feature = Nothing
        Me.cboConto.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.cboConto.GridEX = Nothing
        Me.cboConto.Location = New System.Drawing.Point(104, 38)
        Me.cboConto.Name = "cboConto"
        Me.cboConto.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboConto.SelectedIndex = -1
        Me.cboConto.SelectedItem = Nothing
        Me.cboConto.ShouldUpdateDataBase = False
        Me.cboConto.ShowBorders = True
        Me.cboConto.ShowEditButton = False
        Me.cboConto.ShowPartitari = False
        Me.cboConto.Size = New System.Drawing.Size(168, 21)
        Me.cboConto.TabIndex = 2
        Me.cboConto.TextAlignment = Janus.Windows.GridEX.TextAlignment.[Default]
        Me.cboConto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'cboDataAl
        '
        '
        '
        '
        Me.cboDataAl.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
        Me.cboDataAl.DropDownCalendar.Name = ""
        Me.cboDataAl.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.cboDataAl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDataAl.Location = New System.Drawing.Point(290, 62)
        Me.cboDataAl.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Month
        Me.cboDataAl.Name = "cboDataAl"
        Me.cboDataAl.NullButtonText = ""
        Me.cboDataAl.ShowUpDown = True
        Me.cboDataAl.Size = New System.Drawing.Size(112, 21)
        Me.cboDataAl.TabIndex = 5
        Me.cboDataAl.TodayButtonText = "Oggi"
        Me.cboDataAl.Value = New Date(2001, 2, 1, 0, 0, 0, 0)
        Me.cboDataAl.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(250, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 17)
        Me.Label3.TabIndex = 145
        Me.Label3.Text = "al:"
        '
        'cboDataDal
        '
        '
        '
        '
        Me.cboDataDal.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
        Me.cboDataDal.DropDownCalendar.Name = ""
        Me.cboDataDal.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.cboDataDal.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDataDal.Location = New System.Drawing.Point(104, 62)
        Me.cboDataDal.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Month
        Me.cboDataDal.Name = "cboDataDal"
        Me.cboDataDal.NullButtonText = ""
        Me.cboDataDal.ShowUpDown = True
        Me.cboDataDal.Size = New System.Drawing.Size(112, 21)
        Me.cboDataDal.TabIndex = 4
        Me.cboDataDal.TodayButtonText = "Oggi"
        Me.cboDataDal.Value = New Date(2001, 2, 1, 0, 0, 0, 0)
        Me.cboDataDal.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(5, 65)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(79, 17)
        Me.Label18.TabIndex = 143
        Me.Label18.Text = "Calcola dal:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(5, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 16)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Conto:"
        '
        'cboTipoConto
        '
        Me.cboTipoConto.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboTipoConto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Contabile"
        UiComboBoxItem1.Value = CType(1, Short)
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Partitario clienti"
        UiComboBoxItem2.Value = CType(2, Short)
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "Partitario fornitori"
        UiComboBoxItem3.Value = CType(3, Short)
        Me.cboTipoConto.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2, UiComboBoxItem3})
        Me.cboTipoConto.Location = New System.Drawing.Point(104, 15)
        Me.cboTipoConto.Name = "cboTipoConto"
        Me.cboTipoConto.Size = New System.Drawing.Size(168, 21)
        Me.cboTipoConto.TabIndex = 1
        Me.cboTipoConto.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(5, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 16)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Tipo conto:"
        '
        'MastrinoDataControl
        '
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "MastrinoDataControl"
        Me.Size = New System.Drawing.Size(696, 331)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        CType(Me.cboAlConto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboConto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents btnElabora As Janus.Windows.EditControls.UIButton
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents cboTipoConto As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboDataAl As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboDataDal As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cboConto As Lanterex.Forms.ContiMultiColumnCombo
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboAlConto As Lanterex.Forms.ContiMultiColumnCombo
    Friend WithEvents Mastrini As Lanterex.Forms.DataGridWithViews
    Friend WithEvents chkElaboraControPartite As Janus.Windows.EditControls.UICheckBox
End Class
End Namespace
