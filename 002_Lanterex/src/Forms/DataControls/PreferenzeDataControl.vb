Namespace Forms.DataControls

	Partial Public Class PreferenzeDataControl
		Inherits DataControl

#Region " Component Designer generated code "

		' NOTE: The following procedure is required by the Component Designer
		' It can be modified using the Component Designer.  Do not modify it
		' using the code editor.
		<System.Diagnostics.DebuggerStepThrough()> _
		Private Sub InitializeComponent()
			Me.components = New System.ComponentModel.Container()
			Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
			Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
			Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
			Me.gbAzienda = New Janus.Windows.EditControls.UIGroupBox()
			Me.gbPrincipale = New Janus.Windows.EditControls.UIGroupBox()
			Me.Label107 = New System.Windows.Forms.Label()
			Me.editPec = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label106 = New System.Windows.Forms.Label()
			Me.editCodiceDestinatario = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label98 = New System.Windows.Forms.Label()
			Me.Label97 = New System.Windows.Forms.Label()
			Me.editAnnoContabile = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label95 = New System.Windows.Forms.Label()
			Me.editHttp = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label94 = New System.Windows.Forms.Label()
			Me.editEmail = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label52 = New System.Windows.Forms.Label()
			Me.cboSesso = New Janus.Windows.EditControls.UIComboBox()
			Me.Label51 = New System.Windows.Forms.Label()
			Me.editProvNascita = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label50 = New System.Windows.Forms.Label()
			Me.editLocalitàNascita = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.chkFisica = New Janus.Windows.EditControls.UICheckBox()
			Me.Label49 = New System.Windows.Forms.Label()
			Me.editRegImprese = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label48 = New System.Windows.Forms.Label()
			Me.editSIA = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label47 = New System.Windows.Forms.Label()
			Me.editREA = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label42 = New System.Windows.Forms.Label()
			Me.cboDataNascita = New Janus.Windows.CalendarCombo.CalendarCombo()
			Me.editRagione2 = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label43 = New System.Windows.Forms.Label()
			Me.editRagione1 = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label44 = New System.Windows.Forms.Label()
			Me.editAttività = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label45 = New System.Windows.Forms.Label()
			Me.editCodFisc = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label46 = New System.Windows.Forms.Label()
			Me.editPartitaIVA = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.gbDocumenti = New Janus.Windows.EditControls.UIGroupBox()
			Me.UiGroupBox13 = New Janus.Windows.EditControls.UIGroupBox()
			Me.chkEmailAutoSend = New Janus.Windows.EditControls.UICheckBox()
			Me.editEmailBody = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label96 = New System.Windows.Forms.Label()
			Me.UiGroupBox9 = New Janus.Windows.EditControls.UIGroupBox()
			Me.cboCausalePagamentoRitenuta = New Janus.Windows.EditControls.UIComboBox()
			Me.Label101 = New System.Windows.Forms.Label()
			Me.chkCambioStato = New Janus.Windows.EditControls.UICheckBox()
			Me.chkNumeroDocConAnno = New Janus.Windows.EditControls.UICheckBox()
			Me.chkOttimizzaEmissioneOrdini = New Janus.Windows.EditControls.UICheckBox()
			Me.Label99 = New System.Windows.Forms.Label()
			Me.editUM = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.cboListinoDocumenti = New MultiColumnDataBoundCombo()
			Me.cboMagazzinoDocumenti = New MultiColumnDataBoundCombo()
			Me.cboIVADocumenti = New MultiColumnDataBoundCombo()
			Me.Label93 = New System.Windows.Forms.Label()
			Me.Label92 = New System.Windows.Forms.Label()
			Me.Label91 = New System.Windows.Forms.Label()
			Me.gbSdi = New Janus.Windows.EditControls.UIGroupBox()
			Me.sdiAbbinaArticoli = New Janus.Windows.EditControls.UICheckBox()
			Me.sdiExportAsPdf = New Janus.Windows.EditControls.UICheckBox()
			Me.sdiApiKey = New Janus.Windows.GridEX.EditControls.MaskedEditBox()
			Me.Label116 = New System.Windows.Forms.Label()
			Me.sdiUltimoDownload = New Janus.Windows.CalendarCombo.CalendarCombo()
			Me.Label117 = New System.Windows.Forms.Label()
			Me.gbMerci = New Janus.Windows.EditControls.UIGroupBox()
			Me.UiGroupBox11 = New Janus.Windows.EditControls.UIGroupBox()
			Me.Label89 = New System.Windows.Forms.Label()
			Me.cboPortaECR = New Janus.Windows.EditControls.UIComboBox()
			Me.Label90 = New System.Windows.Forms.Label()
			Me.chkScontrino = New Janus.Windows.EditControls.UICheckBox()
			Me.cboPagamentoMerci = New MultiColumnDataBoundCombo()
			Me.Label88 = New System.Windows.Forms.Label()
			Me.cboListinoMerci = New MultiColumnDataBoundCombo()
			Me.Label87 = New System.Windows.Forms.Label()
			Me.cboMagazzinoMerci = New MultiColumnDataBoundCombo()
			Me.Label84 = New System.Windows.Forms.Label()
			Me.cboCausaleMerci = New MultiColumnDataBoundCombo()
			Me.Label85 = New System.Windows.Forms.Label()
			Me.Label86 = New System.Windows.Forms.Label()
			Me.UiGroupBox4 = New Janus.Windows.EditControls.UIGroupBox()
			Me.cboCausaliAcquisto = New MultiColumnDataBoundCombo()
			Me.Label32 = New System.Windows.Forms.Label()
			Me.cboCausaliVendita = New MultiColumnDataBoundCombo()
			Me.Label33 = New System.Windows.Forms.Label()
			Me.Label34 = New System.Windows.Forms.Label()
			Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox()
			Me.chkAutoProduzione = New Janus.Windows.EditControls.UICheckBox()
			Me.cboComponenti = New MultiColumnDataBoundCombo()
			Me.Label29 = New System.Windows.Forms.Label()
			Me.cboComposti = New MultiColumnDataBoundCombo()
			Me.Label30 = New System.Windows.Forms.Label()
			Me.Label31 = New System.Windows.Forms.Label()
			Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
			Me.cboArtVendite4 = New Janus.Windows.EditControls.UIComboBox()
			Me.cboArtVendite3 = New Janus.Windows.EditControls.UIComboBox()
			Me.cboArtVendite2 = New Janus.Windows.EditControls.UIComboBox()
			Me.Label20 = New System.Windows.Forms.Label()
			Me.Label18 = New System.Windows.Forms.Label()
			Me.Label17 = New System.Windows.Forms.Label()
			Me.Label23 = New System.Windows.Forms.Label()
			Me.Label24 = New System.Windows.Forms.Label()
			Me.cboArtVendite1 = New Janus.Windows.EditControls.UIComboBox()
			Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
			Me.cboArtAcquisto4 = New Janus.Windows.EditControls.UIComboBox()
			Me.cboArtAcquisto3 = New Janus.Windows.EditControls.UIComboBox()
			Me.cboArtAcquisto2 = New Janus.Windows.EditControls.UIComboBox()
			Me.cboArtAcquisto1 = New Janus.Windows.EditControls.UIComboBox()
			Me.Label21 = New System.Windows.Forms.Label()
			Me.Label22 = New System.Windows.Forms.Label()
			Me.Label25 = New System.Windows.Forms.Label()
			Me.Label26 = New System.Windows.Forms.Label()
			Me.Label27 = New System.Windows.Forms.Label()
			Me.gbModelli = New Janus.Windows.EditControls.UIGroupBox()
			Me.UiGroupBox14 = New Janus.Windows.EditControls.UIGroupBox()
			Me.cboCausalePagamenti = New MultiColumnDataBoundCombo()
			Me.Label102 = New System.Windows.Forms.Label()
			Me.cboCausaleIncassi = New MultiColumnDataBoundCombo()
			Me.Label103 = New System.Windows.Forms.Label()
			Me.Label104 = New System.Windows.Forms.Label()
			Me.gbDocumentiVendita = New Janus.Windows.EditControls.UIGroupBox()
			Me.cboVenditeRicevute = New MultiColumnDataBoundCombo()
			Me.Label28 = New System.Windows.Forms.Label()
			Me.cboVenditeNoteDebito = New MultiColumnDataBoundCombo()
			Me.Label6 = New System.Windows.Forms.Label()
			Me.cboVenditeNoteCredito = New MultiColumnDataBoundCombo()
			Me.Label7 = New System.Windows.Forms.Label()
			Me.cboVenditeAcconto = New MultiColumnDataBoundCombo()
			Me.Label4 = New System.Windows.Forms.Label()
			Me.cboVenditeProfessionisti = New MultiColumnDataBoundCombo()
			Me.Label5 = New System.Windows.Forms.Label()
			Me.cboVenditeAccompagnatorie = New MultiColumnDataBoundCombo()
			Me.Label3 = New System.Windows.Forms.Label()
			Me.cboVenditeDifferite = New MultiColumnDataBoundCombo()
			Me.Label2 = New System.Windows.Forms.Label()
			Me.Label1 = New System.Windows.Forms.Label()
			Me.gbDocumentiAcquisto = New Janus.Windows.EditControls.UIGroupBox()
			Me.cboAcquistoAcconto = New MultiColumnDataBoundCombo()
			Me.Label105 = New System.Windows.Forms.Label()
			Me.cboAcquistoNoteDebito = New MultiColumnDataBoundCombo()
			Me.Label8 = New System.Windows.Forms.Label()
			Me.cboAcquistoNoteCredito = New MultiColumnDataBoundCombo()
			Me.Label9 = New System.Windows.Forms.Label()
			Me.cboAcquistoPofessionisti = New MultiColumnDataBoundCombo()
			Me.Label11 = New System.Windows.Forms.Label()
			Me.cboAcquistoAccompagnatorie = New MultiColumnDataBoundCombo()
			Me.Label12 = New System.Windows.Forms.Label()
			Me.cboAcquistoDifferite = New MultiColumnDataBoundCombo()
			Me.Label13 = New System.Windows.Forms.Label()
			Me.Label14 = New System.Windows.Forms.Label()
			Me.gbCausaliContabili = New Janus.Windows.EditControls.UIGroupBox()
			Me.cboDistinteRiba = New MultiColumnDataBoundCombo()
			Me.Label10 = New System.Windows.Forms.Label()
			Me.cboScadenzeFornitori = New MultiColumnDataBoundCombo()
			Me.Label15 = New System.Windows.Forms.Label()
			Me.cboScadenzeClienti = New MultiColumnDataBoundCombo()
			Me.Label16 = New System.Windows.Forms.Label()
			Me.Label19 = New System.Windows.Forms.Label()
			Me.gbPredefinizioni = New Janus.Windows.EditControls.UIGroupBox()
			Me.UiGroupBox12 = New Janus.Windows.EditControls.UIGroupBox()
			Me.chkAutoRefetch = New Janus.Windows.EditControls.UICheckBox()
			Me.chkNotificaNews = New Janus.Windows.EditControls.UICheckBox()
			Me.chkRicordaPosizione = New Janus.Windows.EditControls.UICheckBox()
			Me.editPw1 = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label74 = New System.Windows.Forms.Label()
			Me.editPw2 = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label75 = New System.Windows.Forms.Label()
			Me.cboBarcode = New Janus.Windows.EditControls.UIComboBox()
			Me.Label39 = New System.Windows.Forms.Label()
			Me.UiGroupBox10 = New Janus.Windows.EditControls.UIGroupBox()
			Me.editDataSpeciale2 = New Janus.Windows.GridEX.EditControls.MaskedEditBox()
			Me.editDataSpeciale1 = New Janus.Windows.GridEX.EditControls.MaskedEditBox()
			Me.Label82 = New System.Windows.Forms.Label()
			Me.editGiorni2 = New Janus.Windows.GridEX.EditControls.IntegerUpDown()
			Me.Label81 = New System.Windows.Forms.Label()
			Me.editGiorni1 = New Janus.Windows.GridEX.EditControls.IntegerUpDown()
			Me.Label80 = New System.Windows.Forms.Label()
			Me.Label79 = New System.Windows.Forms.Label()
			Me.Label77 = New System.Windows.Forms.Label()
			Me.Label76 = New System.Windows.Forms.Label()
			Me.Label78 = New System.Windows.Forms.Label()
			Me.UiGroupBox5 = New Janus.Windows.EditControls.UIGroupBox()
			Me.editDecimali = New Janus.Windows.GridEX.EditControls.IntegerUpDown()
			Me.Label100 = New System.Windows.Forms.Label()
			Me.cboLiquidazioneIVA = New Janus.Windows.EditControls.UIComboBox()
			Me.Label83 = New System.Windows.Forms.Label()
			Me.chkOnEmissione = New Janus.Windows.EditControls.UICheckBox()
			Me.Label40 = New System.Windows.Forms.Label()
			Me.cboPagamentoScadenze = New Janus.Windows.EditControls.UIComboBox()
			Me.Label37 = New System.Windows.Forms.Label()
			Me.cboPeriodoIVA = New Janus.Windows.EditControls.UIComboBox()
			Me.Label38 = New System.Windows.Forms.Label()
			Me.Label36 = New System.Windows.Forms.Label()
			Me.Label35 = New System.Windows.Forms.Label()
			Me.cboBilancioCEE = New Janus.Windows.EditControls.UIComboBox()
			Me.chkIva = New Janus.Windows.EditControls.UICheckBox()
			Me.Label41 = New System.Windows.Forms.Label()
			Me.gbRecapiti = New Janus.Windows.EditControls.UIGroupBox()
			Me.UiGroupBox6 = New Janus.Windows.EditControls.UIGroupBox()
			Me.Label53 = New System.Windows.Forms.Label()
			Me.editSedeLegaleTel2 = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label54 = New System.Windows.Forms.Label()
			Me.editSedeLegaleFax = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label58 = New System.Windows.Forms.Label()
			Me.editSedeLegaleTel1 = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label60 = New System.Windows.Forms.Label()
			Me.editSedeLegaleIndirizzo = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label61 = New System.Windows.Forms.Label()
			Me.Label62 = New System.Windows.Forms.Label()
			Me.editSedeLegaleProvincia = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label63 = New System.Windows.Forms.Label()
			Me.editSedeLegaleCAP = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.editSedeLegaleLocalità = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.UiGroupBox7 = New Janus.Windows.EditControls.UIGroupBox()
			Me.Label55 = New System.Windows.Forms.Label()
			Me.editSedeOperativaTel2 = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label56 = New System.Windows.Forms.Label()
			Me.editSedeOperativaFax = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label57 = New System.Windows.Forms.Label()
			Me.editSedeOperativaTel1 = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label59 = New System.Windows.Forms.Label()
			Me.editSedeOperativaIndirizzo = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label64 = New System.Windows.Forms.Label()
			Me.Label65 = New System.Windows.Forms.Label()
			Me.editSedeOperativaProvincia = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label66 = New System.Windows.Forms.Label()
			Me.editSedeOperativaCAP = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.editSedeOperativaLocalità = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.UiGroupBox8 = New Janus.Windows.EditControls.UIGroupBox()
			Me.Label67 = New System.Windows.Forms.Label()
			Me.editSedeAltraTel2 = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label68 = New System.Windows.Forms.Label()
			Me.editSedeAltraFax = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label69 = New System.Windows.Forms.Label()
			Me.editSedeAltraTel1 = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label70 = New System.Windows.Forms.Label()
			Me.editSedeAltraIndirizzo = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label71 = New System.Windows.Forms.Label()
			Me.Label72 = New System.Windows.Forms.Label()
			Me.editSedeAltraProvincia = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.Label73 = New System.Windows.Forms.Label()
			Me.editSedeAltraCAP = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.editSedeAltraLocalità = New Janus.Windows.GridEX.EditControls.EditBox()
			Me.tabPreferenze = New TabControlWithAutoFocus(Me.components)
			Me.tabAzienda = New Janus.Windows.UI.Tab.UITabPage()
			Me.tabRecapiti = New Janus.Windows.UI.Tab.UITabPage()
			Me.tabPredefinizioni = New Janus.Windows.UI.Tab.UITabPage()
			Me.tabModelli = New Janus.Windows.UI.Tab.UITabPage()
			Me.tabMerci = New Janus.Windows.UI.Tab.UITabPage()
			Me.tabDocumenti = New Janus.Windows.UI.Tab.UITabPage()
			Me.tabSdi = New Janus.Windows.UI.Tab.UITabPage()
			CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbBackground.SuspendLayout()
			CType(Me.gbAzienda, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbAzienda.SuspendLayout()
			CType(Me.gbPrincipale, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbPrincipale.SuspendLayout()
			CType(Me.gbDocumenti, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbDocumenti.SuspendLayout()
			CType(Me.UiGroupBox13, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox13.SuspendLayout()
			CType(Me.UiGroupBox9, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox9.SuspendLayout()
			CType(Me.cboListinoDocumenti, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboMagazzinoDocumenti, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboIVADocumenti, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.gbSdi, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbSdi.SuspendLayout()
			CType(Me.gbMerci, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbMerci.SuspendLayout()
			CType(Me.UiGroupBox11, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox11.SuspendLayout()
			CType(Me.cboPagamentoMerci, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboListinoMerci, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboMagazzinoMerci, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboCausaleMerci, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox4.SuspendLayout()
			CType(Me.cboCausaliAcquisto, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboCausaliVendita, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox3.SuspendLayout()
			CType(Me.cboComponenti, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboComposti, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox1.SuspendLayout()
			CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox2.SuspendLayout()
			CType(Me.gbModelli, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbModelli.SuspendLayout()
			CType(Me.UiGroupBox14, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox14.SuspendLayout()
			CType(Me.cboCausalePagamenti, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboCausaleIncassi, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.gbDocumentiVendita, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbDocumentiVendita.SuspendLayout()
			CType(Me.cboVenditeRicevute, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboVenditeNoteDebito, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboVenditeNoteCredito, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboVenditeAcconto, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboVenditeProfessionisti, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboVenditeAccompagnatorie, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboVenditeDifferite, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.gbDocumentiAcquisto, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbDocumentiAcquisto.SuspendLayout()
			CType(Me.cboAcquistoAcconto, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboAcquistoNoteDebito, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboAcquistoNoteCredito, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboAcquistoPofessionisti, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboAcquistoAccompagnatorie, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboAcquistoDifferite, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.gbCausaliContabili, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbCausaliContabili.SuspendLayout()
			CType(Me.cboDistinteRiba, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboScadenzeFornitori, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.cboScadenzeClienti, System.ComponentModel.ISupportInitialize).BeginInit()
			CType(Me.gbPredefinizioni, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbPredefinizioni.SuspendLayout()
			CType(Me.UiGroupBox12, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox12.SuspendLayout()
			CType(Me.UiGroupBox10, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox10.SuspendLayout()
			CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox5.SuspendLayout()
			CType(Me.gbRecapiti, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.gbRecapiti.SuspendLayout()
			CType(Me.UiGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox6.SuspendLayout()
			CType(Me.UiGroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox7.SuspendLayout()
			CType(Me.UiGroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.UiGroupBox8.SuspendLayout()
			CType(Me.tabPreferenze, System.ComponentModel.ISupportInitialize).BeginInit()
			Me.tabPreferenze.SuspendLayout()
			Me.SuspendLayout()
			'
			'gbBackground
			'
			Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
			Me.gbBackground.Controls.Add(Me.gbAzienda)
			Me.gbBackground.Controls.Add(Me.gbDocumenti)
			Me.gbBackground.Controls.Add(Me.gbSdi)
			Me.gbBackground.Controls.Add(Me.gbMerci)
			Me.gbBackground.Controls.Add(Me.gbModelli)
			Me.gbBackground.Controls.Add(Me.gbPredefinizioni)
			Me.gbBackground.Controls.Add(Me.gbRecapiti)
			Me.gbBackground.Controls.Add(Me.tabPreferenze)
			Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
			Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
			Me.gbBackground.Location = New System.Drawing.Point(0, 0)
			Me.gbBackground.Name = "gbBackground"
			Me.gbBackground.Size = New System.Drawing.Size(626, 370)
			Me.gbBackground.TabIndex = 0
			Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'gbAzienda
			'
			Me.gbAzienda.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
						Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
			Me.gbAzienda.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Office2007ButtonBar
			Me.gbAzienda.Controls.Add(Me.gbPrincipale)
			Me.gbAzienda.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
			Me.gbAzienda.Location = New System.Drawing.Point(1, 29)
			Me.gbAzienda.Name = "gbAzienda"
			Me.gbAzienda.Size = New System.Drawing.Size(619, 335)
			Me.gbAzienda.TabIndex = 0
			Me.gbAzienda.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'gbPrincipale
			'
			Me.gbPrincipale.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
						Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
			Me.gbPrincipale.BackColor = System.Drawing.Color.Transparent
			Me.gbPrincipale.Controls.Add(Me.Label107)
			Me.gbPrincipale.Controls.Add(Me.editPec)
			Me.gbPrincipale.Controls.Add(Me.Label106)
			Me.gbPrincipale.Controls.Add(Me.editCodiceDestinatario)
			Me.gbPrincipale.Controls.Add(Me.Label98)
			Me.gbPrincipale.Controls.Add(Me.Label97)
			Me.gbPrincipale.Controls.Add(Me.editAnnoContabile)
			Me.gbPrincipale.Controls.Add(Me.Label95)
			Me.gbPrincipale.Controls.Add(Me.editHttp)
			Me.gbPrincipale.Controls.Add(Me.Label94)
			Me.gbPrincipale.Controls.Add(Me.editEmail)
			Me.gbPrincipale.Controls.Add(Me.Label52)
			Me.gbPrincipale.Controls.Add(Me.cboSesso)
			Me.gbPrincipale.Controls.Add(Me.Label51)
			Me.gbPrincipale.Controls.Add(Me.editProvNascita)
			Me.gbPrincipale.Controls.Add(Me.Label50)
			Me.gbPrincipale.Controls.Add(Me.editLocalitàNascita)
			Me.gbPrincipale.Controls.Add(Me.chkFisica)
			Me.gbPrincipale.Controls.Add(Me.Label49)
			Me.gbPrincipale.Controls.Add(Me.editRegImprese)
			Me.gbPrincipale.Controls.Add(Me.Label48)
			Me.gbPrincipale.Controls.Add(Me.editSIA)
			Me.gbPrincipale.Controls.Add(Me.Label47)
			Me.gbPrincipale.Controls.Add(Me.editREA)
			Me.gbPrincipale.Controls.Add(Me.Label42)
			Me.gbPrincipale.Controls.Add(Me.cboDataNascita)
			Me.gbPrincipale.Controls.Add(Me.editRagione2)
			Me.gbPrincipale.Controls.Add(Me.Label43)
			Me.gbPrincipale.Controls.Add(Me.editRagione1)
			Me.gbPrincipale.Controls.Add(Me.Label44)
			Me.gbPrincipale.Controls.Add(Me.editAttività)
			Me.gbPrincipale.Controls.Add(Me.Label45)
			Me.gbPrincipale.Controls.Add(Me.editCodFisc)
			Me.gbPrincipale.Controls.Add(Me.Label46)
			Me.gbPrincipale.Controls.Add(Me.editPartitaIVA)
			Me.gbPrincipale.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.gbPrincipale.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
			Me.gbPrincipale.Location = New System.Drawing.Point(0, 0)
			Me.gbPrincipale.Name = "gbPrincipale"
			Me.gbPrincipale.Size = New System.Drawing.Size(615, 335)
			Me.gbPrincipale.TabIndex = 1
			Me.gbPrincipale.Text = "Dati anagrafici"
			Me.gbPrincipale.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'Label107
			'
			Me.Label107.AutoSize = True
			Me.Label107.BackColor = System.Drawing.Color.Transparent
			Me.Label107.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label107.Location = New System.Drawing.Point(8, 184)
			Me.Label107.Name = "Label107"
			Me.Label107.Size = New System.Drawing.Size(35, 13)
			Me.Label107.TabIndex = 124
			Me.Label107.Text = "PEC:"
			'
			'editPec
			'
			Me.editPec.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editPec.Location = New System.Drawing.Point(109, 179)
			Me.editPec.MaxLength = 120
			Me.editPec.Name = "editPec"
			Me.editPec.Size = New System.Drawing.Size(427, 21)
			Me.editPec.TabIndex = 10
			Me.editPec.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editPec.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
			'
			'Label106
			'
			Me.Label106.AutoSize = True
			Me.Label106.BackColor = System.Drawing.Color.Transparent
			Me.Label106.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label106.Location = New System.Drawing.Point(276, 133)
			Me.Label106.Name = "Label106"
			Me.Label106.Size = New System.Drawing.Size(112, 13)
			Me.Label106.TabIndex = 122
			Me.Label106.Text = "Cod. Destinatario:"
			'
			'editCodiceDestinatario
			'
			Me.editCodiceDestinatario.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editCodiceDestinatario.Location = New System.Drawing.Point(389, 130)
			Me.editCodiceDestinatario.MaxLength = 7
			Me.editCodiceDestinatario.Name = "editCodiceDestinatario"
			Me.editCodiceDestinatario.Size = New System.Drawing.Size(115, 21)
			Me.editCodiceDestinatario.TabIndex = 8
			Me.editCodiceDestinatario.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editCodiceDestinatario.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
			'
			'Label98
			'
			Me.Label98.AutoSize = True
			Me.Label98.BackColor = System.Drawing.Color.Transparent
			Me.Label98.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label98.Location = New System.Drawing.Point(229, 158)
			Me.Label98.Name = "Label98"
			Me.Label98.Size = New System.Drawing.Size(293, 13)
			Me.Label98.TabIndex = 120
			Me.Label98.Text = "campo normalmente aggiornato automaticamente"
			'
			'Label97
			'
			Me.Label97.AutoSize = True
			Me.Label97.BackColor = System.Drawing.Color.Transparent
			Me.Label97.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label97.Location = New System.Drawing.Point(8, 158)
			Me.Label97.Name = "Label97"
			Me.Label97.Size = New System.Drawing.Size(96, 13)
			Me.Label97.TabIndex = 119
			Me.Label97.Text = "Anno contabile:"
			'
			'editAnnoContabile
			'
			Me.editAnnoContabile.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.CustomButton
			Me.editAnnoContabile.ButtonText = "Cambia"
			Me.editAnnoContabile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editAnnoContabile.Location = New System.Drawing.Point(109, 155)
			Me.editAnnoContabile.MaxLength = 4
			Me.editAnnoContabile.Name = "editAnnoContabile"
			Me.editAnnoContabile.ReadOnly = True
			Me.editAnnoContabile.Size = New System.Drawing.Size(115, 21)
			Me.editAnnoContabile.TabIndex = 9
			Me.editAnnoContabile.TabStop = False
			Me.editAnnoContabile.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
			Me.editAnnoContabile.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
			'
			'Label95
			'
			Me.Label95.AutoSize = True
			Me.Label95.BackColor = System.Drawing.Color.Transparent
			Me.Label95.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label95.Location = New System.Drawing.Point(8, 230)
			Me.Label95.Name = "Label95"
			Me.Label95.Size = New System.Drawing.Size(61, 13)
			Me.Label95.TabIndex = 117
			Me.Label95.Text = "Sito web:"
			'
			'editHttp
			'
			Me.editHttp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editHttp.Location = New System.Drawing.Point(109, 225)
			Me.editHttp.MaxLength = 50
			Me.editHttp.Name = "editHttp"
			Me.editHttp.Size = New System.Drawing.Size(270, 21)
			Me.editHttp.TabIndex = 12
			Me.editHttp.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editHttp.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
			'
			'Label94
			'
			Me.Label94.AutoSize = True
			Me.Label94.BackColor = System.Drawing.Color.Transparent
			Me.Label94.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label94.Location = New System.Drawing.Point(8, 207)
			Me.Label94.Name = "Label94"
			Me.Label94.Size = New System.Drawing.Size(43, 13)
			Me.Label94.TabIndex = 115
			Me.Label94.Text = "Email:"
			'
			'editEmail
			'
			Me.editEmail.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editEmail.Location = New System.Drawing.Point(109, 202)
			Me.editEmail.MaxLength = 50
			Me.editEmail.Name = "editEmail"
			Me.editEmail.Size = New System.Drawing.Size(269, 21)
			Me.editEmail.TabIndex = 11
			Me.editEmail.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editEmail.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
			'
			'Label52
			'
			Me.Label52.AutoSize = True
			Me.Label52.BackColor = System.Drawing.Color.Transparent
			Me.Label52.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label52.Location = New System.Drawing.Point(8, 315)
			Me.Label52.Name = "Label52"
			Me.Label52.Size = New System.Drawing.Size(46, 13)
			Me.Label52.TabIndex = 113
			Me.Label52.Text = "Sesso:"
			'
			'cboSesso
			'
			Me.cboSesso.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
			Me.cboSesso.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			UiComboBoxItem1.FormatStyle.Alpha = 0
			UiComboBoxItem1.IsSeparator = False
			UiComboBoxItem1.Text = "Maschio"
			UiComboBoxItem1.Value = "M"
			UiComboBoxItem2.FormatStyle.Alpha = 0
			UiComboBoxItem2.IsSeparator = False
			UiComboBoxItem2.Text = "Femmina"
			UiComboBoxItem2.Value = "F"
			Me.cboSesso.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2})
			Me.cboSesso.Location = New System.Drawing.Point(109, 312)
			Me.cboSesso.Name = "cboSesso"
			Me.cboSesso.Size = New System.Drawing.Size(75, 21)
			Me.cboSesso.TabIndex = 17
			Me.cboSesso.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'Label51
			'
			Me.Label51.AutoSize = True
			Me.Label51.BackColor = System.Drawing.Color.Transparent
			Me.Label51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label51.Location = New System.Drawing.Point(262, 292)
			Me.Label51.Name = "Label51"
			Me.Label51.Size = New System.Drawing.Size(41, 13)
			Me.Label51.TabIndex = 111
			Me.Label51.Text = "Prov.:"
			'
			'editProvNascita
			'
			Me.editProvNascita.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editProvNascita.Location = New System.Drawing.Point(304, 289)
			Me.editProvNascita.MaxLength = 3
			Me.editProvNascita.Name = "editProvNascita"
			Me.editProvNascita.Size = New System.Drawing.Size(32, 21)
			Me.editProvNascita.TabIndex = 16
			Me.editProvNascita.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editProvNascita.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
			'
			'Label50
			'
			Me.Label50.AutoSize = True
			Me.Label50.BackColor = System.Drawing.Color.Transparent
			Me.Label50.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label50.Location = New System.Drawing.Point(8, 292)
			Me.Label50.Name = "Label50"
			Me.Label50.Size = New System.Drawing.Size(99, 13)
			Me.Label50.TabIndex = 109
			Me.Label50.Text = "Località nascita:"
			'
			'editLocalitàNascita
			'
			Me.editLocalitàNascita.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editLocalitàNascita.Location = New System.Drawing.Point(109, 289)
			Me.editLocalitàNascita.MaxLength = 40
			Me.editLocalitàNascita.Name = "editLocalitàNascita"
			Me.editLocalitàNascita.Size = New System.Drawing.Size(147, 21)
			Me.editLocalitàNascita.TabIndex = 15
			Me.editLocalitàNascita.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editLocalitàNascita.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
			'
			'chkFisica
			'
			Me.chkFisica.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
			Me.chkFisica.CheckedValue = False
			Me.chkFisica.CheckState = System.Windows.Forms.CheckState.Indeterminate
			Me.chkFisica.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.chkFisica.Location = New System.Drawing.Point(7, 245)
			Me.chkFisica.Name = "chkFisica"
			Me.chkFisica.Size = New System.Drawing.Size(116, 21)
			Me.chkFisica.TabIndex = 13
			Me.chkFisica.Text = "Persona fisica"
			Me.chkFisica.UncheckedValue = CType(True, Object)
			Me.chkFisica.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'Label49
			'
			Me.Label49.AutoSize = True
			Me.Label49.BackColor = System.Drawing.Color.Transparent
			Me.Label49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label49.Location = New System.Drawing.Point(8, 134)
			Me.Label49.Name = "Label49"
			Me.Label49.Size = New System.Drawing.Size(88, 13)
			Me.Label49.TabIndex = 106
			Me.Label49.Text = "Reg. imprese:"
			'
			'editRegImprese
			'
			Me.editRegImprese.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editRegImprese.Location = New System.Drawing.Point(109, 131)
			Me.editRegImprese.MaxLength = 15
			Me.editRegImprese.Name = "editRegImprese"
			Me.editRegImprese.Size = New System.Drawing.Size(115, 21)
			Me.editRegImprese.TabIndex = 7
			Me.editRegImprese.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editRegImprese.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
			'
			'Label48
			'
			Me.Label48.AutoSize = True
			Me.Label48.BackColor = System.Drawing.Color.Transparent
			Me.Label48.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label48.Location = New System.Drawing.Point(276, 110)
			Me.Label48.Name = "Label48"
			Me.Label48.Size = New System.Drawing.Size(76, 13)
			Me.Label48.TabIndex = 104
			Me.Label48.Text = "Codice SIA:"
			'
			'editSIA
			'
			Me.editSIA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editSIA.Location = New System.Drawing.Point(389, 107)
			Me.editSIA.MaxLength = 10
			Me.editSIA.Name = "editSIA"
			Me.editSIA.Size = New System.Drawing.Size(75, 21)
			Me.editSIA.TabIndex = 6
			Me.editSIA.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editSIA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
			'
			'Label47
			'
			Me.Label47.AutoSize = True
			Me.Label47.BackColor = System.Drawing.Color.Transparent
			Me.Label47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label47.Location = New System.Drawing.Point(8, 110)
			Me.Label47.Name = "Label47"
			Me.Label47.Size = New System.Drawing.Size(96, 13)
			Me.Label47.TabIndex = 102
			Me.Label47.Text = "Numero R.E.A.:"
			'
			'editREA
			'
			Me.editREA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editREA.Location = New System.Drawing.Point(109, 107)
			Me.editREA.MaxLength = 10
			Me.editREA.Name = "editREA"
			Me.editREA.Size = New System.Drawing.Size(75, 21)
			Me.editREA.TabIndex = 5
			Me.editREA.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editREA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
			'
			'Label42
			'
			Me.Label42.AutoSize = True
			Me.Label42.BackColor = System.Drawing.Color.Transparent
			Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label42.Location = New System.Drawing.Point(8, 269)
			Me.Label42.Name = "Label42"
			Me.Label42.Size = New System.Drawing.Size(97, 13)
			Me.Label42.TabIndex = 98
			Me.Label42.Text = "Data di nascita:"
			'
			'cboDataNascita
			'
			Me.cboDataNascita.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
			Me.cboDataNascita.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
			Me.cboDataNascita.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.cboDataNascita.Location = New System.Drawing.Point(109, 266)
			Me.cboDataNascita.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Partial
			Me.cboDataNascita.Name = "cboDataNascita"
			Me.cboDataNascita.NullButtonText = "Nessuna"
			Me.cboDataNascita.ShowNullButton = True
			Me.cboDataNascita.ShowUpDown = True
			Me.cboDataNascita.Size = New System.Drawing.Size(115, 21)
			Me.cboDataNascita.TabIndex = 14
			Me.cboDataNascita.TodayButtonText = "Oggi"
			Me.cboDataNascita.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2003
			'
			'editRagione2
			'
			Me.editRagione2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editRagione2.Location = New System.Drawing.Point(109, 38)
			Me.editRagione2.MaxLength = 60
			Me.editRagione2.Name = "editRagione2"
			Me.editRagione2.Size = New System.Drawing.Size(427, 21)
			Me.editRagione2.TabIndex = 1
			Me.editRagione2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editRagione2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
			'
			'Label43
			'
			Me.Label43.BackColor = System.Drawing.Color.Transparent
			Me.Label43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label43.Location = New System.Drawing.Point(8, 18)
			Me.Label43.Name = "Label43"
			Me.Label43.Size = New System.Drawing.Size(97, 29)
			Me.Label43.TabIndex = 89
			Me.Label43.Text = "Ragione sociale:"
			'
			'editRagione1
			'
			Me.editRagione1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editRagione1.Location = New System.Drawing.Point(109, 15)
			Me.editRagione1.MaxLength = 60
			Me.editRagione1.Name = "editRagione1"
			Me.editRagione1.Size = New System.Drawing.Size(427, 21)
			Me.editRagione1.TabIndex = 0
			Me.editRagione1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editRagione1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
			'
			'Label44
			'
			Me.Label44.AutoSize = True
			Me.Label44.BackColor = System.Drawing.Color.Transparent
			Me.Label44.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label44.Location = New System.Drawing.Point(8, 64)
			Me.Label44.Name = "Label44"
			Me.Label44.Size = New System.Drawing.Size(52, 13)
			Me.Label44.TabIndex = 92
			Me.Label44.Text = "Attività:"
			'
			'editAttività
			'
			Me.editAttività.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editAttività.Location = New System.Drawing.Point(109, 61)
			Me.editAttività.MaxLength = 60
			Me.editAttività.Name = "editAttività"
			Me.editAttività.Size = New System.Drawing.Size(427, 21)
			Me.editAttività.TabIndex = 2
			Me.editAttività.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editAttività.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
			'
			'Label45
			'
			Me.Label45.AutoSize = True
			Me.Label45.BackColor = System.Drawing.Color.Transparent
			Me.Label45.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label45.Location = New System.Drawing.Point(276, 87)
			Me.Label45.Name = "Label45"
			Me.Label45.Size = New System.Drawing.Size(91, 13)
			Me.Label45.TabIndex = 96
			Me.Label45.Text = "Codice fiscale:"
			'
			'editCodFisc
			'
			Me.editCodFisc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editCodFisc.Location = New System.Drawing.Point(389, 84)
			Me.editCodFisc.MaxLength = 20
			Me.editCodFisc.Name = "editCodFisc"
			Me.editCodFisc.Size = New System.Drawing.Size(147, 21)
			Me.editCodFisc.TabIndex = 4
			Me.editCodFisc.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editCodFisc.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
			'
			'Label46
			'
			Me.Label46.BackColor = System.Drawing.Color.Transparent
			Me.Label46.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.Label46.Location = New System.Drawing.Point(8, 87)
			Me.Label46.Name = "Label46"
			Me.Label46.Size = New System.Drawing.Size(88, 16)
			Me.Label46.TabIndex = 94
			Me.Label46.Text = "Partita IVA:"
			'
			'editPartitaIVA
			'
			Me.editPartitaIVA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editPartitaIVA.Location = New System.Drawing.Point(109, 84)
			Me.editPartitaIVA.MaxLength = 20
			Me.editPartitaIVA.Name = "editPartitaIVA"
			Me.editPartitaIVA.Size = New System.Drawing.Size(147, 21)
			Me.editPartitaIVA.TabIndex = 3
			Me.editPartitaIVA.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
			Me.editPartitaIVA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
			'
			'gbDocumenti
			'
			Me.gbDocumenti.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
						Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
			Me.gbDocumenti.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Office2007ButtonBar
			Me.gbDocumenti.Controls.Add(Me.UiGroupBox13)
			Me.gbDocumenti.Controls.Add(Me.UiGroupBox9)
			Me.gbDocumenti.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
			Me.gbDocumenti.Location = New System.Drawing.Point(1, 29)
			Me.gbDocumenti.Name = "gbDocumenti"
			Me.gbDocumenti.Size = New System.Drawing.Size(619, 335)
			Me.gbDocumenti.TabIndex = 5
			Me.gbDocumenti.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'UiGroupBox13
			'
			Me.UiGroupBox13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
						Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
			Me.UiGroupBox13.BackColor = System.Drawing.Color.Transparent
			Me.UiGroupBox13.Controls.Add(Me.chkEmailAutoSend)
			Me.UiGroupBox13.Controls.Add(Me.editEmailBody)
			Me.UiGroupBox13.Controls.Add(Me.Label96)
			Me.UiGroupBox13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.UiGroupBox13.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
			Me.UiGroupBox13.Location = New System.Drawing.Point(0, 130)
			Me.UiGroupBox13.Name = "UiGroupBox13"
			Me.UiGroupBox13.Size = New System.Drawing.Size(615, 191)
			Me.UiGroupBox13.TabIndex = 3
			Me.UiGroupBox13.Text = "Invio documento per Email"
			Me.UiGroupBox13.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
			'
			'chkEmailAutoSend
			'
			Me.chkEmailAutoSend.Checked = True
			Me.chkEmailAutoSend.CheckedValue = False
			Me.chkEmailAutoSend.CheckState = System.Windows.Forms.CheckState.Checked
			Me.chkEmailAutoSend.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.chkEmailAutoSend.Location = New System.Drawing.Point(156, 158)
			Me.chkEmailAutoSend.Name = "chkEmailAutoSend"
			Me.chkEmailAutoSend.Size = New System.Drawing.Size(391, 27)
			Me.chkEmailAutoSend.TabIndex = 1
			Me.chkEmailAutoSend.Text = "Quando possibile invia email usando impostazioni predefinite (senza chiedere conf" & _
	"erma)"
			Me.chkEmailAutoSend.UncheckedValue = CType(True, Object)
			Me.chkEmailAutoSend.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
			'
			'editEmailBody
			'
			Me.editEmailBody.AcceptsReturn = True
			Me.editEmailBody.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			Me.editEmailBody.Location = New System.Drawing.Point(156, 21)
			Me.editEmailBody.MaxLength = 1024
			Me.editEmailBody.Multiline = True
			Me.editEmailBody.Name = "editEmailBody"
			Me.editEmailBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
			Me.editEmailBody.Size = New System.Drawing.Size(455, 135)
			Me.editEmailBody.TabIndex = 0
			Me.editEmailBody.Text = "Egregio cliente,"
			InitializeComponentPart2()
			InitializeComponentPart3()
			InitializeComponentPart4()
			InitializeComponentPart5()
		End Sub

#End Region

	End Class

End Namespace
