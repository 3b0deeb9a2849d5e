' Reads, imports, displays and exports electronic invoices in XML form against the company
' dataset's Documenti rows. On import, the user picks files that are parsed, validated and passed
' to an ImportaFattura overload chosen by transmission format, and each outcome is logged as a
' node in a Report tree shown at the end. On export, the selected documents are validated as a
' group, assembled into a FatturaOrdinaria by BuildHeader, BuildBody and MergeTemplate, given the
' next send progressive, and written to the template file, the company folder and optionally the
' desktop. Upload reuses Esporta without the desktop copy, and helpers compute totals, save
' attachments, look up documents and turn SDI status codes into labels.
Imports Lanterex.Data
Imports Lanterex.Enums
Imports Lanterex.Licensing

Imports BrameVan.AbiControl.ABI

Imports System.IO
Imports System.Text

Imports Janus.Windows.GridEX

Imports FatturaElettronica.WebService.Core
Imports FatturaElettronica.Extensions

Imports FE = FatturaElettronica
Imports FEDefaults = FatturaElettronica.Defaults
Imports FEWSC = FatturaElettronica.WebService.Client

Imports Lanterex.Data.DataProvider.DataKeys
Imports Lanterex.Forms

Namespace Tools.FatturaElettronica
    Partial Public Class FatturaElettronica

#Region " Member Variables "
        ''' <summary>
        ''' Read once from application settings when the class is first used; a malformed setting
        ''' makes the Uri constructor throw during type initialization.
        ''' </summary>
        Private Shared sdiAddressBase As New Uri(My.Settings.SdiAddressBase)
#End Region

#Region "Importa (fatture elettroniche)"

        ''' <summary>
        ''' Imports every chosen file in turn and keeps going past rejected or unreadable ones.
        ''' Dataset expressions are switched off for the whole batch and restored afterwards, then
        ''' the report is shown modally.
        ''' </summary>
        Public Shared Sub Importa()

            ' Multiselect file
            Dim importFileDialog As New OpenFileDialog()
            With importFileDialog
                .Filter = "Fatture elettroniche (*.xml, *.p7m) | *.xml; *.p7m"
                ' Path.Combine with a single argument just returns the desktop folder path.
                .InitialDirectory = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
                .Title = "Selezionare i file da importare"
                .Multiselect = True
                ' Cancelling returns before the cursor changes and before expressions are
                ' disabled, so nothing has to be restored.
                If .ShowDialog() <> DialogResult.OK Then Return
            End With
            Cursor.Current = Cursors.WaitCursor

            ' Disabilita data-sets utilizzati in visualizzazione fino al termine dell'import
            Dim enableExpressions As DataTable = Nothing
            ' The returned table is the state that EnableDataSetExpressions needs later, so the
            ' two calls must be paired. Per-file work sits inside the Try below, so a failing file
            ' does not skip the restore.
            enableExpressions = GenericTools.DataProvider.DisableDataSetExpressions(GenericTools.DataProvider.CompanyDataSet, True)

            Dim reportForm As New Report() With {
                .TipoOperazione = Report.Operazione.Importazione
            }
            reportForm.report.Nodes.Add("Inizio importazione manuale")

            For Each file As String In importFileDialog.FileNames
                Dim documentName As String = Path.GetFileName(file)
                ' Each file gets its own node. Child nodes record each step, and the node text
                ' gets a suffix when the file is rejected or cannot be processed.
                Dim documentNode As TreeNode = reportForm.report.Nodes.Add(documentName)

                ' try reading
                Dim fattura As FE.FatturaBase
                Try
                    ' dati FatturaPA
                    Using fileStream As New FileStream(file, FileMode.Open, FileAccess.Read)
                        ' Using closes the file before validation, because the parsed object no
                        ' longer needs it. Any parse error falls through to the Catch below.
                        fattura = FE.FatturaBase.CreateInstanceFromXml(fileStream, False)
                    End Using
                    documentNode.Nodes.Add("lettura del file completata")

                    ' verifica se il file soddisfa i requisiti per essere considerato
                    If Not ValidateImporta(fattura, documentNode) Then
                        ' Continue For moves on to the next file, so one rejected file does not
                        ' stop the batch.
                        documentNode.Text += " (RESPINTO)"
                        documentNode.Nodes.Add("file non accettato per l'importazione")
                        ' prossimo file
                        Continue For
                    End If
                    documentNode.Nodes.Add("file accettato per importazione")

                    ' importa fattura elettronica (ritorna un'array di Fatture perchè se
                    ' l'utente sceglie di creare le note di notazione, il documento originale
                    ' viene modificato e generato un'altro documento di nota di credito.)
                    ImportaFattura(fattura, documentNode, documentName, "000000000")

                Catch exc As Exception
                    ' Any exception from reading, validating or importing ends here with the same
                    ' message. The node is expanded so the failure is visible in the report.
                    documentNode.Text += " (NON PROCESSABILE)"
                    documentNode.Nodes.Add("Impossibile leggere il file, sembra non essere conforme allo standard fattura elettronica.")
                    documentNode.Expand()
                End Try
            Next

            reportForm.report.Nodes.Add("Fine importazione manuale")

            ' riabilita dataset visualizzati
            GenericTools.DataProvider.EnableDataSetExpressions(GenericTools.DataProvider.CompanyDataSet, enableExpressions)

            ' cursor default
            Cursor.Current = Cursors.Default

            ' visualizza report
            reportForm.ShowDialog()

        End Sub

        ''' <summary>
        ''' Dispatches on transmission format: simplified invoices go to the FatturaSemplificata
        ''' overload, and everything else is cast to FatturaOrdinaria. An instance of neither type
        ''' would make CType throw InvalidCastException, which Importa's Catch reports. Both
        ''' overloads receive the current time from Now.
        ''' </summary>
        Private Shared Function ImportaFattura(fattura As FE.FatturaBase, node As TreeNode, fileName As String, identificativoSdi As String) As Companydataset.DocumentiRow()
            ' fattura semplificata
            If fattura.GetFormatoTrasmissione() = FEDefaults.FormatoTrasmissione.Semplificata Then
                Return ImportaFattura(CType(fattura, FE.Semplificata.FatturaSemplificata), node, fileName, identificativoSdi, Now)
            End If

            ' fattura ordinaria PA
            Return ImportaFattura(CType(fattura, FE.Ordinaria.FatturaOrdinaria), node, fileName, identificativoSdi, Now)
        End Function

        ''' <summary>
        ''' Writes each attachment into an "Allegati" subfolder of the supplier invoice path, naming
        ''' it after the source file plus a three-digit index. A failed write is recorded in
        ''' messages and does not stop the remaining attachments.
        ''' </summary>
        Private Shared Sub ImportaAllegati(allegati As List(Of FE.Common.Allegati), ByRef doc As Companydataset.DocumentiRow, ByRef messages As List(Of String), fileName As String)
            ' CreateDirectory on the next line does nothing if the folder already exists, so it is
            ' safe to call on every import.
            Dim cartellaAllegati As String = Path.Combine(PathFattureElettronicheFornitori(), "Allegati")
            ' crea cartella se non esistente
            Directory.CreateDirectory(cartellaAllegati)
            ' salva file su disco
            For i As Integer = 0 To allegati.Count - 1
                Dim allegato As FE.Common.Allegati = allegati(i)
                Dim invalids = Path.GetInvalidFileNameChars()

                ' evita di usare caratteri invalidi
                Dim allegatoFileName As String = New String(allegato.NomeAttachment.Where(Function(n) Not invalids.Contains(n)).ToArray())
                ' The sanitized attachment name is used only for its extension. When that name has
                ' none, FormatoAttachment supplies it: "pdf" and ".pdf" both become ".pdf" because
                ' of TrimStart followed by the added dot.
                Dim allegatoExtension As String = Path.GetExtension(allegatoFileName).ToUpper()
                If String.IsNullOrEmpty(allegatoExtension) AndAlso Not String.IsNullOrEmpty(allegato.FormatoAttachment) Then
                    allegatoExtension = String.Format(".{0}", allegato.FormatoAttachment.TrimStart("."c))
                End If
                ' Example: fileName "IT01234567890_ABC12.xml", i = 0 and extension ".PDF" give
                ' "IT01234567890_ABC12_ALLEGATO_#001.PDF". Because the index starts from 1,
                ' attachment names do not depend on what the sender called them.
                Dim allegatoName As String = String.Format("{0}_ALLEGATO_#{1}{2}", Path.GetFileNameWithoutExtension(fileName).ToUpper(), (i + 1).ToString().PadLeft(3, "0"c), allegatoExtension)
                Dim allegatoPath As String = Path.Combine(cartellaAllegati, String.Format("{0}", allegatoName))
                Try
                    ' WriteAllBytes replaces an existing file of the same name, so importing the
                    ' same source file again overwrites its attachments.
                    File.WriteAllBytes(allegatoPath, allegato.Attachment)
                    ' Only the first attachment becomes the document's Pdf path, whatever its
                    ' extension. This is set only when its write succeeded, since the assignment
                    ' follows the write inside the Try.
                    If i = 0 Then
                        doc.Pdf = allegatoPath
                    End If
                    messages.Add(String.Format("Allegato {0} salvato in {1}.", allegatoName, cartellaAllegati))
                Catch ex As Exception
                    messages.Add(String.Format("Non e' stato possibile salvare allegato {0} in {1}. {2}", allegatoName, cartellaAllegati, ex.Message))
                End Try
            Next
        End Sub

        ''' <summary>
        ''' Adds the four VAT brackets IVA1 to IVA4 onto whatever totals the row already holds; a
        ''' bracket with zero tax counts as exempt. Example: IVA1 100/22 and IVA2 50/0, with
        ''' everything else zero, give TotaleMerce 150, TotaleImposta 22, TotaleImponibile 100 and
        ''' TotaleEsente 50. If TotaleFattura was 0, it becomes 172.
        ''' </summary>
        Private Shared Sub CalcolaTotaliImponibile(ByRef doc As Companydataset.DocumentiRow)
            Dim imponibile As Decimal
            Dim imposta As Decimal
            For i As Integer = 1 To 4
                ' CDec throws on DBNull, so all eight bracket columns must hold values before this
                ' runs.
                imponibile = CDec(doc(String.Format("IVA{0}Imponibile", i.ToString())))
                imposta = CDec(doc(String.Format("IVA{0}Imposta", i.ToString())))
                doc.TotaleMerce += Convert.ToDouble(imponibile)
                doc.TotaleImposta += Convert.ToDouble(imposta)
                If imposta = 0 Then
                    doc.TotaleEsente += Convert.ToDouble(imponibile)
                Else
                    doc.TotaleImponibile += Convert.ToDouble(imponibile)
                End If
            Next
            ' The pension-fund amount is removed only from TotaleMerce. TotaleImponibile and
            ' TotaleEsente keep it.
            doc.TotaleMerce -= doc.CassaPrevidenzialeImporto
            doc.TotaleMerceScontata = doc.TotaleMerce
            ' The total is computed only while it is still zero, so a total already read from the
            ' invoice is kept.
            If doc.TotaleFattura = 0 Then
                doc.TotaleFattura = doc.TotaleImponibile + doc.TotaleEsente + doc.TotaleImposta
            End If
            doc.NettoAPagare = doc.TotaleFattura - doc.RitenutaAccontoImporto - doc.EnasarcoImporto - doc.Abbuono
        End Sub

#End Region

#Region "Mostra il file .xml di una fattura elettronica"

        ''' <summary>
        ''' Class 2 documents are looked up in the supplier folder and all others in the customer
        ''' folder. The file is always read as a FatturaOrdinaria and shown modally, with the SDI
        ''' identifier in the title when it is set. A missing file name only beeps.
        ''' </summary>
        Public Shared Sub ShowAsXml(doc As Companydataset.DocumentiRow, owner As IWin32Window)

            If String.IsNullOrEmpty(doc.XmlFileName) Then
                Beep() : Return
            End If

            Dim basePath As String
            If doc.Classe = 2 Then
                basePath = PathFattureElettronicheFornitori()
            Else
                basePath = PathFattureElettronicheClienti()
            End If

            ' file da leggere
            Dim fileName As String = Path.Combine(basePath, doc.XmlFileName)
            If Not File.Exists(fileName) Then
                MessageBox.Show(owner, String.Format("Impossibile trovare il file {0}.", fileName), "File non trovato", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            ' fattura da leggere
            Dim fattura As New FE.Ordinaria.FatturaOrdinaria()
            fattura.ReadXml(fileName)

            ' visualizza il contenuto del file
            Dim view As New XmlView() With {
                .FatturaElettronica = fattura,
                .Text = String.Format("N. {0} {1} (fattura elettronica)", doc.Intestazione, If(doc.IsIdentificativoSdiNull(), "", "SDI: " + doc.IdentificativoSdi.ToString()))
            }

            view.ShowDialog(owner)

        End Sub

#End Region

#Region "Esporta (fatture elettroniche)"

        ''' <summary>
        ''' Builds the invoice through Esporta without the desktop copy, then hands it and the
        ''' documents to the other Upload overload. Nothing is sent when Esporta returns Nothing,
        ''' which happens on failed validation, a refused header edit or a cancelled overwrite.
        ''' </summary>
        Public Shared Sub Upload(docs As Companydataset.DocumentiRow(), stampaId As Integer)

            ' crea la Fattura Elettronica
            Dim fatturas = Esporta(docs, stampaId, False)
            If fatturas IsNot Nothing Then
                Upload(fatturas, docs)
            End If

        End Sub

        ''' <summary>
        ''' A non-negative RiferimentoEmittente is treated as a document Id, and FindById returns
        ''' Nothing when no row has it. Otherwise the document is matched on date, number and a set
        ''' of document types: 2, 3, 5, 7, 8 and 6, plus every type returned by
        ''' GetFattureDifferiteClientiTipoDocumento.
        ''' </summary>
        Private Shared Function FindDocumentoByDatoFattura(datoFattura As DatiFattura) As Companydataset.DocumentiRow
            If (datoFattura.RiferimentoEmittente > -1) Then
                Return GenericTools.DataProvider.CompanyDataSet.Documenti.FindById(datoFattura.RiferimentoEmittente)
            Else
                Dim match As New StringBuilder()
                ' DataTable filter expressions take dates as #MM/dd/yyyy# literals. The literal
                ' carries only the day, so it matches rows whose Data is midnight of that day.
                match.Append(String.Format("Data = #{0:MM/dd/yyyy}# AND ", datoFattura.Data))
                ' A null Numero becomes an empty string, and single quotes are doubled so the
                ' value stays one string literal inside the filter.
                match.Append(String.Format("Numero = '{0}' AND ", If(datoFattura.Numero, String.Empty).Replace("'", "''")))

                Dim tipoDocMatch As StringBuilder = New StringBuilder()
                tipoDocMatch.Append(String.Format("(IdTipoDocumento = {0} OR ", 2))
                tipoDocMatch.Append(String.Format("IdTipoDocumento = {0} OR ", 3))
                tipoDocMatch.Append(String.Format("IdTipoDocumento = {0} OR ", 5))
                tipoDocMatch.Append(String.Format("IdTipoDocumento = {0} OR ", 7))
                tipoDocMatch.Append(String.Format("IdTipoDocumento = {0} OR ", 8))
                tipoDocMatch.Append(String.Format("IdTipoDocumento = {0} OR ", 6))
                Dim fattureDiff As DataView = Documenti.GetFattureDifferiteClientiTipoDocumento()
                For Each rowView As DataRowView In fattureDiff
                    tipoDocMatch.Append(String.Format("IdTipoDocumento = {0} OR ", rowView("Id")))
                Next
                Dim tipoDocMatchString As String = tipoDocMatch.ToString()
                ' Removes the trailing " OR " (four characters) and closes the parenthesis, giving
                ' "(IdTipoDocumento = 2 OR ... OR IdTipoDocumento = 6)". Six terms are always
                ' appended first, so Remove never runs past the start of the string.
                match.Append(tipoDocMatchString.Remove(tipoDocMatchString.Length - 4) + ")")

                Dim documentiTrovati As Companydataset.DocumentiRow() = CType(GenericTools.DataProvider.CompanyDataSet.Documenti.Select(match.ToString()), Companydataset.DocumentiRow())

                If documentiTrovati.Length = 0 Then
                    Return Nothing
                End If

                ' When several rows match, the first one returned by Select wins; the filter gives
                ' no sort order.
                Return documentiTrovati(0)
            End If
        End Function

        ''' <summary>
        ''' Turns an SDI result status into the label shown to the user. Any value not listed yields
        ''' "non determinato".
        ''' </summary>
        Private Shared Function StatoDocumento(stato As SdiResultStatus) As String
            Select Case stato
                Case SdiResultStatus.AttendeDecorrenzaTermini
                    Return "decorrenza termini"
                Case SdiResultStatus.Cconsegnato
                    Return "accettato dal destinatario"
                Case SdiResultStatus.Irrecapitabile
                    Return "impossibilita di recapito"
                Case SdiResultStatus.Consegnato
                    Return "consegnato"
                Case SdiResultStatus.Inviato
                    Return "inviato"
                Case SdiResultStatus.ImpossibilitàRecapito
                    Return "non consegnato"
                Case SdiResultStatus.PresoInCarico
                    Return "preso in carico"
                Case SdiResultStatus.RifiutatoDestinatario
                    Return "rifiutato dal destinatario"
                Case SdiResultStatus.Scartato
                    Return "scartato"
                Case SdiResultStatus.ServizioNonDisponibile
                    Return "servizio non disponibile"
                Case SdiResultStatus.UtenteNonAbilitato
                    Return "utente non abilitato"
                Case Else
                    Return "non determinato"
            End Select
        End Function

        ''' <summary>
        ''' Logs the attempted action with the HTTP status code; a 403 Forbidden also adds a hint
        ''' about the activation key and subscription. client.Response must be set before this is
        ''' called.
        ''' </summary>
        Private Shared Sub ProblemaComunicazione(client As FEWSC.Client, form As Report, action As String)
            form.report.Nodes.Add(String.Format("Problema durante il tentativo di {0}. Risposta ricevuta: {1}", action, client.Response.StatusCode))
            If client.Response.StatusCode = Net.HttpStatusCode.Forbidden Then
                form.report.Nodes.Add("Verificare che la Chiave di attivazione inserita in Preferenze sia corretto e che la sottoscrizione al servizio sia attiva.")
            End If
        End Sub

        ''' <summary>
        ''' Every document must share the reference Anagrafica and Stato and have a payment row. For
        ''' each one already exported, the user must confirm. The first failure shows a message and
        ''' returns False, and an empty array returns True.
        ''' </summary>
        Private Shared Function ValidateEsporta(ByRef docs As Companydataset.DocumentiRow()) As Boolean
            Dim idAnagrafica As Integer
            Dim stato As Enums.Documenti.Stato

            For i = 0 To docs.Length - 1
                Dim doc As Companydataset.DocumentiRow = docs(i)
                ' primo record, setto variabile di controllo
                If idAnagrafica = 0 Then
                    ' Reference values come from the document processed while idAnagrafica is
                    ' still zero, and every later document is compared against them.
                    idAnagrafica = doc.IdAnagrafica
                    stato = CType(doc.Stato, Enums.Documenti.Stato)
                End If

                If doc.IdAnagrafica <> idAnagrafica Then
                    MessageBox.Show("I documenti selezionati per la fatturazione elettronica devono essere tutti intestati alla stessa Anagrafica.", "Attenzione", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If

                If doc.Stato <> stato Then
                    MessageBox.Show("I documenti selezionati per la fatturazione elettronica devono essere tutti nello stesso Stato (Emesso, Bozza, ecc.)", "Attenzione", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If

                ' verifica pagamento
                If doc.PagamentiRow Is Nothing Then
                    MessageBox.Show(String.Format("Il documento num. {0} non ha pagamenti associati. Almeno un pagamento è necessario per esportare la fattura.", doc.Numero), "Attenzione", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If

                ' avviso in caso il documento sia già stato esportato
                Dim fatturas As Companydataset.FattureElettronicheRow() = CType(GenericTools.DataProvider.CompanyDataSet.FattureElettroniche.Select(String.Format("IdDocumento = {0}", doc.Id)), Companydataset.FattureElettronicheRow())
                Dim fattureString As New StringBuilder()
                For j = 0 To fatturas.Length - 1
                    fattureString.Append(String.Format("#{0}, ", fatturas(j).ProgressivoInvio.ToString()))
                Next
                ' Example: earlier progressives 5 and 7 build "#5, #7, ", which TrimEnd shortens
                ' to "#5, #7" for the question.
                If fattureString.ToString().Length > 0 Then
                    If MessageBox.Show(String.Format("Il documento {0} del {1} è già stato esportato nelle seguenti fatture elettroniche: {2}. Vuoi proseguire comunque?", doc.Numero, doc.Data.ToString("dd/MM/yyyy"), fattureString.ToString().TrimEnd(" "c, ","c)),
                                       "Attenzione", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                        Return False
                    End If
                End If
            Next

            Return True
        End Function

        ''' <summary>
        ''' The public entry point always writes the desktop copy and discards the returned invoice.
        ''' </summary>
        Public Shared Sub Esporta(docs As Companydataset.DocumentiRow(), stampaId As Integer)
            Esporta(docs, stampaId, True)
        End Sub

        ''' <summary>
        ''' The steps must run in this order: validate, build header and body, merge the template,
        ''' increment the progressive, edit the header, check for overwrite, then save. Returns
        ''' Nothing when validation fails, EditHeader refuses, or the user cancels the overwrite;
        ''' all three happen before any file is written.
        ''' </summary>
        Private Shared Function Esporta(docs As Companydataset.DocumentiRow(), stampaId As Integer, Optional salvaSuDesktop As Boolean = True) As FE.Ordinaria.FatturaOrdinaria
            ' validazione
            If Not ValidateEsporta(docs) Then
                Return Nothing
            End If

            ' fattura template
            Dim fattura = FE.Ordinaria.FatturaOrdinaria.CreateInstance(FEDefaults.Instance.PubblicaAmministrazione)

            ' costruisci la testadella fattura elettronica
            BuildHeader(fattura, docs)

            ' costruisci il corpo della fattura elettronica
            BuildBody(fattura, stampaId, docs)

            ' unisci template
            Dim templatePath = PathFattureElettronicheClienti()
            ' template.xml in the customer folder is merged into the new invoice. It is later
            ' overwritten with the finished invoice, before the company copy is written.
            Dim templateFile As String = Path.Combine(templatePath, "template.xml")
            MergeTemplate(fattura, templateFile)

            ' aggiorna progressivo di invio
            Dim progressivoInvioFatture As Integer
            ' Whatever ProgressivoInvio the invoice holds after merging is incremented: "41"
            ' becomes "42". A non-numeric value is left unchanged.
            If Integer.TryParse(fattura.FatturaElettronicaHeader.DatiTrasmissione.ProgressivoInvio, progressivoInvioFatture) Then
                fattura.FatturaElettronicaHeader.DatiTrasmissione.ProgressivoInvio = (progressivoInvioFatture + 1).ToString()
            End If

            ' editazione header semplificata in base al formato
            If Not EditHeader(fattura) Then
                Return Nothing
            End If

            ' controlla se il file è già stato scritto in precedenza
            Dim xmlFileName As String = GetFileName(fattura)
            ' The desktop and company copies share the name from GetFileName. Only the company
            ' copy is checked for a previous export.
            Dim xmlDesktopPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), xmlFileName)
            Dim xmlCompanyPath As String = Path.Combine(templatePath, xmlFileName)

            ' Cancelling here exits before any save, so the template is not rewritten and the
            ' incremented progressive is not kept.
            If File.Exists(xmlCompanyPath) Then
                If MessageBox.Show(String.Format("Il file {0} è già stato creato In precedenza. Confermi di volerlo sovrascrivere?", xmlFileName), "ATTENZIONE", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning) = DialogResult.Cancel Then
                    MessageBox.Show(String.Format("Esportazione della fattura elettronica {0} annullata.", xmlFileName), "Salvataggio annullato", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return Nothing
                End If
            End If

            ' salva
            SaveFatturaElettronica(fattura, templateFile)

            ' esporta (salva file nella cartella della company)
            If docs(0).Stato = 3 Then
                ' Validation forced every document to share Stato, so checking docs(0) decides for
                ' all of them. Only state 3 stores the company copy, writes the log and saves
                ' XmlFileName on the Documenti table; other states produce only the template and
                ' an optional desktop copy.
                SaveFatturaElettronica(fattura, xmlCompanyPath)
                UpdateFatturaElettronicaLog(fattura, docs)

                For Each doc As Companydataset.DocumentiRow In docs
                    ' ShowAsXml combines this name with the customer folder to find the file
                    ' again.
                    doc.XmlFileName = xmlFileName
                Next
                GenericTools.DataProvider.UpdateCompany(Lanterex.Data.DataProvider.DataKeys.Documenti, False)
            End If

            ' salva sul desktop per l'invio
            If salvaSuDesktop Then
                ' Unlike the company copy, this path was not checked for an existing file.
                SaveFatturaElettronica(fattura, xmlDesktopPath)
                ' messaggio esportazione completata
                MessageBox.Show(String.Format("Fattura elettronica esportata sul Desktop con nome file {0}.", xmlFileName), "Fattura Elettronica", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            Return fattura
        End Function

        ''' <summary>
        ''' Adds one FattureElettroniche row per document for this progressive unless one already
        ''' exists, so re-exporting does not add duplicates, then saves the table. ValidateEsporta
        ''' later lists these rows as previous exports.
        ''' </summary>
        Private Shared Sub UpdateFatturaElettronicaLog(ByRef fattura As FE.Ordinaria.FatturaOrdinaria, ByRef docs As Companydataset.DocumentiRow())
            Dim fattureElettroniche = GenericTools.DataProvider.CompanyDataSet.FattureElettroniche
            Dim progressivoInvio = fattura.FatturaElettronicaHeader.DatiTrasmissione.ProgressivoInvio
            For Each doc As Companydataset.DocumentiRow In docs
                ' ProgressivoInvio is quoted in the filter because it is held as a string.
                If CType(fattureElettroniche.Select(String.Format("IdDocumento = {0} And ProgressivoInvio = '{1}'", doc.Id, progressivoInvio)), Companydataset.FattureElettronicheRow()).Length = 0 Then
                    Dim row As Companydataset.FattureElettronicheRow = CType(fattureElettroniche.NewRow(), Companydataset.FattureElettronicheRow)
                    row.IdDocumento = doc.Id
                    row.ProgressivoInvio = progressivoInvio
                    fattureElettroniche.Rows.Add(row)
                End If
            Next
            GenericTools.DataProvider.UpdateCompany(Lanterex.Data.DataProvider.DataKeys.FattureElettroniche, False)
        End Sub

#End Region

    End Class
End Namespace
