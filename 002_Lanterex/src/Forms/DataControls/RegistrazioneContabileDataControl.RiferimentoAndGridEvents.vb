' Runs the detail and VAT grids of a registration editor (a partial class). BindRelations binds
' both grids to the child rows of the selected header row. It detaches the selection handlers
' while rebinding, then sets the per-row editors once by hand. When an account is chosen from a
' combo or a drop-down, its fields are copied into the current detail row. SetRiferimento then
' links that row to one matching CastellettoIVA row through IdEmissione, or clears the link.
' Adding or deleting rows recomputes the Dare/Avere and VAT totals, and the updating handlers
' record validation messages in DataRow.RowError.
Imports System.ComponentModel
Imports Lanterex.Data.DataProvider
Imports Lanterex.Enums
Imports Lanterex.Tools
Imports Janus.Windows.GridEX

Namespace Forms.DataControls
Partial Public Class RegistrazioneContabileDataControl
    Inherits DataControl

    ''' <summary>
    ''' With no argument it works on the current row of the Dettagli grid and does nothing if there
    ''' is none. The lookup runs only when the grid has an IdEmissione column and
    ''' Preferenze.LiquidazioneIVA is 2. Otherwise the row is left untouched, not even cleared.
    ''' </summary>
    Private Sub SetRiferimento(Optional ByVal sourceRow As DataRowView = Nothing)
        If sourceRow Is Nothing Then
            If Dettagli.GridEX.GetRow IsNot Nothing AndAlso Dettagli.GridEX.GetRow.DataRow IsNot Nothing Then
                sourceRow = CType(Dettagli.GridEX.GetRow.DataRow, DataRowView)
            End If
        End If
        If sourceRow Is Nothing Then Exit Sub
        SetRiferimentoEditMode(sourceRow)
        Dim idCausale As Integer
        Dim key As DataKeys
        ' Every path inside this block that does not find exactly one match falls through to
        ' SetRiferimentoNull below. This covers a null or non-incasso/pagamento causale, a null
        ' Conto, an unknown anagrafica, or zero or several matches.
        If Dettagli.GridEX.RootTable.Columns.Contains("IdEmissione") = True AndAlso GenericTools.Preferenze.LiquidazioneIVA = 2 Then
            If sourceRow("IdCausaleContabile") Is DBNull.Value = False Then
                If sourceRow("IdCausaleContabile") = GenericTools.Preferenze.IdCausaleIncasso OrElse
                   sourceRow("IdCausaleContabile") = GenericTools.Preferenze.IdCausalePagamento Then
                    If sourceRow("Conto") Is DBNull.Value = False Then
                        ' Cliente maps to registration type 2 and the client ledger; Fornitore
                        ' maps to 1 and the supplier ledger. Any other account type leaves
                        ' idCausale at 0.
                        If sourceRow("TipoConto") = PianoDeiConti.TipoConto.Cliente Then
                            idCausale = 2
                            key = DataKeys.SchedeClienti
                        ElseIf sourceRow("TipoConto") = PianoDeiConti.TipoConto.Fornitore Then
                            idCausale = 1
                            key = DataKeys.SchedeFornitori
                        End If
                        ' For an account that is neither Cliente nor Fornitore, this returns
                        ' early, so any IdEmissione already on the row is kept rather than
                        ' cleared.
                        If idCausale = Nothing Then Exit Sub
                        Dim sb As New Text.StringBuilder
                        sb.Append(String.Format("TipoRegistrazione = {0}", idCausale))
                        Dim idAnagrafica As Integer = Me.GetIdAnagrafica(key, sourceRow("Conto").ToString)
                        If idAnagrafica > 0 Then
                            sb.Append(String.Format(" AND IdAnagrafica = {0}", idAnagrafica))
                            ' The document number is the numeric part, plus "/" and the text part
                            ' when that part is present. For example, 15 and "A" give "15/A", and
                            ' 15 with an empty text gives "15".
                            Dim numeroDocumento As String = String.Format("{0}", Me.editNumDoc_Numero.Value)
                            If String.IsNullOrEmpty(editNumDoc_Testo.Text) = False Then
                                numeroDocumento &= String.Format("/{0}", editNumDoc_Testo.Text)
                            End If
                            ' Single quotes are doubled so the value stays one string literal
                            ' inside the DataView filter expression.
                            sb.Append(String.Format(" AND DocumentoNumero = '{0}'", numeroDocumento.Replace("'", "''")))
                            ' The filter syntax takes dates between # signs in month/day/year
                            ' order. So a document dated the 3rd of the 4th month becomes
                            ' #04/03/yyyy#, whatever the UI culture.
                            sb.Append(String.Format(" AND DocumentoData = #{0}#", CDate(Me.cboDataDocumento.Value).ToString("MM/dd/yyyy")))
                            Dim dvAll As DataView = GenericTools.DataProvider.GetData(DataKeys.CastellettoIVA)
                            dvAll.RowFilter = sb.ToString
                            ' Exactly one match is needed. With none or several there is no
                            ' unambiguous reference, so control falls to the clearing step.
                            If dvAll.Count = 1 Then
                                sourceRow.BeginEdit()
                                sourceRow("IdEmissione") = dvAll(0).Item("Id")
                                sourceRow.EndEdit()
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            End If
            Me.SetRiferimentoNull(sourceRow)
        End If
    End Sub

    ''' <summary>
    ''' Clears the IdEmissione link inside a BeginEdit/EndEdit pair so the change is committed to
    ''' the row view at once.
    ''' </summary>
    Private Sub SetRiferimentoNull(ByVal r As DataRowView)
        r.BeginEdit()
        r("IdEmissione") = DBNull.Value
        r.EndEdit()
    End Sub

    ''' <summary>
    ''' Returns the IdAnagrafica of the single row whose Conto equals the given code. It returns 0
    ''' when there are zero or several matches or the view has no such column; assigning False to an
    ''' Integer gives 0. SetRiferimento treats any value that is not above 0 as "not found".
    ''' </summary>
    Private Function GetIdAnagrafica(ByVal key As DataKeys, ByVal conto As String) As Integer
        Dim ok As Integer
        Dim dvAll As DataView = GenericTools.DataProvider.GetData(key)
        dvAll.RowFilter = String.Format("Conto = '{0}'", Replace(conto, "'", "''"))
        If dvAll.Count = 1 AndAlso dvAll.Table.Columns.Contains("IdAnagrafica") Then
            ok = CInt(dvAll(0).Item("IdAnagrafica"))
        Else
            ok = False
        End If
        Return ok
    End Function

    ''' <summary>
    ''' Runs after an account is picked from the NomeConto column's drop-down grid. It copies the
    ''' code fields from the drop-down's current row. The Select tests the TipoConto already on the
    ''' detail row, not the drop-down's. For types 1 and 4 the section and type are copied from the
    ''' drop-down; Cliente and Fornitore force the section to Dare and Avere.
    ''' </summary>
    Private Sub OnNomeContoUpdated()
        Me.Dettagli.GridEX.SuspendLayout()
        Me.Dettagli.GridEX.SetValue("CodiceConto", CType(Me.Dettagli.GridEX.RootTable.Columns("NomeConto").DropDown, GridEX).GetValue("ContoEsteso"))
        Me.Dettagli.GridEX.SetValue("Conto", CType(Me.Dettagli.GridEX.RootTable.Columns("NomeConto").DropDown, GridEX).GetValue("Conto"))

        If Not Me.Dettagli.GridEX.GetValue("TipoConto") Is DBNull.Value Then
            Select Case CInt(Me.Dettagli.GridEX.GetValue("TipoConto"))
                Case 1, 4
                    Me.Dettagli.GridEX.SetValue("SezioneConto", CType(Me.Dettagli.GridEX.RootTable.Columns("NomeConto").DropDown, GridEX).GetValue("Sezione"))
                    Me.Dettagli.GridEX.SetValue("TipoConto", CType(Me.Dettagli.GridEX.RootTable.Columns("NomeConto").DropDown, GridEX).GetValue("TipoConto"))
                Case PianoDeiConti.TipoConto.Cliente
                    Me.Dettagli.GridEX.SetValue("SezioneConto", PianoDeiConti.Sezione.Dare)
                Case PianoDeiConti.TipoConto.Fornitore
                    Me.Dettagli.GridEX.SetValue("SezioneConto", PianoDeiConti.Sezione.Avere)
            End Select
        End If
        ' The reference is recomputed after the account fields are written, because SetRiferimento
        ' reads Conto and TipoConto from the row.
        Me.SetRiferimento()
        Me.Dettagli.GridEX.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Runs after an account is chosen in cboConto. The list the combo is showing decides which
    ''' columns are read: the chart of accounts supplies Nome and Sezione. Client and supplier lists
    ''' supply RagioneSociale and fix the type and section (Cliente/Dare, Fornitore/Avere).
    ''' </summary>
    Private Sub OnContoUpdated()
        Dim selectedRow As DataRowView = Me.cboConto.CurrentRow
        If selectedRow Is Nothing Then Exit Sub
        Me.Dettagli.GridEX.SuspendLayout()
        If TypeOf Me.cboConto.Feature Is Features.Conti Then
            Me.Dettagli.GridEX.SetValue("CodiceConto", selectedRow("ContoEsteso"))
            Me.Dettagli.GridEX.SetValue("Conto", selectedRow("Conto"))
            Me.Dettagli.GridEX.SetValue("NomeConto", selectedRow("Nome"))
            Me.Dettagli.GridEX.SetValue("TipoConto", selectedRow("TipoConto"))
            Me.Dettagli.GridEX.SetValue("SezioneConto", selectedRow("Sezione"))
        ElseIf TypeOf Me.cboConto.Feature Is Features.Clienti Then
            Me.Dettagli.GridEX.SetValue("CodiceConto", selectedRow("ContoEsteso"))
            Me.Dettagli.GridEX.SetValue("NomeConto", selectedRow("RagioneSociale"))
            Me.Dettagli.GridEX.SetValue("TipoConto", PianoDeiConti.TipoConto.Cliente)
            Me.Dettagli.GridEX.SetValue("SezioneConto", PianoDeiConti.Sezione.Dare)
            Me.Dettagli.GridEX.SetValue("Conto", selectedRow("Conto"))
        ElseIf TypeOf Me.cboConto.Feature Is Features.Fornitori Then
            Me.Dettagli.GridEX.SetValue("CodiceConto", selectedRow("ContoEsteso"))
            Me.Dettagli.GridEX.SetValue("NomeConto", selectedRow("RagioneSociale"))
            Me.Dettagli.GridEX.SetValue("TipoConto", PianoDeiConti.TipoConto.Fornitore)
            Me.Dettagli.GridEX.SetValue("SezioneConto", PianoDeiConti.Sezione.Avere)
            Me.Dettagli.GridEX.SetValue("Conto", selectedRow("Conto"))
        End If
        Me.SetRiferimento()
        Me.Dettagli.GridEX.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Binds the Dettagli grid and the IVA grid to the child rows of the given header row through
    ''' the two relations. Each SelectionChanged handler is removed before rebinding and added again
    ''' afterwards. This stops the rebinding from firing it on half-configured columns, and repeated
    ''' calls never attach it twice.
    ''' </summary>
    Protected Overrides Sub BindRelations(ByVal row As DataRowView)
        Dim relationName As String = "FK_RegistrazioniContabili_RegistrazioniContabiliDettagli"
        Dim binding As String = "Registrazioni_RegistrazioniDettagli"
        Dim DetailsView As DataView = row.CreateChildView(relationName)
        RemoveHandler Dettagli.GridEX.SelectionChanged, AddressOf OnSelectionChanged
        Dettagli.SetDataBinding(DetailsView, binding)
        Me.Dettagli.GridEX.RootTable.Columns("CodiceConto").EditType = EditType.Custom
        Me.Dettagli.GridEX.RootTable.Columns("IdCausaleContabile").EditType = EditType.Custom
        Me.Dettagli.GridEX.RootTable.Columns("NomeConto").EditType = EditType.MultiColumnCombo
        Me.Dettagli.GridEX.RootTable.Columns("PartitaAnno").EditType = EditType.NoEdit
        Me.Dettagli.GridEX.RootTable.Columns("PartitaNumero").EditType = EditType.NoEdit
        Me.Dettagli.GridEX.RootTable.Columns("IdScadenza").EditType = EditType.NoEdit
        ' Called directly because the handler is detached at this point. The edit modes of the
        ' partita and scadenza columns must still match the row that becomes current after
        ' binding.
        Me.Righe_SelectionChanged()
        AddHandler Dettagli.GridEX.SelectionChanged, AddressOf OnSelectionChanged

        RemoveHandler IVA.GridEX.SelectionChanged, AddressOf OnSelectionChanged_IVA
        Me.IVA.SetDataBinding(row.CreateChildView("FK_RegistrazioniContabili_CastellettoIVA"), "CastellettoIVA")
        Me.IVA.GridEX.RootTable.Columns("IdCausaleIVA").EditType = EditType.Custom
        Me.IVA.GridEX.RootTable.Columns("Detraibile").EditType = EditType.NoEdit
        Me.IVA.GridEX.RootTable.Columns("NonDetraibile").EditType = EditType.NoEdit
        Me.GridSelectionChanged(Nothing)
        AddHandler IVA.GridEX.SelectionChanged, AddressOf OnSelectionChanged_IVA
    End Sub

    Private Sub OnSelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Righe_SelectionChanged()
    End Sub

    ''' <summary>
    ''' Sets which detail columns can be edited for the current row. The choice depends on the
    ''' registration type and on whether the row's account is Cliente or Fornitore. When the grid
    ''' row has no data row, the partita, scadenza and (if present) IdEmissione columns are locked
    ''' and nothing else changes.
    ''' </summary>
    Private Sub Righe_SelectionChanged()
        Dim selectedRow As GridEXRow = Dettagli.GridEX.GetRow
        Dim g As Janus.Windows.GridEX.GridEXTable = Me.Dettagli.GridEX.RootTable
        If selectedRow Is Nothing Then Exit Sub
        Dim r As DataRowView = CType(selectedRow.DataRow, DataRowView)
        If r Is Nothing Then
            g.Columns("PartitaAnno").EditType = EditType.NoEdit
            g.Columns("PartitaNumero").EditType = EditType.NoEdit
            g.Columns("IdScadenza").EditType = EditType.NoEdit
            If g.Columns.Contains("IdEmissione") Then
                g.Columns("IdEmissione").EditType = EditType.NoEdit
            End If
            Exit Sub
        End If
        Dim m As Object = r("TipoConto")
        If m IsNot DBNull.Value Then
            Me.SetNomeConto(CInt(m))
        End If
        SetRiferimentoEditMode(r)
        ' In a Giroconto, a Cliente/Fornitore row has its account code picked through the custom
        ' combo and its partita number and scadenza chosen from lists. Any other row may change
        ' only its account code.
        If cboTipoRegistrazione.SelectedValue IsNot DBNull.Value AndAlso cboTipoRegistrazione.SelectedValue = RegistrazioniContabili.Tipo.Giroconto Then
            If (m IsNot DBNull.Value AndAlso (m = PianoDeiConti.TipoConto.Cliente Or m = PianoDeiConti.TipoConto.Fornitore)) Then
                g.Columns("CodiceConto").EditType = EditType.Custom
                g.Columns("PartitaAnno").EditType = EditType.NoEdit
                g.Columns("PartitaNumero").EditType = EditType.Custom
                g.Columns("IdScadenza").EditType = EditType.Custom
            Else
                g.Columns("CodiceConto").EditType = EditType.Custom
                g.Columns("PartitaAnno").EditType = EditType.NoEdit
                g.Columns("PartitaNumero").EditType = EditType.NoEdit
                g.Columns("IdScadenza").EditType = EditType.NoEdit
            End If
        Else
            If (m IsNot DBNull.Value AndAlso (m = PianoDeiConti.TipoConto.Cliente Or m = PianoDeiConti.TipoConto.Fornitore)) Then
                g.Columns("CodiceConto").EditType = EditType.NoEdit
                g.Columns("PartitaAnno").EditType = EditType.TextBox
                g.Columns("PartitaNumero").EditType = EditType.TextBox
                g.Columns("IdScadenza").EditType = EditType.NoEdit
            Else
                g.Columns("CodiceConto").EditType = EditType.Custom
                g.Columns("PartitaAnno").EditType = EditType.NoEdit
                g.Columns("PartitaNumero").EditType = EditType.NoEdit
                g.Columns("IdScadenza").EditType = EditType.NoEdit
            End If
        End If
    End Sub

    Private Sub OnSelectionChanged_IVA(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Adding or deleting rows in either grid recalculates that grid's totals, so the footer fields
    ''' follow the current row set.
    ''' </summary>
    Private Sub OnRecordAdded(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Compute()
    End Sub

    Private Sub OnGridRecordsDeleted(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Compute()
    End Sub

    Private Sub OnGridRecordsDeleted_IVA(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ComputeIVA()
    End Sub

    Private Sub OnRecordAdded_IVA(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ComputeIVA()
    End Sub

    ''' <summary>
    ''' Shared by all instances and created once; Compute switches the difference fields between
    ''' these two fonts.
    ''' </summary>
    Private Shared ReadOnly mFontGrassetto As New Drawing.Font("Verdana", 8.25!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
    Private Shared ReadOnly mFontNormale As New Drawing.Font("Verdana", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))

    ''' <summary>
    ''' Sums the Dare and Avere columns over the grid rows and shows each difference as its own
    ''' opposite. For example, Dare 100 and Avere 90.5 give -9.5 in the Dare difference field and
    ''' 9.5 in the Avere one.
    ''' </summary>
    Private Sub Compute()
        Dim columnDare As Janus.Windows.GridEX.GridEXColumn = Me.Dettagli.GridEX.RootTable.Columns("Dare")
        Dim columnAvere As Janus.Windows.GridEX.GridEXColumn = Me.Dettagli.GridEX.RootTable.Columns("Avere")
        Dim dare As Double = CDbl(Me.Dettagli.GridEX.GetTotal(columnDare, AggregateFunction.Sum))
        Dim avere As Double = CDbl(Me.Dettagli.GridEX.GetTotal(columnAvere, AggregateFunction.Sum))
        editScoDare.Value = avere - dare
        editScoAvere.Value = dare - avere


        ' The difference is compared in cents after rounding, so a gap below half a cent counts as
        ' balanced. For example, 0.004 becomes 0.4 and rounds to 0, while 0.01 becomes 1. A real
        ' gap shows both fields in bold and sets mfScostamenti.
        If CInt(editScoDare.Value * 100) <> 0 Then
            Me.editScoAvere.Font = mFontGrassetto
            Me.editScoDare.Font = mFontGrassetto
            mfScostamenti = True
        Else
            Me.editScoAvere.Font = mFontNormale
            Me.editScoDare.Font = mFontNormale
            mfScostamenti = False
        End If
        editTotaleDare.Value = dare
        editTotaleAvere.Value = avere
    End Sub

    ''' <summary>
    ''' Sums the taxable, tax, deductible and non-deductible columns of the IVA grid as Decimal, so
    ''' no binary rounding enters the totals. The grand total is taxable plus tax; for example, 100
    ''' and 22 give 122.
    ''' </summary>
    Private Sub ComputeIVA()
        Dim columnImponibile As Janus.Windows.GridEX.GridEXColumn = Me.IVA.GridEX.RootTable.Columns("Imponibile")
        Dim columnImposta As Janus.Windows.GridEX.GridEXColumn = Me.IVA.GridEX.RootTable.Columns("Imposta")
        Dim columnDetraibili As Janus.Windows.GridEX.GridEXColumn = Me.IVA.GridEX.RootTable.Columns("Detraibile")
        Dim columnIndetraibili As Janus.Windows.GridEX.GridEXColumn = Me.IVA.GridEX.RootTable.Columns("NonDetraibile")
        Dim imponibile As Decimal = CDec(Me.IVA.GridEX.GetTotal(columnImponibile, AggregateFunction.Sum))
        Dim imposta As Decimal = CDec(Me.IVA.GridEX.GetTotal(columnImposta, AggregateFunction.Sum))
        Dim detrabili As Decimal = CDec(Me.IVA.GridEX.GetTotal(columnDetraibili, AggregateFunction.Sum))
        Dim indetraibili As Decimal = CDec(Me.IVA.GridEX.GetTotal(columnIndetraibili, AggregateFunction.Sum))
        editTotImponibile.Value = imponibile
        editTotImposta.ValueType = NumericEditValueType.Decimal
        editTotImposta.Value = imposta
        editTotDetraibile.Value = detrabili
        editTotIndetraibile.Value = indetraibili
        editTotale.Value = Decimal.Add(imponibile, imposta)
    End Sub

    ''' <summary>
    ''' Opens the custom combo editor that matches the edited column. For CodiceConto, the account
    ''' list is chosen from the row's TipoConto. If TipoConto is null it beeps, but still opens the
    ''' combo with whatever list it last had.
    ''' </summary>
    Private Sub OnInitCustomEdit(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.InitCustomEditEventArgs)
        If e.Column.Key = "CodiceConto" Then
            If Me.Dettagli.GridEX.GetValue("TipoConto") Is DBNull.Value = False Then
                If Me.Dettagli.GridEX.GetValue("TipoConto") = PianoDeiConti.TipoConto.Cliente Then
                    Me.cboConto.Feature = Feature.Features(Features.ExtendedList.EsClienteList)
                ElseIf Me.Dettagli.GridEX.GetValue("TipoConto") = PianoDeiConti.TipoConto.Fornitore Then
                    Me.cboConto.Feature = Feature.Features(Features.ExtendedList.EsFornitoreList)
                Else
                    Me.cboConto.Feature = Feature.Features(Features.ExtendedList.Conti)
                End If
            Else
                Beep()
            End If
            Me.InitCustomComboEdit(Me.cboConto, Me.Dettagli.GridEX, e, Nothing)
        ElseIf e.Column.Key = "IdCausaleContabile" Then
            Me.InitCustomComboEdit(Me.cboCausaleContabile, Me.Dettagli.GridEX, e, Nothing)
        ElseIf e.Column.Key = "IdScadenza" Then
            ' Scadenza and partita choices exist only in a Giroconto. Both editors load both lists
            ' for the row's account code, so choosing one keeps the other list in step.
            If cboTipoRegistrazione.SelectedValue = RegistrazioniContabili.Tipo.Giroconto Then
                Me.InitCustomComboEdit(Me.cboScadenza, Me.Dettagli.GridEX, e, Nothing)
                If Me.Dettagli.GridEX.GetValue("CodiceConto") Is DBNull.Value = False Then
                    Me.BindingScadenza(Me.Dettagli.GridEX.GetValue("CodiceConto"), Me.Dettagli.GridEX.GetValue("TipoConto"), "")
                    Me.BindingPartita(Me.Dettagli.GridEX.GetValue("CodiceConto"))
                End If
            End If
        ElseIf e.Column.Key = "PartitaNumero" Then
            If cboTipoRegistrazione.SelectedValue = RegistrazioniContabili.Tipo.Giroconto Then
                Me.InitCustomComboEdit(Me.cboPartita, Me.Dettagli.GridEX, e, Nothing)
                If Me.Dettagli.GridEX.GetValue("CodiceConto") Is DBNull.Value = False Then
                    Me.BindingScadenza(Me.Dettagli.GridEX.GetValue("CodiceConto"), Me.Dettagli.GridEX.GetValue("TipoConto"), "")
                    Me.BindingPartita(Me.Dettagli.GridEX.GetValue("CodiceConto"))
                End If
            End If
        ElseIf e.Column.Key = "IdEmissione" Then
            Me.InitCustomComboEdit(Me.cboEmissione, Me.Dettagli.GridEX, e, Nothing)
            Me.BindingEmissione()
        End If
    End Sub

    ''' <summary>
    ''' Closes the combo editor that InitCustomEdit opened for the same column key; each column must
    ''' be paired with the same combo in both handlers.
    ''' </summary>
    Private Sub OnEndCustomEdit(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.EndCustomEditEventArgs)
        If e.Column.Key = "CodiceConto" Then
            Me.EndCustomComboEdit(Me.cboConto, e, Nothing)
        ElseIf e.Column.Key = "IdCausaleContabile" Then
            Me.EndCustomComboEdit(Me.cboCausaleContabile, e, Nothing)
        ElseIf e.Column.Key = "IdScadenza" Then
            Me.EndCustomComboEdit(Me.cboScadenza, e, Nothing)
        ElseIf e.Column.Key = "PartitaNumero" Then
            Me.EndCustomComboEdit(Me.cboPartita, e, Nothing)
        ElseIf e.Column.Key = "IdEmissione" Then
            ' An empty emission combo is written to the cell as DBNull first, so clearing the
            ' selection removes the reference instead of leaving the old Id.
            If Me.cboEmissione.Value Is Nothing Then
                Me.Dettagli.GridEX.SetValue("IdEmissione", DBNull.Value)
            End If
            Me.EndCustomComboEdit(Me.cboEmissione, e, Nothing)
        End If
    End Sub

    Private Sub OnInitCustomEdit_IVA(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.InitCustomEditEventArgs)
        If e.Column.Key = "IdCausaleIVA" Then
            Me.InitCustomComboEdit(Me.cboCausaleIVA, Me.IVA.GridEX, e, Nothing)
        End If
    End Sub

    Private Sub OnEndCustomEdit_IVA(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.EndCustomEditEventArgs)
        If e.Column.Key = "IdCausaleIVA" Then
            Me.EndCustomComboEdit(Me.cboCausaleIVA, e, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' On the right side of each line, "AllowEdit = False" is a comparison, not an assignment, so
    ''' every control becomes read-only exactly when editing is not allowed. Both grids follow the
    ''' same rule.
    ''' </summary>
    Protected Overrides Sub OnAllowEditChanged()
        editNote.ReadOnly = AllowEdit = False
        editNumDoc_Numero.ReadOnly = AllowEdit = False
        editNumDoc_Testo.ReadOnly = AllowEdit = False
        editProtocollo.ReadOnly = AllowEdit = False
        cboSegnoIVA.ReadOnly = AllowEdit = False
        cboData.ReadOnly = AllowEdit = False
        cboDataDocumento.ReadOnly = AllowEdit = False
        cboDataCompetenza.ReadOnly = AllowEdit = False
        cboModello.ReadOnly = AllowEdit = False
        cboPagamento.ReadOnly = AllowEdit = False
        cboRegistroIva.ReadOnly = AllowEdit = False
        cboTipoOperazione.ReadOnly = AllowEdit = False
        cboTipoRegistrazione.ReadOnly = AllowEdit = False
        cboAnagrafica.ReadOnly = AllowEdit = False
        Dettagli.GridEX.ReadOnly = AllowEdit = False
        IVA.GridEX.ReadOnly = AllowEdit = False
    End Sub

    ''' <summary>
    ''' Checks the current detail row before it is saved and reports the first broken rule through
    ''' DataRow.RowError with a beep. The order is: account, causale, amounts, account type. It does
    ''' not set e.Cancel.
    ''' </summary>
    Friend Sub OnUpdatingRecord(ByVal sender As Object, ByVal e As CancelEventArgs)
        Dim g As GridEX = Me.Dettagli.GridEX
        If g.GetRow Is Nothing = False AndAlso g.GetRow.DataRow IsNot Nothing Then
            Dim r As DataRow = CType(g.GetRow.DataRow, DataRowView).Row
            If g.GetValue("CodiceConto") Is DBNull.Value Then
                r.RowError = "è necessario indicare un conto."
                Beep()
            ElseIf g.GetValue("IdCausaleContabile") Is DBNull.Value Then
                r.RowError = "è necessario indicare una causale conatbile."
                Beep()
            ElseIf g.GetValue("Dare") <> 0 And g.GetValue("Avere") <> 0 Then
                r.RowError = "Inserire un importo in dare o in avere."
                Beep()
            ElseIf g.GetValue("TipoConto") Is DBNull.Value OrElse g.GetValue("TipoConto") Is Nothing Then
                r.RowError = "Inserire un tipo conto valido.."
                Beep()
            Else
                ' On success the row error and any error on the IdEmissione column are both
                ' cleared, so earlier messages do not stay on the row.
                r.RowError = ""
                r.SetColumnError("IdEmissione", String.Empty)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Validates the current VAT row in the same way, reporting the first failure through RowError.
    ''' A causale is required. A zero taxable amount is allowed only if the user answers Yes to the
    ''' prompt; a Yes goes on to the next check.
    ''' </summary>
    Friend Sub OnUpdatingRecord_IVA(ByVal sender As Object, ByVal e As CancelEventArgs)
        Dim g As GridEX = Me.IVA.GridEX
        If g.GetRow Is Nothing = False AndAlso g.GetRow.DataRow IsNot Nothing Then
            Dim r As DataRow = CType(g.GetRow.DataRow, DataRowView).Row
            If g.GetValue("IdCausaleIVA") Is DBNull.Value Then
                r.RowError = "è necessario indicare una causale iva."
                Beep()
            ElseIf g.GetValue("Imponibile") = 0 AndAlso MessageBox.Show("Non è stato indicato un imponibile. Continuare lo stesso?", "Imponibile non presente", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                r.RowError = "è necessario indicare un imponibile."
                Beep()
            ElseIf g.GetValue("Detraibile") = 0 AndAlso g.GetValue("NonDetraibile") = 0 AndAlso g.GetValue("Imposta") <> 0 Then
                r.RowError = "i campi 'Detraibile' e 'Non detraibile' non possono essere entrambi a zero."
                Beep()
            Else
                r.RowError = ""
            End If
        End If
    End Sub

End Class
End Namespace
