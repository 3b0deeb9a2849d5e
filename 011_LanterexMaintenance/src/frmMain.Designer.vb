Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem13 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem14 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.gbGenerale = New Janus.Windows.EditControls.UIGroupBox()
        Me.gbUtility = New Janus.Windows.EditControls.UIGroupBox()
        Me.lblDettaglio = New System.Windows.Forms.Label()
        Me.cboOperazione = New Janus.Windows.EditControls.UIComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblUtility = New System.Windows.Forms.Label()
        Me.clAziendeUtility = New System.Windows.Forms.CheckedListBox()
        Me.pbUtility = New Janus.Windows.EditControls.UIProgressBar()
        Me.btnUtility = New Janus.Windows.EditControls.UIButton()
        Me.gbArchivia = New Janus.Windows.EditControls.UIGroupBox()
        Me.chkAssegni = New Janus.Windows.EditControls.UICheckBox()
        Me.chkF24 = New Janus.Windows.EditControls.UICheckBox()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.lblNomeCopia = New System.Windows.Forms.Label()
        Me.chkDuplica = New Janus.Windows.EditControls.UICheckBox()
        Me.chkDistinte = New Janus.Windows.EditControls.UICheckBox()
        Me.chkScadenze = New Janus.Windows.EditControls.UICheckBox()
        Me.chkInventari = New Janus.Windows.EditControls.UICheckBox()
        Me.chkMovimenti = New Janus.Windows.EditControls.UICheckBox()
        Me.chkRegistrazioni = New Janus.Windows.EditControls.UICheckBox()
        Me.chkDocumenti = New Janus.Windows.EditControls.UICheckBox()
        Me.lblArchiviaDati = New System.Windows.Forms.Label()
        Me.cboAzienda = New Janus.Windows.EditControls.UIComboBox()
        Me.cboAnni = New Janus.Windows.EditControls.UIComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblStato = New System.Windows.Forms.Label()
        Me.barProgress = New Janus.Windows.EditControls.UIProgressBar()
        Me.btnArchivia = New Janus.Windows.EditControls.UIButton()
        Me.gbRipristino = New Janus.Windows.EditControls.UIGroupBox()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.PBRipristino = New Janus.Windows.EditControls.UIProgressBar()
        Me.gbOpzioniRip = New Janus.Windows.EditControls.UIGroupBox()
        Me.lblTipoRipristino = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboRipristino = New Janus.Windows.EditControls.UIComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.clAziendeRipristino = New System.Windows.Forms.CheckedListBox()
        Me.btnRipristino = New Janus.Windows.EditControls.UIButton()
        Me.btnSfogliaRipristino = New Janus.Windows.EditControls.UIButton()
        Me.edtPathRipristino = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.uiTipo = New Janus.Windows.EditControls.UIGroupBox()
        Me.rbArchivia = New Janus.Windows.EditControls.UIRadioButton()
        Me.rbUtility = New Janus.Windows.EditControls.UIRadioButton()
        Me.rbRipristino = New Janus.Windows.EditControls.UIRadioButton()
        Me.rbSalvataggio = New Janus.Windows.EditControls.UIRadioButton()
        Me.gbSalvataggio = New Janus.Windows.EditControls.UIGroupBox()
        Me.lblStatusSalvataggio = New System.Windows.Forms.Label()
        Me.PB = New Janus.Windows.EditControls.UIProgressBar()
        Me.lblNomeFile = New System.Windows.Forms.Label()
        Me.edtNome = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnSalva = New Janus.Windows.EditControls.UIButton()
        Me.btnSfoglia = New Janus.Windows.EditControls.UIButton()
        Me.edtPath = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gbOpzioniSalv = New Janus.Windows.EditControls.UIGroupBox()
        Me.chkPrints = New Janus.Windows.EditControls.UICheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.clAziende = New System.Windows.Forms.CheckedListBox()
        Me.dlgFolder = New System.Windows.Forms.FolderBrowserDialog()
        Me.dlgOpenFile = New System.Windows.Forms.OpenFileDialog()
        CType(Me.gbGenerale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbGenerale.SuspendLayout()
        CType(Me.gbUtility, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbUtility.SuspendLayout()
        CType(Me.gbArchivia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbArchivia.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.gbRipristino, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbRipristino.SuspendLayout()
        CType(Me.gbOpzioniRip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbOpzioniRip.SuspendLayout()
        CType(Me.uiTipo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiTipo.SuspendLayout()
        CType(Me.gbSalvataggio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSalvataggio.SuspendLayout()
        CType(Me.gbOpzioniSalv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbOpzioniSalv.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbGenerale
        '
        Me.gbGenerale.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbGenerale.Controls.Add(Me.gbUtility)
        Me.gbGenerale.Controls.Add(Me.gbArchivia)
        Me.gbGenerale.Controls.Add(Me.gbRipristino)
        Me.gbGenerale.Controls.Add(Me.uiTipo)
        Me.gbGenerale.Controls.Add(Me.gbSalvataggio)
        Me.gbGenerale.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbGenerale.Location = New System.Drawing.Point(0, 0)
        Me.gbGenerale.Name = "gbGenerale"
        Me.gbGenerale.Size = New System.Drawing.Size(860, 671)
        Me.gbGenerale.TabIndex = 0
        Me.gbGenerale.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'gbUtility
        '
        Me.gbUtility.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.gbUtility.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbUtility.Controls.Add(Me.lblDettaglio)
        Me.gbUtility.Controls.Add(Me.cboOperazione)
        Me.gbUtility.Controls.Add(Me.Label8)
        Me.gbUtility.Controls.Add(Me.Label5)
        Me.gbUtility.Controls.Add(Me.lblUtility)
        Me.gbUtility.Controls.Add(Me.clAziendeUtility)
        Me.gbUtility.Controls.Add(Me.pbUtility)
        Me.gbUtility.Controls.Add(Me.btnUtility)
        Me.gbUtility.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gbUtility.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.gbUtility.Location = New System.Drawing.Point(130, 0)
        Me.gbUtility.Name = "gbUtility"
        Me.gbUtility.Size = New System.Drawing.Size(492, 354)
        Me.gbUtility.TabIndex = 110
        Me.gbUtility.Text = "Utilità"
        Me.gbUtility.Visible = False
        Me.gbUtility.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'lblDettaglio
        '
        Me.lblDettaglio.BackColor = System.Drawing.Color.Transparent
        Me.lblDettaglio.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblDettaglio.Location = New System.Drawing.Point(167, 173)
        Me.lblDettaglio.Name = "lblDettaglio"
        Me.lblDettaglio.Size = New System.Drawing.Size(285, 121)
        Me.lblDettaglio.TabIndex = 113
        '
        'cboOperazione
        '
        Me.cboOperazione.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboOperazione.DropListFont = New System.Drawing.Font("Verdana", 8.25!)
        Me.cboOperazione.Font = New System.Drawing.Font("Verdana", 8.25!)
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = "Arrotonda a due decimali importi contabili"
        UiComboBoxItem1.Value = CType(1, Short)
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "Risolvi errori sui vincoli"
        UiComboBoxItem2.Value = CType(2, Short)
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "Aggiorna i fatturati clienti/fornitori"
        UiComboBoxItem3.Value = CType(3, Short)
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "Esegui compattazione e ripristino dei dati"
        UiComboBoxItem4.Value = CType(4, Short)
        UiComboBoxItem5.FormatStyle.Alpha = 0
        UiComboBoxItem5.IsSeparator = False
        UiComboBoxItem5.Text = "Azzera giacenze di magazzino"
        UiComboBoxItem5.Value = CType(5, Short)
        UiComboBoxItem6.FormatStyle.Alpha = 0
        UiComboBoxItem6.IsSeparator = False
        UiComboBoxItem6.Text = "Ricalcola il Costo Medio degli articoli"
        UiComboBoxItem6.Value = CType(8, Short)
        UiComboBoxItem7.FormatStyle.Alpha = 0
        UiComboBoxItem7.IsSeparator = False
        UiComboBoxItem7.Text = "Verifica e correzione del Piano dei Conti"
        UiComboBoxItem7.Value = CType(7, Short)
        UiComboBoxItem8.FormatStyle.Alpha = 0
        UiComboBoxItem8.IsSeparator = False
        UiComboBoxItem8.Text = "Verifica correttezza formale delle registrazioni contabili"
        UiComboBoxItem8.Value = CType(6, Short)
        UiComboBoxItem9.FormatStyle.Alpha = 0
        UiComboBoxItem9.IsSeparator = False
        UiComboBoxItem9.Text = "Sostituisci Causale IVA"
        UiComboBoxItem9.Value = CType(9, Short)
        Me.cboOperazione.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2, UiComboBoxItem3, UiComboBoxItem4, UiComboBoxItem5, UiComboBoxItem6, UiComboBoxItem7, UiComboBoxItem8, UiComboBoxItem9})
        Me.cboOperazione.Location = New System.Drawing.Point(167, 136)
        Me.cboOperazione.Name = "cboOperazione"
        Me.cboOperazione.Size = New System.Drawing.Size(285, 21)
        Me.cboOperazione.TabIndex = 112
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label8.Location = New System.Drawing.Point(8, 139)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(153, 16)
        Me.Label8.TabIndex = 111
        Me.Label8.Text = "Selezionare l'operazione:"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label5.Location = New System.Drawing.Point(8, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(153, 16)
        Me.Label5.TabIndex = 110
        Me.Label5.Text = "Selezionare l'azienda:"
        '
        'lblUtility
        '
        Me.lblUtility.BackColor = System.Drawing.Color.Transparent
        Me.lblUtility.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblUtility.Location = New System.Drawing.Point(8, 302)
        Me.lblUtility.Name = "lblUtility"
        Me.lblUtility.Size = New System.Drawing.Size(161, 16)
        Me.lblUtility.TabIndex = 109
        Me.lblUtility.Text = "Elaborazione in corso..."
        Me.lblUtility.Visible = False
        '
        'clAziendeUtility
        '
        Me.clAziendeUtility.CheckOnClick = True
        Me.clAziendeUtility.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.clAziendeUtility.FormattingEnabled = True
        Me.clAziendeUtility.Location = New System.Drawing.Point(167, 18)
        Me.clAziendeUtility.Name = "clAziendeUtility"
        Me.clAziendeUtility.Size = New System.Drawing.Size(285, 100)
        Me.clAziendeUtility.TabIndex = 0
        '
        'pbUtility
        '
        Me.pbUtility.Location = New System.Drawing.Point(11, 327)
        Me.pbUtility.Name = "pbUtility"
        Me.pbUtility.Size = New System.Drawing.Size(475, 20)
        Me.pbUtility.TabIndex = 108
        Me.pbUtility.Visible = False
        Me.pbUtility.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnUtility
        '
        Me.btnUtility.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.btnUtility.Location = New System.Drawing.Point(175, 300)
        Me.btnUtility.Name = "btnUtility"
        Me.btnUtility.Size = New System.Drawing.Size(135, 21)
        Me.btnUtility.TabIndex = 103
        Me.btnUtility.Text = "Esegui"
        Me.btnUtility.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'gbArchivia
        '
        Me.gbArchivia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.gbArchivia.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbArchivia.Controls.Add(Me.chkAssegni)
        Me.gbArchivia.Controls.Add(Me.chkF24)
        Me.gbArchivia.Controls.Add(Me.UiGroupBox1)
        Me.gbArchivia.Controls.Add(Me.chkDistinte)
        Me.gbArchivia.Controls.Add(Me.chkScadenze)
        Me.gbArchivia.Controls.Add(Me.chkInventari)
        Me.gbArchivia.Controls.Add(Me.chkMovimenti)
        Me.gbArchivia.Controls.Add(Me.chkRegistrazioni)
        Me.gbArchivia.Controls.Add(Me.chkDocumenti)
        Me.gbArchivia.Controls.Add(Me.lblArchiviaDati)
        Me.gbArchivia.Controls.Add(Me.cboAzienda)
        Me.gbArchivia.Controls.Add(Me.cboAnni)
        Me.gbArchivia.Controls.Add(Me.Label10)
        Me.gbArchivia.Controls.Add(Me.Label11)
        Me.gbArchivia.Controls.Add(Me.lblStato)
        Me.gbArchivia.Controls.Add(Me.barProgress)
        Me.gbArchivia.Controls.Add(Me.btnArchivia)
        Me.gbArchivia.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbArchivia.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.gbArchivia.Location = New System.Drawing.Point(130, 0)
        Me.gbArchivia.Name = "gbArchivia"
        Me.gbArchivia.Size = New System.Drawing.Size(492, 354)
        Me.gbArchivia.TabIndex = 116
        Me.gbArchivia.Text = "Archiviazione"
        Me.gbArchivia.Visible = False
        Me.gbArchivia.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'chkAssegni
        '
        Me.chkAssegni.AutoSize = True
        Me.chkAssegni.BackColor = System.Drawing.Color.Transparent
        Me.chkAssegni.Checked = True
        Me.chkAssegni.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAssegni.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAssegni.Location = New System.Drawing.Point(396, 187)
        Me.chkAssegni.Name = "chkAssegni"
        Me.chkAssegni.Size = New System.Drawing.Size(61, 18)
        Me.chkAssegni.TabIndex = 9
        Me.chkAssegni.Text = "Assegni"
        Me.chkAssegni.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkF24
        '
        Me.chkF24.AutoSize = True
        Me.chkF24.BackColor = System.Drawing.Color.Transparent
        Me.chkF24.Checked = True
        Me.chkF24.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkF24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkF24.Location = New System.Drawing.Point(396, 168)
        Me.chkF24.Name = "chkF24"
        Me.chkF24.Size = New System.Drawing.Size(80, 18)
        Me.chkF24.TabIndex = 8
        Me.chkF24.Text = "Modelli F24"
        Me.chkF24.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox1.Controls.Add(Me.lblNomeCopia)
        Me.UiGroupBox1.Controls.Add(Me.chkDuplica)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox1.Location = New System.Drawing.Point(154, 37)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(333, 83)
        Me.UiGroupBox1.TabIndex = 1
        Me.UiGroupBox1.Text = "Copia di sicurezza"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'lblNomeCopia
        '
        Me.lblNomeCopia.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomeCopia.Location = New System.Drawing.Point(28, 47)
        Me.lblNomeCopia.Name = "lblNomeCopia"
        Me.lblNomeCopia.Size = New System.Drawing.Size(299, 27)
        Me.lblNomeCopia.TabIndex = 1
        '
        'chkDuplica
        '
        Me.chkDuplica.AutoCheck = False
        Me.chkDuplica.BackColor = System.Drawing.Color.Transparent
        Me.chkDuplica.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkDuplica.Checked = True
        Me.chkDuplica.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDuplica.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDuplica.Location = New System.Drawing.Point(13, 17)
        Me.chkDuplica.Name = "chkDuplica"
        Me.chkDuplica.Size = New System.Drawing.Size(313, 24)
        Me.chkDuplica.TabIndex = 0
        Me.chkDuplica.TabStop = False
        Me.chkDuplica.Text = "Effettua copia dell'azienda prima di archiviarrne i dati. Nome della copia:"
        Me.chkDuplica.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.chkDuplica.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDistinte
        '
        Me.chkDistinte.AutoSize = True
        Me.chkDistinte.BackColor = System.Drawing.Color.Transparent
        Me.chkDistinte.Checked = True
        Me.chkDistinte.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDistinte.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDistinte.Location = New System.Drawing.Point(154, 263)
        Me.chkDistinte.Name = "chkDistinte"
        Me.chkDistinte.Size = New System.Drawing.Size(90, 18)
        Me.chkDistinte.TabIndex = 7
        Me.chkDistinte.Text = "Distinte RiBa"
        Me.chkDistinte.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkScadenze
        '
        Me.chkScadenze.AutoSize = True
        Me.chkScadenze.BackColor = System.Drawing.Color.Transparent
        Me.chkScadenze.Checked = True
        Me.chkScadenze.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkScadenze.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScadenze.Location = New System.Drawing.Point(154, 244)
        Me.chkScadenze.Name = "chkScadenze"
        Me.chkScadenze.Size = New System.Drawing.Size(169, 18)
        Me.chkScadenze.TabIndex = 6
        Me.chkScadenze.Text = "Scadenze clienti e fornitori"
        Me.chkScadenze.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkInventari
        '
        Me.chkInventari.AutoSize = True
        Me.chkInventari.BackColor = System.Drawing.Color.Transparent
        Me.chkInventari.Checked = True
        Me.chkInventari.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkInventari.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkInventari.Location = New System.Drawing.Point(154, 225)
        Me.chkInventari.Name = "chkInventari"
        Me.chkInventari.Size = New System.Drawing.Size(69, 18)
        Me.chkInventari.TabIndex = 5
        Me.chkInventari.Text = "Inventari"
        Me.chkInventari.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkMovimenti
        '
        Me.chkMovimenti.AutoSize = True
        Me.chkMovimenti.BackColor = System.Drawing.Color.Transparent
        Me.chkMovimenti.Checked = True
        Me.chkMovimenti.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMovimenti.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMovimenti.Location = New System.Drawing.Point(154, 206)
        Me.chkMovimenti.Name = "chkMovimenti"
        Me.chkMovimenti.Size = New System.Drawing.Size(215, 18)
        Me.chkMovimenti.TabIndex = 4
        Me.chkMovimenti.Text = "Movimenti e giornale di magazzino"
        Me.chkMovimenti.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkRegistrazioni
        '
        Me.chkRegistrazioni.AutoSize = True
        Me.chkRegistrazioni.BackColor = System.Drawing.Color.Transparent
        Me.chkRegistrazioni.Checked = True
        Me.chkRegistrazioni.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRegistrazioni.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRegistrazioni.Location = New System.Drawing.Point(154, 187)
        Me.chkRegistrazioni.Name = "chkRegistrazioni"
        Me.chkRegistrazioni.Size = New System.Drawing.Size(141, 18)
        Me.chkRegistrazioni.TabIndex = 3
        Me.chkRegistrazioni.Text = "Registrazioni contabili"
        Me.chkRegistrazioni.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDocumenti
        '
        Me.chkDocumenti.AutoSize = True
        Me.chkDocumenti.BackColor = System.Drawing.Color.Transparent
        Me.chkDocumenti.Checked = True
        Me.chkDocumenti.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDocumenti.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDocumenti.Location = New System.Drawing.Point(154, 168)
        Me.chkDocumenti.Name = "chkDocumenti"
        Me.chkDocumenti.Size = New System.Drawing.Size(234, 18)
        Me.chkDocumenti.TabIndex = 2
        Me.chkDocumenti.Text = "Documenti (fatture, DDT, ordini, ecc.)"
        Me.chkDocumenti.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblArchiviaDati
        '
        Me.lblArchiviaDati.BackColor = System.Drawing.Color.Transparent
        Me.lblArchiviaDati.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblArchiviaDati.Location = New System.Drawing.Point(8, 171)
        Me.lblArchiviaDati.Name = "lblArchiviaDati"
        Me.lblArchiviaDati.Size = New System.Drawing.Size(123, 76)
        Me.lblArchiviaDati.TabIndex = 117
        Me.lblArchiviaDati.Text = "Dati da archiviare per gli anni precedenti al 2007"
        '
        'cboAzienda
        '
        Me.cboAzienda.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboAzienda.DropListFont = New System.Drawing.Font("Verdana", 8.25!)
        Me.cboAzienda.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.cboAzienda.Location = New System.Drawing.Point(154, 13)
        Me.cboAzienda.Name = "cboAzienda"
        Me.cboAzienda.Size = New System.Drawing.Size(333, 21)
        Me.cboAzienda.TabIndex = 0
        Me.cboAzienda.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cboAnni
        '
        Me.cboAnni.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboAnni.DropListFont = New System.Drawing.Font("Verdana", 8.25!)
        Me.cboAnni.Font = New System.Drawing.Font("Verdana", 8.25!)
        UiComboBoxItem10.FormatStyle.Alpha = 0
        UiComboBoxItem10.IsSeparator = False
        UiComboBoxItem10.Text = "Arrotonda a due decimali importi contabili"
        UiComboBoxItem10.Value = CType(1, Short)
        UiComboBoxItem11.FormatStyle.Alpha = 0
        UiComboBoxItem11.IsSeparator = False
        UiComboBoxItem11.Text = "Risolvi errori sui vincoli"
        UiComboBoxItem11.Value = CType(2, Short)
        UiComboBoxItem12.FormatStyle.Alpha = 0
        UiComboBoxItem12.IsSeparator = False
        UiComboBoxItem12.Text = "Aggiorna i fatturati clienti/fornitori"
        UiComboBoxItem12.Value = CType(3, Short)
        Me.cboAnni.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem10, UiComboBoxItem11, UiComboBoxItem12})
        Me.cboAnni.Location = New System.Drawing.Point(154, 131)
        Me.cboAnni.Name = "cboAnni"
        Me.cboAnni.Size = New System.Drawing.Size(135, 21)
        Me.cboAnni.TabIndex = 1
        Me.cboAnni.Text = "2007 e successivi"
        Me.cboAnni.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label10.Location = New System.Drawing.Point(8, 136)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(116, 13)
        Me.Label10.TabIndex = 111
        Me.Label10.Text = "Anni da mantenere"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label11.Location = New System.Drawing.Point(8, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(153, 16)
        Me.Label11.TabIndex = 110
        Me.Label11.Text = "Azienda da archiviare"
        '
        'lblStato
        '
        Me.lblStato.AutoSize = True
        Me.lblStato.BackColor = System.Drawing.Color.Transparent
        Me.lblStato.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblStato.Location = New System.Drawing.Point(295, 302)
        Me.lblStato.Name = "lblStato"
        Me.lblStato.Size = New System.Drawing.Size(141, 13)
        Me.lblStato.TabIndex = 109
        Me.lblStato.Text = "Rimozione documenti..."
        Me.lblStato.Visible = False
        '
        'barProgress
        '
        Me.barProgress.FlatBorderColor = System.Drawing.Color.Transparent
        Me.barProgress.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barProgress.Location = New System.Drawing.Point(154, 327)
        Me.barProgress.Name = "barProgress"
        Me.barProgress.ShowPercentage = True
        Me.barProgress.Size = New System.Drawing.Size(332, 20)
        Me.barProgress.TabIndex = 108
        Me.barProgress.Visible = False
        Me.barProgress.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnArchivia
        '
        Me.btnArchivia.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.btnArchivia.Location = New System.Drawing.Point(154, 299)
        Me.btnArchivia.Name = "btnArchivia"
        Me.btnArchivia.Size = New System.Drawing.Size(135, 21)
        Me.btnArchivia.TabIndex = 10
        Me.btnArchivia.Text = "&Archivia"
        Me.btnArchivia.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'gbRipristino
        '
        Me.gbRipristino.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.gbRipristino.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbRipristino.Controls.Add(Me.lblStatus)
        Me.gbRipristino.Controls.Add(Me.PBRipristino)
        Me.gbRipristino.Controls.Add(Me.gbOpzioniRip)
        Me.gbRipristino.Controls.Add(Me.btnRipristino)
        Me.gbRipristino.Controls.Add(Me.btnSfogliaRipristino)
        Me.gbRipristino.Controls.Add(Me.edtPathRipristino)
        Me.gbRipristino.Controls.Add(Me.Label6)
        Me.gbRipristino.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gbRipristino.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.gbRipristino.Location = New System.Drawing.Point(130, 0)
        Me.gbRipristino.Name = "gbRipristino"
        Me.gbRipristino.Size = New System.Drawing.Size(492, 329)
        Me.gbRipristino.TabIndex = 2
        Me.gbRipristino.Text = "Ripristino"
        Me.gbRipristino.Visible = False
        Me.gbRipristino.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblStatus.Location = New System.Drawing.Point(8, 278)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(161, 16)
        Me.lblStatus.TabIndex = 109
        Me.lblStatus.Text = "Ripristino in corso..."
        Me.lblStatus.Visible = False
        '
        'PBRipristino
        '
        Me.PBRipristino.Location = New System.Drawing.Point(11, 297)
        Me.PBRipristino.Name = "PBRipristino"
        Me.PBRipristino.Size = New System.Drawing.Size(475, 20)
        Me.PBRipristino.TabIndex = 108
        Me.PBRipristino.Visible = False
        Me.PBRipristino.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'gbOpzioniRip
        '
        Me.gbOpzioniRip.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbOpzioniRip.Controls.Add(Me.lblTipoRipristino)
        Me.gbOpzioniRip.Controls.Add(Me.Label4)
        Me.gbOpzioniRip.Controls.Add(Me.cboRipristino)
        Me.gbOpzioniRip.Controls.Add(Me.Label7)
        Me.gbOpzioniRip.Controls.Add(Me.clAziendeRipristino)
        Me.gbOpzioniRip.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.gbOpzioniRip.Location = New System.Drawing.Point(0, 68)
        Me.gbOpzioniRip.Name = "gbOpzioniRip"
        Me.gbOpzioniRip.Size = New System.Drawing.Size(489, 152)
        Me.gbOpzioniRip.TabIndex = 104
        Me.gbOpzioniRip.Text = "Opzioni"
        Me.gbOpzioniRip.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'lblTipoRipristino
        '
        Me.lblTipoRipristino.BackColor = System.Drawing.Color.Transparent
        Me.lblTipoRipristino.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblTipoRipristino.Location = New System.Drawing.Point(8, 71)
        Me.lblTipoRipristino.Name = "lblTipoRipristino"
        Me.lblTipoRipristino.Size = New System.Drawing.Size(161, 70)
        Me.lblTipoRipristino.TabIndex = 110
        Me.lblTipoRipristino.Text = "Verrà creata una nuova azienda."
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label4.Location = New System.Drawing.Point(8, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 16)
        Me.Label4.TabIndex = 99
        Me.Label4.Text = "Tipo ripristino:"
        '
        'cboRipristino
        '
        Me.cboRipristino.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cboRipristino.Font = New System.Drawing.Font("Verdana", 8.25!)
        UiComboBoxItem13.FormatStyle.Alpha = 0
        UiComboBoxItem13.IsSeparator = False
        UiComboBoxItem13.Text = "Nuova azienda"
        UiComboBoxItem13.Value = CType(1, Short)
        UiComboBoxItem14.FormatStyle.Alpha = 0
        UiComboBoxItem14.IsSeparator = False
        UiComboBoxItem14.Text = "Seleziona"
        UiComboBoxItem14.Value = CType(2, Short)
        Me.cboRipristino.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem13, UiComboBoxItem14})
        Me.cboRipristino.Location = New System.Drawing.Point(11, 41)
        Me.cboRipristino.Name = "cboRipristino"
        Me.cboRipristino.Size = New System.Drawing.Size(136, 21)
        Me.cboRipristino.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label7.Location = New System.Drawing.Point(195, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 16)
        Me.Label7.TabIndex = 98
        Me.Label7.Text = "Elenco aziende:"
        '
        'clAziendeRipristino
        '
        Me.clAziendeRipristino.CheckOnClick = True
        Me.clAziendeRipristino.Enabled = False
        Me.clAziendeRipristino.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.clAziendeRipristino.FormattingEnabled = True
        Me.clAziendeRipristino.Location = New System.Drawing.Point(196, 41)
        Me.clAziendeRipristino.Name = "clAziendeRipristino"
        Me.clAziendeRipristino.Size = New System.Drawing.Size(242, 100)
        Me.clAziendeRipristino.TabIndex = 0
        '
        'btnRipristino
        '
        Me.btnRipristino.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.btnRipristino.Location = New System.Drawing.Point(175, 266)
        Me.btnRipristino.Name = "btnRipristino"
        Me.btnRipristino.Size = New System.Drawing.Size(135, 21)
        Me.btnRipristino.TabIndex = 103
        Me.btnRipristino.Text = "Esegui il ripristino"
        Me.btnRipristino.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnSfogliaRipristino
        '
        Me.btnSfogliaRipristino.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.btnSfogliaRipristino.Location = New System.Drawing.Point(458, 41)
        Me.btnSfogliaRipristino.Name = "btnSfogliaRipristino"
        Me.btnSfogliaRipristino.Size = New System.Drawing.Size(28, 21)
        Me.btnSfogliaRipristino.TabIndex = 102
        Me.btnSfogliaRipristino.Text = "..."
        Me.btnSfogliaRipristino.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'edtPathRipristino
        '
        Me.edtPathRipristino.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.edtPathRipristino.Location = New System.Drawing.Point(11, 41)
        Me.edtPathRipristino.Name = "edtPathRipristino"
        Me.edtPathRipristino.ReadOnly = True
        Me.edtPathRipristino.Size = New System.Drawing.Size(441, 21)
        Me.edtPathRipristino.TabIndex = 101
        Me.edtPathRipristino.Text = "<nessun percorso selezionato>"
        Me.edtPathRipristino.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label6.Location = New System.Drawing.Point(8, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(153, 16)
        Me.Label6.TabIndex = 100
        Me.Label6.Text = "Percorso ripristino:"
        '
        'uiTipo
        '
        Me.uiTipo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uiTipo.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.uiTipo.Controls.Add(Me.rbArchivia)
        Me.uiTipo.Controls.Add(Me.rbUtility)
        Me.uiTipo.Controls.Add(Me.rbRipristino)
        Me.uiTipo.Controls.Add(Me.rbSalvataggio)
        Me.uiTipo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.uiTipo.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.uiTipo.Location = New System.Drawing.Point(0, 0)
        Me.uiTipo.Name = "uiTipo"
        Me.uiTipo.Size = New System.Drawing.Size(135, 130)
        Me.uiTipo.TabIndex = 0
        Me.uiTipo.Text = "Operazioni"
        Me.uiTipo.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'rbArchivia
        '
        Me.rbArchivia.BackColor = System.Drawing.Color.Transparent
        Me.rbArchivia.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.rbArchivia.Location = New System.Drawing.Point(8, 68)
        Me.rbArchivia.Name = "rbArchivia"
        Me.rbArchivia.Size = New System.Drawing.Size(116, 23)
        Me.rbArchivia.TabIndex = 2
        Me.rbArchivia.Text = "Archiviazione"
        Me.rbArchivia.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'rbUtility
        '
        Me.rbUtility.BackColor = System.Drawing.Color.Transparent
        Me.rbUtility.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.rbUtility.Location = New System.Drawing.Point(8, 95)
        Me.rbUtility.Name = "rbUtility"
        Me.rbUtility.Size = New System.Drawing.Size(85, 23)
        Me.rbUtility.TabIndex = 3
        Me.rbUtility.Text = "Utilità"
        Me.rbUtility.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'rbRipristino
        '
        Me.rbRipristino.BackColor = System.Drawing.Color.Transparent
        Me.rbRipristino.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.rbRipristino.Location = New System.Drawing.Point(8, 41)
        Me.rbRipristino.Name = "rbRipristino"
        Me.rbRipristino.Size = New System.Drawing.Size(85, 23)
        Me.rbRipristino.TabIndex = 1
        Me.rbRipristino.Text = "Ripristino"
        Me.rbRipristino.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'rbSalvataggio
        '
        Me.rbSalvataggio.BackColor = System.Drawing.Color.Transparent
        Me.rbSalvataggio.Checked = True
        Me.rbSalvataggio.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.rbSalvataggio.Location = New System.Drawing.Point(8, 18)
        Me.rbSalvataggio.Name = "rbSalvataggio"
        Me.rbSalvataggio.Size = New System.Drawing.Size(98, 19)
        Me.rbSalvataggio.TabIndex = 0
        Me.rbSalvataggio.TabStop = True
        Me.rbSalvataggio.Text = "Salvataggio"
        Me.rbSalvataggio.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'gbSalvataggio
        '
        Me.gbSalvataggio.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.gbSalvataggio.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbSalvataggio.Controls.Add(Me.lblStatusSalvataggio)
        Me.gbSalvataggio.Controls.Add(Me.PB)
        Me.gbSalvataggio.Controls.Add(Me.lblNomeFile)
        Me.gbSalvataggio.Controls.Add(Me.edtNome)
        Me.gbSalvataggio.Controls.Add(Me.Label3)
        Me.gbSalvataggio.Controls.Add(Me.btnSalva)
        Me.gbSalvataggio.Controls.Add(Me.btnSfoglia)
        Me.gbSalvataggio.Controls.Add(Me.edtPath)
        Me.gbSalvataggio.Controls.Add(Me.Label1)
        Me.gbSalvataggio.Controls.Add(Me.gbOpzioniSalv)
        Me.gbSalvataggio.Controls.Add(Me.Label2)
        Me.gbSalvataggio.Controls.Add(Me.clAziende)
        Me.gbSalvataggio.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gbSalvataggio.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.gbSalvataggio.Location = New System.Drawing.Point(130, 0)
        Me.gbSalvataggio.Name = "gbSalvataggio"
        Me.gbSalvataggio.Size = New System.Drawing.Size(503, 329)
        Me.gbSalvataggio.TabIndex = 1
        Me.gbSalvataggio.Text = "Salvataggio"
        Me.gbSalvataggio.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'lblStatusSalvataggio
        '
        Me.lblStatusSalvataggio.BackColor = System.Drawing.Color.Transparent
        Me.lblStatusSalvataggio.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblStatusSalvataggio.Location = New System.Drawing.Point(8, 278)
        Me.lblStatusSalvataggio.Name = "lblStatusSalvataggio"
        Me.lblStatusSalvataggio.Size = New System.Drawing.Size(153, 16)
        Me.lblStatusSalvataggio.TabIndex = 110
        Me.lblStatusSalvataggio.Text = "Salvataggio in corso..."
        Me.lblStatusSalvataggio.Visible = False
        '
        'PB
        '
        Me.PB.Location = New System.Drawing.Point(11, 297)
        Me.PB.Name = "PB"
        Me.PB.Size = New System.Drawing.Size(475, 20)
        Me.PB.TabIndex = 107
        Me.PB.Visible = False
        Me.PB.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblNomeFile
        '
        Me.lblNomeFile.BackColor = System.Drawing.Color.Transparent
        Me.lblNomeFile.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblNomeFile.Location = New System.Drawing.Point(8, 247)
        Me.lblNomeFile.Name = "lblNomeFile"
        Me.lblNomeFile.Size = New System.Drawing.Size(444, 16)
        Me.lblNomeFile.TabIndex = 106
        '
        'edtNome
        '
        Me.edtNome.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.edtNome.Location = New System.Drawing.Point(11, 220)
        Me.edtNome.Name = "edtNome"
        Me.edtNome.Size = New System.Drawing.Size(441, 21)
        Me.edtNome.TabIndex = 105
        Me.edtNome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(8, 201)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(153, 16)
        Me.Label3.TabIndex = 104
        Me.Label3.Text = "Nome:"
        '
        'btnSalva
        '
        Me.btnSalva.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.btnSalva.Location = New System.Drawing.Point(175, 266)
        Me.btnSalva.Name = "btnSalva"
        Me.btnSalva.Size = New System.Drawing.Size(135, 21)
        Me.btnSalva.TabIndex = 103
        Me.btnSalva.Text = "Esegui il salvataggio"
        Me.btnSalva.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnSfoglia
        '
        Me.btnSfoglia.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.btnSfoglia.Location = New System.Drawing.Point(458, 173)
        Me.btnSfoglia.Name = "btnSfoglia"
        Me.btnSfoglia.Size = New System.Drawing.Size(28, 21)
        Me.btnSfoglia.TabIndex = 102
        Me.btnSfoglia.Text = "..."
        Me.btnSfoglia.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'edtPath
        '
        Me.edtPath.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.edtPath.Location = New System.Drawing.Point(11, 173)
        Me.edtPath.Name = "edtPath"
        Me.edtPath.ReadOnly = True
        Me.edtPath.Size = New System.Drawing.Size(441, 21)
        Me.edtPath.TabIndex = 101
        Me.edtPath.Text = "<nessun percorso selezionato>"
        Me.edtPath.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(8, 155)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(153, 16)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "Percorso salvataggio:"
        '
        'gbOpzioniSalv
        '
        Me.gbOpzioniSalv.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbOpzioniSalv.Controls.Add(Me.chkPrints)
        Me.gbOpzioniSalv.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.gbOpzioniSalv.Location = New System.Drawing.Point(256, 37)
        Me.gbOpzioniSalv.Name = "gbOpzioniSalv"
        Me.gbOpzioniSalv.Size = New System.Drawing.Size(233, 100)
        Me.gbOpzioniSalv.TabIndex = 99
        Me.gbOpzioniSalv.Text = "Opzioni"
        Me.gbOpzioniSalv.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'chkPrints
        '
        Me.chkPrints.BackColor = System.Drawing.Color.Transparent
        Me.chkPrints.Checked = True
        Me.chkPrints.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPrints.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.chkPrints.Location = New System.Drawing.Point(8, 18)
        Me.chkPrints.Name = "chkPrints"
        Me.chkPrints.Size = New System.Drawing.Size(116, 23)
        Me.chkPrints.TabIndex = 0
        Me.chkPrints.Text = "Salva le stampe"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(8, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(153, 16)
        Me.Label2.TabIndex = 98
        Me.Label2.Text = "Elenco aziende:"
        '
        'clAziende
        '
        Me.clAziende.CheckOnClick = True
        Me.clAziende.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.clAziende.FormattingEnabled = True
        Me.clAziende.Location = New System.Drawing.Point(11, 37)
        Me.clAziende.Name = "clAziende"
        Me.clAziende.Size = New System.Drawing.Size(242, 100)
        Me.clAziende.TabIndex = 0
        '
        'dlgFolder
        '
        Me.dlgFolder.Description = "Indicare il percorso di salvataggio dell'azienda selezionata"
        '
        'dlgOpenFile
        '
        Me.dlgOpenFile.AddExtension = False
        Me.dlgOpenFile.DefaultExt = "bszip"
        Me.dlgOpenFile.Filter = "File BSZIP|*.bszip|File Xip|*.xip"
        Me.dlgOpenFile.InitialDirectory = "c:\"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(645, 358)
        Me.Controls.Add(Me.gbGenerale)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lanterex - manutenzione dati"
        CType(Me.gbGenerale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbGenerale.ResumeLayout(False)
        CType(Me.gbUtility, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbUtility.ResumeLayout(False)
        CType(Me.gbArchivia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbArchivia.ResumeLayout(False)
        Me.gbArchivia.PerformLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        CType(Me.gbRipristino, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbRipristino.ResumeLayout(False)
        Me.gbRipristino.PerformLayout()
        CType(Me.gbOpzioniRip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbOpzioniRip.ResumeLayout(False)
        CType(Me.uiTipo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiTipo.ResumeLayout(False)
        CType(Me.gbSalvataggio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSalvataggio.ResumeLayout(False)
        Me.gbSalvataggio.PerformLayout()
        CType(Me.gbOpzioniSalv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbOpzioniSalv.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
