Namespace Forms.DataControls
Partial Class DocumentoDataControl
    Inherits Lanterex.Forms.DataControls.DataControl

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim cboStoricoPrezzi_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DocumentoDataControl))
        Dim cboNomeArticolo_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim cboIVACassa_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Me.gbBackground = New Janus.Windows.EditControls.UIGroupBox()
        Me.tabDocumento = New Lanterex.Forms.TabControlWithAutoFocus(Me.components)
        Me.tabGenerale = New Janus.Windows.UI.Tab.UITabPage()
        Me.tabDettagli = New Janus.Windows.UI.Tab.UITabPage()
        Me.btnCollegaFatture = New Janus.Windows.EditControls.UIButton()
        Me.btnProForma = New Janus.Windows.EditControls.UIButton()
        Me.grdRighe = New Lanterex.Forms.DataGridWithViews()
        Me.btnAcconti = New Janus.Windows.EditControls.UIButton()
        Me.btnOrdini = New Janus.Windows.EditControls.UIButton()
        Me.btnDDT = New Janus.Windows.EditControls.UIButton()
        Me.mnuDDT = New Janus.Windows.UI.CommandBars.UIContextMenu()
        Me.CmdManager = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.cmdDaFatturare = New Janus.Windows.UI.CommandBars.UICommand("DaFatturare")
        Me.cmdTutti = New Janus.Windows.UI.CommandBars.UICommand("Tutti")
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.DaFatturare1 = New Janus.Windows.UI.CommandBars.UICommand("DaFatturare")
        Me.Tutti1 = New Janus.Windows.UI.CommandBars.UICommand("Tutti")
        Me.btnResi = New Janus.Windows.EditControls.UIButton()
        Me.btnPreventivi = New Janus.Windows.EditControls.UIButton()
        Me.tabSpese = New Janus.Windows.UI.Tab.UITabPage()
        Me.tabRitenuta = New Janus.Windows.UI.Tab.UITabPage()
        Me.tabFE = New Janus.Windows.UI.Tab.UITabPage()
        Me.tabTotali = New Janus.Windows.UI.Tab.UITabPage()
        Me.tabSpedizione = New Janus.Windows.UI.Tab.UITabPage()
        Me.tabNote = New Janus.Windows.UI.Tab.UITabPage()
        Me.editNote = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.tabPDF = New Janus.Windows.UI.Tab.UITabPage()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.PdfBrowser = New Lanterex.PdfBrowser()
        Me.cboStoricoPrezzi = New Lanterex.Forms.NumericMultiColumnCombo()
        Me.cboNomeArticolo = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.gbRitenute = New Janus.Windows.EditControls.UIGroupBox()
        Me.gbEnasarco = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.editEnasarcoImporto = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.editEnasarco = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.gbRitenuta = New Janus.Windows.EditControls.UIGroupBox()
        Me.editCassaNome = New Janus.Windows.EditControls.UIComboBox()
        Me.cboIVACassa = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.editCassa = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.chkRitenuta = New Janus.Windows.EditControls.UICheckBox()
        Me.lblRitenutaSu = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.editRitenutaSuImponibile = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.lblRitenuta = New System.Windows.Forms.Label()
        Me.editRitenuta = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.gbSpedizione = New Janus.Windows.EditControls.UIGroupBox()
        Me.UiGroupBox7 = New Janus.Windows.EditControls.UIGroupBox()
        Me.cboVettore = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.editOra = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cboMezzo = New Janus.Windows.EditControls.UIComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cboPorto = New Janus.Windows.EditControls.UIComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cboInizioTrasporto = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.UiGroupBox6 = New Janus.Windows.EditControls.UIGroupBox()
        Me.editPatente = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.editAutista = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.editTarga = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.gbAspettoBeni = New Janus.Windows.EditControls.UIGroupBox()
        Me.editAspetto = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.editUM = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.editPeso = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.editColli = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.gbTotali = New Janus.Windows.EditControls.UIGroupBox()
        Me.editBonusFiscaleImporto = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.editTotaleSplitPayment = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.editTotaleCassaPrevidenziale = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.editIVA1ImponibileLordo = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editIVA4ImponibileLordo = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editIVA3ImponibileLordo = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editIVA2ImponibileLordo = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.lblIVA4 = New System.Windows.Forms.Label()
        Me.editIVA4Imposta = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editIVA4Aliquota = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editIVA4Imponibile = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.lblIVA3 = New System.Windows.Forms.Label()
        Me.editIVA3Imposta = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editIVA3Aliquota = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editIVA3Imponibile = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.lblIVA2 = New System.Windows.Forms.Label()
        Me.editIVA2Imposta = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editIVA2Aliquota = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editIVA2Imponibile = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.lblIVA1 = New System.Windows.Forms.Label()
        Me.editIVA1Imposta = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editIVA1Aliquota = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.editIVA1Imponibile = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.lblAlert = New System.Windows.Forms.Label()
        Me.editTotaleSpese = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.editSpeseNonEsenti = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.editSpeseEsenti = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.editNettoPagare = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.editTotaleEnasarco = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editTotaleRitenuta = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.editTotaleFattura = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.editAbbuoni = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editTotaleIVA = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.editEsenteIVA = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editImponibile = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.editMerceScontata = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.editMerce = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editIVA1 = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editIVA4 = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editIVA3 = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editIVA2 = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.gbSpese = New Janus.Windows.EditControls.UIGroupBox()
        Me.gbBonusFiscale = New Janus.Windows.EditControls.UIGroupBox()
        Me.editBonusFiscaleCausale = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.editBonusFiscalePercentuale = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.UiGroupBox11 = New Janus.Windows.EditControls.UIGroupBox()
        Me.grdSpese = New Lanterex.Forms.DataGridWithViews()
        Me.UiGroupBox8 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.editAbbuono = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.editScontoIncondizionato = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.editScontoPagamento = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.editSconto = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.gbGenerale = New Janus.Windows.EditControls.UIGroupBox()
        Me.gbBanca = New Janus.Windows.EditControls.UIGroupBox()
        Me.lblBIC = New System.Windows.Forms.Label()
        Me.editBIC = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.editABI = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editIBAN = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.editCIN_Paese = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.editCIN_EUR = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.editCIN = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.editCC = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.editCAB = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.editBanca = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.gbValidità = New Janus.Windows.EditControls.UIGroupBox()
        Me.cboValidità = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.cboPrezziDaListino = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.cboPrestazione = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.cboArticolo = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.cboLotto = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.cboColore = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.UiGroupBox5 = New Janus.Windows.EditControls.UIGroupBox()
        Me.cboAgente = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.cboPagamento = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboIva = New Janus.Windows.EditControls.UIComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboContatto = New Janus.Windows.EditControls.UIComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboInizioScadenze = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.lblInizioScadenze = New System.Windows.Forms.Label()
        Me.gbAnagrafica = New Janus.Windows.EditControls.UIGroupBox()
        Me.cboAnagrafica = New Lanterex.Forms.AnagraficaDataPanel()
        Me.lblIndirizzo = New System.Windows.Forms.Label()
        Me.chkDestinazione = New Janus.Windows.EditControls.UICheckBox()
        Me.cboIndirizzi = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboCausaleMagazzino = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.editCambio = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.cboValuta = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cboData = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.editNumDoc_Numero = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editNumDoc_Testo = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboCausale = New Lanterex.Forms.MultiColumnDataBoundCombo()
        Me.UiGroupBox4 = New Janus.Windows.EditControls.UIGroupBox()
        Me.btnAnnullaFatturato = New Janus.Windows.EditControls.UIButton()
        Me.cboStato = New Janus.Windows.EditControls.UIComboBox()
        Me.cboTipo = New Janus.Windows.EditControls.UIComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.gbFatturaElettronica = New Janus.Windows.EditControls.UIGroupBox()
        Me.UiGroupBox9 = New Janus.Windows.EditControls.UIGroupBox()
        Me.editXmlFileName = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.cboDataConsegnaSdi = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.editDescrizioneStatoSdi = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.cboStatoSdi = New Janus.Windows.EditControls.UIComboBox()
        Me.editIdentificativoSdi = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.UiGroupBox13 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.cboDataOrdinePA = New Janus.Windows.CalendarCombo.CalendarCombo()
        Me.editRiferimentoAmministrazione = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.editBollo = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editNumeroDocumentoPA = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.editCodiceCommessaConvenzionePA = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.editCodiceCIG = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.editCodiceCUP = New Janus.Windows.GridEX.EditControls.EditBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.statusBar = New Janus.Windows.UI.StatusBar.UIStatusBar()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.tabDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDocumento.SuspendLayout()
        Me.tabDettagli.SuspendLayout()
        CType(Me.mnuDDT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmdManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabNote.SuspendLayout()
        Me.tabPDF.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.cboStoricoPrezzi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboNomeArticolo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gbRitenute, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbRitenute.SuspendLayout()
        CType(Me.gbEnasarco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbEnasarco.SuspendLayout()
        CType(Me.gbRitenuta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbRitenuta.SuspendLayout()
        CType(Me.cboIVACassa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gbSpedizione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSpedizione.SuspendLayout()
        CType(Me.UiGroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox7.SuspendLayout()
        CType(Me.cboVettore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox6.SuspendLayout()
        CType(Me.gbAspettoBeni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAspettoBeni.SuspendLayout()
        CType(Me.gbTotali, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbTotali.SuspendLayout()
        CType(Me.gbSpese, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSpese.SuspendLayout()
        CType(Me.gbBonusFiscale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBonusFiscale.SuspendLayout()
        CType(Me.UiGroupBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox11.SuspendLayout()
        CType(Me.UiGroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox8.SuspendLayout()
        CType(Me.gbGenerale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbGenerale.SuspendLayout()
        CType(Me.gbBanca, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBanca.SuspendLayout()
        CType(Me.gbValidità, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbValidità.SuspendLayout()
        CType(Me.cboPrezziDaListino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPrestazione, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboArticolo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboLotto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboColore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox5.SuspendLayout()
        CType(Me.cboAgente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPagamento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gbAnagrafica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAnagrafica.SuspendLayout()
        CType(Me.cboIndirizzi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.cboCausaleMagazzino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboValuta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCausale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox4.SuspendLayout()
        CType(Me.gbFatturaElettronica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbFatturaElettronica.SuspendLayout()
        CType(Me.UiGroupBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox9.SuspendLayout()
        CType(Me.UiGroupBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox13.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbBackground.Controls.Add(Me.tabDocumento)
        Me.gbBackground.Controls.Add(Me.cboStoricoPrezzi)
        Me.gbBackground.Controls.Add(Me.cboNomeArticolo)
        Me.gbBackground.Controls.Add(Me.gbRitenute)
        Me.gbBackground.Controls.Add(Me.gbSpedizione)
        Me.gbBackground.Controls.Add(Me.gbTotali)
        Me.gbBackground.Controls.Add(Me.gbSpese)
        Me.gbBackground.Controls.Add(Me.gbGenerale)
        Me.gbBackground.Controls.Add(Me.gbFatturaElettronica)
        Me.gbBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBackground.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbBackground.Location = New System.Drawing.Point(0, 0)
        Me.gbBackground.Name = "gbBackground"
        Me.gbBackground.Size = New System.Drawing.Size(624, 392)
        Me.gbBackground.TabIndex = 0
        Me.gbBackground.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'tabDocumento
        '
        Me.tabDocumento.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabDocumento.Location = New System.Drawing.Point(0, 0)
        Me.tabDocumento.MultiLine = True
        Me.tabDocumento.Name = "tabDocumento"
        Me.tabDocumento.Size = New System.Drawing.Size(624, 368)
        Me.tabDocumento.TabIndex = 5
        Me.tabDocumento.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabGenerale, Me.tabDettagli, Me.tabSpese, Me.tabRitenuta, Me.tabFE, Me.tabTotali, Me.tabSpedizione, Me.tabNote, Me.tabPDF})
        Me.tabDocumento.TabStop = False
        Me.tabDocumento.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.OneNote
        '
        'tabGenerale
        '
        Me.tabGenerale.Key = "Generale"
        Me.tabGenerale.Location = New System.Drawing.Point(1, 21)
        Me.tabGenerale.Name = "tabGenerale"
        Me.tabGenerale.Size = New System.Drawing.Size(622, 346)
        Me.tabGenerale.TabStop = True
        Me.tabGenerale.Text = "&Generale"
        '
        'tabDettagli
        '
        Me.tabDettagli.Controls.Add(Me.btnCollegaFatture)
        Me.tabDettagli.Controls.Add(Me.btnProForma)
        Me.tabDettagli.Controls.Add(Me.grdRighe)
        Me.tabDettagli.Controls.Add(Me.btnAcconti)
        Me.tabDettagli.Controls.Add(Me.btnOrdini)
        Me.tabDettagli.Controls.Add(Me.btnDDT)
        Me.tabDettagli.Controls.Add(Me.btnResi)
        Me.tabDettagli.Controls.Add(Me.btnPreventivi)
        Me.tabDettagli.Key = "Dettagli"
        Me.tabDettagli.Location = New System.Drawing.Point(1, 21)
        Me.tabDettagli.Name = "tabDettagli"
        Me.tabDettagli.Size = New System.Drawing.Size(622, 346)
        Me.tabDettagli.TabStop = True
        Me.tabDettagli.Text = "&Dettagli"
        Me.tabDettagli.Visible = False
        '
        'btnCollegaFatture
        '
        Me.btnCollegaFatture.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCollegaFatture.Location = New System.Drawing.Point(336, 321)
        Me.btnCollegaFatture.Name = "btnCollegaFatture"
        Me.btnCollegaFatture.Size = New System.Drawing.Size(98, 20)
        Me.btnCollegaFatture.TabIndex = 5
        Me.btnCollegaFatture.Text = "&Collega fatture"
        Me.btnCollegaFatture.ToolTipText = "fatture di acconto relative al destinatario del documento"
        Me.btnCollegaFatture.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnProForma
        '
        Me.btnProForma.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnProForma.Location = New System.Drawing.Point(254, 321)
        Me.btnProForma.Name = "btnProForma"
        Me.btnProForma.Size = New System.Drawing.Size(80, 20)
        Me.btnProForma.TabIndex = 4
        Me.btnProForma.Text = "&Proforma"
        Me.btnProForma.ToolTipText = "fatture di acconto relative al destinatario del documento"
        Me.btnProForma.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'grdRighe
        '
        Me.grdRighe.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdRighe.DataSource = Nothing
        Me.grdRighe.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdRighe.Location = New System.Drawing.Point(0, 0)
        Me.grdRighe.Name = "grdRighe"
        Me.grdRighe.ReadOnly = False
        Me.grdRighe.Size = New System.Drawing.Size(622, 321)
        Me.grdRighe.TabIndex = 0
        Me.grdRighe.ViewsTag = Nothing
        '
        'btnAcconti
        '
        Me.btnAcconti.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAcconti.Location = New System.Drawing.Point(172, 321)
        Me.btnAcconti.Name = "btnAcconti"
        Me.btnAcconti.Size = New System.Drawing.Size(80, 20)
        Me.btnAcconti.TabIndex = 3
        Me.btnAcconti.Text = "&Acconti"
        Me.btnAcconti.ToolTipText = "fatture di acconto relative al destinatario del documento"
        Me.btnAcconti.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnOrdini
        '
        Me.btnOrdini.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOrdini.Location = New System.Drawing.Point(90, 321)
        Me.btnOrdini.Name = "btnOrdini"
        Me.btnOrdini.Size = New System.Drawing.Size(80, 20)
        Me.btnOrdini.TabIndex = 2
        Me.btnOrdini.Text = "&Ordini"
        Me.btnOrdini.ToolTipText = "ordini relativi al destinatario del documento"
        Me.btnOrdini.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnDDT
        '
        Me.btnDDT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDDT.ButtonStyle = Janus.Windows.EditControls.ButtonStyle.SplitButton
        Me.btnDDT.DropDownContextMenu = Me.mnuDDT
        Me.btnDDT.Location = New System.Drawing.Point(8, 321)
        Me.btnDDT.Name = "btnDDT"
        Me.btnDDT.Size = New System.Drawing.Size(80, 20)
        Me.btnDDT.TabIndex = 1
        Me.btnDDT.Text = "&DDT"
        Me.btnDDT.ToolTipText = "DDT relativi al destinatario del documento"
        Me.btnDDT.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'mnuDDT
        '
        Me.mnuDDT.CommandManager = Me.CmdManager
        Me.mnuDDT.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.DaFatturare1, Me.Tutti1})
        Me.mnuDDT.Key = "DDT"
        Me.mnuDDT.UseThemes = Janus.Windows.UI.InheritableBoolean.[True]
        Me.mnuDDT.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'CmdManager
        '
        Me.CmdManager.BottomRebar = Me.BottomRebar1
        Me.CmdManager.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdDaFatturare, Me.cmdTutti})
        Me.CmdManager.ContainerControl = Me
        Me.CmdManager.ContextMenus.AddRange(New Janus.Windows.UI.CommandBars.UIContextMenu() {Me.mnuDDT})
        Me.CmdManager.EditContextMenu.Key = ""
        Me.CmdManager.Id = New System.Guid("45cd6b35-73a7-48d2-8425-1cf344313eb4")
        Me.CmdManager.LeftRebar = Me.LeftRebar1
        Me.CmdManager.RightRebar = Me.RightRebar1
        Me.CmdManager.TopRebar = Me.TopRebar1
        '
        'BottomRebar1
        '
        Me.BottomRebar1.CommandManager = Me.CmdManager
        Me.BottomRebar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar1.Location = New System.Drawing.Point(0, 0)
        Me.BottomRebar1.Name = "BottomRebar1"
        Me.BottomRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'cmdDaFatturare
        '
        Me.cmdDaFatturare.Key = "DaFatturare"
        Me.cmdDaFatturare.Name = "cmdDaFatturare"
        Me.cmdDaFatturare.Text = "Mostra DDT da fatturare"
        '
        'cmdTutti
        '
        Me.cmdTutti.Key = "Tutti"
        Me.cmdTutti.Name = "cmdTutti"
        Me.cmdTutti.Text = "Mostra tutti i DDT"
        '
        'LeftRebar1
        '
        Me.LeftRebar1.CommandManager = Me.CmdManager
        Me.LeftRebar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftRebar1.Location = New System.Drawing.Point(0, 0)
        Me.LeftRebar1.Name = "LeftRebar1"
        Me.LeftRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'RightRebar1
        '
        Me.RightRebar1.CommandManager = Me.CmdManager
        Me.RightRebar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightRebar1.Location = New System.Drawing.Point(0, 0)
        Me.RightRebar1.Name = "RightRebar1"
        Me.RightRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'TopRebar1
        '
        Me.TopRebar1.CommandManager = Me.CmdManager
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(624, 0)
        '
        'DaFatturare1
        '
        Me.DaFatturare1.Key = "DaFatturare"
        Me.DaFatturare1.Name = "DaFatturare1"
        '
        'Tutti1
        '
        Me.Tutti1.Key = "Tutti"
        Me.Tutti1.Name = "Tutti1"
        '
        'btnResi
        '
        Me.btnResi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnResi.Location = New System.Drawing.Point(8, 321)
        Me.btnResi.Name = "btnResi"
        Me.btnResi.Size = New System.Drawing.Size(80, 20)
        Me.btnResi.TabIndex = 4
        Me.btnResi.Text = "R&esi cliente"
        Me.btnResi.ToolTipText = "Resi del cliente"
        Me.btnResi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'btnPreventivi
        '
        Me.btnPreventivi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPreventivi.Location = New System.Drawing.Point(8, 321)
        Me.btnPreventivi.Name = "btnPreventivi"
        Me.btnPreventivi.Size = New System.Drawing.Size(80, 20)
        Me.btnPreventivi.TabIndex = 4
        Me.btnPreventivi.Text = "&Preventivi"
        Me.btnPreventivi.ToolTipText = "preventivi relativi al destinatario del documento"
        Me.btnPreventivi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'tabSpese
        '
        Me.tabSpese.Key = "Spese"
        Me.tabSpese.Location = New System.Drawing.Point(1, 21)
        Me.tabSpese.Name = "tabSpese"
        Me.tabSpese.Size = New System.Drawing.Size(622, 346)
        Me.tabSpese.TabStop = True
        Me.tabSpese.Text = "&Spese e Sconti"
        Me.tabSpese.Visible = False
        '
        'tabRitenuta
        '
        Me.tabRitenuta.Key = "Ritenuta"
        Me.tabRitenuta.Location = New System.Drawing.Point(1, 21)
        Me.tabRitenuta.Name = "tabRitenuta"
        Me.tabRitenuta.Size = New System.Drawing.Size(622, 346)
        Me.tabRitenuta.TabStop = True
        Me.tabRitenuta.Text = "&Ritenuta/Enasarco"
        Me.tabRitenuta.Visible = False
        '
        'tabFE
        '
        Me.tabFE.Key = "FE"
        Me.tabFE.Location = New System.Drawing.Point(0, 0)
        Me.tabFE.Name = "tabFE"
        Me.tabFE.Size = New System.Drawing.Size(622, 346)
        Me.tabFE.TabStop = True
        Me.tabFE.Text = "FE"
        '
        'tabTotali
        '
        Me.tabTotali.Key = "Totali"
        Me.tabTotali.Location = New System.Drawing.Point(1, 21)
        Me.tabTotali.Name = "tabTotali"
        Me.tabTotali.Size = New System.Drawing.Size(622, 346)
        Me.tabTotali.TabStop = True
        Me.tabTotali.Text = "&Totali"
        Me.tabTotali.Visible = False
        '
        'tabSpedizione
        '
        Me.tabSpedizione.Key = "Spedizione"
        Me.tabSpedizione.Location = New System.Drawing.Point(1, 21)
        Me.tabSpedizione.Name = "tabSpedizione"
        Me.tabSpedizione.Size = New System.Drawing.Size(621, 346)
        Me.tabSpedizione.TabStop = True
        Me.tabSpedizione.Text = "Spedi&zione"
        Me.tabSpedizione.Visible = False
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
        Me.editNote.Location = New System.Drawing.Point(8, 6)
        Me.editNote.Multiline = True
        Me.editNote.Name = "editNote"
        Me.editNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.editNote.Size = New System.Drawing.Size(606, 333)
        Me.editNote.TabIndex = 2
        Me.editNote.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editNote.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'tabPDF
        '
        Me.tabPDF.Controls.Add(Me.UiGroupBox1)
        Me.tabPDF.Key = "PDF"
        Me.tabPDF.Location = New System.Drawing.Point(1, 21)
        Me.tabPDF.Name = "tabPDF"
        Me.tabPDF.Size = New System.Drawing.Size(622, 346)
        Me.tabPDF.TabStop = True
        Me.tabPDF.Text = "&Allegati"
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox1.Controls.Add(Me.PdfBrowser)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.UiGroupBox1.Location = New System.Drawing.Point(0, 8)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(619, 74)
        Me.UiGroupBox1.TabIndex = 0
        Me.UiGroupBox1.Text = "Allegato al documento"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'PdfBrowser
        '
        Me.PdfBrowser.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PdfBrowser.BackColor = System.Drawing.Color.Transparent
        Me.PdfBrowser.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PdfBrowser.Location = New System.Drawing.Point(0, 12)
        Me.PdfBrowser.Name = "PdfBrowser"
        Me.PdfBrowser.Size = New System.Drawing.Size(619, 59)
        Me.PdfBrowser.TabIndex = 2
        '
        'cboStoricoPrezzi
        '
        Me.cboStoricoPrezzi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboStoricoPrezzi.AutoComplete = False
        Me.cboStoricoPrezzi.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        cboStoricoPrezzi_DesignTimeLayout.LayoutString = resources.GetString("cboStoricoPrezzi_DesignTimeLayout.LayoutString")
        Me.cboStoricoPrezzi.DesignTimeLayout = cboStoricoPrezzi_DesignTimeLayout
        Me.cboStoricoPrezzi.Location = New System.Drawing.Point(575, -4)
        Me.cboStoricoPrezzi.Name = "cboStoricoPrezzi"
        Me.cboStoricoPrezzi.SelectedIndex = -1
        Me.cboStoricoPrezzi.SelectedItem = Nothing
        Me.cboStoricoPrezzi.Size = New System.Drawing.Size(100, 19)
        Me.cboStoricoPrezzi.TabIndex = 151
        Me.cboStoricoPrezzi.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.cboStoricoPrezzi.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'cboNomeArticolo
        '
        Me.cboNomeArticolo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboNomeArticolo.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        cboNomeArticolo_DesignTimeLayout.LayoutString = resources.GetString("cboNomeArticolo_DesignTimeLayout.LayoutString")
        Me.cboNomeArticolo.DesignTimeLayout = cboNomeArticolo_DesignTimeLayout
        Me.cboNomeArticolo.Feature = Nothing
        Me.cboNomeArticolo.GridEX = Nothing
        Me.cboNomeArticolo.Location = New System.Drawing.Point(587, 2)
        Me.cboNomeArticolo.Name = "cboNomeArticolo"
        Me.cboNomeArticolo.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.IgnoreItem
        Me.cboNomeArticolo.ProcessUpDownArrowKeys = True
        Me.cboNomeArticolo.SelectedIndex = -1
        Me.cboNomeArticolo.SelectedItem = Nothing
        Me.cboNomeArticolo.ShouldUpdateDataBase = False
        Me.cboNomeArticolo.ShowBorders = False
        Me.cboNomeArticolo.ShowEditButton = False
        Me.cboNomeArticolo.Size = New System.Drawing.Size(88, 19)
        Me.cboNomeArticolo.TabIndex = 149
        Me.cboNomeArticolo.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboNomeArticolo.Visible = False
        Me.cboNomeArticolo.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'gbRitenute
        '
        Me.gbRitenute.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbRitenute.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Group
        Me.gbRitenute.Controls.Add(Me.gbEnasarco)
        Me.gbRitenute.Controls.Add(Me.gbRitenuta)
        Me.gbRitenute.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbRitenute.Location = New System.Drawing.Point(1, 29)
        Me.gbRitenute.Name = "gbRitenute"
        Me.gbRitenute.Size = New System.Drawing.Size(613, 326)
        Me.gbRitenute.TabIndex = 11
        Me.gbRitenute.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'gbEnasarco
        '
        Me.gbEnasarco.BackColor = System.Drawing.Color.Transparent
        Me.gbEnasarco.Controls.Add(Me.Label35)
        Me.gbEnasarco.Controls.Add(Me.editEnasarcoImporto)
        Me.gbEnasarco.Controls.Add(Me.Label43)
        Me.gbEnasarco.Controls.Add(Me.editEnasarco)
        Me.gbEnasarco.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbEnasarco.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.gbEnasarco.Location = New System.Drawing.Point(0, 91)
        Me.gbEnasarco.Name = "gbEnasarco"
        Me.gbEnasarco.Size = New System.Drawing.Size(616, 62)
        Me.gbEnasarco.TabIndex = 3
        Me.gbEnasarco.Text = "Enasarco"
        Me.gbEnasarco.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(8, 41)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(93, 16)
        Me.Label35.TabIndex = 111
        Me.Label35.Text = "Importo:"
        '
        'editEnasarcoImporto
        '
        Me.editEnasarcoImporto.DecimalDigits = 2
        Me.editEnasarcoImporto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editEnasarcoImporto.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.editEnasarcoImporto.Location = New System.Drawing.Point(101, 38)
        Me.editEnasarcoImporto.Name = "editEnasarcoImporto"
        Me.editEnasarcoImporto.Size = New System.Drawing.Size(74, 21)
        Me.editEnasarcoImporto.TabIndex = 1
        Me.editEnasarcoImporto.Text = "0,00 €"
        Me.editEnasarcoImporto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editEnasarcoImporto.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editEnasarcoImporto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(8, 18)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(83, 16)
        Me.Label43.TabIndex = 104
        Me.Label43.Text = "Enasarco:"
        '
        'editEnasarco
        '
        Me.editEnasarco.DecimalDigits = 3
        Me.editEnasarco.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editEnasarco.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percentage
        Me.editEnasarco.Location = New System.Drawing.Point(101, 15)
        Me.editEnasarco.Name = "editEnasarco"
        Me.editEnasarco.Size = New System.Drawing.Size(57, 21)
        Me.editEnasarco.TabIndex = 0
        Me.editEnasarco.Text = "0,000%"
        Me.editEnasarco.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editEnasarco.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editEnasarco.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'gbRitenuta
        '
        Me.gbRitenuta.BackColor = System.Drawing.Color.Transparent
        Me.gbRitenuta.Controls.Add(Me.editCassaNome)
        Me.gbRitenuta.Controls.Add(Me.cboIVACassa)
        Me.gbRitenuta.Controls.Add(Me.Label41)
        Me.gbRitenuta.Controls.Add(Me.editCassa)
        Me.gbRitenuta.Controls.Add(Me.Label36)
        Me.gbRitenuta.Controls.Add(Me.chkRitenuta)
        Me.gbRitenuta.Controls.Add(Me.lblRitenutaSu)
        Me.gbRitenuta.Controls.Add(Me.Label38)
        Me.gbRitenuta.Controls.Add(Me.editRitenutaSuImponibile)
        Me.gbRitenuta.Controls.Add(Me.lblRitenuta)
        Me.gbRitenuta.Controls.Add(Me.editRitenuta)
        Me.gbRitenuta.Controls.Add(Me.Label40)
        Me.gbRitenuta.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbRitenuta.FrameStyle = Janus.Windows.EditControls.FrameStyle.Etched
        Me.gbRitenuta.Location = New System.Drawing.Point(0, 0)
        Me.gbRitenuta.Name = "gbRitenuta"
        Me.gbRitenuta.Size = New System.Drawing.Size(616, 87)
        Me.gbRitenuta.TabIndex = 2
        Me.gbRitenuta.Text = "Ritenuta di acconto/Cassa previdenziale"
        Me.gbRitenuta.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'editCassaNome
        '
        Me.editCassaNome.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.editCassaNome.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCassaNome.Location = New System.Drawing.Point(101, 38)
        Me.editCassaNome.Name = "editCassaNome"
        Me.editCassaNome.Size = New System.Drawing.Size(284, 21)
        Me.editCassaNome.TabIndex = 3
        Me.editCassaNome.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cboIVACassa
        '
        Me.cboIVACassa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        cboIVACassa_DesignTimeLayout.LayoutString = resources.GetString("cboIVACassa_DesignTimeLayout.LayoutString")
        Me.cboIVACassa.DesignTimeLayout = cboIVACassa_DesignTimeLayout
        Me.cboIVACassa.Feature = Nothing
        Me.cboIVACassa.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIVACassa.GridEX = Nothing
        Me.cboIVACassa.Location = New System.Drawing.Point(101, 61)
        Me.cboIVACassa.Name = "cboIVACassa"
        Me.cboIVACassa.NotInListAction = Lanterex.Forms.MultiColumnDataBoundCombo.NotInListActionValues.AddNewItem
        Me.cboIVACassa.ProcessUpDownArrowKeys = True
        Me.cboIVACassa.SelectedIndex = -1
        Me.cboIVACassa.SelectedItem = Nothing
        Me.cboIVACassa.ShouldUpdateDataBase = True
        Me.cboIVACassa.ShowBorders = True
        Me.cboIVACassa.ShowEditButton = True
        Me.cboIVACassa.Size = New System.Drawing.Size(155, 21)
        Me.cboIVACassa.TabIndex = 5
        Me.cboIVACassa.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.cboIVACassa.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(8, 64)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(80, 15)
        Me.Label41.TabIndex = 117
        Me.Label41.Text = "IVA Cassa:"
        '
        'editCassa
        '
        Me.editCassa.DecimalDigits = 2
        Me.editCassa.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCassa.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percentage
        Me.editCassa.Location = New System.Drawing.Point(547, 38)
        Me.editCassa.Name = "editCassa"
        Me.editCassa.Size = New System.Drawing.Size(57, 21)
        Me.editCassa.TabIndex = 4
        Me.editCassa.Text = "0,00%"
        Me.editCassa.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editCassa.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editCassa.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(6, 42)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(86, 16)
        Me.Label36.TabIndex = 114
        Me.Label36.Text = "Cassa:"
        '
        'chkRitenuta
        '
        Me.chkRitenuta.BackColor = System.Drawing.Color.Transparent
        Me.chkRitenuta.CheckedValue = True
        Me.chkRitenuta.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.chkRitenuta.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRitenuta.Location = New System.Drawing.Point(334, 18)
        Me.chkRitenuta.Name = "chkRitenuta"
        Me.chkRitenuta.Size = New System.Drawing.Size(217, 16)
        Me.chkRitenuta.TabIndex = 2
        Me.chkRitenuta.Text = "inclusa la cassa previdenziale"
        Me.chkRitenuta.UncheckedValue = False
        Me.chkRitenuta.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'lblRitenutaSu
        '
        Me.lblRitenutaSu.AutoSize = True
        Me.lblRitenutaSu.BackColor = System.Drawing.Color.Transparent
        Me.lblRitenutaSu.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRitenutaSu.Location = New System.Drawing.Point(161, 18)
        Me.lblRitenutaSu.Name = "lblRitenutaSu"
        Me.lblRitenutaSu.Size = New System.Drawing.Size(23, 13)
        Me.lblRitenutaSu.TabIndex = 107
        Me.lblRitenutaSu.Text = "sul"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(243, 18)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(90, 13)
        Me.Label38.TabIndex = 106
        Me.Label38.Text = "del imponibile,"
        '
        'editRitenutaSuImponibile
        '
        Me.editRitenutaSuImponibile.DecimalDigits = 2
        Me.editRitenutaSuImponibile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editRitenutaSuImponibile.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percentage

        InitializeComponentPart2()

        InitializeComponentPart3()

        InitializeComponentPart4()

        InitializeComponentPart5()

    End Sub
End Class
End Namespace
