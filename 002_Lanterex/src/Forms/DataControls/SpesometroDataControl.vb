' Builds, shows, loads and saves an Italian VAT invoice communication as a Spesometro object
' graph, from issued or received invoices in the company dataset. Elabora runs ElaboraSpesometro,
' which filters documents by the chosen year, period and type, groups them into one subject per
' RagioneSociale with one invoice body and VAT summaries each, and then GridSetup binds the result
' to a three-level hierarchical grid. Carica reads an XML file into a new object and calls SyncUI,
' which infers type, year and period from the content. Salva writes the current object as indented
' XML and advances a persisted progressive counter. _comunicazione is the single shared model for
' all these paths, and _isDirty gates overwriting it through Conferma.
Imports Spesometro
Imports Lanterex.Tools.GenericTools
Imports Janus.Windows.EditControls
Imports Windows = Janus.Windows

Namespace Forms.DataControls
<DoNotObfuscate()> _
Partial Public Class SpesometroDataControl

#Region " Declarations "

    ''' <summary>
    ''' The model currently bound to the grid. ElaboraSpesometro and CaricaSpesometro replace it,
    ''' SalvaSpesometro serialises it, and grid edits change it in place because the grid is bound
    ''' straight to its lists.
    ''' </summary>
    Private _comunicazione As Spesometro.Spesometro
    ''' <summary>
    ''' Set by every grid add, update or delete, and cleared by GridSetup and by a successful save.
    ''' Conferma reads it to decide whether replacing _comunicazione needs the user's consent.
    ''' </summary>
    Private _isDirty As Boolean

#End Region ' Declarations

#Region " Enums "

    ''' <summary>
    ''' The explicit 0 and 1 are what the tipologiaComunicazione combo holds as SelectedValue.
    ''' GetDocumentsFilter parses them back from its string form.
    ''' </summary>
    Public Enum TipologiaComunicazioneEnum
        FattureEmesse = 0
        FattureRicevute = 1
    End Enum

    ''' <summary>
    ''' The values are implicit, 0 for PrimoSemestre through 6 for Anno, in the same order the items
    ''' are added to the periodo combo. SyncUI sets the combo with these raw numbers, so reordering
    ''' members would change which period it selects.
    ''' </summary>
    Public Enum PeriodoEnum
        PrimoSemestre
        SecondoSemestre
        PrimoTrimestre
        SecondoTrimestre
        TerzoTrimestre
        QuartoTrimestre
        Anno
    End Enum

#End Region ' Enums

#Region " Costructors "

    ''' <summary>
    ''' SetupControls must run after InitializeComponent because it configures the designer-created
    ''' controls and binds an empty model to the grid.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        SetupControls()
    End Sub

#End Region

#Region " Public Classes "

    ''' <summary>
    ''' Carries a caller-supplied job description in an Italian message that ends with a colon, and
    ''' keeps the original exception as InnerException.
    ''' </summary>
    Public Class SpesometroExportException
        Inherits ApplicationException

        Public Sub New(job As String, inner As Exception)
            MyBase.New(String.Format("Si è verificato un problema durante l'esportazione dello Spesometro. {0}:", job), inner)
        End Sub

    End Class

#End Region

#Region " Methods "

    ''' <summary>
    ''' Rebuilds _comunicazione from scratch for one communication type. If the user declines
    ''' Conferma nothing changes, and Elabora_Click detects that because the _comunicazione
    ''' reference stays the same. The document sort by RagioneSociale is what lets the Do…DTE/DTR
    ''' methods group consecutive documents under one subject.
    ''' </summary>
    Private Sub ElaboraSpesometro(ByVal tipologia As TipologiaComunicazioneEnum)

        'Se è stato generato un file spesometro allora avvisa l'utente
        'che sta per perderlo
        If Conferma() Then
            ' Set back to Default at the end of the If block, once all documents are processed.
            Cursor.Current = Cursors.WaitCursor

            'Crea il documento spesometro
            _comunicazione = New Spesometro.Spesometro

            'Recupera e ordina i documenti da processare ordinati per Ragione sociale, data e numero
            Dim docs As Lanterex.Data.companyDataSet.DocumentiRow() = DirectCast(
                Lanterex.Tools.GenericTools.DataProvider.CompanyDataSet.Documenti.Select(GetDocumentsFilter(), "RagioneSociale, Data, Numero"),
                Lanterex.Data.companyDataSet.DocumentiRow())

            'Carica le informazioni dell'azienda dalle preferenze
            If (tipologia = TipologiaComunicazioneEnum.FattureEmesse) Then
                ' For issued invoices the company itself is the CedentePrestatore and the
                ' counterparties are CessionarioCommittente. The received branch below reverses
                ' these roles.
                DoIdentificativiFiscaliDaPreferenze(_comunicazione.FattureEmesse.CedentePrestatore.IdentificativiFiscali)
                DoAltriDatiIdentificativiDaPreferenze(_comunicazione.FattureEmesse.CedentePrestatore.AltriDatiIdentificativi)

                'Processa la lista clienti e i relativi documenti
                DoCessionarioCommittenteDTE(_comunicazione.FattureEmesse.CessionarioCommittente, docs)
            Else
                ' For received invoices the company is the CessionarioCommittente, filled from the
                ' same preferences, and the suppliers become CedentePrestatore entries.
                DoIdentificativiFiscaliDaPreferenze(_comunicazione.FattureRicevute.CessionarioCommittente.IdentificativiFiscali)
                DoAltriDatiIdentificativiDaPreferenze(_comunicazione.FattureRicevute.CessionarioCommittente.AltriDatiIdentificativi)

                'Processa la lista clienti e i relativi documenti
                DoCedentePrestatoreDTR(_comunicazione.FattureRicevute.CedentePrestatore, docs)
            End If

            ' Abilita il pulsante Salva
            Me.salva.Enabled = True

            Cursor.Current = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Builds one CessionarioCommittente per run of documents with the same RagioneSociale and
    ''' attaches an invoice body to it for every document. Grouping depends on docs already being
    ''' sorted by RagioneSociale. The same name showing up again after a different one would start a
    ''' second subject. Documents whose TotaleFattura is zero are skipped and create no subject.
    ''' </summary>
    Private Sub DoCessionarioCommittenteDTE(coll As List(Of Spesometro.FattureEmesse.CessionarioCommittente),
        ByRef docs As Lanterex.Data.companyDataSet.DocumentiRow())

        ' Nothing until the first document, which forces the If below to create the first subject
        ' even if that document's RagioneSociale is empty.
        Dim cliente As Spesometro.FattureEmesse.CessionarioCommittente = Nothing
        Dim ragioneSociale = String.Empty

        For Each documento As Lanterex.Data.companyDataSet.DocumentiRow In docs.Where(Function(x) x.TotaleFattura <> 0)

            ' Carica le informazioni dall'anagrafica del cliente
            If cliente Is Nothing OrElse Not ragioneSociale = documento.RagioneSociale Then
                ragioneSociale = documento.RagioneSociale
                cliente = New Spesometro.FattureEmesse.CessionarioCommittente
                DoIdentificativiFiscali(documento, cliente.IdentificativiFiscali)
                DoAltriDatiIdentificativi(documento, cliente.AltriDatiIdentificativi)
                coll.Add(cliente)
            End If

            ' Each document becomes exactly one body: its header from DoDatiGenerali, plus one
            ' summary per filled VAT slot from DoDatiRiepilogo.
            Dim dati As New Spesometro.Common.DatiFatturaBody
            DoDatiGenerali(documento, dati.DatiGenerali)
            DoDatiRiepilogo(documento, dati.DatiRiepilogo)
            cliente.DatiFatturaBody.Add(dati)
        Next
    End Sub

    ''' <summary>
    ''' Same grouping as DoCessionarioCommittenteDTE, but each run becomes a supplier and the body
    ''' is the received-invoice variant, which also carries DataRegistrazione.
    ''' </summary>
    Private Sub DoCedentePrestatoreDTR(coll As List(Of Spesometro.FattureRicevute.CedentePrestatore),
                                       ByRef docs As Lanterex.Data.companyDataSet.DocumentiRow())
        Dim fornitore As Spesometro.FattureRicevute.CedentePrestatore = Nothing
        Dim ragioneSociale = String.Empty

        For Each documento As Lanterex.Data.companyDataSet.DocumentiRow In docs.Where(Function(x) x.TotaleFattura <> 0)

            If (fornitore Is Nothing OrElse Not ragioneSociale = documento.RagioneSociale) Then
                ragioneSociale = documento.RagioneSociale
                fornitore = New Spesometro.FattureRicevute.CedentePrestatore
                DoIdentificativiFiscali(documento, fornitore.IdentificativiFiscali)
                DoAltriDatiIdentificativi(documento, fornitore.AltriDatiIdentificativi)
                coll.Add(fornitore)
            End If

            Dim dati As New Spesometro.FattureRicevute.DatiFatturaBody
            ' Set before DoDatiGenerali. That method only writes Data, Numero and TipoDocumento,
            ' so the registration date taken from the accounting entry is kept.
            dati.DatiGenerali.DataRegistrazione = GetDataRegistrazioneContabile(documento)
            DoDatiGenerali(documento, dati.DatiGenerali)
            DoDatiRiepilogo(documento, dati.DatiRiepilogo)
            fornitore.DatiFatturaBody.Add(dati)
        Next
    End Sub

    ''' <summary>
    ''' Fills the company's own tax identifiers from Preferenze. Null fields become empty strings,
    ''' and the VAT country is fixed to "IT" whatever the preferences hold.
    ''' </summary>
    Private Sub DoIdentificativiFiscaliDaPreferenze(identificativiFiscali As Spesometro.Common.IdentificativiFiscali)
        With identificativiFiscali
            .CodiceFiscale = If(Preferenze.IsCodiceFiscaleNull,
           String.Empty,
           Preferenze.CodiceFiscale)
            .IdFiscaleIVA.IdCodice = If(Preferenze.IsPartitaIVANull,
           String.Empty,
           Preferenze.PartitaIVA)
            .IdFiscaleIVA.IdPaese = "IT"
        End With
    End Sub

    ''' <summary>
    ''' Company name and legal seat from Preferenze. A legal person gets Denominazione, while a
    ''' natural person's RagioneSociale1 is split on single spaces into Cognome (first word) and
    ''' Nome (the rest, rejoined with spaces).
    ''' </summary>
    Private Sub DoAltriDatiIdentificativiDaPreferenze(altriDati As Spesometro.Common.AltriDatiIdentificativi)
        With altriDati
            If (Preferenze.IsPersonaGiuridica) Then
                .Denominazione = Preferenze.RagioneSociale1
            Else
                ' Consecutive spaces produce empty words, so "A  B" gives Cognome "A" and Nome "
                ' B". A single-word name leaves Nome unset.
                Dim d = Preferenze.RagioneSociale1.Split(" ")
                .Cognome = d.First
                If d.Length > 1 Then
                    .Nome = String.Join(" ", d.Skip(1))
                End If
            End If

            ' Missing address parts become empty strings, and the seat country is always "IT" for
            ' the company.
            With .Sede
                .Indirizzo = If(Preferenze.IsSedeLegaleIndirizzoNull,
            String.Empty,
            Preferenze.SedeLegaleIndirizzo)
                .CAP = If(Preferenze.IsSedeLegaleCAPNull,
            String.Empty,
            Preferenze.SedeLegaleCAP)
                .Comune = If(Preferenze.IsSedeLegaleLocalitàNull,
            String.Empty,
            Preferenze.SedeLegaleLocalità)
                .Nazione = "IT"
            End With
        End With
    End Sub

    ''' <summary>
    ''' Counterparty tax identifiers taken from the anagrafica linked to the document through the
    ''' FK_Anagrafiche_Documenti relation. IdFiscaleIVA is filled only when the anagrafica has a
    ''' PartitaIVA, so subjects known only by CodiceFiscale leave it untouched.
    ''' </summary>
    Private Sub DoIdentificativiFiscali(doc As Lanterex.Data.companyDataSet.DocumentiRow,
                                        identificativiFiscali As Spesometro.Common.IdentificativiFiscali)
        Dim anagrafica = doc.AnagraficheRowByFK_Anagrafiche_Documenti
        Dim nazioneRow = anagrafica.NazioniRow
        With identificativiFiscali
            .CodiceFiscale = If(anagrafica.IsCodiceFiscaleNull,
                                String.Empty,
                                anagrafica.CodiceFiscale)
            If (Not anagrafica.IsPartitaIVANull) Then
                .IdFiscaleIVA.IdCodice = anagrafica.PartitaIVA

                .IdFiscaleIVA.IdPaese = If((anagrafica.IsPersonaGiuridica AndAlso
                                                 nazioneRow IsNot Nothing AndAlso
                                            Not nazioneRow.IsNomeNull) AndAlso
                                                                   nazioneRow.Nome = Me.nazione.SelectedValue,
                                                                   "IT",
                                           String.Empty)

                ' Final IdPaese: "IT" when there is no linked nation row or it has no name, or
                ' when its name equals the nation selected in the nazione combo (bound to
                ' Nazioni.Nome, default "ITALIA"). Any other nation gets an empty string.
                If nazioneRow Is Nothing OrElse nazioneRow.IsNomeNull Then
                    .IdFiscaleIVA.IdPaese = "IT"
                Else
                    .IdFiscaleIVA.IdPaese = If(nazioneRow.Nome = Me.nazione.SelectedValue, "IT", String.Empty)
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Counterparty name and seat. The name comes from the document's own RagioneSociale, while the
    ''' address, locality and nation come from the linked anagrafica.
    ''' </summary>
    Private Sub DoAltriDatiIdentificativi(doc As Lanterex.Data.companyDataSet.DocumentiRow,
                                          altriDati As Spesometro.Common.AltriDatiIdentificativi)
        Dim anagrafica = doc.AnagraficheRowByFK_Anagrafiche_Documenti
        With altriDati
            Dim names As String()
            If (anagrafica.IsPersonaGiuridica) Then
                ' For legal persons only Denominazione is set. Nome and Cognome stay as the new
                ' object left them.
                .Denominazione = doc.RagioneSociale
            Else
                ' For a natural person the first word becomes Cognome and all remaining words
                ' become Nome: "A B C" gives Cognome "A" and Nome "B C".
                names = doc.RagioneSociale.Split(" ")
                .Cognome = names(0)
                If names.Length > 1 Then
                    .Nome = String.Join(" ", names.Skip(1))
                End If
            End If

            With .Sede
                .Indirizzo = If(anagrafica.IsIndirizzoNull,
            String.Empty,
            anagrafica.Indirizzo)
                .Comune = If(anagrafica.IsLocalitàNull,
            String.Empty,
            anagrafica.Località)
                .Nazione = If(anagrafica.IsIdNazioneNull,
                              String.Empty,
                              If(anagrafica.NazioniRow.IsNomeNull,
                                 String.Empty,
                                 anagrafica.NazioniRow.Nome))

                ' Final Nazione: "IT" when the anagrafica has no nation or the nation has no name,
                ' "IT" also when the name equals the nazione combo's selection (so "ITALIA"
                ' becomes "IT" by default), and otherwise the nation's name as stored.
                If anagrafica.IsIdNazioneNull OrElse anagrafica.NazioniRow.IsNomeNull Then
                    .Nazione = "IT"
                Else
                    .Nazione = If(anagrafica.NazioniRow.Nome = Me.nazione.SelectedValue, "IT", anagrafica.NazioniRow.Nome)
                End If
            End With
        End With
    End Sub

    ''' <summary>
    ''' Copies date and number and maps the internal document type to a TipoDocumento code.
    ''' IdTipoDocumento is passed to Enum.Parse, which accepts the numeric text of a Tipo value, and
    ''' a value that matches no member would make Parse throw.
    ''' </summary>
    Private Sub DoDatiGenerali(doc As Lanterex.Data.companyDataSet.DocumentiRow,
                               datiGenerali As Spesometro.Common.DatiGenerali)
        With datiGenerali
            .Data = doc.Data
            .Numero = doc.Numero

            Dim tipo As Lanterex.Enums.Documenti.Tipo =
                [Enum].Parse(GetType(Lanterex.Enums.Documenti.Tipo),
                             doc.IdTipoDocumento)

            ' Credit notes of either direction map to "TD04" and debit notes to "TD05". Every
            ' other type the filter allows, including RicevutaFiscale and FatturaAcconto, falls to
            ' "TD01".
            Select Case tipo
                Case Lanterex.Enums.Documenti.Tipo.NotaCredito,
                    Lanterex.Enums.Documenti.Tipo.NotaCreditoFornitore

                    .TipoDocumento = "TD04"

                Case Lanterex.Enums.Documenti.Tipo.NotaDebito,
                    Lanterex.Enums.Documenti.Tipo.NotaDebitoFornitore

                    .TipoDocumento = "TD05"

                Case Else
                    .TipoDocumento = "TD01"
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Reads up to four VAT slots stored as columns IdIVA1…IdIVA4, IVAnImponibile and IVAnImposta.
    ''' It stops at the first slot whose Id is DBNull, so slots after an empty one are never read.
    ''' Example: IdIVA1 and IdIVA2 set and IdIVA3 null give two summaries.
    ''' </summary>
    Private Sub DoDatiRiepilogo(doc As Lanterex.Data.companyDataSet.DocumentiRow,
                                datiRiepilogo As List(Of Spesometro.Common.DatiRiepilogo))
        Dim iva As String

        For i As Integer = 1 To 4

            iva = String.Format("IVA{0}", i.ToString)
            If doc(String.Format("Id{0}", iva)) Is DBNull.Value Then Exit For

            Dim dato As New Spesometro.Common.DatiRiepilogo
            dato.ImponibileImporto = CType(doc(String.Format("{0}Imponibile", iva)), Decimal)
            dato.DatiIVA.Imposta = CType(doc(String.Format("{0}Imposta", iva)), Decimal)

            ' Each slot has its own parent relation to CausaliIVA, named
            ' FK_CausaliIVA_Documenti1…4, which supplies rate, split-payment flag and Natura for
            ' that slot.
            Dim txDoc = doc.GetParentRow(String.Format("FK_CausaliIVA_Documenti{0}", i.ToString))
            ' Aliquota is stored as a fraction and reported as a percentage, so 0.22 becomes 22.
            dato.DatiIVA.Aliquota = CType(txDoc("Aliquota") * 100, Decimal)
            ' Split-payment causals produce EsigibilitaIVA "S". All others produce "I".
            dato.EsigibilitaIVA = If(CType(txDoc("IsSplitPayment"), Boolean), "S", "I")

            ' Natura is copied only for zero-rate lines that have one, so taxed lines never carry
            ' a Natura.
            If dato.DatiIVA.Aliquota = 0 AndAlso txDoc("Natura") IsNot DBNull.Value Then dato.Natura = txDoc("Natura")

            datiRiepilogo.Add(dato)
        Next
    End Sub

    ''' <summary>
    ''' Uses the date of the first RegistrazioniContabili row whose IdDocumento matches the
    ''' document, or falls back to the document date when there is none. Only DoCedentePrestatoreDTR
    ''' calls it, for received invoices.
    ''' </summary>
    Private Function GetDataRegistrazioneContabile(doc As Lanterex.Data.companyDataSet.DocumentiRow) As Date
        Dim regcon As Lanterex.Data.companyDataSet.RegistrazioniContabiliRow =
            DirectCast(Lanterex.Tools.GenericTools.DataProvider.CompanyDataSet.RegistrazioniContabili.Select(String.Format("IdDocumento = {0}", doc.Id)).FirstOrDefault,
             Lanterex.Data.companyDataSet.RegistrazioniContabiliRow)

        If regcon IsNot Nothing Then
            Return regcon.Data
        Else
            Return doc.Data
        End If
    End Function

    ''' <summary>
    ''' Returns True for any non-zero total, negatives included. The two Do…DTE/DTR loops repeat the
    ''' same test inline.
    ''' </summary>
    Private Function Processare(ByRef doc As Lanterex.Data.companyDataSet.DocumentiRow) As Boolean

        'Esclude le fatture con importo zero
        Return doc.TotaleFattura <> 0

    End Function

    ''' <summary>
    ''' Shows the given message in an information box titled "Elaborazione Spesometro".
    ''' Elabora_Click and CaricaSpesometro use it for their completion notices.
    ''' </summary>
    Private Sub Report(baseMessage As String)

        ' Prepara il report delle elaborazioni andate a buon fine
        '
        Dim messaggio = New System.Text.StringBuilder()

        messaggio.AppendLine(baseMessage)

        MessageBox.Show(messaggio.ToString, "Elaborazione Spesometro", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Asks for a file name and writes _comunicazione as indented XML. The progressive number is
    ''' peeked first and saved only after a successful write, so cancelling the dialog or a failed
    ''' write does not consume a number.
    ''' </summary>
    Private Sub SalvaSpesometro()

        'cerca l'indice successivo dell'esportazione (progressivo)

        Dim saveFileDialog1 As New System.Windows.Forms.SaveFileDialog()
        ' The next number, one above the stored one. For example, stored 6 gives 7, which becomes
        ' "00007" in the file name.
        Dim progressivo As Integer = ProgressivoGet()
        ' The file name identifier prefers the company's CodiceFiscale, then its PartitaIVA, then
        ' a literal placeholder when both are null.
        Dim cfpi As String = If(
            Preferenze.IsCodiceFiscaleNull,
            If(
               Preferenze.IsPartitaIVANull,
               "<CODICE_FISCALE>",
               Preferenze.PartitaIVA),
            Preferenze.CodiceFiscale)

        saveFileDialog1.FileName = String.Format("IT{0}_DF_{1}",
                                                 cfpi,
                                                 progressivo.ToString.PadLeft(5, "0"))
        saveFileDialog1.Filter = GetDialogFilter()
        saveFileDialog1.FilterIndex = 1
        saveFileDialog1.RestoreDirectory = True

        If saveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            Try
                Cursor.Current = Cursors.WaitCursor

                'Save
                Dim f = saveFileDialog1.FileName
                Dim s = New System.Xml.XmlWriterSettings With {.Indent = True}
                Using w = System.Xml.XmlWriter.Create(f, s)
                    _comunicazione.WriteXml(w)

                End Using

                ' Persisted only here, after the writer has been disposed without an exception.
                ProgressivoSave(progressivo)
                ' The saved file now matches the model, so Conferma will not warn until the grid
                ' is edited again.
                _isDirty = False
                Cursor.Current = Cursors.Default

                MessageBox.Show(String.Format("Spesometro salvato in {0}", saveFileDialog1.FileName),
                                "Spesometro salvato",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Information)
            Catch ex As Exception

                Lanterex.Tools.GenericTools.ShowMessage(ex)
                Lanterex.Tools.GenericTools.ShowMessage()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Reads without incrementing the stored value. ProgressivoSave is what makes the new number
    ''' permanent.
    ''' </summary>
    Private Function ProgressivoGet() As Integer
        Return My.Settings.SpesometroProgressivo + 1
    End Function

    ''' <summary>
    ''' Writes the counter into user settings and saves them immediately, so it survives a crash
    ''' after export.
    ''' </summary>
    Private Sub ProgressivoSave(progressivo As Integer)
        My.Settings.SpesometroProgressivo = progressivo
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Returns True only when a file was chosen and read without error. Carica_Click relies on that
    ''' to call SyncUI. A cancelled dialog or a failed read returns False and leaves _comunicazione
    ''' as it was.
    ''' </summary>
    Private Function CaricaSpesometro() As Boolean
        Dim openFileDialog1 = New System.Windows.Forms.OpenFileDialog()

        openFileDialog1.Filter = GetDialogFilter()
        openFileDialog1.FilterIndex = 1
        openFileDialog1.RestoreDirectory = True

        If openFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
            Return False
        End If

        Try

            Cursor.Current = Cursors.WaitCursor

            ' Reads into a fresh object and assigns it only after ReadXml completes, so a
            ' malformed file cannot leave a half-filled model bound to the grid.
            Dim nuova = New Spesometro.Spesometro
            Dim f = openFileDialog1.FileName
            Dim s = New System.Xml.XmlReaderSettings With {.IgnoreWhitespace = True, .IgnoreComments = True}
            Using r = System.Xml.XmlReader.Create(f, s)
                nuova.ReadXml(r)
            End Using
            ' The grid is not rebound here. SyncUI, run by Carica_Click after this returns True,
            ' calls GridSetup and resets _isDirty.
            _comunicazione = nuova

            ValidateSpesometro()

            ' Abilita il pulsante Salva
            Me.salva.Enabled = True

            [Report]("Spesometro caricato.")
            Cursor.Current = Cursors.Default
            Return True

        Catch ex As Exception
            Lanterex.Tools.GenericTools.ShowMessage(ex)
            Lanterex.Tools.GenericTools.ShowMessage()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds a DataTable.Select expression for documents in the chosen year and period, in state
    ''' Emesso or Fatturato, of the document types belonging to the chosen communication type.
    ''' Example: SecondoTrimestre with anno N gives "Data &gt;= #4/1/N# AND Data &lt;= #6/30/N# AND
    ''' (Stato = … OR Stato = …) AND (IdTipoDocumento = … OR …)".
    ''' </summary>
    Private Function GetDocumentsFilter() As String

        Dim msd = String.Empty
        Dim med = String.Empty

        ' The period strings are month/day prefixes because DataTable expressions read #…# date
        ' literals in invariant month/day/year order. The year from the anno control is appended
        ' after them.
        Select Case [Enum].Parse(GetType(PeriodoEnum), CStr(Me.periodo.SelectedValue))
            Case PeriodoEnum.PrimoSemestre : msd = "1/1/" : med = "6/30/"
            Case PeriodoEnum.SecondoSemestre : msd = "7/1/" : med = "12/31/"
            Case PeriodoEnum.PrimoTrimestre : msd = "1/1/" : med = "3/31/"
            Case PeriodoEnum.SecondoTrimestre : msd = "4/1/" : med = "6/30/"
            Case PeriodoEnum.TerzoTrimestre : msd = "7/1/" : med = "9/30/"
            Case PeriodoEnum.QuartoTrimestre : msd = "10/1/" : med = "12/31/"
            Case PeriodoEnum.Anno : msd = "1/1/" : med = "12/31/"
            ' Every PeriodoEnum member has a case, so this is reached only if the combo holds a
            ' value outside the enum.
            Case Else : Throw New ApplicationException("Spesometro: periodo non supportato.")
        End Select

        Dim sb As New System.Text.StringBuilder
        sb.Append(String.Format("Data >= #{0}# AND Data <= #{1}#",
                                                   msd & Me.anno.Value.ToString,
                                                   med & Me.anno.Value.ToString))

        sb.Append(" AND ")
        sb.Append(String.Format("(Stato = {0} OR Stato = {1})",
                                CInt(Lanterex.Enums.Documenti.Stato.Emesso),
                                CInt(Lanterex.Enums.Documenti.Stato.Fatturato)))

        sb.Append(" AND ")

        ' Issued communications take seven customer-side types, including RicevutaFiscale and both
        ' note types. Received communications take the six supplier-side counterparts. These sets
        ' have to agree with the TD codes chosen in DoDatiGenerali.
        Select Case [Enum].Parse(GetType(TipologiaComunicazioneEnum), CStr(Me.tipologiaComunicazione.SelectedValue))

            Case TipologiaComunicazioneEnum.FattureEmesse
                sb.Append(
                    String.Format("(IdTipoDocumento = {0} OR IdTipoDocumento = {1} OR IdTipoDocumento = {2} OR IdTipoDocumento = {3} OR IdTipoDocumento = {4} OR IdTipoDocumento = {5} OR IdTipoDocumento = {6})",
                                 CInt(Lanterex.Enums.Documenti.Tipo.FatturaAcconto),
                                 CInt(Lanterex.Enums.Documenti.Tipo.FatturaAccompagnatoria),
                                 CInt(Lanterex.Enums.Documenti.Tipo.FatturaDifferita),
                                 CInt(Lanterex.Enums.Documenti.Tipo.FatturaProfessionista),
                                 CInt(Lanterex.Enums.Documenti.Tipo.RicevutaFiscale),
                                 CInt(Lanterex.Enums.Documenti.Tipo.NotaCredito),
                                 CInt(Lanterex.Enums.Documenti.Tipo.NotaDebito)))


            Case TipologiaComunicazioneEnum.FattureRicevute
                sb.Append(
                    String.Format("(IdTipoDocumento = {0} OR IdTipoDocumento = {1} OR IdTipoDocumento = {2} OR IdTipoDocumento = {3} OR IdTipoDocumento = {4} OR IdTipoDocumento = {5})",
                                 CInt(Lanterex.Enums.Documenti.Tipo.FatturaAccompagnatoriaFornitore),
                                 CInt(Lanterex.Enums.Documenti.Tipo.FatturaDifferitaFornitore),
                                 CInt(Lanterex.Enums.Documenti.Tipo.FatturaProfessionistaFornitore),
                                 CInt(Lanterex.Enums.Documenti.Tipo.FatturaAccontoFornitore),
                                 CInt(Lanterex.Enums.Documenti.Tipo.NotaCreditoFornitore),
                                 CInt(Lanterex.Enums.Documenti.Tipo.NotaDebitoFornitore)))
        End Select

        Return sb.ToString
    End Function

    ''' <summary>
    ''' Shared by the open and save dialogs. FilterIndex 1 selects the *.xml entry.
    ''' </summary>
    Private Function GetDialogFilter() As String
        Return "Spesometro (*.xml)|*.xml|Tutti i files (*.*)|*.*"
    End Function

    Private Function ValidateSpesometro() As Boolean

        Return True

    End Function

    ''' <summary>
    ''' Runs once from the constructor. It fills the period combo in PeriodoEnum order, defaults to
    ''' the current year, the first period and the first communication type, binds the nation list
    ''' used for the domestic checks, configures the grid for hierarchical editing, and binds an
    ''' empty model.
    ''' </summary>
    Private Sub SetupControls()
        '
        ' salva disabilitato finché lo spesometro non viene elaborato o caricato
        '
        Me.salva.Enabled = False
        ' Set here and again below after the period items exist.
        Me.tipologiaComunicazione.SelectedValue = 0
        Me.periodo.Items.Add(New UIComboBoxItem("Primo semestre", PeriodoEnum.PrimoSemestre))
        Me.periodo.Items.Add(New UIComboBoxItem("Secondo semestre", PeriodoEnum.SecondoSemestre))
        Me.periodo.Items.Add(New UIComboBoxItem("Primo trimestre", PeriodoEnum.PrimoTrimestre))
        Me.periodo.Items.Add(New UIComboBoxItem("Secondo trimestre", PeriodoEnum.SecondoTrimestre))
        Me.periodo.Items.Add(New UIComboBoxItem("Terzo trimestre", PeriodoEnum.TerzoTrimestre))
        Me.periodo.Items.Add(New UIComboBoxItem("Quarto trimestre", PeriodoEnum.QuartoTrimestre))
        Me.periodo.Items.Add(New UIComboBoxItem("Anno", PeriodoEnum.Anno))

        'Disabilita elementi toolbar gestiti dalla tab Generale
        Me.cmdSalva.Enabled = Windows.UI.InheritableBoolean.False
        Me.cmdEsporta.Enabled = Windows.UI.InheritableBoolean.False

        ' The year control starts at the current year. SyncUI overwrites it when a file is loaded.
        Me.anno.Text = Now.Year
        Me.periodo.SelectedValue = 0
        Me.tipologiaComunicazione.SelectedValue = 0

        '
        'Carica le nazioni nella combobox
        '
        Me.nazione.DisplayMember = "Nome"
        Me.nazione.ValueMember = "Nome"
        Me.nazione.DataSource = Lanterex.Tools.GenericTools.DataProvider.CompanyDataSet.Nazioni
        ' Bound by Nome, so SelectedValue is the nation's name. DoIdentificativiFiscali and
        ' DoAltriDatiIdentificativi compare each subject's nation name to it to decide when to
        ' write "IT".
        Me.nazione.SelectedValue = "ITALIA"
        '
        'Imposta la griglia del documentale
        '
        Me.grdDocumenti.ShowErrors = True
        Me.grdDocumenti.CellToolTip = Janus.Windows.GridEX.CellToolTip.Errors
        Me.grdDocumenti.ColumnAutoResize = False
        Me.grdDocumenti.ColumnAutoSizeMode = Janus.Windows.GridEX.ColumnAutoSizeMode.DisplayedDataAndHeader
        ' Adding rows is allowed at every level. grdDocumenti_GetNewRow supplies the object for
        ' each new row, chosen by the table Key set in GridSetup.
        Me.grdDocumenti.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.True
        Me.grdDocumenti.Hierarchical = True

        ' An empty model, so the grid has a structure to retrieve before any elaboration or load.
        _comunicazione = New Spesometro.Spesometro()
        GridSetup(Me.periodo.SelectedValue)
        _isDirty = False

        anno.Select()
    End Sub

    ''' <summary>
    ''' Binds the grid to the subject list for the chosen type and rebuilds its layout from scratch.
    ''' RetrieveStructure creates the root table plus child tables from the object graph: subjects,
    ''' then their DatiFatturaBody list at ChildTables(0), then DatiRiepilogo below it. The table
    ''' keys set here are the exact strings grdDocumenti_GetNewRow switches on, so the two must stay
    ''' in step.
    ''' </summary>
    Private Sub GridSetup(tipologiaComunicazione As TipologiaComunicazioneEnum)

        Dim ds As String
        Dim dfb As String
        Dim dr As String = "DatiRiepilogo"
        Dim ds2 As Object

        If (tipologiaComunicazione = TipologiaComunicazioneEnum.FattureEmesse) Then
            ds = "CessionarioCommittenteDTE"
            dfb = "DatiFatturaBodyDTE"
            ds2 = _comunicazione.FattureEmesse.CessionarioCommittente
        Else
            ds = "CedentePrestatoreDTR"
            dfb = "DatiFatturaBodyDTR"
            ds2 = _comunicazione.FattureRicevute.CedentePrestatore
        End If

        Me.grdDocumenti.DataSource = ds2
        Me.grdDocumenti.RetrieveStructure(True)

        '
        ' Inizializza le colonne 
        '
        With Me.grdDocumenti.RootTable
            .Key = ds

            .CellLayoutMode = Windows.GridEX.CellLayoutMode.UseColumnSets
            .ColumnSetRowCount = 1
            Dim idf As Windows.GridEX.GridEXColumn = .Columns("IdentificativiFiscali")
            idf.DataMember = "IdentificativiFiscali.CodiceFiscale"
            idf.Caption = "Codice Fiscale"
            idf.EditType = Windows.GridEX.EditType.NoEdit

            Dim idfp = NewGridExColumn("IdentificativiFiscali.IdFiscaleIVA.IdPaese", "Paese")
            Dim idfpi = NewGridExColumn("IdentificativiFiscali.IdFiscaleIVA.IdCodice", "Partita IVA")

            Dim adi As Windows.GridEX.GridEXColumn = .Columns("AltriDatiIdentificativi")
            adi.DataMember = "AltriDatiIdentificativi.Denominazione"
            adi.Caption = "Denominazione"
            adi.EditType = Windows.GridEX.EditType.NoEdit

            ' The main column set holds the subject's identity, name, seat and VAT id. The Stabile
            ' Organizzazione and Rappresentante Fiscale sets below are added hidden.
            AddColumnSet(Me.grdDocumenti.RootTable,
                         "Anagrafica",
                         {adi,
                          .Columns("IdentificativiFiscali"),
                          NewGridExColumn("AltriDatiIdentificativi.Nome", "Nome"),
                          NewGridExColumn("AltriDatiIdentificativi.Cognome", "Cognome"),
                          NewGridExColumn("AltriDatiIdentificativi.Sede.Indirizzo", "Indirizzo"),
                          NewGridExColumn("AltriDatiIdentificativi.Sede.Comune", "Comune"),
                          NewGridExColumn("AltriDatiIdentificativi.Sede.Nazione", "Nazione"),
                          idfp,
                          idfpi
                         },
                         True)

            AddColumnSet(Me.grdDocumenti.RootTable,
                         "Stabile Organizzazione",
                         {NewGridExColumn("AltriDatiIdentificativi.StabileOrganizzazione.Indirizzo", "Indirizzo"),
                         NewGridExColumn("AltriDatiIdentificativi.StabileOrganizzazione.Comune", "Comune"),
                         NewGridExColumn("AltriDatiIdentificativi.StabileOrganizzazione.Nazione", "Nazione")},
                         False)

            AddColumnSet(Me.grdDocumenti.RootTable,
                         "Rappresentante Fiscale",
                         {NewGridExColumn("AltriDatiIdentificativi.RappresentanteFiscale.IdFiscaleIVA.IdPaese", "Paese"),
                          NewGridExColumn("AltriDatiIdentificativi.RappresentanteFiscale.IdFiscaleIVA.IdCodice", "PartitaIVA"),
                          NewGridExColumn("AltriDatiIdentificativi.RappresentanteFiscale.Denominazione", "Denominazione"),
                          NewGridExColumn("AltriDatiIdentificativi.RappresentanteFiscale.Nome", "Nome"),
                          NewGridExColumn("AltriDatiIdentificativi.RappresentanteFiscale.Cognome", "Cognome")},
                         False)

        End With

        With Me.grdDocumenti.RootTable.ChildTables(0)
            .Key = dfb
            .CellLayoutMode = Windows.GridEX.CellLayoutMode.UseColumnSets
            .ColumnSetRowCount = 1

            Dim dg As Windows.GridEX.GridEXColumn = .Columns("DatiGenerali")
            dg.DataMember = "DatiGenerali.TipoDocumento"
            dg.Caption = "Tipo Documento"
            dg.EditType = Windows.GridEX.EditType.NoEdit

            Dim cols = {NewGridExColumn("DatiGenerali.Data", "Data Documento", editType:=Windows.GridEX.EditType.CalendarDropDown, alignment:=Windows.GridEX.TextAlignment.Far),
                         NewGridExColumn("DatiGenerali.Numero", "Numero"),
                         dg}

            ' Only received invoices have DataRegistrazione, so the column is appended for that
            ' type only.
            If (tipologiaComunicazione = TipologiaComunicazioneEnum.FattureRicevute) Then
                Array.Resize(cols, cols.Length + 1)
                cols(cols.Length - 1) = NewGridExColumn("DatiGenerali.DataRegistrazione", "Data Registrazione", editType:=Windows.GridEX.EditType.CalendarDropDown, alignment:=Windows.GridEX.TextAlignment.Far)
            End If

            AddColumnSet(Me.grdDocumenti.RootTable.ChildTables(0),
                        "Documento",
                        cols,
                        True)
        End With

        With Me.grdDocumenti.RootTable.ChildTables(0).ChildTables(0)
            .Key = dr
            .CellLayoutMode = Windows.GridEX.CellLayoutMode.UseColumnSets
            .ColumnSetRowCount = 1

            AddColumnSet(Me.grdDocumenti.RootTable.ChildTables(0).ChildTables(0),
                        "Riepilogo IVA",
                        {NewGridExColumn("ImponibileImporto", "Imponibile", alignment:=Windows.GridEX.TextAlignment.Far),
                         NewGridExColumn("DatiIVA.Imposta", "Imposta", alignment:=Windows.GridEX.TextAlignment.Far),
                         NewGridExColumn("DatiIVA.Aliquota", "Aliquota", alignment:=Windows.GridEX.TextAlignment.Far),
                         NewGridExColumn("Natura", "Natura"),
                         NewGridExColumn("EsigibilitaIVA", "Esigibilita IVA"),
                         NewGridExColumn("Detraibile", "Detraibile", alignment:=Windows.GridEX.TextAlignment.Far),
                         NewGridExColumn("Deducibile", "Deducibile", alignment:=Windows.GridEX.TextAlignment.Far)},
                        True)
        End With

        ' Auto resize dei nodi
        '
        For Each table As Windows.GridEX.GridEXTable In Me.grdDocumenti.Tables
            ' Every column of every table is sized to its content after the layout is complete.
            For Each column As Windows.GridEX.GridEXColumn In table.Columns
                column.AutoSize()
            Next
        Next

        ' Rebinding shows the model as it is, so edits are counted again from this point.
        _isDirty = False

    End Sub

    ''' <summary>
    ''' Adds the given columns to the table unless already present, then creates a new column set
    ''' laid out as one row with one column per entry, in array order. The set just created is
    ''' addressed as the last in ColumnSets, so it must be the most recently added one.
    ''' </summary>
    Private Sub AddColumnSet(table As Janus.Windows.GridEX.GridEXTable, caption As String, columns() As Janus.Windows.GridEX.GridEXColumn, Optional visible As Boolean = True)
        For Each c In columns.Where(Function(s) Not table.Columns.Contains(s))
            table.Columns.Add(c)
        Next
        With table.ColumnSets.Add()
            .Visible = visible
            .ColumnCount = columns.Length
            .Caption = caption
            .HeaderAlignment = Janus.Windows.GridEX.TextAlignment.Center
        End With
        For i As Integer = 0 To columns.Length - 1
            table.ColumnSets(table.ColumnSets.Count - 1).Add(columns(i), 0, i)
        Next
    End Sub

    ''' <summary>
    ''' Creates a column bound to a dotted property path with centred header. Far-aligned columns
    ''' get two-decimal numeric format. Calendar columns get dd/MM/yyyy, and since that check comes
    ''' second it wins for date columns that are also Far-aligned.
    ''' </summary>
    Private Function NewGridExColumn(dataMember As String,
                                     caption As String,
                                     Optional type As Windows.GridEX.ColumnType = Windows.GridEX.ColumnType.Text,
                                     Optional editType As Windows.GridEX.EditType = Windows.GridEX.EditType.NoEdit,
                                     Optional alignment As Windows.GridEX.TextAlignment = Windows.GridEX.TextAlignment.Near) _
                                     As Windows.GridEX.GridEXColumn
        Dim c As Windows.GridEX.GridEXColumn

        c = New Windows.GridEX.GridEXColumn(dataMember, type, editType)

        c.Caption = caption
        c.TextAlignment = alignment
        c.HeaderAlignment = Windows.GridEX.TextAlignment.Center

        If (alignment = Windows.GridEX.TextAlignment.Far) Then
            c.FormatString = "n2"
        End If

        If (editType = Windows.GridEX.EditType.CalendarDropDown) Then
            c.FormatString = "dd/MM/yyyy"
        End If

        Return c
    End Function

    ''' <summary>
    ''' Returns True without asking when nothing was edited since the last rebuild or save.
    ''' Otherwise only a Yes answer lets the caller discard the current model.
    ''' </summary>
    Private Function Conferma() As Boolean

        'Chiede conferma per andare avanti
        '
        If _isDirty Then
            Return MessageBox.Show("Ci sono modifiche non salvate nello Spesometro. Proseguendo, le informazioni attualmente contenute nello Spesometro andrebbero perdute. Confermi di voler proseguire?",
                                   "Modifiche non salvate",
                                   MessageBoxButtons.YesNo,
                                   MessageBoxIcon.Warning) = DialogResult.Yes
        End If

        Return True

    End Function

    ''' <summary>
    ''' Adjusts the filter controls to a loaded communication and rebinds the grid. It is a received
    ''' communication if it has any CedentePrestatore, otherwise issued. The reference date is that
    ''' of the first body of the first subject that has bodies, or today when none has any.
    ''' </summary>
    Private Sub SyncUI()
        Dim data As Date = Now
        Dim record
        Dim tipologiaComunicazione As TipologiaComunicazioneEnum

        If _comunicazione.FattureRicevute.CedentePrestatore.Count = 0 Then
            tipologiaComunicazione = TipologiaComunicazioneEnum.FattureEmesse
            record = _comunicazione.FattureEmesse.CessionarioCommittente.Where(Function(s) (s.DatiFatturaBody.Count > 0)) _
                                    .FirstOrDefault
            If (record IsNot Nothing) Then
                Dim dfb As Spesometro.FattureEmesse.CessionarioCommittente = record
                data = dfb.DatiFatturaBody(0).DatiGenerali.Data
            End If
        Else
            tipologiaComunicazione = TipologiaComunicazioneEnum.FattureRicevute
            record = _comunicazione.FattureRicevute.CedentePrestatore.Where(Function(s) (s.DatiFatturaBody.Count > 0)) _
                                    .FirstOrDefault
            If (record IsNot Nothing) Then
                Dim dfb As Spesometro.FattureRicevute.CedentePrestatore = record
                ' For received invoices DataRegistrazione is preferred and Data is used when it is
                ' empty, through the two-argument If.
                data = If(dfb.DatiFatturaBody(0).DatiGenerali.DataRegistrazione, dfb.DatiFatturaBody(0).DatiGenerali.Data)
            End If
        End If

        Me.anno.Text = data.Year
        Me.tipologiaComunicazione.SelectedValue = CInt(tipologiaComunicazione)

        ' For the one year tested here the period is chosen by half-year. For any other year it is
        ' chosen by quarter. The numbers set are PeriodoEnum values, so Anno (6) is never selected
        ' here.
        If (data.Year = 2017) Then
            Select Case data.Month
                Case 1,
                 2,
                 3,
                 4,
                 5,
                 6
                    Me.periodo.SelectedValue = 0  ' Primo semestre
                Case Else
                    Me.periodo.SelectedValue = 1  ' Secondo semestre
            End Select
        Else
            Select Case data.Month
                Case 1,
                     2,
                     3
                    Me.periodo.SelectedValue = 2  ' Primo trimestre
                Case 4,
                     5,
                     6
                    Me.periodo.SelectedValue = 3 ' Secondo trimestre
                Case 7,
                     8,
                     9
                    Me.periodo.SelectedValue = 4 ' Terzo trimestre
                Case Else
                    ' Months 10 to 12 select QuartoTrimestre.
                    Me.periodo.SelectedValue = 5
            End Select
        End If

        GridSetup(tipologiaComunicazione)

    End Sub

#End Region

#Region " Event Handlers "

    ''' <summary>
    ''' ElaboraSpesometro always assigns a new object when it runs. If the reference is unchanged,
    ''' the user declined Conferma, so the grid is left alone and no report is shown.
    ''' </summary>
    Private Sub Elabora_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles elabora.Click

        Dim tipologia As TipologiaComunicazioneEnum = Me.tipologiaComunicazione.SelectedValue

        ' Elabora lo Spesometro
        '
        Dim precedente = _comunicazione
        ElaboraSpesometro(tipologia)
        If _comunicazione Is precedente Then Exit Sub

        '
        ' Aggiorna la griglia
        '
        GridSetup(tipologia)

        ' Segnala l'avvenuta elaborazione
        '
        [Report]("Elaborazione conclusa.")
    End Sub

    Private Sub Carica_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
Handles carica.Click

        ' Conferma runs first so the user can cancel before the file dialog. SyncUI runs only
        ' after a successful load.
        If Conferma() AndAlso CaricaSpesometro() Then
            SyncUI()
        End If
    End Sub

    ''' <summary>
    ''' Saving does not ask for confirmation. It writes whatever _comunicazione currently holds,
    ''' including grid edits.
    ''' </summary>
    Private Sub Salva_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
Handles salva.Click
        SalvaSpesometro()
    End Sub

    ''' <summary>
    ''' Marks the model as edited, then re-reads the grid so the new object shows under its parent
    ''' and re-expands that branch. Additions at the root level exit before the refetch.
    ''' </summary>
    Private Sub Record_Added(ByVal sender As Object, ByVal e As EventArgs) _
        Handles grdDocumenti.RecordAdded

        _isDirty = True

        Dim table As Windows.GridEX.GridEXTable
        Dim row As Object
        Dim rootRowIndex As Integer
        Dim rowIndex As Integer
        Dim root As Windows.GridEX.GridEXRow
        Dim node As Windows.GridEX.GridEXRow


        table = Me.grdDocumenti.CurrentTable
        row = Me.grdDocumenti.CurrentRow
        If (row Is Nothing) Then
            Exit Sub
        End If

        ' Positions are read before Refetch because Refetch rebuilds every grid row and collapses
        ' the tree. They are then used to re-expand the branch the new record was added under:
        ' the subject's position among the root rows and the invoice's among the subject's child
        ' rows, both counted from 1 and found by the bound item.
        If (table.DataMember = "DatiFatturaBody") Then
            rootRowIndex = Array.FindIndex(Me.grdDocumenti.GetRows(), Function(r) r.DataRow Is row.Parent.DataRow) + 1
            ' -1 tells the code after Refetch to expand only the root subject row.
            rowIndex = -1
        ElseIf (table.DataMember = "DatiRiepilogo") Then
            rootRowIndex = Array.FindIndex(Me.grdDocumenti.GetRows(), Function(r) r.DataRow Is row.Parent.Parent.DataRow) + 1
            rowIndex = Array.FindIndex(CType(row.Parent.Parent.GetChildRows(), Windows.GridEX.GridEXRow()), Function(r) r.DataRow Is row.Parent.DataRow) + 1
        Else
            Exit Sub
        End If

        '
        ' rimuove tutto dalla griglia
        '
        Me.grdDocumenti.Refetch()
        '
        ' espande l'albero dei nodi
        '
        root = Me.grdDocumenti.GetRow(rootRowIndex - 1)
        ' GetRow is zero-based, hence the minus one on the one-based position stored above. The
        ' same holds for the child index below.
        root.Expanded = True
        If (rowIndex <> -1) Then
            node = root.GetChildRows()(rowIndex - 1)
            node.Expanded = True
        End If
    End Sub

    Private Sub Record_Updated(ByVal sender As Object, ByVal e As EventArgs) _
     Handles grdDocumenti.RecordUpdated

        _isDirty = True
    End Sub

    Private Sub Records_Delete(ByVal sender As Object, ByVal e As EventArgs) _
     Handles grdDocumenti.RecordsDeleted

        _isDirty = True
    End Sub

    ''' <summary>
    ''' Supplies the concrete model object for a row added in the grid, chosen by the Key GridSetup
    ''' gave the current table. A key not listed here leaves NewRow unset.
    ''' </summary>
    Private Sub grdDocumenti_GetNewRow(ByVal sender As Object, ByVal e As Windows.GridEX.GetNewRowEventArgs) Handles grdDocumenti.GetNewRow

        Select Case Me.grdDocumenti.CurrentTable.Key
            Case "CessionarioCommittenteDTE" : e.NewRow = New FattureEmesse.CessionarioCommittente
            Case "CedentePrestatoreDTR" : e.NewRow = New FattureRicevute.CedentePrestatore
            Case "DatiFatturaBodyDTR" : e.NewRow = New FattureRicevute.DatiFatturaBody
            Case "DatiFatturaBodyDTE" : e.NewRow = New Common.DatiFatturaBody
            Case "DatiRiepilogo" : e.NewRow = New Common.DatiRiepilogo
        End Select
    End Sub

#End Region

End Class
End Namespace
