' Keeps an accounting entry's detail and VAT grids consistent as the user edits cells:
' OnCellUpdated and OnCellUpdated_IVA route each edited column key to a handler that clears, fills
' or recalculates dependent cells. Choosing an account type drives SetNomeConto and SetPartitari,
' which rebind the name dropdown, switch column edit types and, for client or supplier accounts,
' copy the account from the selected registry entry. BindingPartita and BindingScadenza bind the
' partita and due-date dropdowns to an account, caching the last account so repeated calls skip
' the rebuild. The VAT handler derives the tax and its deductible split from the VAT cause and
' then leaves totals to ComputeIVA.
Imports Lanterex.Enums

Namespace Forms.DataControls
Partial Public Class RegistrazioneContabileDataControl
    Inherits DataControl

    ''' <summary>
    ''' Dispatches on the key of the column just edited in the detail grid; keys not listed, such as
    ''' PartitaAnno or Conto, trigger nothing here.
    ''' </summary>
    Private Sub OnCellUpdated(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs)
        Select Case e.Column.Key
            Case "CodiceConto"
                OnContoUpdated()
            Case "TipoConto"
                OnTipoContoUpdated()
            Case "Dare", "Avere"
                OnDareAvereUpdate()
            Case "IdScadenza"
                OnScadenzaUpdate()
            Case "PartitaNumero"
                OnPartitaNumeroUpdate()
            Case "NomeConto"
                OnNomeContoUpdated()
            Case "IdCausaleContabile"
                OnCausaleContabileUpdated()
        End Select

    End Sub

    ''' <summary>
    ''' Keeps DataPagamento of due dates in step with the detail rows that reference them through
    ''' IdScadenza. For deleted rows every matched due date loses its payment date; for current rows
    ''' a matched due date gets the date from cboData only when ImportoDaPagare is exactly 0, so
    ''' partly paid ones stay open. Returns True only if at least one due date changed; any other
    ''' row state, an empty view or no match gives False. scad.Find searches the view's sort key, so
    ''' scad must be sorted on the due-date id.
    ''' </summary>
    Private Function AggiornaDataPagamento(ByVal dv As DataView, ByVal scad As DataView, ByVal state As DataViewRowState) As Boolean
        AggiornaDataPagamento = False
        Dim flag As Boolean = False
        Select Case state
            Case DataViewRowState.Deleted
                For Each r As DataRowView In dv
                    Dim i As Integer = scad.Find(r("IdScadenza"))
                    If i <> -1 Then
                        scad(i).BeginEdit()
                        scad(i)("DataPagamento") = DBNull.Value
                        scad(i).EndEdit()
                        flag = True
                    End If
                Next
            Case DataViewRowState.CurrentRows
                For Each r As DataRowView In dv
                    Dim i As Integer = scad.Find(r("IdScadenza"))
                    If i <> -1 Then
                        If scad(i)("ImportoDaPagare") = 0 Then
                            scad(i).BeginEdit()
                            scad(i)("DataPagamento") = cboData.BindableValue
                            scad(i).EndEdit()
                            flag = True
                        End If
                    End If
                Next
        End Select
        If flag = True Then Return True
    End Function

    ''' <summary>
    ''' Dare or Avere edits only change totals, so the whole entry is recomputed rather than any
    ''' single cell.
    ''' </summary>
    Private Sub OnDareAvereUpdate()
        Compute()
    End Sub

    ''' <summary>
    ''' Changing the taxable amount or the VAT cause recalculates the tax from the rate, while
    ''' editing Imposta keeps the typed tax and only redoes the deductible split.
    ''' </summary>
    Private Sub OnCellUpdated_IVA(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs)
        Select Case e.Column.Key
            Case "Imponibile", "IdCausaleIVA"
                OnImponibileUpdated(CalcolaImposta.Calcola)
            Case "Imposta"
                OnImponibileUpdated(CalcolaImposta.NonCalcola)
        End Select
    End Sub

#Region "Propagazione ComboBox"

    Private Sub BindingPartita(ByVal Conto As String)
        With cboPartita
            ' BindingContoPartita holds the account last bound, so picking the same account again
            ' keeps the existing list and sort instead of rebuilding them.
            If BindingContoPartita <> Conto Then
                BindingContoPartita = Conto
                ' Only partite of this account that have a year are listed; the account code is
                ' placed between quotes in the filter expression.
                Partite.RowFilter = String.Format("CodiceConto ='{0}' AND PartitaAnno Is Not {1} ", _
                                                  Conto, "Null")
                ' The distinct copy keeps one row per number, year and Partita combination, since
                ' several source rows can belong to the same partita.
                Dim dt As DataTable = Partite.ToTable(True, "PartitaNumero", "PartitaAnno", "Partita")
                .DataSource = dt
                .ValueMember = "Partita"
                .DisplayMember = "Partita"
                With .DropDownList
                    .RetrieveStructure()
                    .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
                    .ColumnAutoResize = True
                    .Columns.Clear()
                    Dim c1 As New Janus.Windows.GridEX.GridEXColumn
                    c1.Key = "Partita"
                    c1.Caption = "Partita"
                    c1.DataMember = "Partita"
                    .Columns.Add(c1)
                    .AutoSizeColumns()
                    .SortKeys.Clear()
                    .SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(.Columns("Partita"), Janus.Windows.GridEX.SortOrder.Descending))
                End With
            End If
        End With
    End Sub

    Private Sub BindingScadenza(ByVal Conto As String, ByVal tipo As Enums.PianoDeiConti.TipoConto, Optional ByVal Filter As String = "")
        With cboScadenza
            ' A non-empty Filter forces a rebuild even for the cached account, because it narrows
            ' the list to one partita. The cache is updated either way, so a later unfiltered call
            ' for the same account skips the rebuild and keeps the narrower filter.
            If BindingContoScadenza <> Conto OrElse Filter <> "" Then
                BindingContoScadenza = Conto
                ' Without an explicit filter the due dates follow the account's role: client
                ' accounts match ContoCliente, supplier accounts ContoFornitore; for any other
                ' type the previous RowFilter stays in place.
                If Filter = "" Then
                    If tipo = Enums.PianoDeiConti.TipoConto.Cliente Then
                        Scad.RowFilter = String.Format("ContoCliente = '{0}'", Conto)
                    ElseIf tipo = Enums.PianoDeiConti.TipoConto.Fornitore Then
                        Scad.RowFilter = String.Format("ContoFornitore = '{0}'", Conto)
                    End If
                Else
                    Scad.RowFilter = Filter
                End If
                .DisplayMember = "DataScadenza"
                ' Scad itself is bound, so the RowFilter set above decides what the dropdown
                ' shows.
                .DataSource = Scad
                With .DropDownList
                    .RetrieveStructure()

                    .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near

                    .Columns.Clear()
                    Dim c1 As New Janus.Windows.GridEX.GridEXColumn
                    c1.Key = "Tipo"
                    ' The Tipo column shows a caption in place of the stored TipoScadenza code;
                    ' codes other than the four listed have no caption. Items are added in the
                    ' order 1, 3, 2, 4, so both incoming types precede both payment types.
                    c1.HasValueList = True
                    c1.Caption = "Tipo"
                    c1.DataMember = "TipoScadenza"
                    With c1
                        .ValueList.Clear()
                        With .ValueList
                            Dim VLI As Janus.Windows.GridEX.GridEXValueListItem
                            VLI = New Janus.Windows.GridEX.GridEXValueListItem
                            VLI.Text = "Inc. cli."
                            VLI.Value = 1
                            .Add(VLI)
                            VLI = New Janus.Windows.GridEX.GridEXValueListItem
                            VLI.Text = "Inc. forn."
                            VLI.Value = 3
                            .Add(VLI)
                            VLI = New Janus.Windows.GridEX.GridEXValueListItem
                            VLI.Text = "Pag. cli."
                            VLI.Value = 2
                            .Add(VLI)
                            VLI = New Janus.Windows.GridEX.GridEXValueListItem
                            VLI.Text = "Pag. forn."
                            VLI.Value = 4
                            .Add(VLI)
                        End With
                        .CompareTarget = Janus.Windows.GridEX.ColumnCompareTarget.Value
                        .DefaultGroupInterval = Janus.Windows.GridEX.GroupInterval.DateMonth
                        .EditType = CType(5, Janus.Windows.GridEX.EditType)
                    End With
                    .Columns.Add(c1)

                    c1 = New Janus.Windows.GridEX.GridEXColumn
                    c1.Key = "DataScadenza"
                    c1.Caption = "Data"
                    c1.DataMember = "DataScadenza"
                    With c1
                        .FormatString = "d"
                    End With
                    .Columns.Add(c1)

                    c1 = New Janus.Windows.GridEX.GridEXColumn
                    c1.Key = "DataDocumento"
                    c1.Caption = "Data Documento"
                    c1.DataMember = "DocumentoData"
                    c1.FormatString = "d"
                    .Columns.Add(c1)

                    c1 = New Janus.Windows.GridEX.GridEXColumn
                    c1.Key = "NumeroDocumento"
                    c1.Caption = "Numero"
                    c1.DataMember = "DocumentoNumero"
                    .Columns.Add(c1)

                    c1 = New Janus.Windows.GridEX.GridEXColumn
                    c1.Key = "Importo"
                    c1.Caption = "Importo"
                    c1.DataMember = "Importo"
                    .Columns.Add(c1)

                    c1 = New Janus.Windows.GridEX.GridEXColumn
                    c1.Key = "ImportoDaPagare"
                    c1.Caption = "Da pagare"
                    c1.DataMember = "ImportoDaPagare"
                    .Columns.Add(c1)

                    c1 = New Janus.Windows.GridEX.GridEXColumn
                    c1.Key = "PartitaNumero"
                    c1.Caption = "Partita Numero"
                    c1.DataMember = "PartitaNumero"
                    .Columns.Add(c1)

                    c1 = New Janus.Windows.GridEX.GridEXColumn
                    c1.Key = "PartitaAnno"
                    c1.Caption = "Partita Anno"
                    c1.DataMember = "PartitaAnno"
                    .Columns.Add(c1)

                    c1 = New Janus.Windows.GridEX.GridEXColumn
                    c1.Key = "IsPagata"
                    c1.Caption = "Pagata"
                    c1.DataMember = "IsPagata"
                    c1.ColumnType = Janus.Windows.GridEX.ColumnType.CheckBox
                    .Columns.Add(c1)

                    .AutoSizeColumns()
                    .SortKeys.Clear()
                    ' Most recent due date first.
                    .SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(.Columns("DataScadenza"), Janus.Windows.GridEX.SortOrder.Descending))
                End With
            End If
        End With
    End Sub

    Private Sub SetPartitari(ByVal TipoConto As Enums.PianoDeiConti.TipoConto)
        ' Outside closed-partite mode the account code is filled from the registry entry and
        ' locked, while year and number become free text; in closed-partite mode account, number
        ' and due date are picked from dropdowns and the year is not editable.
        If Not cboTipoRegistrazione.SelectedValue = RegistrazioniContabili.Tipo.RegistrazionePartiteChiuse Then
            Dettagli.GridEX.RootTable.Columns("CodiceConto").EditType = Janus.Windows.GridEX.EditType.NoEdit
            Dettagli.GridEX.RootTable.Columns("PartitaAnno").EditType = Janus.Windows.GridEX.EditType.TextBox
            Dettagli.GridEX.RootTable.Columns("PartitaNumero").EditType = Janus.Windows.GridEX.EditType.TextBox
        Else
            Dettagli.GridEX.RootTable.Columns("CodiceConto").EditType = Janus.Windows.GridEX.EditType.DropDownList
            Dettagli.GridEX.RootTable.Columns("PartitaAnno").EditType = Janus.Windows.GridEX.EditType.NoEdit
            Dettagli.GridEX.RootTable.Columns("PartitaNumero").EditType = Janus.Windows.GridEX.EditType.DropDownList
            Dettagli.GridEX.RootTable.Columns("IdScadenza").EditType = Janus.Windows.GridEX.EditType.DropDownList
        End If
        If TipoConto = Enums.PianoDeiConti.TipoConto.Cliente Then
            cboConto.Feature = Feature.Features(Features.ExtendedList.ContoCliente)
        Else
            cboConto.Feature = Feature.Features(Features.ExtendedList.ContoFornitore)
        End If
        ' Copying the account needs a selected registry entry with a current row; otherwise only
        ' the edit types and the cboConto feature change.
        If Not cboAnagrafica.BindableValue Is DBNull.Value AndAlso _
            cboAnagrafica.CurrentRow Is Nothing = False Then
            Dim r As DataRowView = cboAnagrafica.CurrentRow
            Dim dv As DataView
            If TipoConto = Enums.PianoDeiConti.TipoConto.Cliente Then
                ' Only the first linked client or supplier record is used when the registry entry
                ' has several.
                dv = r.CreateChildView("FK_Anagrafiche_SchedeClienti")
            Else
                dv = r.CreateChildView("FK_Anagrafiche_SchedeFornitori")
            End If
            If dv.Count > 0 Then
                Dettagli.GridEX.SuspendLayout()
                ' In closed-partite mode the partita and due-date dropdowns are bound to the
                ' extended account code, skipped when that code is null; in the other mode a new
                ' partita is opened in the year of the cboData date, with the number
                ' GetNextPartita returns for that year.
                If cboTipoRegistrazione.SelectedValue = RegistrazioniContabili.Tipo.RegistrazionePartiteChiuse Then
                    If Not dv(0)("ContoEsteso") Is DBNull.Value Then
                        BindingPartita(CStr(dv(0)("ContoEsteso")))
                        BindingScadenza(CStr(dv(0)("ContoEsteso")), TipoConto)
                    End If
                Else
                    Dettagli.GridEX.SetValue("PartitaAnno", CDate(cboData.BindableValue).Year)
                    Dettagli.GridEX.SetValue("PartitaNumero", Lanterex.Tools.GenericTools.GetNextPartita(CDate(cboData.BindableValue).Year))
                End If
                Dettagli.GridEX.SetValue("Conto", dv(0)("Conto"))
                Dettagli.GridEX.SetValue("CodiceConto", dv(0)("ContoEsteso"))
                Dettagli.GridEX.SetValue("NomeConto", dv(0)("RagioneSociale"))
                ' Client accounts go in the credit section, every other type reaching here in the
                ' debit section.
                If TipoConto = Enums.PianoDeiConti.TipoConto.Cliente Then
                    Dettagli.GridEX.SetValue("SezioneConto", Enums.PianoDeiConti.Sezione.Credito)
                Else
                    Dettagli.GridEX.SetValue("SezioneConto", Enums.PianoDeiConti.Sezione.Debito)
                End If
                Dettagli.GridEX.ResumeLayout()
            End If
        End If
    End Sub

    Private Sub OnTipoContoUpdated()
        ' A cleared type wipes the six account and partita cells and returns at once, so
        ' SetRiferimento is not called on this path.
        If Dettagli.GridEX.GetValue("TipoConto") Is DBNull.Value Then
            Dettagli.GridEX.SuspendLayout()
            Dettagli.GridEX.SetValue("Conto", DBNull.Value)
            Dettagli.GridEX.SetValue("NomeConto", DBNull.Value)
            Dettagli.GridEX.SetValue("CodiceConto", DBNull.Value)
            Dettagli.GridEX.SetValue("SezioneConto", DBNull.Value)
            Dettagli.GridEX.SetValue("PartitaAnno", DBNull.Value)
            Dettagli.GridEX.SetValue("PartitaNumero", DBNull.Value)
            Dettagli.GridEX.ResumeLayout()
            Exit Sub
        End If
        Dim tipo As Integer = CInt(Dettagli.GridEX.GetValue("TipoConto"))
        SetNomeConto(CType(tipo, Enums.PianoDeiConti.TipoConto))
        Select Case tipo
            ' Client and supplier types clear a previously chosen account only if one is set, then
            ' let SetPartitari reconfigure the columns and fill the account from the selected
            ' registry entry.
            Case Enums.PianoDeiConti.TipoConto.Cliente, Enums.PianoDeiConti.TipoConto.Fornitore
                If Not Dettagli.GridEX.GetValue("Conto") Is DBNull.Value Then
                    Dettagli.GridEX.SuspendLayout()
                    Dettagli.GridEX.SetValue("Conto", DBNull.Value)
                    Dettagli.GridEX.SetValue("NomeConto", DBNull.Value)
                    Dettagli.GridEX.SetValue("CodiceConto", DBNull.Value)
                    Dettagli.GridEX.SetValue("SezioneConto", DBNull.Value)
                    Dettagli.GridEX.SetValue("PartitaAnno", DBNull.Value)
                    Dettagli.GridEX.SetValue("PartitaNumero", DBNull.Value)
                    Dettagli.GridEX.ResumeLayout()
                End If
                SetPartitari(Dettagli.GridEX.GetValue("TipoConto"))
            ' Every other type picks a plain account code from the dropdown; partita and due-date
            ' cells are locked because only the client and supplier path fills them.
            Case Else
                Dettagli.GridEX.RootTable.Columns("CodiceConto").EditType = Janus.Windows.GridEX.EditType.DropDownList
                Dettagli.GridEX.RootTable.Columns("PartitaAnno").EditType = Janus.Windows.GridEX.EditType.NoEdit
                Dettagli.GridEX.RootTable.Columns("PartitaNumero").EditType = Janus.Windows.GridEX.EditType.NoEdit
                Dettagli.GridEX.RootTable.Columns("IdScadenza").EditType = Janus.Windows.GridEX.EditType.NoEdit
                cboConto.Feature = Feature.Features(Features.ExtendedList.CodiceConto)
                If Not Dettagli.GridEX.GetValue("Conto") Is DBNull.Value Then
                    Dettagli.GridEX.SuspendLayout()
                    Dettagli.GridEX.SetValue("Conto", DBNull.Value)
                    Dettagli.GridEX.SetValue("NomeConto", DBNull.Value)
                    Dettagli.GridEX.SetValue("CodiceConto", DBNull.Value)
                    Dettagli.GridEX.SetValue("SezioneConto", DBNull.Value)
                    Dettagli.GridEX.SetValue("PartitaAnno", DBNull.Value)
                    Dettagli.GridEX.SetValue("PartitaNumero", DBNull.Value)
                    Dettagli.GridEX.ResumeLayout()
                End If
        End Select
        SetRiferimento(Nothing)
    End Sub
#End Region

    ''' <summary>
    ''' Rebinds the NomeConto dropdown of the detail grid to the list matching the account type;
    ''' does nothing if that column has no dropdown.
    ''' </summary>
    Private Sub SetNomeConto(ByVal tipo As Enums.PianoDeiConti.TipoConto)
        Dim gdd As Janus.Windows.GridEX.GridEXDropDown
        If Not Dettagli.GridEX.RootTable.Columns("NomeConto").DropDown Is Nothing Then
            gdd = Dettagli.GridEX.RootTable.Columns("NomeConto").DropDown
            Dim key As Lanterex.Data.DataProvider.DataKeys
            ' Ordinario and RegFondiTes both use the chart of accounts, while clients and
            ' suppliers use their own record lists.
            If tipo = Enums.PianoDeiConti.TipoConto.Ordinario OrElse tipo = Enums.PianoDeiConti.TipoConto.RegFondiTes Then
                key = Data.DataProvider.DataKeys.Conti
            ElseIf tipo = Enums.PianoDeiConti.TipoConto.Cliente Then
                key = Data.DataProvider.DataKeys.SchedeClienti
            ElseIf tipo = Enums.PianoDeiConti.TipoConto.Fornitore Then
                key = Data.DataProvider.DataKeys.SchedeFornitori
            End If
            Dim dv As DataView = Lanterex.Tools.GenericTools.DataProvider.GetData(key)
            ' Rows with a null or empty Conto are hidden, so every selectable row carries an
            ' account number.
            dv.RowFilter = "Conto is not null AND Conto <> ''"
            gdd.SetDataBinding(dv, "")
            gdd.RetrieveStructure()
            ' c1 and c2 stay Nothing unless the chart-of-accounts branch sets them, which the
            ' check further down relies on.
            Dim displayfield As String = "", c1, c2 As Janus.Windows.GridEX.GridEXColumn
            If key = Lanterex.Data.DataProvider.DataKeys.Conti Then
                gdd.ValueMember = "Nome"
                gdd.DisplayMember = "Nome"
                displayfield = "Nome"
                c1 = gdd.Columns("Sezione")
                c1.Visible = False
                c2 = gdd.Columns("TipoConto")
                c2.Visible = False
            Else
                gdd.ValueMember = "RagioneSociale"
                gdd.DisplayMember = "RagioneSociale"
                displayfield = "RagioneSociale"
            End If
            ' The needed columns are captured before Clear so they can be re-added in a fixed
            ' order: name, extended code, then the hidden Conto; for the chart of accounts Sezione
            ' and TipoConto are kept too but hidden.
            Dim tmp As Janus.Windows.GridEX.GridEXColumn = gdd.Columns(displayfield)
            Dim tmp2 As Janus.Windows.GridEX.GridEXColumn = gdd.Columns("ContoEsteso")
            Dim tmp3 As Janus.Windows.GridEX.GridEXColumn = gdd.Columns("Conto")
            tmp3.Visible = False
            gdd.Columns.Clear()
            gdd.Columns.Add(tmp)
            gdd.Columns.Add(tmp2)
            gdd.Columns.Add(tmp3)
            If Not c1 Is Nothing Then
                gdd.Columns.Add(c1)
                gdd.Columns.Add(c2)
            End If
            tmp2.Caption = "Conto"
            tmp.Caption = "Nome"
            tmp2.AutoSize()
            tmp.AutoSize()
            ' Entries are listed in ascending order of the displayed name.
            gdd.SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(gdd.Columns(displayfield), Janus.Windows.GridEX.SortOrder.Ascending))
            gdd = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Looks up a VAT cause by id and returns it only when exactly one row matches; no match or
    ''' duplicates give Nothing. The id is appended unquoted, so it must be numeric for the filter
    ''' to parse.
    ''' </summary>
    Private Function GetIva(ByVal id As Object) As DataRowView
        Dim dv As Data.DataProvider.ADataView = Tools.GenericTools.DataProvider.GetData(Data.DataProvider.DataKeys.CausaliIVA)
        dv.RowFilter = "Id = " & id.ToString()
        If dv.Count = 1 Then Return dv(0)
        Return Nothing
    End Function

    ''' <summary>
    ''' Fills Imposta, NonDetraibile and Detraibile of the current VAT row from its VAT cause, then
    ''' always calls ComputeIVA, also when no cause is set (after a beep) or the cause id is not
    ''' found.
    ''' </summary>
    Private Sub OnImponibileUpdated(ByVal ImpostaManuale As CalcolaImposta)
        If Me.IVA.GridEX.GetValue("IdCausaleIVA") IsNot DBNull.Value Then
            Dim current As Decimal = 0D
            ' A blank taxable amount counts as 0.
            If Me.IVA.GridEX.GetValue("Imponibile") IsNot DBNull.Value Then current = CDec(Me.IVA.GridEX.GetValue("Imponibile"))

            Dim r As Janus.Windows.GridEX.GridEXRow = Me.IVA.GridEX.GetRow
            Dim r2 As DataRowView = GetIva(r.Cells("IdCausaleIVA").Value)
            If Not r2 Is Nothing Then
                Me.IVA.GridEX.SuspendLayout()

                Dim deducibile As Decimal = 0D, indeducibile As Decimal = 0D, imposta As Decimal = 0D

                ' When the argument converts to True the tax is recalculated and rounded half away
                ' from zero to cents, e.g. taxable 100.00 with Aliquota 0.22 gives 22.00;
                ' otherwise the tax already in the cell is kept.
                If CBool(ImpostaManuale) Then
                    imposta = Decimal.Round(current * r2("Aliquota"), 2, MidpointRounding.AwayFromZero)
                    Me.IVA.GridEX.SetValue("Imposta", imposta)
                Else
                    imposta = Me.IVA.GridEX.GetValue("Imposta")
                End If

                ' The non-deductible share is the tax times Indeducibilità, left unrounded; with
                ' tax 22.00 and Indeducibilità 0.4 this gives 8.80 non-deductible and 13.20
                ' deductible.
                indeducibile = imposta * r2("Indeducibilità")
                deducibile = imposta - indeducibile

                Me.IVA.GridEX.SetValue("NonDetraibile", indeducibile)
                Me.IVA.GridEX.SetValue("Detraibile", deducibile)

                ' The VAT row takes the register chosen in cboRegistroIva only when one is
                ' selected.
                If cboRegistroIva.SelectedValue IsNot Nothing Then
                    Me.IVA.GridEX.SetValue("IdRegistroIVA", cboRegistroIva.SelectedValue)
                End If

                ' Both shares rounded to two decimals can add up to a cent more than the rounded
                ' tax: with tax 10.01 and Indeducibilità 0.5 each share is 5.005, shown as 5.01,
                ' totalling 10.02. The difference is then taken off Detraibile, giving 5.00 so the
                ' shown shares add up to 10.01.
                Dim added As Decimal = CDec(Format(deducibile, "#.#0")) + CDec(Format(indeducibile, "#.#0"))
                If added <> CDec(Format(imposta, "#.#0")) Then
                    ' la prima non corrisponde con l'imposta calcolata, quindi sarà >=, ma per coerenza con quella sopra
                    ' confrontiamo soltanto la parte visuale (i decimali)
                    ' qui si corregge il problema di arrotondamento ( l'utente puo' scrivercene solo uno)
                    ' diamo parte preponderante all'imposta, quindi lo squilibrio lo mettiamo in deducibile
                    Dim sbilancio As Decimal = added - CDec(Format(imposta, "#.#0"))
                    Me.IVA.GridEX.SetValue("Detraibile", CDec(Format(deducibile, "#.#0")) - sbilancio)
                End If

                Me.IVA.GridEX.ResumeLayout()
            End If

        Else
            Beep()

        End If
        ComputeIVA()
    End Sub

    ''' <summary>
    ''' Copies the partita chosen in cboPartita into the detail row's year and number; nothing
    ''' happens if no partita row is selected.
    ''' </summary>
    Private Sub OnPartitaNumeroUpdate()
        Dim r As DataRowView = Me.cboPartita.CurrentRow()

        If Not r Is Nothing Then

            ' In closed-partite mode the due-date list is narrowed to that partita; number and
            ' year go into the filter unquoted, so both must be numeric.
            If Me.cboTipoRegistrazione.SelectedValue = RegistrazioniContabili.Tipo.RegistrazionePartiteChiuse Then
                Me.BindingScadenza(Dettagli.GridEX.GetValue("codiceconto"), Dettagli.GridEX.GetValue("tipoconto"), _
                                   String.Format("PartitaNumero = {0} AND PartitaAnno = {1}", r("PartitaNumero"), r("PartitaAnno")))
            End If

            Dettagli.GridEX.SuspendLayout()
            Dettagli.GridEX.SetValue("PartitaAnno", r("PartitaAnno"))
            Dettagli.GridEX.SetValue("PartitaNumero", r("PartitaNumero"))
            Dettagli.GridEX.ResumeLayout()
        End If
    End Sub

    ''' <summary>
    ''' A chosen due date fixes the partita: its year and number are copied and those cells locked.
    ''' With no due date selected the IdScadenza cell is cleared.
    ''' </summary>
    Private Sub OnScadenzaUpdate()
        Dim r As DataRowView = Me.cboScadenza.CurrentRow()
        If Not r Is Nothing Then
            Dettagli.GridEX.RootTable.Columns("PartitaAnno").EditType = Janus.Windows.GridEX.EditType.NoEdit
            Dettagli.GridEX.RootTable.Columns("PartitaNumero").EditType = Janus.Windows.GridEX.EditType.NoEdit
            Dettagli.GridEX.SuspendLayout()
            Dettagli.GridEX.SetValue("PartitaAnno", r("PartitaAnno"))
            Dettagli.GridEX.SetValue("PartitaNumero", r("PartitaNumero"))
            Dettagli.GridEX.ResumeLayout()
        Else
            Dettagli.GridEX.SuspendLayout()
            Dettagli.GridEX.SetValue("IdScadenza", DBNull.Value)
            Dettagli.GridEX.ResumeLayout()
        End If

    End Sub

    ''' <summary>
    ''' SetRiferimento runs only when the detail grid has a current row.
    ''' </summary>
    Private Sub OnCausaleContabileUpdated()
        If Not Dettagli.GridEX.GetRow() Is Nothing Then
            SetRiferimento(Nothing)
        End If
    End Sub

End Class
End Namespace
