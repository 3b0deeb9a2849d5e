' Manages the F24 payment form's six tax sections, each shown in its own grid over a filtered view
' of one child table, and keeps their totals in step with the grid rows. BindRelations binds each
' grid to a child view of the current row, filtered by a section number. The AddSezione handlers
' stamp that same number on new rows. Grid events call Compute, which writes sums into edit
' controls bound to total fields on the row. OnDataSourceChanged sets up the header bindings and
' the bank drop-down, and the remaining members handle edit locking, undo, save, validation,
' printing and export.
Imports Lanterex.Data
Imports Lanterex.Features
Imports Janus.Windows.GridEX
Imports Lanterex.Enums.ModelliF24
Imports Lanterex.Forms.DataForms
Imports Lanterex.Tools.Contabilità


Namespace Forms.DataControls
Partial Public Class ModelloF24DataControl
    Inherits DataControl

#Region "Eventi griglie"

    ''' <summary>
    ''' Each new row gets its grid's Sezione value as a Short. BindRelations filters every grid view
    ''' on Sezione, so without this stamp the new row would not match the filter and would drop out
    ''' of the grid that created it.
    ''' </summary>
    Private Sub AddSezioneErario(sender As Object, e As System.ComponentModel.CancelEventArgs)
        grdERARIO.GridEX.SetValue("Sezione", CShort(SezioneTributo.Erario))
    End Sub

    Private Sub AddSezioneAltri(sender As Object, e As System.ComponentModel.CancelEventArgs)
        grdALTRI.GridEX.SetValue("Sezione", CShort(SezioneTributo.Altri))
    End Sub

    Private Sub AddSezioneINPS(sender As Object, e As System.ComponentModel.CancelEventArgs)
        grdINPS.GridEX.SetValue("Sezione", CShort(SezioneTributo.INPS))
    End Sub

    Private Sub AddSezioneINAIL(sender As Object, e As System.ComponentModel.CancelEventArgs)
        grdINAIL.GridEX.SetValue("Sezione", CShort(SezioneTributo.INAIL))
    End Sub

    Private Sub AddSezioneICI(sender As Object, e As System.ComponentModel.CancelEventArgs)
        ' The ICI grid is paired with SezioneTributo.Enti here, in its RowFilter and in its
        ' Compute branch, so all three must change together.
        grdICI.GridEX.SetValue("Sezione", CShort(SezioneTributo.Enti))
    End Sub

    Private Sub AddSezioneRegioni(sender As Object, e As System.ComponentModel.CancelEventArgs)
        grdREGIONI.GridEX.SetValue("Sezione", CShort(SezioneTributo.Regioni))
    End Sub

    ''' <summary>
    ''' Each section has a plain EventArgs handler and a CancelEventArgs handler, and both simply
    ''' recompute that section. The cancel flag is never set, so the event that triggers the
    ''' recompute always goes ahead.
    ''' </summary>
    Private Sub OnComputeErario(sender As Object, e As EventArgs)
        Compute(SezioneTributo.Erario)
    End Sub
    Private Sub OnComputingErario(sender As Object, e As System.ComponentModel.CancelEventArgs)
        Compute(SezioneTributo.Erario)
    End Sub
    Private Sub OnComputeRegioni(sender As Object, e As EventArgs)
        Compute(SezioneTributo.Regioni)
    End Sub
    Private Sub OnComputingRegioni(sender As Object, e As System.ComponentModel.CancelEventArgs)
        Compute(SezioneTributo.Regioni)
    End Sub
    Private Sub OnComputeInps(sender As Object, e As EventArgs)
        Compute(SezioneTributo.INPS)
    End Sub
    Private Sub OnComputingInps(sender As Object, e As System.ComponentModel.CancelEventArgs)
        Compute(SezioneTributo.INPS)
    End Sub
    Private Sub OnComputeInail(sender As Object, e As EventArgs)
        Compute(SezioneTributo.INAIL)
    End Sub
    Private Sub OnComputingInail(sender As Object, e As System.ComponentModel.CancelEventArgs)
        Compute(SezioneTributo.INAIL)
    End Sub
    Private Sub OnComputeAltri(sender As Object, e As EventArgs)
        Compute(SezioneTributo.Altri)
    End Sub
    Private Sub OnComputingAltri(sender As Object, e As System.ComponentModel.CancelEventArgs)
        Compute(SezioneTributo.Altri)
    End Sub
    Private Sub OnComputeICI(sender As Object, e As EventArgs)
        Compute(SezioneTributo.Enti)
    End Sub
    Private Sub OnComputingICI(sender As Object, e As System.ComponentModel.CancelEventArgs)
        Compute(SezioneTributo.Enti)
    End Sub

    ''' <summary>
    ''' Only edits to the two amount columns change the sums, so edits to other columns skip the
    ''' recompute.
    ''' </summary>
    Private Sub OnCellUpdatedAltri(sender As Object, e As ColumnActionEventArgs)
        If e.Column.Key = "ImportoDebito" OrElse e.Column.Key = "ImportoCredito" Then _
            Compute(SezioneTributo.Altri)
    End Sub
    Private Sub OnCellUpdatedICI(sender As Object, e As ColumnActionEventArgs)
        If e.Column.Key = "ImportoDebito" OrElse e.Column.Key = "ImportoCredito" Then _
            Compute(SezioneTributo.Enti)
    End Sub
    Private Sub OnCellUpdatedErario(sender As Object, e As ColumnActionEventArgs)
        If e.Column.Key = "ImportoDebito" OrElse e.Column.Key = "ImportoCredito" Then _
            Compute(SezioneTributo.Erario)
    End Sub
    Private Sub OnCellUpdatedINAIL(sender As Object, e As ColumnActionEventArgs)
        If e.Column.Key = "ImportoDebito" OrElse e.Column.Key = "ImportoCredito" Then _
            Compute(SezioneTributo.INAIL)
    End Sub
    Private Sub OnCellUpdatedINPS(sender As Object, e As ColumnActionEventArgs)
        If e.Column.Key = "ImportoDebito" OrElse e.Column.Key = "ImportoCredito" Then _
            Compute(SezioneTributo.INPS)
    End Sub
    Private Sub OnCellUpdatedRegioni(sender As Object, e As ColumnActionEventArgs)
        If e.Column.Key = "ImportoDebito" OrElse e.Column.Key = "ImportoCredito" Then _
            Compute(SezioneTributo.Regioni)
    End Sub

#End Region

    ''' <summary>
    ''' Recomputes all six sections in turn, and CurrentRowChanged calls it after moving to another
    ''' header row. The order has no effect because each section writes only its own controls.
    ''' </summary>
    Private Sub Compute()
        Compute(SezioneTributo.Altri)
        Compute(SezioneTributo.Enti)
        Compute(SezioneTributo.Erario)
        Compute(SezioneTributo.INAIL)
        Compute(SezioneTributo.INPS)
        Compute(SezioneTributo.Regioni)
    End Sub
    ''' <summary>
    ''' Reads the grid's Sum aggregate for the debit and credit columns and writes credit, debit and
    ''' balance into the section's three edit controls. Those controls are bound in
    ''' OnDataSourceChanged to the row's Totale and Saldo fields, which is how the grid sums reach
    ''' the row. A section value outside the six branches changes nothing.
    ''' </summary>
    Private Sub Compute(ByVal sezione As SezioneTributo)
        Dim debito As GridEXColumn
        Dim credito As GridEXColumn
        Dim debitoTot As Double
        Dim creditoTot As Double

        If sezione = SezioneTributo.Altri Then
            debito = grdALTRI.GridEX.RootTable.Columns("ImportoDebito")
            credito = grdALTRI.GridEX.RootTable.Columns("ImportoCredito")
            debitoTot = grdALTRI.GridEX.GetTotal(debito, AggregateFunction.Sum)
            creditoTot = grdALTRI.GridEX.GetTotal(credito, AggregateFunction.Sum)

            editCreditoAltri.Value = creditoTot
            editDebitoAltri.Value = debitoTot
            ' The balance is debit minus credit, so it is positive when debits are larger. For
            ' example, debit 150.00 and credit 40.00 give 110.00, while debit 20.00 and credit
            ' 50.00 give -30.00.
            editSaldoAltri.Value = debitoTot - creditoTot
        ElseIf sezione = SezioneTributo.Enti Then
            debito = grdICI.GridEX.RootTable.Columns("ImportoDebito")
            credito = grdICI.GridEX.RootTable.Columns("ImportoCredito")
            debitoTot = grdICI.GridEX.GetTotal(debito, AggregateFunction.Sum)
            creditoTot = grdICI.GridEX.GetTotal(credito, AggregateFunction.Sum)

            editCreditoICI.Value = creditoTot
            editDebitoICI.Value = debitoTot
            ' The ICI controls receive the totals of the Enti section, matching the pairing used
            ' in BindRelations.
            editSaldoICI.Value = debitoTot - creditoTot
        ElseIf sezione = SezioneTributo.Erario Then
            debito = grdERARIO.GridEX.RootTable.Columns("ImportoDebito")
            credito = grdERARIO.GridEX.RootTable.Columns("ImportoCredito")
            debitoTot = grdERARIO.GridEX.GetTotal(debito, AggregateFunction.Sum)
            creditoTot = grdERARIO.GridEX.GetTotal(credito, AggregateFunction.Sum)

            editCreditoErario.Value = creditoTot
            editDebitoErario.Value = debitoTot
            editSaldoErario.Value = debitoTot - creditoTot
        ElseIf sezione = SezioneTributo.INAIL Then
            debito = grdINAIL.GridEX.RootTable.Columns("ImportoDebito")
            credito = grdINAIL.GridEX.RootTable.Columns("ImportoCredito")
            debitoTot = grdINAIL.GridEX.GetTotal(debito, AggregateFunction.Sum)
            creditoTot = grdINAIL.GridEX.GetTotal(credito, AggregateFunction.Sum)

            editCreditoINAIL.Value = creditoTot
            editDebitoINAIL.Value = debitoTot
            editSaldoINAIL.Value = debitoTot - creditoTot
        ElseIf sezione = SezioneTributo.INPS Then
            debito = grdINPS.GridEX.RootTable.Columns("ImportoDebito")
            credito = grdINPS.GridEX.RootTable.Columns("ImportoCredito")
            debitoTot = grdINPS.GridEX.GetTotal(debito, AggregateFunction.Sum)
            creditoTot = grdINPS.GridEX.GetTotal(credito, AggregateFunction.Sum)

            editCreditoINPS.Value = creditoTot
            editDebitoINPS.Value = debitoTot
            editSaldoINPS.Value = debitoTot - creditoTot
        ElseIf sezione = SezioneTributo.Regioni Then
            debito = grdREGIONI.GridEX.RootTable.Columns("ImportoDebito")
            credito = grdREGIONI.GridEX.RootTable.Columns("ImportoCredito")
            debitoTot = grdREGIONI.GridEX.GetTotal(debito, AggregateFunction.Sum)
            creditoTot = grdREGIONI.GridEX.GetTotal(credito, AggregateFunction.Sum)

            editCreditoRegioni.Value = creditoTot
            editDebitoRegioni.Value = debitoTot
            editSaldoRegioni.Value = debitoTot - creditoTot
        End If
    End Sub

    ''' <summary>
    ''' Binds the header controls to the current data source, configures the bank drop-down, then
    ''' binds the total and balance controls, and calls the base handler last.
    ''' </summary>
    Protected Overrides Sub OnDataSourceChanged()
        AddBinding(editUfficioErario, "Text", "CodiceUfficio")
        AddBinding(editAttoErario, "Text", "CodiceAtto")
        AddBinding(editDetrazionePrimaCasaICI, "Value", "DetrazionePrimaCasaICI")

        AddBinding(editCodiceFiscale, "Text", "CodiceFiscale")
        AddBinding(editRagioneSociale, "Text", "RagioneSociale")
        AddBinding(cboDataNascita, "BindableValue", "DataNascita")
        AddBinding(editComune, "Text", "ComuneNascita")
        AddBinding(editComuneFiscale, "Text", "ComuneDomicilio")
        AddBinding(editProvincia, "Text", "ProvinciaNascita")
        AddBinding(editProvinciaFiscale, "Text", "ProvinciaDomicilio")
        AddBinding(editIndirizzoFiscale, "Text", "IndirizzoDomicilio")
        AddBinding(chkAnnoSolare, "BindableValue", "IsAnnoImpostaNonSolare")
        AddBinding(cboSesso, "SelectedValue", "Sesso")

        ' RetrieveStructure loads every column of the bank feature, and Columns.Clear then drops
        ' them so only the four columns added below are shown. AutoSizeColumns after each addition
        ' resizes everything added so far.
        With cboDelegaBanca
            ' DisplayMember is Nome, and the combo's Text is bound to DelegaSoggetto below, so the
            ' row stores the displayed bank name as text.
            .Feature = Feature.Features(ExtendedList.Banche)
            .DisplayMember = "Nome"
            With .DropDownList
                .RetrieveStructure()
                .HeaderFormatStyle.TextAlignment = TextAlignment.Center
                .Columns.Clear()
                Dim col As New GridEXColumn
                With col
                    .Key = "Nome"
                    .Caption = "Nome"
                    .DataMember = "Nome"
                End With
                .Columns.Add(col)
                .AutoSizeColumns()
                col = New GridEXColumn
                With col
                    .Key = "ABI"
                    .Caption = "ABI"
                    .DataMember = "ABI"
                End With
                .Columns.Add(col)
                .AutoSizeColumns()
                col = New GridEXColumn
                With col
                    .Key = "CAB"
                    .Caption = "CAB"
                    .DataMember = "CAB"
                End With
                .Columns.Add(col)
                .AutoSizeColumns()
                col = New GridEXColumn
                With col
                    .Key = "CC"
                    .Caption = "CC"
                    .DataMember = "CC"
                End With
                .Columns.Add(col)
                .AutoSizeColumns()
            End With
        End With
        AddBinding(cboDelegaBanca, "Text", "DelegaSoggetto")
        AddBinding(editDelegaAgenzia, "Text", "DelegaAgenzia")
        AddBinding(editDelegaABI, "Text", "ABIVersamento")
        AddBinding(editDelegaCAB, "Text", "CABVersamento")
        AddBinding(editDelegaProvincia, "Text", "DelegaProvincia")
        AddBinding(editAddebitoConto, "Text", "AddebitoConto")
        AddBinding(editAddebitoABI, "Text", "AddebitoABI")
        AddBinding(editAddebitoCAB, "Text", "AddebitoCAB")
        AddBinding(cboTipoAssegno, "SelectedValue", "TipoAssegno")
        AddBinding(editAssegnoNumero, "Text", "AssegnoNumero")
        AddBinding(editAssegnoABI, "Text", "AssegnoABI")
        AddBinding(editAssegnoCAB, "Text", "AssegnoCAB")
        AddBinding(editNome, "Text", "Nome")

        AddBinding(cboDataVersamento, "BindableValue", "DataVersamento")
        AddBinding(chkVersamentoTerzi, "BindableValue", "IsVersamentoDaParteDiTerzi")
        AddBinding(cboTipoPagamento, "SelectedValue", "TipoPagamento")
        ' The controls bound from here on are written by Compute and SaldoChanged rather than
        ' typed by the user, and these bindings carry those computed values into the row.
        AddBinding(editDebitoAltri, "Value", "TotaleDebitoAltri")
        AddBinding(editDebitoErario, "Value", "TotaleDebitoErario")
        AddBinding(editDebitoICI, "Value", "TotaleDebitoEnti")
        AddBinding(editDebitoINAIL, "Value", "TotaleDebitoINAIL")
        AddBinding(editDebitoINPS, "Value", "TotaleDebitoINPS")
        AddBinding(editDebitoRegioni, "Value", "TotaleDebitoRegioni")
        AddBinding(editCreditoAltri, "Value", "TotaleCreditoAltri")
        AddBinding(editCreditoErario, "Value", "TotaleCreditoErario")
        AddBinding(editCreditoICI, "Value", "TotaleCreditoEnti")
        AddBinding(editCreditoINAIL, "Value", "TotaleCreditoINAIL")
        AddBinding(editCreditoINPS, "Value", "TotaleCreditoINPS")
        AddBinding(editCreditoRegioni, "Value", "TotaleCreditoRegioni")
        AddBinding(editSaldoAltri, "Value", "SaldoAltri")
        AddBinding(editSaldoErario, "Value", "SaldoErario")
        AddBinding(editSaldoRegioni, "Value", "SaldoRegioni")
        AddBinding(editSaldoICI, "Value", "SaldoEnti")
        AddBinding(editSaldoINAIL, "Value", "SaldoINAIL")
        AddBinding(editSaldoINPS, "Value", "SaldoINPS")

        ' TotaleGenerale is filled only through editSaldo, which SaldoChanged sets to the sum of
        ' the six section balances.
        AddBinding(editSaldo, "Value", "TotaleGenerale")

        MyBase.OnDataSourceChanged()
    End Sub
    ''' <summary>
    ''' Rebinds all six grids for the given header row. SelectionChanged handlers are detached first
    ''' so that rebinding does not fire OnGridSelectionChanged while some grids still show the
    ''' previous row. Because they are removed before being added again, repeated calls never leave
    ''' a grid with the handler attached twice.
    ''' </summary>
    Protected Overrides Sub BindRelations(ByVal row As System.Data.DataRowView)
        RemoveHandler grdERARIO.GridEX.SelectionChanged, AddressOf OnGridSelectionChanged
        RemoveHandler grdINAIL.GridEX.SelectionChanged, AddressOf OnGridSelectionChanged
        RemoveHandler grdINPS.GridEX.SelectionChanged, AddressOf OnGridSelectionChanged
        RemoveHandler grdICI.GridEX.SelectionChanged, AddressOf OnGridSelectionChanged
        RemoveHandler grdALTRI.GridEX.SelectionChanged, AddressOf OnGridSelectionChanged
        RemoveHandler grdREGIONI.GridEX.SelectionChanged, AddressOf OnGridSelectionChanged

        Dim relName As String
        Dim dataMember As String
        'Erario
        relName = "FK_ModelliF24_Tributi"
        dataMember = "F24ERARIO"
        Dim view As DataView = row.CreateChildView(relName)
        ' Joining a string with an enum in VB gives the section's numeric value, so the filter has
        ' the form "Sezione = n". This is the same number the AddSezione handlers write.
        view.RowFilter = "Sezione = " & SezioneTributo.Erario
        grdERARIO.SetDataBinding(view, dataMember)
        ' GridSelectionChanged runs after each binding, with Nothing because no single grid
        ' triggered it, so state that depends on selection catches up straight away.
        GridSelectionChanged(Nothing)
        'Altri
        dataMember = "F24ALTRI"
        ' Every grid needs its own child view from the same relation. If one view were shared,
        ' each RowFilter assignment would replace the previous one for every grid bound to it.
        view = row.CreateChildView(relName)
        view.RowFilter = "Sezione = " & SezioneTributo.Altri
        grdALTRI.SetDataBinding(view, dataMember)
        GridSelectionChanged(Nothing)
        'ICI
        dataMember = "F24ICI"
        view = row.CreateChildView(relName)
        view.RowFilter = "Sezione = " & SezioneTributo.Enti
        grdICI.SetDataBinding(view, dataMember)
        GridSelectionChanged(Nothing)
        'INAIL
        dataMember = "F24INAIL"
        view = row.CreateChildView(relName)
        view.RowFilter = "Sezione = " & SezioneTributo.INAIL
        grdINAIL.SetDataBinding(view, dataMember)
        GridSelectionChanged(Nothing)
        'INPS
        dataMember = "F24INPS"
        view = row.CreateChildView(relName)
        view.RowFilter = "Sezione = " & SezioneTributo.INPS
        grdINPS.SetDataBinding(view, dataMember)
        GridSelectionChanged(Nothing)
        'Regioni
        dataMember = "F24REGIONI"
        view = row.CreateChildView(relName)
        view.RowFilter = "Sezione = " & SezioneTributo.Regioni
        grdREGIONI.SetDataBinding(view, dataMember)
        GridSelectionChanged(Nothing)

        ' One more call after all six grids are bound, so selection-dependent state reflects the
        ' final set of bindings.
        GridSelectionChanged(Nothing)

        AddHandler grdERARIO.GridEX.SelectionChanged, AddressOf OnGridSelectionChanged
        AddHandler grdINAIL.GridEX.SelectionChanged, AddressOf OnGridSelectionChanged
        AddHandler grdINPS.GridEX.SelectionChanged, AddressOf OnGridSelectionChanged
        AddHandler grdICI.GridEX.SelectionChanged, AddressOf OnGridSelectionChanged
        AddHandler grdALTRI.GridEX.SelectionChanged, AddressOf OnGridSelectionChanged
        AddHandler grdREGIONI.GridEX.SelectionChanged, AddressOf OnGridSelectionChanged
    End Sub

    ''' <summary>
    ''' Totals are recomputed after the base handling, so they reflect the grid contents present
    ''' once the base call returns.
    ''' </summary>
    Protected Overrides Sub CurrentRowChanged(ByVal row As System.Data.DataRowView)
        MyBase.CurrentRowChanged(row)

        Compute()
    End Sub

    ''' <summary>
    ''' Locks or unlocks the header and payment controls. Check boxes are locked through AutoCheck
    ''' rather than ReadOnly. This applies to the payment fields whatever the payment type, and the
    ''' type-specific locking is set only in cboTipoPagamento_SelectedValueChanged. Grids and total
    ''' controls are not touched here.
    ''' </summary>
    Protected Overrides Sub OnAllowEditChanged()
        editUfficioErario.ReadOnly = Not AllowEdit
        editAttoErario.ReadOnly = Not AllowEdit
        editDetrazionePrimaCasaICI.ReadOnly = Not AllowEdit
        editCodiceFiscale.ReadOnly = Not AllowEdit
        editRagioneSociale.ReadOnly = Not AllowEdit
        cboDataNascita.ReadOnly = Not AllowEdit
        editComune.ReadOnly = Not AllowEdit
        editComuneFiscale.ReadOnly = Not AllowEdit
        editProvincia.ReadOnly = Not AllowEdit
        editProvinciaFiscale.ReadOnly = Not AllowEdit
        editIndirizzoFiscale.ReadOnly = Not AllowEdit
        chkAnnoSolare.AutoCheck = AllowEdit
        cboSesso.ReadOnly = Not AllowEdit
        cboDelegaBanca.ReadOnly = Not AllowEdit
        editDelegaAgenzia.ReadOnly = Not AllowEdit
        editDelegaABI.ReadOnly = Not AllowEdit
        editDelegaCAB.ReadOnly = Not AllowEdit
        editDelegaProvincia.ReadOnly = Not AllowEdit
        editAddebitoConto.ReadOnly = Not AllowEdit
        editAddebitoABI.ReadOnly = Not AllowEdit
        editAddebitoCAB.ReadOnly = Not AllowEdit
        cboTipoAssegno.ReadOnly = Not AllowEdit
        editAssegnoNumero.ReadOnly = Not AllowEdit
        editAssegnoABI.ReadOnly = Not AllowEdit
        editAssegnoCAB.ReadOnly = Not AllowEdit
        editNome.ReadOnly = Not AllowEdit
        cboDataVersamento.ReadOnly = Not AllowEdit
        chkVersamentoTerzi.AutoCheck = AllowEdit
        cboTipoPagamento.ReadOnly = Not AllowEdit
    End Sub

    ''' <summary>
    ''' On save, UpdateCompany receives both the ModelliF24 and Tributi keys, so the header and its
    ''' tax rows are saved together. The base UpdateChanges runs only when deleting.
    ''' </summary>
    Friend Overrides Sub UpdateChanges(ByVal deleting As Boolean)
        If Not deleting Then
            Tools.GenericTools.UpdateCompany(DataProvider.DataKeys.ModelliF24, DataProvider.DataKeys.Tributi)
        Else
            MyBase.UpdateChanges(deleting)
        End If
    End Sub
    ''' <summary>
    ''' Rolls back every grid's table before the base undo runs on the header row.
    ''' </summary>
    Friend Overrides Sub UndoChanges()
        UndoGridChanges(grdERARIO.GridEX)
        UndoGridChanges(grdICI.GridEX)
        UndoGridChanges(grdALTRI.GridEX)
        UndoGridChanges(grdINAIL.GridEX)
        UndoGridChanges(grdINPS.GridEX)
        UndoGridChanges(grdREGIONI.GridEX)
        MyBase.UndoChanges()
    End Sub
    ''' <summary>
    ''' RejectChanges acts on the whole table behind the view, not only the filtered rows. All six
    ''' views come from the same relation, so one call already reverts every section and later calls
    ''' find no changes left. Added rows are removed, edited rows regain their original values, and
    ''' errors are then cleared only on rows visible in this view.
    ''' </summary>
    Private Sub UndoGridChanges(ByVal grid As GridEX)
        Dim view As DataView = CType(grid.DataSource, DataView)
        view.Table.RejectChanges()
        For Each row As DataRowView In view
            row.Row.RowError = String.Empty
        Next
    End Sub

    ''' <summary>
    ''' The only rule checked is a non-empty name. On failure the user is warned, focus moves to the
    ''' name field and False is returned.
    ''' </summary>
    Friend Overrides Function ValidateData() As Boolean
        If editNome.Text = "" Then
            MessageBox.Show("E' necessario indicare un nome per questo elemento.", "Impossibile continuare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            editNome.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Switches the background group box between tab-page styling and explorer-bar styling,
    ''' following UseTabBackground.
    ''' </summary>
    Protected Overrides Sub OnUseTabBackgroundChanged()
        If UseTabBackground Then
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.TabPage
        Else
            gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ExplorerBarBackground
        End If
    End Sub

    ''' <summary>
    ''' Value 1 unlocks the Addebito fields and locks the Assegno fields, value 2 does the reverse,
    ''' and value 3 locks both groups. DBNull or any other value leaves the current ReadOnly states
    ''' as they are. The comparisons with SelectedValue are resolved at run time.
    ''' </summary>
    Private Sub cboTipoPagamento_SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboTipoPagamento.SelectedValueChanged
        If cboTipoPagamento.SelectedValue IsNot DBNull.Value Then
            If cboTipoPagamento.SelectedValue = 1 Then
                editAddebitoABI.ReadOnly = False
                editAddebitoCAB.ReadOnly = False
                editAddebitoConto.ReadOnly = False
                cboTipoAssegno.ReadOnly = True
                editAssegnoCAB.ReadOnly = True
                editAssegnoABI.ReadOnly = True
                editAssegnoNumero.ReadOnly = True
            ElseIf cboTipoPagamento.SelectedValue = 3 Then
                editAddebitoABI.ReadOnly = True
                editAddebitoCAB.ReadOnly = True
                editAddebitoConto.ReadOnly = True
                cboTipoAssegno.ReadOnly = True
                editAssegnoCAB.ReadOnly = True
                editAssegnoABI.ReadOnly = True
                editAssegnoNumero.ReadOnly = True
            ElseIf cboTipoPagamento.SelectedValue = 2 Then
                editAddebitoABI.ReadOnly = True
                editAddebitoCAB.ReadOnly = True
                editAddebitoConto.ReadOnly = True
                cboTipoAssegno.ReadOnly = False
                editAssegnoCAB.ReadOnly = False
                editAssegnoABI.ReadOnly = False
                editAssegnoNumero.ReadOnly = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds up the six section balances into editSaldo, and therefore into TotaleGenerale. For
    ''' example, Erario 110.00, INPS -20.00 and zero elsewhere give 90.00. It runs only when the
    ''' host form is a visible ModelloF24DataForm and editing is allowed, so while the form is
    ''' hidden or read-only the stored total is not overwritten.
    ''' </summary>
    Private Sub SaldoChanged(ByVal sender As Object, ByVal e As EventArgs)
        If ParentForm IsNot Nothing AndAlso TypeOf ParentForm Is ModelloF24DataForm _
            AndAlso ParentForm.Visible AndAlso AllowEdit Then
            editSaldo.Value = editSaldoAltri.Value + editSaldoICI.Value + editSaldoINAIL.Value + editSaldoINPS.Value + _
                editSaldoRegioni.Value + editSaldoErario.Value
        End If
    End Sub

    ''' <summary>
    ''' Printing uses the header row from Feature.CurrentRow and the printer settings chosen in the
    ''' dialog. If the dialog is cancelled, nothing is printed.
    ''' </summary>
    Private Sub btnPrintF24_Click(sender As Object, e As EventArgs) Handles btnPrintF24.Click

        If prntDialog.ShowDialog() = DialogResult.OK Then

            Dim p As New PrintF24
            p.Print(Feature.CurrentRow, prntDialog.PrinterSettings)
        End If
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ' Day, month and year are joined without separators or zero padding, so the name is not
        ' unique. Day 1 of month 12 and day 11 of month 2 both produce "112" followed by the same
        ' year.
        dlgSaveFile.FileName = "F24 del " & CDate(cboDataVersamento.BindableValue).Day.ToString & CDate(cboDataVersamento.BindableValue).Month.ToString & CDate(cboDataVersamento.BindableValue).Year.ToString
        dlgSaveFile.CheckFileExists = False
        ' The dialog's result is ignored here, because the export itself runs in the FileOk
        ' handler, which is raised only when the user confirms a file name.
        dlgSaveFile.ShowDialog()
    End Sub

    ''' <summary>
    ''' Passes ExportF24 the current header row, the six grid views and the chosen path, then
    ''' reports success. Any exception is shown in full through ShowMessage. e.Cancel is never set,
    ''' so the dialog closes whether or not the export succeeded.
    ''' </summary>
    Private Sub dlgSaveFile_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles dlgSaveFile.FileOk
        Try
            ' The views are passed in the order Erario, INAIL, INPS, Altri, Regioni, ICI. They are
            ' the filtered views from BindRelations, so only the rows of the current header row's
            ' section are exported, including unsaved edits.
            Dim f24 As New ExportF24(Feature.CurrentRow, CType(grdERARIO.GridEX.DataSource, DataView), CType(grdINAIL.GridEX.DataSource, DataView), CType(grdINPS.GridEX.DataSource, DataView), CType(grdALTRI.GridEX.DataSource, DataView), CType(grdREGIONI.GridEX.DataSource, DataView), CType(grdICI.GridEX.DataSource, DataView), dlgSaveFile.FileName)
            f24.Export()

            MessageBox.Show("Esportazione F24 conclusa con successo.", "Esportazione F24", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            Tools.GenericTools.ShowMessage(ex.ToString, Tools.GenericTools.MessageType.ErrorMessage, True)
        End Try
    End Sub
End Class
End Namespace
