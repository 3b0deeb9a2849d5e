' Builds the VAT summary, payment and PDF attachment sections of an outgoing electronic invoice
' body from a DocumentiRow, and validates and imports the body of an incoming invoice into a new
' document row. BuildBodyDatiRiepilogo, BuildBodyDatiPagamento and BuildBodyAllegati each fill one
' part of the same FatturaElettronicaBody, reading the document row, its child rows and company
' preferences. The payment section draws on Scadenze rows from the shared company dataset.
' CleanString removes control characters from text copied out of the data. On import,
' ValidateImporta checks the recipient's identifiers against the company's before ImportaBody
' creates and fills the document.
Imports System.Text
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Collections.Generic
Imports System.Xml.Serialization
Imports System.Xml
Imports System.Linq

Imports FatturaElettronica
Imports FatturaElettronica.Common
Imports FatturaElettronica.Ordinaria
Imports FatturaElettronica.Ordinaria.FatturaElettronicaHeader.CedentePrestatore
Imports FatturaElettronica.Ordinaria.FatturaElettronicaHeader.CessionarioCommittente
Imports FatturaElettronica.Ordinaria.FatturaElettronicaHeader.DatiTrasmissione
Imports FatturaElettronica.Ordinaria.FatturaElettronicaBody.FatturaElettronicaBody
Imports FatturaElettronica.Ordinaria.FatturaElettronicaBody.DatiBeniServizi
Imports FatturaElettronica.Ordinaria.FatturaElettronicaBody.DatiPagamento
Imports Lanterex.Data

Namespace Tools.FatturaElettronica
Partial Public Class FatturaElettronica

#Region "Fatturazione Elettronica PA"

#Region "Export"

#Region "Build Body"
	''' <summary>
	''' Adds one summary entry per used VAT slot, then adds a single zero-value N2.2 entry when some
	''' line or expense has no VAT cause. The checks stop at the first match, so at most one extra
	''' entry is added, and none if a slot already produced N2.2.
	''' </summary>
	Private Overloads Shared Sub BuildBodyDatiRiepilogo(ByRef bodyItem As FatturaElettronicaBody.FatturaElettronicaBody, doc As Data.companyDataSet.DocumentiRow)

		'BodyDatiRiepilogoRows add
		For slot As Integer = 1 To 4 Step +1
			' Slot 2 gives the column prefix "IVA2" and the id column "IdIVA2".
			Dim tempIVA As String = "IVA" & slot
			Dim tempId As String = "Id" & tempIVA

			' A slot counts only when its id is not DBNull and is greater than zero.
			If Not String.IsNullOrEmpty(doc.Item(tempId).ToString()) AndAlso doc.Item(tempId) > 0 Then
				bodyItem.DatiBeniServizi.DatiRiepilogo.Add(BuildRiepilogoIVA(slot, doc))
			End If
		Next

		For Each r In bodyItem.DatiBeniServizi.DatiRiepilogo
			If r.Natura = "N2.2" Then
				'Cessioni senza consegna, nessun ulteriore controllo
				Return
			End If
		Next

		'Controllo righe di riferimento senza IVA
		Dim tempRows As Data.companyDataSet.RigheRow() = doc.GetRigheRowsByFK_Documenti_Righe()

		For Each r In tempRows
			' A line is checked only when it has a description or a non-zero net price, and it has
			' no VAT cause.
			If Not (r.IsDescrizioneNull() And (r.IsPrezzoNettoNull() OrElse r.PrezzoNetto = 0)) AndAlso r.IsIdCausaleIVANull() Then
				'Riga senza IVA
				If Not r.IsDescrizioneNull() AndAlso r.Descrizione.StartsWith("Rif. fattura collegata n°") Then
					Continue For
				End If

				If Not r.IsDescrizioneNull() AndAlso r.Descrizione.StartsWith("Rif. ns. documento n°") Then
					Continue For
				End If

				If Not r.IsDescrizioneNull() AndAlso r.Descrizione.StartsWith("Rif. ns. DDT n°") Then
					Continue For
				End If

				' The first line without VAT that is not one of the reference lines above gets the
				' zero entry, and the method stops.
				AddZeroValuesRiepilogoIVA(bodyItem)
				Return
			End If
		Next


        'Controllo spese senza IVA
        Dim tempSpeseDoc As Data.companyDataSet.SpeseDocumentiRow() = doc.GetSpeseDocumentiRows()
        For Each r In tempSpeseDoc
            ' Expenses without a name are ignored, so only named expenses with no VAT cause
            ' trigger the zero entry.
            If r.IsIdCausaleIVANull() AndAlso Not r.IsSpesaNomeNull Then
                AddZeroValuesRiepilogoIVA(bodyItem)
                Return
            End If
        Next
    End Sub

	''' <summary>
	''' Builds a summary entry with rate, taxable amount and tax all zero and Natura N2.2, and
	''' appends it to the body.
	''' </summary>
	Private Shared Sub AddZeroValuesRiepilogoIVA(ByRef bodyItem As FatturaElettronicaBody.FatturaElettronicaBody)
		Dim t As New FatturaElettronicaBody.DatiBeniServizi.DatiRiepilogo()
		'https://forum.infoedile.it/viewtopic.php?p=85684#p85684
		t.AliquotaIVA = 0
		t.ImponibileImporto = 0
		t.Imposta = 0
		t.Natura = "N2.2"
		bodyItem.DatiBeniServizi.DatiRiepilogo.Add(t)
		Return
	End Sub

	''' <summary>
	''' Builds the summary entry for one VAT slot from the document's per-slot columns, its VAT
	''' cause row and the expenses booked to that cause.
	''' </summary>
	Private Shared Function BuildRiepilogoIVA(slot As Integer, ByRef doc As Data.companyDataSet.DocumentiRow) As FatturaElettronicaBody.DatiBeniServizi.DatiRiepilogo

		' BodyDatiRiepilogoRow
		Dim tempIVA As String = String.Format("IVA{0}", slot)
		' A missing rate is read as 0. The rate is held as a fraction, for example 0.22.
		Dim tempAliquotaIva As Decimal = CDec(If(doc.Item(tempIVA & "Aliquota") Is DBNull.Value, 0, doc.Item(tempIVA & "Aliquota")))

		Dim r As New FatturaElettronicaBody.DatiBeniServizi.DatiRiepilogo()
		With r
			' The fraction becomes a percentage, so 0.22 gives 22.
			.AliquotaIVA = tempAliquotaIva * 100

			' The relation name carries the slot number, for example "FK_CausaliIVA_Documenti3".
			' The parent row must exist, because its members are read without a null check.
			Dim tempCausaliRow As Data.companyDataSet.CausaliIVARow = doc.GetParentRow("FK_CausaliIVA_Documenti" & slot.ToString())

			' RiferimentoNormativo is filled only when Natura is present.
			If Not tempCausaliRow.IsNaturaNull Then
				.Natura = CleanString(tempCausaliRow.Natura)

				If Not tempCausaliRow.IsNomeNull Then
					.RiferimentoNormativo = CleanString(tempCausaliRow.Nome)
				End If
			End If

			' Split payment takes precedence over the deferred setting from the preferences.
			If tempCausaliRow.IsSplitPayment Then
				'Split Payment
				.EsigibilitaIVA = "S"
			ElseIf Preferenze().LiquidazioneIVA = 2 Then
				'Esigibilità Differita
				.EsigibilitaIVA = "D"
			Else
				'Esigibilità Immediata
				.EsigibilitaIVA = "I"
			End If


			Dim tempSpeseDoc As Data.companyDataSet.SpeseDocumentiRow() = doc.GetSpeseDocumentiRows()

			For Each s In tempSpeseDoc
				' An expense belongs to this slot when its VAT cause id equals the slot's id
				' column, and its net amount is added to SpeseAccessorie.
				If Not s.IsSpesaNomeNull AndAlso Not s.IsIdCausaleIVANull AndAlso doc.Item("Id" & tempIVA) = s.IdCausaleIVA Then
					'Spesa appartenente a quello slot IVA
					.SpeseAccessorie += s.ImportoNetto
				End If
			Next

			.ImponibileImporto = CDec(doc.Item(tempIVA & "Imponibile"))
			' Tax is the taxable amount times the fraction, cut to two decimals through the "0.00"
			' format. For example 1234.50 × 0.22 = 271.59.
			.Imposta = CDec((.ImponibileImporto * tempAliquotaIva).ToString("0.00"))
		End With

		Return r
	End Function

	''' <summary>
	''' Payment data is written only for documents whose Stato is 3. Conditions are set before the
	''' details, and the block is then appended.
	''' </summary>
	Private Overloads Shared Sub BuildBodyDatiPagamento(ByRef bodyItem As FatturaElettronicaBody.FatturaElettronicaBody, doc As Data.companyDataSet.DocumentiRow)
		If doc.Stato <> 3 Then
			Return
		End If

		Dim datiPagamento As New DatiPagamento
		BuildBodyCondizioniPagamento(datiPagamento, doc)
		BuildBodyDettagliPagamento(datiPagamento, doc)
		bodyItem.DatiPagamento.Add(datiPagamento)
	End Sub

	''' <summary>
	''' Runs only when the preference asks for a PDF and a print layout id is given (not -1). The
	''' PDF is printed into the temp folder, read into memory as the attachment and then deleted.
	''' </summary>
	Private Overloads Shared Sub BuildBodyAllegati(ByRef bodyItem As FatturaElettronicaBody.FatturaElettronicaBody, stampaId As Integer, doc As Data.companyDataSet.DocumentiRow)
		If Preferenze().SdiExportAsPdf AndAlso stampaId <> -1 Then
			' Slashes are replaced because they cannot appear in a file name. For example number
			' "12/2" becomes "12 2", and the short date's slashes become dashes.
			Dim fileName As String = String.Format("fattura n.{0} del {1}.pdf", doc.Numero.Replace("/"c, " "c), doc.Data.ToShortDateString.Replace("/"c, "-"c))
			Dim tempPath As String = Path.GetTempPath

			Lanterex.Print.PrintManager.PdfExport(stampaId, doc, fileName, tempPath)

			Dim a As New Allegati()
			a.NomeAttachment = fileName
			a.Attachment = File.ReadAllBytes(Path.Combine(tempPath, fileName))
			a.FormatoAttachment = "PDF"
			bodyItem.Allegati.Add(a)

			File.Delete(Path.Combine(tempPath, fileName))
		End If
	End Sub

	''' <summary>
	''' Document type 3 gives TP03. Otherwise a payment with exactly one instalment gives TP02, and
	''' any other count gives TP01.
	''' </summary>
	Private Shared Sub BuildBodyCondizioniPagamento(ByRef datiPagamento As DatiPagamento, doc As Data.companyDataSet.DocumentiRow)

		If doc.IdTipoDocumento = 3 Then
			datiPagamento.CondizioniPagamento = "TP03"
		ElseIf doc.PagamentiRow.Rate = 1 Then
			datiPagamento.CondizioniPagamento = "TP02"
		Else
			datiPagamento.CondizioniPagamento = "TP01"
		End If
	End Sub

	''' <summary>
	''' Selects the document's due dates from the shared Scadenze table and adds one payment detail
	''' for each. If none match, the list stays empty.
	''' </summary>
	Private Shared Sub BuildBodyDettagliPagamento(ByRef datiPagamento As DatiPagamento, doc As Data.companyDataSet.DocumentiRow)
		Dim tipoScadenzaA As Integer
		Dim tipoScadenzaP As Integer

		' Classe 1 matches TipoScadenza 2 or 1, and any other class matches 4 or 3.
		If doc.Classe = 1 Then
			tipoScadenzaA = 2
			tipoScadenzaP = 1
		Else
			tipoScadenzaA = 4
			tipoScadenzaP = 3
		End If

		' Single quotes in the number are doubled so the filter string stays valid. The date goes
		' between # in month/day/year order, the form DataTable expressions expect.
		Dim tempKey As String = String.Format("DocumentoNumero = '{0}' AND DocumentoData = #{1}# AND (TipoScadenza = {2} OR TipoScadenza = {3})", doc.Numero.Replace("'", "''"), doc.Data.ToString("MM/dd/yyyy"), tipoScadenzaA, tipoScadenzaP)

		Dim scadenze As Data.companyDataSet.ScadenzeRow() = DirectCast(DataProvider.CompanyDataSet.Scadenze.Select(tempKey), Data.companyDataSet.ScadenzeRow())

		For Each s In scadenze
			datiPagamento.DettaglioPagamento.Add(BuildBodyDettaglioPagamento(s, doc))
		Next
	End Sub

	''' <summary>
	''' Builds one payment line from a due date, with the payment method code and bank fields taken
	''' from the document. Only the fields that are not null are set.
	''' </summary>
	Private Overloads Shared Function BuildBodyDettaglioPagamento(scadenza As Data.companyDataSet.ScadenzeRow, doc As Data.companyDataSet.DocumentiRow) As DettaglioPagamento
		Dim d As New DettaglioPagamento()

		With d
			' If the payment has no ModalitàPagamento row, the ?. gives Nothing, the test is not
			' True, and the method is left unset.
			If doc.PagamentiRow.ModalitàPagamentoRow?.IsCodicePagamentoPANull = False Then
				.ModalitaPagamento = CleanString(doc.PagamentiRow.ModalitàPagamentoRow.CodicePagamentoPA)
			End If


			.DataScadenzaPagamento = scadenza.DataScadenza
			' Rounds to two decimals with midpoints away from zero, so 10.005 becomes 10.01.
			.ImportoPagamento = Decimal.Round(CDec(scadenza.Importo), 2, MidpointRounding.AwayFromZero)

			If Not doc.IsBancaNomeNull Then
				.IstitutoFinanziario = CleanString(doc.BancaNome)
			End If

			If Not doc.IsBancaIBANNull Then
				.IBAN = CleanString(doc.BancaIBAN)
			End If

			If Not doc.IsBancaABINull Then
				.ABI = CleanString(doc.BancaABI)
			End If

			If Not doc.IsBancaCABNull Then
				.CAB = CleanString(doc.BancaCAB)
			End If

			If Not doc.IsBancaBICNull Then
				.BIC = CleanString(doc.BancaBIC)
			End If

		End With

		Return d
	End Function

#End Region

	''' <summary>
	''' The name is "IT", the transmitter's IdCodice, an underscore and ProgressivoInvio. For
	''' example IdCodice "01234567890" and progressive "00001" give "IT01234567890_00001.xml".
	''' </summary>
	Private Shared Function GetFileName(ByRef fattura As FatturaOrdinaria) As String
		Dim sb As New StringBuilder()

		Dim r As DatiTrasmissione = fattura.FatturaElettronicaHeader.DatiTrasmissione

		sb.Append("IT")
		' IdTrasmittente must be an IdFiscaleIVA, or the cast throws.
		sb.Append(DirectCast(r.IdTrasmittente, IdFiscaleIVA).IdCodice)
		sb.Append("_")
		sb.Append(r.ProgressivoInvio)
		sb.Append(".xml")

		Return sb.ToString
	End Function


#End Region '/Export

#Region "Import"

	Public Shared Function CleanString(input As String) As String
		' Removes the control characters U+0000 to U+001F except tab, line feed and carriage
		' return, which are kept.
		Return Regex.Replace(input, "[\u0000-\u0008\u000B\u000C\u000E-\u001F]", "")
	End Function

#End Region '/Import

	Public Shared Function PathFattureElettronicheClienti() As String
		Return Path.Combine(DataProvider.ActiveCompanyPath, "FattureElettroniche")
	End Function
	''' <summary>
	''' The integer is parsed through its string form into the enum. Values 42 to 53 are treated as
	''' deferred invoices, and any value not listed falls to "nota di debito".
	''' </summary>
	Private Shared Function GetTipoDocumento(tipo As Integer) As String
		Dim tempTipo As Enums.Documenti.Tipo = CInt(System.Enum.Parse(GetType(Enums.Documenti.Tipo), CStr(tipo)))

		Select Case tempTipo
			Case Enums.Documenti.Tipo.FatturaAccompagnatoria
				Return "fattura accompagnatoria"
			Case Enums.Documenti.Tipo.FatturaProfessionista
				Return "fattura professionista"
			Case Enums.Documenti.Tipo.FatturaDifferita, 42 To 53
				Return "fattura differita"
			Case Enums.Documenti.Tipo.FatturaAcconto
				Return "fattura acconto"
			Case Enums.Documenti.Tipo.NotaCredito
				Return "nota di credito"
			Case Else
				Return "nota di debito"
		End Select
	End Function

	Private Shared Function ValidateImporta(fattura As Semplificata.FatturaSemplificata, node As TreeNode) As Boolean

	End Function

	Private Shared Function ValidateImporta(fattura As FatturaBase, node As TreeNode) As Boolean

		Dim idFiscali As IdFiscaleIVA
		Dim tempCF As String

		' Simplified invoices hold the recipient's identifiers under IdentificativiFiscali, and
		' ordinary ones hold them under DatiAnagrafici.
		If fattura.GetFormatoTrasmissione = Defaults.FormatoTrasmissione.Semplificata Then
			idFiscali = DirectCast(fattura, Semplificata.FatturaSemplificata).FatturaElettronicaHeader.CessionarioCommittente.IdentificativiFiscali.IdFiscaleIVA
			tempCF = DirectCast(fattura, Semplificata.FatturaSemplificata).FatturaElettronicaHeader.CessionarioCommittente.IdentificativiFiscali.CodiceFiscale
		Else
			idFiscali = DirectCast(DirectCast(fattura, FatturaOrdinaria).FatturaElettronicaHeader.CessionarioCommittente.DatiAnagrafici, DatiAnagrafici).IdFiscaleIVA
			tempCF = DirectCast(DirectCast(fattura, FatturaOrdinaria).FatturaElettronicaHeader.CessionarioCommittente.DatiAnagrafici, DatiAnagrafici).CodiceFiscale
		End If

		' Nothing is checked when the recipient has no VAT code, so the method returns True.
		If idFiscali.IdCodice IsNot Nothing Then
			Dim tempPIVA As String = idFiscali.IdCodice.Trim

			'PIVA deve essere selezionata solo se diversa da nothing
			If Not Preferenze().IsPartitaIVANull AndAlso Preferenze().PartitaIVA <> String.Empty Then
				' A match is accepted with or without the country prefix. With IdPaese "IT" and
				' code "01234567890", the preference may be either "01234567890" or
				' "IT01234567890".
				If tempPIVA <> Preferenze().PartitaIVA AndAlso String.Format("{0}{1}", idFiscali.IdPaese, tempPIVA) <> Preferenze().PartitaIVA Then
					Dim tempErr As String = String.Format("Il campo IdFiscaleIVA del CessionarioCommittente ({0}) non corrisponde alla Partita IVA dell'azienda ({1})", tempPIVA, Preferenze().PartitaIVA)
					node.Nodes.Add(tempErr)

					' The dialog defaults to No. No stops the import, and Yes records the choice
					' under the node and continues.
					If MessageBox.Show(Application.OpenForms(0), String.Format("{0}. Proseguire comunque?", tempErr), "Partita IVA non corrispondente", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.No Then
						Return False
					Else
						node.Nodes.Add("Si è scelto di proseguire comunque con l'importazione.")
					End If
				End If
			ElseIf tempCF IsNot Nothing Then
				tempCF = tempCF.Trim

				If Not Preferenze().IsCodiceFiscaleNull AndAlso Preferenze.CodiceFiscale <> String.Empty Then
					If tempCF <> Preferenze.CodiceFiscale Then
						Dim tempErr As String = String.Format("Il campo CodiceFiscale del CessionarioCommittente ({0}) non corrisponde Codice Fiscale dell'azienda ({1})", tempCF, Preferenze.CodiceFiscale)
						node.Nodes.Add(tempErr)

						If MessageBox.Show(Application.OpenForms(0), String.Format("{0}. Proseguire comunque?", tempErr), "Codice Fiscale non corrispondente", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.No Then
							Return False
						Else
							node.Nodes.Add("Si è scelto di proseguire comunque con l'importazione.")
						End If
					End If
				End If
			End If
		End If

		Return True
	End Function
	''' <summary>
	''' Creates a new document and adds it to the Documenti table before filling it, then imports
	''' each section of the body in turn. Totals are calculated after the goods and services, and
	''' the attachments are handled last.
	''' </summary>
	Private Shared Function ImportaBody(body As FatturaElettronicaBody.FatturaElettronicaBody, ByRef anagrafica As Data.companyDataSet.AnagraficheRow, ByRef messages As List(Of String), fileName As String) As Data.companyDataSet.DocumentiRow
		Dim doc As companyDataSet.DocumentiRow = DataProvider.CompanyDataSet.Documenti.NewDocumentiRow
		DataProvider.CompanyDataSet.Documenti.AddDocumentiRow(doc)

		' Imported documents start with Stato 1 and Classe 2, transport date and time set to now,
		' and prices marked as excluding VAT.
		doc.Stato = 1
		doc.Classe = 2
		doc.IdAnagrafica = anagrafica.Id
		doc.DataTrasporto = Now.Date
		doc.OraTrasporto = Now
		doc.IsIVAEsclusa = True

		ImportaDatiGeneraliDocumento(body, doc, messages)
		ImportaDatiRiferimento(body.DatiGenerali.DatiOrdineAcquisto, "ordine", doc)
		ImportaDatiRiferimento(body.DatiGenerali.DatiContratto, "contratto", doc)
		ImportaDatiRiferimento(body.DatiGenerali.DatiConvenzione, "convenzione", doc)
		ImportaDatiRiferimento(body.DatiGenerali.DatiRicezione, "ricezione", doc)
		ImportaDatiRiferimento(body.DatiGenerali.DatiFattureCollegate, "fattura", doc)
		ImportaDatiSAL(body.DatiGenerali.DatiSAL, doc)
		ImportaDatiDDT(body.DatiGenerali.DatiDDT, doc)
		ImportaDatiTrasporto(body.DatiGenerali.DatiTrasporto, doc)
		ImportaDatiPagamento(body.DatiPagamento, doc, messages)
		ImportaDatiBeniServizi(body.DatiBeniServizi, doc, messages)
		CalcolaTotaliImponibile(doc)
		ImportaAllegati(body.Allegati, doc, messages, fileName)

		Return doc
	End Function
#End Region 'Fatturazione Elettronica PA

End Class

End Namespace
