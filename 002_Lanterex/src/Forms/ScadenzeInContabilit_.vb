' Turns one selected scadenza (a client or supplier due item) into an accounting entry: a header
' row plus balanced Dare/Avere detail rows, with an optional extra-expense line. Setting Feature
' binds the combos and pre-fills causale, amount and VAT settlement mode from the scadenza row and
' the preferences. The change handlers keep the description boxes, the amount field and the
' accorpa checkbox consistent. btnCreaRegistrazione_Click checks the input, writes the rows
' through the feature's child lists, sets mIsOk and closes the form.
Imports Lanterex.Data

Namespace Forms
Friend Class ScadenzeInContabilità
    Inherits GenericForm

    ''' <summary>
    ''' Passed to SetIdEmissione to say whether a detail row is a collection or a payment, which
    ''' picks the preference causale it is compared with.
    ''' </summary>
    Public Enum TipoCausale
        Incasso = 0
        Pagamento = 1
    End Enum

    ''' <summary>
    ''' These values match cboTipoImporto.SelectedValue: Intero locks the amount to the full
    ''' ImportoDaPagare, while Indicato lets the user type a partial amount.
    ''' </summary>
    Friend Enum TipoImporto
        Intero = 1
        Indicato = 2
    End Enum

    ''' <summary>
    ''' Holds the scadenza feature: its CurrentRow is the scadenza being registered, and its
    ''' Features collection gives the causali, chart of accounts and registrations lists.
    ''' </summary>
    Private mFeature As Features.Feature

    Friend Property Feature() As Features.Feature
        Get
            Return mFeature
        End Get
        Set(ByVal Value As Features.Feature)
            mFeature = Value
            ' The field must be assigned before CreateBindings, because the bindings read the
            ' sub-features from mFeature.
            CreateBindings()

            ' Resets the outcome flag each time a new scadenza is loaded, so a previous success
            ' does not carry over.
            mIsOk = False

            'Preparo i campi da valorizzare
            Dim causale As Object
            ' The default causali are read from the first row of the CausaliPagamento list. Client
            ' scadenze, normal or rientro, take the client default and supplier scadenze take the
            ' supplier default.
            Dim causali As DataRowView = CType(mFeature.Features(Features.ExtendedList.CausaliPagamento).DataSource, DataView)(0)
            If mFeature.CurrentRow("TipoScadenza") = Enums.Scadenze.Tipo.ScadenzaClienteEmessa OrElse mFeature.CurrentRow("TipoScadenza") = Enums.Scadenze.Tipo.ScadenzaClienteEmessaRientro Then
                causale = causali("IdCausaleScadenzeClienti")

            ElseIf mFeature.CurrentRow("TipoScadenza") = Enums.Scadenze.Tipo.ScadenzaFornitoreEmessa OrElse mFeature.CurrentRow("TipoScadenza") = Enums.Scadenze.Tipo.ScadenzaFornitoreEmessaRientro Then
                causale = causali("IdCausaleScadenzeFornitori")

            End If

            ' When a default causale exists, assigning it raises cboCausale_ValueChanged, which
            ' fills editCausale, and focus moves on to the account. Otherwise the user has to pick
            ' a causale first.
            If causale IsNot DBNull.Value Then
                cboCausale.Value = causale
                cboConto.Focus()

            Else
                cboCausale.Focus()

            End If
            ' The amount starts at the full due amount. Selecting 1 (TipoImporto.Intero) then runs
            ' cboTipoImporto_SelectedValueChanged, which makes the amount field read-only.
            editImporto.Value = Feature.CurrentRow("ImportoDaPagare")
            cboTipoImporto.SelectedValue = 1
            chkAccorpaSpesa.CheckedValue = CheckState.Unchecked

            ' Setting cboLiquidazione.SelectedValue raises cboLiquidazione_SelectedValueChanged,
            ' which may enable or disable chkAccorpaSpesa. The explicit Enabled assignments below
            ' run afterwards and decide the final state.
            If Lanterex.Tools.GenericTools.Preferenze.LiquidazioneIVA = Enums.Preferenze.LiquidazioneIVA.Cassa Then
                ' Documents dated on or before the fixed cutoff are settled by accrual even when
                ' the preference is cash-based. Later ones follow the preference.
                If CDate(Feature.CurrentRow("DocumentoData")) <= New Date(2012, 11, 30) Then
                    cboLiquidazione.SelectedValue = Enums.Preferenze.LiquidazioneIVA.Competenza 'Se la scadenza si riferisce a documenti emessi fino al 30/11/2012, imposta "Per competenza"
                Else
                    cboLiquidazione.SelectedValue = Lanterex.Tools.GenericTools.Preferenze.LiquidazioneIVA
                End If
                chkAccorpaSpesa.Enabled = False 'Disabilita l'accorpamento nel caso di Liquidazione dell'IVA per cassa

            Else
                ' Under accrual preferences the combo is hidden, so SetIdEmissione never sees
                ' Cassa and never links entries.
                cboLiquidazione.SelectedValue = Enums.Preferenze.LiquidazioneIVA.Competenza 'Se la Liquidazione IVA è per competenza, applica il regime di competenza senza possibilita' di modifiche
                lblLiquidazione.Visible = False
                cboLiquidazione.Visible = False

                chkAccorpaSpesa.Enabled = True

            End If

        End Set
    End Property

    ''' <summary>
    ''' Binds the three lookup combos. The causale drop-down is rebuilt to show only Codice and
    ''' Nome: RetrieveStructure creates every column, and Clear removes them before the two are
    ''' added.
    ''' </summary>
    Private Sub CreateBindings()
        With cboCausale
            .DisplayMember = "Codice"
            .Feature = mFeature.Features(Features.ExtendedList.CausaliContabili)
            .ValueMember = "Id"
            With .DropDownList
                .RetrieveStructure()
                .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                .Columns.Clear()

                Dim col As New Janus.Windows.GridEX.GridEXColumn
                col.Key = "Codice"
                col.Caption = "Codice"
                col.DataMember = "Codice"
                .Columns.Add(col)

                col = New Janus.Windows.GridEX.GridEXColumn
                col.Key = "Nome"
                col.Caption = "Nome"
                col.DataMember = "Nome"
                .Columns.Add(col)

                .AutoSizeColumns()
            End With
        End With

        ' The movement account and the expense account both draw from the same chart-of-accounts
        ' list. Their rows supply Conto, ContoEsteso, Nome, TipoConto and Sezione to the detail
        ' lines.
        cboConto.Feature = mFeature.Features(Features.ExtendedList.PianoDeiConti)
        cboContoSpesa.Feature = mFeature.Features(Features.ExtendedList.PianoDeiConti)

    End Sub

    ''' <summary>
    ''' This handler and the two below copy the selected row's Nome into a description box, and
    ''' clear it when nothing is selected (index -1).
    ''' </summary>
    Private Sub cboCausale_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCausale.ValueChanged
        If cboCausale.SelectedIndex = -1 Then
            editCausale.Text = ""
        Else
            editCausale.Text = cboCausale.CurrentRow("Nome")
        End If
    End Sub

    Private Sub cboConto_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboConto.ValueChanged
        If cboConto.SelectedIndex = -1 Then
            editConto.Text = ""
        Else
            editConto.Text = cboConto.CurrentRow("Nome")
        End If
    End Sub

    Private Sub cboContoSpesa_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboContoSpesa.ValueChanged
        If cboContoSpesa.SelectedIndex = -1 Then
            editContoSpesa.Text = ""
        Else
            editContoSpesa.Text = cboContoSpesa.CurrentRow("Nome")
        End If
    End Sub

    ''' <summary>
    ''' Set to True only after a registration has been built. It is Friend so the code that opened
    ''' the form can read the outcome once the form closes.
    ''' </summary>
    Friend mIsOk As Boolean = False
    ''' <summary>
    ''' Builds the accounting entry. Worked example: a scadenza of 1000 with an expense of 20. With
    ''' accorpa checked, the movement line is 980 (Dare) or 1020 (Avere) and the expense line
    ''' carries Dare 20. Without accorpa, the movement line is 1000 and two extra lines post Dare 20
    ''' to the expense account and Avere 20 to the movement account. In both cases the totals
    ''' balance.
    ''' </summary>
    Private Sub btnCreaRegistrazione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreaRegistrazione.Click
        ' Causale and movement account are required. An expense account is required only when the
        ' expense amount is non-zero.
        If cboCausale.SelectedIndex = -1 Then
            MessageBox.Show("Indicare una causale.", "Attenzione!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub

        ElseIf cboConto.SelectedIndex = -1 Then
            MessageBox.Show("Indicare un conto.", "Attenzione!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub

        ElseIf editImportoSpesa.Value <> 0 AndAlso cboContoSpesa.SelectedIndex = -1 Then
            MessageBox.Show("Indicare un conto per l'importo di spesa.", "Attenzione!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub

        End If

        ' r is the scadenza row. It supplies the date, document numbers, party, partita and Id for
        ' the entry.
        Dim r As DataRowView = mFeature.CurrentRow

        'Verifico se l'anno contabile e' aperto, altrimenti avviso l'utente
        If Not Tools.GenericTools.Preferenze.IsAnnoContabileNull Then
            ' The check runs only when a fiscal year is set in the preferences. A payment year
            ' earlier than that year asks for confirmation, with No as the default button, and
            ' answering No aborts without creating anything.
            If CDate(r("DataPagamento")).Year < Tools.GenericTools.Preferenze.AnnoContabile Then
                If MessageBox.Show("La Registrazione contabile sarebbe relativa a un anno già chiuso contabilmente. Salvare comunque la registrazione contabile (sconsigliato)?", _
                                   "Attenzione!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                    MessageBox.Show("Registrazione contabile non creata.", "Operazione annullata", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    Exit Sub
                End If
            End If
        End If

        'Creo riferimenti ai record della causale e conto scelti
        Dim rCausale As DataRowView = cboCausale.CurrentRow
        Dim rConto As DataRowView = cboConto.CurrentRow
        Dim rContoSpesa As DataRowView = cboContoSpesa.CurrentRow

        'Creo la testata della registrazione
        Dim rt As DataRowView = mFeature.Features(Features.ExtendedList.RegistrazioniContabili).NewRow
        ' The header takes its date from DataPagamento and its description from the chosen
        ' causale's Nome.
        rt.BeginEdit()
        rt("IdAnagrafica") = r("IdAnagrafica")
        rt("Data") = r("DataPagamento") 'Uso la data del Pagamento se prevista
        rt("DocumentoNumeroParteTesto") = r("DocumentoNumeroParteTesto")
        rt("DocumentoNumeroParteNumerica") = r("DocumentoNumeroParteNumerica")
        rt("TipoRegistrazione") = Enums.RegistrazioniContabili.Tipo.Pagamento
        rt("TipoOperazione") = Enums.RegistrazioniContabili.Operazione.PagamentoFornitore
        rt("DocumentoData") = r("DocumentoData")
        rt("Nome") = rCausale("Nome")
        rt("note") = r("note")
        rt.EndEdit()

        ' The detail rows are added through the child view of the header's relation. With ADO.NET,
        ' AddNew on such a view fills the child's link to rt.
        Dim rtd As DataView = rt.CreateChildView("FK_RegistrazioniContabili_RegistrazioniContabiliDettagli")

        ' importoScadenza is the movement-side amount when the movement account is debited, and
        ' importoScadenzaAccorpata is the amount when it is credited. The party line always uses
        ' the full editImporto, so the folded expense keeps Dare and Avere equal.
        Dim tipoScadenza As Enums.Scadenze.Tipo = r("TipoScadenza")
        Dim importoScadenza As Decimal = editImporto.Value
        Dim importoScadenzaAccorpata As Decimal = editImporto.Value
        ' Folding applies only when an expense account is chosen and the box is checked. A checked
        ' box with no expense account leaves both amounts at editImporto.
        If cboContoSpesa.SelectedIndex <> -1 And chkAccorpaSpesa.Checked = True Then
            importoScadenzaAccorpata += editImportoSpesa.Value
            importoScadenza -= editImportoSpesa.Value
        End If

        ' Each branch writes two lines: the chosen movement account, which has no IdScadenza, and
        ' the party line, which carries the scadenza Id and its partita year and number. The
        ' Dare/Avere sides are reversed between the normal and rientro types.
        Select Case tipoScadenza
            ' Client collection: the movement account is debited with importoScadenza (Incasso)
            ' and the client mastro is credited with the full amount.
            Case Enums.Scadenze.Tipo.ScadenzaClienteEmessa
                'Primo record, Conto movimento
                Dim rtdBanca As DataRowView = rtd.AddNew
                rtdBanca.BeginEdit()
                rtdBanca("IdScadenza") = DBNull.Value
                rtdBanca("IdCausaleContabile") = rCausale("Id")
                rtdBanca("Conto") = rConto("Conto")
                rtdBanca("CodiceConto") = rConto("ContoEsteso")
                rtdBanca("NomeConto") = rConto("Nome")
                rtdBanca("TipoConto") = rConto("TipoConto")
                rtdBanca("SezioneConto") = rConto("Sezione")
                rtdBanca("Dare") = importoScadenza
                SetIdEmissione(TipoCausale.Incasso, rtdBanca, r)
                rtdBanca.EndEdit()

                'Secondo record, Cliente. Viene accreditato
                rtdBanca = rtd.AddNew
                rtdBanca.BeginEdit()
                rtdBanca("IdScadenza") = r("Id")
                rtdBanca("IdCausaleContabile") = rCausale("Id")
                ' The party's account comes from the first client card under the scadenza's
                ' anagrafica. At least one such card must exist for this lookup to return a row.
                Dim rAnagrafica As DataRow = r.Row.GetParentRow("FK_Anagrafiche_Scadenze").GetChildRows("FK_Anagrafiche_SchedeClienti")(0)
                rtdBanca("Conto") = rAnagrafica("Conto")
                rtdBanca("CodiceConto") = rAnagrafica("ContoEsteso")
                rtdBanca("NomeConto") = r("Intestazione")
                rtdBanca("TipoConto") = Enums.PianoDeiConti.TipoConto.MastroCliente
                rtdBanca("SezioneConto") = Enums.PianoDeiConti.Sezione.Dare
                rtdBanca("Avere") = editImporto.Value
                rtdBanca("partitaanno") = r("partitaanno")
                rtdBanca("partitanumero") = r("partitanumero")
                SetIdEmissione(TipoCausale.Incasso, rtdBanca, r)
                rtdBanca.EndEdit()

            ' Client rientro reverses the collection: the movement account is credited with the
            ' folded amount and the client is debited, both tagged as Pagamento.
            Case Enums.Scadenze.Tipo.ScadenzaClienteEmessaRientro
                'Primo record, Conto contropartita
                Dim rtdBanca As DataRowView = rtd.AddNew
                rtdBanca.BeginEdit()
                rtdBanca("IdScadenza") = DBNull.Value
                rtdBanca("IdCausaleContabile") = rCausale("Id")
                rtdBanca("Conto") = rConto("Conto")
                rtdBanca("CodiceConto") = rConto("ContoEsteso")
                rtdBanca("NomeConto") = rConto("Nome")
                rtdBanca("TipoConto") = rConto("TipoConto")
                rtdBanca("SezioneConto") = rConto("Sezione")
                rtdBanca("Avere") = importoScadenzaAccorpata
                SetIdEmissione(TipoCausale.Pagamento, rtdBanca, r)
                rtdBanca.EndEdit()

                'Secondo record, Cliente. Viene addebitato
                rtdBanca = rtd.AddNew
                rtdBanca.BeginEdit()
                rtdBanca("IdScadenza") = r("Id")
                rtdBanca("IdCausaleContabile") = rCausale("Id")
                Dim rAnagrafica As DataRow = r.Row.GetParentRow("FK_Anagrafiche_Scadenze").GetChildRows("FK_Anagrafiche_SchedeClienti")(0)
                rtdBanca("Conto") = rAnagrafica("Conto")
                rtdBanca("CodiceConto") = rAnagrafica("ContoEsteso")
                rtdBanca("NomeConto") = r("Intestazione")
                rtdBanca("TipoConto") = Enums.PianoDeiConti.TipoConto.MastroCliente
                rtdBanca("SezioneConto") = Enums.PianoDeiConti.Sezione.Dare
                rtdBanca("Dare") = editImporto.Value
                rtdBanca("partitaanno") = r("partitaanno")
                rtdBanca("partitanumero") = r("partitanumero")
                SetIdEmissione(TipoCausale.Pagamento, rtdBanca, r)
                rtdBanca.EndEdit()

            ' Supplier payment: the movement account is credited with the folded amount and the
            ' supplier mastro is debited with the full amount.
            Case Enums.Scadenze.Tipo.ScadenzaFornitoreEmessa
                'Primo record, Conto contropartita
                Dim rtdBanca As DataRowView = rtd.AddNew
                rtdBanca.BeginEdit()
                rtdBanca("IdScadenza") = DBNull.Value
                rtdBanca("IdCausaleContabile") = rCausale("Id")
                rtdBanca("Conto") = rConto("Conto")
                rtdBanca("CodiceConto") = rConto("ContoEsteso")
                rtdBanca("NomeConto") = rConto("Nome")
                rtdBanca("TipoConto") = rConto("TipoConto")
                rtdBanca("SezioneConto") = rConto("Sezione")
                rtdBanca("Avere") = importoScadenzaAccorpata
                SetIdEmissione(TipoCausale.Pagamento, rtdBanca, r)
                rtdBanca.EndEdit()

                'Secondo record, Fornitore. Viene addebitato
                rtdBanca = rtd.AddNew
                rtdBanca.BeginEdit()
                rtdBanca("IdScadenza") = r("Id")
                rtdBanca("IdCausaleContabile") = rCausale("Id")
                Dim rAnagrafica As DataRow = r.Row.GetParentRow("FK_Anagrafiche_Scadenze").GetChildRows("FK_Anagrafiche_SchedeFornitori")(0)
                rtdBanca("Conto") = rAnagrafica("Conto")
                rtdBanca("CodiceConto") = rAnagrafica("ContoEsteso")
                rtdBanca("NomeConto") = r("Intestazione")
                rtdBanca("TipoConto") = Enums.PianoDeiConti.TipoConto.MastroFornitore
                rtdBanca("SezioneConto") = Enums.PianoDeiConti.Sezione.Avere
                rtdBanca("Dare") = editImporto.Value
                rtdBanca("partitaanno") = r("partitaanno")
                rtdBanca("partitanumero") = r("partitanumero")
                SetIdEmissione(TipoCausale.Pagamento, rtdBanca, r)
                rtdBanca.EndEdit()

            ' Supplier rientro: the money comes back, so the movement account is debited and the
            ' supplier credited, tagged as Incasso like a client collection.
            Case Enums.Scadenze.Tipo.ScadenzaFornitoreEmessaRientro
                'Primo record, Conto movimento
                Dim rtdBanca As DataRowView = rtd.AddNew
                rtdBanca.BeginEdit()
                rtdBanca("IdScadenza") = DBNull.Value
                rtdBanca("IdCausaleContabile") = rCausale("Id")
                rtdBanca("Conto") = rConto("Conto")
                rtdBanca("CodiceConto") = rConto("ContoEsteso")
                rtdBanca("NomeConto") = rConto("Nome")
                rtdBanca("TipoConto") = rConto("TipoConto")
                rtdBanca("SezioneConto") = rConto("Sezione")
                rtdBanca("Dare") = importoScadenza
                SetIdEmissione(TipoCausale.Incasso, rtdBanca, r)
                rtdBanca.EndEdit()

                'Secondo record, Fornitore. Viene accreditato
                rtdBanca = rtd.AddNew
                rtdBanca.BeginEdit()
                rtdBanca("IdScadenza") = r("Id")
                rtdBanca("IdCausaleContabile") = rCausale("Id")
                Dim rAnagrafica As DataRow = r.Row.GetParentRow("FK_Anagrafiche_Scadenze").GetChildRows("FK_Anagrafiche_SchedeFornitori")(0)
                rtdBanca("Conto") = rAnagrafica("Conto")
                rtdBanca("CodiceConto") = rAnagrafica("ContoEsteso")
                rtdBanca("NomeConto") = r("Intestazione")
                rtdBanca("TipoConto") = Enums.PianoDeiConti.TipoConto.MastroFornitore
                rtdBanca("SezioneConto") = Enums.PianoDeiConti.Sezione.Avere
                rtdBanca("Avere") = editImporto.Value
                rtdBanca("partitaanno") = r("partitaanno")
                rtdBanca("partitanumero") = r("partitanumero")
                SetIdEmissione(TipoCausale.Incasso, rtdBanca, r)
                rtdBanca.EndEdit()

        End Select

        ' The expense line is added whenever an expense account is selected, even if the amount is
        ' zero. When not folded in, a matching Avere line on the movement account balances it.
        If cboContoSpesa.SelectedIndex <> -1 Then
            Dim rtdBanca As DataRowView = rtd.AddNew
            rtdBanca.BeginEdit()
            rtdBanca("IdScadenza") = DBNull.Value
            rtdBanca("IdCausaleContabile") = rCausale("Id")
            rtdBanca("Conto") = rContoSpesa("Conto")
            rtdBanca("CodiceConto") = rContoSpesa("ContoEsteso")
            rtdBanca("NomeConto") = rContoSpesa("Nome")
            rtdBanca("TipoConto") = rContoSpesa("TipoConto")
            rtdBanca("SezioneConto") = rContoSpesa("Sezione")
            rtdBanca("Dare") = editImportoSpesa.Value
            rtdBanca.EndEdit()

            If chkAccorpaSpesa.Checked = False Then
                rtdBanca = rtd.AddNew
                rtdBanca.BeginEdit()
                rtdBanca("IdScadenza") = DBNull.Value
                rtdBanca("IdCausaleContabile") = rCausale("Id")
                rtdBanca("Conto") = rConto("Conto")
                rtdBanca("CodiceConto") = rConto("ContoEsteso")
                rtdBanca("NomeConto") = rConto("Nome")
                rtdBanca("TipoConto") = rConto("TipoConto")
                rtdBanca("SezioneConto") = rConto("Sezione")
                rtdBanca("Avere") = editImportoSpesa.Value
                rtdBanca.EndEdit()
            End If

        End If

        'Aggiorno albero della contabilità
        Tools.GenericTools.UpdateCompanyTree(DataProvider.DataKeys.RegistrazioniContabili)

        ' Only reached after all rows were written. Closing the form hands the flag back to the
        ' caller.
        mIsOk = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Links a detail row to the scadenza's originating registration through IdEmissione. This
    ''' happens only under cash settlement, only for client or supplier mastro rows, and only when
    ''' the row's causale equals the preference causale for that direction. Any other case leaves
    ''' IdEmissione untouched.
    ''' </summary>
    Private Sub SetIdEmissione(ByVal causale As TipoCausale, ByVal r As DataRowView, ByVal scad As DataRowView)
        'Aggiorno eventuali registrazioni collegate se uso la liquidazione iva per cassa e solo per i conti clienti e fornitori
        If cboLiquidazione.SelectedValue = Enums.Preferenze.LiquidazioneIVA.Cassa Then
            ' Movement-account rows take TipoConto from the chosen account, so they qualify only
            ' if that account is itself a client or supplier mastro. Party rows always qualify.
            Select Case CType(r("TipoConto"), Enums.PianoDeiConti.TipoConto)
                Case Enums.PianoDeiConti.TipoConto.MastroCliente, Enums.PianoDeiConti.TipoConto.MastroFornitore
                    Dim aggiorna As Boolean = False

                    ' If the matching preference causale is unset, aggiorna stays False and no
                    ' link is written.
                    If causale = TipoCausale.Incasso Then
                        aggiorna = (Not Tools.GenericTools.Preferenze.IsIdCausaleIncassoNull AndAlso r("IdCausaleContabile") = Tools.GenericTools.Preferenze.IdCausaleIncasso)

                    ElseIf causale = TipoCausale.Pagamento Then
                        aggiorna = (Not Tools.GenericTools.Preferenze.IsIdCausalePagamentoNull AndAlso r("IdCausaleContabile") = Tools.GenericTools.Preferenze.IdCausalePagamento)
                    End If

                    If aggiorna Then
                        ' The value comes from the scadenza's IdRegistrazioneContabile column, not
                        ' from the header being created.
                        r("IdEmissione") = scad("IdRegistrazioneContabile")
                    End If

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Switching back to Intero restores the full due amount, discarding any partial value typed
    ''' while in Indicato mode.
    ''' </summary>
    Private Sub cboTipoImporto_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTipoImporto.SelectedValueChanged
        If cboTipoImporto.SelectedValue = TipoImporto.Indicato Then
            editImporto.ReadOnly = False

        ElseIf cboTipoImporto.SelectedValue = TipoImporto.Intero Then
            editImporto.Value = Feature.CurrentRow("ImportoDaPagare")
            editImporto.ReadOnly = True

        End If
    End Sub

    ''' <summary>
    ''' Cash settlement forces accorpa off and locks it, so the expense is always posted as separate
    ''' lines. Any other mode re-enables the checkbox but keeps its current state.
    ''' </summary>
    Private Sub cboLiquidazione_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLiquidazione.SelectedValueChanged
        If CInt(cboLiquidazione.SelectedValue) = Enums.Preferenze.LiquidazioneIVA.Cassa Then
            chkAccorpaSpesa.CheckState = CheckState.Unchecked
            chkAccorpaSpesa.Enabled = False
        Else
            chkAccorpaSpesa.Enabled = True
        End If
    End Sub

End Class
End Namespace
