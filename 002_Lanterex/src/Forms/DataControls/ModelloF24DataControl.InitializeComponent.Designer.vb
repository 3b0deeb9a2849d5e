Namespace Forms.DataControls
Partial Public Class ModelloF24DataControl
    Inherits DataControl

    '''<summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem21 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim GridEXLayout1 As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ModelloF24DataControl))
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.tabModelloF24 = New TabControlWithAutoFocus(Me.components)
        Me.tabErario = New Janus.Windows.UI.Tab.UITabPage()
        Me.grdERARIO = New DataGridWithViews()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.editAttoErario = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editUfficioErario = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.tabINPS = New Janus.Windows.UI.Tab.UITabPage()
        Me.grdINPS = New DataGridWithViews()
        Me.tabRegioni = New Janus.Windows.UI.Tab.UITabPage()
        Me.grdREGIONI = New DataGridWithViews()
        Me.tabICI = New Janus.Windows.UI.Tab.UITabPage()
        Me.grdICI = New DataGridWithViews()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.editDetrazionePrimaCasaICI = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.tabINAIL = New Janus.Windows.UI.Tab.UITabPage()
        Me.grdINAIL = New DataGridWithViews()
        Me.tabAltriEnti = New Janus.Windows.UI.Tab.UITabPage()
        Me.grdALTRI = New DataGridWithViews()
        Me.tabContribuente = New Janus.Windows.UI.Tab.UITabPage()
        Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox()
        Me.editIndirizzoFiscale = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.editProvinciaFiscale = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.editComuneFiscale = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
        Me.editProvincia = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.editComune = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.cboSesso = New Janus.Windows.EditControls.UIComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.cboDataNascita = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.editRagioneSociale = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.chkAnnoSolare = New Janus.Windows.EditControls.UICheckBox()
        Me.editCodiceFiscale = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.tabDelega = New Janus.Windows.UI.Tab.UITabPage()
        Me.cboTipoPagamento = New Janus.Windows.EditControls.UIComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UiGroupBox5 = New Janus.Windows.EditControls.UIGroupBox()
        Me.gpBancario = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.editAddebitoConto = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.editAddebitoCAB = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editAddebitoABI = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editDelegaCAB = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.editDelegaABI = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.editDelegaProvincia = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.editDelegaAgenzia = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.cboDelegaBanca = New MultiColumnDataBoundCombo()
        Me.gbAssegno = New Janus.Windows.EditControls.UIGroupBox()
        Me.cboTipoAssegno = New Janus.Windows.EditControls.UIComboBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.editAssegnoNumero = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.editAssegnoCAB = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editAssegnoABI = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.UiGroupBox4 = New Janus.Windows.EditControls.UIGroupBox()
        Me.btnExport = New Janus.Windows.EditControls.UIButton()
        Me.btnPrintF24 = New Janus.Windows.EditControls.UIButton()
        Me.chkVersamentoTerzi = New Janus.Windows.EditControls.UICheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboDataVersamento = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.editSaldo = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.gbErario = New Janus.Windows.EditControls.UIGroupBox()
        Me.editSaldoErario = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editCreditoErario = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editDebitoErario = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.gbINPS = New Janus.Windows.EditControls.UIGroupBox()
        Me.editSaldoINPS = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editCreditoINPS = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.editDebitoINPS = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.gbRegioni = New Janus.Windows.EditControls.UIGroupBox()
        Me.editSaldoRegioni = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editCreditoRegioni = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.editDebitoRegioni = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.gbICI = New Janus.Windows.EditControls.UIGroupBox()
        Me.editSaldoICI = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editCreditoICI = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.editDebitoICI = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.gbINAIL = New Janus.Windows.EditControls.UIGroupBox()
        Me.editSaldoINAIL = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editCreditoINAIL = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.editDebitoINAIL = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.gbAltri = New Janus.Windows.EditControls.UIGroupBox()
        Me.editSaldoAltri = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editCreditoAltri = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.editDebitoAltri = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.prntDialog = New System.Windows.Forms.PrintDialog()
        Me.dlgSaveFile = New System.Windows.Forms.SaveFileDialog()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.tabModelloF24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabModelloF24.SuspendLayout()
        Me.tabErario.SuspendLayout()
        Me.tabINPS.SuspendLayout()
        Me.tabRegioni.SuspendLayout()
        Me.tabICI.SuspendLayout()
        Me.tabINAIL.SuspendLayout()
        Me.tabAltriEnti.SuspendLayout()
        Me.tabContribuente.SuspendLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        Me.tabDelega.SuspendLayout()
        CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpBancario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpBancario.SuspendLayout()
        CType(Me.cboDelegaBanca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gbAssegno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAssegno.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox4.SuspendLayout()
        CType(Me.gbErario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbErario.SuspendLayout()
        CType(Me.gbINPS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbINPS.SuspendLayout()
        CType(Me.gbRegioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbRegioni.SuspendLayout()
        CType(Me.gbICI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbICI.SuspendLayout()
        CType(Me.gbINAIL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbINAIL.SuspendLayout()
        CType(Me.gbAltri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAltri.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbBackground.Controls.Add(Me.tabModelloF24)
        Me.gbBackground.Controls.Add(Me.UiGroupBox1)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(689, 369)
        Me.gbBackground.TabIndex = 5
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'tabModelloF24
        '
        Me.tabModelloF24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabModelloF24.Font = New System.Drawing.Font("Verdana", 7.25!)
        Me.tabModelloF24.Location = New System.Drawing.Point(0, 95)
        Me.tabModelloF24.Name = "tabModelloF24"
        Me.tabModelloF24.Size = New System.Drawing.Size(689, 274)
        Me.tabModelloF24.TabIndex = 123
        Me.tabModelloF24.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabErario, Me.tabINPS, Me.tabRegioni, Me.tabICI, Me.tabINAIL, Me.tabAltriEnti, Me.tabContribuente, Me.tabDelega})
        Me.tabModelloF24.TabStop = False
        Me.tabModelloF24.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'tabErario
        '
        Me.tabErario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabErario.Controls.Add(Me.grdERARIO)
        Me.tabErario.Controls.Add(Me.Label11)
        Me.tabErario.Controls.Add(Me.Label10)
        Me.tabErario.Controls.Add(Me.Label9)
        Me.tabErario.Controls.Add(Me.editAttoErario)
        Me.tabErario.Controls.Add(Me.editUfficioErario)
        Me.tabErario.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.tabErario.Key = "Erario"
        Me.tabErario.Location = New System.Drawing.Point(1, 20)
        Me.tabErario.Name = "tabErario"
        Me.tabErario.Size = New System.Drawing.Size(687, 253)
        Me.tabErario.TabStop = True
        Me.tabErario.Text = "&Erario"
        '
        'grdERARIO
        '
        Me.grdERARIO.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdERARIO.BackColor = System.Drawing.SystemColors.Control
        Me.grdERARIO.DataSource = Nothing
        Me.grdERARIO.Location = New System.Drawing.Point(3, 3)
        Me.grdERARIO.Name = "grdERARIO"
        Me.grdERARIO.ReadOnly = False
        Me.grdERARIO.Size = New System.Drawing.Size(681, 157)
        Me.grdERARIO.TabIndex = 158
        Me.grdERARIO.ViewsTag = Nothing
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(7, 167)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(242, 31)
        Me.Label11.TabIndex = 157
        Me.Label11.Text = "Imposte dirette, IVA, Ritenute alla fonte, altri tributi ed interessi."
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(284, 190)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 17)
        Me.Label10.TabIndex = 156
        Me.Label10.Text = "Atto:"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(284, 167)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 17)
        Me.Label9.TabIndex = 155
        Me.Label9.Text = "Ufficio:"
        '
        'editAttoErario
        '
        Me.editAttoErario.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.editAttoErario.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAttoErario.Location = New System.Drawing.Point(349, 187)
        Me.editAttoErario.MaxLength = 11
        Me.editAttoErario.Name = "editAttoErario"
        Me.editAttoErario.Size = New System.Drawing.Size(71, 21)
        Me.editAttoErario.TabIndex = 154
        Me.editAttoErario.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editAttoErario.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editUfficioErario
        '
        Me.editUfficioErario.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.editUfficioErario.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editUfficioErario.Location = New System.Drawing.Point(349, 164)
        Me.editUfficioErario.MaxLength = 3
        Me.editUfficioErario.Name = "editUfficioErario"
        Me.editUfficioErario.Size = New System.Drawing.Size(32, 21)
        Me.editUfficioErario.TabIndex = 153
        Me.editUfficioErario.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editUfficioErario.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'tabINPS
        '
        Me.tabINPS.Controls.Add(Me.grdINPS)
        Me.tabINPS.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabINPS.Key = "INPS"
        Me.tabINPS.Location = New System.Drawing.Point(1, 20)
        Me.tabINPS.Name = "tabINPS"
        Me.tabINPS.Size = New System.Drawing.Size(687, 253)
        Me.tabINPS.TabStop = True
        Me.tabINPS.Text = "&INPS"
        '
        'grdINPS
        '
        Me.grdINPS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdINPS.DataSource = Nothing
        Me.grdINPS.Location = New System.Drawing.Point(0, 0)
        Me.grdINPS.Name = "grdINPS"
        Me.grdINPS.ReadOnly = False
        Me.grdINPS.Size = New System.Drawing.Size(688, 203)
        Me.grdINPS.TabIndex = 159
        Me.grdINPS.ViewsTag = Nothing
        '
        'tabRegioni
        '
        Me.tabRegioni.Controls.Add(Me.grdREGIONI)
        Me.tabRegioni.Key = "Regioni"
        Me.tabRegioni.Location = New System.Drawing.Point(1, 20)
        Me.tabRegioni.Name = "tabRegioni"
        Me.tabRegioni.Size = New System.Drawing.Size(687, 253)
        Me.tabRegioni.TabStop = True
        Me.tabRegioni.Text = "&Regioni"
        '
        'grdREGIONI
        '
        Me.grdREGIONI.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdREGIONI.DataSource = Nothing
        Me.grdREGIONI.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.grdREGIONI.Location = New System.Drawing.Point(0, 0)
        Me.grdREGIONI.Name = "grdREGIONI"
        Me.grdREGIONI.ReadOnly = False
        Me.grdREGIONI.Size = New System.Drawing.Size(687, 199)
        Me.grdREGIONI.TabIndex = 159
        Me.grdREGIONI.ViewsTag = Nothing
        '
        'tabICI
        '
        Me.tabICI.Controls.Add(Me.grdICI)
        Me.tabICI.Controls.Add(Me.Label36)
        Me.tabICI.Controls.Add(Me.editDetrazionePrimaCasaICI)
        Me.tabICI.Key = "ICI"
        Me.tabICI.Location = New System.Drawing.Point(1, 20)
        Me.tabICI.Name = "tabICI"
        Me.tabICI.Size = New System.Drawing.Size(687, 253)
        Me.tabICI.TabStop = True
        Me.tabICI.Text = "ICI e &Enti locali"
        '
        'grdICI
        '
        Me.grdICI.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdICI.DataSource = Nothing
        Me.grdICI.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.grdICI.Location = New System.Drawing.Point(3, 0)
        Me.grdICI.Name = "grdICI"
        Me.grdICI.ReadOnly = False
        Me.grdICI.Size = New System.Drawing.Size(685, 177)
        Me.grdICI.TabIndex = 232
        Me.grdICI.ViewsTag = Nothing
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(7, 189)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(260, 17)
        Me.Label36.TabIndex = 231
        Me.Label36.Text = "Detrazione ICI abitazione principale:"
        '
        'editDetrazionePrimaCasaICI
        '
        Me.editDetrazionePrimaCasaICI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.editDetrazionePrimaCasaICI.DecimalDigits = 2
        Me.editDetrazionePrimaCasaICI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editDetrazionePrimaCasaICI.Location = New System.Drawing.Point(344, 186)
        Me.editDetrazionePrimaCasaICI.Name = "editDetrazionePrimaCasaICI"
        Me.editDetrazionePrimaCasaICI.ReadOnly = True
        Me.editDetrazionePrimaCasaICI.Size = New System.Drawing.Size(99, 21)
        Me.editDetrazionePrimaCasaICI.TabIndex = 230
        Me.editDetrazionePrimaCasaICI.Text = "0,00"
        Me.editDetrazionePrimaCasaICI.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editDetrazionePrimaCasaICI.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyEU
        Me.editDetrazionePrimaCasaICI.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'tabINAIL
        '
        Me.tabINAIL.Controls.Add(Me.grdINAIL)
        Me.tabINAIL.Key = "INAIL"
        Me.tabINAIL.Location = New System.Drawing.Point(1, 20)
        Me.tabINAIL.Name = "tabINAIL"
        Me.tabINAIL.Size = New System.Drawing.Size(687, 253)
        Me.tabINAIL.TabStop = True
        Me.tabINAIL.Text = "IN&AIL"
        '
        'grdINAIL
        '
        Me.grdINAIL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdINAIL.DataSource = Nothing
        Me.grdINAIL.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.grdINAIL.Location = New System.Drawing.Point(0, 0)
        Me.grdINAIL.Name = "grdINAIL"
        Me.grdINAIL.ReadOnly = False
        Me.grdINAIL.Size = New System.Drawing.Size(688, 202)
        Me.grdINAIL.TabIndex = 159
        Me.grdINAIL.ViewsTag = Nothing
        '
        'tabAltriEnti
        '
        Me.tabAltriEnti.Controls.Add(Me.grdALTRI)
        Me.tabAltriEnti.Key = "AltriEnti"
        Me.tabAltriEnti.Location = New System.Drawing.Point(1, 20)
        Me.tabAltriEnti.Name = "tabAltriEnti"
        Me.tabAltriEnti.Size = New System.Drawing.Size(687, 253)
        Me.tabAltriEnti.TabStop = True
        Me.tabAltriEnti.Text = "Altri enti &previdenziali ed assicurativi"
        '
        'grdALTRI
        '
        Me.grdALTRI.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdALTRI.DataSource = Nothing
        Me.grdALTRI.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.grdALTRI.Location = New System.Drawing.Point(0, 0)
        Me.grdALTRI.Name = "grdALTRI"
        Me.grdALTRI.ReadOnly = False
        Me.grdALTRI.Size = New System.Drawing.Size(691, 203)
        Me.grdALTRI.TabIndex = 159
        Me.grdALTRI.ViewsTag = Nothing
        '
        'tabContribuente
        '
        Me.tabContribuente.Controls.Add(Me.UiGroupBox3)
        Me.tabContribuente.Controls.Add(Me.UiGroupBox2)
        Me.tabContribuente.Controls.Add(Me.chkAnnoSolare)
        Me.tabContribuente.Controls.Add(Me.editCodiceFiscale)
        Me.tabContribuente.Controls.Add(Me.Label52)
        Me.tabContribuente.Key = "Contribuente"
        Me.tabContribuente.Location = New System.Drawing.Point(1, 20)
        Me.tabContribuente.Name = "tabContribuente"
        Me.tabContribuente.Size = New System.Drawing.Size(687, 253)
        Me.tabContribuente.TabStop = True
        Me.tabContribuente.Text = "&Contribuente"
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox3.Controls.Add(Me.editIndirizzoFiscale)
        Me.UiGroupBox3.Controls.Add(Me.Label60)
        Me.UiGroupBox3.Controls.Add(Me.editProvinciaFiscale)
        Me.UiGroupBox3.Controls.Add(Me.Label58)
        Me.UiGroupBox3.Controls.Add(Me.editComuneFiscale)
        Me.UiGroupBox3.Controls.Add(Me.Label59)
        Me.UiGroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox3.FrameStyle = Janus.Windows.EditControls.FrameStyle.Group
        Me.UiGroupBox3.Location = New System.Drawing.Point(0, 168)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(689, 64)
        Me.UiGroupBox3.TabIndex = 180
        Me.UiGroupBox3.Text = "Domicilio fiscale"
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'editIndirizzoFiscale
        '
        Me.editIndirizzoFiscale.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIndirizzoFiscale.Location = New System.Drawing.Point(128, 38)
        Me.editIndirizzoFiscale.MaxLength = 60
        Me.editIndirizzoFiscale.Name = "editIndirizzoFiscale"
        Me.editIndirizzoFiscale.Size = New System.Drawing.Size(448, 21)
        Me.editIndirizzoFiscale.TabIndex = 184
        Me.editIndirizzoFiscale.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editIndirizzoFiscale.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(8, 41)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(72, 17)
        Me.Label60.TabIndex = 183
        Me.Label60.Text = "Indirizzo:"
        '
        'editProvinciaFiscale
        '
        Me.editProvinciaFiscale.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editProvinciaFiscale.Location = New System.Drawing.Point(424, 15)
        Me.editProvinciaFiscale.MaxLength = 3
        Me.editProvinciaFiscale.Name = "editProvinciaFiscale"
        Me.editProvinciaFiscale.Size = New System.Drawing.Size(32, 21)
        Me.editProvinciaFiscale.TabIndex = 182
        Me.editProvinciaFiscale.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editProvinciaFiscale.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(344, 18)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(72, 17)
        Me.Label58.TabIndex = 181
        Me.Label58.Text = "Provincia:"
        '
        'editComuneFiscale
        '
        Me.editComuneFiscale.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editComuneFiscale.Location = New System.Drawing.Point(128, 15)
        Me.editComuneFiscale.MaxLength = 40
        Me.editComuneFiscale.Name = "editComuneFiscale"
        Me.editComuneFiscale.Size = New System.Drawing.Size(208, 21)
        Me.editComuneFiscale.TabIndex = 180
        Me.editComuneFiscale.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editComuneFiscale.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(8, 18)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(72, 17)
        Me.Label59.TabIndex = 179
        Me.Label59.Text = "Comune:"
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox2.Controls.Add(Me.editProvincia)
        Me.UiGroupBox2.Controls.Add(Me.Label57)
        Me.UiGroupBox2.Controls.Add(Me.editComune)
        Me.UiGroupBox2.Controls.Add(Me.Label56)
        Me.UiGroupBox2.Controls.Add(Me.cboSesso)
        Me.UiGroupBox2.Controls.Add(Me.Label55)
        Me.UiGroupBox2.Controls.Add(Me.Label54)
        Me.UiGroupBox2.Controls.Add(Me.cboDataNascita)
        Me.UiGroupBox2.Controls.Add(Me.editRagioneSociale)
        Me.UiGroupBox2.Controls.Add(Me.Label53)
        Me.UiGroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox2.FrameStyle = Janus.Windows.EditControls.FrameStyle.Group
        Me.UiGroupBox2.Location = New System.Drawing.Point(0, 40)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(689, 120)
        Me.UiGroupBox2.TabIndex = 179
        Me.UiGroupBox2.Text = "Dati anagrafici"
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'editProvincia
        '
        Me.editProvincia.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editProvincia.Location = New System.Drawing.Point(424, 84)
        Me.editProvincia.MaxLength = 3
        Me.editProvincia.Name = "editProvincia"
        Me.editProvincia.Size = New System.Drawing.Size(32, 21)
        Me.editProvincia.TabIndex = 178
        Me.editProvincia.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editProvincia.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(344, 86)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(72, 17)
        Me.Label57.TabIndex = 177
        Me.Label57.Text = "Provincia:"
        '
        'editComune
        '
        Me.editComune.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editComune.Location = New System.Drawing.Point(128, 84)
        Me.editComune.MaxLength = 40
        Me.editComune.Name = "editComune"
        Me.editComune.Size = New System.Drawing.Size(208, 21)
        Me.editComune.TabIndex = 176
        Me.editComune.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editComune.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(8, 86)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(72, 17)
        Me.Label56.TabIndex = 175
        Me.Label56.Text = "Comune:"
        '
        'cboSesso
        '
        Me.cboSesso.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboSesso.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "M"
        UiComboBoxItem3.Value = "M"
        UiComboBoxItem21.FormatStyle.Alpha = 0
        UiComboBoxItem21.IsSeparator = False
        UiComboBoxItem21.Text = "F"
        UiComboBoxItem21.Value = "F"
        Me.cboSesso.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem3, UiComboBoxItem21})
        Me.cboSesso.Location = New System.Drawing.Point(128, 61)
        Me.cboSesso.Name = "cboSesso"
        Me.cboSesso.Size = New System.Drawing.Size(35, 21)
        Me.cboSesso.TabIndex = 174
        Me.cboSesso.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(8, 64)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(56, 17)
        Me.Label55.TabIndex = 173
        Me.Label55.Text = "Sesso:"
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(8, 41)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(112, 17)
        Me.Label54.TabIndex = 172
        Me.Label54.Text = "Data di nascita:"
        '
        'cboDataNascita
        '
        Me.cboDataNascita.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
        Me.cboDataNascita.DropDownCalendar.Name = ""
        Me.cboDataNascita.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cboDataNascita.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDataNascita.Location = New System.Drawing.Point(128, 38)
        Me.cboDataNascita.Name = "cboDataNascita"
        Me.cboDataNascita.NullButtonText = "Nessuna"
        Me.cboDataNascita.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.None
        Me.cboDataNascita.ShowNullButton = True
        Me.cboDataNascita.ShowUpDown = True
        Me.cboDataNascita.Size = New System.Drawing.Size(112, 21)
        Me.cboDataNascita.TabIndex = 171
        Me.cboDataNascita.TodayButtonText = "Oggi"
        Me.cboDataNascita.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
        Me.cboDataNascita.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'editRagioneSociale
        '
        Me.editRagioneSociale.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editRagioneSociale.Location = New System.Drawing.Point(128, 15)
        Me.editRagioneSociale.MaxLength = 120
        Me.editRagioneSociale.Name = "editRagioneSociale"
        Me.editRagioneSociale.Size = New System.Drawing.Size(448, 21)
        Me.editRagioneSociale.TabIndex = 170
        Me.editRagioneSociale.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editRagioneSociale.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(8, 18)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(104, 17)
        Me.Label53.TabIndex = 169
        Me.Label53.Text = "Ragione sociale:"
        '
        'chkAnnoSolare
        '
        Me.chkAnnoSolare.BackColor = System.Drawing.Color.Transparent
        Me.chkAnnoSolare.CheckedValue = True
        Me.chkAnnoSolare.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkAnnoSolare.Location = New System.Drawing.Point(276, 5)
        Me.chkAnnoSolare.Name = "chkAnnoSolare"
        Me.chkAnnoSolare.Size = New System.Drawing.Size(361, 23)
        Me.chkAnnoSolare.TabIndex = 178
        Me.chkAnnoSolare.Text = "Barrare in caso di anno di imposta, diverso da quello solare"
        Me.chkAnnoSolare.UncheckedValue = False
        Me.chkAnnoSolare.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'editCodiceFiscale
        '
        Me.editCodiceFiscale.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCodiceFiscale.Location = New System.Drawing.Point(128, 5)
        Me.editCodiceFiscale.MaxLength = 20
        Me.editCodiceFiscale.Name = "editCodiceFiscale"
        Me.editCodiceFiscale.Size = New System.Drawing.Size(142, 21)
        Me.editCodiceFiscale.TabIndex = 168
        Me.editCodiceFiscale.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCodiceFiscale.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(8, 8)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(104, 17)
        Me.Label52.TabIndex = 167
        Me.Label52.Text = "Codice fiscale:"
        '
        'tabDelega
        '
        Me.tabDelega.Controls.Add(Me.cboTipoPagamento)
        Me.tabDelega.Controls.Add(Me.Label2)
        Me.tabDelega.Controls.Add(Me.UiGroupBox5)
        Me.tabDelega.Controls.Add(Me.gpBancario)
        Me.tabDelega.Controls.Add(Me.editDelegaCAB)
        Me.tabDelega.Controls.Add(Me.Label64)
        Me.tabDelega.Controls.Add(Me.editDelegaABI)
        Me.tabDelega.Controls.Add(Me.Label65)
        Me.tabDelega.Controls.Add(Me.editDelegaProvincia)
        Me.tabDelega.Controls.Add(Me.Label62)
        Me.tabDelega.Controls.Add(Me.editDelegaAgenzia)
        Me.tabDelega.Controls.Add(Me.Label63)
        Me.tabDelega.Controls.Add(Me.Label61)
        Me.tabDelega.Controls.Add(Me.cboDelegaBanca)
        Me.tabDelega.Controls.Add(Me.gbAssegno)
        Me.tabDelega.Key = "Delega"
        Me.tabDelega.Location = New System.Drawing.Point(1, 20)
        Me.tabDelega.Name = "tabDelega"
        Me.tabDelega.Size = New System.Drawing.Size(687, 253)
        Me.tabDelega.TabStop = True
        Me.tabDelega.Text = "&Delega"
        '
        'cboTipoPagamento
        '
        Me.cboTipoPagamento.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboTipoPagamento.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UiComboBoxItem5.FormatStyle.Alpha = 0
        UiComboBoxItem5.IsSeparator = False
        UiComboBoxItem5.Text = "Conto corrente bancario"
        UiComboBoxItem5.Value = CType(1, Short)
        UiComboBoxItem6.FormatStyle.Alpha = 0
        UiComboBoxItem6.IsSeparator = False
        UiComboBoxItem6.Text = "Assegno"
        UiComboBoxItem6.Value = CType(2, Short)
        UiComboBoxItem7.FormatStyle.Alpha = 0
        UiComboBoxItem7.IsSeparator = False
        UiComboBoxItem7.Text = "Contanti od altro"
        UiComboBoxItem7.Value = CType(3, Short)
        Me.cboTipoPagamento.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem5, UiComboBoxItem6, UiComboBoxItem7})
        Me.cboTipoPagamento.Location = New System.Drawing.Point(149, 74)
        Me.cboTipoPagamento.Name = "cboTipoPagamento"
        Me.cboTipoPagamento.Size = New System.Drawing.Size(211, 21)
        Me.cboTipoPagamento.TabIndex = 206
        Me.cboTipoPagamento.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 15)
        Me.Label2.TabIndex = 205
        Me.Label2.Text = "Tipo pagamento:"
        '
        'UiGroupBox5
        '
        Me.UiGroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox5.FrameStyle = Janus.Windows.EditControls.FrameStyle.Group
        Me.UiGroupBox5.Location = New System.Drawing.Point(0, 227)
        Me.UiGroupBox5.Name = "UiGroupBox5"
        Me.UiGroupBox5.Size = New System.Drawing.Size(688, 22)
        Me.UiGroupBox5.TabIndex = 192
        Me.UiGroupBox5.Text = "Pagamento effettuato in contanti o altro mezzo"
        Me.UiGroupBox5.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'gpBancario
        '
        Me.gpBancario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpBancario.BackColor = System.Drawing.Color.Transparent
        Me.gpBancario.Controls.Add(Me.Label67)
        Me.gpBancario.Controls.Add(Me.Label68)
        Me.gpBancario.Controls.Add(Me.editAddebitoConto)
        Me.gpBancario.Controls.Add(Me.Label69)
        Me.gpBancario.Controls.Add(Me.editAddebitoCAB)
        Me.gpBancario.Controls.Add(Me.editAddebitoABI)
        Me.gpBancario.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gpBancario.FrameStyle = Janus.Windows.EditControls.FrameStyle.Group
        Me.gpBancario.Location = New System.Drawing.Point(0, 100)
        Me.gpBancario.Name = "gpBancario"
        Me.gpBancario.Size = New System.Drawing.Size(688, 48)
        Me.gpBancario.TabIndex = 189
        Me.gpBancario.Text = "Autorizzo l'addebito su conto corrente bancario"
        Me.gpBancario.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(450, 21)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(73, 17)
        Me.Label67.TabIndex = 195
        Me.Label67.Text = "Cod. CAB:"
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(286, 21)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(64, 17)
        Me.Label68.TabIndex = 193
        Me.Label68.Text = "Cod. ABI:"
        '
        'editAddebitoConto
        '
        Me.editAddebitoConto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAddebitoConto.Location = New System.Drawing.Point(149, 18)
        Me.editAddebitoConto.MaxLength = 20
        Me.editAddebitoConto.Name = "editAddebitoConto"
        Me.editAddebitoConto.Size = New System.Drawing.Size(122, 21)
        Me.editAddebitoConto.TabIndex = 192
        Me.editAddebitoConto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editAddebitoConto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(8, 21)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(111, 17)
        Me.Label69.TabIndex = 191
        Me.Label69.Text = "Conto corrente:"
        '
        'editAddebitoCAB
        '
        Me.editAddebitoCAB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAddebitoCAB.Location = New System.Drawing.Point(528, 18)
        Me.editAddebitoCAB.MaxLength = 10
        Me.editAddebitoCAB.Name = "editAddebitoCAB"
        Me.editAddebitoCAB.Size = New System.Drawing.Size(80, 21)
        Me.editAddebitoCAB.TabIndex = 196
        Me.editAddebitoCAB.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editAddebitoCAB.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editAddebitoABI
        '
        Me.editAddebitoABI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAddebitoABI.Location = New System.Drawing.Point(360, 18)
        Me.editAddebitoABI.MaxLength = 10
        Me.editAddebitoABI.Name = "editAddebitoABI"
        Me.editAddebitoABI.Size = New System.Drawing.Size(80, 21)
        Me.editAddebitoABI.TabIndex = 194
        Me.editAddebitoABI.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editAddebitoABI.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editDelegaCAB
        '
        Me.editDelegaCAB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editDelegaCAB.Location = New System.Drawing.Point(528, 28)
        Me.editDelegaCAB.MaxLength = 10
        Me.editDelegaCAB.Name = "editDelegaCAB"
        Me.editDelegaCAB.Size = New System.Drawing.Size(80, 21)
        Me.editDelegaCAB.TabIndex = 188
        Me.editDelegaCAB.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editDelegaCAB.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(450, 31)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(77, 17)
        Me.Label64.TabIndex = 187
        Me.Label64.Text = "CAB/Sport.:"
        '
        'editDelegaABI
        '
        Me.editDelegaABI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editDelegaABI.Location = New System.Drawing.Point(360, 28)
        Me.editDelegaABI.MaxLength = 10
        Me.editDelegaABI.Name = "editDelegaABI"
        Me.editDelegaABI.Size = New System.Drawing.Size(80, 21)
        Me.editDelegaABI.TabIndex = 186
        Me.editDelegaABI.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editDelegaABI.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(286, 29)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(64, 17)
        Me.Label65.TabIndex = 185
        Me.Label65.Text = "Azienda:"
        '
        'editDelegaProvincia
        '
        Me.editDelegaProvincia.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editDelegaProvincia.Location = New System.Drawing.Point(149, 51)
        Me.editDelegaProvincia.MaxLength = 3
        Me.editDelegaProvincia.Name = "editDelegaProvincia"
        Me.editDelegaProvincia.Size = New System.Drawing.Size(32, 21)
        Me.editDelegaProvincia.TabIndex = 182
        Me.editDelegaProvincia.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editDelegaProvincia.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(8, 54)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(72, 17)
        Me.Label62.TabIndex = 181
        Me.Label62.Text = "Provincia:"
        '
        'editDelegaAgenzia
        '
        Me.editDelegaAgenzia.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editDelegaAgenzia.Location = New System.Drawing.Point(149, 28)
        Me.editDelegaAgenzia.MaxLength = 40
        Me.editDelegaAgenzia.Name = "editDelegaAgenzia"
        Me.editDelegaAgenzia.Size = New System.Drawing.Size(122, 21)
        Me.editDelegaAgenzia.TabIndex = 180
        Me.editDelegaAgenzia.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editDelegaAgenzia.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(8, 31)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(72, 17)
        Me.Label63.TabIndex = 179
        Me.Label63.Text = "Agenzia:"
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(8, 8)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(136, 15)
        Me.Label61.TabIndex = 139
        Me.Label61.Text = "Delega irrevocavile a:"
        '
        'cboDelegaBanca
        '
        GridEXLayout1.LayoutString = resources.GetString("GridEXLayout1.LayoutString")
        Me.cboDelegaBanca.DesignTimeLayout = GridEXLayout1
        Me.cboDelegaBanca.Feature = Nothing
        Me.cboDelegaBanca.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDelegaBanca.GridEX = Nothing
        Me.cboDelegaBanca.Location = New System.Drawing.Point(149, 5)
        Me.cboDelegaBanca.Name = "cboDelegaBanca"
        Me.cboDelegaBanca.NotInListAction = MultiColumnDataBoundCombo.NotInListActionValues.DenyItem
        Me.cboDelegaBanca.SelectedIndex = -1
        Me.cboDelegaBanca.SelectedItem = Nothing
        Me.cboDelegaBanca.ShouldUpdateDataBase = False
        Me.cboDelegaBanca.ShowBorders = True
        Me.cboDelegaBanca.ShowEditButton = False
        Me.cboDelegaBanca.Size = New System.Drawing.Size(459, 21)
        Me.cboDelegaBanca.TabIndex = 140
        Me.cboDelegaBanca.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboDelegaBanca.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'gbAssegno
        '
        Me.gbAssegno.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbAssegno.BackColor = System.Drawing.Color.Transparent
        Me.gbAssegno.Controls.Add(Me.cboTipoAssegno)
        Me.gbAssegno.Controls.Add(Me.Label73)
        Me.gbAssegno.Controls.Add(Me.Label70)
        Me.gbAssegno.Controls.Add(Me.Label71)
        Me.gbAssegno.Controls.Add(Me.editAssegnoNumero)
        Me.gbAssegno.Controls.Add(Me.Label72)
        Me.gbAssegno.Controls.Add(Me.editAssegnoCAB)
        Me.gbAssegno.Controls.Add(Me.editAssegnoABI)
        Me.gbAssegno.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gbAssegno.FrameStyle = Janus.Windows.EditControls.FrameStyle.Group
        Me.gbAssegno.Location = New System.Drawing.Point(2, 154)
        Me.gbAssegno.Name = "gbAssegno"
        Me.gbAssegno.Size = New System.Drawing.Size(686, 64)
        Me.gbAssegno.TabIndex = 191
        Me.gbAssegno.Text = "Pagamento effettuato con assegno"
        Me.gbAssegno.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cboTipoAssegno
        '
        Me.cboTipoAssegno.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboTipoAssegno.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Bancario/Postale"
        UiComboBoxItem1.Value = CType(1, Short)
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Circolare/Vaglia postale"
        UiComboBoxItem2.Value = CType(2, Short)
        Me.cboTipoAssegno.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2})
        Me.cboTipoAssegno.Location = New System.Drawing.Point(147, 18)
        Me.cboTipoAssegno.Name = "cboTipoAssegno"
        Me.cboTipoAssegno.Size = New System.Drawing.Size(144, 21)
        Me.cboTipoAssegno.TabIndex = 204
        Me.cboTipoAssegno.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(8, 21)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(136, 15)
        Me.Label73.TabIndex = 203
        Me.Label73.Text = "Tipo assegno:"
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(448, 44)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(73, 17)
        Me.Label70.TabIndex = 201
        Me.Label70.Text = "Cod. CAB:"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(284, 44)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(64, 17)
        Me.Label71.TabIndex = 199
        Me.Label71.Text = "Cod. ABI:"
        '
        'editAssegnoNumero
        '
        Me.editAssegnoNumero.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAssegnoNumero.Location = New System.Drawing.Point(147, 41)
        Me.editAssegnoNumero.MaxLength = 60
        Me.editAssegnoNumero.Name = "editAssegnoNumero"
        Me.editAssegnoNumero.Size = New System.Drawing.Size(122, 21)
        Me.editAssegnoNumero.TabIndex = 198
        Me.editAssegnoNumero.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editAssegnoNumero.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(8, 44)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(96, 17)
        Me.Label72.TabIndex = 197
        Me.Label72.Text = "Assegno num.:"
        '
        'editAssegnoCAB
        '
        Me.editAssegnoCAB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAssegnoCAB.Location = New System.Drawing.Point(526, 41)
        Me.editAssegnoCAB.MaxLength = 10
        Me.editAssegnoCAB.Name = "editAssegnoCAB"
        Me.editAssegnoCAB.Size = New System.Drawing.Size(80, 21)
        Me.editAssegnoCAB.TabIndex = 202
        Me.editAssegnoCAB.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editAssegnoCAB.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editAssegnoABI
        '
        Me.editAssegnoABI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAssegnoABI.Location = New System.Drawing.Point(358, 41)
        Me.editAssegnoABI.MaxLength = 10
        Me.editAssegnoABI.Name = "editAssegnoABI"
        Me.editAssegnoABI.Size = New System.Drawing.Size(80, 21)
        Me.editAssegnoABI.TabIndex = 200
        Me.editAssegnoABI.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editAssegnoABI.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox1.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.UiGroupBox1.Controls.Add(Me.UiGroupBox4)
        Me.UiGroupBox1.Controls.Add(Me.chkVersamentoTerzi)
        Me.UiGroupBox1.Controls.Add(Me.Label1)
        Me.UiGroupBox1.Controls.Add(Me.editNome)
        Me.UiGroupBox1.Controls.Add(Me.Label5)
        Me.UiGroupBox1.Controls.Add(Me.Label4)
        Me.UiGroupBox1.Controls.Add(Me.cboDataVersamento)
        Me.UiGroupBox1.Controls.Add(Me.editSaldo)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.Group
        Me.UiGroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(686, 88)
        Me.UiGroupBox1.TabIndex = 122
        Me.UiGroupBox1.Text = "Intestazione"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'UiGroupBox4
        '
        Me.UiGroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.UiGroupBox4.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.UiGroupBox4.Controls.Add(Me.btnExport)
        Me.UiGroupBox4.Controls.Add(Me.btnPrintF24)
        Me.UiGroupBox4.FrameStyle = Janus.Windows.EditControls.FrameStyle.Group
        Me.UiGroupBox4.Location = New System.Drawing.Point(445, 12)
        Me.UiGroupBox4.Name = "UiGroupBox4"
        Me.UiGroupBox4.Size = New System.Drawing.Size(239, 50)
        Me.UiGroupBox4.TabIndex = 124
        Me.UiGroupBox4.Text = "Stampa/Esporta"
        Me.UiGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'btnExport
        '
        Me.btnExport.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.btnExport.Location = New System.Drawing.Point(21, 21)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(99, 23)
        Me.btnExport.TabIndex = 123
        Me.btnExport.Text = "&Esporta F24"
        Me.btnExport.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'btnPrintF24
        '
        Me.btnPrintF24.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.btnPrintF24.Location = New System.Drawing.Point(126, 21)
        Me.btnPrintF24.Name = "btnPrintF24"
        Me.btnPrintF24.Size = New System.Drawing.Size(99, 23)
        Me.btnPrintF24.TabIndex = 122
        Me.btnPrintF24.Text = "&Stampa F24"
        Me.btnPrintF24.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkVersamentoTerzi
        '
        Me.chkVersamentoTerzi.BackColor = System.Drawing.Color.Transparent
        Me.chkVersamentoTerzi.CheckedValue = True
        Me.chkVersamentoTerzi.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkVersamentoTerzi.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.chkVersamentoTerzi.Location = New System.Drawing.Point(224, 62)
        Me.chkVersamentoTerzi.Name = "chkVersamentoTerzi"
        Me.chkVersamentoTerzi.Size = New System.Drawing.Size(426, 23)
        Me.chkVersamentoTerzi.TabIndex = 4
        Me.chkVersamentoTerzi.Text = "Versamento da parte di un erede, genitore, tutore o curatore familiare"
        Me.chkVersamentoTerzi.UncheckedValue = False
        Me.chkVersamentoTerzi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 17)
        Me.Label1.TabIndex = 121
        Me.Label1.Text = "Saldo finale:"
        '
        'editNome
        '
        Me.editNome.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNome.Location = New System.Drawing.Point(124, 39)
        Me.editNome.MaxLength = 60
        Me.editNome.Name = "editNome"
        Me.editNome.Size = New System.Drawing.Size(276, 21)
        Me.editNome.TabIndex = 2
        Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 17)
        Me.Label5.TabIndex = 120
        Me.Label5.Text = "Nome:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 17)
        Me.Label4.TabIndex = 119
        Me.Label4.Text = "Data versamento:"
        '
        'cboDataVersamento
        '
        Me.cboDataVersamento.DropDownCalendar.FirstMonth = New Date(2006, 8, 1, 0, 0, 0, 0)
        Me.cboDataVersamento.DropDownCalendar.Name = ""
        Me.cboDataVersamento.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        Me.cboDataVersamento.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDataVersamento.Location = New System.Drawing.Point(124, 16)
        Me.cboDataVersamento.Name = "cboDataVersamento"
        Me.cboDataVersamento.NullButtonText = "Nessuna"
        Me.cboDataVersamento.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.None
        Me.cboDataVersamento.ShowNullButton = True
        Me.cboDataVersamento.ShowUpDown = True
        Me.cboDataVersamento.Size = New System.Drawing.Size(112, 21)
        Me.cboDataVersamento.TabIndex = 1
        Me.cboDataVersamento.TodayButtonText = "Oggi"
        Me.cboDataVersamento.Value = New Date(2005, 7, 28, 0, 0, 0, 0)
        Me.cboDataVersamento.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
        '
        'editSaldo
        '
        Me.editSaldo.DecimalDigits = 2
        Me.editSaldo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSaldo.Location = New System.Drawing.Point(124, 62)
        Me.editSaldo.Name = "editSaldo"
        Me.editSaldo.ReadOnly = True
        Me.editSaldo.Size = New System.Drawing.Size(68, 21)
        Me.editSaldo.TabIndex = 3
        Me.editSaldo.Text = "0,00"
        Me.editSaldo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editSaldo.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyEU
        Me.editSaldo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'gbErario
        '
        Me.gbErario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbErario.BackColor = System.Drawing.SystemColors.Control
        Me.gbErario.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbErario.Controls.Add(Me.editSaldoErario)
        Me.gbErario.Controls.Add(Me.editCreditoErario)
        Me.gbErario.Controls.Add(Me.editDebitoErario)
        Me.gbErario.Controls.Add(Me.Label7)
        Me.gbErario.Controls.Add(Me.Label6)
        Me.gbErario.Controls.Add(Me.Label3)
        Me.gbErario.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gbErario.FrameStyle = Janus.Windows.EditControls.FrameStyle.Group
        Me.gbErario.Location = New System.Drawing.Point(1, 324)
        Me.gbErario.Name = "gbErario"
        Me.gbErario.Size = New System.Drawing.Size(688, 45)
        Me.gbErario.TabIndex = 193
        Me.gbErario.Text = "Totali"
        Me.gbErario.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'editSaldoErario
        '
        Me.editSaldoErario.DecimalDigits = 2
        Me.editSaldoErario.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSaldoErario.Location = New System.Drawing.Point(570, 14)
        Me.editSaldoErario.Name = "editSaldoErario"
        Me.editSaldoErario.ReadOnly = True
        Me.editSaldoErario.Size = New System.Drawing.Size(90, 21)
        Me.editSaldoErario.TabIndex = 138
        Me.editSaldoErario.Text = "0,00"
        Me.editSaldoErario.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editSaldoErario.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyEU
        Me.editSaldoErario.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editCreditoErario
        '
        Me.editCreditoErario.DecimalDigits = 2
        Me.editCreditoErario.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCreditoErario.Location = New System.Drawing.Point(347, 14)
        Me.editCreditoErario.Name = "editCreditoErario"
        Me.editCreditoErario.ReadOnly = True
        Me.editCreditoErario.Size = New System.Drawing.Size(90, 21)
        Me.editCreditoErario.TabIndex = 137
        Me.editCreditoErario.Text = "0,00"
        Me.editCreditoErario.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editCreditoErario.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyEU
        Me.editCreditoErario.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editDebitoErario
        '
        Me.editDebitoErario.DecimalDigits = 2
        Me.editDebitoErario.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editDebitoErario.Location = New System.Drawing.Point(99, 14)
        Me.editDebitoErario.Name = "editDebitoErario"
        Me.editDebitoErario.ReadOnly = True
        Me.editDebitoErario.Size = New System.Drawing.Size(90, 21)
        Me.editDebitoErario.TabIndex = 136
        Me.editDebitoErario.Text = "0,00"
        Me.editDebitoErario.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editDebitoErario.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyEU
        Me.editDebitoErario.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 17)
        Me.Label7.TabIndex = 127
        Me.Label7.Text = "Totale debito:"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(498, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 17)
        Me.Label6.TabIndex = 125
        Me.Label6.Text = "Saldo:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(239, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 17)
        Me.Label3.TabIndex = 123
        Me.Label3.Text = "Totale credito:"
        '
        'gbINPS
        '
        Me.gbINPS.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbINPS.BackColor = System.Drawing.SystemColors.Control
        Me.gbINPS.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbINPS.Controls.Add(Me.editSaldoINPS)
        Me.gbINPS.Controls.Add(Me.editCreditoINPS)
        Me.gbINPS.Controls.Add(Me.Label8)
        Me.gbINPS.Controls.Add(Me.editDebitoINPS)
        Me.gbINPS.Controls.Add(Me.Label12)
        Me.gbINPS.Controls.Add(Me.Label13)
        Me.gbINPS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gbINPS.FrameStyle = Janus.Windows.EditControls.FrameStyle.Group
        Me.gbINPS.Location = New System.Drawing.Point(1, 317)
        Me.gbINPS.Name = "gbINPS"
        Me.gbINPS.Size = New System.Drawing.Size(688, 52)
        Me.gbINPS.TabIndex = 194
        Me.gbINPS.Text = "Totali"
        Me.gbINPS.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'editSaldoINPS
        '
        Me.editSaldoINPS.DecimalDigits = 2
        Me.editSaldoINPS.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSaldoINPS.Location = New System.Drawing.Point(570, 14)
        Me.editSaldoINPS.Name = "editSaldoINPS"
        Me.editSaldoINPS.ReadOnly = True
        Me.editSaldoINPS.Size = New System.Drawing.Size(99, 21)
        Me.editSaldoINPS.TabIndex = 129
        Me.editSaldoINPS.Text = "0,00"
        Me.editSaldoINPS.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editSaldoINPS.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyEU
        Me.editSaldoINPS.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editCreditoINPS
        '
        Me.editCreditoINPS.DecimalDigits = 2
        Me.editCreditoINPS.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCreditoINPS.Location = New System.Drawing.Point(344, 14)
        Me.editCreditoINPS.Name = "editCreditoINPS"
        Me.editCreditoINPS.ReadOnly = True
        Me.editCreditoINPS.Size = New System.Drawing.Size(99, 21)
        Me.editCreditoINPS.TabIndex = 128
        Me.editCreditoINPS.Text = "0,00"
        Me.editCreditoINPS.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editCreditoINPS.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyEU
        Me.editCreditoINPS.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 17)
        Me.Label8.TabIndex = 127
        Me.Label8.Text = "Totale debito:"
        '
        'editDebitoINPS
        '
        Me.editDebitoINPS.DecimalDigits = 2
        Me.editDebitoINPS.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editDebitoINPS.Location = New System.Drawing.Point(99, 14)
        Me.editDebitoINPS.Name = "editDebitoINPS"
        Me.editDebitoINPS.ReadOnly = True
        Me.editDebitoINPS.Size = New System.Drawing.Size(99, 21)
        Me.editDebitoINPS.TabIndex = 126
        Me.editDebitoINPS.Text = "0,00"
        Me.editDebitoINPS.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editDebitoINPS.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyEU
        Me.editDebitoINPS.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(498, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(66, 17)
        Me.Label12.TabIndex = 125
        Me.Label12.Text = "Saldo:"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(239, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(99, 17)
        Me.Label13.TabIndex = 123
        Me.Label13.Text = "Totale credito:"
        '
        'gbRegioni
        '
        Me.gbRegioni.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbRegioni.BackColor = System.Drawing.SystemColors.Control
        Me.gbRegioni.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbRegioni.Controls.Add(Me.editSaldoRegioni)
        Me.gbRegioni.Controls.Add(Me.editCreditoRegioni)
        Me.gbRegioni.Controls.Add(Me.Label14)
        Me.gbRegioni.Controls.Add(Me.editDebitoRegioni)
        Me.gbRegioni.Controls.Add(Me.Label15)
        Me.gbRegioni.Controls.Add(Me.Label16)
        Me.gbRegioni.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gbRegioni.FrameStyle = Janus.Windows.EditControls.FrameStyle.Group
        Me.gbRegioni.Location = New System.Drawing.Point(1, 310)
        Me.gbRegioni.Name = "gbRegioni"
        Me.gbRegioni.Size = New System.Drawing.Size(688, 59)
        Me.gbRegioni.TabIndex = 194
        Me.gbRegioni.Text = "Totali"
        Me.gbRegioni.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'editSaldoRegioni
        '
        Me.editSaldoRegioni.DecimalDigits = 2
        Me.editSaldoRegioni.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSaldoRegioni.Location = New System.Drawing.Point(570, 14)
        Me.editSaldoRegioni.Name = "editSaldoRegioni"
        Me.editSaldoRegioni.ReadOnly = True
        Me.editSaldoRegioni.Size = New System.Drawing.Size(99, 21)
        Me.editSaldoRegioni.TabIndex = 129
        Me.editSaldoRegioni.Text = "0,00"
        Me.editSaldoRegioni.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editSaldoRegioni.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyEU
        Me.editSaldoRegioni.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editCreditoRegioni
        '
        Me.editCreditoRegioni.DecimalDigits = 2
        Me.editCreditoRegioni.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCreditoRegioni.Location = New System.Drawing.Point(344, 14)
        Me.editCreditoRegioni.Name = "editCreditoRegioni"
        Me.editCreditoRegioni.ReadOnly = True
        Me.editCreditoRegioni.Size = New System.Drawing.Size(99, 21)
        Me.editCreditoRegioni.TabIndex = 128
        Me.editCreditoRegioni.Text = "0,00"
        Me.editCreditoRegioni.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editCreditoRegioni.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyEU
        Me.editCreditoRegioni.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(5, 18)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 17)
        Me.Label14.TabIndex = 127
        Me.Label14.Text = "Totale debito:"
        '
        'editDebitoRegioni
        '
        Me.editDebitoRegioni.DecimalDigits = 2
        Me.editDebitoRegioni.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editDebitoRegioni.Location = New System.Drawing.Point(99, 14)
        Me.editDebitoRegioni.Name = "editDebitoRegioni"
        Me.editDebitoRegioni.ReadOnly = True
        Me.editDebitoRegioni.Size = New System.Drawing.Size(99, 21)
        Me.editDebitoRegioni.TabIndex = 126
        Me.editDebitoRegioni.Text = "0,00"
        Me.editDebitoRegioni.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editDebitoRegioni.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyEU
        Me.editDebitoRegioni.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(498, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 17)
        Me.Label15.TabIndex = 125
        Me.Label15.Text = "Saldo:"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(239, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(99, 17)
        Me.Label16.TabIndex = 123
        Me.Label16.Text = "Totale credito:"
        '
        'gbICI
        '
        Me.gbICI.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbICI.BackColor = System.Drawing.SystemColors.Control
        Me.gbICI.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbICI.Controls.Add(Me.editSaldoICI)
        Me.gbICI.Controls.Add(Me.editCreditoICI)
        Me.gbICI.Controls.Add(Me.Label17)
        Me.gbICI.Controls.Add(Me.editDebitoICI)
        Me.gbICI.Controls.Add(Me.Label18)
        Me.gbICI.Controls.Add(Me.Label19)
        Me.gbICI.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gbICI.FrameStyle = Janus.Windows.EditControls.FrameStyle.Group
        Me.gbICI.Location = New System.Drawing.Point(1, 324)
        Me.gbICI.Name = "gbICI"
        Me.gbICI.Size = New System.Drawing.Size(688, 45)
        Me.gbICI.TabIndex = 233
        Me.gbICI.Text = "Totali"
        Me.gbICI.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'editSaldoICI
        '
        Me.editSaldoICI.DecimalDigits = 2
        Me.editSaldoICI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSaldoICI.Location = New System.Drawing.Point(570, 14)
        Me.editSaldoICI.Name = "editSaldoICI"
        Me.editSaldoICI.ReadOnly = True
        Me.editSaldoICI.Size = New System.Drawing.Size(99, 21)
        Me.editSaldoICI.TabIndex = 129
        Me.editSaldoICI.Text = "0,00"
        Me.editSaldoICI.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editSaldoICI.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyEU
        Me.editSaldoICI.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editCreditoICI
        '
        Me.editCreditoICI.DecimalDigits = 2
        Me.editCreditoICI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCreditoICI.Location = New System.Drawing.Point(344, 14)
        Me.editCreditoICI.Name = "editCreditoICI"
        Me.editCreditoICI.ReadOnly = True
        Me.editCreditoICI.Size = New System.Drawing.Size(99, 21)
        Me.editCreditoICI.TabIndex = 128
        Me.editCreditoICI.Text = "0,00"
        Me.editCreditoICI.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editCreditoICI.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyEU
        Me.editCreditoICI.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(5, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 17)
        Me.Label17.TabIndex = 127
        Me.Label17.Text = "Totale debito:"
        '
        'editDebitoICI
        '
        Me.editDebitoICI.DecimalDigits = 2
        Me.editDebitoICI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editDebitoICI.Location = New System.Drawing.Point(99, 14)
        Me.editDebitoICI.Name = "editDebitoICI"
        Me.editDebitoICI.ReadOnly = True
        Me.editDebitoICI.Size = New System.Drawing.Size(99, 21)
        Me.editDebitoICI.TabIndex = 126
        Me.editDebitoICI.Text = "0,00"
        Me.editDebitoICI.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editDebitoICI.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyEU
        Me.editDebitoICI.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(498, 18)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(66, 17)
        Me.Label18.TabIndex = 125
        Me.Label18.Text = "Saldo:"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(239, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(99, 17)
        Me.Label19.TabIndex = 123
        Me.Label19.Text = "Totale credito:"
        '
        'gbINAIL
        '
        Me.gbINAIL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbINAIL.BackColor = System.Drawing.SystemColors.Control
        Me.gbINAIL.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbINAIL.Controls.Add(Me.editSaldoINAIL)
        Me.gbINAIL.Controls.Add(Me.editCreditoINAIL)
        Me.gbINAIL.Controls.Add(Me.Label20)
        Me.gbINAIL.Controls.Add(Me.editDebitoINAIL)
        Me.gbINAIL.Controls.Add(Me.Label21)
        Me.gbINAIL.Controls.Add(Me.Label22)
        Me.gbINAIL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gbINAIL.FrameStyle = Janus.Windows.EditControls.FrameStyle.Group
        Me.gbINAIL.Location = New System.Drawing.Point(1, 317)
        Me.gbINAIL.Name = "gbINAIL"
        Me.gbINAIL.Size = New System.Drawing.Size(688, 52)
        Me.gbINAIL.TabIndex = 194
        Me.gbINAIL.Text = "Totali"
        Me.gbINAIL.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'editSaldoINAIL
        '
        Me.editSaldoINAIL.DecimalDigits = 2
        Me.editSaldoINAIL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSaldoINAIL.Location = New System.Drawing.Point(570, 14)
        Me.editSaldoINAIL.Name = "editSaldoINAIL"
        Me.editSaldoINAIL.ReadOnly = True
        Me.editSaldoINAIL.Size = New System.Drawing.Size(99, 21)
        Me.editSaldoINAIL.TabIndex = 129
        Me.editSaldoINAIL.Text = "0,00"
        Me.editSaldoINAIL.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editSaldoINAIL.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyEU
        Me.editSaldoINAIL.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editCreditoINAIL
        '
        Me.editCreditoINAIL.DecimalDigits = 2
        Me.editCreditoINAIL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCreditoINAIL.Location = New System.Drawing.Point(344, 14)
        Me.editCreditoINAIL.Name = "editCreditoINAIL"
        Me.editCreditoINAIL.ReadOnly = True
        Me.editCreditoINAIL.Size = New System.Drawing.Size(99, 21)
        Me.editCreditoINAIL.TabIndex = 128
        Me.editCreditoINAIL.Text = "0,00"
        Me.editCreditoINAIL.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editCreditoINAIL.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyEU
        Me.editCreditoINAIL.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(5, 18)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(88, 17)
        Me.Label20.TabIndex = 127
        Me.Label20.Text = "Totale debito:"
        '
        'editDebitoINAIL
        '
        Me.editDebitoINAIL.DecimalDigits = 2
        Me.editDebitoINAIL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editDebitoINAIL.Location = New System.Drawing.Point(99, 14)
        Me.editDebitoINAIL.Name = "editDebitoINAIL"
        Me.editDebitoINAIL.ReadOnly = True
        Me.editDebitoINAIL.Size = New System.Drawing.Size(99, 21)
        Me.editDebitoINAIL.TabIndex = 126
        Me.editDebitoINAIL.Text = "0,00"
        Me.editDebitoINAIL.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editDebitoINAIL.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyEU
        Me.editDebitoINAIL.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(498, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(66, 17)
        Me.Label21.TabIndex = 125
        Me.Label21.Text = "Saldo:"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(239, 18)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(99, 17)
        Me.Label22.TabIndex = 123
        Me.Label22.Text = "Totale credito:"
        '
        'gbAltri
        '
        Me.gbAltri.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbAltri.BackColor = System.Drawing.SystemColors.Control
        Me.gbAltri.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbAltri.Controls.Add(Me.editSaldoAltri)
        Me.gbAltri.Controls.Add(Me.editCreditoAltri)
        Me.gbAltri.Controls.Add(Me.Label23)
        Me.gbAltri.Controls.Add(Me.editDebitoAltri)
        Me.gbAltri.Controls.Add(Me.Label24)
        Me.gbAltri.Controls.Add(Me.Label25)
        Me.gbAltri.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gbAltri.FrameStyle = Janus.Windows.EditControls.FrameStyle.Group
        Me.gbAltri.Location = New System.Drawing.Point(1, 317)
        Me.gbAltri.Name = "gbAltri"
        Me.gbAltri.Size = New System.Drawing.Size(688, 52)
        Me.gbAltri.TabIndex = 194
        Me.gbAltri.Text = "Totali"
        Me.gbAltri.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'editSaldoAltri
        '
        Me.editSaldoAltri.DecimalDigits = 2
        Me.editSaldoAltri.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSaldoAltri.Location = New System.Drawing.Point(570, 14)
        Me.editSaldoAltri.Name = "editSaldoAltri"
        Me.editSaldoAltri.ReadOnly = True
        Me.editSaldoAltri.Size = New System.Drawing.Size(99, 21)
        Me.editSaldoAltri.TabIndex = 129
        Me.editSaldoAltri.Text = "0,00"
        Me.editSaldoAltri.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editSaldoAltri.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyEU
        Me.editSaldoAltri.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editCreditoAltri
        '
        Me.editCreditoAltri.DecimalDigits = 2
        Me.editCreditoAltri.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCreditoAltri.Location = New System.Drawing.Point(344, 14)
        Me.editCreditoAltri.Name = "editCreditoAltri"
        Me.editCreditoAltri.ReadOnly = True
        Me.editCreditoAltri.Size = New System.Drawing.Size(99, 21)
        Me.editCreditoAltri.TabIndex = 128
        Me.editCreditoAltri.Text = "0,00"
        Me.editCreditoAltri.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editCreditoAltri.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyEU
        Me.editCreditoAltri.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(5, 18)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(88, 17)
        Me.Label23.TabIndex = 127
        Me.Label23.Text = "Totale debito:"
        '
        'editDebitoAltri
        '
        Me.editDebitoAltri.DecimalDigits = 2
        Me.editDebitoAltri.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editDebitoAltri.Location = New System.Drawing.Point(99, 14)
        Me.editDebitoAltri.Name = "editDebitoAltri"
        Me.editDebitoAltri.ReadOnly = True
        Me.editDebitoAltri.Size = New System.Drawing.Size(99, 21)
        Me.editDebitoAltri.TabIndex = 126
        Me.editDebitoAltri.Text = "0,00"
        Me.editDebitoAltri.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editDebitoAltri.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyEU
        Me.editDebitoAltri.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(498, 18)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(66, 17)
        Me.Label24.TabIndex = 125
        Me.Label24.Text = "Saldo:"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(239, 18)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(99, 17)
        Me.Label25.TabIndex = 123
        Me.Label25.Text = "Totale credito:"
        '
        'prntDialog
        '
        Me.prntDialog.AllowPrintToFile = False
        Me.prntDialog.UseEXDialog = True
        '
        'dlgSaveFile
        '
        Me.dlgSaveFile.CheckFileExists = False
        Me.dlgSaveFile.DefaultExt = "AF24"
        Me.dlgSaveFile.Filter = "File AF24|*.AF24"
        Me.dlgSaveFile.InitialDirectory = "c:\"
        '
        'ModelloF24DataControl
        '
        Me.Controls.Add(Me.gbBackground)
        Me.Controls.Add(Me.gbINAIL)
        Me.Controls.Add(Me.gbICI)
        Me.Controls.Add(Me.gbRegioni)
        Me.Controls.Add(Me.gbINPS)
        Me.Controls.Add(Me.gbErario)
        Me.Controls.Add(Me.gbAltri)
        Me.Name = "ModelloF24DataControl"
        Me.Size = New System.Drawing.Size(689, 369)
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        CType(Me.tabModelloF24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabModelloF24.ResumeLayout(False)
        Me.tabErario.ResumeLayout(False)
        Me.tabErario.PerformLayout()
        Me.tabINPS.ResumeLayout(False)
        Me.tabRegioni.ResumeLayout(False)
        Me.tabICI.ResumeLayout(False)
        Me.tabICI.PerformLayout()
        Me.tabINAIL.ResumeLayout(False)
        Me.tabAltriEnti.ResumeLayout(False)
        Me.tabContribuente.ResumeLayout(False)
        Me.tabContribuente.PerformLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
        Me.tabDelega.ResumeLayout(False)
        Me.tabDelega.PerformLayout()
        CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpBancario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpBancario.ResumeLayout(False)
        Me.gpBancario.PerformLayout()
        CType(Me.cboDelegaBanca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gbAssegno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAssegno.ResumeLayout(False)
        Me.gbAssegno.PerformLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox4.ResumeLayout(False)
        CType(Me.gbErario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbErario.ResumeLayout(False)
        Me.gbErario.PerformLayout()
        CType(Me.gbINPS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbINPS.ResumeLayout(False)
        Me.gbINPS.PerformLayout()
        CType(Me.gbRegioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbRegioni.ResumeLayout(False)
        Me.gbRegioni.PerformLayout()
        CType(Me.gbICI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbICI.ResumeLayout(False)
        Me.gbICI.PerformLayout()
        CType(Me.gbINAIL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbINAIL.ResumeLayout(False)
        Me.gbINAIL.PerformLayout()
        CType(Me.gbAltri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAltri.ResumeLayout(False)
        Me.gbAltri.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
