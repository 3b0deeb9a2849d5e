Imports Lanterex.Features
Imports Lanterex.Forms.Controls
Imports Lanterex.Data
Imports Lanterex.Tools
Imports Lanterex.Resources
Imports Lanterex.Filters
Imports Janus.Windows.GridEX

Namespace Forms.DataControls
  Partial Public Class PreferenzeDataControl
    Inherits DataControl

    ''' <summary>
    ''' Copies chkAutoProduzione.Checked into the Enabled state of cboComposti and cboComponenti, so
    ''' the two production causale combos can be used only while the box is checked. Disabling them
    ''' leaves their bound Id values as they are.
    ''' </summary>
    Private Sub chkAutoProduzione_CheckedChanged(sender As Object, e As EventArgs)
      If Me.chkAutoProduzione.Checked Then
        Me.cboComposti.Enabled = True
        Me.cboComponenti.Enabled = True
      Else
        Me.cboComposti.Enabled = False
        Me.cboComponenti.Enabled = False
      End If
    End Sub

    ''' <summary>
    ''' Links every control to one named property of the data source. AddBinding ties a control
    ''' property to the field: Text for edit boxes, SelectedValue for plain combos, BindableValue
    ''' for check boxes and the date fields, and Value for numeric edits. Controls that pick from a
    ''' lookup list go through BindCombo instead, which binds on Value. The field names must match
    ''' the source's properties exactly.
    ''' </summary>
    Protected Overrides Sub OnDataSourceChanged()
      ' Carica i dati nel controls
      ' Anagrafica
      Me.AddBinding(Me.editRagione1, "Text", "RagioneSociale1")
      Me.AddBinding(Me.editRagione2, "Text", "RagioneSociale2")
      Me.AddBinding(Me.editAttività, "Text", "Attività")
      Me.AddBinding(Me.editPartitaIVA, "Text", "PartitaIVA")
      Me.AddBinding(Me.editCodFisc, "Text", "CodiceFiscale")
      Me.AddBinding(Me.editREA, "Text", "REA")
      Me.AddBinding(Me.editSIA, "Text", "SIA")
      Me.AddBinding(Me.editRegImprese, "Text", "RegistroImprese")
      Me.AddBinding(Me.editAnnoContabile, "Text", "AnnoContabile")
      Me.AddBinding(Me.editEmail, "Text", "Email")
      Me.AddBinding(Me.editHttp, "Text", "http")
      ' The birth-data fields bound just below are the ones chkFisica_CheckedChanged enables and
      ' disables from this box's state.
      Me.AddBinding(Me.chkFisica, "BindableValue", "IsPersonaGiuridica")
      Me.AddBinding(Me.chkEmailAutoSend, "BindableValue", "EmailAutoSend")
      'Persone Fisiche
      Me.AddBinding(Me.cboDataNascita, "BindableValue", "DataNascita")
      Me.AddBinding(Me.editLocalitàNascita, "Text", "LocalitàNascita")
      Me.AddBinding(Me.editProvNascita, "Text", "ProvinciaNascita")
      ' SelectedValue stores the combo's value member, not the text it shows.
      Me.AddBinding(Me.cboSesso, "SelectedValue", "Sesso")
      'PEC
      Me.AddBinding(Me.editCodiceDestinatario, "Text", "CodiceDestinatario")
      Me.AddBinding(Me.editPec, "Text", "Pec")
      'Sede legale
      Me.AddBinding(Me.editSedeLegaleIndirizzo, "Text", "SedeLegaleIndirizzo")
      Me.AddBinding(Me.editSedeLegaleLocalità, "Text", "SedeLegaleLocalità")
      Me.AddBinding(Me.editSedeLegaleProvincia, "Text", "SedeLegaleProvincia")
      Me.AddBinding(Me.editSedeLegaleCAP, "Text", "SedeLegaleCAP")
      Me.AddBinding(Me.editSedeLegaleTel1, "Text", "SedeLegaleTelefono1")
      Me.AddBinding(Me.editSedeLegaleTel2, "Text", "SedeLegaleTelefono2")
      Me.AddBinding(Me.editSedeLegaleFax, "Text", "SedeLegaleFax")
      ' Sede operativa
      Me.AddBinding(Me.editSedeOperativaIndirizzo, "Text", "SedeOperativaIndirizzo")
      Me.AddBinding(Me.editSedeOperativaLocalità, "Text", "SedeOperativaLocalità")
      Me.AddBinding(Me.editSedeOperativaProvincia, "Text", "SedeOperativaProvincia")
      Me.AddBinding(Me.editSedeOperativaCAP, "Text", "SedeOperativaCAP")
      Me.AddBinding(Me.editSedeOperativaTel1, "Text", "SedeOperativaTelefono1")
      Me.AddBinding(Me.editSedeOperativaTel2, "Text", "SedeOperativaTelefono2")
      Me.AddBinding(Me.editSedeOperativaFax, "Text", "SedeOperativaFax")
      ' Sede Altra
      Me.AddBinding(Me.editSedeAltraIndirizzo, "Text", "SedeAltraIndirizzo")
      Me.AddBinding(Me.editSedeAltraLocalità, "Text", "SedeAltraLocalità")
      Me.AddBinding(Me.editSedeAltraProvincia, "Text", "SedeAltraProvincia")
      Me.AddBinding(Me.editSedeAltraCAP, "Text", "SedeAltraCAP")
      Me.AddBinding(Me.editSedeAltraTel1, "Text", "SedeAltraTelefono1")
      Me.AddBinding(Me.editSedeAltraTel2, "Text", "SedeAltraTelefono2")
      Me.AddBinding(Me.editSedeAltraFax, "Text", "SedeAltraFax")

      ' Fiscalità
      Me.AddBinding(Me.cboPeriodoIVA, "SelectedValue", "PeriodoIVA")
      Me.AddBinding(Me.cboPagamentoScadenze, "SelectedValue", "IsPagatoManuale")

      ' Autorizzazioni
      Me.AddBinding(Me.editPw1, "Text", "Password")
      Me.AddBinding(Me.chkIva, "BindableValue", "IsIvaEsclusa")
      Me.AddBinding(Me.chkOnEmissione, "BindableValue", "EditRegistrazioneOnEmissione")


      ' Autorizzazioni
      Me.AddBinding(Me.editDecimali, "Value", "Decimali")
      Me.AddBinding(Me.cboBilancioCEE, "SelectedValue", "BilancioCEE")
      Me.AddBinding(Me.cboBarcode, "SelectedValue", "Barcode")
      ' The binding is added before the list is attached. The combo stores Codice and shows Nome,
      ' and its rows come from the Barcodes data returned by the DataProvider.
      With Me.cboBarcode
        .DisplayMember = "Nome"
        .ValueMember = "Codice"
        .DataSource = Tools.GenericTools.DataProvider.GetData(DataProvider.DataKeys.Barcodes)
      End With
      ' The two special dates bind as text, while their day counts bind to Value on numeric edits.
      Me.AddBinding(Me.editDataSpeciale1, "Text", "DataSpeciale1")
      Me.AddBinding(Me.editDataSpeciale2, "Text", "DataSpeciale2")
      Me.AddBinding(Me.editGiorni1, "Value", "GiorniDataSpeciale1")
      Me.AddBinding(Me.editGiorni2, "Value", "GiorniDataSpeciale2")
      'Gestione interfaccia
      Me.AddBinding(Me.chkRicordaPosizione, "BindableValue", "RicordaPosizione")
      Me.AddBinding(Me.chkNotificaNews, "BindableValue", "NotificaNews")
      Me.AddBinding(Me.chkAutoRefetch, "BindableValue", "AutoRefetch")
      Me.AddBinding(Me.chkAutoProduzione, "BindableValue", "AutoProduzione")

      'Personalizzazione della struttura
      Me.AddBinding(Me.cboArtAcquisto1, "SelectedValue", "AcquistiCampo1")
      Me.AddBinding(Me.cboArtAcquisto2, "SelectedValue", "AcquistiCampo2")
      Me.AddBinding(Me.cboArtAcquisto3, "SelectedValue", "AcquistiCampo3")
      Me.AddBinding(Me.cboArtAcquisto4, "SelectedValue", "AcquistiCampo4")
      Me.AddBinding(Me.cboArtVendite1, "SelectedValue", "VenditeCampo1")
      Me.AddBinding(Me.cboArtVendite2, "SelectedValue", "VenditeCampo2")
      Me.AddBinding(Me.cboArtVendite3, "SelectedValue", "VenditeCampo3")
      Me.AddBinding(Me.cboArtVendite4, "SelectedValue", "VenditeCampo4")

      ' Documenti Merci
      BindCombo(Me.cboCausaleMerci, Feature.Features(ExtendedList.CausaliMagMerci), "IdCausaleMagazzinoMerci", "Nome")
      ' These Documenti Merci combos pass Nome, so the box shows Nome and the drop-down lists Nome
      ' before Codice. Most later groups pass Codice and get the opposite order.
      BindCombo(Me.cboMagazzinoMerci, Feature.Features(ExtendedList.Magazzini), "IdMagazzinoMerci", "Nome")
      BindCombo(Me.cboListinoMerci, Feature.Features(ExtendedList.Listini), "IdListinoMerci", "Nome")
      BindCombo(Me.cboPagamentoMerci, Feature.Features(ExtendedList.ModalitàPagamento), "IdModalitaPagamentoMerci", "Nome")
      ' Gestione ECR
      Me.AddBinding(Me.chkScontrino, "BindableValue", "Scontrino")
      ' PortaECR is a plain combo bound through SelectedValue. The three combos after it go
      ' through BindCombo with Nome shown.
      Me.AddBinding(Me.cboPortaECR, "SelectedValue", "PortaECR")
      BindCombo(Me.cboIVADocumenti, Feature.Features(ExtendedList.StatiIVA), "IdIVADocumenti", "Nome")
      BindCombo(Me.cboMagazzinoDocumenti, Feature.Features(ExtendedList.Magazzini), "IdMagazzinoDocumenti", "Nome")
      BindCombo(Me.cboListinoDocumenti, Feature.Features(ExtendedList.Listini), "IdListinoDocumenti", "Nome")

      'Documenti di Spedizione
      Me.AddBinding(Me.chkOttimizzaEmissioneOrdini, "BindableValue", "OttimizzaEmissioneOrdini")
      Me.AddBinding(Me.editEmailBody, "Text", "EmailBody")
      'Documenti Contabili
      Me.AddBinding(Me.editUM, "Text", "UM")
      Me.AddBinding(Me.chkNumeroDocConAnno, "BindableValue", "NumeroDocumentoConAnno")
      Me.AddBinding(Me.chkCambioStato, "BindableValue", "CambioStatoDDT")
      'Causale Ritenuta
      Me.AddBinding(Me.cboCausalePagamentoRitenuta, "SelectedValue", "CausalePagamentoRitenuta")
      'Modello Documenti di Vendita
      BindCombo(Me.cboVenditeAccompagnatorie, Feature.Features(ExtendedList.ModelliFatture), "IdModelloVenditeFattAccompagnatorie", "Codice")
      ' Every sales and purchase invoice-model combo draws from the same ModelliFatture list. Each
      ' one differs only in the Id field it writes.
      BindCombo(Me.cboVenditeAcconto, Feature.Features(ExtendedList.ModelliFatture), "IdModelloVenditeFattAcconto", "Codice")
      BindCombo(Me.cboVenditeDifferite, Feature.Features(ExtendedList.ModelliFatture), "IdModelloVenditeFattDifferite", "Codice")
      BindCombo(Me.cboVenditeNoteCredito, Feature.Features(ExtendedList.ModelliFatture), "IdModelloVenditeNoteCredito", "Codice")
      BindCombo(Me.cboVenditeNoteDebito, Feature.Features(ExtendedList.ModelliFatture), "IdModelloVenditeNoteDebito", "Codice")
      BindCombo(Me.cboVenditeProfessionisti, Feature.Features(ExtendedList.ModelliFatture), "IdModelloVenditeFattProfessionisti", "Codice")
      BindCombo(Me.cboVenditeRicevute, Feature.Features(ExtendedList.ModelliFatture), "IdModelloVenditeFattRicevuteFiscali", "Codice")
      'Modello Documenti di Acquisto
      BindCombo(Me.cboAcquistoAccompagnatorie, Feature.Features(ExtendedList.ModelliFatture), "IdModelloAcquistiFattAccompagnatorie", "Codice")
      BindCombo(Me.cboAcquistoDifferite, Feature.Features(ExtendedList.ModelliFatture), "IdModelloAcquistiFattDifferite", "Codice")
      BindCombo(Me.cboAcquistoNoteCredito, Feature.Features(ExtendedList.ModelliFatture), "IdModelloAcquistiNoteCredito", "Codice")
      BindCombo(Me.cboAcquistoNoteDebito, Feature.Features(ExtendedList.ModelliFatture), "IdModelloAcquistiNoteDebito", "Codice")
      BindCombo(Me.cboAcquistoPofessionisti, Feature.Features(ExtendedList.ModelliFatture), "IdModelloAcquistiFattProfessionisti", "Codice")
      BindCombo(Me.cboAcquistoAcconto, Feature.Features(ExtendedList.ModelliFatture), "IdModelloAcquistiFattAcconto", "Codice")
      'Causali Scadenze
      BindCombo(Me.cboScadenzeClienti, Feature.Features(ExtendedList.CausaliScadenze), "IdCausaleScadenzeClienti", "Codice")
      BindCombo(Me.cboScadenzeFornitori, Feature.Features(ExtendedList.CausaliScadenze), "IdCausaleScadenzeFornitori", "Codice")
      ' Distinte RiBa, incassi and pagamenti share the CausaliScadenze list with the two scadenze
      ' combos above, all shown by Codice.
      BindCombo(Me.cboDistinteRiba, Feature.Features(ExtendedList.CausaliScadenze), "IdCausaleDistinteRiBa", "Codice")
      BindCombo(Me.cboCausaleIncassi, Feature.Features(ExtendedList.CausaliScadenze), "IdCausaleIncasso", "Codice")
      BindCombo(Me.cboCausalePagamenti, Feature.Features(ExtendedList.CausaliScadenze), "IdCausalePagamento", "Codice")
      'Causali Magazzino
      BindCombo(Me.cboCausaliVendita, Feature.Features(ExtendedList.CausaliMagMerci), "IdCausaleMagazzinoVendita", "Codice")
      ' The sale and purchase stock causali use the same CausaliMagMerci list as cboCausaleMerci.
      ' Unlike that combo, they show Codice first rather than Nome.
      BindCombo(Me.cboCausaliAcquisto, Feature.Features(ExtendedList.CausaliMagMerci), "IdCausaleMagazzinoAcquisto", "Codice")
      ' These are the two combos that chkAutoProduzione_CheckedChanged enables and disables. They
      ' are bound here whatever that box's state is.
      BindCombo(Me.cboComposti, Feature.Features(ExtendedList.CausaliMagMerci), "IdCausaleProduzioneComposti", "Codice")
      BindCombo(Me.cboComponenti, Feature.Features(ExtendedList.CausaliMagMerci), "IdCausaleProduzioneComponenti", "Codice")
      Me.AddBinding(Me.cboLiquidazioneIVA, "SelectedValue", "LiquidazioneIVA")

      'Spesometro - e-Fattura
      Me.AddBinding(Me.sdiApiKey, "Text", "SdiApiKey")
      Me.AddBinding(Me.sdiUltimoDownload, "BindableValue", "SdiUltimoDownload")
      Me.AddBinding(Me.sdiExportAsPdf, "BindableValue", "SdiExportAsPdf")
      Me.AddBinding(Me.sdiAbbinaArticoli, "BindableValue", "SdiAbbinaArticoli")
      ' The base handler runs last, after every binding above has been added.
      MyBase.OnDataSourceChanged()
    End Sub

    ' Verifica se il nome della colonna di visualizzazione (displayMember)) è il Codice o la Descrizione
    Private Sub BindCombo(cbo As MultiColumnDataBoundCombo, feature As Feature, field As String, Optional displayMember As String = "Codice")
      ' Feature supplies the rows, and ValueMember Id makes the stored value the row's Id.
      ' displayMember only chooses the column shown in the closed box and listed first in the
      ' drop-down.
      cbo.DisplayMember = displayMember
      cbo.Feature = feature
      cbo.ValueMember = "Id"
      With cbo.DropDownList
        ' RetrieveStructure builds columns from the Feature's data. They are cleared right after,
        ' so the drop-down ends with just the two columns added below.
        .RetrieveStructure()
        .HeaderFormatStyle.TextAlignment = TextAlignment.Center
        ' Impostazioni colonne
        .Columns.Clear()
        Dim col As New GridEXColumn
        col.Key = displayMember
        col.Caption = displayMember
        col.DataMember = displayMember
        .Columns.Add(col)
        Dim displayMember2 As String = Nothing
        ' The second column is the other of Codice and Nome. Passing Nome gives the columns Nome
        ' then Codice, and passing Codice gives Codice then Nome.
        If displayMember = "Codice" Then
          displayMember2 = "Nome"
        ElseIf displayMember = "Nome" Then
          displayMember2 = "Codice"
        End If
        col = New GridEXColumn
        col.Key = displayMember2
        col.Caption = displayMember2
        col.DataMember = displayMember2
        .Columns.Add(col)
        .AutoSizeColumns()
      End With
      ' The binding uses Value, so field receives the Id of the chosen row and must name an Id
      ' property of the data source.
      AddBinding(cbo, "Value", field)

    End Sub

    Public Overrides ReadOnly Property DisplayField As String
      Get
        Return ""
      End Get
    End Property

    ' Attiva o  disattiva le caselle di edit relative al tipo di azienda
    Private Sub chkFisica_CheckedChanged(sender As Object, e As EventArgs)
      ' Birth date, birthplace, province and sex are enabled only while chkFisica is checked.
      ' Unchecking disables them without clearing their bound values.
      If Me.chkFisica.Checked Then
        Me.cboDataNascita.Enabled = True
        Me.editLocalitàNascita.Enabled = True
        Me.editProvNascita.Enabled = True
        Me.cboSesso.Enabled = True
      Else
        Me.cboDataNascita.Enabled = False
        Me.editLocalitàNascita.Enabled = False
        Me.editProvNascita.Enabled = False
        Me.cboSesso.Enabled = False
      End If
    End Sub

    ' Se abilito la modifiche, abilito il salvataggio
    Protected Overrides Sub OnAllowEditChanged()
      ' SEDE ECOMERCIALE
      Me.editPec.ReadOnly = Not MyBase.AllowEdit
      ' Text boxes and combos lock through ReadOnly, set to the inverse of AllowEdit. With
      ' AllowEdit False every one of these becomes read-only.
      Me.editCodiceDestinatario.ReadOnly = Not MyBase.AllowEdit
      Me.editAttività.ReadOnly = Not MyBase.AllowEdit
      Me.editCodFisc.ReadOnly = Not MyBase.AllowEdit
      Me.editDecimali.ReadOnly = Not MyBase.AllowEdit
      Me.editLocalitàNascita.ReadOnly = Not MyBase.AllowEdit
      Me.editPartitaIVA.ReadOnly = Not MyBase.AllowEdit
      Me.editProvNascita.ReadOnly = Not MyBase.AllowEdit
      Me.editPw1.ReadOnly = Not MyBase.AllowEdit
      Me.editPw2.ReadOnly = Not MyBase.AllowEdit
      Me.editRagione1.ReadOnly = Not MyBase.AllowEdit
      Me.editRagione2.ReadOnly = Not MyBase.AllowEdit
      Me.editREA.ReadOnly = Not MyBase.AllowEdit
      Me.editRegImprese.ReadOnly = Not MyBase.AllowEdit
      Me.editEmail.ReadOnly = Not MyBase.AllowEdit
      Me.editHttp.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeAltraCAP.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeAltraFax.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeAltraIndirizzo.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeAltraLocalità.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeAltraProvincia.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeAltraTel1.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeAltraTel2.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeLegaleCAP.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeLegaleFax.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeLegaleIndirizzo.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeLegaleLocalità.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeLegaleProvincia.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeLegaleTel1.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeLegaleTel2.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeOperativaCAP.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeOperativaFax.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeOperativaIndirizzo.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeOperativaLocalità.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeOperativaProvincia.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeOperativaTel1.ReadOnly = Not MyBase.AllowEdit
      Me.editSedeOperativaTel2.ReadOnly = Not MyBase.AllowEdit
      Me.editSIA.ReadOnly = Not MyBase.AllowEdit
      Me.cboCausalePagamentoRitenuta.ReadOnly = Not MyBase.AllowEdit
      ' Autorizzazioni
      Me.chkAutoProduzione.AutoCheck = MyBase.AllowEdit
      ' Check boxes lock differently. AutoCheck follows AllowEdit directly, so with editing off a
      ' click no longer toggles the box, while the box still shows its bound value.
      Me.chkFisica.AutoCheck = MyBase.AllowEdit
      Me.chkIva.AutoCheck = MyBase.AllowEdit
      Me.chkOnEmissione.AutoCheck = MyBase.AllowEdit
      Me.chkRicordaPosizione.AutoCheck = MyBase.AllowEdit
      Me.chkNotificaNews.AutoCheck = MyBase.AllowEdit
      Me.chkAutoRefetch.AutoCheck = MyBase.AllowEdit
      'Fiscalità
      Me.cboPeriodoIVA.ReadOnly = Not MyBase.AllowEdit
      Me.cboScadenzeClienti.ReadOnly = Not MyBase.AllowEdit
      Me.cboScadenzeFornitori.ReadOnly = Not MyBase.AllowEdit
      ' Anagrafica
      Me.cboSesso.ReadOnly = Not MyBase.AllowEdit
      'Documenti Doppio Giro
      Me.cboVenditeAccompagnatorie.ReadOnly = Not MyBase.AllowEdit
      Me.cboVenditeAcconto.ReadOnly = Not MyBase.AllowEdit
      Me.cboVenditeDifferite.ReadOnly = Not MyBase.AllowEdit
      Me.cboVenditeNoteCredito.ReadOnly = Not MyBase.AllowEdit
      Me.cboVenditeNoteDebito.ReadOnly = Not MyBase.AllowEdit
      Me.cboVenditeProfessionisti.ReadOnly = Not MyBase.AllowEdit
      Me.cboVenditeRicevute.ReadOnly = Not MyBase.AllowEdit
      Me.cboAcquistoAccompagnatorie.ReadOnly = Not MyBase.AllowEdit
      Me.cboAcquistoDifferite.ReadOnly = Not MyBase.AllowEdit
      Me.cboAcquistoNoteCredito.ReadOnly = Not MyBase.AllowEdit
      Me.cboAcquistoNoteDebito.ReadOnly = Not MyBase.AllowEdit
      Me.cboAcquistoPofessionisti.ReadOnly = Not MyBase.AllowEdit
      Me.cboAcquistoAcconto.ReadOnly = Not MyBase.AllowEdit
      'Personalizzazione Archivi
      Me.cboArtAcquisto1.ReadOnly = Not MyBase.AllowEdit
      Me.cboArtAcquisto2.ReadOnly = Not MyBase.AllowEdit
      Me.cboArtAcquisto3.ReadOnly = Not MyBase.AllowEdit
      Me.cboArtAcquisto4.ReadOnly = Not MyBase.AllowEdit
      Me.cboArtVendite1.ReadOnly = Not MyBase.AllowEdit
      Me.cboArtVendite2.ReadOnly = Not MyBase.AllowEdit
      Me.cboArtVendite3.ReadOnly = Not MyBase.AllowEdit
      Me.cboArtVendite4.ReadOnly = Not MyBase.AllowEdit
      Me.cboBarcode.ReadOnly = Not MyBase.AllowEdit
      Me.cboBilancioCEE.ReadOnly = Not MyBase.AllowEdit
      Me.cboCausaliAcquisto.ReadOnly = Not MyBase.AllowEdit
      Me.cboCausaliVendita.ReadOnly = Not MyBase.AllowEdit
      ' cboComponenti and cboComposti are also disabled by chkAutoProduzione_CheckedChanged. Each
      ' is usable only when AllowEdit is on and that box is checked.
      Me.cboComponenti.ReadOnly = Not MyBase.AllowEdit
      Me.cboComposti.ReadOnly = Not MyBase.AllowEdit
      Me.cboDataNascita.ReadOnly = Not MyBase.AllowEdit
      Me.cboDistinteRiba.ReadOnly = Not MyBase.AllowEdit
      Me.cboPeriodoIVA.ReadOnly = Not MyBase.AllowEdit
      Me.cboScadenzeClienti.ReadOnly = Not MyBase.AllowEdit
      Me.cboScadenzeFornitori.ReadOnly = Not MyBase.AllowEdit
      Me.cboSesso.ReadOnly = Not MyBase.AllowEdit
      Me.editGiorni1.ReadOnly = Not MyBase.AllowEdit
      Me.editGiorni2.ReadOnly = Not MyBase.AllowEdit
      Me.editDataSpeciale2.ReadOnly = Not MyBase.AllowEdit
      Me.editDataSpeciale1.ReadOnly = Not MyBase.AllowEdit
      'Gestione ECR
      Me.chkScontrino.AutoCheck = MyBase.AllowEdit
      Me.cboPortaECR.ReadOnly = Not MyBase.AllowEdit
      'Docuementi Merci
      Me.cboMagazzinoMerci.ReadOnly = Not MyBase.AllowEdit
      Me.cboPagamentoMerci.ReadOnly = Not MyBase.AllowEdit
      Me.cboListinoMerci.ReadOnly = Not MyBase.AllowEdit
      Me.cboCausaleMerci.ReadOnly = Not MyBase.AllowEdit
      'Documenti Contabili
      Me.cboIVADocumenti.ReadOnly = Not MyBase.AllowEdit
      Me.cboListinoDocumenti.ReadOnly = Not MyBase.AllowEdit
      Me.cboMagazzinoDocumenti.ReadOnly = Not MyBase.AllowEdit
      'Email
      Me.editEmailBody.ReadOnly = Not MyBase.AllowEdit
      ' The email body locks through ReadOnly and its auto-send flag through AutoCheck. This is
      ' the same split between text and check controls used throughout this method.
      Me.chkEmailAutoSend.AutoCheck = MyBase.AllowEdit

      Me.editUM.ReadOnly = Not MyBase.AllowEdit
      Me.cboLiquidazioneIVA.ReadOnly = Not MyBase.AllowEdit
      Me.cboCausaleIncassi.ReadOnly = Not MyBase.AllowEdit
      Me.cboCausalePagamenti.ReadOnly = Not MyBase.AllowEdit
      Me.chkNumeroDocConAnno.AutoCheck = MyBase.AllowEdit
      Me.chkCambioStato.AutoCheck = MyBase.AllowEdit
      Me.sdiApiKey.ReadOnly = Not MyBase.AllowEdit
      ' sdiUltimoDownload binds through BindableValue like the check boxes but locks through
      ' ReadOnly, as the date field cboDataNascita does. The two SDI flags after it use AutoCheck.
      Me.sdiUltimoDownload.ReadOnly = Not MyBase.AllowEdit
      Me.sdiExportAsPdf.AutoCheck = MyBase.AllowEdit
      Me.sdiAbbinaArticoli.AutoCheck = MyBase.AllowEdit

    End Sub

  End Class
End Namespace
