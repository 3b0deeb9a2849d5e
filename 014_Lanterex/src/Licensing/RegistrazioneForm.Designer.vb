Namespace Licensing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegistrazioneForm
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RegistrazioneForm))
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.CodeEntryControl = New Desaware.MachineLicense40.CodeEntryControl()
        Me.btnChiudi = New Janus.Windows.EditControls.UIButton()
        Me.tabLicenze = New Janus.Windows.UI.Tab.UITab()
        Me.tabModuli = New Janus.Windows.UI.Tab.UITabPage()
        Me.UiGroupBox4 = New Janus.Windows.EditControls.UIGroupBox()
        Me.btnContratto = New Janus.Windows.EditControls.UIButton()
        Me.UiButton1 = New Janus.Windows.EditControls.UIButton()
        Me.mnuLicenze = New Janus.Windows.UI.CommandBars.UIContextMenu()
        Me.cmdManager = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.Internet = New Janus.Windows.UI.CommandBars.UICommand("Internet")
        Me.Email = New Janus.Windows.UI.CommandBars.UICommand("Email")
        Me.Posta = New Janus.Windows.UI.CommandBars.UICommand("Posta")
        Me.Import = New Janus.Windows.UI.CommandBars.UICommand("Import")
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.Internet1 = New Janus.Windows.UI.CommandBars.UICommand("Internet")
        Me.Posta1 = New Janus.Windows.UI.CommandBars.UICommand("Posta")
        Me.Separator2 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.Import1 = New Janus.Windows.UI.CommandBars.UICommand("Import")
        Me.btnDettagli = New Janus.Windows.EditControls.UIButton()
        Me.gridModuli = New Janus.Windows.GridEX.GridEX()
        Me.editGiorni = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editScadenza = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editAttiva = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editStato = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.tabAttivazione = New Janus.Windows.UI.Tab.UITabPage()
        Me.btnDemo = New Janus.Windows.EditControls.UIButton()
        Me.lblCodiceAttivazione = New System.Windows.Forms.Label()
        Me.gbRivenditore = New Janus.Windows.EditControls.UIGroupBox()
        Me.lblPivaRivenditoreObbligatoria = New System.Windows.Forms.Label()
        Me.lblRivenditoreObbligatorio = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.editPartitaIVARivenditore = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.editRivenditore = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.editPartitaIVA = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.editEmail = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.editFax = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.editTelefono = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.editPaese = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.editCAP = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.editProvincia = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.editCittà = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.editIndirizzo = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.editAzienda = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.editNome = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.btnInstalla = New Janus.Windows.EditControls.UIButton()
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.tabLicenze, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabLicenze.SuspendLayout()
        Me.tabModuli.SuspendLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox4.SuspendLayout()
        CType(Me.mnuLicenze, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridModuli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAttivazione.SuspendLayout()
        CType(Me.gbRivenditore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbRivenditore.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ToolWindow
        Me.gbBackground.Controls.Add(Me.CodeEntryControl)
        Me.gbBackground.Controls.Add(Me.btnChiudi)
        Me.gbBackground.Controls.Add(Me.tabLicenze)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(513, 471)
        Me.gbBackground.TabIndex = 0
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'CodeEntryControl
        '
        Me.CodeEntryControl.BackColor = System.Drawing.Color.Transparent
        Me.CodeEntryControl.License = Nothing
        Me.CodeEntryControl.Location = New System.Drawing.Point(1, 443)
        Me.CodeEntryControl.Name = "CodeEntryControl"
        Me.CodeEntryControl.Size = New System.Drawing.Size(353, 21)
        Me.CodeEntryControl.TabIndex = 0
        '
        'btnChiudi
        '
        Me.btnChiudi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChiudi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnChiudi.Location = New System.Drawing.Point(404, 441)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.Size = New System.Drawing.Size(97, 23)
        Me.btnChiudi.TabIndex = 5
        Me.btnChiudi.Text = "&Chiudi"
        Me.btnChiudi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'tabLicenze
        '
        Me.tabLicenze.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabLicenze.Location = New System.Drawing.Point(0, 0)
        Me.tabLicenze.Name = "tabLicenze"
        Me.tabLicenze.Size = New System.Drawing.Size(513, 436)
        Me.tabLicenze.TabIndex = 0
        Me.tabLicenze.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabModuli, Me.tabAttivazione})
        Me.tabLicenze.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'tabModuli
        '
        Me.tabModuli.Controls.Add(Me.UiGroupBox4)
        Me.tabModuli.Controls.Add(Me.editGiorni)
        Me.tabModuli.Controls.Add(Me.editScadenza)
        Me.tabModuli.Controls.Add(Me.editAttiva)
        Me.tabModuli.Controls.Add(Me.editStato)
        Me.tabModuli.Controls.Add(Me.Label28)
        Me.tabModuli.Controls.Add(Me.Label26)
        Me.tabModuli.Controls.Add(Me.Label25)
        Me.tabModuli.Controls.Add(Me.Label24)
        Me.tabModuli.Location = New System.Drawing.Point(1, 21)
        Me.tabModuli.Name = "tabModuli"
        Me.tabModuli.Size = New System.Drawing.Size(511, 414)
        Me.tabModuli.TabStop = True
        Me.tabModuli.Text = "&Stato della Licenza"
        '
        'UiGroupBox4
        '
        Me.UiGroupBox4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox4.Controls.Add(Me.btnContratto)
        Me.UiGroupBox4.Controls.Add(Me.UiButton1)
        Me.UiGroupBox4.Controls.Add(Me.btnDettagli)
        Me.UiGroupBox4.Controls.Add(Me.gridModuli)
        Me.UiGroupBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox4.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.UiGroupBox4.Location = New System.Drawing.Point(0, 152)
        Me.UiGroupBox4.Name = "UiGroupBox4"
        Me.UiGroupBox4.Size = New System.Drawing.Size(506, 259)
        Me.UiGroupBox4.TabIndex = 4
        Me.UiGroupBox4.Text = "Situazione moduli"
        Me.UiGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'btnContratto
        '
        Me.btnContratto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnContratto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnContratto.Location = New System.Drawing.Point(300, 230)
        Me.btnContratto.Name = "btnContratto"
        Me.btnContratto.Size = New System.Drawing.Size(128, 23)
        Me.btnContratto.TabIndex = 2
        Me.btnContratto.Text = "&Contratto di licenza"
        Me.btnContratto.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UiButton1
        '
        Me.UiButton1.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.DropDownButton
        Me.UiButton1.DropDownContextMenu = Me.mnuLicenze
        Me.UiButton1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiButton1.Location = New System.Drawing.Point(8, 230)
        Me.UiButton1.Name = "UiButton1"
        Me.UiButton1.Size = New System.Drawing.Size(192, 23)
        Me.UiButton1.TabIndex = 1
        Me.UiButton1.Text = "Attiva licenze &temporanee"
        Me.UiButton1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'mnuLicenze
        '
        Me.mnuLicenze.CommandManager = Me.cmdManager
        Me.mnuLicenze.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.Internet1, Me.Posta1, Me.Separator2, Me.Import1})
        Me.mnuLicenze.Key = "Licenze"
        Me.mnuLicenze.UseThemes = Janus.Windows.UI.InheritableBoolean.True
        Me.mnuLicenze.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cmdManager
        '
        Me.cmdManager.BottomRebar = Me.BottomRebar1
        Me.cmdManager.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.Internet, Me.Email, Me.Posta, Me.Import})
        Me.cmdManager.ContainerControl = Me
        Me.cmdManager.ContextMenus.AddRange(New Janus.Windows.UI.CommandBars.UIContextMenu() {Me.mnuLicenze})
        Me.cmdManager.Id = New System.Guid("1dd3f306-c47d-435f-a090-2562dd76aba8")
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
        'Internet
        '
        Me.Internet.FloatingBar = Nothing
        Me.Internet.Key = "Internet"
        Me.Internet.Name = "Internet"
        Me.Internet.Text = "via Internet (immediata)"
        Me.Internet.ToolTipText = "Le eventuali licenze temporanee veranno immediatamente attivate e rese definitive" & _
            " - Richiede connessione attiva"
        '
        'Email
        '
        Me.Email.FloatingBar = Nothing
        Me.Email.Key = "Email"
        Me.Email.Name = "Email"
        Me.Email.Text = "Via Email (differita)"
        '
        'Posta
        '
        Me.Posta.FloatingBar = Nothing
        Me.Posta.Key = "Posta"
        Me.Posta.Name = "Posta"
        Me.Posta.Text = "Via posta o allegato email (differita)"
        Me.Posta.ToolTipText = "Se non si dispone di connessione Internet usare questa opzione"
        '
        'Import
        '
        Me.Import.FloatingBar = Nothing
        Me.Import.Key = "Import"
        Me.Import.Name = "Import"
        Me.Import.Text = "Importa licenza autenticata"
        Me.Import.ToolTipText = "Se si dispone di licenze autenticate da Ixsalia Software usare questo comando pe" & _
            "r attivarle"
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
        Me.TopRebar1.Size = New System.Drawing.Size(513, 0)
        '
        'Internet1
        '
        Me.Internet1.FloatingBar = Nothing
        Me.Internet1.Key = "Internet"
        Me.Internet1.Name = "Internet1"
        '
        'Posta1
        '
        Me.Posta1.FloatingBar = Nothing
        Me.Posta1.Key = "Posta"
        Me.Posta1.Name = "Posta1"
        '
        'Separator2
        '
        Me.Separator2.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator2.FloatingBar = Nothing
        Me.Separator2.Key = "Separator"
        Me.Separator2.Name = "Separator2"
        '
        'Import1
        '
        Me.Import1.FloatingBar = Nothing
        Me.Import1.Key = "Import"
        Me.Import1.Name = "Import1"
        '
        'btnDettagli
        '
        Me.btnDettagli.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDettagli.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDettagli.Location = New System.Drawing.Point(434, 230)
        Me.btnDettagli.Name = "btnDettagli"
        Me.btnDettagli.Size = New System.Drawing.Size(66, 23)
        Me.btnDettagli.TabIndex = 3
        Me.btnDettagli.Text = "&Dettagli"
        Me.btnDettagli.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'gridModuli
        '
        Me.gridModuli.AllowCardSizing = False
        Me.gridModuli.AllowColumnDrag = False
        Me.gridModuli.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
        Me.gridModuli.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridModuli.EditorsControlStyle.ButtonAppearance = Janus.Windows.GridEX.ButtonAppearance.Regular
        Me.gridModuli.EmptyRows = True
        Me.gridModuli.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridModuli.GroupByBoxVisible = False
        Me.gridModuli.Location = New System.Drawing.Point(8, 18)
        Me.gridModuli.Name = "gridModuli"
        Me.gridModuli.Size = New System.Drawing.Size(492, 209)
        Me.gridModuli.TabIndex = 0
        Me.gridModuli.TabKeyBehavior = Janus.Windows.GridEX.TabKeyBehavior.ControlNextControl
        Me.gridModuli.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editGiorni
        '
        Me.editGiorni.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editGiorni.Location = New System.Drawing.Point(84, 61)
        Me.editGiorni.Name = "editGiorni"
        Me.editGiorni.ReadOnly = True
        Me.editGiorni.Size = New System.Drawing.Size(152, 21)
        Me.editGiorni.TabIndex = 2
        Me.editGiorni.TabStop = False
        Me.editGiorni.Text = "365"
        Me.editGiorni.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editGiorni.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editScadenza
        '
        Me.editScadenza.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editScadenza.Location = New System.Drawing.Point(84, 38)
        Me.editScadenza.Name = "editScadenza"
        Me.editScadenza.ReadOnly = True
        Me.editScadenza.Size = New System.Drawing.Size(87, 21)
        Me.editScadenza.TabIndex = 1
        Me.editScadenza.TabStop = False
        Me.editScadenza.Text = "01/01/2007"
        Me.editScadenza.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.editScadenza.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editAttiva
        '
        Me.editAttiva.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAttiva.Location = New System.Drawing.Point(84, 15)
        Me.editAttiva.Name = "editAttiva"
        Me.editAttiva.ReadOnly = True
        Me.editAttiva.Size = New System.Drawing.Size(21, 21)
        Me.editAttiva.TabIndex = 0
        Me.editAttiva.TabStop = False
        Me.editAttiva.Text = "Si"
        Me.editAttiva.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.editAttiva.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editStato
        '
        Me.editStato.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editStato.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editStato.Location = New System.Drawing.Point(84, 84)
        Me.editStato.Multiline = True
        Me.editStato.Name = "editStato"
        Me.editStato.ReadOnly = True
        Me.editStato.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.editStato.Size = New System.Drawing.Size(416, 62)
        Me.editStato.TabIndex = 3
        Me.editStato.TabStop = False
        Me.editStato.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editStato.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(8, 87)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(42, 13)
        Me.Label28.TabIndex = 23
        Me.Label28.Text = "Stato:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(8, 64)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(46, 13)
        Me.Label26.TabIndex = 22
        Me.Label26.Text = "Giorni:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(8, 41)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(67, 13)
        Me.Label25.TabIndex = 21
        Me.Label25.Text = "Scadenza:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(8, 18)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 13)
        Me.Label24.TabIndex = 20
        Me.Label24.Text = "Attiva:"
        '
        'tabAttivazione
        '
        Me.tabAttivazione.Controls.Add(Me.btnDemo)
        Me.tabAttivazione.Controls.Add(Me.lblCodiceAttivazione)
        Me.tabAttivazione.Controls.Add(Me.gbRivenditore)
        Me.tabAttivazione.Controls.Add(Me.UiGroupBox1)
        Me.tabAttivazione.Controls.Add(Me.btnInstalla)
        Me.tabAttivazione.Location = New System.Drawing.Point(1, 21)
        Me.tabAttivazione.Name = "tabAttivazione"
        Me.tabAttivazione.Size = New System.Drawing.Size(511, 414)
        Me.tabAttivazione.TabStop = True
        Me.tabAttivazione.Text = "&Attivazione Modulo"
        '
        'btnDemo
        '
        Me.btnDemo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDemo.Location = New System.Drawing.Point(403, 56)
        Me.btnDemo.Name = "btnDemo"
        Me.btnDemo.Size = New System.Drawing.Size(97, 23)
        Me.btnDemo.TabIndex = 4
        Me.btnDemo.Text = "Attiva &Demo"
        Me.btnDemo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'lblCodiceAttivazione
        '
        Me.lblCodiceAttivazione.AutoSize = True
        Me.lblCodiceAttivazione.BackColor = System.Drawing.Color.Transparent
        Me.lblCodiceAttivazione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodiceAttivazione.Location = New System.Drawing.Point(16, 8)
        Me.lblCodiceAttivazione.Name = "lblCodiceAttivazione"
        Me.lblCodiceAttivazione.Size = New System.Drawing.Size(144, 13)
        Me.lblCodiceAttivazione.TabIndex = 17
        Me.lblCodiceAttivazione.Text = "Codice di Attivazione"
        '
        'gbRivenditore
        '
        Me.gbRivenditore.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbRivenditore.BackColor = System.Drawing.Color.Transparent
        Me.gbRivenditore.Controls.Add(Me.lblPivaRivenditoreObbligatoria)
        Me.gbRivenditore.Controls.Add(Me.lblRivenditoreObbligatorio)
        Me.gbRivenditore.Controls.Add(Me.Label36)
        Me.gbRivenditore.Controls.Add(Me.editPartitaIVARivenditore)
        Me.gbRivenditore.Controls.Add(Me.Label37)
        Me.gbRivenditore.Controls.Add(Me.editRivenditore)
        Me.gbRivenditore.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbRivenditore.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.gbRivenditore.Location = New System.Drawing.Point(8, 334)
        Me.gbRivenditore.Name = "gbRivenditore"
        Me.gbRivenditore.Size = New System.Drawing.Size(388, 62)
        Me.gbRivenditore.TabIndex = 2
        Me.gbRivenditore.Text = "Dati del rivenditore"
        Me.gbRivenditore.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'lblPivaRivenditoreObbligatoria
        '
        Me.lblPivaRivenditoreObbligatoria.AutoSize = True
        Me.lblPivaRivenditoreObbligatoria.BackColor = System.Drawing.Color.Transparent
        Me.lblPivaRivenditoreObbligatoria.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPivaRivenditoreObbligatoria.Location = New System.Drawing.Point(364, 38)
        Me.lblPivaRivenditoreObbligatoria.Name = "lblPivaRivenditoreObbligatoria"
        Me.lblPivaRivenditoreObbligatoria.Size = New System.Drawing.Size(24, 13)
        Me.lblPivaRivenditoreObbligatoria.TabIndex = 23
        Me.lblPivaRivenditoreObbligatoria.Text = "(*)"
        '
        'lblRivenditoreObbligatorio
        '
        Me.lblRivenditoreObbligatorio.AutoSize = True
        Me.lblRivenditoreObbligatorio.BackColor = System.Drawing.Color.Transparent
        Me.lblRivenditoreObbligatorio.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRivenditoreObbligatorio.Location = New System.Drawing.Point(364, 18)
        Me.lblRivenditoreObbligatorio.Name = "lblRivenditoreObbligatorio"
        Me.lblRivenditoreObbligatorio.Size = New System.Drawing.Size(24, 13)
        Me.lblRivenditoreObbligatorio.TabIndex = 22
        Me.lblRivenditoreObbligatorio.Text = "(*)"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(8, 41)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(74, 13)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "Partita IVA:"
        '
        'editPartitaIVARivenditore
        '
        Me.editPartitaIVARivenditore.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editPartitaIVARivenditore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPartitaIVARivenditore.Location = New System.Drawing.Point(106, 38)
        Me.editPartitaIVARivenditore.MaxLength = 18
        Me.editPartitaIVARivenditore.Name = "editPartitaIVARivenditore"
        Me.editPartitaIVARivenditore.Size = New System.Drawing.Size(258, 21)
        Me.editPartitaIVARivenditore.TabIndex = 1
        Me.editPartitaIVARivenditore.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editPartitaIVARivenditore.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(8, 18)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(45, 13)
        Me.Label37.TabIndex = 3
        Me.Label37.Text = "Nome:"
        '
        'editRivenditore
        '
        Me.editRivenditore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editRivenditore.Location = New System.Drawing.Point(106, 15)
        Me.editRivenditore.MaxLength = 120
        Me.editRivenditore.Name = "editRivenditore"
        Me.editRivenditore.Size = New System.Drawing.Size(258, 21)
        Me.editRivenditore.TabIndex = 0
        Me.editRivenditore.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editRivenditore.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox1.Controls.Add(Me.Label15)
        Me.UiGroupBox1.Controls.Add(Me.Label14)
        Me.UiGroupBox1.Controls.Add(Me.Label13)
        Me.UiGroupBox1.Controls.Add(Me.Label12)
        Me.UiGroupBox1.Controls.Add(Me.Label23)
        Me.UiGroupBox1.Controls.Add(Me.editPartitaIVA)
        Me.UiGroupBox1.Controls.Add(Me.Label11)
        Me.UiGroupBox1.Controls.Add(Me.editEmail)
        Me.UiGroupBox1.Controls.Add(Me.Label10)
        Me.UiGroupBox1.Controls.Add(Me.editFax)
        Me.UiGroupBox1.Controls.Add(Me.Label9)
        Me.UiGroupBox1.Controls.Add(Me.editTelefono)
        Me.UiGroupBox1.Controls.Add(Me.Label8)
        Me.UiGroupBox1.Controls.Add(Me.editPaese)
        Me.UiGroupBox1.Controls.Add(Me.Label7)
        Me.UiGroupBox1.Controls.Add(Me.editCAP)
        Me.UiGroupBox1.Controls.Add(Me.Label6)
        Me.UiGroupBox1.Controls.Add(Me.editProvincia)
        Me.UiGroupBox1.Controls.Add(Me.Label5)
        Me.UiGroupBox1.Controls.Add(Me.editCittà)
        Me.UiGroupBox1.Controls.Add(Me.Label4)
        Me.UiGroupBox1.Controls.Add(Me.editIndirizzo)
        Me.UiGroupBox1.Controls.Add(Me.Label3)
        Me.UiGroupBox1.Controls.Add(Me.editAzienda)
        Me.UiGroupBox1.Controls.Add(Me.Label2)
        Me.UiGroupBox1.Controls.Add(Me.editNome)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.UiGroupBox1.Location = New System.Drawing.Point(8, 85)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(388, 258)
        Me.UiGroupBox1.TabIndex = 1
        Me.UiGroupBox1.Text = "Dati anagrafici"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(364, 89)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 13)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "(*)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(364, 66)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 13)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "(*)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(364, 43)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 13)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "(*)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(364, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 13)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "(*)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 87)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(74, 13)
        Me.Label23.TabIndex = 31
        Me.Label23.Text = "Partita IVA:"
        '
        'editPartitaIVA
        '
        Me.editPartitaIVA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editPartitaIVA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPartitaIVA.Location = New System.Drawing.Point(105, 84)
        Me.editPartitaIVA.MaxLength = 18
        Me.editPartitaIVA.Name = "editPartitaIVA"
        Me.editPartitaIVA.Size = New System.Drawing.Size(259, 21)
        Me.editPartitaIVA.TabIndex = 3
        Me.editPartitaIVA.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editPartitaIVA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 41)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Email:"
        '
        'editEmail
        '
        Me.editEmail.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editEmail.Location = New System.Drawing.Point(105, 38)
        Me.editEmail.MaxLength = 60
        Me.editEmail.Name = "editEmail"
        Me.editEmail.Size = New System.Drawing.Size(259, 21)
        Me.editEmail.TabIndex = 1
        Me.editEmail.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editEmail.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 204)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Fax:"
        '
        'editFax
        '
        Me.editFax.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editFax.Location = New System.Drawing.Point(105, 199)
        Me.editFax.MaxLength = 25
        Me.editFax.Name = "editFax"
        Me.editFax.Size = New System.Drawing.Size(259, 21)
        Me.editFax.TabIndex = 9
        Me.editFax.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editFax.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Telefoni:"
        '
        'editTelefono
        '
        Me.editTelefono.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTelefono.Location = New System.Drawing.Point(105, 61)
        Me.editTelefono.MaxLength = 51
        Me.editTelefono.Name = "editTelefono"
        Me.editTelefono.Size = New System.Drawing.Size(259, 21)
        Me.editTelefono.TabIndex = 2
        Me.editTelefono.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editTelefono.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 181)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Paese:"
        '
        'editPaese
        '
        Me.editPaese.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPaese.Location = New System.Drawing.Point(105, 176)
        Me.editPaese.MaxLength = 40
        Me.editPaese.Name = "editPaese"
        Me.editPaese.Size = New System.Drawing.Size(259, 21)
        Me.editPaese.TabIndex = 8
        Me.editPaese.Text = "Italia"
        Me.editPaese.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editPaese.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(161, 156)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "C.A.P.:"
        '
        'editCAP
        '
        Me.editCAP.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCAP.Location = New System.Drawing.Point(212, 153)
        Me.editCAP.MaxLength = 5
        Me.editCAP.Name = "editCAP"
        Me.editCAP.Size = New System.Drawing.Size(40, 21)
        Me.editCAP.TabIndex = 7
        Me.editCAP.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCAP.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(7, 156)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Provincia:"
        '
        'editProvincia
        '
        Me.editProvincia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editProvincia.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editProvincia.Location = New System.Drawing.Point(105, 153)
        Me.editProvincia.MaxLength = 2
        Me.editProvincia.Name = "editProvincia"
        Me.editProvincia.Size = New System.Drawing.Size(27, 21)
        Me.editProvincia.TabIndex = 6
        Me.editProvincia.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editProvincia.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Città:"
        '
        'editCittà
        '
        Me.editCittà.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCittà.Location = New System.Drawing.Point(105, 130)
        Me.editCittà.MaxLength = 40
        Me.editCittà.Name = "editCittà"
        Me.editCittà.Size = New System.Drawing.Size(259, 21)
        Me.editCittà.TabIndex = 5
        Me.editCittà.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCittà.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Indirizzo:"
        '
        'editIndirizzo
        '
        Me.editIndirizzo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIndirizzo.Location = New System.Drawing.Point(105, 107)
        Me.editIndirizzo.MaxLength = 60
        Me.editIndirizzo.Name = "editIndirizzo"
        Me.editIndirizzo.Size = New System.Drawing.Size(259, 21)
        Me.editIndirizzo.TabIndex = 4
        Me.editIndirizzo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editIndirizzo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Azienda:"
        '
        'editAzienda
        '
        Me.editAzienda.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAzienda.Location = New System.Drawing.Point(105, 15)
        Me.editAzienda.MaxLength = 120
        Me.editAzienda.Name = "editAzienda"
        Me.editAzienda.Size = New System.Drawing.Size(259, 21)
        Me.editAzienda.TabIndex = 0
        Me.editAzienda.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editAzienda.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 225)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Contatto:"
        '
        'editNome
        '
        Me.editNome.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNome.Location = New System.Drawing.Point(105, 222)
        Me.editNome.MaxLength = 60
        Me.editNome.Name = "editNome"
        Me.editNome.Size = New System.Drawing.Size(259, 21)
        Me.editNome.TabIndex = 10
        Me.editNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'btnInstalla
        '
        Me.btnInstalla.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInstalla.Enabled = False
        Me.btnInstalla.Location = New System.Drawing.Point(403, 27)
        Me.btnInstalla.Name = "btnInstalla"
        Me.btnInstalla.Size = New System.Drawing.Size(97, 23)
        Me.btnInstalla.TabIndex = 3
        Me.btnInstalla.Text = "&Attiva Licenza"
        Me.btnInstalla.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'RegistrazioneForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnChiudi
        Me.ClientSize = New System.Drawing.Size(513, 471)
        Me.Controls.Add(Me.gbBackground)
        Me.Controls.Add(Me.TopRebar1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RegistrazioneForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Licenza di Lanterex"
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        CType(Me.tabLicenze, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabLicenze.ResumeLayout(False)
        Me.tabModuli.ResumeLayout(False)
        Me.tabModuli.PerformLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox4.ResumeLayout(False)
        CType(Me.mnuLicenze, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridModuli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAttivazione.ResumeLayout(False)
        Me.tabAttivazione.PerformLayout()
        CType(Me.gbRivenditore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbRivenditore.ResumeLayout(False)
        Me.gbRivenditore.PerformLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbBackground As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents tabLicenze As Janus.Windows.UI.Tab.UITab
    Friend WithEvents btnChiudi As Janus.Windows.EditControls.UIButton
    Friend WithEvents tabAttivazione As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents gbRivenditore As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents lblPivaRivenditoreObbligatoria As System.Windows.Forms.Label
    Friend WithEvents lblRivenditoreObbligatorio As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents editPartitaIVARivenditore As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents editRivenditore As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents editPartitaIVA As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents editEmail As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents editFax As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents editTelefono As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents editPaese As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents editCAP As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents editProvincia As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents editCittà As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents editIndirizzo As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents editAzienda As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents editNome As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents btnInstalla As Janus.Windows.EditControls.UIButton
    Friend WithEvents tabModuli As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents mnuLicenze As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents cmdManager As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents Internet As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Email As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Posta As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Internet1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Posta1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents editStato As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editGiorni As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editScadenza As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents editAttiva As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents UiGroupBox4 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents UiButton1 As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnDettagli As Janus.Windows.EditControls.UIButton
    Friend WithEvents gridModuli As Janus.Windows.GridEX.GridEX
    Friend WithEvents CodeEntryControl As Desaware.MachineLicense40.CodeEntryControl
    Friend WithEvents lblCodiceAttivazione As System.Windows.Forms.Label
    Friend WithEvents Import As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Import1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents FolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents btnContratto As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnDemo As Janus.Windows.EditControls.UIButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ClientLicense1 As Desaware.MachineLicense40.ClientLicense
End Class
End Namespace
