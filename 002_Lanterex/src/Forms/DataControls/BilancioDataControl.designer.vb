Namespace Forms.DataControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BilancioDataControl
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BilancioDataControl))
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GridEX1 = New Janus.Windows.GridEX.GridEX()
        Me.GridEX2 = New Janus.Windows.GridEX.GridEX()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.cboSelezione = New Janus.Windows.EditControls.UIComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboTipo = New Janus.Windows.EditControls.UIComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnElabora = New Janus.Windows.EditControls.UIButton()
        Me.cmBilancio = New Janus.Windows.UI.CommandBars.UIContextMenu()
        Me.cmdManager = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.Chiusura = New Janus.Windows.UI.CommandBars.UICommand("Chiusura")
        Me.Bilancio = New Janus.Windows.UI.CommandBars.UICommand("Bilancio")
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.Bilancio1 = New Janus.Windows.UI.CommandBars.UICommand("Bilancio")
        Me.Chiusura1 = New Janus.Windows.UI.CommandBars.UICommand("Chiusura")
        Me.cboFinoAl = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cboDettaglio = New Janus.Windows.EditControls.UIComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UiComboBox1 = New Janus.Windows.EditControls.UIComboBox()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridEX2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.cmBilancio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.TextBox
        Me.gbBackground.Controls.Add(Me.SplitContainer1)
        Me.gbBackground.Controls.Add(Me.UiGroupBox1)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(624, 368)
        Me.gbBackground.TabIndex = 0
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 125)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.GridEX1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GridEX2)
        Me.SplitContainer1.Size = New System.Drawing.Size(616, 240)
        Me.SplitContainer1.SplitterDistance = 288
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 1
        '
        'GridEX1
        '
        Me.GridEX1.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEX1.AllowInsert = False
        Me.GridEX1.AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.GridEX1.AlternatingColors = True
        Me.GridEX1.BuiltInTextsData = resources.GetString("GridEX1.BuiltInTextsData")
        Me.GridEX1.ColumnAutoResize = True
        Me.GridEX1.DataMember = Nothing
        Me.GridEX1.DefaultSearchField = Nothing
        Me.GridEX1.DelayEditionOnClick = True
        Me.GridEX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEX1.EmptyRows = True
        Me.GridEX1.GroupByBoxVisible = False
        Me.GridEX1.Location = New System.Drawing.Point(0, 0)
        Me.GridEX1.Name = "GridEX1"
        Me.GridEX1.ReadOnly = True
        Me.GridEX1.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.GridEX1.SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection
        Me.GridEX1.Size = New System.Drawing.Size(288, 240)
        Me.GridEX1.TabIndex = 1
        Me.GridEX1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'GridEX2
        '
        Me.GridEX2.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.GridEX2.AllowInsert = False
        Me.GridEX2.AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.GridEX2.AlternatingColors = True
        Me.GridEX2.BuiltInTextsData = resources.GetString("GridEX2.BuiltInTextsData")
        Me.GridEX2.ColumnAutoResize = True
        Me.GridEX2.DataMember = Nothing
        Me.GridEX2.DefaultSearchField = Nothing
        Me.GridEX2.DelayEditionOnClick = True
        Me.GridEX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEX2.EmptyRows = True
        Me.GridEX2.GroupByBoxVisible = False
        Me.GridEX2.Location = New System.Drawing.Point(0, 0)
        Me.GridEX2.Name = "GridEX2"
        Me.GridEX2.ReadOnly = True
        Me.GridEX2.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.GridEX2.SelectionMode = Janus.Windows.GridEX.SelectionMode.MultipleSelection
        Me.GridEX2.Size = New System.Drawing.Size(327, 240)
        Me.GridEX2.TabIndex = 2
        Me.GridEX2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.TextBox
        Me.UiGroupBox1.Controls.Add(Me.cboSelezione)
        Me.UiGroupBox1.Controls.Add(Me.Label3)
        Me.UiGroupBox1.Controls.Add(Me.cboTipo)
        Me.UiGroupBox1.Controls.Add(Me.Label1)
        Me.UiGroupBox1.Controls.Add(Me.btnElabora)
        Me.UiGroupBox1.Controls.Add(Me.cboFinoAl)
        Me.UiGroupBox1.Controls.Add(Me.Label18)
        Me.UiGroupBox1.Controls.Add(Me.cboDettaglio)
        Me.UiGroupBox1.Controls.Add(Me.Label2)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.UiGroupBox1.Location = New System.Drawing.Point(0, 3)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(624, 116)
        Me.UiGroupBox1.TabIndex = 0
        Me.UiGroupBox1.Text = "Impostazioni"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboSelezione
        '
        Me.cboSelezione.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboSelezione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Completo"
        UiComboBoxItem1.Value = CType(1, Short)
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Conti movimentati"
        UiComboBoxItem2.Value = CType(2, Short)
        Me.cboSelezione.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2})
        Me.cboSelezione.Location = New System.Drawing.Point(104, 39)
        Me.cboSelezione.Name = "cboSelezione"
        Me.cboSelezione.Size = New System.Drawing.Size(145, 21)
        Me.cboSelezione.TabIndex = 2
        Me.cboSelezione.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(8, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 16)
        Me.Label3.TabIndex = 147
        Me.Label3.Text = "Piano dei conti:"
        '
        'cboTipo
        '
        Me.cboTipo.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboTipo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UiComboBoxItem5.FormatStyle.Alpha = 0
        UiComboBoxItem5.IsSeparator = False
        UiComboBoxItem5.Text = "Conto Economico"
        UiComboBoxItem5.Value = CType(1, Short)
        UiComboBoxItem6.FormatStyle.Alpha = 0
        UiComboBoxItem6.IsSeparator = False
        UiComboBoxItem6.Text = "Stato Patrimoniale"
        UiComboBoxItem6.Value = CType(2, Short)
        Me.cboTipo.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem5, UiComboBoxItem6})
        Me.cboTipo.Location = New System.Drawing.Point(104, 15)
        Me.cboTipo.Name = "cboTipo"
        Me.cboTipo.Size = New System.Drawing.Size(145, 21)
        Me.cboTipo.TabIndex = 0
        Me.cboTipo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(8, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 16)
        Me.Label1.TabIndex = 145
        Me.Label1.Text = "Elabora:"
        '
        'btnElabora
        '
        Me.btnElabora.AssociatedUICommand = "Bilancio"
        Me.btnElabora.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.DropDown
        Me.btnElabora.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnElabora.DropDownContextMenu = Me.cmBilancio
        Me.btnElabora.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.btnElabora.Location = New System.Drawing.Point(104, 92)
        Me.btnElabora.Name = "btnElabora"
        Me.btnElabora.Size = New System.Drawing.Size(94, 21)
        Me.btnElabora.TabIndex = 4
        Me.btnElabora.Text = "&Elabora"
        Me.btnElabora.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmBilancio
        '
        Me.cmBilancio.CommandManager = Me.cmdManager
        Me.cmBilancio.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.Bilancio1, Me.Chiusura1})
        Me.cmBilancio.Key = "menuBilancio"
        Me.cmBilancio.UseThemes = Janus.Windows.UI.InheritableBoolean.[False]
        Me.cmBilancio.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmdManager
        '
        Me.cmdManager.AlwaysShowFullMenus = True
        Me.cmdManager.BottomRebar = Me.BottomRebar1
        Me.cmdManager.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.Chiusura, Me.Bilancio})
        Me.cmdManager.ContainerControl = Me
        Me.cmdManager.ContextMenus.AddRange(New Janus.Windows.UI.CommandBars.UIContextMenu() {Me.cmBilancio})
        Me.cmdManager.Id = New System.Guid("6438fd51-8cdb-4245-8730-9982d1dd5899")
        Me.cmdManager.LeftRebar = Me.LeftRebar1
        Me.cmdManager.RightRebar = Me.RightRebar1
        Me.cmdManager.TopRebar = Me.TopRebar1
        '
        'BottomRebar1
        '
        Me.BottomRebar1.CommandManager = Me.cmdManager
        Me.BottomRebar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar1.Location = New System.Drawing.Point(0, 0)
        Me.BottomRebar1.Name = "BottomRebar1"
        Me.BottomRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'Chiusura
        '
        Me.Chiusura.Key = "Chiusura"
        Me.Chiusura.Name = "Chiusura"
        Me.Chiusura.Text = "Esegui chiusura temporanea dei conti prima di elaborare il bilancio"
        '
        'Bilancio
        '
        Me.Bilancio.Key = "Bilancio"
        Me.Bilancio.Name = "Bilancio"
        Me.Bilancio.Text = "Elabora bilancio"
        '
        'LeftRebar1
        '
        Me.LeftRebar1.CommandManager = Me.cmdManager
        Me.LeftRebar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftRebar1.Location = New System.Drawing.Point(0, 0)
        Me.LeftRebar1.Name = "LeftRebar1"
        Me.LeftRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'RightRebar1
        '
        Me.RightRebar1.CommandManager = Me.cmdManager
        Me.RightRebar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightRebar1.Location = New System.Drawing.Point(0, 0)
        Me.RightRebar1.Name = "RightRebar1"
        Me.RightRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'TopRebar1
        '
        Me.TopRebar1.CommandManager = Me.cmdManager
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(624, 0)
        '
        'Bilancio1
        '
        Me.Bilancio1.Key = "Bilancio"
        Me.Bilancio1.Name = "Bilancio1"
        '
        'Chiusura1
        '
        Me.Chiusura1.Key = "Chiusura"
        Me.Chiusura1.Name = "Chiusura1"
        '
        'cboFinoAl
        '
        Me.cboFinoAl.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
        Me.cboFinoAl.DropDownCalendar.Name = ""
        Me.cboFinoAl.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cboFinoAl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFinoAl.Location = New System.Drawing.Point(104, 63)
        Me.cboFinoAl.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.[True]
        Me.cboFinoAl.Name = "cboFinoAl"
        Me.cboFinoAl.NullButtonText = ""
        Me.cboFinoAl.ShowUpDown = True
        Me.cboFinoAl.Size = New System.Drawing.Size(112, 21)
        Me.cboFinoAl.TabIndex = 3
        Me.cboFinoAl.TodayButtonText = "Oggi"
        Me.cboFinoAl.Value = New Date(2001, 2, 1, 0, 0, 0, 0)
        Me.cboFinoAl.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 66)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(108, 17)
        Me.Label18.TabIndex = 143
        Me.Label18.Text = "Fino al:"
        '
        'cboDettaglio
        '
        Me.cboDettaglio.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboDettaglio.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "Analitico"
        UiComboBoxItem3.Value = CType(1, Short)
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "Sintetico"
        UiComboBoxItem4.Value = CType(2, Short)
        Me.cboDettaglio.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem3, UiComboBoxItem4})
        Me.cboDettaglio.Location = New System.Drawing.Point(299, 15)
        Me.cboDettaglio.Name = "cboDettaglio"
        Me.cboDettaglio.Size = New System.Drawing.Size(112, 21)
        Me.cboDettaglio.TabIndex = 1
        Me.cboDettaglio.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(252, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "di tipo:"
        '
        'UiComboBox1
        '
        Me.UiComboBox1.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.UiComboBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiComboBox1.Location = New System.Drawing.Point(104, 39)
        Me.UiComboBox1.Name = "UiComboBox1"
        Me.UiComboBox1.Size = New System.Drawing.Size(112, 21)
        Me.UiComboBox1.TabIndex = 146
        Me.UiComboBox1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'BilancioDataControl
        '
        Me.Controls.Add(Me.gbBackground)
        Me.Controls.Add(Me.TopRebar1)
        Me.Name = "BilancioDataControl"
        Me.Size = New System.Drawing.Size(624, 368)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.GridEX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridEX2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        CType(Me.cmBilancio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents btnElabora As Janus.Windows.EditControls.UIButton
    Friend WithEvents cboFinoAl As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cboDettaglio As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboTipo As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents GridEX1 As Janus.Windows.GridEX.GridEX
    Friend WithEvents GridEX2 As Janus.Windows.GridEX.GridEX
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UiComboBox1 As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboSelezione As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cmdManager As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents Chiusura As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Bilancio As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents cmBilancio As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents Bilancio1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Chiusura1 As Janus.Windows.UI.CommandBars.UICommand
End Class
End Namespace
