' Fills the header and bodies of an ordinary electronic invoice from company documents and company
' preferences. BuildHeader looks at the first document's class and picks one of two builders. For
' a sale, the company is the seller and the document's linked registry row is the buyer; for a
' purchase, the roles swap. MergeTemplate overlays selected header fields read from an XML
' template file, and EditHeader lets the user confirm the header in a modal form. BuildBody adds
' one body per document, and each body runs a fixed sequence of section builders.
Imports System.IO

Imports Lanterex.Data
Imports Lanterex.VBUtils
Imports System.Xml
Imports FatturaElettronica

Namespace Tools.FatturaElettronica
	Partial Public Class FatturaElettronica

		''' <summary>
		''' Does nothing when the template file is missing or its XML fails to parse. In those cases
		''' fattura keeps its current header. Only the listed fields are copied; every other header
		''' field keeps the value already in fattura.
		''' </summary>
		Private Shared Sub MergeTemplate(ByRef fattura As Global.FatturaElettronica.Ordinaria.FatturaOrdinaria, templateFile As String)
			If File.Exists(templateFile) Then
				Dim settings As New XmlReaderSettings() With {
					.IgnoreWhitespace = True
				}
				Dim reader As XmlReader = XmlReader.Create(templateFile, settings)
				' The template instance is created with the public-administration default before
				' ReadXml fills it from the file.
				Dim template As Global.FatturaElettronica.Ordinaria.FatturaOrdinaria = Global.FatturaElettronica.Ordinaria.FatturaOrdinaria.CreateInstance(Global.FatturaElettronica.Defaults.Instance.PubblicaAmministrazione)
				Try
					template.ReadXml(reader)
				Catch ex As XmlException
					Exit Sub
				Finally
					' Closing in Finally releases the file even on the early Exit Sub from the
					' catch block.
					reader.Close()
				End Try
				With fattura.FatturaElettronicaHeader
					With .DatiTrasmissione
						.IdTrasmittente.IdPaese = template.FatturaElettronicaHeader.DatiTrasmissione.IdTrasmittente.IdPaese
						.ProgressivoInvio = template.FatturaElettronicaHeader.DatiTrasmissione.ProgressivoInvio
					End With
					With .CedentePrestatore
						With .DatiAnagrafici
							' The seller's VAT country is forced to "IT" instead of being copied
							' from the template.
							.IdFiscaleIVA.IdPaese = "IT"
							.AlboProfessionale = template.FatturaElettronicaHeader.CedentePrestatore.DatiAnagrafici.AlboProfessionale
							.ProvinciaAlbo = template.FatturaElettronicaHeader.CedentePrestatore.DatiAnagrafici.ProvinciaAlbo
							.NumeroIscrizioneAlbo = template.FatturaElettronicaHeader.CedentePrestatore.DatiAnagrafici.NumeroIscrizioneAlbo
							.DataIscrizioneAlbo = template.FatturaElettronicaHeader.CedentePrestatore.DatiAnagrafici.DataIscrizioneAlbo
							.RegimeFiscale = template.FatturaElettronicaHeader.CedentePrestatore.DatiAnagrafici.RegimeFiscale
						End With
						With .Sede
							.Nazione = template.FatturaElettronicaHeader.CedentePrestatore.Sede.Nazione
							.NumeroCivico = template.FatturaElettronicaHeader.CedentePrestatore.Sede.NumeroCivico
						End With
						With .StabileOrganizzazione
							.Indirizzo = template.FatturaElettronicaHeader.CedentePrestatore.StabileOrganizzazione.Indirizzo
							.NumeroCivico = template.FatturaElettronicaHeader.CedentePrestatore.StabileOrganizzazione.NumeroCivico
							.CAP = template.FatturaElettronicaHeader.CedentePrestatore.StabileOrganizzazione.CAP
							.Comune = template.FatturaElettronicaHeader.CedentePrestatore.StabileOrganizzazione.Comune
							.Provincia = template.FatturaElettronicaHeader.CedentePrestatore.StabileOrganizzazione.Provincia
							.Nazione = template.FatturaElettronicaHeader.CedentePrestatore.StabileOrganizzazione.Nazione
						End With
						With .IscrizioneREA
							.Ufficio = template.FatturaElettronicaHeader.CedentePrestatore.IscrizioneREA.Ufficio
							.CapitaleSociale = template.FatturaElettronicaHeader.CedentePrestatore.IscrizioneREA.CapitaleSociale
							.SocioUnico = template.FatturaElettronicaHeader.CedentePrestatore.IscrizioneREA.SocioUnico
							.StatoLiquidazione = template.FatturaElettronicaHeader.CedentePrestatore.IscrizioneREA.StatoLiquidazione
						End With
					End With
					With .Rappresentante.DatiAnagrafici
						With .IdFiscaleIVA
							.IdPaese = template.FatturaElettronicaHeader.Rappresentante.DatiAnagrafici.IdFiscaleIVA.IdPaese
							.IdCodice = template.FatturaElettronicaHeader.Rappresentante.DatiAnagrafici.IdFiscaleIVA.IdCodice
						End With
						.CodiceFiscale = template.FatturaElettronicaHeader.Rappresentante.DatiAnagrafici.CodiceFiscale
						With .Anagrafica
							.Denominazione = template.FatturaElettronicaHeader.Rappresentante.DatiAnagrafici.Anagrafica.Denominazione
							.Nome = template.FatturaElettronicaHeader.Rappresentante.DatiAnagrafici.Anagrafica.Nome
							.Cognome = template.FatturaElettronicaHeader.Rappresentante.DatiAnagrafici.Anagrafica.Cognome
							.Titolo = template.FatturaElettronicaHeader.Rappresentante.DatiAnagrafici.Anagrafica.Titolo
							.CodEORI = template.FatturaElettronicaHeader.Rappresentante.DatiAnagrafici.Anagrafica.CodEORI
						End With
					End With
					With .TerzoIntermediarioOSoggettoEmittente.DatiAnagrafici
						With .IdFiscaleIVA
							.IdPaese = template.FatturaElettronicaHeader.TerzoIntermediarioOSoggettoEmittente.DatiAnagrafici.IdFiscaleIVA.IdPaese
							.IdCodice = template.FatturaElettronicaHeader.TerzoIntermediarioOSoggettoEmittente.DatiAnagrafici.IdFiscaleIVA.IdCodice
						End With
						.CodiceFiscale = template.FatturaElettronicaHeader.TerzoIntermediarioOSoggettoEmittente.DatiAnagrafici.CodiceFiscale
						With .Anagrafica
							.Denominazione = template.FatturaElettronicaHeader.TerzoIntermediarioOSoggettoEmittente.DatiAnagrafici.Anagrafica.Denominazione
							.Nome = template.FatturaElettronicaHeader.TerzoIntermediarioOSoggettoEmittente.DatiAnagrafici.Anagrafica.Nome
							.Cognome = template.FatturaElettronicaHeader.TerzoIntermediarioOSoggettoEmittente.DatiAnagrafici.Anagrafica.Cognome
							.Titolo = template.FatturaElettronicaHeader.TerzoIntermediarioOSoggettoEmittente.DatiAnagrafici.Anagrafica.Titolo
							.CodEORI = template.FatturaElettronicaHeader.TerzoIntermediarioOSoggettoEmittente.DatiAnagrafici.Anagrafica.CodEORI
						End With
					End With
					' SoggettoEmittente is assigned as a whole value, while the nested groups
					' above are copied field by field.
					.SoggettoEmittente = template.FatturaElettronicaHeader.SoggettoEmittente
				End With
			End If
		End Sub

		''' <summary>
		''' Only docs(0) is inspected, so the whole batch is treated as sales or purchases according
		''' to the first row. An empty array throws IndexOutOfRangeException.
		''' </summary>
		Private Shared Sub BuildHeader(ByRef fattura As Global.FatturaElettronica.Ordinaria.FatturaOrdinaria, ByRef docs As companyDataSet.DocumentiRow())
			If docs(0).Classe = Enums.Documenti.Classe.Vendite Then
				BuildHeaderFatturaVendita(fattura, docs)
			Else
				BuildHeaderFatturaAcquisto(fattura, docs)
			End If
		End Sub

		''' <summary>
		''' For purchases, the supplier linked to the first document becomes CedentePrestatore and
		''' the company from preferences becomes CessionarioCommittente.
		''' </summary>
		Private Shared Sub BuildHeaderFatturaAcquisto(ByRef fattura As Global.FatturaElettronica.Ordinaria.FatturaOrdinaria, ByRef docs As companyDataSet.DocumentiRow())
			Dim doc As companyDataSet.DocumentiRow = docs(0)
			Dim fornitoreDataRow As DataRow = doc.AnagraficheRowByFK_Anagrafiche_Documenti
			With fattura.FatturaElettronicaHeader
				' --------- DATI TRASMISSIONE ----------

				With .DatiTrasmissione
					' SdiCode valorizzato da Agenzia dell'Entrate (card). Codice destinatario formato da 6 o 7 numeri.
					.CodiceDestinatario = CleanString(GenericTools.Preferenze().Item("CodiceDestinatario").ToString.ToUpper)
					' principale per recapito della fattura in alternativa al codice destinatario nel caso di privati o aziende senza sdi
					.PECDestinatario = CleanString(GenericTools.Preferenze().Item("Pec").ToString.ToLower)
					' A six-character code selects FPA12; any other length, including empty,
					' selects FPR12. For example, "ABC123" gives FPA12 and "1234567" gives FPR12.
					If .CodiceDestinatario.Length = 6 Then
						' ONLY PA
						.FormatoTrasmissione = "FPA12"
					Else
						' ONLY PRIVATI EU
						.FormatoTrasmissione = "FPR12"
					End If
					' A value already present, for example one copied from a template, is kept.
					' Only a null or empty value falls back to "0".
					If String.IsNullOrEmpty(.ProgressivoInvio) Then
						.ProgressivoInvio = "0"
					End If
					' iva
					With .IdTrasmittente
						.IdPaese = "IT"
						.IdCodice = CleanString(GenericTools.Preferenze().Item("CodiceFiscale").ToString.ToUpper)
					End With
					' ContattiTrasmittente: Telefono e Email
					With .ContattiTrasmittente
						' telefono sede
						.Telefono = CleanString(GenericTools.Preferenze().Item("SedeLegaleTelefono1").ToString)
						' Email
						.Email = CleanString(GenericTools.Preferenze().Item("Email").ToString)
					End With
				End With

				' -------- CEDENTE PRESTATORE (chi vende) ----------
				With .CedentePrestatore
					With .DatiAnagrafici
						.CodiceFiscale = CleanString(fornitoreDataRow.Item("CodiceFiscale").ToString.ToUpper)
						' iva
						With .IdFiscaleIVA
							.IdPaese = "IT"
							.IdCodice = CleanString(fornitoreDataRow.Item("PartitaIVA").ToString)
						End With
						SetAnagrafica(fornitoreDataRow, .Anagrafica)
					End With
					' ------ SEDE -----------
					With .Sede
						' Indirizzo formato da max 60 caratteri senza eventuale indirizzo di numero civico.
						.Indirizzo = CleanString(fornitoreDataRow.Item("Indirizzo").ToString)
						' The CAP is cut to its first five characters, so the cleaned value must
						' have at least five or Substring throws.
						If Not String.IsNullOrEmpty(fornitoreDataRow.Item("CAP").ToString) Then .CAP = CleanString(fornitoreDataRow.Item("CAP").ToString).Substring(0, 5)
						' nome della località associata al CAP, formato da max 60 caratteri.
						.Comune = CleanString(fornitoreDataRow.Item("Località").ToString)
						' Same rule for the province: at least two characters after cleaning,
						' uppercased after cutting.
						If Not String.IsNullOrEmpty(fornitoreDataRow.Item("Provincia").ToString) Then .Provincia = CleanString(fornitoreDataRow.Item("Provincia").ToString).Substring(0, 2).ToUpper
						' The nation comes from the parent row of the FK_Nazioni_Anagrafiche
						' relation. With no parent row, Nazione stays as it was.
						Dim drNazione As DataRow = fornitoreDataRow.GetParentRow("FK_Nazioni_Anagrafiche")
						If drNazione IsNot Nothing Then .Nazione = CleanString(drNazione.Item("Nome").ToString)
					End With

					' Contatti: Telefono Fax e Email
					With .Contatti
						.Telefono = CleanString(fornitoreDataRow.Item("Telefono1").ToString)
						.Fax = CleanString(fornitoreDataRow.Item("Fax").ToString)
						.Email = CleanString(fornitoreDataRow.Item("Email").ToString)
					End With

					' RiferimentoAmministrazione is copied only when the document's column is not
					' null.
					If Not doc.IsRiferimentoAmministrazioneNull Then
						.RiferimentoAmministrazione = CleanString(doc.RiferimentoAmministrazione)
					End If
				End With

				'---------- CESSIONARIO COMMITTENTE (chi acquista) ------
				With .CessionarioCommittente
					With .DatiAnagrafici
						.CodiceFiscale = CleanString(GenericTools.Preferenze().Item("CodiceFiscale").ToString.ToUpper)
						'codice IVA
						.IdFiscaleIVA.IdPaese = "IT"
						' Replace drops every occurrence of "IT", not just a leading prefix. For
						' example, "IT01234567890" becomes "01234567890".
						.IdFiscaleIVA.IdCodice = CleanString(GenericTools.Preferenze().Item("PartitaIVA").ToString).Replace("IT", "")
						' The preferences row is passed where a registry row is expected, so it
						' must also carry RagioneSociale1 and IsPersonaGiuridica.
						SetAnagrafica(GenericTools.Preferenze(), .Anagrafica)
					End With
					' ------ SEDE -----------
					With .Sede
						.Indirizzo = CleanString(GenericTools.Preferenze().Item("SedeLegaleIndirizzo").ToString)
						' Unlike the supplier side, the company CAP and province are passed
						' through EnsureLength with the matching Anagrafiche column instead of a
						' fixed Substring.
						If Not String.IsNullOrEmpty(GenericTools.Preferenze().Item("SedeLegaleCAP").ToString) Then .CAP = EnsureLength(CleanString(GenericTools.Preferenze().Item("SedeLegaleCAP").ToString).ToUpper, GenericTools.DataProvider.CompanyDataSet.Anagrafiche.CAPColumn)
						.Comune = CleanString(GenericTools.Preferenze().Item("SedeLegaleLocalità").ToString)
						If Not String.IsNullOrEmpty(GenericTools.Preferenze().Item("SedeLegaleProvincia").ToString) Then .Provincia = EnsureLength(CleanString(GenericTools.Preferenze().Item("SedeLegaleProvincia").ToString).ToUpper, GenericTools.DataProvider.CompanyDataSet.Anagrafiche.ProvinciaColumn)
						.Nazione = "IT"
					End With
				End With

			End With
		End Sub

		''' <summary>
		''' For sales, the company from preferences is CedentePrestatore and the customer row linked
		''' to the first document is CessionarioCommittente.
		''' </summary>
		Private Shared Sub BuildHeaderFatturaVendita(ByRef fattura As Global.FatturaElettronica.Ordinaria.FatturaOrdinaria, ByRef docs As companyDataSet.DocumentiRow())
			Dim doc As companyDataSet.DocumentiRow = docs(0)
			Dim customerDataRow As DataRow = doc.AnagraficheRowByFK_Anagrafiche_Documenti
			With fattura.FatturaElettronicaHeader
				' --------- DATI TRASMISSIONE ----------

				With .DatiTrasmissione
					' The recipient code comes from the customer's IndicePA, so its length decides
					' FPA12 or FPR12 below.
					.CodiceDestinatario = CleanString(customerDataRow.Item("IndicePA").ToString.ToUpper)
					.PECDestinatario = CleanString(customerDataRow.Item("Pec").ToString.ToLower)
					If .CodiceDestinatario.Length = 6 Then
						' ONLY PA
						.FormatoTrasmissione = "FPA12"
					Else
						' ONLY PRIVATI EU
						.FormatoTrasmissione = "FPR12"
					End If
					If String.IsNullOrEmpty(.ProgressivoInvio) Then
						.ProgressivoInvio = "0"
					End If
					' iva
					With .IdTrasmittente
						.IdPaese = "IT"
						.IdCodice = CleanString(GenericTools.Preferenze().Item("CodiceFiscale").ToString.ToUpper)
					End With
					' ContattiTrasmittente: Telefono e Email
					With .ContattiTrasmittente
						' telefono sede
						.Telefono = CleanString(GenericTools.Preferenze().Item("SedeLegaleTelefono1").ToString)
						' Email
						.Email = CleanString(GenericTools.Preferenze().Item("Email").ToString)
					End With
				End With

				' -------- CEDENTE PRESTATORE (chi vende) ----------
				With .CedentePrestatore
					With .DatiAnagrafici
						.CodiceFiscale = CleanString(GenericTools.Preferenze().Item("CodiceFiscale").ToString.ToUpper)
						' iva
						With .IdFiscaleIVA
							.IdPaese = "IT"
							.IdCodice = CleanString(GenericTools.Preferenze().Item("PartitaIVA").ToString)
						End With
						SetAnagrafica(GenericTools.Preferenze(), .Anagrafica)
					End With
					' ------ SEDE -----------
					With .Sede
						.Indirizzo = CleanString(GenericTools.Preferenze().Item("SedeLegaleIndirizzo").ToString)
						' The CAP is cut to five characters here too; a cleaned value shorter than
						' that makes Substring throw.
						If Not String.IsNullOrEmpty(GenericTools.Preferenze().Item("SedeLegaleCap").ToString) Then .CAP = CleanString(GenericTools.Preferenze().Item("SedeLegaleCap").ToString).Substring(0, 5)
						' nome della località associata al CAP, formato da max 60 caratteri.
						.Comune = CleanString(GenericTools.Preferenze().Item("SedeLegaleLocalità").ToString)
						If Not String.IsNullOrEmpty(GenericTools.Preferenze().Item("SedeLegaleProvincia").ToString) Then .Provincia = CleanString(GenericTools.Preferenze().Item("SedeLegaleProvincia").ToString).Substring(0, 2).ToUpper
						.Nazione = "IT"
					End With
					' iscrizione REA
					.IscrizioneREA.NumeroREA = CleanString(GenericTools.Preferenze().Item("REA").ToString)
					' Contatti: Telefono Fax e Email
					With .Contatti
						.Telefono = CleanString(GenericTools.Preferenze().Item("SedeLegaleTelefono1").ToString)
						' fax sede
						.Fax = CleanString(GenericTools.Preferenze().Item("SedeLegaleFax").ToString)
						' - Email sede
						.Email = CleanString(GenericTools.Preferenze().Item("Email").ToString)
					End With

					' Same null guard as on the purchase side: the reference is taken from the
					' document only when present.
					If Not doc.IsRiferimentoAmministrazioneNull Then
						.RiferimentoAmministrazione = CleanString(doc.RiferimentoAmministrazione)
					End If
				End With

				'---------- CESSIONARIO COMMITTENTE (chi acquista) ------
				With .CessionarioCommittente
					With .DatiAnagrafici
						.CodiceFiscale = CleanString(customerDataRow.Item("CodiceFiscale").ToString.ToUpper)
						With .IdFiscaleIVA
							' The customer's VAT number is stored first, and its country prefix is
							' worked out from it. An empty number leaves IdPaese unset.
							.IdCodice = CleanString(customerDataRow.Item("PartitaIVA").ToString)
							If Not String.IsNullOrEmpty(.IdCodice) Then
								' The cast requires the linked row to be a typed AnagraficheRow.
								Dim customerRow As companyDataSet.AnagraficheRow = CType(customerDataRow, companyDataSet.AnagraficheRow)
								' A nation name is used as the country code only when it has
								' exactly two characters; otherwise "IT" is assumed.
								If Not customerRow.IsIdNazioneNull AndAlso Not customerRow.NazioniRow.IsNomeNull AndAlso customerRow.NazioniRow.Nome.Length = 2 Then
									.IdPaese = CleanString(customerRow.NazioniRow.Nome.ToUpper)
								Else
									.IdPaese = "IT"
								End If
								' The first occurrence of the country code is removed wherever it
								' appears. With "DE123456789" and nation "DE", IdPaese is "DE" and
								' IdCodice becomes "123456789". With "01234567890" and "IT",
								' nothing matches and the code is unchanged.
								Dim start As Integer = .IdCodice.IndexOf(.IdPaese)
								If start > -1 Then .IdCodice = .IdCodice.Remove(start, .IdPaese.Length)
							End If
						End With
						SetAnagrafica(customerDataRow, .Anagrafica)
					End With
					' ------ SEDE -----------
					With .Sede
						.Indirizzo = CleanString(customerDataRow.Item("Indirizzo").ToString)
						If Not String.IsNullOrEmpty(customerDataRow.Item("CAP").ToString) Then .CAP = EnsureLength(CleanString(customerDataRow.Item("CAP").ToString).ToUpper, GenericTools.DataProvider.CompanyDataSet.Anagrafiche.CAPColumn)
						.Comune = CleanString(customerDataRow.Item("Località").ToString)
						If Not String.IsNullOrEmpty(customerDataRow.Item("Provincia").ToString) Then .Provincia = EnsureLength(CleanString(customerDataRow.Item("Provincia").ToString).ToUpper, GenericTools.DataProvider.CompanyDataSet.Anagrafiche.ProvinciaColumn)
						' The customer's Sede nation is set to "IT" whatever the customer's nation
						' row says.
						.Nazione = "IT"
					End With
				End With

			End With
		End Sub

		''' <summary>
		''' Fills either Denominazione or Nome/Cognome from RagioneSociale1. CBool requires
		''' IsPersonaGiuridica to hold a convertible value.
		''' </summary>
		Private Shared Sub SetAnagrafica(ByRef source As DataRow, ByRef dest As Global.FatturaElettronica.Common.Anagrafica)
			Dim name As String = CleanString(source.Item("RagioneSociale1").ToString)
			If CBool(source.Item("IsPersonaGiuridica")) Then
				dest.Denominazione = name
			Else
				' A person's name is split at the first space: "A B C" gives Nome "A" and Cognome
				' "B C". A name with no space goes entirely into Nome and leaves Cognome
				' untouched.
				Dim index As Integer = name.IndexOf(" "c)
				If index <> -1 Then
					dest.Nome = name.Substring(0, index)
					dest.Cognome = name.Substring(index + 1)
				Else
					dest.Nome = name
				End If
			End If
		End Sub

		''' <summary>
		''' Shows the invoice in a modal form and returns True only when the dialog ends with OK.
		''' The form is disposed in Finally even if ShowDialog throws.
		''' </summary>
		Private Shared Function EditHeader(ByRef fattura As Global.FatturaElettronica.Ordinaria.FatturaOrdinaria) As Boolean
			Dim form As New Global.FatturaElettronica.Forms.FatturaElettronicaForm() With {
					.FatturaElettronica = fattura}
			Try
				Return (form.ShowDialog() = DialogResult.OK)
			Finally
				form.Dispose()
			End Try
		End Function

		''' <summary>
		''' Adds one body per document, in array order, so body i corresponds to docs(i).
		''' </summary>
		Private Shared Sub BuildBody(ByRef fattura As Global.FatturaElettronica.Ordinaria.FatturaOrdinaria, stampaId As Integer, docs As companyDataSet.DocumentiRow())
			For i As Integer = 0 To docs.Length - 1
				fattura.FatturaElettronicaBody.Add(BuildBodyItem(docs(i), stampaId))
			Next

		End Sub

		''' <summary>
		''' The sections are filled in a fixed order on a new body: general data, goods and
		''' services, payment, then attachments. stampaId is passed only to the attachment step.
		''' </summary>
		Private Shared Function BuildBodyItem(doc As companyDataSet.DocumentiRow, stampaId As Integer) As Global.FatturaElettronica.Ordinaria.FatturaElettronicaBody.FatturaElettronicaBody
			Dim bodyItem As New Global.FatturaElettronica.Ordinaria.FatturaElettronicaBody.FatturaElettronicaBody()
			BuildBodyDatiGenerali(bodyItem, doc)
			BuildBodyDatiBeniServizi(bodyItem, doc)
			BuildBodyDatiPagamento(bodyItem, doc)
			BuildBodyAllegati(bodyItem, stampaId, doc)
			Return bodyItem
		End Function

		Private Shared Sub BuildBodyDatiGenerali(ByRef bodyItem As Global.FatturaElettronica.Ordinaria.FatturaElettronicaBody.FatturaElettronicaBody, doc As companyDataSet.DocumentiRow)
			BuildBodyDatiGeneraliDocumento(bodyItem, doc)
			BuildBodyDatiOrdineAcquisto(bodyItem, doc)
		End Sub

		''' <summary>
		''' Each helper call receives the whole body item, not just DatiGeneraliDocumento, so they
		''' can fill any part of DatiGenerali.
		''' </summary>
		Private Shared Sub BuildBodyDatiGeneraliDocumento(ByRef bodyItem As Global.FatturaElettronica.Ordinaria.FatturaElettronicaBody.FatturaElettronicaBody, doc As companyDataSet.DocumentiRow)
			With bodyItem.DatiGenerali.DatiGeneraliDocumento
				BuildBodyTipoDocumento(bodyItem, doc)
				' The currency is fixed to "EUR" for every document.
				.Divisa = "EUR"
				.Data = doc.Data
				.Numero = CleanString(doc.Numero)

				BuildBodyDatiRitenuta(bodyItem, doc)


				BuildDatiBollo(bodyItem, doc)

				BuildBodyDatiCassaPrevidenziale(bodyItem, doc)


				BuildBodyScontoMaggiorazione(bodyItem, doc)
				' --------------------
				.ImportoTotaleDocumento = New Nullable(Of Decimal)(doc.TotaleFattura)
				.Arrotondamento = New Nullable(Of Decimal)(doc.Abbuono)
				' A causale is appended only when the document has a cause id and the linked cause
				' has a name. Add appends, so running this twice on the same body would store it
				' twice.
				If Not doc.IsIdCausaleDocumentoNull AndAlso Not doc.CausaliDocumentiRow.IsNomeNull Then
					.Causale.Add(CleanString(doc.CausaliDocumentiRow.Nome))
				End If

			End With

		End Sub


	End Class
End Namespace
