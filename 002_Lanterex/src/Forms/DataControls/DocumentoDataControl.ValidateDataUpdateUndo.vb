' Checks, saves and rolls back a document edited in this form, and sets up its detail grid.
' ValidateData runs ordered checks on the party, number, currency, lines, payment, bank
' coordinates and e-invoicing fields. The first failing check shows a message, moves to the
' matching tab, focuses the control and returns False. ValidateEmissione adds checks for issuing
' the document, and some of these only warn and let the user go on. UndoChanges rejects pending
' edits to due dates, lines and expenses before the base class rejects the header.
Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Enums
Imports Lanterex.Features
Imports Lanterex.Licensing
Imports System.Text

Namespace Forms.DataControls
Partial Public Class DocumentoDataControl
    Inherits DataControl

    ''' <summary>
    ''' Looks up one VAT reason row by Id in the CausaliIVA data and returns it only when exactly
    ''' one row matches. Zero matches or several matches give Nothing, as does a Nothing id.
    ''' </summary>
    Private Function GetIva(ByVal id As Object) As DataRowView
        If id Is Nothing Then Return Nothing

        'ridimensiono i dati e imposto il filtro 
        Dim dv As Data.DataProvider.ADataView = Tools.GenericTools.DataProvider.GetData(DataKeys.CausaliIVA)
        ' The filter stays set on the view that GetData returned after this method ends. The id is
        ' concatenated as text, so an id of 7 gives the filter "Id = 7".
        dv.RowFilter = "Id = " & id.ToString

        If dv.Count = 1 Then
            Return dv(0)
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Checks that apply when the document is issued. A missing warehouse reason blocks the save. A
    ''' zero net price or a missing payment on a self-invoice only warns, and answering Yes lets it
    ''' continue.
    ''' </summary>
    Friend Function ValidateEmissione() As Boolean
        'Emetti Fattura Elettronica
        Dim tipo As Enums.Documenti.Tipo = CType(Me.cboTipo.SelectedValue, Enums.Documenti.Tipo)
        ' These six types move stock, so they cannot go on without a warehouse reason.
        Select Case tipo
            Case Enums.Documenti.Tipo.FatturaDiVenditaImmediata,
                 Enums.Documenti.Tipo.TrasferimentoProduzione,
                 Enums.Documenti.Tipo.FatturaDiVenditaDifferita,
                 Enums.Documenti.Tipo.OrdineAFornitore,
                 Enums.Documenti.Tipo.DDTDiVendita,
                 Enums.Documenti.Tipo.ScontrinoFiscale
                If Me.cboCausaleMagazzino.SelectedItem Is Nothing Then
                    MessageBox.Show("E' necessario indicare una causale di magazzino.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Me.tabDocumento.SelectedIndex = 0
                    Me.cboCausaleMagazzino.Focus()
                    Return False
                End If
        End Select

        ' The first three types skip the zero-price scan. Every other type, including those with
        ' no case here, goes through it.
        Select Case tipo
            Case Enums.Documenti.Tipo.FatturaDiVenditaImmediata,
                 Enums.Documenti.Tipo.TrasferimentoProduzione,
                 Enums.Documenti.Tipo.ScontrinoFiscale

            Case Else
                Dim dv As DataView = CType(Me.grdRighe.DataSource, DataView) ' (Output) vista locale dei dettagli

                'verifico se il documento contiene qualche riga articolo o prestazione a prezzo zero:
                For Each rowView As DataRowView In dv
                    ' Lines with neither an article nor a service, such as pure text lines, cannot
                    ' carry a meaningful price, so they are not checked.
                    If rowView.Item("IdArticolo") Is DBNull.Value AndAlso rowView.Item("IdPrestazione") Is DBNull.Value Then
                        Continue For
                    End If

                    If Not rowView.Item("PrezzoNetto") Is DBNull.Value Then
                        ' A null net price is not treated as zero. Only an explicit value of zero
                        ' triggers the question.
                        If rowView.Item("PrezzoNetto") = 0 Then
                            If MessageBox.Show("Nel documento ci sono articoli e/o prestazioni con prezzo netto pari a zero. Proseguire comunque?", "Attenzione", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                                Me.tabDocumento.SelectedIndex = 1
                                Me.grdRighe.Focus()
                                Return False
                            Else
                                ' After one Yes the loop stops, so the user is asked at most once,
                                ' however many zero-price lines there are.
                                Exit For
                            End If
                        End If
                    End If
                Next
        End Select

        ' This soft check covers only self-invoices (Classe Autofatture) that have no child
        ' due-date rows yet through FK_Documenti_Scadenze. ValidateData excludes this same class
        ' from its hard payment requirement, so for self-invoices a missing payment is only a
        ' warning here.
        If Me.cboPagamento.SelectedItem Is Nothing AndAlso Me.Feature.CurrentRow("Classe") = Enums.Documenti.Classe.Autofatture _
                AndAlso CType(Me.Feature.CurrentRow.Row.GetChildRows("FK_Documenti_Scadenze"), companyDataSet.ScadenzeRow()).Length = 0 Then

            If MessageBox.Show("Non e' stato impostato un Pagamento e non potranno essere create le relative scadenze. Proseguire comunque?", "Attenzione", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                Me.tabDocumento.SelectedIndex = 0
                Me.cboPagamento.Focus()
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Each check returns as soon as it fails, so the order below decides which message the user
    ''' sees first. A True result means every check passed or the user confirmed each warning.
    ''' </summary>
    Friend Overrides Function ValidateData() As Boolean

        If Me.cboAnagrafica.cboAnagrafica.Value Is DBNull.Value Then
            MessageBox.Show("E' necessario indicare un'anagrafica.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.tabDocumento.SelectedIndex = 0
            Me.cboAnagrafica.Focus()
            Return False
        End If

        ' The numeric part of the number is required. The text part may be empty and is matched as
        ' null further down.
        If Me.editNumDoc_Numero.Text = "" Then
            MessageBox.Show("E' necessario indicare un numero documento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.tabDocumento.SelectedIndex = 0
            Me.editNumDoc_Numero.Focus()
            Return False
        End If

        'Verifico che esegua Data.CompanyDataSet non sia nullo
        If Not Tools.GenericTools.DataProvider.CompanyDataSet Is Nothing Then

            ' inizializzo la parte litera del numero documento con la quale andrò a controllare 
            ' l'univocità del numero.
            Dim filterParteTesto As String
            ' The text part is compared in upper case, and single quotes are doubled to escape
            ' them. For example, "a'b" becomes UPPER(NumeroParteTesto) = 'A''B'.
            If Me.editNumDoc_Testo.Text <> "" Then
                filterParteTesto = String.Format("UPPER(NumeroParteTesto) = '{0}' ", Me.editNumDoc_Testo.Text.ToUpper().Replace("'", "''"))
            Else
                filterParteTesto = "NumeroParteTesto Is Null"
            End If

            ' The duplicate search is limited to the calendar year of the document date, so the
            ' same number can be used again in another year.
            Dim anno As Integer = Me.cboData.Value.Year

            'preparo il filtro per la ricerca del duplicato
            Dim filter As String ' filtro tipo
            Dim filter2 As String ' filtro classe

            Dim tipo As Enums.Documenti.Tipo = CType(Me.cboTipo.SelectedValue, Enums.Documenti.Tipo)

            ' The type decides how wide the number series is. The first group is unique per type
            ' alone (sales DDTs, quotes and orders too: NewDocumentNumber numbers each in its own series). The second is unique per type and party. The third shares one series across
            ' every type except the six excluded below, limited to Classe Fatture. The fourth
            ' shares one series across the purchase types and the FattDiffFornitori filter, per
            ' party. For any unlisted type, filter stays Nothing; VB compares Nothing as equal to
            ' "", so the duplicate check is skipped.
            Select Case tipo
                Case Enums.Documenti.Tipo.FatturaDiVenditaImmediata, _
                     Enums.Documenti.Tipo.OrdineInterno, _
                     Enums.Documenti.Tipo.NotaDiCredito, _
                     Enums.Documenti.Tipo.NotaDiAddebito, _
                     Enums.Documenti.Tipo.ScontrinoFiscale, _
                     Enums.Documenti.Tipo.ScaricoTicket, _
                     Enums.Documenti.Tipo.DDTDiVendita, _
                     Enums.Documenti.Tipo.PreventiviClienti, _
                     Enums.Documenti.Tipo.Ordine

                    filter = "IdTipoDocumento = " & CInt(tipo)
                    filter2 = ""

                Case Enums.Documenti.Tipo.TrasferimentoProduzione, _
                     Enums.Documenti.Tipo.NotaDiCreditoSuFatturaDiAcquistoDifferita, _
                     Enums.Documenti.Tipo.NotaDiAddebitoSuFatturaDiAcquistoDifferita

                    filter = String.Format("IdTipoDocumento = {0} AND IdAnagrafica = {1}", CInt(tipo), Me.cboAnagrafica.BindableValue)
                    filter2 = ""

                Case Enums.Documenti.Tipo.FatturaDiVenditaDifferita, _
                     Enums.Documenti.Tipo.FatturaPFDifferita, _
                     Enums.Documenti.Tipo.FatturaPFImmediata, _
                     Enums.Documenti.Tipo.NotaDiCreditoSuFatturaPFDifferita, _
                     Enums.Documenti.Tipo.DDTPF, _
                     Enums.Documenti.Tipo.OrdinePF, _
                     Enums.Documenti.Tipo.ControlloDiQualita, _
                     Enums.Documenti.Tipo.Buono, _
                     Enums.Documenti.Tipo.ScaricoMerceSuCommessa, _
                     Enums.Documenti.Tipo.Comanda, _
                     Enums.Documenti.Tipo.VerificaPiano612012, _
                     Enums.Documenti.Tipo.FatturaRiepilogativa, _
                     Enums.Documenti.Tipo.NotaDiCreditoSuFatturaDiVenditaDifferita

                    Dim sb As New StringBuilder

                    sb.Append(String.Format("IdTipoDocumento <> {0} AND ", Convert.ToInt32(Enums.Documenti.Tipo.FatturaDiVenditaImmediata)))
                    sb.Append(String.Format("IdTipoDocumento <> {0} AND ", Convert.ToInt32(Enums.Documenti.Tipo.NotaDiAddebito)))
                    sb.Append(String.Format("IdTipoDocumento <> {0} AND ", Convert.ToInt32(Enums.Documenti.Tipo.NotaDiCredito)))
                    sb.Append(String.Format("IdTipoDocumento <> {0} AND ", Convert.ToInt32(Enums.Documenti.Tipo.ScontrinoFiscale)))
                    sb.Append(String.Format("IdTipoDocumento <> {0} AND ", Convert.ToInt32(Enums.Documenti.Tipo.OrdineInterno)))
                    sb.Append(String.Format("IdTipoDocumento <> {0}", Convert.ToInt32(Enums.Documenti.Tipo.ScaricoTicket)))

                    filter = sb.ToString
                    filter2 = String.Format("Classe = {0}", CInt(Enums.Documenti.Classe.Fatture))

                Case Enums.Documenti.Tipo.OrdineAFornitore, _
                     Enums.Documenti.Tipo.OfferteFornitori, _
                     Enums.Documenti.Tipo.DDTDiAcquisto, _
                     Enums.Documenti.Tipo.FatturaDiAcquistoDifferita, _
                     Enums.Documenti.Tipo.FatturaDiAcquistoImmediata, _
                     Enums.Documenti.Tipo.RapportiniDiProduzione, _
                     Enums.Documenti.Tipo.CarichiDaProduzione, _
                     Enums.Documenti.Tipo.ScaricoPerMaterialeDaDistruggere, _
                     Enums.Documenti.Tipo.ScaricoPerRotture, _
                     Enums.Documenti.Tipo.ScaricoPerConsumoInterno, _
                     Enums.Documenti.Tipo.CaricoPerReso, _
                     Enums.Documenti.Tipo.CaricoPerOmaggio, _
                     Enums.Documenti.Tipo.CaricoPerRinvenimento, _
                     Enums.Documenti.Tipo.CaricoPerConsegnaTemporanea, _
                     Enums.Documenti.Tipo.ScaricoPerOmaggio, _
                     Enums.Documenti.Tipo.ScaricoPerPrelievoTemporaneo, _
                     Enums.Documenti.Tipo.Adeguamento, _
                     Enums.Documenti.Tipo.CaricoPer612Catalogo

                    Dim filterDocumenti As String = Features.FattDiffFornitori.GetFatturaDifferitaFornitoriFilter(True).ToString

                    Dim sb As New StringBuilder

                    sb.Append(String.Format("(IdTipoDocumento = {0} OR ", Convert.ToInt32(Enums.Documenti.Tipo.OrdineAFornitore)))
                    sb.Append(String.Format("IdTipoDocumento = {0} OR ", Convert.ToInt32(Enums.Documenti.Tipo.DDTDiAcquisto)))
                    sb.Append(String.Format("IdTipoDocumento = {0} OR ", Convert.ToInt32(Enums.Documenti.Tipo.FatturaDiAcquistoDifferita)))
                    sb.Append(String.Format("IdTipoDocumento = {0} OR ", Convert.ToInt32(Enums.Documenti.Tipo.FatturaDiAcquistoImmediata)))
                    ' The FattDiffFornitori filter is OR-ed with the four purchase types inside
                    ' the parentheses. The party condition that follows therefore applies to the
                    ' whole group, not only to its last term.
                    sb.Append(String.Format("{0}) AND ", filterDocumenti))
                    ' Unlike the second group, the party Id is converted with Convert.ToInt32
                    ' before it is formatted into the filter.
                    sb.Append(String.Format("IdAnagrafica = {0}", Convert.ToInt32(Me.cboAnagrafica.BindableValue)))

                    filter = sb.ToString
                    filter2 = ""

            End Select

            'se filter, (la proprietà id del tipo selezionato), è diverso da "" allora controllo
            'che il numero documento non sia duplicato:
            If filter <> "" Then

                'aggiungo alla stringa di ricerca il filtro del tipo
                Dim filtro As String
                filtro = filter

                ' filter2 is set only for the shared invoice series. There it restricts the type
                ' exclusions to Classe Fatture.
                If filter2 <> "" Then
                    'Imposto il filtro della classe, i (filter) e i (filter2) verranno
                    'concatenati in AND
                    filtro += " And " & filter2
                End If

                ' The placeholders are out of order on purpose: {0} is the number, {3} is the
                ' text-part filter, and {1} and {2} are the first and last day of the year. For
                ' number 15 and an empty text part, the filter gets "NumeroParteNumerica = 15 And
                ' NumeroParteTesto Is Null" plus the year range.
                filtro += String.Format(" And NumeroParteNumerica = {0} And {3} And Data >= '{1}' And Data <= '{2}'", _
                                        editNumDoc_Numero.Value, _
                                        "01/01/" & anno.ToString, _
                                        "12/31/" & anno.ToString, _
                                        filterParteTesto)

                'param definisce se considerare la modifica corrente il current row oppure un duplicato
                Dim param As DuplicateId
                If Me.IsAddNew Then
                    param = DuplicateId.Current
                Else
                    param = DuplicateId.Other
                End If

                ' Rows with a value in IdModello never count as duplicates.
                filtro &= " AND IdModello Is Null"

                'Per la verifica dei duplicati devo verificare se ho un DocId valorizzato:
                'la modifica corrente può essere considerata uguale alla row corrente
                If Tools.GenericTools.DataProvider.Exist(Tools.GenericTools.DataProvider.ActiveCompanyId, "Documenti", filtro, CInt(Feature.CurrentRow.Item("Id")), param) Then
                    MessageBox.Show("Numero documento già utilizzato.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Me.tabDocumento.SelectedIndex = 0
                    Me.editNumDoc_Numero.Focus()
                    Return False
                End If
            End If
        End If

        If Me.cboValuta.SelectedText Is DBNull.Value Or Me.cboValuta.SelectedText Is Nothing Then
            MessageBox.Show("E' necessario indicare una valuta.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.tabDocumento.SelectedIndex = 0
            Me.cboValuta.Focus()
            Return False
        End If

        ' A row count of one or less is treated as having no detail line, so the grid must report
        ' at least two rows.
        If Me.grdRighe.GridEX.RowCount <= 1 Then
            MessageBox.Show("E' necessario indicare almeno una riga di dettaglio.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.grdRighe.GridEX.Focus()
            Return False
        End If


        ' When a pension fund contribution is entered, its VAT must be chosen as well.
        If Me.editCassa.Text <> "" And Me.cboIVACassa.SelectedText Is DBNull.Value Then
            MessageBox.Show("E' necessario indicare l'iva per la cassa previdenziale.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.cboIVACassa.Focus()
            Return False
        End If


        ' A payment is required except for self-invoices and for the three features named by their
        ' Tag. Self-invoices get only the soft warning in ValidateEmissione.
        If Me.cboPagamento.Value Is DBNull.Value AndAlso Me.Feature.CurrentRow("Classe") <> Enums.Documenti.Classe.Autofatture _
            AndAlso Me.Feature.Tag <> ExtendedList.ScaricoMerceSuCommessa _
            AndAlso Me.Feature.Tag <> ExtendedList.OrdineDaCliente _
            AndAlso Me.Feature.Tag <> ExtendedList.OrdineAFornitore Then
            MessageBox.Show("E' necessario indicare un pagamento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.tabDocumento.SelectedIndex = 0
            Me.cboPagamento.Focus()
            Return False
        End If


        ' HasErrors covers the whole table behind the grid, not only the rows visible in the view.
        If CType(Me.grdRighe.GridEX.DataSource, DataView).Table.HasErrors Then
            MessageBox.Show("Ci sono errori non risolti nella tabella dei dettagli. Risolverli prima di continuare.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            'passando nella tab dei dettagli, il controllo degli errori si innesca
            Me.tabDettagli.Select()
            Me.grdRighe.GridEX.Focus()
            Return False
        End If


        If CType(Me.grdSpese.GridEX.DataSource, DataView).Table.HasErrors Then
            MessageBox.Show("Ci sono errori non risolti nella tabella delle spese. Risolverli prima di continuare.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            'passando nella tab dei dettagli, il controllo degli errori si innesca
            Me.tabDettagli.Select()
            Me.grdSpese.GridEX.Focus()
            Return False
        End If

        'verifica formale CIN
        If Not String.IsNullOrEmpty(editCIN.Text) Then
            ' VerificaCin checks the CIN against the coordinates set on mBanche, so ABI, CAB and
            ' account must be assigned first.
            Me.mBanche.ABI = editABI.Text
            Me.mBanche.CAB = editCAB.Text
            Me.mBanche.ContoCorrente = editCC.Text
            If Not Me.mBanche.VerificaCin(editCIN.Text) Then
                MessageBox.Show("Il codice CIN non è corretto rispetto alle coordinate bancarie inserite.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.editCIN.Focus()
                Return False
            End If
        End If

        Dim integritaIban As String = ""

        'verifica formale IBAN
        If Not String.IsNullOrEmpty(editIBAN.Text) Then
            ' A failing format check on the IBAN blocks the save. The consistency checks that
            ' follow only warn.
            If Not Me.mBanche.CheckIBAN(editIBAN.Text) Then
                MessageBox.Show("Il codice IBAN non è corretto.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                tabDocumento.SelectedTab = Me.tabGenerale
                Me.editIBAN.Focus()
                Return False
            End If

            ' Only Italian IBANs are compared with the separate bank fields. Other countries pass
            ' once the format check succeeds.
            If Me.editIBAN.Text.StartsWith("IT") Then
                Me.mBanche.ABI = editABI.Text
                Me.mBanche.CAB = editCAB.Text
                Me.mBanche.ContoCorrente = editCC.Text
                Me.mBanche.CIN = editCIN.Text
                Me.mBanche.Paese = editCIN_Paese.Text

                ' The IBAN is rebuilt from the entered parts. Only when it differs from the typed
                ' one does the code look for which field disagrees.
                Dim calcoloIban As String = mBanche.CalcolaIBAN()

                If Me.editIBAN.Text <> calcoloIban Then
                    Dim cinTest As String = ""
                    Dim abiTest As String = ""
                    Dim cabTest As String = ""
                    Dim cc As String = ""

                    ' The offsets follow the Italian IBAN layout: country code and two check
                    ' digits, then CIN (1), ABI (5), CAB (5) and account (12), 27 characters in
                    ' all.
                    cinTest = Me.editIBAN.Text.Substring(4, 1)
                    abiTest = Me.editIBAN.Text.Substring(5, 5)
                    cabTest = Me.editIBAN.Text.Substring(10, 5)
                    cc = Me.editIBAN.Text.Substring(15, 12)

                    ' Empty fields are skipped. The first mismatching field in the order ABI, CAB,
                    ' CIN, account is the only one reported.
                    If Not String.IsNullOrEmpty(editABI.Text) AndAlso Not abiTest = editABI.Text Then
                        integritaIban = "Il codice IBAN non è corretto rispetto al codice ABI indicato."
                    ElseIf Not String.IsNullOrEmpty(editCAB.Text) AndAlso Not cabTest = editCAB.Text Then
                        integritaIban = "Il codice IBAN non è corretto rispetto al codice CAB indicato."
                    ElseIf Not String.IsNullOrEmpty(editCIN.Text) AndAlso Not cinTest = editCIN.Text Then
                        integritaIban = "Il codice IBAN non è corretto rispetto al codice CIN indicato."
                    ElseIf Not String.IsNullOrEmpty(editCC.Text) AndAlso Not cc = editCC.Text Then
                        integritaIban = "Il codice IBAN non è corretto rispetto al numero di conto corrente indicato."
                    End If
                End If
            End If

            ' integritaIban stays empty when the IBAN is not Italian or when the rebuilt IBAN
            ' matches. In that case no question is asked.
            If Not String.IsNullOrEmpty(integritaIban) Then
                If MessageBox.Show(integritaIban & " Si desidera proseguire comunque?", "Attenzione!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                    Me.tabDocumento.SelectedTab = Me.tabGenerale
                    Me.editIBAN.Focus()
                    Return False
                End If
            End If
        End If


        ' Any one of CIG, CUP or convention job code makes the public-administration document
        ' number mandatory.
        If (Not String.IsNullOrEmpty(editCodiceCIG.Text) Or Not String.IsNullOrEmpty(editCodiceCUP.Text) Or Not String.IsNullOrEmpty(editCodiceCommessaConvenzionePA.Text)) AndAlso String.IsNullOrEmpty(editNumeroDocumentoPA.Text) Then
            MessageBox.Show("In presenza di codice CIG, CUP o Codice Commessa e' necessario indicare anche il Numero Documento PA", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabDocumento.SelectedTab = Me.tabFE
            Me.editNumeroDocumentoPA.Focus()
            Return False
        End If

        ' A non-zero bonus percentage requires its reason. A zero percentage needs no reason.
        If editBonusFiscalePercentuale.Value <> 0 And String.IsNullOrEmpty(editBonusFiscaleCausale.Text) Then
            MessageBox.Show("In presenza di bonus fiscale è necessario indicare anche la relativa causale", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabDocumento.SelectedTab = Me.tabSpese
            Me.editBonusFiscaleCausale.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' A document is saved with its lines and expenses, the two child tables its form compares
    ''' (ChildRelation1 and 2). Deleting goes to the base class.
    ''' </summary>
    Friend Overrides Sub UpdateChanges(ByVal deleting As Boolean)
        If Not deleting Then
            ' The header, the lines and the expenses are passed together in one call, so none of
            ' the three is saved apart from the others.
            Tools.GenericTools.UpdateCompany(DataKeys.Documenti, DataKeys.Righe, DataKeys.SpeseDocumenti)
        Else
            MyBase.UpdateChanges(deleting)
        End If
    End Sub

    ''' <summary>
    ''' Sets the edit type, captions and tooltips of the line grid columns. Code and description
    ''' become multi-column combos only with the advanced warehouse license, and plain text boxes
    ''' otherwise.
    ''' </summary>
    Private Sub BuildGridRighe(ByVal row As DataRowView)
        'Allestimento grid finale
        Dim tr As Janus.Windows.GridEX.GridEXTable = Me.grdRighe.GridEX.RootTable

        'tipo di colonna (semplice o combo) in base alla licenza
        If Not License.Supports(ExtendedList.MagazzinoAvanzato) Then
            tr.Columns("CodiceArticolo").EditType = Janus.Windows.GridEX.EditType.TextBox
            tr.Columns("Descrizione").EditType = Janus.Windows.GridEX.EditType.TextBox

        Else 'magazzino avanzato
            tr.Columns("CodiceArticolo").EditType = Janus.Windows.GridEX.EditType.MultiColumnCombo
            tr.Columns("Descrizione").EditType = Janus.Windows.GridEX.EditType.MultiColumnCombo

        End If

        'codice
        With tr.Columns("CodiceArticolo")
            .Caption = "Codice"
            .HeaderToolTip = "codice articolo"
        End With

        'Descrizione
        With tr.Columns("Descrizione")
            .Caption = "Descrizione"
            .HeaderToolTip = "nome articolo"
            .WordWrap = True
            ' Descriptions wrap and may grow to 30 lines, so long line texts stay readable in the
            ' grid.
            .MaxLines = 30
        End With

        'IdPrestazione
        With tr.Columns("IdPrestazione")
            ' Without the Preventivazione license the service column is shown but cannot be
            ' edited.
            If Not License.Supports(ExtendedList.Preventivazione) Then
                .EditType = Janus.Windows.GridEX.EditType.NoEdit
            Else
                .EditType = Janus.Windows.GridEX.EditType.MultiColumnCombo
            End If

            .HeaderToolTip = "prestazione di servizio"
        End With

        'tag
        With tr.Columns("Tag")
            .Caption = "Taglia/Lotto"
            .HeaderToolTip = "Taglia, numero di serie o di lotto"
        End With

        tr.Columns("UnitàMisura").Caption = "U.M."
        tr.Columns("QuantitàEvasa").Caption = "Evasa"
        tr.Columns("QuantitàEvasa").HeaderToolTip = "quantità già evasa"
        tr.Columns("IdMagazzino").Caption = "Magazzino"
    End Sub

    ''' <summary>
    ''' Reject changes
    ''' </summary>
    Friend Overrides Sub UndoChanges()

        'accedo alla gestione delle scadenze per rifiutare le righe modificate
        Dim dvScad As ADataView = Tools.GenericTools.DataProvider.GetData(DataKeys.Scadenze)
        ' Only modified due-date rows are rejected here. Added and deleted rows are outside this
        ' row-state filter.
        dvScad.RowStateFilter = DataViewRowState.ModifiedCurrent

        Dim rowScad As DataRowView

        ' The loop runs backwards because a rejected row becomes Unchanged and drops out of the
        ' ModifiedCurrent view. The view shrinks with each step, and counting down keeps the
        ' remaining indices valid.
        For i As Integer = dvScad.Count - 1 To 0 Step -1
            rowScad = dvScad(i)
            rowScad.Row.RejectChanges()
        Next

        'rifiuto le modifiche ai dati correnti: Dettagli e Spese
        Dim dvGrid As DataView 'dataview locale al datagrid dei dettagli e delle spese
        Dim rowGrid As DataRowView

        dvGrid = CType(Me.grdRighe.GridEX.DataSource, DataView)
        ' All pending changes on the whole lines table are rejected, not only those of the rows in
        ' the view.
        dvGrid.Table.RejectChanges()

        'resetto l'errore di sincronizzazione
        For Each rowGrid In dvGrid
            ' The RowError is cleared on each row still in the view after the reject, so sync
            ' messages no longer show on the restored lines.
            rowGrid.Row.RowError = String.Empty
        Next


        'rifiuto le modifiche alle spese
        dvGrid = CType(Me.grdSpese.GridEX.DataSource, DataView)
        ' The expenses table is handled the same way as the lines: first all changes are rejected,
        ' then the row errors are cleared.
        dvGrid.Table.RejectChanges()

        'resetto l'errore di sincronizzazione
        For Each rowGrid In dvGrid
            rowGrid.Row.RowError = String.Empty
        Next

        ' The base class runs last, after the due dates, lines and expenses have been rolled back.
        MyBase.UndoChanges()

    End Sub

    ''' <summary>
    ''' Returns the column name "Intestazione", which the base DataControl uses as the document's
    ''' display field.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayField() As String
        Get
            Return "Intestazione"
        End Get
    End Property
End Class
End Namespace
