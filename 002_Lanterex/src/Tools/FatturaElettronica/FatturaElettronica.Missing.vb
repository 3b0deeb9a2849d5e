Imports System.IO
Imports System.Text
Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports FE = FatturaElettronica
Imports FEWSC = FatturaElettronica.WebService.Client
Imports FatturaElettronica.WebService.Core

Namespace Tools.FatturaElettronica

    ''' <summary>
    ''' The members of FatturaElettronica that its other files call and that no file defined: the
    ''' shared objects it reaches unqualified, the supplier folder, saving a file, the import of a
    ''' whole invoice with its lines and due dates, and the exchange-service upload and download.
    ''' </summary>
    Partial Public Class FatturaElettronica

#Region "Oggetti condivisi"

        ''' <summary>
        ''' Other partial files call DataProvider, Preferenze and CassePrevidenziali unqualified.
        ''' These shared members pass each call to GenericTools, so every file reads the same
        ''' provider and preference row.
        ''' </summary>
        Private Shared ReadOnly Property DataProvider() As Lanterex.Data.DataProvider
            Get
                Return GenericTools.DataProvider
            End Get
        End Property

        Private Shared Function Preferenze() As companyDataSet.PreferenzeRow
            Return GenericTools.Preferenze()
        End Function

        Private Shared ReadOnly Property CassePrevidenziali() As Global.Lanterex.Tools.FatturaElettronica.CassePrevidenziali
            Get
                Return GenericTools.CassePrevidenziali
            End Get
        End Property

        ''' <summary>
        ''' Purchase document types an imported invoice becomes, by its TipoDocumento: TD01 with
        ''' article codes (Fattura), TD01 without (Nota), withholding or TD06 (Parcella), TD02/TD03
        ''' (ScontrinoFiscale, the advance), TD04 (RicevutaFiscale, the credit note), TD05 (Prima, the
        ''' debit note) and TD16-TD28 as the supplier versions of the types the export maps to them.
        ''' </summary>
        Private Enum TipoDocumentoEnum
            ''' <summary>
            ''' Each member takes its value from Enums.Documenti.Tipo, so a cast of a member gives
            ''' the document type code stored on the purchase document. For example,
            ''' CInt(TipoDocumentoEnum.Fattura) equals FatturaAccompagnatoriaFornitore.
            ''' </summary>
            Fattura = Enums.Documenti.Tipo.FatturaAccompagnatoriaFornitore
            Nota = Enums.Documenti.Tipo.FatturaDifferitaFornitore
            Parcella = Enums.Documenti.Tipo.FatturaProfessionistaFornitore
            ScontrinoFiscale = Enums.Documenti.Tipo.FatturaAccontoFornitore
            RicevutaFiscale = Enums.Documenti.Tipo.NotaCreditoFornitore
            Prima = Enums.Documenti.Tipo.NotaDebitoFornitore
            RegolarizzazioneImportazione = Enums.Documenti.Tipo.IntegrazioneFatturaReverseChargeInternoFornitore
            AutoFatturaIntegrazione = Enums.Documenti.Tipo.IntegrazioneAcquistoServiziEsteroFornitore
            AutoFatturaIntraComunitario = Enums.Documenti.Tipo.IntegrazioneAcquistoBeniIntracomunitariFornitore
            AutoFatturaInversione = Enums.Documenti.Tipo.IntegrazioneAcquistoBeniArt17Fornitore
            AutoFatturaAutoconsumo = Enums.Documenti.Tipo.AutofatturaRegolarizzazioneFattureFornitore
            AutoFatturaVendita = Enums.Documenti.Tipo.AutofatturaSplafonamentoFornitore
            EstrazioneBeni = Enums.Documenti.Tipo.EstrazioneBeniDepositoIVAFornitore
            EstrazioneBeniConIVA = Enums.Documenti.Tipo.EstrazioneBeniDepositoIVAConVersamentoIVAFornitore
            DifferitaImmediata = Enums.Documenti.Tipo.FatturaDifferitaArt21Comma4LetteraAFornitore
            DifferitaSemplificata = Enums.Documenti.Tipo.FatturaDifferitaArt21Comma4LetteraBFornitore
            Ammortamento = Enums.Documenti.Tipo.CessioniBeniAmmortizzabiliEPassaggiInterniFornitore
            Collaudo = Enums.Documenti.Tipo.FatturaAutoconsumoOCessioniGratuiteFornitore
            ImportazioneEmissioneConIVA = Enums.Documenti.Tipo.AcquistoDaSanMarinoConIva
        End Enum

        ''' <summary>The value cut to the column's length; Nothing stays Nothing.</summary>
        Private Shared Function EnsureLength(value As String, column As DataColumn) As String
            ' A MaxLength of zero or less (a DataColumn has -1 when no limit is set) leaves the
            ' text whole. With MaxLength 5, "ABCDEFG" becomes "ABCDE".
            If value Is Nothing Then Return Nothing
            If column.MaxLength > 0 AndAlso value.Length > column.MaxLength Then Return value.Substring(0, column.MaxLength)
            Return value
        End Function

        ''' <summary>The text without forbidden characters, trimmed; Nothing gives an empty string.</summary>
        Private Shared Function EnsureCleanString(value As String) As String
            ' Callers get an empty string instead of Nothing, so the result can go straight into
            ' non-nullable text columns.
            If value Is Nothing Then Return String.Empty
            Return CleanString(value).Trim()
        End Function

        Public Shared Function PathFattureElettronicheFornitori() As String
            ' The folder sits under the active company's path, so each company keeps its own
            ' copies of supplier invoices.
            Return Path.Combine(DataProvider.ActiveCompanyPath, "FattureElettronicheFornitori")
        End Function

        ''' <summary>Writes the invoice to the file, creating its folder.</summary>
        Private Shared Sub SaveFatturaElettronica(fattura As FE.Ordinaria.FatturaOrdinaria, fileName As String)
            ' CreateDirectory does nothing when the folder already exists, so the first save can
            ' create it and later saves reuse it.
            Directory.CreateDirectory(Path.GetDirectoryName(fileName))
            fattura.WriteXml(fileName)
        End Sub

#End Region

#Region "Importa"

        ''' <summary>
        ''' The VAT cause with this rate (a percentage) and, for a zero rate, this Natura; a missing
        ''' one is added, named after the rate or the Natura.
        ''' </summary>
        Private Shared Function SetIdCausaleIVA(natura As String, aliquota As Decimal) As Integer
            ' The search and any new row both use the in-memory CausaliIVA table. A row added here
            ' is written to the database only by a later UpdateCompany that includes
            ' DataKeys.CausaliIVA.
            Dim causali = GenericTools.DataProvider.CompanyDataSet.CausaliIVA
            ' The table keeps rates as fractions, while the invoice gives percentages. For
            ' example, 22 becomes 0.22, and the comparison below allows 0.00001 of rounding from
            ' the Double conversion.
            Dim fraction As Double = Convert.ToDouble(aliquota / 100D)
            For Each r As companyDataSet.CausaliIVARow In causali.Rows
                ' Reading fields of a deleted DataRow throws, so deleted rows are skipped, along
                ' with rows that have no rate.
                If r.RowState = DataRowState.Deleted OrElse r.IsAliquotaNull Then Continue For
                If Math.Abs(r.Aliquota - fraction) > 0.00001 Then Continue For
                ' For a nonzero rate, the first row with that rate wins whatever its Natura. For a
                ' zero rate, the Natura must also match, ignoring case. A null Natura counts as
                ' Nothing, so it matches a missing Natura in the invoice.
                If aliquota <> 0 OrElse String.Equals(If(r.IsNaturaNull, Nothing, r.Natura), natura, StringComparison.OrdinalIgnoreCase) Then
                    Return r.Id
                End If
            Next
            Dim nuova = causali.NewCausaliIVARow()
            If aliquota <> 0 Then
                ' The name and code use the current culture's number format with at most two
                ' decimals. 22 gives "IVA 22%" and code "22", and 5.5 gives "IVA 5.5%" or "IVA
                ' 5,5%" depending on the culture.
                nuova.Nome = EnsureLength(String.Format("IVA {0:0.##}%", aliquota), causali.NomeColumn)
                nuova.Codice = EnsureLength(String.Format("{0:0.##}", aliquota), causali.CodiceColumn)
            Else
                ' A zero rate with Natura "N2.2" gives the name "Esente N2.2" and the code "N2.2".
                ' Natura is stored only when one was given.
                nuova.Nome = EnsureLength(String.Format("Esente {0}", natura), causali.NomeColumn)
                nuova.Codice = EnsureLength(natura, causali.CodiceColumn)
                If Not String.IsNullOrEmpty(natura) Then nuova.Natura = EnsureLength(natura, causali.NaturaColumn)
            End If
            nuova.Aliquota = fraction
            causali.AddCausaliIVARow(nuova)
            ' The Id is read after the row joins the table, so later lines and summaries with the
            ' same rate find this row instead of adding another.
            Return nuova.Id
        End Function

        ''' <summary>
        ''' Lines of the invoice become rows of the document (after the reference rows already
        ''' added); the VAT summaries fill the document's four VAT slots.
        ''' </summary>
        Private Shared Sub ImportaDatiBeniServizi(dati As FE.Ordinaria.FatturaElettronicaBody.DatiBeniServizi.DatiBeniServizi, ByRef doc As companyDataSet.DocumentiRow, ByRef messages As List(Of String))
            Dim dt = GenericTools.DataProvider.CompanyDataSet.Righe
            ' Numbering continues after the rows the document already has. With two reference
            ' rows, the first invoice line gets Posizione 3.
            Dim posizione As Integer = doc.GetRigheRowsByFK_Documenti_Righe().Length

            For Each linea In dati.DettaglioLinee
                posizione += 1
                Dim row = dt.NewRigheRow()
                row.IdDocumento = doc.Id
                row.Posizione = posizione
                row.Segno = 1
                row.Descrizione = EnsureLength(EnsureCleanString(linea.Descrizione), dt.DescrizioneColumn)
                If linea.CodiceArticolo.Count > 0 Then
                    row.CodiceArticolo = EnsureLength(linea.CodiceArticolo(0).CodiceValore, dt.CodiceArticoloColumn)
                End If
                ' A line without Quantita counts as one unit, both for the quantity and for the
                ' net unit price below.
                Dim quantita As Decimal = If(linea.Quantita, 1D)
                row.Quantità = Convert.ToDouble(quantita)
                If Not String.IsNullOrEmpty(linea.UnitaMisura) Then row.UnitàMisura = EnsureLength(linea.UnitaMisura, dt.UnitàMisuraColumn)
                row.Prezzo = Convert.ToDouble(linea.PrezzoUnitario)

                ' Percentages fill Sconto1 to Sconto4 in order, as fractions; amounts add up in
                ' ScontoIncondizionato, a surcharge (MG) counting negative.
                Dim sconto As Integer = 0
                Dim scontoImporto As Decimal = 0
                For Each s In linea.ScontoMaggiorazione
                    If s.Percentuale.HasValue AndAlso s.Percentuale.Value <> 0 Then
                        sconto += 1
                        If sconto > 4 Then
                            messages.Add(String.Format("ATTENZIONE: linea {0}, Lanterex supporta al massimo 4 sconti percentuali per riga.", linea.NumeroLinea))
                            Continue For
                        End If
                        Dim valore As Double = Convert.ToDouble(s.Percentuale.Value / 100D)
                        ' Columns Sconto1 to Sconto4 are reached by name. A 10 percent discount
                        ' stores 0.10, and a 10 percent surcharge stores -0.10.
                        row("Sconto" & sconto) = If(s.Tipo = "MG", -valore, valore)
                    ElseIf s.Importo.HasValue Then
                        ' An entry with both a percentage and an amount uses only the percentage.
                        ' For example, SC 5.00 and MG 2.00 leave ScontoIncondizionato at 3.
                        scontoImporto += If(s.Tipo = "MG", -s.Importo.Value, s.Importo.Value)
                    End If
                Next
                If scontoImporto <> 0 Then row.ScontoIncondizionato = Convert.ToDouble(scontoImporto)

                ' The invoice's line total is taken as the net amount as given, not recomputed
                ' from price and discounts.
                row.ImportoNetto = Convert.ToDouble(linea.PrezzoTotale)
                ' The net unit price is the total over the quantity: 90 over 3 gives 30. An
                ' explicit zero quantity gives 0 instead of dividing by zero.
                row.PrezzoNetto = If(quantita = 0, 0R, Convert.ToDouble(linea.PrezzoTotale / quantita))
                ' Each line gets its VAT cause through the same lookup as the summaries, so a line
                ' and its summary share one CausaliIVA row.
                row.IdCausaleIVA = SetIdCausaleIVA(linea.Natura, linea.AliquotaIVA)
                ' Only the exact text "SI" marks the line as subject to withholding.
                row.IsRitenuta = (linea.Ritenuta = "SI")
                dt.AddRigheRow(row)
            Next

            Dim slot As Integer = 0
            For Each r In dati.DatiRiepilogo
                slot += 1
                If slot > 4 Then
                    messages.Add(String.Format("ATTENZIONE: Lanterex supporta al massimo 4 aliquote IVA per documento. Riepilogo IVA {0:0.00}% {1} ignorato.", r.AliquotaIVA, r.Natura))
                    Continue For
                End If
                ' Summaries fill IdIVA1 to IdIVA4 in file order. A fifth or later summary is
                ' reported and ignored, and its amounts are missing from the document totals.
                doc("IdIVA" & slot) = SetIdCausaleIVA(r.Natura, r.AliquotaIVA)
                doc("IVA" & slot & "Imponibile") = Convert.ToDouble(r.ImponibileImporto)
                ' The gross taxable amount is set to the same figure as the net one, because the
                ' summary gives only ImponibileImporto.
                doc("IVA" & slot & "ImponibileLordo") = Convert.ToDouble(r.ImponibileImporto)
                doc("IVA" & slot & "Imposta") = Convert.ToDouble(r.Imposta)
            Next
        End Sub

        ''' <summary>One instalment becomes a supplier due date (payment to the supplier) of the document.</summary>
        Private Shared Sub ImportaScadenza(dettaglio As FE.Ordinaria.FatturaElettronicaBody.DatiPagamento.DettaglioPagamento, ByRef doc As companyDataSet.DocumentiRow, ByRef messages As List(Of String))
            Dim scadenze = GenericTools.DataProvider.CompanyDataSet.Scadenze
            Dim s = scadenze.NewScadenzeRow()
            ' The due date takes its party, the document reference and the document number parts
            ' from the document row, so the body must already be imported.
            s.IdAnagrafica = doc.IdAnagrafica
            s.IdDocumento = doc.Id
            s.TipoScadenza = CInt(Enums.Scadenze.Tipo.PagamentoFornitore)
            s.DocumentoData = doc.Data
            If Not doc.IsNumeroParteNumericaNull Then s.DocumentoNumeroParteNumerica = doc.NumeroParteNumerica
            If Not doc.IsNumeroParteTestoNull Then s.DocumentoNumeroParteTesto = doc.NumeroParteTesto
            ' An instalment without a due date falls due on the document date.
            s.DataScadenza = If(dettaglio.DataScadenzaPagamento, doc.Data)
            s.Importo = Convert.ToDouble(dettaglio.ImportoPagamento)
            If Not String.IsNullOrEmpty(dettaglio.IBAN) Then s.BancaIBAN = EnsureLength(dettaglio.IBAN, scadenze.BancaIBANColumn)
            If Not String.IsNullOrEmpty(dettaglio.ModalitaPagamento) Then
                ' The payment method is looked up by its invoice code in CodicePagamentoPA, with
                ' the value escaped for the filter expression. The first match is used.
                Dim modalita = GenericTools.DataProvider.CompanyDataSet.ModalitàPagamento.Select(String.Format("CodicePagamentoPA = '{0}'", EscapeFilterValue(dettaglio.ModalitaPagamento)))
                If modalita.Length > 0 Then
                    ' The column is set through the indexer by name, with the Id of the matched
                    ' payment method row.
                    s("IdModalitàPagamento") = modalita(0)("Id")
                Else
                    messages.Add(String.Format("Modalità di pagamento {0} non presente in tabella: scadenza del {1:d} importata senza modalità.", dettaglio.ModalitaPagamento, s.DataScadenza))
                End If
            End If
            scadenze.AddScadenzeRow(s)
        End Sub

        ''' <summary>
        ''' A simplified invoice cannot be brought in as a purchase document: it is reported and left out.
        ''' </summary>
        Private Shared Function ImportaFattura(fattura As FE.Semplificata.FatturaSemplificata, node As TreeNode, fileName As String, identificativoSdi As String, dataRicezione As Date) As companyDataSet.DocumentiRow()
            ' The node only shows that the file was refused. No rows are created, so the empty
            ' array gives the caller no documents.
            node.Text += " (NON IMPORTATO)"
            node.Nodes.Add("Fattura semplificata (FSM10): l'importazione come documento di acquisto non è supportata.")
            Return New companyDataSet.DocumentiRow() {}
        End Function

        ''' <summary>
        ''' Copies the file to the suppliers' folder, brings in the supplier and one purchase
        ''' document a body, and saves them.
        ''' </summary>
        Private Shared Function ImportaFattura(fattura As FE.Ordinaria.FatturaOrdinaria, node As TreeNode, fileName As String, identificativoSdi As String, dataRicezione As Date) As companyDataSet.DocumentiRow()
            Dim messages As New List(Of String)

            ' copia del file (anche .p7m) come .xml nella cartella delle fatture fornitori
            Dim xmlFileName As String = fileName
            ' "IT01234_X.xml.p7m" becomes "IT01234_X.xml", and "name.p7m" becomes "name.xml".
            If xmlFileName.EndsWith(".p7m", StringComparison.OrdinalIgnoreCase) Then xmlFileName = xmlFileName.Substring(0, xmlFileName.Length - 4)
            If Not xmlFileName.EndsWith(".xml", StringComparison.OrdinalIgnoreCase) Then xmlFileName += ".xml"
            ' The saved file is the parsed invoice written back with WriteXml, not the bytes
            ' received, so a signed .p7m is stored as plain XML.
            SaveFatturaElettronica(fattura, Path.Combine(PathFattureElettronicheFornitori(), xmlFileName))

            ' The header is imported once, so every body of a multi-invoice file gets the same
            ' supplier record.
            Dim anagrafica = ImportaHeader(fattura.FatturaElettronicaHeader)
            Dim docs As New List(Of companyDataSet.DocumentiRow)
            For Each body In fattura.FatturaElettronicaBody
                ' The messages collected while reading the bodies are added to the report only
                ' after all bodies are done.
                Dim doc = ImportaBody(body, anagrafica, messages, fileName)
                doc.XmlFileName = xmlFileName
                doc.DataConsegnaSdi = dataRicezione
                ' An empty identifier, or one made only of zeros such as "0000", leaves
                ' IdentificativoSdi unset.
                If Not String.IsNullOrEmpty(identificativoSdi) AndAlso identificativoSdi.Trim("0"c).Length > 0 Then
                    doc.IdentificativoSdi = identificativoSdi
                End If
                docs.Add(doc)
                ' Each body adds its own line to the node, with the number and date from the
                ' invoice, not from the document row.
                node.Nodes.Add(String.Format("importato documento n. {0} del {1:dd/MM/yyyy} di {2}", body.DatiGenerali.DatiGeneraliDocumento.Numero, body.DatiGenerali.DatiGeneraliDocumento.Data, anagrafica.RagioneSociale1))
            Next
            For Each m In messages
                node.Nodes.Add(m)
            Next

            ' One save after all bodies writes every table the import may have changed. If a body
            ' throws first, the rows built so far stay only in memory.
            GenericTools.DataProvider.UpdateCompany(New DataKeys() {DataKeys.Nazioni, DataKeys.Valute, DataKeys.CausaliIVA, DataKeys.Anagrafiche,
                                                                    DataKeys.SchedeClienti, DataKeys.SchedeFornitori, DataKeys.Documenti,
                                                                    DataKeys.Righe, DataKeys.Scadenze})
            Return docs.ToArray()
        End Function

#End Region

#Region "Servizio di interscambio"

        Private Shared Function NewSdiClient() As FEWSC.Client
            ' Without a stored API key, the client is built with an empty key.
            Return New FEWSC.Client(sdiAddressBase, If(GenericTools.Preferenze().IsSdiApiKeyNull(), String.Empty, GenericTools.Preferenze().SdiApiKey))
        End Function

        ''' <summary>
        ''' Sends the invoice file to the exchange service and stores on each document the
        ''' identifier and state the service answers; a refusal leaves the documents as they were.
        ''' </summary>
        Private Shared Async Sub Upload(fattura As FE.Ordinaria.FatturaOrdinaria, docs As companyDataSet.DocumentiRow())
            ' The report is built before the call and shown at the end on every path, including
            ' errors.
            Dim reportForm As New Report() With {
                .TipoOperazione = Report.Operazione.Esportazione
            }
            ' The same file name goes to the service and into the report line.
            Dim nomeFile As String = GetFileName(fattura)
            Dim trn As TreeNode = reportForm.report.Nodes.Add(String.Format("Invio {0} al servizio di interscambio", nomeFile))
            trn.Expand()
            Using client = NewSdiClient()
                Try
                    ' The ids of the documents go with the file, and the state download later uses
                    ' them to find these documents again.
                    Dim result As SdiResult = Await client.Upload(fattura, nomeFile, docs.Select(Function(d) d.Id))
                    ' A non-OK status or an empty result counts as a failure. The documents are
                    ' not changed, but the last history entry, if any, is still shown.
                    If client.Response.StatusCode <> Net.HttpStatusCode.OK OrElse result Is Nothing Then
                        ProblemaComunicazione(client, reportForm, "invio")
                        If result IsNot Nothing AndAlso result.History.Count > 0 Then
                            trn.Nodes.Add(String.Format("{0}: {1}", StatoDocumento(result.History(result.History.Count - 1).Status), result.History(result.History.Count - 1).Descrizione))
                        End If
                    Else
                        ' The last history entry is the current state. Its description and errors
                        ' are joined into one text.
                        Dim ultimo As SdiResultDetail = result.History(result.History.Count - 1)
                        Dim txt As New StringBuilder
                        If Not String.IsNullOrEmpty(ultimo.Descrizione) Then txt.AppendLine(ultimo.Descrizione)
                        For Each s In ultimo.Errori
                            txt.AppendLine(s)
                        Next
                        For Each doc In docs
                            doc.IdentificativoSdi = result.IdentificativoSdi
                            doc.StatoSdi = ultimo.Status
                            ' Every document in the file gets the same identifier, state and text.
                            ' With no text, the description is cleared to Nothing.
                            If txt.Length > 0 Then doc.DescrizioneStatoSdi = txt.ToString() Else doc.DescrizioneStatoSdi = Nothing
                            trn.Nodes.Add(String.Format("n. {0} del {1}: {2} (identificativo SdI {3}).", doc.Numero, doc.Data.ToShortDateString, StatoDocumento(ultimo.Status), result.IdentificativoSdi))
                        Next
                        For Each s In ultimo.Errori
                            trn.Nodes.Add(s)
                        Next
                        ' Only the documents table is saved, because only document fields changed.
                        GenericTools.DataProvider.UpdateCompany(DataKeys.Documenti, False)
                    End If
                Catch ex As Exception
                    ' Any exception, including a failed connection, ends in the report instead of
                    ' reaching the caller of this Async Sub.
                    trn.Nodes.Add("Si e' verificato un errore.")
                    trn.Nodes.Add(ex.Message)
                End Try
            End Using
            ' The dialog opens after the client is disposed, so it only shows results already
            ' collected.
            reportForm.ShowDialog()
        End Sub

        ''' <summary>
        ''' Downloads the state updates of the invoices sent and the suppliers' invoices received
        ''' by the exchange service since the last download, importing the ones not yet present.
        ''' </summary>
        Public Shared Async Sub Download()
            Dim reportForm As New Report() With {
                .TipoOperazione = Report.Operazione.Importazione
            }
            ' The start time is read before StatiDownload runs, because that method may move
            ' SdiUltimoDownload forward. The invoice download therefore still asks from the
            ' earlier time.
            Dim dal As Date = If(GenericTools.Preferenze().IsSdiUltimoDownloadNull, Date.MinValue, GenericTools.Preferenze().SdiUltimoDownload)
            Using client = NewSdiClient()
                ' State updates come first, then supplier invoices. Both add their nodes to the
                ' same report.
                Await StatiDownload(client, reportForm)
                Await FattureDownload(client, reportForm, dal)
            End Using
            reportForm.ShowDialog()
        End Sub

        Private Shared Async Function FattureDownload(client As FEWSC.Client, form As Report, dal As Date) As Task
            Dim trn As TreeNode = form.report.Nodes.Add("Download fatture fornitori dal servizio di interscambio")
            trn.Expand()
            Try
                ' Only invoices received since the given time are asked for. Date.MinValue, when
                ' nothing was stored, asks for all of them.
                Dim l As List(Of SdiDocument) = Await client.Download(Of SdiDocument)(dal)
                If client.Response.StatusCode <> Net.HttpStatusCode.OK Then
                    ProblemaComunicazione(client, form, "download fatture fornitori")
                    Return
                End If
                trn.Nodes.Add($"Scaricate {l.Count} fatture")
                ' With no invoices, the dataset expressions are never disabled.
                If l.Count = 0 Then Return
                ' The returned table holds what is needed to restore the expressions. The Finally
                ' below hands it back, so the expressions return even when the loop throws.
                Dim enableExpressions As DataTable = GenericTools.DataProvider.DisableDataSetExpressions(GenericTools.DataProvider.CompanyDataSet, True)
                Try
                    For Each x In l
                        Dim documentNode As TreeNode = trn.Nodes.Add(x.NomeFile)
                        ' a file already imported (same SdI identifier) is not imported again
                        If GenericTools.DataProvider.CompanyDataSet.Documenti.Select(String.Format("IdentificativoSdi = '{0}'", EscapeFilterValue(x.IdentificativoSdi))).Length > 0 Then
                            documentNode.Nodes.Add("già importata")
                            Continue For
                        End If
                        Try
                            Dim fattura As FE.FatturaBase
                            Using stream As New MemoryStream(x.Contenuto)
                                ' The invoice is parsed from the downloaded bytes in memory,
                                ' without a temporary file.
                                fattura = FE.FatturaBase.CreateInstanceFromXml(stream, False)
                            End Using
                            ' A file that fails ValidateImporta is marked in the report and
                            ' skipped without saving anything.
                            If Not ValidateImporta(fattura, documentNode) Then
                                documentNode.Text += " (RESPINTO)"
                                Continue For
                            End If
                            ' The transmission format picks the overload. Simplified invoices go
                            ' to the one that only reports them.
                            If fattura.GetFormatoTrasmissione() = FE.Defaults.FormatoTrasmissione.Semplificata Then
                                ImportaFattura(CType(fattura, FE.Semplificata.FatturaSemplificata), documentNode, x.NomeFile, x.IdentificativoSdi, x.DataOraRicezione)
                            Else
                                ImportaFattura(CType(fattura, FE.Ordinaria.FatturaOrdinaria), documentNode, x.NomeFile, x.IdentificativoSdi, x.DataOraRicezione)
                            End If
                        Catch ex As Exception
                            ' Each file has its own Try, so a file that cannot be parsed or
                            ' imported is marked and the loop moves on to the next one.
                            documentNode.Text += " (NON PROCESSABILE)"
                            documentNode.Nodes.Add(ex.Message)
                        End Try
                    Next
                Finally
                    ' Runs after the last file or after an exception, restoring the expressions
                    ' saved above.
                    GenericTools.DataProvider.EnableDataSetExpressions(GenericTools.DataProvider.CompanyDataSet, enableExpressions)
                End Try
            Catch ex As Exception
                ' Failures outside the per-file handling, such as the download call itself, are
                ' reported under the main node.
                trn.Nodes.Add("Si e' verificato un errore.")
                trn.Nodes.Add(ex.Message)
            End Try
        End Function

#End Region

    End Class
End Namespace
