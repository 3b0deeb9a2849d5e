Namespace Forms.DataControls

	Partial Public Class AnagraficaDataControl
		Inherits DataControl

#Region " Codice generato dalla finestra di progettazione componenti "

		'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
		'Può essere modificata in Progettazione Windows Form.  
		'Non modificarla nell'editor del codice.
		<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
			Me.components = New System.ComponentModel.Container()
			Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AnagraficaDataControl))
			Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
			Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
			Me.tabAnagrafica = New TabControlWithAutoFocus(Me.components)
			Me.tabGenerale = New Janus.Windows.UI.Tab.UITabPage()
			Me.DataBoundImage = New DataBoundImage()
			Me.gbPrincipale = New Janus.Windows.EditControls.UIGroupBox()
			Me.cboValuta = New DataBoundCombo()
			Me.Label76 = New System.Windows.Forms.Label()
			Me.Label18 = New System.Windows.Forms.Label()
			Me.cboDataInserimento = New Janus.Windows.CalendarCombo.CalendarCombo()
			Me.editRagione2 = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label1 = New System.Windows.Forms.Label()
			Me.editRagione1 = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label2 = New System.Windows.Forms.Label()
			Me.editCodice = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label10 = New System.Windows.Forms.Label()
			Me.editCodFisc = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label9 = New System.Windows.Forms.Label()
			Me.editPartitaIVA = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.gbTelefoni = New Janus.Windows.EditControls.UIGroupBox()
			Me.editPEC = New EmailEditBox()
			Me.Label81 = New System.Windows.Forms.Label()
			Me.editSito = New URLEditBox(Me.components)
			Me.editMail = New EmailEditBox()
			Me.Label16 = New System.Windows.Forms.Label()
			Me.editPassword = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label17 = New System.Windows.Forms.Label()
			Me.editUsername = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label15 = New System.Windows.Forms.Label()
			Me.Label14 = New System.Windows.Forms.Label()
			Me.Label13 = New System.Windows.Forms.Label()
			Me.editFax = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label7 = New System.Windows.Forms.Label()
			Me.editTel2 = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label8 = New System.Windows.Forms.Label()
			Me.editTel1 = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.gbIndirizzo = New Janus.Windows.EditControls.UIGroupBox()
			Me.cboNazione = New DataBoundCombo()
			Me.Label12 = New System.Windows.Forms.Label()
			Me.cboArea = New DataBoundCombo()
			Me.Label11 = New System.Windows.Forms.Label()
			Me.editCap = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label5 = New System.Windows.Forms.Label()
			Me.Label4 = New System.Windows.Forms.Label()
			Me.editLocalità = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label3 = New System.Windows.Forms.Label()
			Me.editIndirizzo = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.editProv = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label6 = New System.Windows.Forms.Label()
			Me.gbRelazione = New Janus.Windows.EditControls.UIGroupBox()
			Me.chkElencoClientiFornitori = New Janus.Windows.EditControls.UICheckBox()
			Me.chkAttivo = New Janus.Windows.EditControls.UICheckBox()
			Me.chkCapoArea = New Janus.Windows.EditControls.UICheckBox()
			Me.chkAgente = New Janus.Windows.EditControls.UICheckBox()
			Me.chkFornitore = New Janus.Windows.EditControls.UICheckBox()
			Me.chkCliente = New Janus.Windows.EditControls.UICheckBox()
			Me.chkVettore = New Janus.Windows.EditControls.UICheckBox()
			Me.chkGiuridica = New Janus.Windows.EditControls.UICheckBox()
			Me.tabContatti = New Janus.Windows.UI.Tab.UITabPage()
			Me.gbContatto2 = New Janus.Windows.EditControls.UIGroupBox()
			Me.editContatto2Email = New EmailEditBox()
			Me.Label26 = New System.Windows.Forms.Label()
			Me.editContatto2Note = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label27 = New System.Windows.Forms.Label()
			Me.editContatto2Incarico = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label28 = New System.Windows.Forms.Label()
			Me.editContatto2Nome = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label29 = New System.Windows.Forms.Label()
			Me.Label30 = New System.Windows.Forms.Label()
			Me.editContatto2Fax = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label31 = New System.Windows.Forms.Label()
			Me.editContatto2Telefono2 = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label32 = New System.Windows.Forms.Label()
			Me.editContatto2Telefono1 = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.gbContatto1 = New Janus.Windows.EditControls.UIGroupBox()
			Me.editContatto1Email = New EmailEditBox()
			Me.Label33 = New System.Windows.Forms.Label()
			Me.editContatto1Note = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label34 = New System.Windows.Forms.Label()
			Me.editContatto1Incarico = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label35 = New System.Windows.Forms.Label()
			Me.editContatto1Nome = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label36 = New System.Windows.Forms.Label()
			Me.Label37 = New System.Windows.Forms.Label()
			Me.editContatto1Fax = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label38 = New System.Windows.Forms.Label()
			Me.editContatto1Telefono2 = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label39 = New System.Windows.Forms.Label()
			Me.editContatto1Telefono1 = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.tabBanca = New Janus.Windows.UI.Tab.UITabPage()
			Me.Label83 = New System.Windows.Forms.Label()
			Me.editBIC = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label77 = New System.Windows.Forms.Label()
			Me.editIBAN = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.editCIN_Paese = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label25 = New System.Windows.Forms.Label()
			Me.editCIN_EUR = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label23 = New System.Windows.Forms.Label()
			Me.editCIN = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label20 = New System.Windows.Forms.Label()
			Me.editCC = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label21 = New System.Windows.Forms.Label()
			Me.editCAB = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label22 = New System.Windows.Forms.Label()
			Me.editABI = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label19 = New System.Windows.Forms.Label()
			Me.editBanca = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label24 = New System.Windows.Forms.Label()
			Me.tabNote = New Janus.Windows.UI.Tab.UITabPage()
			Me.gbNoteImportanti = New Janus.Windows.EditControls.UIGroupBox()
			Me.editNoteImportanti = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.gbNote = New Janus.Windows.EditControls.UIGroupBox()
			Me.editNote = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.tabIndirizzi = New Janus.Windows.UI.Tab.UITabPage()
			Me.UiGroupBox8 = New Janus.Windows.EditControls.UIGroupBox()
			Me.grdIndirizzi = New DataGridWithViews()
			Me.UiGroupBox7 = New Janus.Windows.EditControls.UIGroupBox()
			Me.lblIndirizzoPredefinito = New System.Windows.Forms.Label()
			Me.Label78 = New System.Windows.Forms.Label()
			Me.btnSvuotaIndirizzo = New Janus.Windows.EditControls.UIButton()
			Me.editIndirizzoPredefinito = New Janus.Windows.GridEX.EditControls.NumericEditBox()
			Me.tabVendita = New Janus.Windows.UI.Tab.UITabPage()
			Me.UiGroupBox9 = New Janus.Windows.EditControls.UIGroupBox()
			Me.dataDichiarazione = New System.Windows.Forms.Label()
			Me.editDichiarazioneIntento = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label85 = New System.Windows.Forms.Label()
			Me.editRifAmministrazione = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label84 = New System.Windows.Forms.Label()
			Me.editIndicePA = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label82 = New System.Windows.Forms.Label()
			Me.gbInsoluti = New Janus.Windows.EditControls.UIGroupBox()
			Me.editInsolutiPrecedente = New Janus.Windows.GridEX.EditControls.NumericEditBox()
			Me.Label40 = New System.Windows.Forms.Label()
			Me.editNumInsolutiPrecedente = New Janus.Windows.GridEX.EditControls.NumericEditBox()
			Me.Label41 = New System.Windows.Forms.Label()
			Me.Label42 = New System.Windows.Forms.Label()
			Me.editNumInsolutiCorrente = New Janus.Windows.GridEX.EditControls.NumericEditBox()
			Me.Label43 = New System.Windows.Forms.Label()
			Me.editInsolutiCorrente = New Janus.Windows.GridEX.EditControls.NumericEditBox()
			Me.gbFatturato = New Janus.Windows.EditControls.UIGroupBox()
			Me.Label44 = New System.Windows.Forms.Label()
			Me.editFatturePrecedente = New Janus.Windows.GridEX.EditControls.NumericEditBox()
			Me.Label45 = New System.Windows.Forms.Label()
			Me.editFatturatoPrecedente = New Janus.Windows.GridEX.EditControls.NumericEditBox()
			Me.Label46 = New System.Windows.Forms.Label()
			Me.editFattureCorrente = New Janus.Windows.GridEX.EditControls.NumericEditBox()
			Me.Label47 = New System.Windows.Forms.Label()
			Me.editFatturatoCorrente = New Janus.Windows.GridEX.EditControls.NumericEditBox()
			Me.gbUltime = New Janus.Windows.EditControls.UIGroupBox()
			Me.Label48 = New System.Windows.Forms.Label()
			Me.editUltimoInsoluto = New Janus.Windows.CalendarCombo.CalendarCombo()
			Me.Label49 = New System.Windows.Forms.Label()
			Me.editUltimoPagamento = New Janus.Windows.CalendarCombo.CalendarCombo()
			Me.Label50 = New System.Windows.Forms.Label()
			Me.editUltimaFattura = New Janus.Windows.CalendarCombo.CalendarCombo()
			Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
			Me.Label51 = New System.Windows.Forms.Label()
			Me.editContoVendita = New ContoPartitario()
			Me.gbPredefiniti = New Janus.Windows.EditControls.UIGroupBox()
			Me.cboCausaleIVAVendita = New DataBoundCombo()
			Me.Label79 = New System.Windows.Forms.Label()
			Me.Label52 = New System.Windows.Forms.Label()
			Me.editSconto = New Janus.Windows.GridEX.EditControls.NumericEditBox()
			Me.Label53 = New System.Windows.Forms.Label()
			Me.editFido = New Janus.Windows.GridEX.EditControls.NumericEditBox()
			Me.cboListino = New DataBoundCombo()
			Me.cboCategoria = New DataBoundCombo()
			Me.Label54 = New System.Windows.Forms.Label()
			Me.Label55 = New System.Windows.Forms.Label()
			Me.cboAgente = New DataBoundCombo()
			Me.cboPagamento = New DataBoundCombo()
			Me.Label56 = New System.Windows.Forms.Label()
			Me.Label57 = New System.Windows.Forms.Label()
			Me.editIdVendita = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.tabAcquisto = New Janus.Windows.UI.Tab.UITabPage()
			Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
			Me.editInsolutiPrecedenteFornitore = New Janus.Windows.GridEX.EditControls.NumericEditBox()
			Me.Label58 = New System.Windows.Forms.Label()
			Me.editNumInsolutiPrecedenteFornitore = New Janus.Windows.GridEX.EditControls.NumericEditBox()
			Me.Label59 = New System.Windows.Forms.Label()
			Me.Label60 = New System.Windows.Forms.Label()
			Me.editNumInsolutiCorrenteFornitore = New Janus.Windows.GridEX.EditControls.NumericEditBox()
			Me.Label61 = New System.Windows.Forms.Label()
			Me.editInsolutiCorrenteFornitore = New Janus.Windows.GridEX.EditControls.NumericEditBox()
			Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox()
			Me.Label62 = New System.Windows.Forms.Label()
			Me.editFatturePrecedenteFornitore = New Janus.Windows.GridEX.EditControls.NumericEditBox()
			Me.Label63 = New System.Windows.Forms.Label()
			Me.editFatturatoPrecedenteFornitore = New Janus.Windows.GridEX.EditControls.NumericEditBox()
			Me.Label64 = New System.Windows.Forms.Label()
			Me.editFattureCorrenteFornitore = New Janus.Windows.GridEX.EditControls.NumericEditBox()
			Me.Label65 = New System.Windows.Forms.Label()
			Me.editFatturatoCorrenteFornitore = New Janus.Windows.GridEX.EditControls.NumericEditBox()
			Me.UiGroupBox4 = New Janus.Windows.EditControls.UIGroupBox()
			Me.Label66 = New System.Windows.Forms.Label()
			Me.editUltimoInsolutoFornitore = New Janus.Windows.CalendarCombo.CalendarCombo()
			Me.Label67 = New System.Windows.Forms.Label()
			Me.editUltimoPagamentoFornitore = New Janus.Windows.CalendarCombo.CalendarCombo()
			Me.Label68 = New System.Windows.Forms.Label()
			Me.editUltimaFatturaFornitore = New Janus.Windows.CalendarCombo.CalendarCombo()
			Me.UiGroupBox5 = New Janus.Windows.EditControls.UIGroupBox()
			Me.editContoAcquisto = New ContoPartitario()
			Me.Label69 = New System.Windows.Forms.Label()
			Me.UiGroupBox6 = New Janus.Windows.EditControls.UIGroupBox()
			Me.cboCausaleIVAAcquisto = New DataBoundCombo()
			Me.Label80 = New System.Windows.Forms.Label()
			Me.editEnasarco = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.editRuolo = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label70 = New System.Windows.Forms.Label()
			Me.Label71 = New System.Windows.Forms.Label()
			Me.cboListinoFornitore = New DataBoundCombo()
			Me.cboCapoArea = New DataBoundCombo()
			Me.Label72 = New System.Windows.Forms.Label()
			Me.Label73 = New System.Windows.Forms.Label()
			Me.cboPagamentoFornitore = New DataBoundCombo()
			Me.cboCategoriaFornitore = New DataBoundCombo()
			Me.Label74 = New System.Windows.Forms.Label()
			Me.Label75 = New System.Windows.Forms.Label()
			Me.editIdAcquisto = New Janus.Windows.GridEX.EditControls.EditBox()
			CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.tabAnagrafica, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.tabAnagrafica.SuspendLayout()
			Me.tabGenerale.SuspendLayout()
			CType(Me.gbPrincipale, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbPrincipale.SuspendLayout()
			CType(Me.gbTelefoni, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbTelefoni.SuspendLayout()
			CType(Me.gbIndirizzo, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbIndirizzo.SuspendLayout()
			CType(Me.gbRelazione, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbRelazione.SuspendLayout()
			Me.tabContatti.SuspendLayout()
			CType(Me.gbContatto2, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbContatto2.SuspendLayout()
			CType(Me.gbContatto1, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbContatto1.SuspendLayout()
			Me.tabBanca.SuspendLayout()
			Me.tabNote.SuspendLayout()
			CType(Me.gbNoteImportanti, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbNoteImportanti.SuspendLayout()
			CType(Me.gbNote, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbNote.SuspendLayout()
			Me.tabIndirizzi.SuspendLayout()
			CType(Me.UiGroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox8.SuspendLayout()
			CType(Me.UiGroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox7.SuspendLayout()
			Me.tabVendita.SuspendLayout()
			CType(Me.UiGroupBox9, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox9.SuspendLayout()
			CType(Me.gbInsoluti, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbInsoluti.SuspendLayout()
			CType(Me.gbFatturato, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbFatturato.SuspendLayout()
			CType(Me.gbUltime, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbUltime.SuspendLayout()
			CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox1.SuspendLayout()
			CType(Me.gbPredefiniti, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbPredefiniti.SuspendLayout()
			Me.tabAcquisto.SuspendLayout()
			CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox2.SuspendLayout()
			CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox3.SuspendLayout()
			CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox4.SuspendLayout()
			CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox5.SuspendLayout()
			CType(Me.UiGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox6.SuspendLayout()
			Me.SuspendLayout()
			'
			'gbBackground
			'
			Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
			Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
			Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
			Me.gbBackground.Location = New System.Drawing.Point(0, 0)
			Me.gbBackground.Name = "gbBackground"
			Me.gbBackground.Size = New System.Drawing.Size(624, 368)
			Me.gbBackground.TabIndex = 0
			Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'tabAnagrafica
			'
			Me.tabAnagrafica.Dock = System.Windows.Forms.DockStyle.Fill
			Me.tabAnagrafica.Location = New System.Drawing.Point(0, 0)
			Me.tabAnagrafica.Name = "tabAnagrafica"
			Me.tabAnagrafica.Size = New System.Drawing.Size(624, 368)
			Me.tabAnagrafica.TabIndex = 7
			Me.tabAnagrafica.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabGenerale, Me.tabContatti, Me.tabBanca, Me.tabNote, Me.tabIndirizzi, Me.tabVendita, Me.tabAcquisto})
			Me.tabAnagrafica.TabStop = False
			Me.tabAnagrafica.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2007
			'
			'tabGenerale
			'
			Me.tabGenerale.Controls.Add(Me.DataBoundImage)
			Me.tabGenerale.Controls.Add(Me.gbPrincipale)
			Me.tabGenerale.Controls.Add(Me.gbTelefoni)
			Me.tabGenerale.Controls.Add(Me.gbIndirizzo)
			Me.tabGenerale.Controls.Add(Me.gbRelazione)
			Me.tabGenerale.Key = "Anagrafica"
			Me.tabGenerale.Location = New System.Drawing.Point(1, 21)
			Me.tabGenerale.Name = "tabGenerale"
			Me.tabGenerale.Size = New System.Drawing.Size(622, 346)
			Me.tabGenerale.TabStop = True
			Me.tabGenerale.Text = "&Anagrafica"
			'
			'DataBoundImage
			'
			Me.DataBoundImage.BackColor = System.Drawing.SystemColors.Control
			Me.DataBoundImage.Location = New System.Drawing.Point(8, 160)
			Me.DataBoundImage.Name = "DataBoundImage"
			Me.DataBoundImage.ReadOnly = False
			Me.DataBoundImage.Size = New System.Drawing.Size(136, 184)
			Me.DataBoundImage.TabIndex = 4
			'
			'gbPrincipale
			'
			Me.gbPrincipale.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top) _
																	Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
			Me.gbPrincipale.BackColor = System.Drawing.Color.Transparent
			Me.gbPrincipale.Controls.Add(Me.cboValuta)
			Me.gbPrincipale.Controls.Add(Me.Label76)
			Me.gbPrincipale.Controls.Add(Me.Label18)
			Me.gbPrincipale.Controls.Add(Me.cboDataInserimento)
			Me.gbPrincipale.Controls.Add(Me.editRagione2)
			Me.gbPrincipale.Controls.Add(Me.Label1)
			Me.gbPrincipale.Controls.Add(Me.editRagione1)
			Me.gbPrincipale.Controls.Add(Me.Label2)
			Me.gbPrincipale.Controls.Add(Me.editCodice)
			Me.gbPrincipale.Controls.Add(Me.Label10)
			Me.gbPrincipale.Controls.Add(Me.editCodFisc)
			Me.gbPrincipale.Controls.Add(Me.Label9)
			Me.gbPrincipale.Controls.Add(Me.editPartitaIVA)
			Me.gbPrincipale.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
			Me.gbPrincipale.Location = New System.Drawing.Point(152, 3)
			Me.gbPrincipale.Name = "gbPrincipale"
			Me.gbPrincipale.Size = New System.Drawing.Size(504, 136)
			Me.gbPrincipale.TabIndex = 0
			Me.gbPrincipale.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'cboValuta
			'
			Me.cboValuta.Feature = Nothing
			Me.cboValuta.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.cboValuta.Location = New System.Drawing.Point(328, 107)
			Me.cboValuta.Name = "cboValuta"
			Me.cboValuta.Size = New System.Drawing.Size(135, 21)
			Me.cboValuta.Sorted = True
			Me.cboValuta.TabIndex = 6
			Me.cboValuta.UpdateDataBase = True
			Me.cboValuta.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'Label76
			'
			Me.Label76.BackColor = System.Drawing.Color.Transparent
			Me.Label76.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label76.Location = New System.Drawing.Point(254, 110)
			Me.Label76.Name = "Label76"
			Me.Label76.Size = New System.Drawing.Size(65, 17)
			Me.Label76.TabIndex = 100
			Me.Label76.Text = "Valuta:"
			'
			'Label18
			'
			Me.Label18.BackColor = System.Drawing.Color.Transparent
			Me.Label18.Location = New System.Drawing.Point(8, 110)
			Me.Label18.Name = "Label18"
			Me.Label18.Size = New System.Drawing.Size(80, 17)
			Me.Label18.TabIndex = 98
			Me.Label18.Text = "Inserito il:"
			'
			'cboDataInserimento
			'
			Me.cboDataInserimento.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
			Me.cboDataInserimento.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
			Me.cboDataInserimento.Location = New System.Drawing.Point(105, 107)
			Me.cboDataInserimento.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Enabled
			Me.cboDataInserimento.Name = "cboDataInserimento"
			Me.cboDataInserimento.NullButtonText = "Nessuna"
			Me.cboDataInserimento.ShowNullButton = True
			Me.cboDataInserimento.ShowUpDown = True
			Me.cboDataInserimento.Size = New System.Drawing.Size(135, 21)
			Me.cboDataInserimento.TabIndex = 5
			Me.cboDataInserimento.TodayButtonText = "Oggi"
			Me.cboDataInserimento.Value = New Date(2001, 2, 1, 0, 0, 0, 0)
			Me.cboDataInserimento.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
			'
			'editRagione2
			'
			Me.editRagione2.Location = New System.Drawing.Point(105, 61)
			Me.editRagione2.MaxLength = 60
			Me.editRagione2.Name = "editRagione2"
			Me.editRagione2.Size = New System.Drawing.Size(358, 21)
			Me.editRagione2.TabIndex = 2
			Me.editRagione2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editRagione2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label1
			'
			Me.Label1.BackColor = System.Drawing.Color.Transparent
			Me.Label1.Location = New System.Drawing.Point(8, 41)
			Me.Label1.Name = "Label1"
			Me.Label1.Size = New System.Drawing.Size(88, 33)
			Me.Label1.TabIndex = 89
			Me.Label1.Text = "Ragione sociale:"
			'
			'editRagione1
			'
			Me.editRagione1.Location = New System.Drawing.Point(105, 38)
			Me.editRagione1.MaxLength = 60
			Me.editRagione1.Name = "editRagione1"
			Me.editRagione1.Size = New System.Drawing.Size(358, 21)
			Me.editRagione1.TabIndex = 1
			Me.editRagione1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editRagione1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label2
			'
			Me.Label2.BackColor = System.Drawing.Color.Transparent
			Me.Label2.Location = New System.Drawing.Point(8, 18)
			Me.Label2.Name = "Label2"
			Me.Label2.Size = New System.Drawing.Size(56, 16)
			Me.Label2.TabIndex = 92
			Me.Label2.Text = "Codice:"
			'
			'editCodice
			'
			Me.editCodice.Location = New System.Drawing.Point(105, 15)
			Me.editCodice.MaxLength = 10
			Me.editCodice.Name = "editCodice"
			Me.editCodice.Size = New System.Drawing.Size(141, 21)
			Me.editCodice.TabIndex = 0
			Me.editCodice.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editCodice.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label10
			'
			Me.Label10.BackColor = System.Drawing.Color.Transparent
			Me.Label10.Location = New System.Drawing.Point(253, 87)
			Me.Label10.Name = "Label10"
			Me.Label10.Size = New System.Drawing.Size(74, 16)
			Me.Label10.TabIndex = 96
			Me.Label10.Text = "Cod. Fisc.:"
			'
			'editCodFisc
			'
			Me.editCodFisc.Location = New System.Drawing.Point(328, 84)
			Me.editCodFisc.MaxLength = 20
			Me.editCodFisc.Name = "editCodFisc"
			Me.editCodFisc.Size = New System.Drawing.Size(135, 21)
			Me.editCodFisc.TabIndex = 4
			Me.editCodFisc.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editCodFisc.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label9
			'
			Me.Label9.BackColor = System.Drawing.Color.Transparent
			Me.Label9.Location = New System.Drawing.Point(8, 87)
			Me.Label9.Name = "Label9"
			Me.Label9.Size = New System.Drawing.Size(80, 16)
			Me.Label9.TabIndex = 94
			Me.Label9.Text = "Partita IVA:"
			'
			'editPartitaIVA
			'
			Me.editPartitaIVA.Location = New System.Drawing.Point(105, 84)
			Me.editPartitaIVA.MaxLength = 30
			Me.editPartitaIVA.Name = "editPartitaIVA"
			Me.editPartitaIVA.Size = New System.Drawing.Size(135, 21)
			Me.editPartitaIVA.TabIndex = 3
			Me.editPartitaIVA.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editPartitaIVA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'gbTelefoni
			'
			Me.gbTelefoni.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top) _
																	Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
			Me.gbTelefoni.BackColor = System.Drawing.Color.Transparent
			Me.gbTelefoni.Controls.Add(Me.editPEC)
			Me.gbTelefoni.Controls.Add(Me.Label81)
			Me.gbTelefoni.Controls.Add(Me.editSito)
			Me.gbTelefoni.Controls.Add(Me.editMail)
			Me.gbTelefoni.Controls.Add(Me.Label16)
			Me.gbTelefoni.Controls.Add(Me.editPassword)
			Me.gbTelefoni.Controls.Add(Me.Label17)
			Me.gbTelefoni.Controls.Add(Me.editUsername)
			Me.gbTelefoni.Controls.Add(Me.Label15)
			Me.gbTelefoni.Controls.Add(Me.Label14)
			Me.gbTelefoni.Controls.Add(Me.Label13)
			Me.gbTelefoni.Controls.Add(Me.editFax)
			Me.gbTelefoni.Controls.Add(Me.Label7)
			Me.gbTelefoni.Controls.Add(Me.editTel2)
			Me.gbTelefoni.Controls.Add(Me.Label8)
			Me.gbTelefoni.Controls.Add(Me.editTel1)
			Me.gbTelefoni.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.gbTelefoni.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
			Me.gbTelefoni.Location = New System.Drawing.Point(152, 224)
			Me.gbTelefoni.Name = "gbTelefoni"
			Me.gbTelefoni.Size = New System.Drawing.Size(488, 112)
			Me.gbTelefoni.TabIndex = 2
			Me.gbTelefoni.Text = "Recapiti"
			Me.gbTelefoni.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'editPEC
			'
			Me.editPEC.ButtonImageIndex = 0
			Me.editPEC.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Image
			Me.editPEC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editPEC.Location = New System.Drawing.Point(105, 62)
			Me.editPEC.MaxLength = 120
			Me.editPEC.Name = "editPEC"
			Me.editPEC.Size = New System.Drawing.Size(135, 22)
			Me.editPEC.TabIndex = 4
			Me.editPEC.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editPEC.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label81
			'
			Me.Label81.BackColor = System.Drawing.Color.Transparent
			Me.Label81.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label81.Location = New System.Drawing.Point(8, 67)
			Me.Label81.Name = "Label81"
			Me.Label81.Size = New System.Drawing.Size(43, 17)
			Me.Label81.TabIndex = 99
			Me.Label81.Text = "PEC:"
			'
			'editSito
			'
			Me.editSito.ButtonImageIndex = 0
			Me.editSito.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Image
			Me.editSito.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editSito.Location = New System.Drawing.Point(328, 62)
			Me.editSito.Name = "editSito"
			Me.editSito.Size = New System.Drawing.Size(135, 22)
			Me.editSito.TabIndex = 5
			Me.editSito.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editSito.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'editMail
			'
			Me.editMail.ButtonImageIndex = 0
			Me.editMail.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Image
			Me.editMail.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editMail.Location = New System.Drawing.Point(328, 38)
			Me.editMail.Name = "editMail"
			Me.editMail.Size = New System.Drawing.Size(135, 22)
			Me.editMail.TabIndex = 3
			Me.editMail.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editMail.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label16
			'
			Me.Label16.BackColor = System.Drawing.Color.Transparent
			Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label16.Location = New System.Drawing.Point(256, 89)
			Me.Label16.Name = "Label16"
			Me.Label16.Size = New System.Drawing.Size(68, 17)
			Me.Label16.TabIndex = 97
			Me.Label16.Text = "Password:"
			'
			'editPassword
			'
			Me.editPassword.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editPassword.ButtonText = "(Invia)"
			Me.editPassword.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editPassword.Location = New System.Drawing.Point(328, 86)
			Me.editPassword.MaxLength = 25
			Me.editPassword.Name = "editPassword"
			Me.editPassword.Size = New System.Drawing.Size(135, 21)
			Me.editPassword.TabIndex = 7
			Me.editPassword.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editPassword.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label17
			'
			Me.Label17.BackColor = System.Drawing.Color.Transparent
			Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label17.Location = New System.Drawing.Point(7, 89)
			Me.Label17.Name = "Label17"
			Me.Label17.Size = New System.Drawing.Size(81, 16)
			Me.Label17.TabIndex = 95
			Me.Label17.Text = "Username:"
			'
			'editUsername
			'
			Me.editUsername.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editUsername.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editUsername.Location = New System.Drawing.Point(105, 86)
			Me.editUsername.MaxLength = 25
			Me.editUsername.Name = "editUsername"
			Me.editUsername.Size = New System.Drawing.Size(135, 21)
			Me.editUsername.TabIndex = 6
			Me.editUsername.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editUsername.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label15
			'
			Me.Label15.AutoSize = True
			Me.Label15.BackColor = System.Drawing.Color.Transparent
			Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label15.Location = New System.Drawing.Point(256, 67)
			Me.Label15.Name = "Label15"
			Me.Label15.Size = New System.Drawing.Size(34, 13)
			Me.Label15.TabIndex = 93
			Me.Label15.Text = "Sito:"
			'
			'Label14
			'
			Me.Label14.BackColor = System.Drawing.Color.Transparent
			Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label14.Location = New System.Drawing.Point(256, 41)
			Me.Label14.Name = "Label14"
			Me.Label14.Size = New System.Drawing.Size(43, 17)
			Me.Label14.TabIndex = 91
			Me.Label14.Text = "Email:"
			'
			'Label13
			'
			Me.Label13.BackColor = System.Drawing.Color.Transparent
			Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label13.Location = New System.Drawing.Point(7, 41)
			Me.Label13.Name = "Label13"
			Me.Label13.Size = New System.Drawing.Size(57, 17)
			Me.Label13.TabIndex = 89
			Me.Label13.Text = "Fax:"
			'
			'editFax
			'
			Me.editFax.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editFax.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editFax.Location = New System.Drawing.Point(105, 38)
			Me.editFax.MaxLength = 25
			Me.editFax.Name = "editFax"
			Me.editFax.Size = New System.Drawing.Size(135, 21)
			Me.editFax.TabIndex = 2
			Me.editFax.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editFax.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label7
			'
			Me.Label7.BackColor = System.Drawing.Color.Transparent
			Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label7.Location = New System.Drawing.Point(256, 18)
			Me.Label7.Name = "Label7"
			Me.Label7.Size = New System.Drawing.Size(72, 17)
			Me.Label7.TabIndex = 87
			Me.Label7.Text = "Telefono 2:"
			'
			'editTel2
			'
			Me.editTel2.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editTel2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editTel2.Location = New System.Drawing.Point(328, 15)
			Me.editTel2.MaxLength = 25
			Me.editTel2.Name = "editTel2"
			Me.editTel2.Size = New System.Drawing.Size(135, 21)
			Me.editTel2.TabIndex = 1
			Me.editTel2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editTel2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label8
			'
			Me.Label8.BackColor = System.Drawing.Color.Transparent
			Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label8.Location = New System.Drawing.Point(7, 18)
			Me.Label8.Name = "Label8"
			Me.Label8.Size = New System.Drawing.Size(81, 17)
			Me.Label8.TabIndex = 85
			Me.Label8.Text = "Telefono 1:"
			'
			'editTel1
			'
			Me.editTel1.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editTel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editTel1.Location = New System.Drawing.Point(105, 15)
			Me.editTel1.MaxLength = 25
			Me.editTel1.Name = "editTel1"
			Me.editTel1.Size = New System.Drawing.Size(135, 21)
			Me.editTel1.TabIndex = 0
			Me.editTel1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editTel1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'gbIndirizzo
			'
			Me.gbIndirizzo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top) _
																	Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
			Me.gbIndirizzo.BackColor = System.Drawing.Color.Transparent
			Me.gbIndirizzo.Controls.Add(Me.cboNazione)
			Me.gbIndirizzo.Controls.Add(Me.Label12)
			Me.gbIndirizzo.Controls.Add(Me.cboArea)
			Me.gbIndirizzo.Controls.Add(Me.Label11)
			Me.gbIndirizzo.Controls.Add(Me.editCap)
			Me.gbIndirizzo.Controls.Add(Me.Label5)
			Me.gbIndirizzo.Controls.Add(Me.Label4)
			Me.gbIndirizzo.Controls.Add(Me.editLocalità)
			Me.gbIndirizzo.Controls.Add(Me.Label3)
			Me.gbIndirizzo.Controls.Add(Me.editIndirizzo)
			Me.gbIndirizzo.Controls.Add(Me.editProv)
			Me.gbIndirizzo.Controls.Add(Me.Label6)
			Me.gbIndirizzo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.gbIndirizzo.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
			Me.gbIndirizzo.Location = New System.Drawing.Point(152, 136)
			Me.gbIndirizzo.Name = "gbIndirizzo"
			Me.gbIndirizzo.Size = New System.Drawing.Size(478, 82)
			Me.gbIndirizzo.TabIndex = 1
			Me.gbIndirizzo.Text = "Indirizzo:"
			Me.gbIndirizzo.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'cboNazione
			'
			Me.cboNazione.Feature = Nothing
			Me.cboNazione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.cboNazione.Location = New System.Drawing.Point(328, 61)
			Me.cboNazione.Name = "cboNazione"
			Me.cboNazione.Size = New System.Drawing.Size(135, 21)
			Me.cboNazione.Sorted = True
			Me.cboNazione.TabIndex = 5
			Me.cboNazione.UpdateDataBase = True
			Me.cboNazione.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'Label12
			'
			Me.Label12.BackColor = System.Drawing.Color.Transparent
			Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label12.Location = New System.Drawing.Point(269, 64)
			Me.Label12.Name = "Label12"
			Me.Label12.Size = New System.Drawing.Size(58, 17)
			Me.Label12.TabIndex = 44
			Me.Label12.Text = "Nazione:"
			'
			'cboArea
			'
			Me.cboArea.Feature = Nothing
			Me.cboArea.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.cboArea.Location = New System.Drawing.Point(105, 61)
			Me.cboArea.Name = "cboArea"
			Me.cboArea.Size = New System.Drawing.Size(135, 21)
			Me.cboArea.Sorted = True
			Me.cboArea.TabIndex = 4
			Me.cboArea.UpdateDataBase = True
			Me.cboArea.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'Label11
			'
			Me.Label11.BackColor = System.Drawing.Color.Transparent
			Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label11.Location = New System.Drawing.Point(7, 64)
			Me.Label11.Name = "Label11"
			Me.Label11.Size = New System.Drawing.Size(99, 17)
			Me.Label11.TabIndex = 42
			Me.Label11.Text = "Area geografica:"
			'
			'editCap
			'
			Me.editCap.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editCap.Location = New System.Drawing.Point(398, 38)
			Me.editCap.MaxLength = 8
			Me.editCap.Name = "editCap"
			Me.editCap.Size = New System.Drawing.Size(65, 21)
			Me.editCap.TabIndex = 3
			Me.editCap.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editCap.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label5
			'
			Me.Label5.BackColor = System.Drawing.Color.Transparent
			Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label5.Location = New System.Drawing.Point(357, 41)
			Me.Label5.Name = "Label5"
			Me.Label5.Size = New System.Drawing.Size(43, 17)
			Me.Label5.TabIndex = 40
			Me.Label5.Text = "CAP:"
			'
			'Label4
			'
			Me.Label4.BackColor = System.Drawing.Color.Transparent
			Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label4.Location = New System.Drawing.Point(7, 41)
			Me.Label4.Name = "Label4"
			Me.Label4.Size = New System.Drawing.Size(57, 16)
			Me.Label4.TabIndex = 36
			Me.Label4.Text = "Località"
			'
			'editLocalità
			'
			Me.editLocalità.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editLocalità.Location = New System.Drawing.Point(105, 38)
			Me.editLocalità.MaxLength = 40
			Me.editLocalità.Name = "editLocalità"
			Me.editLocalità.Size = New System.Drawing.Size(163, 21)
			Me.editLocalità.TabIndex = 1
			Me.editLocalità.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editLocalità.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label3
			'
			Me.Label3.BackColor = System.Drawing.Color.Transparent
			Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label3.Location = New System.Drawing.Point(7, 18)
			Me.Label3.Name = "Label3"
			Me.Label3.Size = New System.Drawing.Size(89, 16)
			Me.Label3.TabIndex = 34
			Me.Label3.Text = "Via, Piazza:"
			'
			'editIndirizzo
			'
			Me.editIndirizzo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editIndirizzo.Location = New System.Drawing.Point(105, 15)
			Me.editIndirizzo.MaxLength = 60
			Me.editIndirizzo.Name = "editIndirizzo"
			Me.editIndirizzo.Size = New System.Drawing.Size(358, 21)
			Me.editIndirizzo.TabIndex = 0
			Me.editIndirizzo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editIndirizzo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'editProv
			'
			Me.editProv.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editProv.Location = New System.Drawing.Point(328, 38)
			Me.editProv.MaxLength = 3
			Me.editProv.Name = "editProv"
			Me.editProv.Size = New System.Drawing.Size(24, 21)
			Me.editProv.TabIndex = 2
			Me.editProv.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editProv.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label6
			'
			Me.Label6.BackColor = System.Drawing.Color.Transparent
			Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label6.Location = New System.Drawing.Point(269, 41)
			Me.Label6.Name = "Label6"
			Me.Label6.Size = New System.Drawing.Size(49, 17)
			Me.Label6.TabIndex = 38
			Me.Label6.Text = "Prov.:"
			'
			'gbRelazione
			'
			Me.gbRelazione.BackColor = System.Drawing.Color.Transparent
			Me.gbRelazione.Controls.Add(Me.chkElencoClientiFornitori)
			Me.gbRelazione.Controls.Add(Me.chkAttivo)
			Me.gbRelazione.Controls.Add(Me.chkCapoArea)
			Me.gbRelazione.Controls.Add(Me.chkAgente)
			Me.gbRelazione.Controls.Add(Me.chkFornitore)
			Me.gbRelazione.Controls.Add(Me.chkCliente)
			Me.gbRelazione.Controls.Add(Me.chkVettore)
			Me.gbRelazione.Controls.Add(Me.chkGiuridica)
			Me.gbRelazione.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.gbRelazione.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
			Me.gbRelazione.Location = New System.Drawing.Point(8, 14)
			Me.gbRelazione.Name = "gbRelazione"
			Me.gbRelazione.Size = New System.Drawing.Size(136, 142)
			Me.gbRelazione.TabIndex = 3
			Me.gbRelazione.Text = "Tipo"
			Me.gbRelazione.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'chkElencoClientiFornitori
			'
			Me.chkElencoClientiFornitori.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.chkElencoClientiFornitori.Location = New System.Drawing.Point(8, 126)
			Me.chkElencoClientiFornitori.Name = "chkElencoClientiFornitori"
			Me.chkElencoClientiFornitori.Size = New System.Drawing.Size(123, 18)
			Me.chkElencoClientiFornitori.TabIndex = 7
			Me.chkElencoClientiFornitori.Text = "Elenco clienti/forn."
			Me.chkElencoClientiFornitori.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'chkAttivo
			'
			Me.chkAttivo.Checked = True
			Me.chkAttivo.CheckState = System.Windows.Forms.CheckState.Checked
			Me.chkAttivo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.chkAttivo.Location = New System.Drawing.Point(8, 111)
			Me.chkAttivo.Name = "chkAttivo"
			Me.chkAttivo.Size = New System.Drawing.Size(80, 16)
			Me.chkAttivo.TabIndex = 6
			Me.chkAttivo.Text = "Attivo"
			Me.chkAttivo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'chkCapoArea
			'
			Me.chkCapoArea.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.chkCapoArea.Location = New System.Drawing.Point(8, 77)
			Me.chkCapoArea.Name = "chkCapoArea"
			Me.chkCapoArea.Size = New System.Drawing.Size(80, 16)
			Me.chkCapoArea.TabIndex = 4
			Me.chkCapoArea.Text = "Capo area"
			Me.chkCapoArea.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'chkAgente
			'
			Me.chkAgente.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.chkAgente.Location = New System.Drawing.Point(8, 62)
			Me.chkAgente.Name = "chkAgente"
			Me.chkAgente.Size = New System.Drawing.Size(64, 16)
			Me.chkAgente.TabIndex = 3
			Me.chkAgente.Text = "Agente"
			Me.chkAgente.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'chkFornitore
			'
			Me.chkFornitore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.chkFornitore.Location = New System.Drawing.Point(8, 32)
			Me.chkFornitore.Name = "chkFornitore"
			Me.chkFornitore.Size = New System.Drawing.Size(71, 16)
			Me.chkFornitore.TabIndex = 1
			Me.chkFornitore.Text = "Fornitore"
			Me.chkFornitore.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'chkCliente
			'
			Me.chkCliente.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.chkCliente.Location = New System.Drawing.Point(8, 17)
			Me.chkCliente.Name = "chkCliente"
			Me.chkCliente.Size = New System.Drawing.Size(64, 16)
			Me.chkCliente.TabIndex = 0
			Me.chkCliente.Text = "Cliente"
			Me.chkCliente.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'chkVettore
			'
			Me.chkVettore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.chkVettore.Location = New System.Drawing.Point(8, 47)
			Me.chkVettore.Name = "chkVettore"
			Me.chkVettore.Size = New System.Drawing.Size(64, 16)
			Me.chkVettore.TabIndex = 2
			Me.chkVettore.Text = "Vettore"
			Me.chkVettore.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'chkGiuridica
			'
			Me.chkGiuridica.Checked = True
			Me.chkGiuridica.CheckState = System.Windows.Forms.CheckState.Checked
			Me.chkGiuridica.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.chkGiuridica.Location = New System.Drawing.Point(8, 96)
			Me.chkGiuridica.Name = "chkGiuridica"
			Me.chkGiuridica.Size = New System.Drawing.Size(122, 16)
			Me.chkGiuridica.TabIndex = 5
			Me.chkGiuridica.Text = "Persona giuridica"
			Me.chkGiuridica.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'tabContatti
			'
			Me.tabContatti.Controls.Add(Me.gbContatto2)
			Me.tabContatti.Controls.Add(Me.gbContatto1)
			Me.tabContatti.Key = "Contatti"
			Me.tabContatti.Location = New System.Drawing.Point(1, 21)
			Me.tabContatti.Name = "tabContatti"
			Me.tabContatti.Size = New System.Drawing.Size(622, 346)
			Me.tabContatti.TabStop = True
			Me.tabContatti.Text = "&Contatti"
			Me.tabContatti.Visible = False
			'
			'gbContatto2
			'
			Me.gbContatto2.BackColor = System.Drawing.Color.Transparent
			Me.gbContatto2.Controls.Add(Me.editContatto2Email)
			Me.gbContatto2.Controls.Add(Me.Label26)
			Me.gbContatto2.Controls.Add(Me.editContatto2Note)
			Me.gbContatto2.Controls.Add(Me.Label27)
			Me.gbContatto2.Controls.Add(Me.editContatto2Incarico)
			Me.gbContatto2.Controls.Add(Me.Label28)
			Me.gbContatto2.Controls.Add(Me.editContatto2Nome)
			Me.gbContatto2.Controls.Add(Me.Label29)
			Me.gbContatto2.Controls.Add(Me.Label30)
			Me.gbContatto2.Controls.Add(Me.editContatto2Fax)
			Me.gbContatto2.Controls.Add(Me.Label31)
			Me.gbContatto2.Controls.Add(Me.editContatto2Telefono2)
			Me.gbContatto2.Controls.Add(Me.Label32)
			Me.gbContatto2.Controls.Add(Me.editContatto2Telefono1)
			Me.gbContatto2.Dock = System.Windows.Forms.DockStyle.Top
			Me.gbContatto2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.gbContatto2.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
			Me.gbContatto2.Location = New System.Drawing.Point(0, 168)
			Me.gbContatto2.Name = "gbContatto2"
			Me.gbContatto2.Size = New System.Drawing.Size(622, 168)
			Me.gbContatto2.TabIndex = 1
			Me.gbContatto2.Text = "Contatto 2: "
			Me.gbContatto2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'editContatto2Email
			'
			Me.editContatto2Email.ButtonImageIndex = 0
			Me.editContatto2Email.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Image
			Me.editContatto2Email.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editContatto2Email.Location = New System.Drawing.Point(326, 84)
			Me.editContatto2Email.Name = "editContatto2Email"
			Me.editContatto2Email.Size = New System.Drawing.Size(134, 22)
			Me.editContatto2Email.TabIndex = 5
			Me.editContatto2Email.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editContatto2Email.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label26
			'
			Me.Label26.BackColor = System.Drawing.Color.Transparent
			Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label26.Location = New System.Drawing.Point(8, 111)
			Me.Label26.Name = "Label26"
			Me.Label26.Size = New System.Drawing.Size(48, 16)
			Me.Label26.TabIndex = 42
			Me.Label26.Text = "Note:"
			'
			'editContatto2Note
			'
			Me.editContatto2Note.AcceptsReturn = True
			Me.editContatto2Note.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editContatto2Note.Location = New System.Drawing.Point(109, 108)
			Me.editContatto2Note.Multiline = True
			Me.editContatto2Note.Name = "editContatto2Note"
			Me.editContatto2Note.Size = New System.Drawing.Size(459, 54)
			Me.editContatto2Note.TabIndex = 6
			Me.editContatto2Note.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editContatto2Note.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label27
			'
			Me.Label27.BackColor = System.Drawing.Color.Transparent
			Me.Label27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label27.Location = New System.Drawing.Point(8, 44)
			Me.Label27.Name = "Label27"
			Me.Label27.Size = New System.Drawing.Size(69, 16)
			Me.Label27.TabIndex = 40
			Me.Label27.Text = "Incarico:"
			'
			'editContatto2Incarico
			'
			Me.editContatto2Incarico.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editContatto2Incarico.Location = New System.Drawing.Point(109, 38)
			Me.editContatto2Incarico.MaxLength = 40
			Me.editContatto2Incarico.Name = "editContatto2Incarico"
			Me.editContatto2Incarico.Size = New System.Drawing.Size(351, 21)
			Me.editContatto2Incarico.TabIndex = 1
			Me.editContatto2Incarico.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editContatto2Incarico.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label28
			'
			Me.Label28.BackColor = System.Drawing.Color.Transparent
			Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label28.Location = New System.Drawing.Point(8, 18)
			Me.Label28.Name = "Label28"
			Me.Label28.Size = New System.Drawing.Size(72, 16)
			Me.Label28.TabIndex = 38
			Me.Label28.Text = "Nome:"
			'
			'editContatto2Nome
			'
			Me.editContatto2Nome.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editContatto2Nome.Location = New System.Drawing.Point(109, 15)
			Me.editContatto2Nome.MaxLength = 50
			Me.editContatto2Nome.Name = "editContatto2Nome"
			Me.editContatto2Nome.Size = New System.Drawing.Size(459, 21)
			Me.editContatto2Nome.TabIndex = 0
			Me.editContatto2Nome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editContatto2Nome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label29
			'
			Me.Label29.BackColor = System.Drawing.Color.Transparent
			Me.Label29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label29.Location = New System.Drawing.Point(250, 87)
			Me.Label29.Name = "Label29"
			Me.Label29.Size = New System.Drawing.Size(43, 17)
			Me.Label29.TabIndex = 50
			Me.Label29.Text = "Email:"
			'
			'Label30
			'
			Me.Label30.BackColor = System.Drawing.Color.Transparent
			Me.Label30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label30.Location = New System.Drawing.Point(8, 87)
			Me.Label30.Name = "Label30"
			Me.Label30.Size = New System.Drawing.Size(48, 17)
			Me.Label30.TabIndex = 48
			Me.Label30.Text = "Fax:"
			'
			'editContatto2Fax
			'
			Me.editContatto2Fax.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editContatto2Fax.Location = New System.Drawing.Point(109, 84)
			Me.editContatto2Fax.MaxLength = 25
			Me.editContatto2Fax.Name = "editContatto2Fax"
			Me.editContatto2Fax.Size = New System.Drawing.Size(134, 21)
			Me.editContatto2Fax.TabIndex = 4
			Me.editContatto2Fax.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editContatto2Fax.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label31
			'
			Me.Label31.BackColor = System.Drawing.Color.Transparent
			Me.Label31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label31.Location = New System.Drawing.Point(249, 64)
			Me.Label31.Name = "Label31"
			Me.Label31.Size = New System.Drawing.Size(72, 17)
			Me.Label31.TabIndex = 46
			Me.Label31.Text = "Telefono 2:"
			'
			'editContatto2Telefono2
			'
			Me.editContatto2Telefono2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editContatto2Telefono2.Location = New System.Drawing.Point(326, 61)
			Me.editContatto2Telefono2.MaxLength = 25
			Me.editContatto2Telefono2.Name = "editContatto2Telefono2"
			Me.editContatto2Telefono2.Size = New System.Drawing.Size(134, 21)
			Me.editContatto2Telefono2.TabIndex = 3
			Me.editContatto2Telefono2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editContatto2Telefono2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label32
			'
			Me.Label32.BackColor = System.Drawing.Color.Transparent
			Me.Label32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label32.Location = New System.Drawing.Point(8, 64)
			Me.Label32.Name = "Label32"
			Me.Label32.Size = New System.Drawing.Size(79, 17)
			Me.Label32.TabIndex = 44
			Me.Label32.Text = "Telefono 1:"
			'
			'editContatto2Telefono1
			'
			Me.editContatto2Telefono1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editContatto2Telefono1.Location = New System.Drawing.Point(109, 61)
			Me.editContatto2Telefono1.MaxLength = 25
			Me.editContatto2Telefono1.Name = "editContatto2Telefono1"
			Me.editContatto2Telefono1.Size = New System.Drawing.Size(134, 21)
			Me.editContatto2Telefono1.TabIndex = 2
			Me.editContatto2Telefono1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editContatto2Telefono1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'gbContatto1
			'
			Me.gbContatto1.BackColor = System.Drawing.Color.Transparent
			Me.gbContatto1.Controls.Add(Me.editContatto1Email)
			Me.gbContatto1.Controls.Add(Me.Label33)
			Me.gbContatto1.Controls.Add(Me.editContatto1Note)
			Me.gbContatto1.Controls.Add(Me.Label34)
			Me.gbContatto1.Controls.Add(Me.editContatto1Incarico)
			Me.gbContatto1.Controls.Add(Me.Label35)
			Me.gbContatto1.Controls.Add(Me.editContatto1Nome)
			Me.gbContatto1.Controls.Add(Me.Label36)
			Me.gbContatto1.Controls.Add(Me.Label37)
			Me.gbContatto1.Controls.Add(Me.editContatto1Fax)
			Me.gbContatto1.Controls.Add(Me.Label38)
			Me.gbContatto1.Controls.Add(Me.editContatto1Telefono2)
			Me.gbContatto1.Controls.Add(Me.Label39)
			Me.gbContatto1.Controls.Add(Me.editContatto1Telefono1)
			Me.gbContatto1.Dock = System.Windows.Forms.DockStyle.Top
			Me.gbContatto1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.gbContatto1.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
			Me.gbContatto1.Location = New System.Drawing.Point(0, 0)
			Me.gbContatto1.Name = "gbContatto1"
			Me.gbContatto1.Size = New System.Drawing.Size(622, 168)
			Me.gbContatto1.TabIndex = 0
			Me.gbContatto1.Text = "Contatto 1: "
			Me.gbContatto1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'editContatto1Email
			'
			Me.editContatto1Email.ButtonImageIndex = 0
			Me.editContatto1Email.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Image
			Me.editContatto1Email.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editContatto1Email.Location = New System.Drawing.Point(325, 84)
			Me.editContatto1Email.Name = "editContatto1Email"
			Me.editContatto1Email.Size = New System.Drawing.Size(134, 22)
			Me.editContatto1Email.TabIndex = 6
			Me.editContatto1Email.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editContatto1Email.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label33
			'
			Me.Label33.BackColor = System.Drawing.Color.Transparent
			Me.Label33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label33.Location = New System.Drawing.Point(8, 111)
			Me.Label33.Name = "Label33"
			Me.Label33.Size = New System.Drawing.Size(48, 16)
			Me.Label33.TabIndex = 42
			Me.Label33.Text = "Note:"
			'
			'editContatto1Note
			'
			Me.editContatto1Note.AcceptsReturn = True
			Me.editContatto1Note.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editContatto1Note.Location = New System.Drawing.Point(109, 108)
			Me.editContatto1Note.Multiline = True
			Me.editContatto1Note.Name = "editContatto1Note"
			Me.editContatto1Note.Size = New System.Drawing.Size(459, 54)
			Me.editContatto1Note.TabIndex = 7
			Me.editContatto1Note.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editContatto1Note.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label34
			'
			Me.Label34.BackColor = System.Drawing.Color.Transparent
			Me.Label34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label34.Location = New System.Drawing.Point(8, 44)
			Me.Label34.Name = "Label34"
			Me.Label34.Size = New System.Drawing.Size(72, 16)
			Me.Label34.TabIndex = 40
			Me.Label34.Text = "Incarico:"
			'
			'editContatto1Incarico
			'
			Me.editContatto1Incarico.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editContatto1Incarico.Location = New System.Drawing.Point(109, 38)
			Me.editContatto1Incarico.MaxLength = 40
			Me.editContatto1Incarico.Name = "editContatto1Incarico"
			Me.editContatto1Incarico.Size = New System.Drawing.Size(351, 21)
			Me.editContatto1Incarico.TabIndex = 2
			Me.editContatto1Incarico.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editContatto1Incarico.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label35
			'
			Me.Label35.BackColor = System.Drawing.Color.Transparent
			Me.Label35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label35.Location = New System.Drawing.Point(8, 18)
			Me.Label35.Name = "Label35"
			Me.Label35.Size = New System.Drawing.Size(72, 16)
			Me.Label35.TabIndex = 38
			Me.Label35.Text = "Nome:"
			'
			'editContatto1Nome
			'
			Me.editContatto1Nome.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editContatto1Nome.Location = New System.Drawing.Point(109, 15)
			Me.editContatto1Nome.MaxLength = 50
			Me.editContatto1Nome.Name = "editContatto1Nome"
			Me.editContatto1Nome.Size = New System.Drawing.Size(459, 21)
			Me.editContatto1Nome.TabIndex = 1
			Me.editContatto1Nome.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editContatto1Nome.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label36
			'
			Me.Label36.BackColor = System.Drawing.Color.Transparent
			Me.Label36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label36.Location = New System.Drawing.Point(250, 87)
			Me.Label36.Name = "Label36"
			Me.Label36.Size = New System.Drawing.Size(43, 17)
			Me.Label36.TabIndex = 50
			Me.Label36.Text = "Email:"
			'
			'Label37
			'
			Me.Label37.BackColor = System.Drawing.Color.Transparent
			Me.Label37.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label37.Location = New System.Drawing.Point(8, 87)
			Me.Label37.Name = "Label37"
			Me.Label37.Size = New System.Drawing.Size(48, 17)
			Me.Label37.TabIndex = 48
			Me.Label37.Text = "Fax:"
			'
			'editContatto1Fax
			'
			Me.editContatto1Fax.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editContatto1Fax.Location = New System.Drawing.Point(109, 84)
			Me.editContatto1Fax.MaxLength = 25
			Me.editContatto1Fax.Name = "editContatto1Fax"
			Me.editContatto1Fax.Size = New System.Drawing.Size(134, 21)
			Me.editContatto1Fax.TabIndex = 5
			Me.editContatto1Fax.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editContatto1Fax.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label38
			'
			Me.Label38.BackColor = System.Drawing.Color.Transparent
			Me.Label38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label38.Location = New System.Drawing.Point(250, 64)
			Me.Label38.Name = "Label38"
			Me.Label38.Size = New System.Drawing.Size(72, 17)
			Me.Label38.TabIndex = 46
			Me.Label38.Text = "Telefono 2:"
			'
			'editContatto1Telefono2
			'
			Me.editContatto1Telefono2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editContatto1Telefono2.Location = New System.Drawing.Point(325, 61)
			Me.editContatto1Telefono2.MaxLength = 25
			Me.editContatto1Telefono2.Name = "editContatto1Telefono2"
			Me.editContatto1Telefono2.Size = New System.Drawing.Size(134, 21)
			Me.editContatto1Telefono2.TabIndex = 4
			Me.editContatto1Telefono2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editContatto1Telefono2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label39
			'
			Me.Label39.BackColor = System.Drawing.Color.Transparent
			Me.Label39.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label39.Location = New System.Drawing.Point(8, 64)
			Me.Label39.Name = "Label39"
			Me.Label39.Size = New System.Drawing.Size(79, 17)
			Me.Label39.TabIndex = 44
			Me.Label39.Text = "Telefono 1:"
			'
			'editContatto1Telefono1
			'
			Me.editContatto1Telefono1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editContatto1Telefono1.Location = New System.Drawing.Point(109, 61)
			Me.editContatto1Telefono1.MaxLength = 25
			Me.editContatto1Telefono1.Name = "editContatto1Telefono1"
			Me.editContatto1Telefono1.Size = New System.Drawing.Size(134, 21)
			Me.editContatto1Telefono1.TabIndex = 3
			Me.editContatto1Telefono1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editContatto1Telefono1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'tabBanca
			'
			Me.tabBanca.Controls.Add(Me.Label83)
			Me.tabBanca.Controls.Add(Me.editBIC)
			Me.tabBanca.Controls.Add(Me.Label77)
			Me.tabBanca.Controls.Add(Me.editIBAN)
			Me.tabBanca.Controls.Add(Me.editCIN_Paese)
			Me.tabBanca.Controls.Add(Me.Label25)
			Me.tabBanca.Controls.Add(Me.editCIN_EUR)
			Me.tabBanca.Controls.Add(Me.Label23)
			Me.tabBanca.Controls.Add(Me.editCIN)
			Me.tabBanca.Controls.Add(Me.Label20)
			Me.tabBanca.Controls.Add(Me.editCC)
			Me.tabBanca.Controls.Add(Me.Label21)
			Me.tabBanca.Controls.Add(Me.editCAB)
			Me.tabBanca.Controls.Add(Me.Label22)
			Me.tabBanca.Controls.Add(Me.editABI)
			Me.tabBanca.Controls.Add(Me.Label19)
			Me.tabBanca.Controls.Add(Me.editBanca)
			Me.tabBanca.Controls.Add(Me.Label24)
			Me.tabBanca.Key = "Banca"
			Me.tabBanca.Location = New System.Drawing.Point(1, 21)
			Me.tabBanca.Name = "tabBanca"
			Me.tabBanca.Size = New System.Drawing.Size(622, 346)
			Me.tabBanca.TabStop = True
			Me.tabBanca.Text = "&Banca"
			Me.tabBanca.Visible = False
			'
			'Label83
			'
			Me.Label83.AutoSize = True
			Me.Label83.BackColor = System.Drawing.Color.Transparent
			Me.Label83.Location = New System.Drawing.Point(8, 202)
			Me.Label83.Name = "Label83"
			Me.Label83.Size = New System.Drawing.Size(75, 13)
			Me.Label83.TabIndex = 64
			Me.Label83.Text = "BIC/SWIFT:"
			'
			'editBIC
			'
			Me.editBIC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
			Me.editBIC.Location = New System.Drawing.Point(109, 199)
			Me.editBIC.MaxLength = 15
			Me.editBIC.Name = "editBIC"
			Me.editBIC.Size = New System.Drawing.Size(122, 21)
			Me.editBIC.TabIndex = 8
			Me.editBIC.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editBIC.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label77
			'
			Me.Label77.BackColor = System.Drawing.Color.Transparent
			Me.Label77.Location = New System.Drawing.Point(8, 158)
			Me.Label77.Name = "Label77"
			Me.Label77.Size = New System.Drawing.Size(99, 17)
			Me.Label77.TabIndex = 62
			Me.Label77.Text = "IBAN:"
			'
			'editIBAN
			'
			Me.editIBAN.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.TextButton
			Me.editIBAN.ButtonText = "Elabora"
			Me.editIBAN.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
			Me.editIBAN.Location = New System.Drawing.Point(109, 153)
			Me.editIBAN.MaxLength = 34
			Me.editIBAN.Name = "editIBAN"
			Me.editIBAN.Size = New System.Drawing.Size(305, 21)
			Me.editIBAN.TabIndex = 6
			Me.editIBAN.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editIBAN.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'editCIN_Paese
			'
			Me.editCIN_Paese.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
			Me.editCIN_Paese.Location = New System.Drawing.Point(109, 130)
			Me.editCIN_Paese.MaxLength = 2
			Me.editCIN_Paese.Name = "editCIN_Paese"
			Me.editCIN_Paese.Size = New System.Drawing.Size(19, 21)
			Me.editCIN_Paese.TabIndex = 5
			Me.editCIN_Paese.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editCIN_Paese.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label25
			'
			Me.Label25.BackColor = System.Drawing.Color.Transparent
			Me.Label25.Location = New System.Drawing.Point(8, 133)
			Me.Label25.Name = "Label25"
			Me.Label25.Size = New System.Drawing.Size(72, 16)
			Me.Label25.TabIndex = 60
			Me.Label25.Text = "CIN Paese:"
			'
			'editCIN_EUR
			'
			Me.editCIN_EUR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
			Me.editCIN_EUR.Location = New System.Drawing.Point(109, 176)
			Me.editCIN_EUR.MaxLength = 2
			Me.editCIN_EUR.Name = "editCIN_EUR"
			Me.editCIN_EUR.Size = New System.Drawing.Size(19, 21)
			Me.editCIN_EUR.TabIndex = 7
			Me.editCIN_EUR.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editCIN_EUR.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label23
			'
			Me.Label23.BackColor = System.Drawing.Color.Transparent
			Me.Label23.Location = New System.Drawing.Point(8, 110)
			Me.Label23.Name = "Label23"
			Me.Label23.Size = New System.Drawing.Size(71, 16)
			Me.Label23.TabIndex = 58
			Me.Label23.Text = "CIN:"
			'
			'editCIN
			'
			Me.editCIN.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.TextButton
			Me.editCIN.ButtonText = "Elabora"
			Me.editCIN.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
			Me.editCIN.Location = New System.Drawing.Point(109, 107)
			Me.editCIN.MaxLength = 1
			Me.editCIN.Name = "editCIN"
			Me.editCIN.Size = New System.Drawing.Size(75, 21)
			Me.editCIN.TabIndex = 4
			Me.editCIN.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editCIN.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label20
			'
			Me.Label20.BackColor = System.Drawing.Color.Transparent
			Me.Label20.Location = New System.Drawing.Point(8, 87)
			Me.Label20.Name = "Label20"
			Me.Label20.Size = New System.Drawing.Size(99, 17)
			Me.Label20.TabIndex = 57
			Me.Label20.Text = "Conto corrente:"
			'
			'editCC
			'
			Me.editCC.Location = New System.Drawing.Point(109, 84)
			Me.editCC.MaxLength = 20
			Me.editCC.Name = "editCC"
			Me.editCC.Size = New System.Drawing.Size(147, 21)
			Me.editCC.TabIndex = 3
			Me.editCC.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editCC.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label21
			'
			Me.Label21.BackColor = System.Drawing.Color.Transparent
			Me.Label21.Location = New System.Drawing.Point(8, 64)
			Me.Label21.Name = "Label21"
			Me.Label21.Size = New System.Drawing.Size(69, 17)
			Me.Label21.TabIndex = 56
			Me.Label21.Text = "CAB:"
			'
			'editCAB
			'
			Me.editCAB.Location = New System.Drawing.Point(109, 61)
			Me.editCAB.MaxLength = 10
			Me.editCAB.Name = "editCAB"
			Me.editCAB.Size = New System.Drawing.Size(75, 21)
			Me.editCAB.TabIndex = 2
			Me.editCAB.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editCAB.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label22
			'
			Me.Label22.BackColor = System.Drawing.Color.Transparent
			Me.Label22.Location = New System.Drawing.Point(8, 44)
			Me.Label22.Name = "Label22"
			Me.Label22.Size = New System.Drawing.Size(71, 16)
			Me.Label22.TabIndex = 55
			Me.Label22.Text = "ABI:"
			'
			'editABI
			'
			Me.editABI.Location = New System.Drawing.Point(109, 38)
			Me.editABI.MaxLength = 10
			Me.editABI.Name = "editABI"
			Me.editABI.Size = New System.Drawing.Size(75, 21)
			Me.editABI.TabIndex = 1
			Me.editABI.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editABI.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label19
			'
			Me.Label19.BackColor = System.Drawing.Color.Transparent
			Me.Label19.Location = New System.Drawing.Point(8, 19)
			Me.Label19.Name = "Label19"
			Me.Label19.Size = New System.Drawing.Size(95, 16)
			Me.Label19.TabIndex = 54
			Me.Label19.Text = "Banca app.:"
			'
			'editBanca
			'
			Me.editBanca.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
			Me.editBanca.Location = New System.Drawing.Point(109, 15)
			Me.editBanca.MaxLength = 100
			Me.editBanca.Name = "editBanca"
			Me.editBanca.Size = New System.Drawing.Size(451, 21)
			Me.editBanca.TabIndex = 0
			Me.editBanca.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editBanca.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label24
			'
			Me.Label24.BackColor = System.Drawing.Color.Transparent
			Me.Label24.Location = New System.Drawing.Point(8, 179)
			Me.Label24.Name = "Label24"
			Me.Label24.Size = New System.Drawing.Size(64, 16)
			Me.Label24.TabIndex = 59
			Me.Label24.Text = "CIN EUR:"
			'
			'tabNote
			'
			Me.tabNote.Controls.Add(Me.gbNoteImportanti)
			Me.tabNote.Controls.Add(Me.gbNote)
			Me.tabNote.Key = "Note"
			Me.tabNote.Location = New System.Drawing.Point(1, 21)
			Me.tabNote.Name = "tabNote"
			Me.tabNote.Size = New System.Drawing.Size(622, 346)
			Me.tabNote.TabStop = True
			Me.tabNote.Text = "&Note"
			Me.tabNote.Visible = False
			'
			'gbNoteImportanti
			'
			Me.gbNoteImportanti.BackColor = System.Drawing.Color.Transparent
			Me.gbNoteImportanti.Controls.Add(Me.editNoteImportanti)
			Me.gbNoteImportanti.Dock = System.Windows.Forms.DockStyle.Fill
			Me.gbNoteImportanti.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.gbNoteImportanti.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
			Me.gbNoteImportanti.Location = New System.Drawing.Point(0, 168)
			Me.gbNoteImportanti.Name = "gbNoteImportanti"
			Me.gbNoteImportanti.Size = New System.Drawing.Size(622, 178)
			Me.gbNoteImportanti.TabIndex = 1
			Me.gbNoteImportanti.Text = "Note importanti:"
			Me.gbNoteImportanti.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'editNoteImportanti
			'
			Me.editNoteImportanti.AcceptsReturn = True
			Me.editNoteImportanti.Anchor = CType((((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top) _
																	Or System.Windows.Forms.AnchorStyles.Right) _
																	Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
			Me.editNoteImportanti.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editNoteImportanti.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editNoteImportanti.Location = New System.Drawing.Point(8, 16)
			Me.editNoteImportanti.Multiline = True
			Me.editNoteImportanti.Name = "editNoteImportanti"
			Me.editNoteImportanti.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
			Me.editNoteImportanti.Size = New System.Drawing.Size(608, 153)
			Me.editNoteImportanti.TabIndex = 0
			Me.editNoteImportanti.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editNoteImportanti.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'gbNote
			'
			Me.gbNote.BackColor = System.Drawing.Color.Transparent
			Me.gbNote.Controls.Add(Me.editNote)
			Me.gbNote.Dock = System.Windows.Forms.DockStyle.Top
			Me.gbNote.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.gbNote.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
			Me.gbNote.Location = New System.Drawing.Point(0, 0)
			Me.gbNote.Name = "gbNote"
			Me.gbNote.Size = New System.Drawing.Size(622, 168)
			Me.gbNote.TabIndex = 0
			Me.gbNote.Text = "Note:"
			Me.gbNote.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'editNote
			'
			Me.editNote.AcceptsReturn = True
			Me.editNote.Anchor = CType((((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top) _
																	Or System.Windows.Forms.AnchorStyles.Right) _
																	Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
			Me.editNote.ButtonFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editNote.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editNote.Location = New System.Drawing.Point(8, 16)
			Me.editNote.Multiline = True
			Me.editNote.Name = "editNote"
			Me.editNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
			Me.editNote.Size = New System.Drawing.Size(608, 139)
			Me.editNote.TabIndex = 0
			Me.editNote.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editNote.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'tabIndirizzi
			'
			Me.tabIndirizzi.Controls.Add(Me.UiGroupBox8)
			Me.tabIndirizzi.Controls.Add(Me.UiGroupBox7)
			Me.tabIndirizzi.Key = "Indirizzi"
			Me.tabIndirizzi.Location = New System.Drawing.Point(1, 21)
			Me.tabIndirizzi.Name = "tabIndirizzi"
			Me.tabIndirizzi.Size = New System.Drawing.Size(622, 346)
			Me.tabIndirizzi.TabStop = True
			Me.tabIndirizzi.Text = "&Indirizzi"
			Me.tabIndirizzi.Visible = False
			'
			'UiGroupBox8
			'
			Me.UiGroupBox8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top) _
																	Or System.Windows.Forms.AnchorStyles.Right) _
																	Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
			Me.UiGroupBox8.BackColor = System.Drawing.Color.Transparent
			Me.UiGroupBox8.Controls.Add(Me.grdIndirizzi)
			Me.UiGroupBox8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.UiGroupBox8.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
			Me.UiGroupBox8.Location = New System.Drawing.Point(8, 3)
			Me.UiGroupBox8.Name = "UiGroupBox8"
			Me.UiGroupBox8.Size = New System.Drawing.Size(608, 255)
			Me.UiGroupBox8.TabIndex = 8
			Me.UiGroupBox8.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'grdIndirizzi
			'
			Me.grdIndirizzi.DataSource = Nothing
			Me.grdIndirizzi.Dock = System.Windows.Forms.DockStyle.Fill
			Me.grdIndirizzi.Font = New System.Drawing.Font("Verdana", 8.25!)
			Me.grdIndirizzi.Location = New System.Drawing.Point(0, 0)
			Me.grdIndirizzi.Name = "grdIndirizzi"
			Me.grdIndirizzi.ReadOnly = False
			Me.grdIndirizzi.Size = New System.Drawing.Size(608, 255)
			Me.grdIndirizzi.TabIndex = 1
			Me.grdIndirizzi.ViewsTag = Nothing
			'
			'UiGroupBox7
			'
			Me.UiGroupBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
			Me.UiGroupBox7.BackColor = System.Drawing.Color.Transparent
			Me.UiGroupBox7.Controls.Add(Me.lblIndirizzoPredefinito)
			Me.UiGroupBox7.Controls.Add(Me.Label78)
			Me.UiGroupBox7.Controls.Add(Me.btnSvuotaIndirizzo)
			Me.UiGroupBox7.Controls.Add(Me.editIndirizzoPredefinito)
			Me.UiGroupBox7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.UiGroupBox7.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
			Me.UiGroupBox7.Location = New System.Drawing.Point(3, 264)
			Me.UiGroupBox7.Name = "UiGroupBox7"
			Me.UiGroupBox7.Size = New System.Drawing.Size(616, 79)
			Me.UiGroupBox7.TabIndex = 7
			Me.UiGroupBox7.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'lblIndirizzoPredefinito
			'
			Me.lblIndirizzoPredefinito.AllowDrop = True
			Me.lblIndirizzoPredefinito.BackColor = System.Drawing.Color.Transparent
			Me.lblIndirizzoPredefinito.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
			Me.lblIndirizzoPredefinito.Font = New System.Drawing.Font("Verdana", 8.25!)
			Me.lblIndirizzoPredefinito.ForeColor = System.Drawing.SystemColors.ControlText
			Me.lblIndirizzoPredefinito.Location = New System.Drawing.Point(212, 0)
			Me.lblIndirizzoPredefinito.Name = "lblIndirizzoPredefinito"
			Me.lblIndirizzoPredefinito.Size = New System.Drawing.Size(308, 73)
			Me.lblIndirizzoPredefinito.TabIndex = 2
			Me.lblIndirizzoPredefinito.Text = resources.GetString("lblIndirizzoPredefinito.Text")
			'
			'Label78
			'
			Me.Label78.AutoSize = True
			Me.Label78.BackColor = System.Drawing.Color.Transparent
			Me.Label78.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label78.Location = New System.Drawing.Point(2, 1)
			Me.Label78.Name = "Label78"
			Me.Label78.Size = New System.Drawing.Size(204, 13)
			Me.Label78.TabIndex = 3
			Me.Label78.Text = "Indirizzo di spedizione predefinito:"
			'
			'btnSvuotaIndirizzo
			'
			Me.btnSvuotaIndirizzo.Font = New System.Drawing.Font("Verdana", 8.25!)
			Me.btnSvuotaIndirizzo.Location = New System.Drawing.Point(526, 0)
			Me.btnSvuotaIndirizzo.Name = "btnSvuotaIndirizzo"
			Me.btnSvuotaIndirizzo.Size = New System.Drawing.Size(87, 73)
			Me.btnSvuotaIndirizzo.TabIndex = 5
			Me.btnSvuotaIndirizzo.TabStop = False
			Me.btnSvuotaIndirizzo.Text = "&Rimuovi indirizzo predefinito"
			Me.btnSvuotaIndirizzo.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'editIndirizzoPredefinito
			'
			Me.editIndirizzoPredefinito.DecimalDigits = 0
			Me.editIndirizzoPredefinito.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editIndirizzoPredefinito.Location = New System.Drawing.Point(298, 31)
			Me.editIndirizzoPredefinito.Name = "editIndirizzoPredefinito"
			Me.editIndirizzoPredefinito.NullBehavior = Janus.Windows.GridEX.NumericEditNullBehavior.ConvertEmptyToNull
			Me.editIndirizzoPredefinito.Size = New System.Drawing.Size(97, 21)
			Me.editIndirizzoPredefinito.TabIndex = 4
			Me.editIndirizzoPredefinito.TabStop = False
			Me.editIndirizzoPredefinito.Text = "0"
			Me.editIndirizzoPredefinito.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
			Me.editIndirizzoPredefinito.Value = 0
			Me.editIndirizzoPredefinito.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int64
			Me.editIndirizzoPredefinito.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'tabVendita
			'
			Me.tabVendita.Controls.Add(Me.UiGroupBox9)
			Me.tabVendita.Controls.Add(Me.gbInsoluti)
			Me.tabVendita.Controls.Add(Me.gbFatturato)
			Me.tabVendita.Controls.Add(Me.gbUltime)
			Me.tabVendita.Controls.Add(Me.UiGroupBox1)
			Me.tabVendita.Controls.Add(Me.gbPredefiniti)
			Me.tabVendita.Key = "Vendita"
			Me.tabVendita.Location = New System.Drawing.Point(1, 21)
			Me.tabVendita.Name = "tabVendita"
			Me.tabVendita.Size = New System.Drawing.Size(622, 346)
			Me.tabVendita.TabStop = True
			Me.tabVendita.Text = "&Vendita"
			Me.tabVendita.Visible = False
			'
			'UiGroupBox9
			'
			Me.UiGroupBox9.BackColor = System.Drawing.Color.Transparent
			Me.UiGroupBox9.Controls.Add(Me.dataDichiarazione)
			Me.UiGroupBox9.Controls.Add(Me.editDichiarazioneIntento)
			Me.UiGroupBox9.Controls.Add(Me.Label85)
			Me.UiGroupBox9.Controls.Add(Me.editRifAmministrazione)
			Me.UiGroupBox9.Controls.Add(Me.Label84)
			Me.UiGroupBox9.Controls.Add(Me.editIndicePA)
			Me.UiGroupBox9.Controls.Add(Me.Label82)
			Me.UiGroupBox9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.UiGroupBox9.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
			Me.UiGroupBox9.Location = New System.Drawing.Point(240, 139)
			Me.UiGroupBox9.Name = "UiGroupBox9"
			Me.UiGroupBox9.Size = New System.Drawing.Size(352, 148)
			Me.UiGroupBox9.TabIndex = 10
			Me.UiGroupBox9.Text = "Fatturazione Elettronica"
			Me.UiGroupBox9.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'dataDichiarazione
			'
			Me.dataDichiarazione.AutoSize = True
			Me.dataDichiarazione.BackColor = System.Drawing.Color.Transparent
			Me.dataDichiarazione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.dataDichiarazione.Location = New System.Drawing.Point(117, 88)
			Me.dataDichiarazione.Name = "dataDichiarazione"
			Me.dataDichiarazione.Size = New System.Drawing.Size(0, 13)
			Me.dataDichiarazione.TabIndex = 85
			'
			'editDichiarazioneIntento
			'
			Me.editDichiarazioneIntento.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
			Me.editDichiarazioneIntento.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editDichiarazioneIntento.Location = New System.Drawing.Point(120, 63)
			Me.editDichiarazioneIntento.MaxLength = 200
			Me.editDichiarazioneIntento.Name = "editDichiarazioneIntento"
			Me.editDichiarazioneIntento.Size = New System.Drawing.Size(225, 22)
			Me.editDichiarazioneIntento.TabIndex = 2
			Me.editDichiarazioneIntento.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editDichiarazioneIntento.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label85
			'
			Me.Label85.AutoSize = True
			Me.Label85.BackColor = System.Drawing.Color.Transparent
			Me.Label85.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label85.Location = New System.Drawing.Point(8, 68)
			Me.Label85.Name = "Label85"
			Me.Label85.Size = New System.Drawing.Size(112, 13)
			Me.Label85.TabIndex = 84
			Me.Label85.Text = "Dichiaraz. intento:"
			'
			'editRifAmministrazione
			'
			Me.editRifAmministrazione.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
			Me.editRifAmministrazione.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editRifAmministrazione.Location = New System.Drawing.Point(120, 39)
			Me.editRifAmministrazione.MaxLength = 20
			Me.editRifAmministrazione.Name = "editRifAmministrazione"
			Me.editRifAmministrazione.Size = New System.Drawing.Size(151, 22)
			Me.editRifAmministrazione.TabIndex = 1
			Me.editRifAmministrazione.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editRifAmministrazione.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label84
			'
			Me.Label84.AutoSize = True
			Me.Label84.BackColor = System.Drawing.Color.Transparent
			Me.Label84.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label84.Location = New System.Drawing.Point(8, 44)
			Me.Label84.Name = "Label84"
			Me.Label84.Size = New System.Drawing.Size(109, 13)
			Me.Label84.TabIndex = 82
			Me.Label84.Text = "Rif. Amministraz.:"
			'
			'editIndicePA
			'
			Me.editIndicePA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
			Me.editIndicePA.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editIndicePA.Location = New System.Drawing.Point(120, 15)
			Me.editIndicePA.MaxLength = 7
			Me.editIndicePA.Name = "editIndicePA"
			Me.editIndicePA.Size = New System.Drawing.Size(97, 22)
			Me.editIndicePA.TabIndex = 0
			Me.editIndicePA.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editIndicePA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label82
			'
			Me.Label82.AutoSize = True
			Me.Label82.BackColor = System.Drawing.Color.Transparent
			Me.Label82.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label82.Location = New System.Drawing.Point(8, 20)
			Me.Label82.Name = "Label82"
			Me.Label82.Size = New System.Drawing.Size(112, 13)
			Me.Label82.TabIndex = 80
			Me.Label82.Text = "Cod. Destinatario:"
			'
			'gbInsoluti
			'
			Me.gbInsoluti.BackColor = System.Drawing.Color.Transparent
			Me.gbInsoluti.Controls.Add(Me.editInsolutiPrecedente)
			Me.gbInsoluti.Controls.Add(Me.Label40)
			Me.gbInsoluti.Controls.Add(Me.editNumInsolutiPrecedente)
			Me.gbInsoluti.Controls.Add(Me.Label41)
			Me.gbInsoluti.Controls.Add(Me.Label42)
			Me.gbInsoluti.Controls.Add(Me.editNumInsolutiCorrente)
			Me.gbInsoluti.Controls.Add(Me.Label43)
			Me.gbInsoluti.Controls.Add(Me.editInsolutiCorrente)
			Me.gbInsoluti.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.gbInsoluti.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
			Me.gbInsoluti.Location = New System.Drawing.Point(240, 70)
			Me.gbInsoluti.Name = "gbInsoluti"
			Me.gbInsoluti.Size = New System.Drawing.Size(352, 63)
			Me.gbInsoluti.TabIndex = 9
			Me.gbInsoluti.Text = "Insoluti"
			Me.gbInsoluti.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'editInsolutiPrecedente
			'
			Me.editInsolutiPrecedente.DecimalDigits = 2
			Me.editInsolutiPrecedente.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editInsolutiPrecedente.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
			Me.editInsolutiPrecedente.Location = New System.Drawing.Point(120, 38)
			Me.editInsolutiPrecedente.Name = "editInsolutiPrecedente"
			Me.editInsolutiPrecedente.Size = New System.Drawing.Size(97, 21)
			Me.editInsolutiPrecedente.TabIndex = 2
			Me.editInsolutiPrecedente.Text = "0,00 €"
			Me.editInsolutiPrecedente.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
			Me.editInsolutiPrecedente.Value = New Decimal(New Integer() {0, 0, 0, 0})
			Me.editInsolutiPrecedente.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label40
			'
			Me.Label40.BackColor = System.Drawing.Color.Transparent
			Me.Label40.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label40.Location = New System.Drawing.Point(232, 41)
			Me.Label40.Name = "Label40"
			Me.Label40.Size = New System.Drawing.Size(57, 16)
			Me.Label40.TabIndex = 93
			Me.Label40.Text = "Numero:"
			'
			'editNumInsolutiPrecedente
			'
			Me.editNumInsolutiPrecedente.DecimalDigits = 0
			Me.editNumInsolutiPrecedente.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editNumInsolutiPrecedente.Location = New System.Drawing.Point(291, 38)
			Me.editNumInsolutiPrecedente.Name = "editNumInsolutiPrecedente"
			Me.editNumInsolutiPrecedente.Size = New System.Drawing.Size(54, 21)
			Me.editNumInsolutiPrecedente.TabIndex = 3
			Me.editNumInsolutiPrecedente.Text = "0"
			Me.editNumInsolutiPrecedente.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
			Me.editNumInsolutiPrecedente.Value = CType(0, Short)
			Me.editNumInsolutiPrecedente.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int16
			Me.editNumInsolutiPrecedente.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label41
			'
			Me.Label41.BackColor = System.Drawing.Color.Transparent
			Me.Label41.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label41.Location = New System.Drawing.Point(8, 41)
			Me.Label41.Name = "Label41"
			Me.Label41.Size = New System.Drawing.Size(109, 16)
			Me.Label41.TabIndex = 91
			Me.Label41.Text = "Anno precedente:"
			'
			'Label42
			'
			Me.Label42.BackColor = System.Drawing.Color.Transparent
			Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label42.Location = New System.Drawing.Point(232, 18)
			Me.Label42.Name = "Label42"
			Me.Label42.Size = New System.Drawing.Size(57, 16)
			Me.Label42.TabIndex = 90
			Me.Label42.Text = "Numero:"
			'
			'editNumInsolutiCorrente
			'
			Me.editNumInsolutiCorrente.DecimalDigits = 0
			Me.editNumInsolutiCorrente.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editNumInsolutiCorrente.Location = New System.Drawing.Point(291, 15)
			Me.editNumInsolutiCorrente.Name = "editNumInsolutiCorrente"
			Me.editNumInsolutiCorrente.Size = New System.Drawing.Size(54, 21)
			Me.editNumInsolutiCorrente.TabIndex = 1
			Me.editNumInsolutiCorrente.Text = "0"
			Me.editNumInsolutiCorrente.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
			Me.editNumInsolutiCorrente.Value = CType(0, Short)
			Me.editNumInsolutiCorrente.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int16
			Me.editNumInsolutiCorrente.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label43
			'
			Me.Label43.BackColor = System.Drawing.Color.Transparent
			Me.Label43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label43.Location = New System.Drawing.Point(8, 18)
			Me.Label43.Name = "Label43"
			Me.Label43.Size = New System.Drawing.Size(102, 16)
			Me.Label43.TabIndex = 88
			Me.Label43.Text = "Anno corrente:"
			'
			'editInsolutiCorrente
			'
			Me.editInsolutiCorrente.DecimalDigits = 2
			Me.editInsolutiCorrente.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editInsolutiCorrente.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
			Me.editInsolutiCorrente.Location = New System.Drawing.Point(120, 15)
			Me.editInsolutiCorrente.Name = "editInsolutiCorrente"
			Me.editInsolutiCorrente.Size = New System.Drawing.Size(97, 21)
			Me.editInsolutiCorrente.TabIndex = 0
			Me.editInsolutiCorrente.Text = "0,00 €"
			Me.editInsolutiCorrente.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
			Me.editInsolutiCorrente.Value = New Decimal(New Integer() {0, 0, 0, 0})
			Me.editInsolutiCorrente.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'gbFatturato
			'
			Me.gbFatturato.BackColor = System.Drawing.Color.Transparent
			Me.gbFatturato.Controls.Add(Me.Label44)
			Me.gbFatturato.Controls.Add(Me.editFatturePrecedente)
			Me.gbFatturato.Controls.Add(Me.Label45)
			Me.gbFatturato.Controls.Add(Me.editFatturatoPrecedente)
			Me.gbFatturato.Controls.Add(Me.Label46)
			Me.gbFatturato.Controls.Add(Me.editFattureCorrente)
			Me.gbFatturato.Controls.Add(Me.Label47)
			Me.gbFatturato.Controls.Add(Me.editFatturatoCorrente)
			Me.gbFatturato.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.gbFatturato.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
			Me.gbFatturato.Location = New System.Drawing.Point(240, 0)
			Me.gbFatturato.Name = "gbFatturato"
			Me.gbFatturato.Size = New System.Drawing.Size(352, 63)
			Me.gbFatturato.TabIndex = 8
			Me.gbFatturato.Text = "Fatturato"
			Me.gbFatturato.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'Label44
			'
			Me.Label44.BackColor = System.Drawing.Color.Transparent
			Me.Label44.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label44.Location = New System.Drawing.Point(232, 41)
			Me.Label44.Name = "Label44"
			Me.Label44.Size = New System.Drawing.Size(52, 16)
			Me.Label44.TabIndex = 86
			Me.Label44.Text = "Fatture:"
			'
			'editFatturePrecedente
			'
			Me.editFatturePrecedente.DecimalDigits = 0
			Me.editFatturePrecedente.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editFatturePrecedente.Location = New System.Drawing.Point(291, 38)
			Me.editFatturePrecedente.Name = "editFatturePrecedente"
			Me.editFatturePrecedente.Size = New System.Drawing.Size(54, 21)
			Me.editFatturePrecedente.TabIndex = 3
			Me.editFatturePrecedente.Text = "0"
			Me.editFatturePrecedente.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
			Me.editFatturePrecedente.Value = CType(0, Short)
			Me.editFatturePrecedente.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int16
			Me.editFatturePrecedente.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label45
			'
			Me.Label45.BackColor = System.Drawing.Color.Transparent
			Me.Label45.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label45.Location = New System.Drawing.Point(8, 41)
			Me.Label45.Name = "Label45"
			Me.Label45.Size = New System.Drawing.Size(109, 16)
			Me.Label45.TabIndex = 84
			Me.Label45.Text = "Anno precedente:"
			'
			'editFatturatoPrecedente
			'
			Me.editFatturatoPrecedente.DecimalDigits = 2
			Me.editFatturatoPrecedente.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editFatturatoPrecedente.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
			Me.editFatturatoPrecedente.Location = New System.Drawing.Point(120, 38)
			Me.editFatturatoPrecedente.Name = "editFatturatoPrecedente"
			Me.editFatturatoPrecedente.Size = New System.Drawing.Size(97, 21)
			Me.editFatturatoPrecedente.TabIndex = 2
			Me.editFatturatoPrecedente.Text = "0,00 €"
			Me.editFatturatoPrecedente.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
			Me.editFatturatoPrecedente.Value = New Decimal(New Integer() {0, 0, 0, 0})
			Me.editFatturatoPrecedente.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label46
			'
			Me.Label46.BackColor = System.Drawing.Color.Transparent
			Me.Label46.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label46.Location = New System.Drawing.Point(232, 18)
			Me.Label46.Name = "Label46"
			Me.Label46.Size = New System.Drawing.Size(52, 16)
			Me.Label46.TabIndex = 82
			Me.Label46.Text = "Fatture:"
			'
			'editFattureCorrente
			'
			Me.editFattureCorrente.DecimalDigits = 0
			Me.editFattureCorrente.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editFattureCorrente.Location = New System.Drawing.Point(291, 15)
			Me.editFattureCorrente.Name = "editFattureCorrente"
			Me.editFattureCorrente.Size = New System.Drawing.Size(54, 21)
			Me.editFattureCorrente.TabIndex = 1
			Me.editFattureCorrente.Text = "0"
			Me.editFattureCorrente.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
			Me.editFattureCorrente.Value = CType(0, Short)
			Me.editFattureCorrente.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int16
			Me.editFattureCorrente.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label47
			'
			Me.Label47.BackColor = System.Drawing.Color.Transparent
			Me.Label47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label47.Location = New System.Drawing.Point(8, 18)
			Me.Label47.Name = "Label47"
			Me.Label47.Size = New System.Drawing.Size(102, 16)
			Me.Label47.TabIndex = 80
			Me.Label47.Text = "Anno corrente:"
			'
			'editFatturatoCorrente
			'
			Me.editFatturatoCorrente.DecimalDigits = 2
			Me.editFatturatoCorrente.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editFatturatoCorrente.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
			Me.editFatturatoCorrente.Location = New System.Drawing.Point(120, 15)
			Me.editFatturatoCorrente.Name = "editFatturatoCorrente"
			Me.editFatturatoCorrente.Size = New System.Drawing.Size(97, 21)
			Me.editFatturatoCorrente.TabIndex = 0
			Me.editFatturatoCorrente.Text = "0,00 €"
			Me.editFatturatoCorrente.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
			Me.editFatturatoCorrente.Value = New Decimal(New Integer() {0, 0, 0, 0})
			Me.editFatturatoCorrente.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'gbUltime
			'
			Me.gbUltime.BackColor = System.Drawing.Color.Transparent
			Me.gbUltime.Controls.Add(Me.Label48)
			Me.gbUltime.Controls.Add(Me.editUltimoInsoluto)
			Me.gbUltime.Controls.Add(Me.Label49)
			Me.gbUltime.Controls.Add(Me.editUltimoPagamento)
			Me.gbUltime.Controls.Add(Me.Label50)
			Me.gbUltime.Controls.Add(Me.editUltimaFattura)
			Me.gbUltime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.gbUltime.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
			Me.gbUltime.Location = New System.Drawing.Point(0, 228)
			Me.gbUltime.Name = "gbUltime"
			Me.gbUltime.Size = New System.Drawing.Size(226, 104)
			Me.gbUltime.TabIndex = 7
			Me.gbUltime.Text = "Ultime operazioni"
			Me.gbUltime.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'Label48
			'
			Me.Label48.BackColor = System.Drawing.Color.Transparent
			Me.Label48.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label48.Location = New System.Drawing.Point(8, 64)
			Me.Label48.Name = "Label48"
			Me.Label48.Size = New System.Drawing.Size(72, 17)
			Me.Label48.TabIndex = 104
			Me.Label48.Text = "Insoluto:"
			'
			'editUltimoInsoluto
			'
			Me.editUltimoInsoluto.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
			Me.editUltimoInsoluto.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
			Me.editUltimoInsoluto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editUltimoInsoluto.IsNullDate = True
			Me.editUltimoInsoluto.Location = New System.Drawing.Point(84, 61)
			Me.editUltimoInsoluto.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Enabled
			Me.editUltimoInsoluto.Name = "editUltimoInsoluto"
			Me.editUltimoInsoluto.Nullable = True
			Me.editUltimoInsoluto.NullButtonText = "Nessuna"
			Me.editUltimoInsoluto.ShowNullButton = True
			Me.editUltimoInsoluto.Size = New System.Drawing.Size(135, 21)
			Me.editUltimoInsoluto.TabIndex = 2
			Me.editUltimoInsoluto.TodayButtonText = "Oggi"
			Me.editUltimoInsoluto.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
			'
			'Label49
			'
			Me.Label49.BackColor = System.Drawing.Color.Transparent
			Me.Label49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label49.Location = New System.Drawing.Point(8, 41)
			Me.Label49.Name = "Label49"
			Me.Label49.Size = New System.Drawing.Size(76, 17)
			Me.Label49.TabIndex = 102
			Me.Label49.Text = "Pagamento:"
			'
			'editUltimoPagamento
			'
			Me.editUltimoPagamento.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
			Me.editUltimoPagamento.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
			Me.editUltimoPagamento.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editUltimoPagamento.Location = New System.Drawing.Point(84, 38)
			Me.editUltimoPagamento.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Enabled
			Me.editUltimoPagamento.Name = "editUltimoPagamento"
			Me.editUltimoPagamento.Nullable = True
			Me.editUltimoPagamento.NullButtonText = "Nessuna"
			Me.editUltimoPagamento.ShowNullButton = True
			Me.editUltimoPagamento.Size = New System.Drawing.Size(135, 21)
			Me.editUltimoPagamento.TabIndex = 1
			Me.editUltimoPagamento.TodayButtonText = "Oggi"
			Me.editUltimoPagamento.Value = New Date(2001, 2, 1, 0, 0, 0, 0)
			Me.editUltimoPagamento.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
			'
			'Label50
			'
			Me.Label50.BackColor = System.Drawing.Color.Transparent
			Me.Label50.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label50.Location = New System.Drawing.Point(8, 18)
			Me.Label50.Name = "Label50"
			Me.Label50.Size = New System.Drawing.Size(72, 17)
			Me.Label50.TabIndex = 100
			Me.Label50.Text = "Fattura:"
			'
			'editUltimaFattura
			'
			Me.editUltimaFattura.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
			Me.editUltimaFattura.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
			Me.editUltimaFattura.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editUltimaFattura.Location = New System.Drawing.Point(84, 15)
			Me.editUltimaFattura.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Enabled
			Me.editUltimaFattura.Name = "editUltimaFattura"
			Me.editUltimaFattura.Nullable = True
			Me.editUltimaFattura.NullButtonText = "Nessuna"
			Me.editUltimaFattura.ShowNullButton = True
			Me.editUltimaFattura.Size = New System.Drawing.Size(135, 21)
			Me.editUltimaFattura.TabIndex = 0
			Me.editUltimaFattura.TodayButtonText = "Oggi"
			Me.editUltimaFattura.Value = New Date(2001, 2, 1, 0, 0, 0, 0)
			Me.editUltimaFattura.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
			'
			'UiGroupBox1
			'
			Me.UiGroupBox1.BackColor = System.Drawing.Color.Transparent
			Me.UiGroupBox1.Controls.Add(Me.Label51)
			Me.UiGroupBox1.Controls.Add(Me.editContoVendita)
			Me.UiGroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
			Me.UiGroupBox1.Location = New System.Drawing.Point(0, 185)
			Me.UiGroupBox1.Name = "UiGroupBox1"
			Me.UiGroupBox1.Size = New System.Drawing.Size(226, 43)
			Me.UiGroupBox1.TabIndex = 6
			Me.UiGroupBox1.Text = "Piano dei conti"
			Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'Label51
			'
			Me.Label51.BackColor = System.Drawing.Color.Transparent
			Me.Label51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label51.Location = New System.Drawing.Point(8, 18)
			Me.Label51.Name = "Label51"
			Me.Label51.Size = New System.Drawing.Size(64, 16)
			Me.Label51.TabIndex = 80
			Me.Label51.Text = "Conto:"
			'
			'editContoVendita
			'
			Me.editContoVendita.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
			Me.editContoVendita.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editContoVendita.Location = New System.Drawing.Point(84, 15)
			Me.editContoVendita.Name = "editContoVendita"
			Me.editContoVendita.Size = New System.Drawing.Size(135, 21)
			Me.editContoVendita.TabIndex = 0
			Me.editContoVendita.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editContoVendita.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'gbPredefiniti
			'
			Me.gbPredefiniti.BackColor = System.Drawing.Color.Transparent
			Me.gbPredefiniti.Controls.Add(Me.cboCausaleIVAVendita)
			Me.gbPredefiniti.Controls.Add(Me.Label79)
			Me.gbPredefiniti.Controls.Add(Me.Label52)
			Me.gbPredefiniti.Controls.Add(Me.editSconto)
			Me.gbPredefiniti.Controls.Add(Me.Label53)
			Me.gbPredefiniti.Controls.Add(Me.editFido)
			Me.gbPredefiniti.Controls.Add(Me.cboListino)
			Me.gbPredefiniti.Controls.Add(Me.cboCategoria)
			Me.gbPredefiniti.Controls.Add(Me.Label54)
			Me.gbPredefiniti.Controls.Add(Me.Label55)
			Me.gbPredefiniti.Controls.Add(Me.cboAgente)
			Me.gbPredefiniti.Controls.Add(Me.cboPagamento)
			Me.gbPredefiniti.Controls.Add(Me.Label56)
			Me.gbPredefiniti.Controls.Add(Me.Label57)
			Me.gbPredefiniti.Controls.Add(Me.editIdVendita)
			Me.gbPredefiniti.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.gbPredefiniti.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
			Me.gbPredefiniti.Location = New System.Drawing.Point(0, 0)
			Me.gbPredefiniti.Name = "gbPredefiniti"
			Me.gbPredefiniti.Size = New System.Drawing.Size(234, 178)
			Me.gbPredefiniti.TabIndex = 5
			Me.gbPredefiniti.Text = "Valori predefiniti"
			Me.gbPredefiniti.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'cboCausaleIVAVendita
			'
			Me.cboCausaleIVAVendita.Feature = Nothing
			Me.cboCausaleIVAVendita.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.cboCausaleIVAVendita.Location = New System.Drawing.Point(95, 107)
			Me.cboCausaleIVAVendita.Name = "cboCausaleIVAVendita"
			Me.cboCausaleIVAVendita.Size = New System.Drawing.Size(135, 21)
			Me.cboCausaleIVAVendita.Sorted = True
			Me.cboCausaleIVAVendita.TabIndex = 4
			Me.cboCausaleIVAVendita.UpdateDataBase = True
			Me.cboCausaleIVAVendita.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'Label79
			'
			Me.Label79.BackColor = System.Drawing.Color.Transparent
			Me.Label79.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label79.Location = New System.Drawing.Point(8, 110)
			Me.Label79.Name = "Label79"
			Me.Label79.Size = New System.Drawing.Size(88, 17)
			Me.Label79.TabIndex = 82
			Me.Label79.Text = "Causale IVA:"
			'
			'Label52
			'
			Me.Label52.BackColor = System.Drawing.Color.Transparent
			Me.Label52.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label52.Location = New System.Drawing.Point(8, 156)
			Me.Label52.Name = "Label52"
			Me.Label52.Size = New System.Drawing.Size(56, 16)
			Me.Label52.TabIndex = 79
			Me.Label52.Text = "Sconto:"
			'
			'editSconto
			'
			Me.editSconto.DecimalDigits = 2
			Me.editSconto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editSconto.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percentage
			Me.editSconto.Location = New System.Drawing.Point(95, 153)
			Me.editSconto.Name = "editSconto"
			Me.editSconto.Size = New System.Drawing.Size(80, 21)
			Me.editSconto.TabIndex = 6
			Me.editSconto.Text = "0,00%"
			Me.editSconto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
			Me.editSconto.Value = New Decimal(New Integer() {0, 0, 0, 0})
			Me.editSconto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label53
			'
			Me.Label53.BackColor = System.Drawing.Color.Transparent
			Me.Label53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label53.Location = New System.Drawing.Point(8, 133)
			Me.Label53.Name = "Label53"
			Me.Label53.Size = New System.Drawing.Size(40, 16)
			Me.Label53.TabIndex = 78
			Me.Label53.Text = "Fido:"
			'
			'editFido
			'
			Me.editFido.DecimalDigits = 2
			Me.editFido.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editFido.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
			Me.editFido.Location = New System.Drawing.Point(95, 130)
			Me.editFido.Name = "editFido"
			Me.editFido.Size = New System.Drawing.Size(80, 21)
			Me.editFido.TabIndex = 5
			Me.editFido.Text = "0,00 €"
			Me.editFido.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
			Me.editFido.Value = New Decimal(New Integer() {0, 0, 0, 0})
			Me.editFido.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'cboListino
			'
			Me.cboListino.Feature = Nothing
			Me.cboListino.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.cboListino.Location = New System.Drawing.Point(95, 38)
			Me.cboListino.Name = "cboListino"
			Me.cboListino.Size = New System.Drawing.Size(135, 21)
			Me.cboListino.Sorted = True
			Me.cboListino.TabIndex = 1
			Me.cboListino.UpdateDataBase = True
			Me.cboListino.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'cboCategoria
			'
			Me.cboCategoria.Feature = Nothing
			Me.cboCategoria.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.cboCategoria.Location = New System.Drawing.Point(95, 84)
			Me.cboCategoria.Name = "cboCategoria"
			Me.cboCategoria.Size = New System.Drawing.Size(135, 21)
			Me.cboCategoria.Sorted = True
			Me.cboCategoria.TabIndex = 3
			Me.cboCategoria.UpdateDataBase = True
			Me.cboCategoria.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'Label54
			'
			Me.Label54.BackColor = System.Drawing.Color.Transparent
			Me.Label54.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label54.Location = New System.Drawing.Point(8, 87)
			Me.Label54.Name = "Label54"
			Me.Label54.Size = New System.Drawing.Size(72, 17)
			Me.Label54.TabIndex = 59
			Me.Label54.Text = "Categoria:"
			'
			'Label55
			'
			Me.Label55.BackColor = System.Drawing.Color.Transparent
			Me.Label55.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label55.Location = New System.Drawing.Point(8, 41)
			Me.Label55.Name = "Label55"
			Me.Label55.Size = New System.Drawing.Size(99, 17)
			Me.Label55.TabIndex = 57
			Me.Label55.Text = "Listino:"
			'
			'cboAgente
			'
			Me.cboAgente.Feature = Nothing
			Me.cboAgente.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.cboAgente.Location = New System.Drawing.Point(95, 15)
			Me.cboAgente.Name = "cboAgente"
			Me.cboAgente.Size = New System.Drawing.Size(135, 21)
			Me.cboAgente.Sorted = True
			Me.cboAgente.TabIndex = 0
			Me.cboAgente.UpdateDataBase = True
			Me.cboAgente.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'cboPagamento
			'
			Me.cboPagamento.Feature = Nothing
			Me.cboPagamento.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.cboPagamento.Location = New System.Drawing.Point(95, 61)
			Me.cboPagamento.Name = "cboPagamento"
			Me.cboPagamento.Size = New System.Drawing.Size(135, 21)
			Me.cboPagamento.Sorted = True
			Me.cboPagamento.TabIndex = 2
			Me.cboPagamento.UpdateDataBase = True
			Me.cboPagamento.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'Label56
			'
			Me.Label56.BackColor = System.Drawing.Color.Transparent
			Me.Label56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label56.Location = New System.Drawing.Point(8, 64)
			Me.Label56.Name = "Label56"
			Me.Label56.Size = New System.Drawing.Size(79, 17)
			Me.Label56.TabIndex = 56
			Me.Label56.Text = "Pagamento:"
			'
			'Label57
			'
			Me.Label57.BackColor = System.Drawing.Color.Transparent
			Me.Label57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label57.Location = New System.Drawing.Point(8, 18)
			Me.Label57.Name = "Label57"
			Me.Label57.Size = New System.Drawing.Size(99, 17)
			Me.Label57.TabIndex = 54
			Me.Label57.Text = "Agente:"
			'
			'editIdVendita
			'
			Me.editIdVendita.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editIdVendita.Location = New System.Drawing.Point(110, 130)
			Me.editIdVendita.MaxLength = 10
			Me.editIdVendita.Name = "editIdVendita"
			Me.editIdVendita.Size = New System.Drawing.Size(54, 21)
			Me.editIdVendita.TabIndex = 80
			Me.editIdVendita.TabStop = False
			Me.editIdVendita.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editIdVendita.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'tabAcquisto
			'
			Me.tabAcquisto.Controls.Add(Me.UiGroupBox2)
			Me.tabAcquisto.Controls.Add(Me.UiGroupBox3)
			Me.tabAcquisto.Controls.Add(Me.UiGroupBox4)
			Me.tabAcquisto.Controls.Add(Me.UiGroupBox5)
			Me.tabAcquisto.Controls.Add(Me.UiGroupBox6)
			Me.tabAcquisto.Key = "Acquisto"
			Me.tabAcquisto.Location = New System.Drawing.Point(1, 21)
			Me.tabAcquisto.Name = "tabAcquisto"
			Me.tabAcquisto.Size = New System.Drawing.Size(622, 346)
			Me.tabAcquisto.TabStop = True
			Me.tabAcquisto.Text = "&Acquisto"
			Me.tabAcquisto.Visible = False
			'
			'UiGroupBox2
			'
			Me.UiGroupBox2.BackColor = System.Drawing.Color.Transparent
			Me.UiGroupBox2.Controls.Add(Me.editInsolutiPrecedenteFornitore)
			Me.UiGroupBox2.Controls.Add(Me.Label58)
			Me.UiGroupBox2.Controls.Add(Me.editNumInsolutiPrecedenteFornitore)
			Me.UiGroupBox2.Controls.Add(Me.Label59)
			Me.UiGroupBox2.Controls.Add(Me.Label60)
			Me.UiGroupBox2.Controls.Add(Me.editNumInsolutiCorrenteFornitore)
			Me.UiGroupBox2.Controls.Add(Me.Label61)
			Me.UiGroupBox2.Controls.Add(Me.editInsolutiCorrenteFornitore)
			Me.UiGroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.UiGroupBox2.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
			Me.UiGroupBox2.Location = New System.Drawing.Point(240, 70)
			Me.UiGroupBox2.Name = "UiGroupBox2"
			Me.UiGroupBox2.Size = New System.Drawing.Size(352, 63)
			Me.UiGroupBox2.TabIndex = 9
			Me.UiGroupBox2.Text = "Insoluti"
			Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'editInsolutiPrecedenteFornitore
			'
			Me.editInsolutiPrecedenteFornitore.DecimalDigits = 2
			Me.editInsolutiPrecedenteFornitore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editInsolutiPrecedenteFornitore.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
			Me.editInsolutiPrecedenteFornitore.Location = New System.Drawing.Point(120, 38)
			Me.editInsolutiPrecedenteFornitore.Name = "editInsolutiPrecedenteFornitore"
			Me.editInsolutiPrecedenteFornitore.Size = New System.Drawing.Size(97, 21)
			Me.editInsolutiPrecedenteFornitore.TabIndex = 2
			Me.editInsolutiPrecedenteFornitore.Text = "0,00 €"
			Me.editInsolutiPrecedenteFornitore.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
			Me.editInsolutiPrecedenteFornitore.Value = New Decimal(New Integer() {0, 0, 0, 0})
			Me.editInsolutiPrecedenteFornitore.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label58
			'
			Me.Label58.BackColor = System.Drawing.Color.Transparent
			Me.Label58.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label58.Location = New System.Drawing.Point(232, 41)
			Me.Label58.Name = "Label58"
			Me.Label58.Size = New System.Drawing.Size(57, 16)
			Me.Label58.TabIndex = 93
			Me.Label58.Text = "Numero:"
			'
			'editNumInsolutiPrecedenteFornitore
			'
			Me.editNumInsolutiPrecedenteFornitore.DecimalDigits = 0
			Me.editNumInsolutiPrecedenteFornitore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editNumInsolutiPrecedenteFornitore.Location = New System.Drawing.Point(291, 38)
			Me.editNumInsolutiPrecedenteFornitore.Name = "editNumInsolutiPrecedenteFornitore"
			Me.editNumInsolutiPrecedenteFornitore.Size = New System.Drawing.Size(54, 21)
			Me.editNumInsolutiPrecedenteFornitore.TabIndex = 3
			Me.editNumInsolutiPrecedenteFornitore.Text = "0"
			Me.editNumInsolutiPrecedenteFornitore.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
			Me.editNumInsolutiPrecedenteFornitore.Value = CType(0, Short)
			Me.editNumInsolutiPrecedenteFornitore.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int16
			Me.editNumInsolutiPrecedenteFornitore.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label59
			'
			Me.Label59.BackColor = System.Drawing.Color.Transparent
			Me.Label59.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label59.Location = New System.Drawing.Point(8, 41)
			Me.Label59.Name = "Label59"
			Me.Label59.Size = New System.Drawing.Size(112, 16)
			Me.Label59.TabIndex = 91
			Me.Label59.Text = "Anno precedente:"
			'
			'Label60
			'
			Me.Label60.BackColor = System.Drawing.Color.Transparent
			Me.Label60.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label60.Location = New System.Drawing.Point(232, 18)
			Me.Label60.Name = "Label60"
			Me.Label60.Size = New System.Drawing.Size(57, 16)
			Me.Label60.TabIndex = 90
			Me.Label60.Text = "Numero:"
			'
			'editNumInsolutiCorrenteFornitore
			'
			Me.editNumInsolutiCorrenteFornitore.DecimalDigits = 0
			Me.editNumInsolutiCorrenteFornitore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editNumInsolutiCorrenteFornitore.Location = New System.Drawing.Point(291, 15)
			Me.editNumInsolutiCorrenteFornitore.Name = "editNumInsolutiCorrenteFornitore"
			Me.editNumInsolutiCorrenteFornitore.Size = New System.Drawing.Size(54, 21)
			Me.editNumInsolutiCorrenteFornitore.TabIndex = 1
			Me.editNumInsolutiCorrenteFornitore.Text = "0"
			Me.editNumInsolutiCorrenteFornitore.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
			Me.editNumInsolutiCorrenteFornitore.Value = CType(0, Short)
			Me.editNumInsolutiCorrenteFornitore.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int16
			Me.editNumInsolutiCorrenteFornitore.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label61
			'
			Me.Label61.BackColor = System.Drawing.Color.Transparent
			Me.Label61.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label61.Location = New System.Drawing.Point(8, 18)
			Me.Label61.Name = "Label61"
			Me.Label61.Size = New System.Drawing.Size(102, 16)
			Me.Label61.TabIndex = 88
			Me.Label61.Text = "Anno corrente:"
			'
			'editInsolutiCorrenteFornitore
			'
			Me.editInsolutiCorrenteFornitore.DecimalDigits = 2
			Me.editInsolutiCorrenteFornitore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editInsolutiCorrenteFornitore.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
			Me.editInsolutiCorrenteFornitore.Location = New System.Drawing.Point(120, 15)
			Me.editInsolutiCorrenteFornitore.Name = "editInsolutiCorrenteFornitore"
			Me.editInsolutiCorrenteFornitore.Size = New System.Drawing.Size(97, 21)
			Me.editInsolutiCorrenteFornitore.TabIndex = 0
			Me.editInsolutiCorrenteFornitore.Text = "0,00 €"
			Me.editInsolutiCorrenteFornitore.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
			Me.editInsolutiCorrenteFornitore.Value = New Decimal(New Integer() {0, 0, 0, 0})
			Me.editInsolutiCorrenteFornitore.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'UiGroupBox3
			'
			Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
			Me.UiGroupBox3.Controls.Add(Me.Label62)
			Me.UiGroupBox3.Controls.Add(Me.editFatturePrecedenteFornitore)
			Me.UiGroupBox3.Controls.Add(Me.Label63)
			Me.UiGroupBox3.Controls.Add(Me.editFatturatoPrecedenteFornitore)
			Me.UiGroupBox3.Controls.Add(Me.Label64)
			Me.UiGroupBox3.Controls.Add(Me.editFattureCorrenteFornitore)
			Me.UiGroupBox3.Controls.Add(Me.Label65)
			Me.UiGroupBox3.Controls.Add(Me.editFatturatoCorrenteFornitore)
			Me.UiGroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.UiGroupBox3.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
			Me.UiGroupBox3.Location = New System.Drawing.Point(240, 0)
			Me.UiGroupBox3.Name = "UiGroupBox3"
			Me.UiGroupBox3.Size = New System.Drawing.Size(352, 63)
			Me.UiGroupBox3.TabIndex = 8
			Me.UiGroupBox3.Text = "Fatturato"
			Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'Label62
			'
			Me.Label62.BackColor = System.Drawing.Color.Transparent
			Me.Label62.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label62.Location = New System.Drawing.Point(232, 41)
			Me.Label62.Name = "Label62"
			Me.Label62.Size = New System.Drawing.Size(52, 16)
			Me.Label62.TabIndex = 86
			Me.Label62.Text = "Fatture:"
			'
			'editFatturePrecedenteFornitore
			'
			Me.editFatturePrecedenteFornitore.DecimalDigits = 0
			Me.editFatturePrecedenteFornitore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editFatturePrecedenteFornitore.Location = New System.Drawing.Point(291, 38)
			Me.editFatturePrecedenteFornitore.Name = "editFatturePrecedenteFornitore"
			Me.editFatturePrecedenteFornitore.Size = New System.Drawing.Size(54, 21)
			Me.editFatturePrecedenteFornitore.TabIndex = 3
			Me.editFatturePrecedenteFornitore.Text = "0"
			Me.editFatturePrecedenteFornitore.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
			Me.editFatturePrecedenteFornitore.Value = CType(0, Short)
			Me.editFatturePrecedenteFornitore.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int16
			Me.editFatturePrecedenteFornitore.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label63
			'
			Me.Label63.BackColor = System.Drawing.Color.Transparent
			Me.Label63.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label63.Location = New System.Drawing.Point(8, 41)
			Me.Label63.Name = "Label63"
			Me.Label63.Size = New System.Drawing.Size(112, 16)
			Me.Label63.TabIndex = 84
			Me.Label63.Text = "Anno precedente:"
			'
			'editFatturatoPrecedenteFornitore
			'
			Me.editFatturatoPrecedenteFornitore.DecimalDigits = 2
			Me.editFatturatoPrecedenteFornitore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editFatturatoPrecedenteFornitore.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
			Me.editFatturatoPrecedenteFornitore.Location = New System.Drawing.Point(120, 38)
			Me.editFatturatoPrecedenteFornitore.Name = "editFatturatoPrecedenteFornitore"
			Me.editFatturatoPrecedenteFornitore.Size = New System.Drawing.Size(97, 21)
			Me.editFatturatoPrecedenteFornitore.TabIndex = 2
			Me.editFatturatoPrecedenteFornitore.Text = "0,00 €"
			Me.editFatturatoPrecedenteFornitore.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
			Me.editFatturatoPrecedenteFornitore.Value = New Decimal(New Integer() {0, 0, 0, 0})
			Me.editFatturatoPrecedenteFornitore.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label64
			'
			Me.Label64.BackColor = System.Drawing.Color.Transparent
			Me.Label64.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label64.Location = New System.Drawing.Point(232, 18)
			Me.Label64.Name = "Label64"
			Me.Label64.Size = New System.Drawing.Size(52, 16)
			Me.Label64.TabIndex = 82
			Me.Label64.Text = "Fatture:"
			'
			'editFattureCorrenteFornitore
			'
			Me.editFattureCorrenteFornitore.DecimalDigits = 0
			Me.editFattureCorrenteFornitore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editFattureCorrenteFornitore.Location = New System.Drawing.Point(291, 15)
			Me.editFattureCorrenteFornitore.Name = "editFattureCorrenteFornitore"
			Me.editFattureCorrenteFornitore.Size = New System.Drawing.Size(54, 21)
			Me.editFattureCorrenteFornitore.TabIndex = 1
			Me.editFattureCorrenteFornitore.Text = "0"
			Me.editFattureCorrenteFornitore.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
			Me.editFattureCorrenteFornitore.Value = CType(0, Short)
			Me.editFattureCorrenteFornitore.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int16
			Me.editFattureCorrenteFornitore.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label65
			'
			Me.Label65.BackColor = System.Drawing.Color.Transparent
			Me.Label65.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label65.Location = New System.Drawing.Point(8, 18)
			Me.Label65.Name = "Label65"
			Me.Label65.Size = New System.Drawing.Size(102, 16)
			Me.Label65.TabIndex = 80
			Me.Label65.Text = "Anno corrente:"
			'
			'editFatturatoCorrenteFornitore
			'
			Me.editFatturatoCorrenteFornitore.DecimalDigits = 2
			Me.editFatturatoCorrenteFornitore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editFatturatoCorrenteFornitore.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
			Me.editFatturatoCorrenteFornitore.Location = New System.Drawing.Point(120, 15)
			Me.editFatturatoCorrenteFornitore.Name = "editFatturatoCorrenteFornitore"
			Me.editFatturatoCorrenteFornitore.Size = New System.Drawing.Size(97, 21)
			Me.editFatturatoCorrenteFornitore.TabIndex = 0
			Me.editFatturatoCorrenteFornitore.Text = "0,00 €"
			Me.editFatturatoCorrenteFornitore.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
			Me.editFatturatoCorrenteFornitore.Value = New Decimal(New Integer() {0, 0, 0, 0})
			Me.editFatturatoCorrenteFornitore.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'UiGroupBox4
			'
			Me.UiGroupBox4.BackColor = System.Drawing.Color.Transparent
			Me.UiGroupBox4.Controls.Add(Me.Label66)
			Me.UiGroupBox4.Controls.Add(Me.editUltimoInsolutoFornitore)
			Me.UiGroupBox4.Controls.Add(Me.Label67)
			Me.UiGroupBox4.Controls.Add(Me.editUltimoPagamentoFornitore)
			Me.UiGroupBox4.Controls.Add(Me.Label68)
			Me.UiGroupBox4.Controls.Add(Me.editUltimaFatturaFornitore)
			Me.UiGroupBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.UiGroupBox4.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
			Me.UiGroupBox4.Location = New System.Drawing.Point(0, 228)
			Me.UiGroupBox4.Name = "UiGroupBox4"
			Me.UiGroupBox4.Size = New System.Drawing.Size(226, 104)
			Me.UiGroupBox4.TabIndex = 7
			Me.UiGroupBox4.Text = "Ultime operazioni"
			Me.UiGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'Label66
			'
			Me.Label66.BackColor = System.Drawing.Color.Transparent
			Me.Label66.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label66.Location = New System.Drawing.Point(8, 64)
			Me.Label66.Name = "Label66"
			Me.Label66.Size = New System.Drawing.Size(72, 17)
			Me.Label66.TabIndex = 104
			Me.Label66.Text = "Insoluto:"
			'
			'editUltimoInsolutoFornitore
			'
			Me.editUltimoInsolutoFornitore.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
			Me.editUltimoInsolutoFornitore.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
			Me.editUltimoInsolutoFornitore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editUltimoInsolutoFornitore.IsNullDate = True
			Me.editUltimoInsolutoFornitore.Location = New System.Drawing.Point(84, 61)
			Me.editUltimoInsolutoFornitore.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Enabled
			Me.editUltimoInsolutoFornitore.Name = "editUltimoInsolutoFornitore"
			Me.editUltimoInsolutoFornitore.Nullable = True
			Me.editUltimoInsolutoFornitore.NullButtonText = "Nessuna"
			Me.editUltimoInsolutoFornitore.ShowNullButton = True
			Me.editUltimoInsolutoFornitore.Size = New System.Drawing.Size(135, 21)
			Me.editUltimoInsolutoFornitore.TabIndex = 2
			Me.editUltimoInsolutoFornitore.TodayButtonText = "Oggi"
			Me.editUltimoInsolutoFornitore.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
			'
			'Label67
			'
			Me.Label67.BackColor = System.Drawing.Color.Transparent
			Me.Label67.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label67.Location = New System.Drawing.Point(8, 41)
			Me.Label67.Name = "Label67"
			Me.Label67.Size = New System.Drawing.Size(76, 17)
			Me.Label67.TabIndex = 102
			Me.Label67.Text = "Pagamento:"
			'
			'editUltimoPagamentoFornitore
			'
			Me.editUltimoPagamentoFornitore.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
			Me.editUltimoPagamentoFornitore.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
			Me.editUltimoPagamentoFornitore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editUltimoPagamentoFornitore.Location = New System.Drawing.Point(84, 38)
			Me.editUltimoPagamentoFornitore.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Enabled
			Me.editUltimoPagamentoFornitore.Name = "editUltimoPagamentoFornitore"
			Me.editUltimoPagamentoFornitore.Nullable = True
			Me.editUltimoPagamentoFornitore.NullButtonText = "Nessuna"
			Me.editUltimoPagamentoFornitore.ShowNullButton = True
			Me.editUltimoPagamentoFornitore.Size = New System.Drawing.Size(135, 21)
			Me.editUltimoPagamentoFornitore.TabIndex = 1
			Me.editUltimoPagamentoFornitore.TodayButtonText = "Oggi"
			Me.editUltimoPagamentoFornitore.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
			'
			'Label68
			'
			Me.Label68.BackColor = System.Drawing.Color.Transparent
			Me.Label68.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label68.Location = New System.Drawing.Point(8, 18)
			Me.Label68.Name = "Label68"
			Me.Label68.Size = New System.Drawing.Size(72, 17)
			Me.Label68.TabIndex = 100
			Me.Label68.Text = "Fattura:"
			'
			'editUltimaFatturaFornitore
			'
			Me.editUltimaFatturaFornitore.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
			Me.editUltimaFatturaFornitore.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
			Me.editUltimaFatturaFornitore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editUltimaFatturaFornitore.Location = New System.Drawing.Point(84, 15)
			Me.editUltimaFatturaFornitore.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Enabled
			Me.editUltimaFatturaFornitore.Name = "editUltimaFatturaFornitore"
			Me.editUltimaFatturaFornitore.Nullable = True
			Me.editUltimaFatturaFornitore.NullButtonText = "Nessuna"
			Me.editUltimaFatturaFornitore.ShowNullButton = True
			Me.editUltimaFatturaFornitore.Size = New System.Drawing.Size(135, 21)
			Me.editUltimaFatturaFornitore.TabIndex = 0
			Me.editUltimaFatturaFornitore.TodayButtonText = "Oggi"
			Me.editUltimaFatturaFornitore.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2007
			'
			'UiGroupBox5
			'
			Me.UiGroupBox5.BackColor = System.Drawing.Color.Transparent
			Me.UiGroupBox5.Controls.Add(Me.editContoAcquisto)
			Me.UiGroupBox5.Controls.Add(Me.Label69)
			Me.UiGroupBox5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.UiGroupBox5.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
			Me.UiGroupBox5.Location = New System.Drawing.Point(0, 185)
			Me.UiGroupBox5.Name = "UiGroupBox5"
			Me.UiGroupBox5.Size = New System.Drawing.Size(226, 43)
			Me.UiGroupBox5.TabIndex = 6
			Me.UiGroupBox5.Text = "Piano dei conti"
			Me.UiGroupBox5.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'editContoAcquisto
			'
			Me.editContoAcquisto.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
			Me.editContoAcquisto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editContoAcquisto.Location = New System.Drawing.Point(84, 15)
			Me.editContoAcquisto.Name = "editContoAcquisto"
			Me.editContoAcquisto.Size = New System.Drawing.Size(135, 21)
			Me.editContoAcquisto.TabIndex = 0
			Me.editContoAcquisto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editContoAcquisto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label69
			'
			Me.Label69.BackColor = System.Drawing.Color.Transparent
			Me.Label69.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label69.Location = New System.Drawing.Point(8, 18)
			Me.Label69.Name = "Label69"
			Me.Label69.Size = New System.Drawing.Size(64, 16)
			Me.Label69.TabIndex = 80
			Me.Label69.Text = "Conto:"
			'
			'UiGroupBox6
			'
			Me.UiGroupBox6.BackColor = System.Drawing.Color.Transparent
			Me.UiGroupBox6.Controls.Add(Me.cboCausaleIVAAcquisto)
			Me.UiGroupBox6.Controls.Add(Me.Label80)
			Me.UiGroupBox6.Controls.Add(Me.editEnasarco)
			Me.UiGroupBox6.Controls.Add(Me.editRuolo)
			Me.UiGroupBox6.Controls.Add(Me.Label70)
			Me.UiGroupBox6.Controls.Add(Me.Label71)
			Me.UiGroupBox6.Controls.Add(Me.cboListinoFornitore)
			Me.UiGroupBox6.Controls.Add(Me.cboCapoArea)
			Me.UiGroupBox6.Controls.Add(Me.Label72)
			Me.UiGroupBox6.Controls.Add(Me.Label73)
			Me.UiGroupBox6.Controls.Add(Me.cboPagamentoFornitore)
			Me.UiGroupBox6.Controls.Add(Me.cboCategoriaFornitore)
			Me.UiGroupBox6.Controls.Add(Me.Label74)
			Me.UiGroupBox6.Controls.Add(Me.Label75)
			Me.UiGroupBox6.Controls.Add(Me.editIdAcquisto)
			Me.UiGroupBox6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.UiGroupBox6.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
			Me.UiGroupBox6.Location = New System.Drawing.Point(0, 0)
			Me.UiGroupBox6.Name = "UiGroupBox6"
			Me.UiGroupBox6.Size = New System.Drawing.Size(234, 178)
			Me.UiGroupBox6.TabIndex = 5
			Me.UiGroupBox6.Text = "Valori predefiniti"
			Me.UiGroupBox6.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'cboCausaleIVAAcquisto
			'
			Me.cboCausaleIVAAcquisto.Feature = Nothing
			Me.cboCausaleIVAAcquisto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.cboCausaleIVAAcquisto.Location = New System.Drawing.Point(95, 107)
			Me.cboCausaleIVAAcquisto.Name = "cboCausaleIVAAcquisto"
			Me.cboCausaleIVAAcquisto.Size = New System.Drawing.Size(135, 21)
			Me.cboCausaleIVAAcquisto.Sorted = True
			Me.cboCausaleIVAAcquisto.TabIndex = 4
			Me.cboCausaleIVAAcquisto.UpdateDataBase = True
			Me.cboCausaleIVAAcquisto.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'Label80
			'
			Me.Label80.BackColor = System.Drawing.Color.Transparent
			Me.Label80.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label80.Location = New System.Drawing.Point(8, 110)
			Me.Label80.Name = "Label80"
			Me.Label80.Size = New System.Drawing.Size(88, 17)
			Me.Label80.TabIndex = 84
			Me.Label80.Text = "Causale IVA:"
			'
			'editEnasarco
			'
			Me.editEnasarco.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editEnasarco.Location = New System.Drawing.Point(95, 153)
			Me.editEnasarco.MaxLength = 12
			Me.editEnasarco.Name = "editEnasarco"
			Me.editEnasarco.Size = New System.Drawing.Size(135, 21)
			Me.editEnasarco.TabIndex = 6
			Me.editEnasarco.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editEnasarco.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'editRuolo
			'
			Me.editRuolo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editRuolo.Location = New System.Drawing.Point(95, 130)
			Me.editRuolo.MaxLength = 12
			Me.editRuolo.Name = "editRuolo"
			Me.editRuolo.Size = New System.Drawing.Size(135, 21)
			Me.editRuolo.TabIndex = 5
			Me.editRuolo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editRuolo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'Label70
			'
			Me.Label70.BackColor = System.Drawing.Color.Transparent
			Me.Label70.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label70.Location = New System.Drawing.Point(8, 156)
			Me.Label70.Name = "Label70"
			Me.Label70.Size = New System.Drawing.Size(64, 16)
			Me.Label70.TabIndex = 79
			Me.Label70.Text = "Enasarco:"
			'
			'Label71
			'
			Me.Label71.BackColor = System.Drawing.Color.Transparent
			Me.Label71.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label71.Location = New System.Drawing.Point(8, 133)
			Me.Label71.Name = "Label71"
			Me.Label71.Size = New System.Drawing.Size(72, 16)
			Me.Label71.TabIndex = 78
			Me.Label71.Text = "Iscr. ruolo:"
			'
			'cboListinoFornitore
			'
			Me.cboListinoFornitore.Feature = Nothing
			Me.cboListinoFornitore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.cboListinoFornitore.Location = New System.Drawing.Point(95, 38)
			Me.cboListinoFornitore.Name = "cboListinoFornitore"
			Me.cboListinoFornitore.Size = New System.Drawing.Size(135, 21)
			Me.cboListinoFornitore.Sorted = True
			Me.cboListinoFornitore.TabIndex = 1
			Me.cboListinoFornitore.UpdateDataBase = True
			Me.cboListinoFornitore.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'cboCapoArea
			'
			Me.cboCapoArea.Feature = Nothing
			Me.cboCapoArea.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.cboCapoArea.Location = New System.Drawing.Point(95, 84)
			Me.cboCapoArea.Name = "cboCapoArea"
			Me.cboCapoArea.Size = New System.Drawing.Size(135, 21)
			Me.cboCapoArea.Sorted = True
			Me.cboCapoArea.TabIndex = 3
			Me.cboCapoArea.UpdateDataBase = True
			Me.cboCapoArea.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'Label72
			'
			Me.Label72.BackColor = System.Drawing.Color.Transparent
			Me.Label72.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label72.Location = New System.Drawing.Point(8, 87)
			Me.Label72.Name = "Label72"
			Me.Label72.Size = New System.Drawing.Size(74, 17)
			Me.Label72.TabIndex = 59
			Me.Label72.Text = "Capo area:"
			'
			'Label73
			'
			Me.Label73.BackColor = System.Drawing.Color.Transparent
			Me.Label73.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label73.Location = New System.Drawing.Point(8, 41)
			Me.Label73.Name = "Label73"
			Me.Label73.Size = New System.Drawing.Size(99, 17)
			Me.Label73.TabIndex = 57
			Me.Label73.Text = "Listino:"
			'
			'cboPagamentoFornitore
			'
			Me.cboPagamentoFornitore.Feature = Nothing
			Me.cboPagamentoFornitore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.cboPagamentoFornitore.Location = New System.Drawing.Point(95, 15)
			Me.cboPagamentoFornitore.Name = "cboPagamentoFornitore"
			Me.cboPagamentoFornitore.Size = New System.Drawing.Size(135, 21)
			Me.cboPagamentoFornitore.Sorted = True
			Me.cboPagamentoFornitore.TabIndex = 0
			Me.cboPagamentoFornitore.UpdateDataBase = True
			Me.cboPagamentoFornitore.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'cboCategoriaFornitore
			'
			Me.cboCategoriaFornitore.Feature = Nothing
			Me.cboCategoriaFornitore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.cboCategoriaFornitore.Location = New System.Drawing.Point(95, 61)
			Me.cboCategoriaFornitore.Name = "cboCategoriaFornitore"
			Me.cboCategoriaFornitore.Size = New System.Drawing.Size(135, 21)
			Me.cboCategoriaFornitore.Sorted = True
			Me.cboCategoriaFornitore.TabIndex = 2
			Me.cboCategoriaFornitore.UpdateDataBase = True
			Me.cboCategoriaFornitore.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'Label74
			'
			Me.Label74.BackColor = System.Drawing.Color.Transparent
			Me.Label74.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label74.Location = New System.Drawing.Point(8, 64)
			Me.Label74.Name = "Label74"
			Me.Label74.Size = New System.Drawing.Size(79, 17)
			Me.Label74.TabIndex = 56
			Me.Label74.Text = "Categoria:"
			'
			'Label75
			'
			Me.Label75.BackColor = System.Drawing.Color.Transparent
			Me.Label75.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label75.Location = New System.Drawing.Point(8, 18)
			Me.Label75.Name = "Label75"
			Me.Label75.Size = New System.Drawing.Size(99, 17)
			Me.Label75.TabIndex = 54
			Me.Label75.Text = "Pagamento:"
			'
			'editIdAcquisto
			'
			Me.editIdAcquisto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editIdAcquisto.Location = New System.Drawing.Point(165, 153)
			Me.editIdAcquisto.MaxLength = 10
			Me.editIdAcquisto.Name = "editIdAcquisto"
			Me.editIdAcquisto.Size = New System.Drawing.Size(54, 21)
			Me.editIdAcquisto.TabIndex = 81
			Me.editIdAcquisto.TabStop = False
			Me.editIdAcquisto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editIdAcquisto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
			'
			'AnagraficaDataControl
			'
			Me.Controls.Add(Me.tabAnagrafica)
			Me.Controls.Add(Me.gbBackground)
			Me.Name = "AnagraficaDataControl"
			Me.Size = New System.Drawing.Size(624, 368)
			Me.UseTabBackground = True
			CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
			CType(Me.tabAnagrafica, System.ComponentModel.ISupportInitialize).EndInit()
			Me.tabAnagrafica.ResumeLayout(False)
			Me.tabGenerale.ResumeLayout(False)
			CType(Me.gbPrincipale, System.ComponentModel.ISupportInitialize).EndInit()
			Me.gbPrincipale.ResumeLayout(False)
			Me.gbPrincipale.PerformLayout()
			CType(Me.gbTelefoni, System.ComponentModel.ISupportInitialize).EndInit()
			Me.gbTelefoni.ResumeLayout(False)
			Me.gbTelefoni.PerformLayout()
			CType(Me.gbIndirizzo, System.ComponentModel.ISupportInitialize).EndInit()
			Me.gbIndirizzo.ResumeLayout(False)
			Me.gbIndirizzo.PerformLayout()
			CType(Me.gbRelazione, System.ComponentModel.ISupportInitialize).EndInit()
			Me.gbRelazione.ResumeLayout(False)
			Me.tabContatti.ResumeLayout(False)
			CType(Me.gbContatto2, System.ComponentModel.ISupportInitialize).EndInit()
			Me.gbContatto2.ResumeLayout(False)
			Me.gbContatto2.PerformLayout()
			CType(Me.gbContatto1, System.ComponentModel.ISupportInitialize).EndInit()
			Me.gbContatto1.ResumeLayout(False)
			Me.gbContatto1.PerformLayout()
			Me.tabBanca.ResumeLayout(False)
			Me.tabBanca.PerformLayout()
			Me.tabNote.ResumeLayout(False)
			CType(Me.gbNoteImportanti, System.ComponentModel.ISupportInitialize).EndInit()
			Me.gbNoteImportanti.ResumeLayout(False)
			Me.gbNoteImportanti.PerformLayout()
			CType(Me.gbNote, System.ComponentModel.ISupportInitialize).EndInit()
			Me.gbNote.ResumeLayout(False)
			Me.gbNote.PerformLayout()
			Me.tabIndirizzi.ResumeLayout(False)
			CType(Me.UiGroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
			Me.UiGroupBox8.ResumeLayout(False)
			CType(Me.UiGroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
			Me.UiGroupBox7.ResumeLayout(False)
			Me.UiGroupBox7.PerformLayout()
			Me.tabVendita.ResumeLayout(False)
			CType(Me.UiGroupBox9, System.ComponentModel.ISupportInitialize).EndInit()
			Me.UiGroupBox9.ResumeLayout(False)
			Me.UiGroupBox9.PerformLayout()
			CType(Me.gbInsoluti, System.ComponentModel.ISupportInitialize).EndInit()
			Me.gbInsoluti.ResumeLayout(False)
			Me.gbInsoluti.PerformLayout()
			CType(Me.gbFatturato, System.ComponentModel.ISupportInitialize).EndInit()
			Me.gbFatturato.ResumeLayout(False)
			Me.gbFatturato.PerformLayout()
			CType(Me.gbUltime, System.ComponentModel.ISupportInitialize).EndInit()
			Me.gbUltime.ResumeLayout(False)
			Me.gbUltime.PerformLayout()
			CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
			Me.UiGroupBox1.ResumeLayout(False)
			Me.UiGroupBox1.PerformLayout()
			CType(Me.gbPredefiniti, System.ComponentModel.ISupportInitialize).EndInit()
			Me.gbPredefiniti.ResumeLayout(False)
			Me.gbPredefiniti.PerformLayout()
			Me.tabAcquisto.ResumeLayout(False)
			CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
			Me.UiGroupBox2.ResumeLayout(False)
			Me.UiGroupBox2.PerformLayout()
			CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
			Me.UiGroupBox3.ResumeLayout(False)
			Me.UiGroupBox3.PerformLayout()
			CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
			Me.UiGroupBox4.ResumeLayout(False)
			Me.UiGroupBox4.PerformLayout()
			CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
			Me.UiGroupBox5.ResumeLayout(False)
			Me.UiGroupBox5.PerformLayout()
			CType(Me.UiGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
			Me.UiGroupBox6.ResumeLayout(False)
			Me.UiGroupBox6.PerformLayout()
			Me.ResumeLayout(False)

		End Sub

#End Region

	End Class

End Namespace
