' Checks an accounting registration before it is saved and wires the form's controls to the
' record's columns. ValidateData runs required-field checks, then warnings the user may override,
' then error checks on the detail tables, and stops at the first refusal after switching
' TabRegistrazione to the relevant page. OnDataSourceChanged sets up the lookup combos and their
' dropdown grids and binds each control to a column through AddBinding. It then lets the base
' class react before adjusting the Dettagli grid. UndoChanges rolls back the two detail tables
' whose errors ValidateData inspects, and cboAnagrafica_Leave picks the customer or supplier card
' of the chosen party according to the registration type.
Imports Lanterex.Data
Imports Lanterex.Enums
Imports Lanterex.Features
Imports Lanterex.Tools

Namespace Forms.DataControls
Partial Public Class RegistrazioneContabileDataControl

    Inherits DataControl

#Region "Validazione"


    ''' <summary>
    ''' Returns False as soon as one check fails or the user answers No to a warning, and returns
    ''' True only after every block has passed. Later blocks rely on cboData holding a date, because
    ''' its text is required here.
    ''' </summary>
    Friend Overrides Function ValidateData() As Boolean

        If cboModello.Text = "" Then

            ' Each blocking check shows a warning, brings TabRegistrazione back to the page
            ' holding the field and focuses that field before returning False.
            MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.TabRegistrazione.SelectedIndex = 0
            Me.cboModello.Focus()
            Return False


        ElseIf cboData.Text = "" Then

            MessageBox.Show("E' necessario indicare una data.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.TabRegistrazione.SelectedIndex = 0
            Me.cboData.Focus()
            Return False

        ElseIf cboDataCompetenza.Text = "" AndAlso Tools.GenericTools.Preferenze().LiquidazioneIVA = 1 Then

            ' The competence date is mandatory only when the LiquidazioneIVA preference equals 1;
            ' with any other value an empty date passes.
            MessageBox.Show("E' necessario indicare la data competenza.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.TabRegistrazione.SelectedIndex = 0
            Me.cboDataCompetenza.Focus()
            Return False

        ElseIf cboTipoRegistrazione.SelectedValue <> Enums.RegistrazioniContabili.Tipo.RegistrazioneEconomicaSoloConto Then

            ' The document date, number, party, VAT register and a non-empty Dettagli and IVA grid
            ' are required only when the registration type is not RegistrazioneEconomicaSoloConto;
            ' for that type the whole group is skipped.
            If cboDataDocumento.Text = "" Then

                MessageBox.Show("E' necessario indicare la data documento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TabRegistrazione.SelectedIndex = 0
                Me.cboDataDocumento.Focus()
                Return False

            ElseIf editNumDoc_Numero.Value = 0 Then

                ' A zero numeric part counts as missing, so a document numbered only by its text
                ' part is refused.
                MessageBox.Show("E' necessario indicare un numero documento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TabRegistrazione.SelectedIndex = 0
                Me.editNumDoc_Numero.Focus()
                Return False

            ElseIf cboAnagrafica.cboAnagrafica.Value Is DBNull.Value Then

                MessageBox.Show("E' necessario indicare un'anagrafica.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TabRegistrazione.SelectedIndex = 0
                Me.cboAnagrafica.Focus()
                Return False

            ElseIf cboRegistroIva.SelectedValue Is DBNull.Value OrElse cboRegistroIva.SelectedValue Is Nothing Then

                ' Either DBNull or Nothing counts as no register selected.
                MessageBox.Show("E' necessario indicare un registro iva per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TabRegistrazione.SelectedIndex = 0
                Me.cboRegistroIva.Focus()
                Return False

            ElseIf Not HasRows(Me.Dettagli.GridEX) Then

                ' HasRows accepts any non-empty view here; the two-row guideline in the message is
                ' enforced only by the overridable RowCount prompt further down.
                MessageBox.Show("E' necessario inserire almeno 2 righe nei dettagli della registrazione.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Details live on tab 1 and VAT rows on tab 2; for these two checks the tab is
                ' switched but no control is focused.
                Me.TabRegistrazione.SelectedIndex = 1
                Return False

            ElseIf Not HasRows(Me.IVA.GridEX) Then

                MessageBox.Show("E' necessario inserire almeno 1 riga nei dettagli IVA della registrazione.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TabRegistrazione.SelectedIndex = 2
                Return False

            End If

        End If

        ' A document date later than the registration date only warns. The default button is No,
        ' so pressing Enter cancels the save. The DBNull and Nothing tests come first, so an empty
        ' document date, allowed for SoloConto registrations, skips the late-bound comparison.
        If Me.cboDataDocumento.BindableValue IsNot DBNull.Value AndAlso Me.cboDataDocumento.BindableValue IsNot Nothing AndAlso Me.cboDataDocumento.BindableValue > Me.cboData.BindableValue Then
            If System.Windows.Forms.MessageBox.Show("La data del documento è maggiore della data di registrazione. Vuoi continuare lo stesso (sconsigliato)?", "Attenzione", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                Me.TabRegistrazione.SelectedIndex = 0
                Me.cboDataDocumento.Focus()
                Return False
            End If
        End If

        ' Asks for confirmation when the Dettagli grid reports fewer than three rows; unlike the
        ' other prompts it does not change tab and only focuses the grid.
        If Me.Dettagli.GridEX.RowCount < 3 Then
            If System.Windows.Forms.MessageBox.Show("Per una corretta registrazione contabile, occorrono almeno due righe di dettaglio. Continuare comunque (sconsigliao)?", "Attenzione", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                Me.Dettagli.GridEX.Focus()
                Return False
            End If
        End If

        ' idRegistro is filled only in the tipo 3 or 4 branch below, where it feeds the protocol
        ' lookup.
        Dim idRegistro As Integer
        If Me.cboRegistroIva.SelectedValue IsNot Nothing Then
            Dim tipo As Integer
            Dim avviso As Boolean = False
            ' The register's tipo column is read from the selected item's DataRowView; with no
            ' item or no row, this mismatch check is skipped silently.
            If cboRegistroIva.SelectedItem IsNot Nothing AndAlso cboRegistroIva.SelectedItem.DataRow IsNot Nothing Then
                tipo = CInt(CType(cboRegistroIva.SelectedItem.DataRow, DataRowView)("tipo"))
                ' A register whose tipo is 3 or 4 conflicts with RegistrazioneEconomicaIncrocio,
                ' and one whose tipo is 1, 2 or 5 conflicts with
                ' RegistrazioneEconomicaSoloDocumento; other registration types never set avviso.
                ' For example, a tipo 4 register prompts on an Incrocio registration but not on a
                ' SoloDocumento one.
                If Me.cboTipoRegistrazione.SelectedValue = Enums.RegistrazioniContabili.Tipo.RegistrazioneEconomicaIncrocio Then
                    If tipo = 3 OrElse tipo = 4 Then
                        avviso = True
                    End If
                ElseIf Me.cboTipoRegistrazione.SelectedValue = Enums.RegistrazioniContabili.Tipo.RegistrazioneEconomicaSoloDocumento Then
                    If tipo = 1 OrElse tipo = 2 OrElse tipo = 5 Then
                        avviso = True
                    End If
                End If
                If avviso Then
                    If System.Windows.Forms.MessageBox.Show("Il registro iva indicato non è corretto rispetto al tipo di registrazione. Continuare comunque? (sconsigliato).", "Attenzione", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                        Me.TabRegistrazione.SelectedIndex = 0
                        Me.cboRegistroIva.Focus()
                        Return False
                    End If
                End If
            End If
        End If

        ' The protocol uniqueness check runs only for registers of tipo 3 or 4; any other tipo
        ' leaves the Select Case with no check.
        If Me.cboRegistroIva.SelectedItem IsNot Nothing AndAlso Me.cboRegistroIva.SelectedItem.DataRow IsNot Nothing Then
            Select Case CInt(CType(cboRegistroIva.SelectedItem.DataRow, DataRowView)("tipo"))
                Case 3, 4
                    idRegistro = CInt(CType(cboRegistroIva.SelectedItem.DataRow, DataRowView)("id"))
                    Dim duplic As DataProvider.DuplicateId
                    ' The DuplicateId choice follows IsAddNew and is handed to Exist together with
                    ' the current Feature row's Id.
                    If Me.IsAddNew Then
                        duplic = DataProvider.DuplicateId.Exclude
                    Else
                        duplic = DataProvider.DuplicateId.Include
                    End If
                    Dim where As String = ""
                    ' The filter limits the search to the registration year of cboData, with
                    ' literal bounds in month/day order. For example, protocol 12, register id 3
                    ' and a registration in year Y give Protocollo = 12 AND IdRegistroIVA = 3 AND
                    ' Data >= '01/01/Y' AND Data <= '12/31/Y'.
                    where = String.Format("Protocollo = {0} AND IdRegistroIVA = {1} AND Data >= '{2}' AND Data <= '{3}'", Me.editProtocollo.Value, idRegistro, "01/01/" & CDate(Me.cboData.BindableValue).Year, "12/31/" & CDate(Me.cboData.BindableValue).Year)
                    ' A match only prompts; answering Yes keeps the repeated protocol and
                    ' validation continues.
                    If Lanterex.Tools.GenericTools.DataProvider.Exist(Lanterex.Tools.GenericTools.DataProvider.ActiveCompanyId, "RegistrazioniContabili", where, CInt(Feature.CurrentRow("Id")), duplic) Then
                        If System.Windows.Forms.MessageBox.Show("Numero di protocollo già utilizzato in precedenza. Continuare comunque (sconsigliato)?", "Attenzione", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                            Me.TabRegistrazione.SelectedIndex = 0
                            Me.editProtocollo.Focus()
                            Return False
                        End If
                    End If
            End Select
        End If

        ' The tab switches to the details page before the answer is known, so it stays there even
        ' when the user chooses to continue.
        If Me.mfScostamenti Then
            Dim ret As DialogResult = MessageBox.Show("Ci sono degli scostamenti tra dare e avere nella registrazione: continuare lo stesso?.", "Attenzione", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            Me.TabRegistrazione.SelectedIndex = 1
            If ret = DialogResult.No Then Return False
        End If

        ' ValidateRighe runs before the HasErrors tests, so any row errors present after it block
        ' the save with no override.
        ValidateRighe()

        Dim tb As DataTable

        ' Both grids are cast to DataView, and the error test looks at the whole underlying table,
        ' not only the rows the view shows.
        tb = CType(Dettagli.GridEX.DataSource, DataView).Table

        If tb.HasErrors Then

            MessageBox.Show("Ci sono errori non risolti nella tabella. Risolverli prima di continuare.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.Dettagli.GridEX.Focus()

            Return False

        End If

        tb = CType(IVA.GridEX.DataSource, DataView).Table

        If tb.HasErrors Then

            MessageBox.Show("Ci sono errori non risolti nella tabella. Risolverli prima di continuare.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.IVA.GridEX.Focus()

            Return False

        End If

        Return True

    End Function

#End Region


    ''' <summary>
    ''' Everything here, including the base call, is skipped when no DataProvider exists. Combos get
    ''' their Feature, columns and bindings before MyBase.OnDataSourceChanged runs. The Dettagli
    ''' column setup comes after it and exits if RootTable is still Nothing.
    ''' </summary>
    Protected Overrides Sub OnDataSourceChanged()

        If Not Tools.GenericTools.DataProvider Is Nothing Then
            ' The change handler is detached while the register combo gets its Feature and
            ' binding, so setting them does not run cboRegistroIva_SelectedValueChanged; it is
            ' attached again right after.
            RemoveHandler cboRegistroIva.SelectedValueChanged, AddressOf cboRegistroIva_SelectedValueChanged
            With cboRegistroIva
                .DisplayMember = "Nome"
                .ValueMember = "Id"
                .Feature = Feature.Features(ExtendedList.RegistriIVA)
                Me.AddBinding(cboRegistroIva, "SelectedValue", "IdRegistroIVA")
            End With
            AddHandler cboRegistroIva.SelectedValueChanged, AddressOf cboRegistroIva_SelectedValueChanged

            ' The model combo binds its Text to Nome, which is the field ValidateData requires
            ' first. Its dropdown lists Nome and Codice sorted by Nome.
            With Me.cboModello

                .Feature = Feature.Features(ExtendedList.DatiRegistrazioneContabile)
                .DisplayMember = "Nome"

                With .DropDownList
                    .RetrieveStructure()
                    .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center

                    .Columns.Clear()

                    Dim c As Janus.Windows.GridEX.GridEXColumn

                    c = New Janus.Windows.GridEX.GridEXColumn

                    c.Key = "Nome"
                    c.Caption = "Nome"
                    c.DataMember = "Nome"
                    .Columns.Add(c)

                    c = New Janus.Windows.GridEX.GridEXColumn

                    c.Key = "Codice"
                    c.Caption = "Codice"
                    c.DataMember = "Codice"
                    .Columns.Add(c)

                    .AutoSizeColumns()

                    .SortKeys.Clear()
                    .SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(.Columns("Nome")))

                End With

                Me.AddBinding(Me.cboModello, "Text", "Nome")

            End With

            ' Payment modes show only their Nome column; the binding below uses the combo's Value
            ' against IdPagamento.
            With Me.cboPagamento
                .Feature = Feature.Features(ExtendedList.ModalitaPagamento)
                .DisplayMember = "Nome"
                With .DropDownList
                    .RetrieveStructure()
                    .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                    .Columns.Clear()
                    Dim c As Janus.Windows.GridEX.GridEXColumn
                    c = New Janus.Windows.GridEX.GridEXColumn
                    c.Key = "Nome"
                    c.Caption = "Nome"
                    c.DataMember = "Nome"
                    .Columns.Add(c)
                    .AutoSizeColumns()
                End With
            End With

            Me.AddBinding(Me.cboPagamento, "Value", "IdPagamento")

            ' The date pickers bind through BindableValue, which ValidateData also reads when
            ' comparing the document date with the registration date.
            Me.AddBinding(Me.cboData, "BindableValue", "Data")
            Me.AddBinding(Me.cboDataDocumento, "BindableValue", "DocumentoData")
            Me.AddBinding(Me.cboDataCompetenza, "BindableValue", "DataCompetenza")

            Me.AddBinding(Me.editNumDoc_Numero, "Value", "DocumentoNumeroParteNumerica")
            Me.AddBinding(Me.editNumDoc_Testo, "Text", "DocumentoNumeroParteTesto")

            Me.AddBinding(Me.editNote, "Text", "Note")

            Me.AddBinding(Me.editProtocollo, "Value", "Protocollo")

            Me.AddBinding(Me.editNumeroRegistrazione, "Value", "NumeroRegistrazione")
            Me.AddBinding(Me.cboTipoOperazione, "SelectedValue", "TipoOperazione")
            Me.AddBinding(Me.cboTipoRegistrazione, "SelectedValue", "TipoRegistrazione")

            ' The binding sits on the inner cboAnagrafica of the composite party control, which is
            ' why ValidateData reads cboAnagrafica.cboAnagrafica.Value.
            Me.AddBinding(Me.cboAnagrafica.cboAnagrafica, "Value", "IdAnagrafica")
            Me.AddBinding(Me.cboSegnoIVA, "SelectedValue", "SegnoIVA")

            ' Accounting causals display and sort by Codice, with Nome as a second column.
            With cboCausaleContabile
                .DisplayMember = "Codice"
                .Feature = Feature.Features(ExtendedList.PianoDeiConti_CausaliContabili)
                .ValueMember = "Id"
                With .DropDownList
                    .RetrieveStructure()
                    .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                    .Columns.Clear()
                    Dim c As Janus.Windows.GridEX.GridEXColumn
                    c = New Janus.Windows.GridEX.GridEXColumn
                    c.Key = "Codice"
                    c.Caption = "Codice"
                    c.DataMember = "Codice"
                    .Columns.Add(c)
                    c = New Janus.Windows.GridEX.GridEXColumn
                    c.Key = "Nome"
                    c.Caption = "Nome"
                    c.DataMember = "Nome"
                    .Columns.Add(c)
                    .AutoSizeColumns()
                    .SortKeys.Clear()
                    .SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(.Columns("Codice")))
                End With
            End With

            With cboCausaleIVA
                .DisplayMember = "Nome"
                .Feature = Feature.Features(ExtendedList.CausaliRigaIva)
                .ValueMember = "Id"
                With .DropDownList
                    .RetrieveStructure()
                    .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                    .Columns.Clear()

                    Dim c As Janus.Windows.GridEX.GridEXColumn

                    c = New Janus.Windows.GridEX.GridEXColumn
                    c.Key = "Codice"
                    c.Caption = "Codice"
                    c.DataMember = "Codice"
                    .Columns.Add(c)

                    c = New Janus.Windows.GridEX.GridEXColumn
                    c.Key = "Nome"
                    c.Caption = "Nome"
                    c.DataMember = "Nome"
                    .Columns.Add(c)

                    ' Aliquota and Indeducibilità are added as hidden columns, present in the
                    ' dropdown but not displayed.
                    c = New Janus.Windows.GridEX.GridEXColumn
                    c.Key = "Aliquota"
                    c.Caption = "Aliquota"
                    c.DataMember = "Aliquota"
                    c.Visible = False
                    .Columns.Add(c)

                    c = New Janus.Windows.GridEX.GridEXColumn
                    c.Key = "Indeducibilità"
                    c.Caption = "Indeducibilità"
                    c.DataMember = "Indeducibilità"
                    c.Visible = False
                    .Columns.Add(c)

                    .AutoSizeColumns()
                    .SortKeys.Clear()
                    .SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(.Columns("Codice")))

                End With

            End With

            ' Unlike the other lookups, this combo takes its rows straight from
            ' DataProvider.GetData for RegistriIva rather than from a Feature; it displays
            ' NumeroRegistrazione and stores Id.
            With Me.cboEmissione
                .DisplayMember = "NumeroRegistrazione"
                .DataSource = Lanterex.Tools.GenericTools.DataProvider.GetData(DataProvider.DataKeys.RegistriIva)
                .ValueMember = "Id"
                With .DropDownList
                    .RetrieveStructure()
                    .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                    .Columns.Clear()
                    Dim c As Janus.Windows.GridEX.GridEXColumn
                    c = New Janus.Windows.GridEX.GridEXColumn
                    c.Key = "Data"
                    c.Caption = "Data Reg."
                    c.DataMember = "Data"
                    c.FormatString = "d"
                    .Columns.Add(c)
                    c = New Janus.Windows.GridEX.GridEXColumn
                    c.Key = "NumeroRegistrazione"
                    c.Caption = "Num. Reg."
                    c.DataMember = "NumeroRegistrazione"
                    .Columns.Add(c)
                    c = New Janus.Windows.GridEX.GridEXColumn
                    c.Key = "DocumentoData"
                    c.Caption = "Data Doc."
                    c.DataMember = "DocumentoData"
                    c.FormatString = "d"
                    .Columns.Add(c)
                    c = New Janus.Windows.GridEX.GridEXColumn
                    c.Key = "NumeroDocumento"
                    c.Caption = "Num. Doc."
                    c.DataMember = "DocumentoNumero"
                    .Columns.Add(c)
                    ' Columns are sized to fit both cells and headers, and rows sort by Data
                    ' descending so the most recent registrations come first.
                    .ColumnAutoSizeMode = Janus.Windows.GridEX.ColumnAutoSizeMode.DataCellsWithHeaders
                    .AutoSizeColumns()
                    .SortKeys.Clear()
                    .SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(.Columns("Data"), Janus.Windows.GridEX.SortOrder.Descending))
                End With
            End With

            MyBase.OnDataSourceChanged()

            If Dettagli.GridEX.RootTable Is Nothing Then Exit Sub

            Dim col As Janus.Windows.GridEX.GridEXColumn
            Dim dd As Janus.Windows.GridEX.GridEXDropDown

            ' NomeConto receives a new dropdown and becomes a dropdown-list editor that is
            ' compared and grouped by its text; no rows are added to that dropdown here.
            col = Dettagli.GridEX.RootTable.Columns("NomeConto")
            dd = Dettagli.GridEX.DropDowns.Add
            col.DropDown = dd

            col.EditType = Janus.Windows.GridEX.EditType.DropDownList
            col.CompareTarget = Janus.Windows.GridEX.ColumnCompareTarget.Text
            col.DefaultGroupInterval = Janus.Windows.GridEX.GroupInterval.Text

        End If

    End Sub

    ''' <summary>
    ''' Shows the IdEmissione column of the details grid only when the grid and column exist and the
    ''' LiquidazioneIVA preference equals 2. Otherwise visibility is left as it is, since nothing
    ''' here hides the column.
    ''' </summary>
    Private Sub MostraRiferimento()

        If Dettagli.GridEX.RootTable Is Nothing Then Exit Sub

        If Not Dettagli.GridEX.RootTable.Columns.Contains("IdEmissione") Then Exit Sub

        If Tools.GenericTools.Preferenze().LiquidazioneIVA <> 2 Then Exit Sub

        Dettagli.GridEX.RootTable.Columns("IdEmissione").Visible = True

    End Sub

    ''' <summary>
    ''' Maps the UseTabBackground flag to the group box style: HoverButton when set, Panel
    ''' otherwise.
    ''' </summary>
    Protected Overrides Sub OnUseTabBackgroundChanged()

        If Me.UseTabBackground Then
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.HoverButton
        Else
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        End If

    End Sub

    ''' <summary>
    ''' Discards uncommitted edits in both detail tables and clears their row errors, which
    ''' ValidateData's HasErrors test would otherwise still see. It then lets the base class undo
    ''' the main record.
    ''' </summary>
    Friend Overrides Sub UndoChanges()

        'Rollback del Dettaglio
        Dim dv As DataView
        Dim row As DataRowView

        dv = CType(Dettagli.GridEX.DataSource, DataView)
        dv.Table.RejectChanges()

        ' Errors are cleared only on rows reachable through the view, so rows hidden by its filter
        ' keep theirs. Details rows also lose the IdEmissione column error, while IVA rows get
        ' only their RowError cleared.
        For Each row In dv

            row.Row.RowError = String.Empty
            row.Row.SetColumnError("IdEmissione", String.Empty)

        Next

        'Rollback del Dettaglio Iva
        dv = CType(Me.IVA.GridEX.DataSource, DataView)
        dv.Table.RejectChanges()

        For Each row In dv
            row.Row.RowError = String.Empty
        Next

        MyBase.UndoChanges()

    End Sub

    ''' <summary>
    ''' Treats a missing DataSource as empty, while a non-null source must be a DataView or the cast
    ''' throws. Count follows the view's filter, so filtered-out rows do not count.
    ''' </summary>
    Private Function HasRows(ByVal gridEx As Janus.Windows.GridEX.GridEX) As Boolean

        If gridEx.DataSource IsNot Nothing Then
            If CType(gridEx.DataSource, DataView).Count > 0 Then Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' Passes the first child card of the chosen party to ModificaContoAnagrafica. It does nothing
    ''' when editing is not allowed, when row is Nothing, or when the registration type or the party
    ''' is DBNull.
    ''' </summary>
    Friend Sub cboAnagrafica_Leave(ByRef row As DataRowView)

        If Not Me.AllowEdit Then Exit Sub
        If row Is Nothing Then Exit Sub
        If Me.cboTipoRegistrazione.SelectedValue Is DBNull.Value Then Exit Sub
        If cboAnagrafica.BindableValue Is DBNull.Value Then Exit Sub

        Dim rv As DataView

        ' Incrocio uses the customer card and SoloDocumento the supplier card. A party with no
        ' card only beeps, while a card with an empty Conto beeps and warns but is still passed
        ' on. Only the first child row is ever used.
        If Me.cboTipoRegistrazione.SelectedValue = Enums.RegistrazioniContabili.Tipo.RegistrazioneEconomicaIncrocio Then
            ' Vendite
            rv = row.CreateChildView("FK_Anagrafiche_SchedeClienti")
            If rv.Count > 0 Then
                If String.IsNullOrEmpty(rv(0)("Conto").ToString) Then
                    Beep()
                    GenericTools.ShowMessage("L'anagrafica selezionata non dispone di un numero di conto del piano dei conti.", GenericTools.MessageType.WarningMessage)
                End If
                ModificaContoAnagrafica(rv(0))
            Else
                Beep()
            End If
        ElseIf Me.cboTipoRegistrazione.SelectedValue = Enums.RegistrazioniContabili.Tipo.RegistrazioneEconomicaSoloDocumento Then
            ' Acquisti
            rv = row.CreateChildView("FK_Anagrafiche_SchedeFornitori")
            If rv.Count > 0 Then
                If String.IsNullOrEmpty(rv(0)("Conto").ToString) Then
                    Beep()
                    GenericTools.ShowMessage("L'anagrafica selezionata non dispone di un numero di conto del piano dei conti.", GenericTools.MessageType.WarningMessage)
                End If
                ModificaContoAnagrafica(rv(0))
            Else
                Beep()
            End If
        ElseIf Me.cboTipoRegistrazione.SelectedValue = Enums.RegistrazioniContabili.Tipo.RegistrazioneEconomicaSoloConto Then
            ' For SoloConto the flags decide. A party that is both customer and supplier uses
            ' TipoAnagrafica to pick the card, and if TipoAnagrafica is neither ClienteAttivo nor
            ' FornitoreAttivo nothing happens.
            If row("IsCliente") = True And row("IsFornitore") = True Then
                If Me.TipoAnagrafica = PianoDeiConti.TipoConto.ClienteAttivo Then
                    rv = row.CreateChildView("FK_Anagrafiche_SchedeClienti")
                    If rv.Count > 0 Then
                        If String.IsNullOrEmpty(rv(0)("Conto").ToString) Then
                            Beep()
                            GenericTools.ShowMessage("L'anagrafica selezionata non dispone di un numero di conto del piano dei conti.", GenericTools.MessageType.WarningMessage)
                        End If
                        ModificaContoAnagrafica(rv(0))
                    Else
                        Beep()
                    End If
                ElseIf Me.TipoAnagrafica = PianoDeiConti.TipoConto.FornitoreAttivo Then
                    rv = row.CreateChildView("FK_Anagrafiche_SchedeFornitori")
                    If rv.Count > 0 Then
                        If String.IsNullOrEmpty(rv(0)("Conto").ToString) Then
                            Beep()
                            GenericTools.ShowMessage("L'anagrafica selezionata non dispone di un numero di conto del piano dei conti.", GenericTools.MessageType.WarningMessage)
                        End If
                        ModificaContoAnagrafica(rv(0))
                    Else
                        Beep()
                    End If
                End If
            End If

            ' These tests exclude the both-flags case, so at most one card lookup runs for a
            ' SoloConto party; a party with neither flag set gets no lookup and no beep.
            If row("IsCliente") = True AndAlso row("IsFornitore") = False Then
                rv = row.CreateChildView("FK_Anagrafiche_SchedeClienti")
                If rv.Count > 0 Then
                    If String.IsNullOrEmpty(rv(0)("Conto").ToString) Then
                        Beep()
                        GenericTools.ShowMessage("L'anagrafica selezionata non dispone di un numero di conto del piano dei conti.", GenericTools.MessageType.WarningMessage)
                    End If
                    ModificaContoAnagrafica(rv(0))
                Else
                    Beep()
                End If
            ElseIf row("IsFornitore") = True AndAlso row("IsCliente") = False Then
                rv = row.CreateChildView("FK_Anagrafiche_SchedeFornitori")
                If rv.Count > 0 Then
                    If String.IsNullOrEmpty(rv(0)("Conto").ToString) Then
                        Beep()
                        GenericTools.ShowMessage("L'anagrafica selezionata non dispone di un numero di conto del piano dei conti.", GenericTools.MessageType.WarningMessage)
                    End If
                    ModificaContoAnagrafica(rv(0))
                Else
                    Beep()
                End If
            End If

        End If

    End Sub

End Class
End Namespace
