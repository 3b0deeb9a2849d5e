Imports System.ComponentModel
Namespace Forms.DataControls
Partial Class MovimentoMerceDataControl
    Inherits DataControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MovimentoMerceDataControl))
        Dim GridEXLayout2 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout3 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim GridEXLayout4 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim UIComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim GridEXLayout5 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.tabMovimento = New Lanterex.Forms.TabControlWithAutoFocus(Me.components)
        Me.tabGenerale = New Janus.Windows.UI.Tab.UITabPage()
        Me.UiGroupBox4 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboCarico = New Janus.Windows.EditControls.UIComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboTipoCausale = New Janus.Windows.EditControls.UIComboBox()
        Me.cboCausale = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboArticolo = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.cboLotto = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.cboColore = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox()
        Me.cboAnagrafica = New Lanterex.Forms.AnagraficaDataPanel()
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
        Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboIva = New Janus.Windows.EditControls.UIComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cboData = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.editNumero = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboDataDocumento = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tabDettagli = New Janus.Windows.UI.Tab.UITabPage()
        Me.grdRighe = New Lanterex.Forms.DataGridWithViews()
        Me.UiGroupBox5 = New Janus.Windows.EditControls.UIGroupBox()
        Me.btnScontrino = New Janus.Windows.EditControls.UIButton()
        Me.cboPagamento = New Lanterex.Forms.DataBoundCombo()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.editResto = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.editVersato = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.editTotaleScontrino = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.editSconto = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.editTotaleMerce = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.chkScontrino = New Janus.Windows.EditControls.UICheckBox()
        Me.cboNomeArticolo = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.tabNote = New Janus.Windows.UI.Tab.UITabPage()
        Me.editNote = New Janus.Windows.GridEX.EditControls.EditBox()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabMovimento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMovimento.SuspendLayout()
        Me.tabGenerale.SuspendLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox4.SuspendLayout()
        CType(Me.cboCausale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboArticolo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboLotto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboColore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.tabDettagli.SuspendLayout()
        CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox5.SuspendLayout()
        CType(Me.cboNomeArticolo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabNote.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.PanelInherit
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(624, 368)
        Me.gbBackground.TabIndex = 0
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'tabMovimento
        '
        Me.tabMovimento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabMovimento.Location = New System.Drawing.Point(0, 0)
        Me.tabMovimento.Name = "tabMovimento"
        Me.tabMovimento.Size = New System.Drawing.Size(624, 368)
        Me.tabMovimento.TabIndex = 2
        Me.tabMovimento.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabGenerale, Me.tabDettagli, Me.tabNote})
        Me.tabMovimento.TabStop = False
        Me.tabMovimento.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'tabGenerale
        '
        Me.tabGenerale.Controls.Add(Me.UiGroupBox4)
        Me.tabGenerale.Controls.Add(Me.cboArticolo)
        Me.tabGenerale.Controls.Add(Me.cboLotto)
        Me.tabGenerale.Controls.Add(Me.cboColore)
        Me.tabGenerale.Controls.Add(Me.UiGroupBox3)
        Me.tabGenerale.Controls.Add(Me.UiGroupBox2)
        Me.tabGenerale.Controls.Add(Me.UiGroupBox1)
        Me.tabGenerale.Key = "Generale"
        Me.tabGenerale.Location = New System.Drawing.Point(1, 21)
        Me.tabGenerale.Name = "tabGenerale"
        Me.tabGenerale.Size = New System.Drawing.Size(622, 346)
        Me.tabGenerale.TabStop = True
        Me.tabGenerale.Text = "&Generale"
        '
        'UiGroupBox4
        '
        Me.UiGroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox4.Controls.Add(Me.Label6)
        Me.UiGroupBox4.Controls.Add(Me.cboCarico)
        Me.UiGroupBox4.Controls.Add(Me.Label2)
        Me.UiGroupBox4.Controls.Add(Me.cboTipoCausale)
        Me.UiGroupBox4.Controls.Add(Me.cboCausale)
        Me.UiGroupBox4.Controls.Add(Me.Label3)
        Me.UiGroupBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox4.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox4.Location = New System.Drawing.Point(0, 104)
        Me.UiGroupBox4.Name = "UiGroupBox4"
        Me.UiGroupBox4.Size = New System.Drawing.Size(312, 120)
        Me.UiGroupBox4.TabIndex = 1
        Me.UiGroupBox4.Text = "Causale"
        Me.UiGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 116
        Me.Label6.Text = "Tipo:"
        '
        'cboCarico
        '
        Me.cboCarico.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboCarico.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboCarico.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = "Carico merce"
        UIComboBoxItem1.Value = True
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "Scarico merce"
        UIComboBoxItem2.Value = False
        Me.cboCarico.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem2})
        Me.cboCarico.Location = New System.Drawing.Point(96, 61)
        Me.cboCarico.Name = "cboCarico"
        Me.cboCarico.ReadOnly = True
        Me.cboCarico.Size = New System.Drawing.Size(126, 21)
        Me.cboCarico.TabIndex = 2
        Me.cboCarico.TabStop = False
        Me.cboCarico.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 114
        Me.Label2.Text = "Operazione:"
        '
        'cboTipoCausale
        '
        Me.cboTipoCausale.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboTipoCausale.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboTipoCausale.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UIComboBoxItem3.FormatStyle.Alpha = 0
        UIComboBoxItem3.IsSeparator = False
        UIComboBoxItem3.Text = "Vendita"
        UIComboBoxItem3.Value = CType(2, Short)
        UIComboBoxItem4.FormatStyle.Alpha = 0
        UIComboBoxItem4.IsSeparator = False
        UIComboBoxItem4.Text = "Acquisto"
        UIComboBoxItem4.Value = CType(1, Short)
        UIComboBoxItem5.FormatStyle.Alpha = 0
        UIComboBoxItem5.IsSeparator = False
        UIComboBoxItem5.Text = "Movimento interno"
        UIComboBoxItem5.Value = CType(3, Short)
        UIComboBoxItem6.FormatStyle.Alpha = 0
        UIComboBoxItem6.IsSeparator = False
        UIComboBoxItem6.Text = "Produzione"
        UIComboBoxItem6.Value = CType(4, Short)
        Me.cboTipoCausale.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem3, UIComboBoxItem4, UIComboBoxItem5, UIComboBoxItem6})
        Me.cboTipoCausale.Location = New System.Drawing.Point(96, 38)
        Me.cboTipoCausale.Name = "cboTipoCausale"
        Me.cboTipoCausale.ReadOnly = True
        Me.cboTipoCausale.Size = New System.Drawing.Size(126, 21)
        Me.cboTipoCausale.TabIndex = 1
        Me.cboTipoCausale.TabStop = False
        Me.cboTipoCausale.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cboCausale
        '
        GridEXLayout1.LayoutString = resources.GetString("cboCausale_DesignTimeLayout.LayoutString")
        Me.cboCausale.DesignTimeLayout = GridEXLayout1
        Me.cboCausale.Feature = Nothing
        Me.cboCausale.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCausale.GridEX = Nothing
        Me.cboCausale.Location = New System.Drawing.Point(96, 15)
        Me.cboCausale.MaxLength = 40
        Me.cboCausale.Name = "cboCausale"
        Me.cboCausale.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboCausale.ProcessUpDownArrowKeys = True
        Me.cboCausale.SelectedIndex = -1
        Me.cboCausale.SelectedItem = Nothing
        Me.cboCausale.ShouldUpdateDataBase = True
        Me.cboCausale.ShowBorders = True
        Me.cboCausale.ShowEditButton = False
        Me.cboCausale.Size = New System.Drawing.Size(211, 21)
        Me.cboCausale.TabIndex = 0
        Me.cboCausale.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboCausale.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 109
        Me.Label3.Text = "Causale:"
        '
        'cboArticolo
        '
        Me.cboArticolo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cboArticolo.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        GridEXLayout2.LayoutString = resources.GetString("cboArticolo_DesignTimeLayout.LayoutString")
        Me.cboArticolo.DesignTimeLayout = GridEXLayout2
        Me.cboArticolo.Feature = Nothing
        Me.cboArticolo.GridEX = Nothing
        Me.cboArticolo.Location = New System.Drawing.Point(448, 296)
        Me.cboArticolo.Name = "cboArticolo"
        Me.cboArticolo.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.IgnoreItem
        Me.cboArticolo.ProcessUpDownArrowKeys = True
        Me.cboArticolo.SelectedIndex = -1
        Me.cboArticolo.SelectedItem = Nothing
        Me.cboArticolo.ShouldUpdateDataBase = True
        Me.cboArticolo.ShowBorders = False
        Me.cboArticolo.ShowEditButton = True
        Me.cboArticolo.Size = New System.Drawing.Size(88, 19)
        Me.cboArticolo.TabIndex = 115
        Me.cboArticolo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboArticolo.Visible = False
        Me.cboArticolo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'cboLotto
        '
        Me.cboLotto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cboLotto.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        GridEXLayout3.LayoutString = resources.GetString("cboLotto_DesignTimeLayout.LayoutString")
        Me.cboLotto.DesignTimeLayout = GridEXLayout3
        Me.cboLotto.Feature = Nothing
        Me.cboLotto.GridEX = Nothing
        Me.cboLotto.Location = New System.Drawing.Point(256, 296)
        Me.cboLotto.Name = "cboLotto"
        Me.cboLotto.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.IgnoreItem
        Me.cboLotto.ProcessUpDownArrowKeys = True
        Me.cboLotto.SelectedIndex = -1
        Me.cboLotto.SelectedItem = Nothing
        Me.cboLotto.ShouldUpdateDataBase = True
        Me.cboLotto.ShowBorders = False
        Me.cboLotto.ShowEditButton = False
        Me.cboLotto.Size = New System.Drawing.Size(88, 19)
        Me.cboLotto.TabIndex = 114
        Me.cboLotto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboLotto.Visible = False
        Me.cboLotto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'cboColore
        '
        Me.cboColore.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cboColore.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        GridEXLayout4.LayoutString = resources.GetString("cboColore_DesignTimeLayout.LayoutString")
        Me.cboColore.DesignTimeLayout = GridEXLayout4
        Me.cboColore.Feature = Nothing
        Me.cboColore.GridEX = Nothing
        Me.cboColore.Location = New System.Drawing.Point(352, 296)
        Me.cboColore.Name = "cboColore"
        Me.cboColore.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.AddNewItem
        Me.cboColore.ProcessUpDownArrowKeys = True
        Me.cboColore.SelectedIndex = -1
        Me.cboColore.SelectedItem = Nothing
        Me.cboColore.ShouldUpdateDataBase = True
        Me.cboColore.ShowBorders = False
        Me.cboColore.ShowEditButton = False
        Me.cboColore.Size = New System.Drawing.Size(88, 19)
        Me.cboColore.TabIndex = 113
        Me.cboColore.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboColore.Visible = False
        Me.cboColore.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox3.Controls.Add(Me.cboAnagrafica)
        Me.UiGroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox3.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox3.Location = New System.Drawing.Point(320, 104)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(296, 96)
        Me.UiGroupBox3.TabIndex = 3
        Me.UiGroupBox3.Text = "Anagrafica"
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboAnagrafica
        '
        Me.cboAnagrafica.AllowEdit = True
        Me.cboAnagrafica.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboAnagrafica.BackColor = System.Drawing.SystemColors.Control
        Me.cboAnagrafica.BindableValue = Nothing
        Me.cboAnagrafica.Feature = Nothing
        Me.cboAnagrafica.Location = New System.Drawing.Point(8, 15)
        Me.cboAnagrafica.Name = "cboAnagrafica"
        Me.cboAnagrafica.ReadOnly = False
        Me.cboAnagrafica.Size = New System.Drawing.Size(280, 80)
        Me.cboAnagrafica.TabIndex = 0
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox2.Controls.Add(Me.editNome)
        Me.UiGroupBox2.Controls.Add(Me.Label1)
        Me.UiGroupBox2.Controls.Add(Me.Label8)
        Me.UiGroupBox2.Controls.Add(Me.cboIva)
        Me.UiGroupBox2.Controls.Add(Me.Label18)
        Me.UiGroupBox2.Controls.Add(Me.cboData)
        Me.UiGroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox2.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox2.Location = New System.Drawing.Point(0, 8)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(312, 92)
        Me.UiGroupBox2.TabIndex = 0
        Me.UiGroupBox2.Text = "Dati generali"
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'editNome
        '
        Me.editNome.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNome.Location = New System.Drawing.Point(96, 38)
        Me.editNome.MaxLength = 50
        Me.editNome.Multiline = True
        Me.editNome.Name = "editNome"
        Me.editNome.Size = New System.Drawing.Size(211, 29)
        Me.editNome.TabIndex = 1
        Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 17)
        Me.Label1.TabIndex = 126
        Me.Label1.Text = "Descrizione:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 13)
        Me.Label8.TabIndex = 124
        Me.Label8.Text = "IVA:"
        '
        'cboIva
        '
        Me.cboIva.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboIva.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboIva.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UIComboBoxItem7.FormatStyle.Alpha = 0
        UIComboBoxItem7.IsSeparator = False
        UIComboBoxItem7.Text = "Inclusa"
        UIComboBoxItem7.Value = False
        UIComboBoxItem8.FormatStyle.Alpha = 0
        UIComboBoxItem8.IsSeparator = False
        UIComboBoxItem8.Text = "Esclusa"
        UIComboBoxItem8.Value = True
        Me.cboIva.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem7, UIComboBoxItem8})
        Me.cboIva.Location = New System.Drawing.Point(96, 69)
        Me.cboIva.Name = "cboIva"
        Me.cboIva.Size = New System.Drawing.Size(112, 21)
        Me.cboIva.TabIndex = 2
        Me.cboIva.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 18)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 17)
        Me.Label18.TabIndex = 106
        Me.Label18.Text = "Data:"
        '
        'cboData
        '
        '
        '
        '
        Me.cboData.DropDownCalendar.FirstMonth = New Date(2006, 11, 1, 0, 0, 0, 0)
        Me.cboData.DropDownCalendar.Name = ""
        Me.cboData.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.cboData.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboData.Location = New System.Drawing.Point(96, 15)
        Me.cboData.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.DateTime
        Me.cboData.Name = "cboData"
        Me.cboData.NullButtonText = "Nessuna"
        Me.cboData.ShowUpDown = True
        Me.cboData.Size = New System.Drawing.Size(112, 21)
        Me.cboData.TabIndex = 0
        Me.cboData.TodayButtonText = "Oggi"
        Me.cboData.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
        Me.cboData.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox1.Controls.Add(Me.editNumero)
        Me.UiGroupBox1.Controls.Add(Me.Label4)
        Me.UiGroupBox1.Controls.Add(Me.cboDataDocumento)
        Me.UiGroupBox1.Controls.Add(Me.Label5)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox1.Location = New System.Drawing.Point(320, 8)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(296, 64)
        Me.UiGroupBox1.TabIndex = 2
        Me.UiGroupBox1.Text = "Documento"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'editNumero
        '
        Me.editNumero.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNumero.Location = New System.Drawing.Point(96, 38)
        Me.editNumero.MaxLength = 20
        Me.editNumero.Name = "editNumero"
        Me.editNumero.Size = New System.Drawing.Size(184, 21)
        Me.editNumero.TabIndex = 1
        Me.editNumero.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNumero.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 17)
        Me.Label4.TabIndex = 106
        Me.Label4.Text = "Data:"
        '
        'cboDataDocumento
        '
        '
        '
        '
        Me.cboDataDocumento.DropDownCalendar.FirstMonth = New Date(2006, 11, 1, 0, 0, 0, 0)
        Me.cboDataDocumento.DropDownCalendar.Name = ""
        Me.cboDataDocumento.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        Me.cboDataDocumento.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDataDocumento.Location = New System.Drawing.Point(96, 15)
        Me.cboDataDocumento.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.DateTime
        Me.cboDataDocumento.Name = "cboDataDocumento"
        Me.cboDataDocumento.Nullable = True
        Me.cboDataDocumento.NullButtonText = "Nessuna"
        Me.cboDataDocumento.ShowNullButton = True
        Me.cboDataDocumento.ShowUpDown = True
        Me.cboDataDocumento.Size = New System.Drawing.Size(112, 21)
        Me.cboDataDocumento.TabIndex = 0
        Me.cboDataDocumento.TodayButtonText = "Oggi"
        Me.cboDataDocumento.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
        Me.cboDataDocumento.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 17)
        Me.Label5.TabIndex = 107
        Me.Label5.Text = "Numero:"
        '
        'tabDettagli
        '
        Me.tabDettagli.Controls.Add(Me.grdRighe)
        Me.tabDettagli.Controls.Add(Me.UiGroupBox5)
        Me.tabDettagli.Controls.Add(Me.cboNomeArticolo)
        Me.tabDettagli.Key = "Movimenti"
        Me.tabDettagli.Location = New System.Drawing.Point(1, 21)
        Me.tabDettagli.Name = "tabDettagli"
        Me.tabDettagli.Size = New System.Drawing.Size(622, 346)
        Me.tabDettagli.TabStop = True
        Me.tabDettagli.Text = "&Movimenti"
        '
        'grdRighe
        '
        Me.grdRighe.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdRighe.DataSource = Nothing
        Me.grdRighe.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdRighe.Location = New System.Drawing.Point(2, 1)
        Me.grdRighe.Name = "grdRighe"
        Me.grdRighe.ReadOnly = False
        Me.grdRighe.Size = New System.Drawing.Size(619, 254)
        Me.grdRighe.TabIndex = 2
        Me.grdRighe.ViewsTag = Nothing
        '
        'UiGroupBox5
        '
        Me.UiGroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox5.Controls.Add(Me.btnScontrino)
        Me.UiGroupBox5.Controls.Add(Me.cboPagamento)
        Me.UiGroupBox5.Controls.Add(Me.Label56)
        Me.UiGroupBox5.Controls.Add(Me.Label12)
        Me.UiGroupBox5.Controls.Add(Me.editResto)
        Me.UiGroupBox5.Controls.Add(Me.Label11)
        Me.UiGroupBox5.Controls.Add(Me.editVersato)
        Me.UiGroupBox5.Controls.Add(Me.Label10)
        Me.UiGroupBox5.Controls.Add(Me.editTotaleScontrino)
        Me.UiGroupBox5.Controls.Add(Me.Label9)
        Me.UiGroupBox5.Controls.Add(Me.editSconto)
        Me.UiGroupBox5.Controls.Add(Me.Label7)
        Me.UiGroupBox5.Controls.Add(Me.editTotaleMerce)
        Me.UiGroupBox5.Controls.Add(Me.chkScontrino)
        Me.UiGroupBox5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox5.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox5.Location = New System.Drawing.Point(0, 260)
        Me.UiGroupBox5.Name = "UiGroupBox5"
        Me.UiGroupBox5.Size = New System.Drawing.Size(617, 81)
        Me.UiGroupBox5.TabIndex = 1
        Me.UiGroupBox5.Text = "Scontrino"
        Me.UiGroupBox5.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'btnScontrino
        '
        Me.btnScontrino.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.PushButton
        Me.btnScontrino.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScontrino.Location = New System.Drawing.Point(476, 13)
        Me.btnScontrino.Name = "btnScontrino"
        Me.btnScontrino.Size = New System.Drawing.Size(106, 68)
        Me.btnScontrino.TabIndex = 7
        Me.btnScontrino.TabStop = False
        Me.btnScontrino.Text = "Stampa &Scontrino [F12]"
        Me.btnScontrino.ToolTipText = "Stampa scontrino su registratore fiscale come da Preferenze [F12]"
        Me.btnScontrino.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cboPagamento
        '
        Me.cboPagamento.Feature = Nothing
        Me.cboPagamento.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPagamento.Location = New System.Drawing.Point(233, 36)
        Me.cboPagamento.Name = "cboPagamento"
        Me.cboPagamento.Size = New System.Drawing.Size(135, 21)
        Me.cboPagamento.Sorted = True
        Me.cboPagamento.TabIndex = 4
        Me.cboPagamento.UpdateDataBase = True
        Me.cboPagamento.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(157, 39)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(79, 17)
        Me.Label56.TabIndex = 58
        Me.Label56.Text = "Pagamento:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(284, 63)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Resto dovuto:"
        '
        'editResto
        '
        Me.editResto.AllowParentheses = Janus.Windows.GridEX.TriState.False
        Me.editResto.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editResto.DecimalDigits = 2
        Me.editResto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editResto.ForeColor = System.Drawing.Color.Red
        Me.editResto.Location = New System.Drawing.Point(373, 59)
        Me.editResto.Name = "editResto"
        Me.editResto.ReadOnly = True
        Me.editResto.Size = New System.Drawing.Size(88, 21)
        Me.editResto.TabIndex = 6
        Me.editResto.TabStop = False
        Me.editResto.Text = "0,00"
        Me.editResto.Value = New Decimal(0.0!)
        Me.editResto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(268, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(105, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Importo versato:"
        '
        'editVersato
        '
        Me.editVersato.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editVersato.DecimalDigits = 2
        Me.editVersato.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editVersato.Location = New System.Drawing.Point(373, 36)
        Me.editVersato.Name = "editVersato"
        Me.editVersato.Size = New System.Drawing.Size(88, 21)
        Me.editVersato.TabIndex = 5
        Me.editVersato.Text = "0,00"
        Me.editVersato.Value = New Decimal(0.0!)
        Me.editVersato.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(268, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(103, 13)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Totale scontrino:"
        '
        'editTotaleScontrino
        '
        Me.editTotaleScontrino.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTotaleScontrino.DecimalDigits = 2
        Me.editTotaleScontrino.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTotaleScontrino.ForeColor = System.Drawing.Color.Blue
        Me.editTotaleScontrino.Location = New System.Drawing.Point(373, 13)
        Me.editTotaleScontrino.Name = "editTotaleScontrino"
        Me.editTotaleScontrino.ReadOnly = True
        Me.editTotaleScontrino.Size = New System.Drawing.Size(88, 21)
        Me.editTotaleScontrino.TabIndex = 3
        Me.editTotaleScontrino.TabStop = False
        Me.editTotaleScontrino.Text = "0,00"
        Me.editTotaleScontrino.Value = New Decimal(0.0!)
        Me.editTotaleScontrino.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(51, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Sconto:"
        '
        'editSconto
        '
        Me.editSconto.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSconto.DecimalDigits = 2
        Me.editSconto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSconto.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.PercentN
        Me.editSconto.Location = New System.Drawing.Point(71, 60)
        Me.editSconto.Name = "editSconto"
        Me.editSconto.Size = New System.Drawing.Size(55, 21)
        Me.editSconto.TabIndex = 2
        Me.editSconto.Text = "0,00%"
        Me.editSconto.Value = New Decimal(0.0!)
        Me.editSconto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Merce:"
        '
        'editTotaleMerce
        '
        Me.editTotaleMerce.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTotaleMerce.DecimalDigits = 2
        Me.editTotaleMerce.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTotaleMerce.Location = New System.Drawing.Point(71, 36)
        Me.editTotaleMerce.Name = "editTotaleMerce"
        Me.editTotaleMerce.ReadOnly = True
        Me.editTotaleMerce.Size = New System.Drawing.Size(81, 21)
        Me.editTotaleMerce.TabIndex = 1
        Me.editTotaleMerce.TabStop = False
        Me.editTotaleMerce.Text = "0,00"
        Me.editTotaleMerce.Value = New Decimal(0.0!)
        Me.editTotaleMerce.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'chkScontrino
        '
        Me.chkScontrino.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkScontrino.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScontrino.Location = New System.Drawing.Point(8, 16)
        Me.chkScontrino.Name = "chkScontrino"
        Me.chkScontrino.Size = New System.Drawing.Size(77, 18)
        Me.chkScontrino.TabIndex = 0
        Me.chkScontrino.Text = "Scontrino"
        Me.chkScontrino.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cboNomeArticolo
        '
        Me.cboNomeArticolo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cboNomeArticolo.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        GridEXLayout5.LayoutString = resources.GetString("cboNomeArticolo_DesignTimeLayout.LayoutString")
        Me.cboNomeArticolo.DesignTimeLayout = GridEXLayout5
        Me.cboNomeArticolo.Feature = Nothing
        Me.cboNomeArticolo.GridEX = Nothing
        Me.cboNomeArticolo.Location = New System.Drawing.Point(267, 164)
        Me.cboNomeArticolo.Name = "cboNomeArticolo"
        Me.cboNomeArticolo.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.IgnoreItem
        Me.cboNomeArticolo.ProcessUpDownArrowKeys = True
        Me.cboNomeArticolo.SelectedIndex = -1
        Me.cboNomeArticolo.SelectedItem = Nothing
        Me.cboNomeArticolo.ShouldUpdateDataBase = False
        Me.cboNomeArticolo.ShowBorders = False
        Me.cboNomeArticolo.ShowEditButton = False
        Me.cboNomeArticolo.Size = New System.Drawing.Size(88, 19)
        Me.cboNomeArticolo.TabIndex = 150
        Me.cboNomeArticolo.TabStop = False
        Me.cboNomeArticolo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboNomeArticolo.Visible = False
        Me.cboNomeArticolo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'tabNote
        '
        Me.tabNote.Controls.Add(Me.editNote)
        Me.tabNote.Key = "Note"
        Me.tabNote.Location = New System.Drawing.Point(1, 21)
        Me.tabNote.Name = "tabNote"
        Me.tabNote.Size = New System.Drawing.Size(622, 346)
        Me.tabNote.TabStop = True
        Me.tabNote.Text = "&Note"
        Me.tabNote.Visible = False
        '
        'editNote
        '
        Me.editNote.AcceptsReturn = True
        Me.editNote.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editNote.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNote.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNote.Location = New System.Drawing.Point(7, 8)
        Me.editNote.Multiline = True
        Me.editNote.Name = "editNote"
        Me.editNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.editNote.Size = New System.Drawing.Size(608, 329)
        Me.editNote.TabIndex = 1
        Me.editNote.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNote.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'MovimentoMerceDataControl
        '
        Me.Controls.Add(Me.tabMovimento)
        Me.Controls.Add(Me.gbBackground)
        Me.Name = "MovimentoMerceDataControl"
        Me.Size = New System.Drawing.Size(624, 368)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabMovimento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMovimento.ResumeLayout(False)
        Me.tabGenerale.ResumeLayout(False)
        Me.tabGenerale.PerformLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox4.ResumeLayout(False)
        Me.UiGroupBox4.PerformLayout()
        CType(Me.cboCausale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboArticolo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLotto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboColore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.tabDettagli.ResumeLayout(False)
        Me.tabDettagli.PerformLayout()
        CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox5.ResumeLayout(False)
        Me.UiGroupBox5.PerformLayout()
        CType(Me.cboNomeArticolo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabNote.ResumeLayout(False)
        Me.tabNote.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tabMovimento As TabControlWithAutoFocus
    Friend WithEvents tabGenerale As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents tabNote As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cboData As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents UiGroupBox3 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents cboDataDocumento As Janus.Windows.CalendarCombo.CalendarCombo
    Friend WithEvents editNumero As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editNote As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents tabDettagli As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboIva As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboAnagrafica As Lanterex.Forms.AnagraficaDataPanel
    Friend WithEvents cboArticolo As Lanterex.Forms.MultiColumnDataBoundCombo
    Friend WithEvents cboLotto As Lanterex.Forms.MultiColumnDataBoundCombo
    Friend WithEvents cboColore As Lanterex.Forms.MultiColumnDataBoundCombo
    Friend WithEvents UiGroupBox4 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents cboCausale As Lanterex.Forms.MultiColumnDataBoundCombo
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboTipoCausale As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboCarico As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents UiGroupBox5 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents editTotaleMerce As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents chkScontrino As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents editSconto As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents editResto As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents editVersato As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents editTotaleScontrino As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents cboPagamento As Lanterex.Forms.DataBoundCombo
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents grdRighe As Lanterex.Forms.DataGridWithViews
    Friend WithEvents btnScontrino As Janus.Windows.EditControls.UIButton
    Friend WithEvents cboNomeArticolo As Lanterex.Forms.MultiColumnDataBoundCombo
    Friend WithEvents Label1 As Label
End Class
End Namespace
