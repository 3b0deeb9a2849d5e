' Builds, checks, saves, reloads and exports the yearly customer and supplier lists (elenco
' clienti e fornitori) for the company described by the Preferenze row. Elabora first validates
' the settings. ElaboraElenco then groups the archived documents of the chosen year by
' IdAnagrafica into one row per subject in m_DS. CheckTable and CheckIvaDupes mark faulty rows
' through RowError and Corretto, and InitElenco binds the tables to two grids, where
' OnUpdatingRecord re-checks each edited row. Salva and Apri round-trip m_DS as XML together with
' the single Impostazioni row that UpdateImpostazioni rebuilds from the controls. Esporta runs
' only while no row has errors, and DoExport writes fixed-width records in this order: heading,
' client records, supplier records, summary, footer, through the shared m_SW and m_record fields.
Imports Lanterex.Tools.GenericTools
Imports Janus.Windows.GridEX
Imports System.IO
Imports System.Text

Namespace Forms.DataControls
Public Class ElencoClientiFornitoriDataControl

    ''' <summary>
    ''' A True value in cboPersona means a legal person, who is identified by Denominazione alone,
    ''' so the surname and first-name boxes are locked; False unlocks them. The DirectCast expects
    ''' the selected value to be a Boolean.
    ''' </summary>
    Private Sub cboPersona_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPersona.SelectedIndexChanged
        If DirectCast(cboPersona.SelectedValue, Boolean) Then
            editCognome.Enabled = False
            editNome.Enabled = False
        Else
            editCognome.Enabled = True
            editNome.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Pre-fills the settings tab from the company's Preferenze row. Both list tabs and the Save
    ''' and Export commands stay disabled until Elabora or Apri has produced data in m_DS, which
    ''' those commands read.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        tabClienti.Enabled = False
        tabFornitori.Enabled = False

        cmdSalva.Enabled = Janus.Windows.UI.InheritableBoolean.False
        cmdEsporta.Enabled = Janus.Windows.UI.InheritableBoolean.False

        ' Reads the first Preferenze row, so at least one must exist before the control is
        ' created.
        Dim p As Lanterex.Data.companyDataSet.PreferenzeRow = DataProvider.CompanyDataSet.Preferenze(0)

        ' For a legal person RagioneSociale1 is the company name. For a natural person it becomes
        ' the surname, and RagioneSociale2, when present, becomes the first name.
        If p.IsPersonaGiuridica Then
            cboPersona.SelectedValue = True
            editDenominazione.Text = p.RagioneSociale1
            editCognome.Text = String.Empty
            editNome.Text = String.Empty
        Else
            cboPersona.SelectedValue = False
            editDenominazione.Text = String.Empty
            editCognome.Text = p.RagioneSociale1
            If Not p.IsRagioneSociale2Null Then
                editNome.Text = p.RagioneSociale2
            Else
                editNome.Text = String.Empty
            End If
        End If

        editPartitaIVA.Text = p.PartitaIVA
        ' When no fiscal code is stored, the VAT number is used instead. ValidateData accepts a
        ' fiscal code equal to the VAT number, so this default passes the length rule.
        If String.IsNullOrEmpty(p.CodiceFiscale) Then
            editCodiceFiscale.Text = p.PartitaIVA
        Else
            editCodiceFiscale.Text = p.CodiceFiscale
        End If

        ' The year defaults to the current one and the author combo to 0. The year drives both the
        ' document date filter and the 2006/2007 VAT-number rule.
        editAnno.Text = Now().Year.ToString
        cboPredisposta.SelectedValue = 0

    End Sub

#Region " Public Method Override "

    ''' <summary>
    ''' Checks the settings tab and the Preferenze row in a fixed order and stops at the first
    ''' failure. On failure it shows a message, in most cases switches to the settings tab and
    ''' focuses the offending field, and returns False. Elabora and Esporta call it before doing
    ''' anything, and DoHeading writes the Preferenze fields checked at the end.
    ''' </summary>
    Friend Overrides Function ValidateData() As Boolean

        If String.IsNullOrEmpty(editCodiceFiscale.Text) Then
            MessageBox.Show("E' necessario indicare il codice fiscale del soggetto a cui si riferisce la comunicazione.", _
                "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabGenerale.SelectedTab = tabImpostazioni
            editCodiceFiscale.Focus()
            Return False
        End If
        ' A fiscal code is accepted either with 16 characters or as an exact copy of the VAT
        ' number. For example, a 16-character code passes, while an 11-digit code passes only if
        ' it equals editPartitaIVA.
        If editCodiceFiscale.Text.Length <> 16 AndAlso editCodiceFiscale.Text <> editPartitaIVA.Text Then
            MessageBox.Show("Il codice fiscale deve essere lungo 16 caratteri o uguale alla Partita IVA.", _
                "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabGenerale.SelectedTab = tabImpostazioni
            editCodiceFiscale.Focus()
            Return False
        End If
        If String.IsNullOrEmpty(editPartitaIVA.Text) Then
            MessageBox.Show("E' necessario indicare la Partita IVA del soggetto a cui si riferisce la comunicazione.", _
                "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabGenerale.SelectedTab = tabImpostazioni
            editPartitaIVA.Focus()
            Return False
        End If
        ' Only the length is tested here; the VAT number's content is verified further down by
        ' ControllaPartitaIVA.
        If editPartitaIVA.Text.Length <> 11 Then
            MessageBox.Show("La Partita IVA deve essere lunga 11 caratteri.", _
                "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabGenerale.SelectedTab = tabImpostazioni
            editPartitaIVA.Focus()
            Return False
        End If
        ' A legal person needs a Denominazione; a natural person needs both surname and first
        ' name.
        If DirectCast(cboPersona.SelectedValue, Boolean) Then
            If String.IsNullOrEmpty(editDenominazione.Text) Then
                MessageBox.Show("E' necessario indicare la Denominazione del soggetto a cui si riferisce la comunicazione.", _
                    "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                tabGenerale.SelectedTab = tabImpostazioni
                editDenominazione.Focus()
                Return False
            End If
        Else
            If String.IsNullOrEmpty(editCognome.Text) Then
                MessageBox.Show("E' necessario indicare il Cognome del soggetto a cui si riferisce la comunicazione.", _
                    "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                tabGenerale.SelectedTab = tabImpostazioni
                editCognome.Focus()
                Return False
            End If
            If String.IsNullOrEmpty(editNome.Text) Then
                MessageBox.Show("E' necessario indicare il Nome del soggetto a cui si riferisce la comunicazione.", _
                    "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                tabGenerale.SelectedTab = tabImpostazioni
                editNome.Focus()
                Return False
            End If
        End If
        If String.IsNullOrEmpty(editCodiceFiscale.Text) Then
            MessageBox.Show("E' necessario indicare il codice fiscale del soggetto a cui si riferisce la comunicazione.", _
                "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabGenerale.SelectedTab = tabImpostazioni
            editCodiceFiscale.Focus()
            Return False
        End If
        If Not ControllaPartitaIVA(editPartitaIVA.Text, False) Then
            MessageBox.Show("Partita IVA non corretta.", _
                "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabGenerale.SelectedTab = tabImpostazioni
            editPartitaIVA.Focus()
            Return False
        End If
        ' The fiscal code passes if either routine accepts it, so a numeric code that is a valid
        ' VAT number is allowed as well as a personal fiscal code.
        If Not ControllaCodiceFiscale(editCodiceFiscale.Text, True) AndAlso Not ControllaPartitaIVA(editCodiceFiscale.Text, False) Then
            MessageBox.Show("Codice Fiscale non corretto.", _
                "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabGenerale.SelectedTab = tabImpostazioni
            editCodiceFiscale.Focus()
            Return False
        End If
        ' The year must be exactly four numeric characters, which lets the CInt below convert it.
        ' Years before 2006 are then rejected.
        If String.IsNullOrEmpty(editAnno.Text) OrElse editAnno.TextLength <> 4 OrElse Not IsNumeric(editAnno.Text) Then
            MessageBox.Show("L'anno deve essere in formato AAAA.", _
                "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabGenerale.SelectedTab = tabImpostazioni
            editAnno.Focus()
            Return False
        End If
        If CInt(editAnno.Text) < 2006 Then
            MessageBox.Show("L'anno deve essere uguale o superiore al 2006.", _
                "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabGenerale.SelectedTab = tabImpostazioni
            editAnno.Focus()
            Return False
        End If
        If (cboPersona.SelectedValue Is Nothing) Or (cboPersona.SelectedValue Is DBNull.Value) Then
            MessageBox.Show("E' necessario indicare se il soggetto è una persona fisica o meno.", _
                "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabGenerale.SelectedTab = tabImpostazioni
            cboPersona.Focus()
            Return False
        End If
        If Not chkClienti.Checked AndAlso Not chkFornitori.Checked Then
            MessageBox.Show("E' necessario attivare almeno uno dei due elenchi possibili (clienti e/o fornitori).", _
                "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabGenerale.SelectedTab = tabImpostazioni
            chkClienti.Focus()
            Return False
        End If
        ' Who prepared the return becomes mandatory only once an intermediary fiscal code has been
        ' entered.
        If Not String.IsNullOrEmpty(editCFIntermediario.Text) Then
            If (cboPredisposta.SelectedValue Is Nothing) OrElse (cboPredisposta.SelectedValue Is DBNull.Value) Then
                MessageBox.Show("E' necessario indicare chi predispone la comunicazione.", _
                    "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                tabGenerale.SelectedTab = tabImpostazioni
                cboPredisposta.Focus()
                Return False
            End If
        End If

        ' DoHeading writes these Preferenze fields into the heading and footer records, so they
        ' are required before any processing or export.
        If Preferenze.IsSedeLegaleLocalitàNull Then
            MessageBox.Show("Il campo Località della Sede Legale nella tabella Preferenze non può essere lasciato vuoto. Correggere il problema e ritentare.", _
                "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabGenerale.SelectedTab = tabImpostazioni
            Return False
        End If

        If Preferenze.IsSedeLegaleProvinciaNull Then
            MessageBox.Show("Il campo Provincia della Sede Legale nella tabella Preferenze non può essere lasciato vuoto. Correggere il problema e ritentare.", _
                "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabGenerale.SelectedTab = tabImpostazioni
            Return False
        End If

        ' Birth province, birth place and sex are needed only for a natural person, matching the
        ' branch DoHeading takes. These failures only show the message, since the values belong to
        ' Preferenze rather than to the settings controls.
        If Not Preferenze.IsPersonaGiuridica Then
            If Preferenze.IsProvinciaNascitaNull Then
                MessageBox.Show("Il campo Provincia di Nascita nella tabella Preferenze non può essere lasciato vuoto. Correggere il problema e ritentare.", _
                    "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            End If

            If Preferenze.IsLocalitàNascitaNull Then
                MessageBox.Show("Il campo Località di Nascita nella tabella Preferenze non può essere lasciato vuoto. Correggere il problema e ritentare.", _
                    "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            End If

            If Preferenze.IsSessoNull Then
                MessageBox.Show("Il campo Sesso nella tabella Preferenze non può essere lasciato vuoto. Correggere il problema e ritentare.", _
                    "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            End If
        End If

        Return True

    End Function

#End Region

#Region " Private Fields "

    ''' <summary>
    ''' Dataset holding the Clienti, Fornitori and single-row Impostazioni tables. Elabora and Apri
    ''' replace it, Salva writes it, and the export routines read it.
    ''' </summary>
    Private m_DS As ElencoClientiFornitoriDataSet
    ''' <summary>
    ''' Output writer shared by DoExport and every Do and Write routine it calls. It is opened and
    ''' closed only inside DoExport.
    ''' </summary>
    Private m_SW As StreamWriter

    ''' <summary>
    ''' Count of id/value fields in the current client or supplier record. At 70, CheckFields
    ''' flushes the record; 0 means the next field must start a new record.
    ''' </summary>
    Private m_fields As Integer
    ''' <summary>
    ''' Buffer of the record being built. It is created with capacity 1797, and WriteFooter pads up
    ''' to that capacity, so it also fixes the record width.
    ''' </summary>
    Private m_record As StringBuilder

    ''' <summary>
    ''' Record type digit written first in each client (1) or supplier (2) record. The summary
    ''' record uses 3, and the heading and footer records use 0 and 9.
    ''' </summary>
    Private Enum RecordKind
        Clienti = 1
        Fornitori = 2
    End Enum
    ''' <summary>
    ''' Set by DoClienti and DoFornitori before their first field and read by WriteHeading.
    ''' </summary>
    Private m_kind As RecordKind

    ''' <summary>
    ''' The leading spaces keep messages apart when several are appended to the same RowError.
    ''' </summary>
    Private Const m_partitaIVAError As String = " Partita IVA errata."
    Private Const m_codiceFiscaleError As String = " Codice Fiscale errato."
    Private Const m_errorMessage As String = "Ci sono errori formali che potrebbero rendere l'elenco non compatibile con le specifiche di presentazione."

    ''' <summary>
    ''' Selects the list that ElaboraElenco and CheckTable work on. Its values are unrelated to
    ''' RecordKind's record digits.
    ''' </summary>
    Private Enum tipoElenco
        Clienti = 0
        Fornitori = 1
    End Enum

#End Region

#Region " Public Class ECFExportExcetion "

    ''' <summary>
    ''' Wraps a failure during export with the name of the step where it happened. Each step
    ''' rethrows its own wrapper, so one failure can be wrapped several times, for example a
    ''' WriteFooter failure inside DoClienti inside DoExport.
    ''' </summary>
    Public Class ECFExportException
        Inherits ApplicationException

        Sub New(ByVal job As String, ByVal inner As Exception)
            MyBase.New(String.Format("Si è verificato un problema durante l'export Elenco Clienti e Fornitori. Job name: {0}.", job), inner)
        End Sub

    End Class

#End Region

#Region " Private Methods "

    ''' <summary>
    ''' Validates every row of a Clienti or Fornitori table, appending problems to RowError and
    ''' setting Corretto to False, then flags duplicate VAT numbers. If any row now has an error, it
    ''' shows the warning label of that list. It never clears an existing error, never sets Corretto
    ''' back to True and never blanks the label; SetErrorMessage does the last.
    ''' </summary>
    Private Sub CheckTable(ByVal tipo As tipoElenco, ByVal elenco As DataTable)
        Dim row As DataRow
        For Each row In elenco.Rows
            ' A row whose four amounts are all zero is flagged; IvaNonEsposta and the variation
            ' columns do not count here.
            If row("Imponibile") = 0 AndAlso _
                row("Imposta") = 0 AndAlso _
                row("Esente") = 0 AndAlso _
                row("NonImponibile") = 0 Then
                row.RowError &= "Almeno un importo è necessario. Cancellare la riga se non ci sono valorizzazioni utili da aggiornare."
                row("Corretto") = False
            End If
            ' An empty VAT number is an error only when editAnno holds 2006 or 2007. In later
            ' years an empty number is accepted and not checked further.
            If String.IsNullOrEmpty(row("PartitaIVA").ToString) Then
                If CDbl(editAnno.Text) = 2006 OrElse CDbl(editAnno.Text) = 2007 Then
                    row.RowError &= "Partita IVA obbligatoria per gli anni 2006 e 2007. "
                    row("Corretto") = False
                End If
            Else
                If Not ControllaPartitaIVA(row("PartitaIVA").ToString, False) Then
                    row.RowError &= m_partitaIVAError
                    row("Corretto") = False
                End If
            End If
            ' An empty fiscal code is allowed. A filled one passes if it is valid either as a
            ' fiscal code or as a VAT number.
            If Not String.IsNullOrEmpty(row("CodiceFiscale").ToString) Then
                If Not ControllaCodiceFiscale(row("CodiceFiscale").ToString, True) AndAlso Not ControllaPartitaIVA(row("CodiceFiscale").ToString, False) Then
                    row.RowError &= m_codiceFiscaleError
                    row("Corretto") = False
                End If
            End If
        Next
        ' Duplicates are checked after the per-row loop, so the duplicate marker is appended after
        ' any other messages on the same row.
        CheckIvaDupes(elenco)
        Select Case tipo
            Case tipoElenco.Clienti
                If elenco.HasErrors Then
                    lblClienti.Text = m_errorMessage
                End If
            Case tipoElenco.Fornitori
                If elenco.HasErrors Then
                    lblFornitori.Text = m_errorMessage
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds one list from the archived documents of the selected year. Rows arrive sorted by
    ''' IdAnagrafica, so consecutive documents of one subject are summed into a single DataRow,
    ''' which is rounded and added when the subject changes. Subjects whose anagrafica is not
    ''' flagged for the list are skipped, and documents without an anagrafica only raise a warning.
    ''' The table is then validated and bound to its grid, and exceptions propagate to Elabora.
    ''' </summary>
    Private Sub ElaboraElenco(ByVal tipo As tipoElenco)

        Cursor.Current = Cursors.WaitCursor

        ' Builds a filter covering the calendar year with the #MM/dd/yyyy# date literal that
        ' DataTable.Select expects. For year 2007 it reads Data >= #01/01/2007# AND Data <=
        ' #12/31/2007#.
        Dim selectString As String = String.Format("Data >= #{0}# AND Data <= #{1}#", Format(New Date(editAnno.Text, 1, 1), "MM/dd/yyyy"), Format(New Date(editAnno.Text, 12, 31), "MM/dd/yyyy"))
        Dim elenco As DataTable
        ' Client list: documents of the Client class in the Archiviato state, excluding the
        ' ClientOrderDoc, ClientProposalDoc, CashTicketDoc and ClientTransportDDT types.
        If tipo = tipoElenco.Clienti Then
            elenco = m_DS.Clienti
            selectString &= String.Format(" AND Classe = {0} AND IdTipoDocumento <> {1} AND IdTipoDocumento <> {2} AND IdTipoDocumento <> {3} AND IdTipoDocumento <> {4} AND Stato = {5}", _
                CInt(classeDocumentoEnum.Client), _
                CInt(tipoDocumentoEnum.ClientOrderDoc), _
                CInt(tipoDocumentoEnum.ClientProposalDoc), _
                CInt(tipoDocumentoEnum.CashTicketDoc), _
                CInt(tipoDocumentoEnum.ClientTransportDDT), _
                CInt(statoDocumentoEnum.Archiviato))
        Else
            ' Supplier list: documents of the Supplier class in the Archiviato state, excluding
            ' the ConsignmentDoc, ConsignmentCreditDoc and SupplierTransportDDT types.
            elenco = m_DS.Fornitori
            selectString &= String.Format(" AND Classe = {0} AND IdTipoDocumento <> {1} AND IdTipoDocumento <> {2} AND IdTipoDocumento <> {3} AND Stato = {4}", _
                CInt(classeDocumentoEnum.Supplier), _
                CInt(tipoDocumentoEnum.ConsignmentDoc), _
                CInt(tipoDocumentoEnum.ConsignmentCreditDoc), _
                CInt(tipoDocumentoEnum.SupplierTransportDDT), _
                CInt(statoDocumentoEnum.Archiviato))
        End If

        ' Sorting on IdAnagrafica makes the grouping below work, because all documents of one
        ' subject arrive one after another.
        Dim documenti() As Lanterex.Data.companyDataSet.DocumentiRow = _
            CType(DataProvider.CompanyDataSet.Documenti.Select(selectString, "IdAnagrafica"), Lanterex.Data.companyDataSet.DocumentiRow())

        Dim soggetto As DataRow
        Dim segno As Integer
        Dim valorizzazioniValide As Boolean = False
        Dim l_IdAnagrafica As Integer
        Dim documento As Lanterex.Data.companyDataSet.DocumentiRow
        Dim valore As Decimal

        ' Any rows from an earlier run on this table are discarded before accumulating.
        elenco.Rows.Clear()

        ' l_IdAnagrafica tracks the subject being accumulated; starting at 0 forces a new group on
        ' the first document.
        l_IdAnagrafica = 0
        For Each documento In documenti
            If Not documento.IsIdAnagraficaNull Then
                ' A new subject begins here. The previous accumulated row, if any, is rounded and
                ' added, and a fresh row is started only when the anagrafica is flagged
                ' IsElencoClientiFornitori. Otherwise soggetto becomes Nothing and that subject's
                ' documents are skipped. l_IdAnagrafica keeps its old value, so each of those
                ' documents re-enters this branch.
                If l_IdAnagrafica <> documento.IdAnagrafica OrElse l_IdAnagrafica = 0 Then
                    If soggetto IsNot Nothing Then
                        FixSoggetto(soggetto)
                        elenco.Rows.Add(soggetto)
                    End If
                    If documento.AnagraficheRowByFK_Anagrafiche_Documenti.IsElencoClientiFornitori Then
                        l_IdAnagrafica = documento.IdAnagrafica
                        soggetto = elenco.NewRow()

                        ' VAT number, fiscal code and name are stored in upper case. Missing codes
                        ' become empty strings, so CheckTable can test them with IsNullOrEmpty.
                        ' The name is taken from the document, not from the anagrafica.
                        If Not documento.AnagraficheRowByFK_Anagrafiche_Documenti.IsPartitaIVANull Then
                            soggetto("PartitaIVA") = documento.AnagraficheRowByFK_Anagrafiche_Documenti.PartitaIVA.ToUpper
                        Else
                            soggetto("PartitaIVA") = String.Empty
                        End If

                        If Not documento.AnagraficheRowByFK_Anagrafiche_Documenti.IsCodiceFiscaleNull Then
                            soggetto("CodiceFiscale") = documento.AnagraficheRowByFK_Anagrafiche_Documenti.CodiceFiscale.ToUpper
                        Else
                            soggetto("CodiceFiscale") = String.Empty
                        End If

                        If Not documento.IsRagioneSocialeNull Then
                            soggetto("RagioneSociale") = documento.RagioneSociale.ToUpper
                        End If
                    Else
                        soggetto = Nothing
                    End If
                End If

                If soggetto IsNot Nothing Then
                    ' SupplierCreditDoc and CashCreditDoc documents are subtracted. For example,
                    ' an invoice with a taxable base of 1000 and a credit note of 200 for the same
                    ' subject leave Imponibile at 800.
                    Select Case documento.IdTipoDocumento
                        Case tipoDocumentoEnum.SupplierCreditDoc, _
                             tipoDocumentoEnum.CashCreditDoc
                            segno = -1
                        Case Else
                            segno = 1
                    End Select

                    ' The document's whole TotaleImposta goes into Imposta, whatever the rates of
                    ' its VAT slots.
                    soggetto("Imposta") = soggetto("Imposta") + (documento.TotaleImposta * segno)
                    ' Each VAT slot that has a rate is classified. A non-zero rate adds its base
                    ' to Imponibile. A zero rate adds it to NonImponibile when that slot's
                    ' NonImponibile flag is set, and to Esente otherwise. Slots 2 to 4 below
                    ' repeat this rule.
                    If Not documento.IsIVA1AliquotaNull Then
                        valore = CDec(documento.IVA1Imponibile * segno)
                        If documento.IVA1Aliquota = 0 Then
                            If documento.IVA1NonImponibile Then
                                soggetto("NonImponibile") = soggetto("NonImponibile") + valore
                            Else
                                soggetto("Esente") = soggetto("Esente") + valore
                            End If
                        Else
                            soggetto("Imponibile") = soggetto("Imponibile") + valore
                        End If
                    End If
                    If Not documento.IsIVA2AliquotaNull Then
                        valore = CDec(documento.IVA2Imponibile * segno)
                        If documento.IVA2Aliquota = 0 Then
                            If documento.IVA2NonImponibile Then
                                soggetto("NonImponibile") = soggetto("NonImponibile") + valore
                            Else
                                soggetto("Esente") = soggetto("Esente") + valore
                            End If
                        Else
                            soggetto("Imponibile") = soggetto("Imponibile") + valore
                        End If
                    End If
                    If Not documento.IsIVA3AliquotaNull Then
                        valore = CDec(documento.IVA3Imponibile * segno)
                        If documento.IVA3Aliquota = 0 Then
                            If documento.IVA3NonImponibile Then
                                soggetto("NonImponibile") = soggetto("NonImponibile") + valore
                            Else
                                soggetto("Esente") = soggetto("Esente") + valore
                            End If
                        Else
                            soggetto("Imponibile") = soggetto("Imponibile") + valore
                        End If
                    End If
                    If Not documento.IsIVA4AliquotaNull Then
                        valore = CDec(documento.IVA4Imponibile * segno)
                        If documento.IVA4Aliquota = 0 Then
                            If documento.IVA4NonImponibile Then
                                soggetto("NonImponibile") = soggetto("NonImponibile") + valore
                            Else
                                soggetto("Esente") = soggetto("Esente") + valore
                            End If
                        Else
                            soggetto("Imponibile") = soggetto("Imponibile") + valore
                        End If
                    End If
                End If
            Else
                ' A document with no anagrafica is left out of every total; this flag only
                ' triggers the warning after the loop.
                valorizzazioniValide = True
            End If
        Next
        ' The loop adds a row only when the subject changes, so the last accumulated subject has
        ' to be added here.
        If soggetto IsNot Nothing Then
            FixSoggetto(soggetto)
            elenco.Rows.Add(soggetto)
        End If
        ' Validation runs once all rows exist, because the duplicate VAT check compares rows with
        ' each other.
        CheckTable(tipo, elenco)

        If valorizzazioniValide Then
            Beep()
            MessageBox.Show("Uno o più documenti non hanno una anagrafica indicata e non sono stati inclusi nella elaborazione. " & _
                "Si consiglia di correggere questi documenti prima di elaborare l'elenco clienti e fornitori.", _
                "Attenzione", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        InitElenco(elenco)
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Flags repeated VAT numbers. It runs only when some value, the empty one included,
    ''' repeats. Rows with an empty VAT number are never
    ''' compared. After sorting, each row equal to the one before is marked, so in A, A, A the first
    ''' stays clean and the other two are flagged.
    ''' </summary>
    Private Function CheckIvaDupes(ByVal elenco As DataTable) As Boolean
        ' ToTable(True, "PartitaIVA") returns the distinct VAT numbers. The function returns True
        ' whenever there are fewer distinct values than rows, even when only empty values repeat
        ' and nothing gets flagged. CheckTable ignores the result.
        Dim unique As DataTable = elenco.DefaultView.ToTable(True, "PartitaIVA")
        If unique.Rows.Count <> elenco.Rows.Count Then
            Dim sortedelenco() As DataRow = elenco.Select("PartitaIVA <> ''", "PartitaIVA")
            ' The loop stops at Length - 2 because each step compares a row with the one that
            ' follows it.
            For i As Integer = 0 To sortedelenco.Length - 2
                If sortedelenco(i)("PartitaIVA") = sortedelenco(i + 1)("PartitaIVA") Then
                    sortedelenco(i + 1).RowError &= " Partita IVA duplicata."
                    sortedelenco(i + 1)("Corretto") = False
                End If
            Next
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Binds each given table to its grid, chosen by the table's typed class, enables that tab and
    ''' refreshes the error label. ElaboraElenco passes one table; Apri passes both.
    ''' </summary>
    Private Sub InitElenco(ByVal ParamArray elenco() As DataTable)
        Dim grid As GridEX
        For Each el As DataTable In elenco
            If TypeOf el Is ElencoClientiFornitoriDataSet.ClientiDataTable Then
                grid = grdClienti
                tabClienti.Enabled = True
            ElseIf TypeOf el Is ElencoClientiFornitoriDataSet.FornitoriDataTable Then
                grid = gridFornitori
                tabFornitori.Enabled = True
            End If
            InitGrid(grid, el)
            SetErrorMessage(el)
        Next
    End Sub

    ''' <summary>
    ''' Rounds every amount column to a whole number with Decimal.Round, which rounds halves to
    ''' even: 12.5 becomes 12 and 13.5 becomes 14. Convert.ToInt32 throws OverflowException for a
    ''' total outside the Int32 range.
    ''' </summary>
    Private Sub FixSoggetto(ByRef soggetto As DataRow)
        soggetto("Imponibile") = Convert.ToInt32(Decimal.Round(soggetto("Imponibile")))
        soggetto("Imposta") = Convert.ToInt32(Decimal.Round(soggetto("Imposta")))
        soggetto("NonImponibile") = Convert.ToInt32(Decimal.Round(soggetto("NonImponibile")))
        soggetto("Esente") = Convert.ToInt32(Decimal.Round(soggetto("Esente")))
        soggetto("IvaNonEsposta") = Convert.ToInt32(Decimal.Round(soggetto("IvaNonEsposta")))
        soggetto("VariazioniEsente") = Convert.ToInt32(Decimal.Round(soggetto("VariazioniEsente")))
        soggetto("VariazioniImponibile") = Convert.ToInt32(Decimal.Round(soggetto("VariazioniImponibile")))
        soggetto("VariazioniIvaNonEsposta") = Convert.ToInt32(Decimal.Round(soggetto("VariazioniIvaNonEsposta")))
        soggetto("VariazioniNonImponibile") = Convert.ToInt32(Decimal.Round(soggetto("VariazioniNonImponibile")))
        soggetto("VariazioniImposta") = Convert.ToInt32(Decimal.Round(soggetto("VariazioniImposta")))
    End Sub

    ''' <summary>
    ''' Rebuilds the grid layout from the bound table's structure. It creates three column sets
    ''' (subject data, the year's operations and variation notes), puts sums and a subject count in
    ''' the total row, and sorts on Corretto and then RagioneSociale. Every column named here must
    ''' exist in the table, because the columns are looked up by name.
    ''' </summary>
    Private Sub InitGrid(ByVal grid As GridEX, ByVal dataSource As DataTable)
        With grid
            .TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
            .TotalRowFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
            .DataSource = dataSource
            .RetrieveStructure()
            With .RootTable
                .AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.[False]
                .CellLayoutMode = Janus.Windows.GridEX.CellLayoutMode.UseColumnSets
                .ColumnSetRowCount = 1

                'SET COLUMN SET PER ANAGRAFICA
                Dim css As New Janus.Windows.GridEX.GridEXColumnSet
                .ColumnSets.Add(css)
                css.ColumnCount = 4
                css.HeaderAlignment = Janus.Windows.GridEX.TextAlignment.Center
                css.Caption = "ANAGRAFICA"

                ' Positions inside a set run from 0 to ColumnCount - 1 on a single row, matching
                ' ColumnSetRowCount = 1.
                css.Add(.Columns("Corretto"), 0, 0)
                css.Add(.Columns("RagioneSociale"), 0, 1)
                css.Add(.Columns("PartitaIVA"), 0, 2)
                css.Add(.Columns("CodiceFiscale"), 0, 3)

                'SET COLUMN SET PER OPERAZIONI
                css = New Janus.Windows.GridEX.GridEXColumnSet
                .ColumnSets.Add(css)
                css.ColumnCount = 5
                css.HeaderAlignment = Janus.Windows.GridEX.TextAlignment.Center
                css.Caption = "OPERAZIONI EFFETTUATE NELL'ANNO"

                css.Add(.Columns("Imponibile"), 0, 0)
                css.Add(.Columns("Imposta"), 0, 1)
                css.Add(.Columns("NonImponibile"), 0, 2)
                css.Add(.Columns("Esente"), 0, 3)
                css.Add(.Columns("IvaNonEsposta"), 0, 4)

                'SET COLUMN SET PER NOTE DI VARIAZIONE
                css = New Janus.Windows.GridEX.GridEXColumnSet
                .ColumnSets.Add(css)
                css.ColumnCount = 5
                css.HeaderAlignment = Janus.Windows.GridEX.TextAlignment.Center
                css.Caption = "NOTE DI VARIAZIONE EMESSE E RICEVUTE NELL'ANNO RIFERITE AD ANNI PRECEDENTI"

                css.Add(.Columns("VariazioniImponibile"), 0, 0)
                css.Add(.Columns("VariazioniImposta"), 0, 1)
                css.Add(.Columns("VariazioniNonImponibile"), 0, 2)
                css.Add(.Columns("VariazioniEsente"), 0, 3)
                css.Add(.Columns("VariazioniIvaNonEsposta"), 0, 4)

                .TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
                ' Corretto is set only by the checks, so it cannot be edited in the grid.
                .Columns("Corretto").EditType = Janus.Windows.GridEX.EditType.NoEdit
                .Columns("RagioneSociale").CharacterCasing = CharacterCasing.Upper
                ' The total row shows the number of subjects under RagioneSociale.
                .Columns("RagioneSociale").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Count
                .Columns("RagioneSociale").TotalFormatString = "n0"
                .Columns("CodiceFiscale").CharacterCasing = CharacterCasing.Upper
                .Columns("PartitaIVA").CharacterCasing = CharacterCasing.Upper

                SetNumericColumns( _
                    .Columns("Imponibile"), .Columns("Imposta"), .Columns("NonImponibile"), .Columns("Esente"), .Columns("IvaNonEsposta"), _
                    .Columns("VariazioniImponibile"), .Columns("VariazioniImposta"), .Columns("VariazioniNonImponibile"), .Columns("VariazioniEsente"), .Columns("VariazioniIvaNonEsposta"))

                .SortKeys.Add("Corretto")
                .SortKeys.Add("RagioneSociale")
            End With
            .AutoSizeColumns()
        End With
    End Sub

    ''' <summary>
    ''' Formats amounts without decimals and sums them in the total row.
    ''' </summary>
    Private Sub SetNumericColumns(ByVal ParamArray columns() As Janus.Windows.GridEX.GridEXColumn)
        For Each column As Janus.Windows.GridEX.GridEXColumn In columns
            column.FormatString = "n0"
            column.AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
            column.TotalFormatString = "n0"
        Next
    End Sub

    ''' <summary>
    ''' Deleting rows can remove a table's last errors, so the warning label is recomputed from the
    ''' grid's bound table.
    ''' </summary>
    Private Sub OnRecordsDeleted(ByVal sender As Object, ByVal e As EventArgs) Handles grdClienti.RecordsDeleted, gridFornitori.RecordsDeleted
        SetErrorMessage(CType(DirectCast(sender, GridEX).DataSource, DataTable))
    End Sub

    ''' <summary>
    ''' Re-validates a row the user has edited in either grid. Values are read through the grid with
    ''' GetValue, while the results go onto the underlying DataRow. The row's previous RowError is
    ''' replaced rather than appended, so problems that were fixed disappear. The edit itself is
    ''' never cancelled.
    ''' </summary>
    Friend Sub OnUpdatingRecord(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles grdClienti.UpdatingRecord, gridFornitori.UpdatingRecord

        Dim grid As GridEX = CType(sender, GridEX)
        ' There is nothing to check when the grid has no current row or that row is not bound to
        ' data.
        If grid.GetRow() Is Nothing OrElse grid.GetRow().DataRow Is Nothing Then
            Exit Sub
        End If

        Dim errors As String = String.Empty
        Dim soggetto As DataRow = CType(CType(grid.GetRow().DataRow, DataRowView).Row, DataRow)

        ' Besides the checks CheckTable performs, an edited row must also keep a non-empty
        ' RagioneSociale.
        If String.IsNullOrEmpty(grid.GetValue("RagioneSociale").ToString) Then
            errors &= "La Ragione Sociale non può essere vuota."
        End If

        If CDbl(editAnno.Text) = 2006 OrElse CDbl(editAnno.Text) = 2007 Then
            If String.IsNullOrEmpty(grid.GetValue("PartitaIVA").ToString) Then
                errors &= " Partita IVA obbligatoria per gli anni 2006 e 2007."
            End If
        End If

        If Not ControllaPartitaIVA(grid.GetValue("PartitaIVA").ToString, False) Then
            errors &= m_partitaIVAError
        End If

        ' The Select also returns the edited row itself, so more than one match means another row
        ' shares the number; single quotes are doubled to keep the filter valid. The row is
        ' flagged only if no other row already carries the duplicate marker. With two rows sharing
        ' a number, editing the clean one keeps it clean and editing the flagged one keeps it
        ' flagged, as CheckIvaDupes left them.
        If Not String.IsNullOrEmpty(grid.GetValue("PartitaIVA").ToString) Then
            Dim duplicates() As DataRow = DirectCast(grid.DataSource, DataTable).Select("PartitaIVA = '" & grid.GetValue("PartitaIVA").ToString.Replace("'", "''") & "'")
            If duplicates.Length > 1 Then
                Dim check As Boolean = False
                For Each dupe In duplicates
                    If dupe IsNot soggetto AndAlso dupe.RowError.Contains("Partita IVA duplicata.") Then
                        check = True
                        Exit For
                    End If
                Next
                If Not check Then
                    errors &= " Partita IVA duplicata."
                End If
            End If
        End If

        If Not String.IsNullOrEmpty(grid.GetValue("CodiceFiscale").ToString) Then
            If Not ControllaCodiceFiscale(grid.GetValue("CodiceFiscale").ToString, True) AndAlso Not ControllaPartitaIVA(grid.GetValue("CodiceFiscale").ToString, False) Then
                errors &= m_codiceFiscaleError
            End If
        End If

        If grid.GetValue("Imponibile") = 0 AndAlso _
            grid.GetValue("Imposta") = 0 AndAlso _
            grid.GetValue("Esente") = 0 AndAlso _
            grid.GetValue("NonImponibile") = 0 Then
            errors &= " Almeno un importo è necessario. Cancellare la riga se non ci sono valorizzazioni utili da aggiornare."
        End If

        ' Errors replace RowError and set Corretto to False. A clean row gets both reset, and this
        ' is the only place in the code that sets Corretto to True.
        If Not String.IsNullOrEmpty(errors) Then
            Beep()
            soggetto.RowError = errors
            soggetto("Corretto") = False
        Else
            soggetto.RowError = String.Empty
            soggetto("Corretto") = True
        End If
        SetErrorMessage(soggetto.Table)

    End Sub

    ''' <summary>
    ''' Any table that is not a Clienti table is treated as the suppliers list. Unlike CheckTable,
    ''' this also clears the label when no row has an error.
    ''' </summary>
    Private Sub SetErrorMessage(ByVal table As DataTable)
        Dim lbl As Label
        If TypeOf table Is ElencoClientiFornitoriDataSet.ClientiDataTable Then
            lbl = lblClienti
        Else
            lbl = lblFornitori
        End If
        If table.HasErrors Then
            lbl.Text = m_errorMessage
        Else
            lbl.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds m_DS.Impostazioni as a single row from the current settings controls. Salva and
    ''' DoExport call it so the saved file and the heading records match what is on screen.
    ''' </summary>
    Private Sub UpdateImpostazioni()
        With m_DS.Impostazioni
            ' Clearing first keeps exactly one settings row, which Apri and DoExport read as row
            ' 0.
            .Clear()
            Dim i As ElencoClientiFornitoriDataSet.ImpostazioniRow = CType(.NewRow, ElencoClientiFornitoriDataSet.ImpostazioniRow)
            With i
                .BeginEdit()
                .PersonaGiuridica = CType(cboPersona.SelectedValue, Boolean)
                .CodiceFiscale = editCodiceFiscale.Text.ToUpper
                .PartitaIVA = editPartitaIVA.Text.ToUpper
                .Cognome = editCognome.Text.ToUpper
                .Nome = editNome.Text.ToUpper
                .Denominazione = editDenominazione.Text.ToUpper
                .Anno = editAnno.Text
                .IsClienti = chkClienti.Checked
                .IsFornitori = chkFornitori.Checked
                .CodiceFiscaleIntermediario = editCFIntermediario.Text.ToUpper
                .Caf = editCAF.Text.ToUpper
                .Autore = cboPredisposta.SelectedValue.ToString
                ' An empty commitment date is stored as DateTime.MinValue. DoHeading writes that
                ' value as 00000000, and Apri turns it back into an empty date.
                If cboDataImpegno.BindableValue Is DBNull.Value Then
                    .DataImpegno = DateTime.MinValue
                Else
                    .DataImpegno = CType(cboDataImpegno.BindableValue, Date)
                End If

                .EndEdit()
            End With
            .Rows.Add(i)
        End With
    End Sub

    ''' <summary>
    ''' Writes the export file in record order: type 0 heading, client records, supplier records,
    ''' type 3 summary and type 9 footer. Any failure, including one a step has already wrapped, is
    ''' wrapped again in an ECFExportException for Esporta. The Finally closes the writer whether or
    ''' not a step failed.
    ''' </summary>
    Private Sub DoExport(ByVal path As String)
        Dim i As ElencoClientiFornitoriDataSet.ImpostazioniRow
        Try
            UpdateImpostazioni()
            i = CType(m_DS.Impostazioni.Rows(0), ElencoClientiFornitoriDataSet.ImpostazioniRow)
            m_SW = New StreamWriter(path)
            ' The heading's type digit is written here, before DoHeading writes the rest of the
            ' line; DoFooter does the same with 9.
            m_SW.Write(0.ToString)
            DoHeading(i)
            DoClienti(i)
            DoFornitori(i)
            DoRiepilogo(i)
            DoFooter(i)
        Catch ex As Exception
            Throw New ECFExportException("DoExport", ex)
        Finally
            If m_SW IsNot Nothing Then
                m_SW.Close()
                m_SW.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Adds a text field: an 8-character id followed by the value left-aligned in 16 characters.
    ''' Empty values are omitted, so a record holds only fields with content. The first field of a
    ''' record starts it through WriteHeading, and the 70th closes it through CheckFields. PadRight
    ''' only pads, so a value longer than 16 characters is written whole and widens the field.
    ''' </summary>
    Private Sub WriteString(ByVal id As String, ByVal value As String)
        If String.IsNullOrEmpty(value) Then
            Exit Sub
        End If

        If m_fields = 0 Then
            WriteHeading()
        End If
        m_record.Append(id)
        m_record.Append(value.PadRight(16))
        m_fields += 1
        CheckFields()
    End Sub

    ''' <summary>
    ''' Numeric counterpart of WriteString: the value is right-aligned in 16 characters and zero is
    ''' omitted. For example, 1500 becomes the id, twelve spaces and 1500.
    ''' </summary>
    Private Sub WriteNumber(ByVal id As String, ByVal value As Integer)
        If value = 0 Then
            Exit Sub
        End If

        If m_fields = 0 Then
            WriteHeading()
        End If
        m_record.Append(id)
        m_record.Append(value.ToString.PadLeft(16))
        m_fields += 1
        CheckFields()
    End Sub

    ''' <summary>
    ''' A record holds at most 70 fields: one type digit plus 70 × 24 characters is 1681, within the
    ''' 1797-character width. At the limit the record is written, and resetting m_fields to 0 makes
    ''' the next field start a new record, so one subject's fields can continue in the following
    ''' record.
    ''' </summary>
    Private Sub CheckFields()
        If m_fields = 70 Then
            WriteFooter()
            m_fields = 0
            ' The fresh, empty buffer means that the final WriteFooter of a list writes nothing
            ' when the last field has just closed a record.
            m_record = New StringBuilder(1797)
        End If
    End Sub

    ''' <summary>
    ''' Starts a new client or supplier record with the digit of m_kind, so m_kind must be set
    ''' before the first field.
    ''' </summary>
    Private Sub WriteHeading()
        Try
            m_record = New StringBuilder(1797)
            m_record.Append(CInt(m_kind).ToString)
        Catch ex As Exception
            Throw New ECFExportException("WriteHeading", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Pads the current record with spaces up to its 1797-character capacity and ends it with A and
    ''' a line break, like every record in the file. An empty buffer is skipped, so no blank record
    ''' is written after CheckFields has just flushed.
    ''' </summary>
    Private Sub WriteFooter()
        Try
            If Not String.IsNullOrEmpty(m_record.ToString) Then
                m_record.Append(Space(m_record.Capacity - m_record.Length))
                m_SW.Write(m_record.ToString)
                m_SW.Write("A")
                m_SW.Write(vbNewLine)
            End If
        Catch ex As Exception
            Throw New ECFExportException("WriteFooter", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Writes every client as a series of fields: a progressive number from 1, the two codes and
    ''' the amounts, each under its own id. The progressive number is never zero, so every client
    ''' contributes at least one field. The final WriteFooter flushes a partly filled last record;
    ''' with no clients nothing is written.
    ''' </summary>
    Private Sub DoClienti(ByRef i As ElencoClientiFornitoriDataSet.ImpostazioniRow)
        Try
            m_fields = 0
            m_kind = RecordKind.Clienti
            Dim j As Integer
            If m_DS.Clienti.Count > 0 Then
                For Each c As ElencoClientiFornitoriDataSet.ClientiRow In m_DS.Clienti
                    j += 1
                    WriteNumber("CL001001", j)
                    WriteString("CL002001", c.CodiceFiscale)
                    WriteString("CL003001", c.PartitaIVA)
                    WriteNumber("CL004001", c.Imponibile)
                    WriteNumber("CL004002", c.Imposta)
                    WriteNumber("CL005001", c.NonImponibile)
                    WriteNumber("CL006001", c.Esente)
                    WriteNumber("CL007001", c.IvaNonEsposta)
                    WriteNumber("CL008001", c.VariazioniImponibile)
                    WriteNumber("CL008002", c.VariazioniImposta)
                    WriteNumber("CL009001", c.VariazioniNonImponibile)
                    WriteNumber("CL010001", c.VariazioniEsente)
                    WriteNumber("CL011001", c.VariazioniIvaNonEsposta)
                Next
                WriteFooter()
            End If
        Catch ex As Exception
            Throw New ECFExportException("DoClienti", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same scheme as DoClienti, with supplier ids, record type 2 and the extra
    ''' ImponibileImpostaInclusa amounts. m_fields and m_kind are reset only when suppliers exist;
    ''' with none, nothing is written.
    ''' </summary>
    Private Sub DoFornitori(ByRef i As ElencoClientiFornitoriDataSet.ImpostazioniRow)
        Try
            If m_DS.Fornitori.Count > 0 Then
                m_fields = 0
                m_kind = RecordKind.Fornitori
                Dim j As Integer
                For Each f As ElencoClientiFornitoriDataSet.FornitoriRow In m_DS.Fornitori
                    j += 1
                    WriteNumber("FR001001", j)
                    WriteString("FR002001", f.CodiceFiscale)
                    WriteString("FR003001", f.PartitaIVA)
                    WriteNumber("FR004001", f.Imponibile)
                    WriteNumber("FR004002", f.Imposta)
                    WriteNumber("FR005001", f.ImponibileImpostaInclusa)
                    WriteNumber("FR006001", f.NonImponibile)
                    WriteNumber("FR007001", f.Esente)
                    WriteNumber("FR008001", f.IvaNonEsposta)
                    WriteNumber("FR009001", f.VariazioniImponibile)
                    WriteNumber("FR009002", f.VariazioniImposta)
                    WriteNumber("FR010001", f.VariazioniImponibileImpostaInclusa)
                    WriteNumber("FR011001", f.VariazioniNonImponibile)
                    WriteNumber("FR012001", f.VariazioniEsente)
                    WriteNumber("FR013001", f.VariazioniIvaNonEsposta)
                Next
                WriteFooter()
            End If
        Catch ex As Exception
            Throw New ECFExportException("DoFornitori", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the single type 3 summary record: the two row counts zero-padded to 8 digits, ten
    ''' client totals and twelve supplier totals right-aligned in 20 characters, then 1340 spaces.
    ''' The total width is 1 + 8 + 8 + 200 + 240 + 1340 = 1797, the same as the other records,
    ''' before the closing A.
    ''' </summary>
    Private Sub DoRiepilogo(ByRef i As ElencoClientiFornitoriDataSet.ImpostazioniRow)
        Try
            m_SW.Write(3.ToString)
            m_SW.Write(CStr(m_DS.Clienti.Count.ToString.PadLeft(8, "0"c)))
            m_SW.Write(CStr(m_DS.Fornitori.Count.ToString.PadLeft(8, "0"c)))
            ' Compute with Sum returns DBNull on an empty table, so an empty list writes ten zero
            ' fields for clients, or twelve for suppliers, instead.
            If m_DS.Clienti.Count > 0 Then
                m_SW.Write(CInt(m_DS.Clienti.Compute("Sum(Imponibile)", "")).ToString.PadLeft(20))
                m_SW.Write(CInt(m_DS.Clienti.Compute("Sum(Imposta)", "")).ToString.PadLeft(20))
                m_SW.Write(CInt(m_DS.Clienti.Compute("Sum(NonImponibile)", "")).ToString.PadLeft(20))
                m_SW.Write(CInt(m_DS.Clienti.Compute("Sum(Esente)", "")).ToString.PadLeft(20))
                m_SW.Write(CInt(m_DS.Clienti.Compute("Sum(IvaNonEsposta)", "")).ToString.PadLeft(20))
                m_SW.Write(CInt(m_DS.Clienti.Compute("Sum(VariazioniImponibile)", "")).ToString.PadLeft(20))
                m_SW.Write(CInt(m_DS.Clienti.Compute("Sum(VariazioniImposta)", "")).ToString.PadLeft(20))
                m_SW.Write(CInt(m_DS.Clienti.Compute("Sum(VariazioniNonImponibile)", "")).ToString.PadLeft(20))
                m_SW.Write(CInt(m_DS.Clienti.Compute("Sum(VariazioniEsente)", "")).ToString.PadLeft(20))
                m_SW.Write(CInt(m_DS.Clienti.Compute("Sum(VariazioniIvaNonEsposta)", "")).ToString.PadLeft(20))
            Else
                m_SW.Write(0.ToString.PadLeft(20))
                m_SW.Write(0.ToString.PadLeft(20))
                m_SW.Write(0.ToString.PadLeft(20))
                m_SW.Write(0.ToString.PadLeft(20))
                m_SW.Write(0.ToString.PadLeft(20))
                m_SW.Write(0.ToString.PadLeft(20))
                m_SW.Write(0.ToString.PadLeft(20))
                m_SW.Write(0.ToString.PadLeft(20))
                m_SW.Write(0.ToString.PadLeft(20))
                m_SW.Write(0.ToString.PadLeft(20))
            End If
            If m_DS.Fornitori.Count > 0 Then
                m_SW.Write(CInt(m_DS.Fornitori.Compute("Sum(Imponibile)", "")).ToString.PadLeft(20))
                m_SW.Write(CInt(m_DS.Fornitori.Compute("Sum(Imposta)", "")).ToString.PadLeft(20))
                m_SW.Write(CInt(m_DS.Fornitori.Compute("Sum(ImponibileImpostaInclusa)", "")).ToString.PadLeft(20))
                m_SW.Write(CInt(m_DS.Fornitori.Compute("Sum(NonImponibile)", "")).ToString.PadLeft(20))
                m_SW.Write(CInt(m_DS.Fornitori.Compute("Sum(Esente)", "")).ToString.PadLeft(20))
                m_SW.Write(CInt(m_DS.Fornitori.Compute("Sum(IvaNonEsposta)", "")).ToString.PadLeft(20))
                m_SW.Write(CInt(m_DS.Fornitori.Compute("Sum(VariazioniImponibile)", "")).ToString.PadLeft(20))
                m_SW.Write(CInt(m_DS.Fornitori.Compute("Sum(VariazioniImposta)", "")).ToString.PadLeft(20))
                m_SW.Write(CInt(m_DS.Fornitori.Compute("Sum(VariazioniImponibileImpostaInclusa)", "")).ToString.PadLeft(20))
                m_SW.Write(CInt(m_DS.Fornitori.Compute("Sum(VariazioniNonImponibile)", "")).ToString.PadLeft(20))
                m_SW.Write(CInt(m_DS.Fornitori.Compute("Sum(VariazioniEsente)", "")).ToString.PadLeft(20))
                m_SW.Write(CInt(m_DS.Fornitori.Compute("Sum(VariazioniIvaNonEsposta)", "")).ToString.PadLeft(20))
            Else
                m_SW.Write(0.ToString.PadLeft(20))
                m_SW.Write(0.ToString.PadLeft(20))
                m_SW.Write(0.ToString.PadLeft(20))
                m_SW.Write(0.ToString.PadLeft(20))
                m_SW.Write(0.ToString.PadLeft(20))
                m_SW.Write(0.ToString.PadLeft(20))
                m_SW.Write(0.ToString.PadLeft(20))
                m_SW.Write(0.ToString.PadLeft(20))
                m_SW.Write(0.ToString.PadLeft(20))
                m_SW.Write(0.ToString.PadLeft(20))
                m_SW.Write(0.ToString.PadLeft(20))
                m_SW.Write(0.ToString.PadLeft(20))
            End If
            m_SW.Write(Space(1340))
            m_SW.Write("A")
            m_SW.Write(vbNewLine)
        Catch ex As Exception
            Throw New ECFExportException("DoRiepilogo", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The footer is a 9 digit followed by the same body as the heading, so the file begins and
    ''' ends with the same identification data.
    ''' </summary>
    Private Sub DoFooter(ByRef i As ElencoClientiFornitoriDataSet.ImpostazioniRow)
        Try
            m_SW.Write(9.ToString)
            DoHeading(i)
        Catch ex As Exception
            Throw New ECFExportException("DoFooter", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the body of a heading or footer record from the settings row and Preferenze. A
    ''' natural person fills surname 26, name 25, sex, birth date, birth place 40 and province 2,
    ''' while a legal person fills name 70, seat place 40 and province 2. The other kind's slots get
    ''' spaces or zeros, so with a one-character sex both branches take 214 characters. With a
    ''' four-digit year and a one-character Autore, the record reaches 1797 characters before the A.
    ''' </summary>
    Private Sub DoHeading(ByRef i As ElencoClientiFornitoriDataSet.ImpostazioniRow)
        Try
            m_SW.Write("ECF0038")
            m_SW.Write(i.CodiceFiscale.PadRight(16))
            m_SW.Write(i.PartitaIVA.PadRight(11))
            If Not i.PersonaGiuridica Then
                m_SW.Write(i.Cognome.PadRight(26))
                m_SW.Write(i.Nome.PadRight(25))
                m_SW.Write(Preferenze.Sesso.ToUpper)
                m_SW.Write(Preferenze.DataNascita.ToString("ddMMyyyy"))
                m_SW.Write(Preferenze.LocalitàNascita.ToUpper.PadRight(40))
                ' Substring(0, 2) keeps the first two characters of the province and throws if
                ' there are fewer, which DoExport reports as a failed export.
                m_SW.Write(Preferenze.ProvinciaNascita.ToUpper.Substring(0, 2))
                m_SW.Write(Space(70))
                m_SW.Write(Space(40))
                m_SW.Write(Space(2))
            Else
                m_SW.Write(Space(26))
                m_SW.Write(Space(25))
                m_SW.Write(Space(1))
                m_SW.Write("00000000")
                m_SW.Write(Space(40))
                m_SW.Write(Space(2))
                m_SW.Write(i.Denominazione.PadRight(70))
                m_SW.Write(Preferenze.SedeLegaleLocalità.ToUpper.PadRight(40))
                m_SW.Write(Preferenze.SedeLegaleProvincia.ToUpper.Substring(0, 2))
            End If
            ' After the subject block come 16 spaces, the year, eight zeros, the intermediary
            ' fiscal code, the CAF number, the Autore code and the commitment date.
            m_SW.Write(Space(16))
            m_SW.Write(i.Anno)
            m_SW.Write("00000000")
            m_SW.Write(i.CodiceFiscaleIntermediario.PadRight(16))
            ' Pads the CAF number with zeros on the left, so "12" becomes "00012".
            m_SW.Write(i.Caf.PadLeft(5, "0"c))
            m_SW.Write(i.Autore)
            ' DateTime.MinValue marks a missing commitment date, which is written as eight zeros.
            If i.DataImpegno = Date.MinValue Then
                m_SW.Write("00000000")
            Else
                m_SW.Write(i.DataImpegno.ToString("ddMMyyyy"))
            End If
            m_SW.Write(Space(1490))
            m_SW.Write("A")
            m_SW.Write(vbNewLine)
        Catch ex As Exception
            Throw New ECFExportException("DoHeading", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Routes each toolbar command to its action by comparing the clicked command's key.
    ''' </summary>
    Private Sub cmdManager_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles cmdManager.CommandClick
        Select Case e.Command.Key
            Case cmdElabora.Key
                Elabora()
            Case cmdSalva.Key
                Salva()
            Case cmdApri.Key
                Apri()
            Case cmdEsporta.Key
                Esporta()
        End Select
    End Sub

    ''' <summary>
    ''' Exports only when the settings are valid and neither list has a row with RowError set, so
    ''' every flagged row must be corrected in the grid or deleted first. Exceptions from DoExport
    ''' are caught here and shown through ShowMessage.
    ''' </summary>
    Private Sub Esporta()
        If Not ValidateData() Then
            Exit Sub
        End If

        If m_DS.Clienti.HasErrors OrElse m_DS.Fornitori.HasErrors Then
            MessageBox.Show("L'elenco Clienti e/o l'elenco Fornitori presentano degli errori formali che occorre correggere prima di poter eseguire l'esportazione.", _
                "Attenzione!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim dialog As New SaveFileDialog
        With dialog
            .InitialDirectory = "c:\"
            .Filter = "Elenco Clienti Fornitori (*.ecf)|*.ecf|Tutti i files (*.*)|*.*"
            .FilterIndex = 1
            .RestoreDirectory = True
            If .ShowDialog() = DialogResult.OK Then
                'La directory deve essere già stata creata
                Try
                    ShowMessage("Esportazione elenco clienti e fornitori in corso...")
                    DoExport(.FileName)
                    ShowMessage("Esportazione elenco clienti e fornitori completata.")
                Catch etoExport As Exception
                    ShowMessage(etoExport)
                    ShowMessage()
                End Try
            End If
        End With
    End Sub

    ''' <summary>
    ''' Validates the settings, then recomputes the checked lists into a new dataset. Each list runs
    ''' in its own Try, so a failure in the client list is reported and the supplier list is still
    ''' produced. Save and Export are enabled afterwards in every case.
    ''' </summary>
    Private Sub Elabora()
        If Not ValidateData() Then
            Exit Sub
        End If
        tabClienti.Enabled = False
        tabFornitori.Enabled = False

        ShowMessage("Elaborazione elenchi clienti e/o fornitori in corso...")
        ' DoEvents lets the status message repaint before processing starts.
        Application.DoEvents()
        ' A new dataset replaces any opened or previously computed one, so a list that is not
        ' checked ends up empty.
        m_DS = New ElencoClientiFornitoriDataSet
        If chkClienti.Checked Then
            Try
                ElaboraElenco(tipoElenco.Clienti)
                tabClienti.Enabled = True
            Catch exclienti As Exception
                ShowMessage(exclienti)
            End Try
        End If
        If chkFornitori.Checked Then
            Try
                ElaboraElenco(tipoElenco.Fornitori)
                tabFornitori.Enabled = True
            Catch exfornitori As Exception
                ShowMessage(exfornitori)
            End Try
        End If
        ' Shows the clients tab when that list was requested, otherwise the suppliers tab.
        If chkClienti.Checked Then
            tabGenerale.SelectedTab = tabClienti
        ElseIf chkFornitori.Checked Then
            tabGenerale.SelectedTab = tabFornitori
        End If
        ShowMessage("Elaborazione elenchi clienti e/o fornitori completata.")
        cmdSalva.Enabled = Janus.Windows.UI.InheritableBoolean.True
        cmdEsporta.Enabled = Janus.Windows.UI.InheritableBoolean.True
    End Sub

    ''' <summary>
    ''' Loads a list saved by Salva. The XML is read into a new dataset, settings row 0 is copied
    ''' back into the controls, and both tables are re-checked so RowError, Corretto and the labels
    ''' reflect the loaded rows.
    ''' </summary>
    Private Sub Apri()
        Dim dialog As New OpenFileDialog
        With dialog
            .InitialDirectory = "c:\"
            .Filter = "Elenco Clienti Fornitori Lanterex (*.ecfa)|*.ecfa|Tutti i files (*.*)|*.*"
            .FilterIndex = 1
            .RestoreDirectory = True
            If .ShowDialog() = DialogResult.OK Then
                Try
                    ShowMessage("Apertura elenco clienti e fornitori in corso...")
                    Using sr As New StreamReader(.FileName)
                    ' The old dataset is disposed and replaced before reading, so if the XML read
                    ' fails, m_DS is a new, possibly partly filled dataset rather than the
                    ' previous one.
                    If m_DS IsNot Nothing Then
                        m_DS.Dispose()
                    End If
                    m_DS = New ElencoClientiFornitoriDataSet
                    ' DTD processing is prohibited and no resolver is set, so the reader neither
                    ' processes a document type definition nor resolves external resources.
                    Dim settings As New System.Xml.XmlReaderSettings()
                    settings.DtdProcessing = System.Xml.DtdProcessing.Prohibit
                    settings.XmlResolver = Nothing
                    Using xr As System.Xml.XmlReader = System.Xml.XmlReader.Create(sr, settings)
                        ' IgnoreSchema reads data only into the tables and columns the typed
                        ' dataset already defines.
                        m_DS.ReadXml(xr, XmlReadMode.IgnoreSchema)
                    End Using
                    End Using
                    ' Requires an Impostazioni row; a file without one fails here and is reported
                    ' by the Catch.
                    With CType(m_DS.Impostazioni.Rows(0), ElencoClientiFornitoriDataSet.ImpostazioniRow)
                        cboPersona.SelectedValue = .PersonaGiuridica
                        editCodiceFiscale.Text = .CodiceFiscale
                        editPartitaIVA.Text = .PartitaIVA
                        editCognome.Text = .Cognome
                        editNome.Text = .Nome
                        editDenominazione.Text = .Denominazione
                        editAnno.Text = .Anno
                        chkClienti.Checked = .IsClienti
                        chkFornitori.Checked = .IsFornitori
                        editCFIntermediario.Text = .CodiceFiscaleIntermediario
                        editCAF.Text = .Caf
                        cboPredisposta.SelectedValue = .Autore
                        If .DataImpegno = DateTime.MinValue Then
                            cboDataImpegno.BindableValue = DBNull.Value
                        Else
                            cboDataImpegno.BindableValue = .DataImpegno
                        End If
                    End With
                    ' editAnno has just been set from the file, so the 2006/2007 VAT rule in
                    ' CheckTable uses the loaded year.
                    CheckTable(tipoElenco.Clienti, m_DS.Clienti)
                    CheckTable(tipoElenco.Fornitori, m_DS.Fornitori)
                    ShowMessage("Elenco clienti e fornitori caricato.")
                Catch etoOpen As Exception
                    ShowMessage(etoOpen)
                    ShowMessage()
                End Try
                ' This runs after the Try, so the grids are rebound even when loading failed
                ' part-way, showing whatever m_DS holds.
                If m_DS IsNot Nothing Then
                    InitElenco(m_DS.Clienti, m_DS.Fornitori)
                    cmdSalva.Enabled = Janus.Windows.UI.InheritableBoolean.True
                    cmdEsporta.Enabled = Janus.Windows.UI.InheritableBoolean.True
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Saves m_DS as XML without schema after UpdateImpostazioni has refreshed the settings row, so
    ''' Apri can restore both the lists and the settings. The command is enabled only after Elabora
    ''' or Apri has set m_DS.
    ''' </summary>
    Private Sub Salva()
        Dim dialog As New SaveFileDialog
        With dialog
            .InitialDirectory = "c:\"
            .Filter = "Elenco Clienti Fornitori Lanterex (*.ecfa)|*.ecfa|Tutti i files (*.*)|*.*"
            .FilterIndex = 1
            .RestoreDirectory = True
            If .ShowDialog() = DialogResult.OK Then
                'La directory deve essere già stata creata
                Try
                    ShowMessage("Salvataggio dell'elenco clienti e fornitori in corso...")
                    UpdateImpostazioni()
                    Using sw As New StreamWriter(.FileName)
                    m_DS.WriteXml(sw, XmlWriteMode.IgnoreSchema)
                    End Using
                    ShowMessage("Salvataggio elenco clienti e fornitori completato.")
                Catch etoSave As Exception
                    ShowMessage(etoSave)
                    ShowMessage()
                End Try
            End If
        End With
    End Sub

#End Region

End Class
End Namespace
