' Imports the data of a parsed electronic invoice into the shared company dataset
' (GenericTools.DataProvider.CompanyDataSet), filling a Documenti row and finding or creating the
' supplier's Anagrafiche row. Each Private Shared method takes one section of the invoice and
' writes into a row passed ByRef, or adds rows to shared tables such as Valute, Anagrafiche,
' SchedeClienti, SchedeFornitori, Nazioni and Righe. Lookups use DataTable.Select with filter
' literals quoted by EscapeFilterValue. On the header path, ImportaCedentePrestatore first finds
' or creates the supplier row, then passes that row to the address and contact importers. Warnings
' that do not stop the import are appended to the caller's messages list.
Option Explicit On

Imports System.Text
Imports Lanterex.Core
Imports Lanterex.Data
Imports Lanterex.Data.entitiesDataSet
Imports Lanterex.Tools.fileTools
Imports Lanterex.UI.Controls
Imports BrameVan.AbiControl
Imports FatturaElettronica.Common
Imports FatturaElettronica.Ordinaria
Imports FatturaElettronica.Ordinaria.FatturaElettronicaBody
Imports FatturaElettronica.Ordinaria.FatturaElettronicaHeader
Imports FatturaElettronica.Ordinaria.FatturaElettronicaHeader.CedentePrestatore
Imports Spesometro

Namespace Tools.FatturaElettronica
    Partial Public Class FatturaElettronica

#Region "Import"

#Region "Documenti"

#Region "DatiGenerali"

        ''' <summary>
        ''' Copies the general document data onto doc: date, total, document type, currency, number,
        ''' withholdings, stamp duty and the first pension fund. Values that are absent in the
        ''' invoice leave the matching doc fields as they were, except where a default is set below.
        ''' </summary>
        Private Shared Sub ImportaDatiGeneraliDocumento(body As Global.FatturaElettronica.Ordinaria.FatturaElettronicaBody.FatturaElettronicaBody, ByRef doc As companyDataSet.DocumentiRow, ByRef messages As List(Of String))
            Dim FEDatiGenerali = body.DatiGenerali
            Dim FEDettaglioLinee = body.DatiBeniServizi.DettaglioLinee

            ' Anagrafica / DatiGeneraliDocumento

            doc.Data = FEDatiGenerali.DatiGeneraliDocumento.Data

            ' The total is optional in the invoice, so doc.TotaleFattura is only overwritten when
            ' it is present.
            If FEDatiGenerali.DatiGeneraliDocumento.ImportoTotaleDocumento.HasValue Then
                doc.TotaleFattura = CType(FEDatiGenerali.DatiGeneraliDocumento.ImportoTotaleDocumento.Value, Double)
            End If

            Dim includeArticoli As Boolean = False

            ' Verifica se una delle linee ha il codice articolo associato
            For Each r In body.DatiBeniServizi.DettaglioLinee
                ' One line with at least one article code is enough to set the flag. The flag only
                ' affects how TD01 is mapped.
                If r.CodiceArticolo.Count > 0 Then
                    includeArticoli = True
                    Exit For
                End If
            Next

            ' Maps the invoice TipoDocumento code to the internal document type. Any code not
            ' listed here leaves doc.IdTipoDocumento unchanged.
            Select Case FEDatiGenerali.DatiGeneraliDocumento.TipoDocumento
                Case "TD01"
                    ' TD01 is split three ways: with article codes it becomes Fattura; otherwise
                    ' any withholding entry makes it Parcella; otherwise it becomes Nota.
                    ' DatiRitenuta.Count is used as a Boolean, so any non-zero count counts as
                    ' true.
                    If includeArticoli Then
                        doc.IdTipoDocumento = CType(TipoDocumentoEnum.Fattura, Integer)
                    ElseIf FEDatiGenerali.DatiGeneraliDocumento.DatiRitenuta.Count Then
                        doc.IdTipoDocumento = CType(TipoDocumentoEnum.Parcella, Integer)
                    Else
                        doc.IdTipoDocumento = CType(TipoDocumentoEnum.Nota, Integer)
                    End If
                Case "TD02" : doc.IdTipoDocumento = CType(TipoDocumentoEnum.ScontrinoFiscale, Integer)
                Case "TD03"
                    ' TD03 becomes Parcella when withholding data is present, otherwise
                    ' ScontrinoFiscale.
                    If FEDatiGenerali.DatiGeneraliDocumento.DatiRitenuta.Count Then
                        doc.IdTipoDocumento = CType(TipoDocumentoEnum.Parcella, Integer)
                    Else
                        doc.IdTipoDocumento = CType(TipoDocumentoEnum.ScontrinoFiscale, Integer)
                    End If
                Case "TD04" : doc.IdTipoDocumento = CType(TipoDocumentoEnum.RicevutaFiscale, Integer)
                Case "TD05" : doc.IdTipoDocumento = CType(TipoDocumentoEnum.Prima, Integer)
                Case "TD06" : doc.IdTipoDocumento = CType(TipoDocumentoEnum.Parcella, Integer)
                Case "TD16" : doc.IdTipoDocumento = CType(TipoDocumentoEnum.RegolarizzazioneImportazione, Integer)
                Case "TD17" : doc.IdTipoDocumento = CType(TipoDocumentoEnum.AutoFatturaIntegrazione, Integer)
                Case "TD18" : doc.IdTipoDocumento = CType(TipoDocumentoEnum.AutoFatturaIntraComunitario, Integer)
                Case "TD19" : doc.IdTipoDocumento = CType(TipoDocumentoEnum.AutoFatturaInversione, Integer)
                Case "TD20" : doc.IdTipoDocumento = CType(TipoDocumentoEnum.AutoFatturaAutoconsumo, Integer)
                Case "TD21" : doc.IdTipoDocumento = CType(TipoDocumentoEnum.AutoFatturaVendita, Integer)
                Case "TD22" : doc.IdTipoDocumento = CType(TipoDocumentoEnum.EstrazioneBeni, Integer)
                Case "TD23" : doc.IdTipoDocumento = CType(TipoDocumentoEnum.EstrazioneBeniConIVA, Integer)
                Case "TD24" : doc.IdTipoDocumento = CType(TipoDocumentoEnum.DifferitaImmediata, Integer)
                Case "TD25" : doc.IdTipoDocumento = CType(TipoDocumentoEnum.DifferitaSemplificata, Integer)
                Case "TD26" : doc.IdTipoDocumento = CType(TipoDocumentoEnum.Ammortamento, Integer)
                Case "TD27" : doc.IdTipoDocumento = CType(TipoDocumentoEnum.Collaudo, Integer)
                Case "TD28" : doc.IdTipoDocumento = CType(TipoDocumentoEnum.ImportazioneEmissioneConIVA, Integer)
            End Select

            ' Finds the currency whose Sigla equals the invoice Divisa. The value is escaped so
            ' that a quote inside it cannot break the filter expression.
            Dim rowValute = CType(GenericTools.DataProvider.CompanyDataSet.Valute.Select(String.Format("Sigla = '{0}'", EscapeFilterValue(FEDatiGenerali.DatiGeneraliDocumento.Divisa))), companyDataSet.ValuteRow())

            Dim rowValuta As companyDataSet.ValuteRow
            ' A non-zero Length is treated as True, so the first matching currency is used.
            If rowValute.Length Then
                rowValuta = rowValute(0)
            Else
                ' An unknown currency is added with Nome and Sigla both set to the Divisa code, an
                ' exchange rate of 1, and not marked as the default.
                rowValuta = GenericTools.DataProvider.CompanyDataSet.Valute.NewValuteRow()
                rowValuta.Nome = FEDatiGenerali.DatiGeneraliDocumento.Divisa
                rowValuta.Sigla = rowValuta.Nome
                rowValuta.Cambio = 1
                rowValuta.IsPredefinita = False
                GenericTools.DataProvider.CompanyDataSet.Valute.AddValuteRow(rowValuta)
            End If

            ' The document takes the currency's id and copies its exchange rate, so a newly
            ' created currency gives the document a rate of 1.
            doc.IdValuta = rowValuta.Id
            doc.Cambio = rowValuta.Cambio

            ' Gestisce la conversione del campo Numero che ha natura alfanumerica.
            Dim val As Integer
            ' Numero is alphanumeric in the invoice. "123" goes to NumeroParteNumerica as 123,
            ' while "A/123" fails the parse and is stored whole in NumeroParteTesto. In each case
            ' the other field is left untouched.
            If Integer.TryParse(FEDatiGenerali.DatiGeneraliDocumento.Numero, val) Then
                doc.NumeroParteNumerica = CType(FEDatiGenerali.DatiGeneraliDocumento.Numero, Integer)
            Else
                doc.NumeroParteTesto = FEDatiGenerali.DatiGeneraliDocumento.Numero
            End If

            ' Dati della Ritenuta (04 ENASARCO)
            For Each r In FEDatiGenerali.DatiGeneraliDocumento.DatiRitenuta
                ' RT04 is stored as the Enasarco contribution. The rate arrives as a percentage
                ' and is stored as a fraction, for example 8.5 becomes 0.085. Continue For skips
                ' the withholding check below.
                If r.TipoRitenuta = "RT04" Then
                    doc.EnasarcoImporto = Convert.ToDouble(r.ImportoRitenuta)
                    doc.EnasarcoPercentuale = Convert.ToDouble(r.AliquotaRitenuta / 100)
                    Continue For
                End If

                ' RT01 and RT02 both fill the withholding-tax fields; if several entries are
                ' present, the last one wins. The rate is converted the same way, for example 20
                ' becomes 0.2.
                If r.TipoRitenuta = "RT01" OrElse r.TipoRitenuta = "RT02" Then
                    doc.RitenutaAcconto = Convert.ToDouble(r.AliquotaRitenuta / 100)
                    doc.RitenutaAccontoImporto = Convert.ToDouble(r.ImportoRitenuta)
                    doc.RitenutaAccontoSuImponibile = 1
                End If
            Next

            ' Dati della bollo
            If Not FEDatiGenerali.DatiGeneraliDocumento.DatiBollo.IsEmpty() AndAlso
                FEDatiGenerali.DatiGeneraliDocumento.DatiBollo.BolloVirtuale = "SI" Then
                ' Stamp duty is only imported when the bollo block is present and marked virtual
                ' with "SI". A missing amount falls back to 2.
                If FEDatiGenerali.DatiGeneraliDocumento.DatiBollo.ImportoBollo.HasValue Then
                    doc.Bollo = Convert.ToDouble(FEDatiGenerali.DatiGeneraliDocumento.DatiBollo.ImportoBollo.Value)
                Else
                    doc.Bollo = 2
                End If
            End If

            ' Dati del CassaPrevidenziale
            For i As Integer = 0 To FEDatiGenerali.DatiGeneraliDocumento.DatiCassaPrevidenziale.Count - 1
                ' Only the first pension fund entry is imported. Every later entry adds a warning
                ' instead; for i = 1 the message reads "Cassa num. 2".
                If i = 0 Then
                    Dim cassaPrevidenziale = FEDatiGenerali.DatiGeneraliDocumento.DatiCassaPrevidenziale(0)

                    ' Looks up the fund's display name by its TipoCassa code. If no code matches,
                    ' CassaPrevidenzialeNome keeps its previous value.
                    For Each r As CassaPrevidenziale In GenericTools.CassePrevidenziali
                        If r.Codice = cassaPrevidenziale.TipoCassa Then
                            doc.CassaPrevidenzialeNome = r.Nome
                            Exit For
                        End If
                    Next

                    ' AlCassa is a percentage and is stored as a fraction, for example 4 becomes
                    ' 0.04.
                    doc.CassaPrevidenziale = Convert.ToDouble(cassaPrevidenziale.AlCassa / 100)
                    doc.CassaPrevidenzialeImporto = Convert.ToDouble(cassaPrevidenziale.ImportoContributoCassa)
                    ' "SI" in the Ritenuta field means the withholding is also computed on the
                    ' fund contribution.
                    doc.IsRitenutaIncludeCassaPrevidenziale = (cassaPrevidenziale.Ritenuta = "SI")
                    ' The VAT id for the contribution is resolved from its Natura code and rate
                    ' through SetIdCausaleIVA.
                    doc.IdIVACassaPrevidenziale = SetIdCausaleIVA(cassaPrevidenziale.Natura, cassaPrevidenziale.AliquotaIVA)
                Else
                    messages.Add(String.Format("ATTENZIONE: Lanterex supporta solo una cassa previdenziale per documento. Cassa num. {0} ignorata.", i + 1.ToString()))
                End If
            Next

        End Sub

#End Region

#End Region

#End Region

#Region "FatturaElettronicaHeader"

#Region "FatturaElettronicaHeader"

        ''' <summary>
        ''' Only the CedentePrestatore part of the header is imported. The result is the supplier's
        ''' Anagrafiche row.
        ''' </summary>
        Private Shared Function ImportaHeader(header As Global.FatturaElettronica.Ordinaria.FatturaElettronicaHeader.FatturaElettronicaHeader) As companyDataSet.AnagraficheRow
            Dim ana = ImportaCedentePrestatore(header.CedentePrestatore)
            Return ana
        End Function

#End Region

#Region "CedentePrestatore"

        ''' <summary>
        ''' The order matters: the personal data step finds or creates the row, and the address and
        ''' contact steps then write onto that same row.
        ''' </summary>
        Private Shared Function ImportaCedentePrestatore(cedentePrestatore As Global.FatturaElettronica.Ordinaria.FatturaElettronicaHeader.CedentePrestatore.CedentePrestatore) As companyDataSet.AnagraficheRow
            Dim ana = ImportaDatiAnagraficiCedentePrestatore(cedentePrestatore.DatiAnagrafici)
            ImportaSedeCedentePrestatore(cedentePrestatore.Sede, ana)
            ImportaContattiCedentePrestatore(cedentePrestatore.Contatti, ana)
            Return ana
        End Function

        ''' <summary>
        ''' Matches an existing record on PartitaIVA stored either as the bare code or with the
        ''' country prefix. For example, with IdPaese "IT" and IdCodice "01234567890" it matches
        ''' either "01234567890" or "IT01234567890". The first match found is used.
        ''' </summary>
        Private Shared Function ImportaDatiAnagraficiCedentePrestatore(datiAnagrafici As Global.FatturaElettronica.Ordinaria.FatturaElettronicaHeader.CedentePrestatore.DatiAnagraficiCedentePrestatore) As companyDataSet.AnagraficheRow
            Dim anaRows = CType(GenericTools.DataProvider.CompanyDataSet.Anagrafiche.Select(
                String.Format("PartitaIVA = '{0}' OR PartitaIVA = '{1}'",
                              EscapeFilterValue(datiAnagrafici.IdFiscaleIVA.IdCodice),
                              EscapeFilterValue(datiAnagrafici.IdFiscaleIVA.IdPaese + datiAnagrafici.IdFiscaleIVA.IdCodice))), companyDataSet.AnagraficheRow())

            Dim ana As companyDataSet.AnagraficheRow

            If anaRows.Length Then
                ana = anaRows(0)
                ' Controlla che almeno sia stato impostato il CodiceFiscale
                If ana.IsCodiceFiscaleNull Then
                    ana.CodiceFiscale = datiAnagrafici.CodiceFiscale
                End If
            Else
                ' A new record is added to the table first, then given the prefixed PartitaIVA,
                ' the fiscal code and today's date. It also gets one SchedeClienti row and one
                ' SchedeFornitori row, both linked through ana.Id.
                ana = GenericTools.DataProvider.CompanyDataSet.Anagrafiche.NewAnagraficheRow
                GenericTools.DataProvider.CompanyDataSet.Anagrafiche.AddAnagraficheRow(ana)
                ana.PartitaIVA = String.Format("{0}{1}", datiAnagrafici.IdFiscaleIVA.IdPaese, datiAnagrafici.IdFiscaleIVA.IdCodice)
                ana.CodiceFiscale = datiAnagrafici.CodiceFiscale
                ana.DataInserimento = Now.Date

                Dim sca = GenericTools.DataProvider.CompanyDataSet.SchedeClienti.NewSchedeClientiRow
                sca.IdAnagrafica = ana.Id
                GenericTools.DataProvider.CompanyDataSet.SchedeClienti.AddSchedeClientiRow(sca)

                Dim scf = GenericTools.DataProvider.CompanyDataSet.SchedeFornitori.NewSchedeFornitoriRow()
                scf.IdAnagrafica = ana.Id
                GenericTools.DataProvider.CompanyDataSet.SchedeFornitori.AddSchedeFornitoriRow(scf)
            End If

            ' New and existing records alike are marked as active suppliers.
            ana.IsFornitore = True
            ana.IsAttivo = True

            Dim ragioneSociale As String

            ' A non-empty Denominazione marks a legal entity. Otherwise CognomeNome is used and
            ' the record is marked as a natural person.
            If datiAnagrafici.Anagrafica.Denominazione IsNot Nothing AndAlso datiAnagrafici.Anagrafica.Denominazione <> String.Empty Then
                ragioneSociale = EnsureCleanString(datiAnagrafici.Anagrafica.Denominazione)
                ana.IsPersonaGiuridica = True
            Else
                ragioneSociale = EnsureCleanString(datiAnagrafici.Anagrafica.CognomeNome)
                ana.IsPersonaGiuridica = False
            End If

            ' The compare ignores case, so "ROSSI SRL" against "Rossi Srl" keeps the stored name.
            ' Any other difference replaces it, cut to the column length.
            If ana.IsRagioneSociale1Null OrElse ragioneSociale.ToLower() <> ana.RagioneSociale1.ToLower() Then
                ana.RagioneSociale1 = EnsureLength(ragioneSociale, GenericTools.DataProvider.CompanyDataSet.Anagrafiche.RagioneSociale1Column)
            End If

            Return ana
        End Function

        Private Shared Sub ImportaSedeCedentePrestatore(sede As Global.FatturaElettronica.Ordinaria.FatturaElettronicaHeader.CedentePrestatore.SedeCedentePrestatore, ByRef ana As companyDataSet.AnagraficheRow)
            ' Formatting through "{0}" turns a Nothing street value into an empty string.
            Dim indirizzo As String = String.Format("{0}", sede.Indirizzo)

            ' The street number is appended after a comma, so "Via Roma" with "10" becomes "Via
            ' Roma, 10".
            If sede.NumeroCivico IsNot Nothing AndAlso sede.NumeroCivico <> String.Empty Then
                indirizzo += String.Format(", {0}", sede.NumeroCivico)
            End If

            ' Address, postal code, town and province are always overwritten, each truncated to
            ' its column length.
            ana.Indirizzo = EnsureLength(indirizzo, GenericTools.DataProvider.CompanyDataSet.Anagrafiche.IndirizzoColumn)
            ana.CAP = EnsureLength(sede.CAP, GenericTools.DataProvider.CompanyDataSet.Anagrafiche.CAPColumn)
            ana.Località = EnsureLength(sede.Comune, GenericTools.DataProvider.CompanyDataSet.Anagrafiche.LocalitàColumn)
            ana.Provincia = EnsureLength(sede.Provincia, GenericTools.DataProvider.CompanyDataSet.Anagrafiche.ProvinciaColumn)

            ' The nation is only set when the row is detached or has no nation yet. A record that
            ' already has a nation keeps it.
            If ana.RowState = DataRowState.Detached OrElse ana.IsIdNazioneNull Then
                Dim rowNazioni = CType(GenericTools.DataProvider.CompanyDataSet.Nazioni.Select(
                String.Format("Nome = '{0}'",
                              EscapeFilterValue(sede.Nazione))), companyDataSet.NazioniRow())

                Dim naz As companyDataSet.NazioniRow

                ' The nation is matched on Nome exactly as given in the invoice. When nothing
                ' matches, a new Nazioni row with that text as its name is added.
                If rowNazioni.Length Then
                    naz = rowNazioni(0)
                Else
                    naz = GenericTools.DataProvider.CompanyDataSet.Nazioni.NewNazioniRow()
                    naz.Nome = EnsureLength(sede.Nazione, GenericTools.DataProvider.CompanyDataSet.Nazioni.NomeColumn)
                    GenericTools.DataProvider.CompanyDataSet.Nazioni.AddNazioniRow(naz)
                End If

                ana.IdNazione = naz.Id
            End If
        End Sub

        Private Shared Sub ImportaContattiCedentePrestatore(contatti As Global.FatturaElettronica.Ordinaria.FatturaElettronicaHeader.CedentePrestatore.Contatti, ByRef ana As companyDataSet.AnagraficheRow)
            ' Each contact field is only written when the row is detached or the field is null or
            ' empty, so contacts already stored are never replaced.
            If ana.RowState = DataRowState.Detached OrElse
                ana.IsEmailNull OrElse ana.Email = String.Empty Then
                If contatti.Email IsNot Nothing Then
                    ' Only the text before the first space of the email field is kept, and it is
                    ' truncated to the column length.
                    Dim i As Integer = contatti.Email.IndexOf(" ")
                    Dim Email As String = If(i <> -1, contatti.Email.Substring(0, i), contatti.Email)
                    ana.Email = EnsureLength(Email, GenericTools.DataProvider.CompanyDataSet.Anagrafiche.EmailColumn)
                End If
            End If

            If ana.RowState = DataRowState.Detached OrElse
                    ana.IsFaxNull OrElse ana.Fax = String.Empty Then
                ' Fax and phone are passed to EnsureLength as they come, without the Nothing check
                ' used for the email.
                ana.Fax = EnsureLength(contatti.Fax, GenericTools.DataProvider.CompanyDataSet.Anagrafiche.FaxColumn)
            End If

            If ana.RowState = DataRowState.Detached OrElse
               ana.IsTelefono1Null OrElse ana.Telefono1 = String.Empty Then
                ana.Telefono1 = EnsureLength(contatti.Telefono, GenericTools.DataProvider.CompanyDataSet.Anagrafiche.Telefono1Column)
            End If
        End Sub

#End Region

#End Region

#Region "FatturaElettronicaBody"
#Region "DatiGenerali"

        ''' <summary>
        ''' Adds one descriptive Righe line to the document for each referenced document, naming the
        ''' reference type given by the caller. A full line looks like "Rif. &lt;type&gt; n. 15 del
        ''' &lt;date&gt;, commessa X, CUP Y, CIG Z"; each optional part appears only when present.
        ''' The date uses the current culture's short date format.
        ''' </summary>
        Private Shared Sub ImportaDatiRiferimento(dati As System.Collections.Generic.IEnumerable(Of Global.FatturaElettronica.Common.DatiDocumento), tipoRiferimento As String, ByRef doc As companyDataSet.DocumentiRow)
            Dim dt = GenericTools.DataProvider.CompanyDataSet.Righe

            For Each documento In dati
                Dim row = dt.NewRigheRow()
                row.IdDocumento = doc.Id
                Dim sb As New StringBuilder()
                sb.Append(String.Format("Rif. {0} n. {1}", tipoRiferimento, documento.IdDocumento))

                If documento.Data.HasValue Then
                    sb.Append(String.Format(" del {0}", documento.Data.Value.ToShortDateString))
                End If

                If Not String.IsNullOrEmpty(documento.CodiceCommessaConvenzione) Then
                    sb.Append(String.Format(", commessa {0}", documento.CodiceCommessaConvenzione))
                End If

                If Not String.IsNullOrEmpty(documento.CodiceCUP) Then
                    sb.Append(String.Format(", CUP {0}", documento.CodiceCUP))
                End If

                If Not String.IsNullOrEmpty(documento.CodiceCIG) Then
                    sb.Append(String.Format(", CIG {0}", documento.CodiceCIG))
                End If

                row.Descrizione = sb.ToString()

                dt.AddRigheRow(row)
            Next
        End Sub

        ''' <summary>
        ''' Adds one text line per progress-state entry, showing its phase reference.
        ''' </summary>
        Private Shared Sub ImportaDatiSAL(dati As List(Of DatiGenerali.DatiSAL), ByRef doc As companyDataSet.DocumentiRow)
            Dim dt = GenericTools.DataProvider.CompanyDataSet.Righe

            For Each sal In dati
                Dim row = dt.NewRigheRow()
                row.IdDocumento = doc.Id
                row.Descrizione = String.Format("Rif. stato avanzamento: {0}", sal.RiferimentoFase.ToString)

                dt.AddRigheRow(row)
            Next
        End Sub

        ''' <summary>
        ''' Adds one text line per delivery note, with its number and short date.
        ''' </summary>
        Private Shared Sub ImportaDatiDDT(ddt As List(Of DatiGenerali.DatiDDT), ByRef doc As companyDataSet.DocumentiRow)
            Dim dt = GenericTools.DataProvider.CompanyDataSet.Righe

            For Each datiDDT In ddt
                Dim row = dt.NewRigheRow()
                row.IdDocumento = doc.Id
                row.Descrizione = String.Format("Rif. DDT n. {0} del {1}", datiDDT.NumeroDDT, datiDDT.DataDDT.ToShortDateString)
                dt.AddRigheRow(row)
            Next
        End Sub

        ''' <summary>
        ''' Links the carrier only when an existing record matches its VAT number by the same
        ''' bare-or-prefixed rule. No new record is created, so without a match doc.IdVettore keeps
        ''' its value. The licence number is written whether or not a match is found.
        ''' </summary>
        Private Shared Sub ImportaDatiTrasporto(datiTrasporto As DatiGenerali.DatiTrasporto, ByRef doc As companyDataSet.DocumentiRow)
            ' Trasportatore
            If Not datiTrasporto.DatiAnagraficiVettore.IsEmpty Then
                Dim anaRows = CType(GenericTools.DataProvider.CompanyDataSet.Anagrafiche.Select(
                    String.Format("PartitaIVA = '{0}' OR PartitaIVA = '{1}'",
                                  EscapeFilterValue(datiTrasporto.DatiAnagraficiVettore.IdFiscaleIVA.IdCodice),
                                  EscapeFilterValue(datiTrasporto.DatiAnagraficiVettore.IdFiscaleIVA.IdPaese + datiTrasporto.DatiAnagraficiVettore.IdFiscaleIVA.IdCodice))), companyDataSet.AnagraficheRow())

                If anaRows.Length Then doc.IdVettore = anaRows(0).Id

                doc.AutistaPatente = EnsureLength(datiTrasporto.DatiAnagraficiVettore.NumeroLicenzaGuida, GenericTools.DataProvider.CompanyDataSet.Documenti.AutistaPatenteColumn)
            End If

            ' Optional transport values are only copied when the invoice has them.
            If datiTrasporto.DataInizioTrasporto.HasValue Then doc.DataTrasporto = datiTrasporto.DataInizioTrasporto.Value

            If datiTrasporto.DataOraRitiro.HasValue Then doc.OraTrasporto = datiTrasporto.DataOraRitiro.Value

            If datiTrasporto.NumeroColli.HasValue Then doc.Colli = datiTrasporto.NumeroColli.Value

            If datiTrasporto.PesoLordo.HasValue Then doc.Peso = Convert.ToDouble(datiTrasporto.PesoLordo.Value)

            ' Goods description and weight unit are always written, truncated to their columns.
            doc.AspettoBeni = EnsureLength(datiTrasporto.Descrizione, GenericTools.DataProvider.CompanyDataSet.Documenti.AspettoBeniColumn)
            doc.PesoUM = EnsureLength(datiTrasporto.UnitaMisuraPeso, GenericTools.DataProvider.CompanyDataSet.Documenti.PesoUMColumn)
        End Sub

        ''' <summary>
        ''' Goes through every payment detail of every payment block in order. Each detail can
        ''' overwrite the bank fields of the same doc, and ImportaScadenza is called once per
        ''' detail.
        ''' </summary>
        Private Shared Sub ImportaDatiPagamento(datiPagamento As List(Of DatiPagamento.DatiPagamento), ByRef doc As companyDataSet.DocumentiRow, ByRef messages As List(Of String))
            For Each dati In datiPagamento
                For Each scadenza In dati.DettaglioPagamento
                    ImportaDettaglioPagamento(scadenza, doc, messages)
                Next
            Next
        End Sub

#Region "DettaglioPagamento"

        Private Shared Sub ImportaDettaglioPagamento(dettaglioPagamento As DatiPagamento.DettaglioPagamento, ByRef doc As companyDataSet.DocumentiRow, ByRef messages As List(Of String))
            With dettaglioPagamento
                ' Only non-empty values are written, so a later detail without bank data does not
                ' clear the values set by an earlier one.
                If Not String.IsNullOrEmpty(.IstitutoFinanziario) Then
                    doc.BancaNome = EnsureLength(.IstitutoFinanziario, GenericTools.DataProvider.CompanyDataSet.Documenti.BancaNomeColumn)
                End If

                If (Not String.IsNullOrEmpty(.IBAN)) Then
                    doc.BancaIBAN = EnsureLength(.IBAN, GenericTools.DataProvider.CompanyDataSet.Documenti.BancaIBANColumn)
                End If

                If (Not String.IsNullOrEmpty(.ABI)) Then
                    doc.BancaABI = EnsureLength(.ABI, GenericTools.DataProvider.CompanyDataSet.Documenti.BancaABIColumn)
                End If

                If (Not String.IsNullOrEmpty(.CAB)) Then
                    doc.BancaCAB = EnsureLength(.CAB, GenericTools.DataProvider.CompanyDataSet.Documenti.BancaCABColumn)
                End If

                If (Not String.IsNullOrEmpty(.BIC)) Then
                    doc.BancaBIC = EnsureLength(.BIC, GenericTools.DataProvider.CompanyDataSet.Documenti.BancaBICColumn)
                End If

                ImportaScadenza(dettaglioPagamento, doc, messages)
            End With
        End Sub
#End Region
#End Region
#End Region

        ''' <summary>
        ''' Doubles single quotes so the value can sit inside a quoted DataTable.Select literal; for
        ''' example O'Neil becomes O''Neil. Nothing is turned into an empty string, so the filter
        ''' then compares with ''.
        ''' </summary>
        Private Shared Function EscapeFilterValue(value As String) As String
            If value Is Nothing Then Return String.Empty
            Return value.Replace("'", "''")
        End Function

    End Class
End Namespace
