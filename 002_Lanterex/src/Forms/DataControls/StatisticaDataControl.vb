' Edits a saved statistic record and computes it: the record picks a statistic type, a period and
' up to three grouping levels, each with a tree of checkable detail columns. Data reaches the
' screen in two steps. First, SetGridFiltri fills grdStatFiltri with the raw rows for the period,
' and the Filters dialog can set a filter on them. Then ElaboraStatistica sorts them by the chosen
' groups and hands the grid's rows to Statistica.Elabora, whose result table is bound to grdStat.
' Both grids' layouts and the checked columns are stored in the current Feature row (Layouts,
' LayoutsElaborazione, Colonna1 to Colonna3) and read back when the row changes. Two flags,
' mIsChangedFiltro and mIsChangedGruppo, record edits since the last load and decide whether the
' raw table is rebound and whether the saved result layout is reused.
Imports Lanterex.Filters
Imports Lanterex.Statistiche


Namespace Forms.DataControls
Public Class StatisticaDataControl
    Inherits Lanterex.Forms.DataControls.DataControl

    ''' <summary>
    ''' Source of the group list (Gruppi, with the Nome, FriendlyNome and Id columns the combos bind
    ''' to) and of each group's detail rows through GetColonne; all three group combos and trees
    ''' read from it.
    ''' </summary>
    Private Raggruppamento As New Raggruppamenti
    Private Stat As New Statistica
    ''' <summary>
    ''' Set when the grouping or its checked columns change on a record that already has a stored
    ''' result layout; while set, ElaboraStatistica does not reuse that layout. It is cleared only
    ''' when the current row changes.
    ''' </summary>
    Private mIsChangedGruppo As Boolean
    ''' <summary>
    ''' Set when the period dates or the statistic type change; it forces SetGridFiltri to rebind
    ''' grdStatFiltri to the freshly computed raw table, and SetGridFiltri clears it at its end.
    ''' </summary>
    Private mIsChangedFiltro As Boolean

    ''' <summary>
    ''' Context menu for btnExpand, refilled on each click with the expand and collapse commands for
    ''' the levels grdStat actually has.
    ''' </summary>
    Private cxMenu As New Janus.Windows.UI.CommandBars.UIContextMenu
    Private expand1 As New Janus.Windows.UI.CommandBars.UICommand("Expand1", "Espandi il primo livello")
    Private expand2 As New Janus.Windows.UI.CommandBars.UICommand("Expand2", "Espandi il secondo livello")
    Private collapse1 As New Janus.Windows.UI.CommandBars.UICommand("Collapse1", "Collassa il primo livello")
    Private collapse2 As New Janus.Windows.UI.CommandBars.UICommand("Collapse2", "Collassa il secondo livello")

    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        Dim t As New Lanterex.Statistiche.Tipologie
        ' Starts at 0, so each statistic type is added with its position in the Tipologie list,
        ' counting from 0.
        Dim c As Int16
        For Each tipo As Lanterex.Statistiche.Tipologie.Tipologia In t
            cboSceltaStatistica.Items.Add(tipo.Nome, c)
            c += 1
        Next
        ' The same counter is reused for the year list: the current year first, then each earlier
        ' year down to 2000 inclusive, each item carrying the year text twice.
        c = Now.Year
        Do While c >= 2000
            cboAnno.Items.Add(New Janus.Windows.EditControls.UIComboBoxItem(c.ToString, c.ToString))
            c -= 1
        Loop


        ' One handler serves all three group combos; it tells them apart by control name and
        ' rebuilds the matching detail tree.
        AddHandler cboGruppo1.ValueChanged, AddressOf OnGruppoSelectedValueChanged
        AddHandler cboGruppo2.ValueChanged, AddressOf OnGruppoSelectedValueChanged
        AddHandler cboGruppo3.ValueChanged, AddressOf OnGruppoSelectedValueChanged

        ' Clicks on any of the three trees go to one handler that only marks the grouping as
        ' changed.
        AddHandler tvGruppo1.NodeMouseClick, AddressOf tvGruppiNodeMouseClick
        AddHandler tvGruppo2.NodeMouseClick, AddressOf tvGruppiNodeMouseClick
        AddHandler tvGruppo3.NodeMouseClick, AddressOf tvGruppiNodeMouseClick

        ' DropDownList limits each combo to choosing from its list rather than typing free text.
        cboGruppo1.ComboStyle = Janus.Windows.GridEX.ComboStyle.DropDownList
        cboGruppo2.ComboStyle = Janus.Windows.GridEX.ComboStyle.DropDownList
        cboGruppo3.ComboStyle = Janus.Windows.GridEX.ComboStyle.DropDownList


    End Sub

    ''' <summary>
    ''' Mirrors AllowEdit on every input. SetDataCombo can lock the two date pickers again for any
    ''' period other than 13, and cboPeriodo_SelectedValueChanged1 reapplies AllowEdit to them for
    ''' period 13.
    ''' </summary>
    Protected Overrides Sub OnAllowEditChanged()
        editNome.ReadOnly = Not Me.AllowEdit
        cboAnno.ReadOnly = Not Me.AllowEdit

        cboDataAl.ReadOnly = Not Me.AllowEdit
        cboDataDal.ReadOnly = Not Me.AllowEdit

        cboGruppo1.ReadOnly = Not Me.AllowEdit
        cboGruppo2.ReadOnly = Not Me.AllowEdit
        cboGruppo3.ReadOnly = Not Me.AllowEdit

        tvGruppo1.Enabled = Me.AllowEdit
        tvGruppo2.Enabled = Me.AllowEdit
        tvGruppo3.Enabled = Me.AllowEdit


        cboPeriodo.ReadOnly = Not Me.AllowEdit

        cboSceltaStatistica.ReadOnly = Not Me.AllowEdit

        btnElabora.Enabled = Me.AllowEdit
        btnFiltri.Enabled = Me.AllowEdit

    End Sub

    Protected Overrides Sub OnUseTabBackgroundChanged()
        If Me.UseTabBackground Then
            Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.TabPage
        Else
            Me.gbBackground.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.ControlContainer
        End If
    End Sub

    Protected Overrides Sub OnDataSourceChanged()

        ' Each input is bound to a column of the Feature row; all bindings are added before the
        ' base handling runs.
        Me.AddBinding(Me.cboSceltaStatistica, "SelectedValue", "TipoStatistica")

        ' Raggruppamento 1
        With cboGruppo1
            ' cboGruppo1 gets its own copy of the table, because filtering the shared DefaultView
            ' would also hide Nessuno from cboGruppo2 and cboGruppo3. It would also affect the
            ' Find lookups in CurrentRowChanged and OnGruppoSelectedValueChanged, which use that
            ' DefaultView. The first level therefore cannot be Nessuno, while the second and third
            ' can.
            Dim dv As DataView = Me.Raggruppamento.Gruppi.DefaultView.ToTable.DefaultView
            dv.RowFilter = "Nome <> 'Nessuno'"
            .DataSource = dv
            .DisplayMember = "FriendlyNome"
            .ValueMember = "Nome"

            ' RetrieveStructure builds default columns, which are then replaced by one visible
            ' FriendlyNome column plus hidden Nome and Id, so the list shows friendly names while
            ' Value returns Nome.
            With .DropDownList
                .RetrieveStructure()
                .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
                .Columns.Clear()

                Dim col As New Janus.Windows.GridEX.GridEXColumn
                With col
                    .Key = "FriendlyNome"
                    .Caption = "Nome"
                    .DataMember = "FriendlyNome"
                End With
                .Columns.Add(col)
                col.AutoSize()
                .AutoSizeColumns()

                col = New Janus.Windows.GridEX.GridEXColumn
                With col
                    .Key = "Nome"
                    .Caption = "Nome"
                    .DataMember = "Nome"
                    .Visible = False
                End With
                .Columns.Add(col)
                col = New Janus.Windows.GridEX.GridEXColumn
                With col
                    .Key = "Id"
                    .Caption = "Id"
                    .DataMember = "Id"
                    .Visible = False
                End With
                .Columns.Add(col)

                .AutoSizeColumns()
            End With

        End With
        ' Value of cboGruppo1 binds to Gruppo1, holding the Nome of the first level.
        Me.AddBinding(cboGruppo1, "Value", "Gruppo1")

        ' Raggruppamento 2
        With cboGruppo2
            ' The second and third levels bind the shared table directly, Nessuno included, so
            ' either can be left unused.
            .DataSource = Me.Raggruppamento.Gruppi
            .DisplayMember = "FriendlyNome"
            .ValueMember = "Nome"
            With .DropDownList
                .RetrieveStructure()
                .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
                .Columns.Clear()

                Dim col As New Janus.Windows.GridEX.GridEXColumn
                With col
                    .Key = "Nome"
                    .Caption = "Nome"
                    .DataMember = "Nome"
                    .Visible = False
                End With
                .Columns.Add(col)
                col = New Janus.Windows.GridEX.GridEXColumn
                With col
                    .Key = "FriendlyNome"
                    .Caption = "Nome"
                    .DataMember = "FriendlyNome"
                End With
                .Columns.Add(col)
                col.AutoSize()
                .AutoSizeColumns()
            End With
        End With
        Me.AddBinding(cboGruppo2, "Value", "Gruppo2")

        ' Raggruppamento 3
        With cboGruppo3
            .DataSource = Me.Raggruppamento.Gruppi
            .DisplayMember = "FriendlyNome"
            .ValueMember = "Nome"
            With .DropDownList
                .RetrieveStructure()
                .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
                .Columns.Clear()

                Dim col As New Janus.Windows.GridEX.GridEXColumn
                With col
                    .Key = "Nome"
                    .Caption = "Nome"
                    .DataMember = "Nome"
                    .Visible = False
                End With
                .Columns.Add(col)
                col = New Janus.Windows.GridEX.GridEXColumn
                With col
                    .Key = "FriendlyNome"
                    .Caption = "Nome"
                    .DataMember = "FriendlyNome"
                End With
                .Columns.Add(col)
                col.AutoSize()
                .AutoSizeColumns()
            End With
        End With
        Me.AddBinding(cboGruppo3, "Value", "Gruppo3")

        Me.AddBinding(editNome, "Text", "Nome")

        ' The period bounds bind through BindableValue, which is what ValidateFiltri tests for
        ' DBNull and what SetDataCombo writes.
        Me.AddBinding(cboDataDal, "BindableValue", "InizioPeriodo")
        Me.AddBinding(cboDataAl, "BindableValue", "FinePeriodo")

        MyBase.OnDataSourceChanged()

    End Sub

#Region "Statistica"
    ''' <summary>
    ''' Checks only the inputs the raw table needs: a statistic type and both period dates. Tests
    ''' run in that order and each failure shows a warning and returns False, so only the first
    ''' missing item is reported.
    ''' </summary>
    Private Function ValidateFiltri() As Boolean
        Dim result As Boolean
        If Me.cboSceltaStatistica.SelectedValue Is Nothing OrElse Me.cboSceltaStatistica.SelectedValue Is DBNull.Value Then
            Lanterex.Tools.GenericTools.ShowMessage("Indicare il tipo di statistica e riprovare", Tools.GenericTools.MessageType.WarningMessage, True)
            result = False
        ElseIf Me.cboDataDal.BindableValue Is DBNull.Value OrElse Me.cboDataAl.BindableValue Is DBNull.Value Then
            Lanterex.Tools.GenericTools.ShowMessage("Indicare un periodo valido e riprovare", Tools.GenericTools.MessageType.WarningMessage, True)
            result = False
        Else
            result = True
        End If

        Return result

    End Function
    ''' <summary>
    ''' Adds grouping rules on top of ValidateFiltri: no level may repeat another used level, and
    ''' the third level needs the second. For example, Agente, Nessuno, X fails with the third-level
    ''' warning, and Agente, X, X fails as a repeat. Agente, Nessuno, Nessuno passes, because the
    ''' last test ignores two equal Nessuno entries.
    ''' </summary>
    Private Function ValidateStat() As Boolean
        Dim result As Boolean
        If ValidateFiltri Then
            If cboGruppo1.Value.ToString = cboGruppo2.Value.ToString OrElse cboGruppo1.Value.ToString = cboGruppo3.Value.ToString Then
                Tools.GenericTools.ShowMessage("Raggruppamento già proposto.", Lanterex.Tools.GenericTools.MessageType.WarningMessage, True)
                result = False
            ElseIf cboGruppo2.Value.ToString = "Nessuno" AndAlso cboGruppo3.Value.ToString <> "Nessuno" Then
                Tools.GenericTools.ShowMessage("Eliminare il terzo raggruppamento.", Lanterex.Tools.GenericTools.MessageType.WarningMessage, True)
                result = False
            ElseIf cboGruppo2.Value.ToString = cboGruppo3.Value.ToString AndAlso cboGruppo3.Value.ToString <> "Nessuno" AndAlso cboGruppo2.Value.ToString <> "Nessuno" Then
                Tools.GenericTools.ShowMessage("Raggruppamento già proposto.", Lanterex.Tools.GenericTools.MessageType.WarningMessage, True)
                result = False
            Else
                result = True
            End If
        Else
            result = False
        End If
        Return result

    End Function
    Private ae As DataTable
    ''' <summary>
    ''' Runs the whole computation once ValidateStat passes. It reloads the raw rows, sorts them by
    ''' the chosen groups, passes each level's group name and checked detail columns to Statistica,
    ''' and binds the result to grdStat. When validation fails nothing changes.
    ''' </summary>
    Private Sub ElaboraStatistica()
        Dim col As Janus.Windows.GridEX.GridEXColumn
        Dim r As DataRowView
        If Me.ValidateStat() Then

            Me.Cursor = Cursors.WaitCursor

            ' SetGridFiltri must run first: it refreshes grdStatFiltri, whose columns the sort
            ' keys below are looked up in.
            Me.SetGridFiltri()

            col = New Janus.Windows.GridEX.GridEXColumn

            r = Me.cboGruppo1.CurrentRow
            ' The group's Nome doubles as a column key of grdStatFiltri, so the raw table must
            ' contain a column named after every selectable group. Sort keys are cleared here and
            ' then added level by level, so the grid orders rows by group 1, then 2, then 3.
            col = Me.grdStatFiltri.RootTable.Columns(r("Nome"))
            Me.grdStatFiltri.RootTable.SortKeys.Clear()
            Me.grdStatFiltri.RootTable.SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(col, Janus.Windows.GridEX.SortOrder.Ascending))
            ' The group names passed to Statistica come from the selected drop-down row, the same
            ' Nome used for the sort key.
            Statistica.Gruppo1 = r("Nome")
            ' ColonneGruppo1 receives the checked detail nodes of tvGruppo1 as a comma-separated
            ' list, empty when none are checked.
            Statistica.ColonneGruppo1 = GetGruppiDettagli(Me.tvGruppo1)
            If Not Me.cboGruppo2.Value Is Nothing AndAlso Me.cboGruppo2.Value <> "Nessuno" Then
                col = New Janus.Windows.GridEX.GridEXColumn
                r = Me.cboGruppo2.CurrentRow
                col = Me.grdStatFiltri.RootTable.Columns(r("nome"))
                Me.grdStatFiltri.RootTable.SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(col, Janus.Windows.GridEX.SortOrder.Ascending))
                Statistica.Gruppo2 = r("nome")
                Statistica.ColonneGruppo2 = GetGruppiDettagli(Me.tvGruppo2)
            Else
                ' An unused level reaches Statistica as empty strings, not as Nessuno.
                Statistica.Gruppo2 = ""
                Statistica.ColonneGruppo2 = ""
            End If
            If Not Me.cboGruppo3.Value Is Nothing AndAlso Me.cboGruppo3.Value <> "Nessuno" Then
                r = Me.cboGruppo3.CurrentRow
                col = New Janus.Windows.GridEX.GridEXColumn
                col = Me.grdStatFiltri.RootTable.Columns(r("Nome"))
                Me.grdStatFiltri.RootTable.SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(col, Janus.Windows.GridEX.SortOrder.Ascending))
                Statistica.Gruppo3 = r("nome")
                Statistica.ColonneGruppo3 = GetGruppiDettagli(Me.tvGruppo3)
            Else
                Statistica.Gruppo3 = ""
                Statistica.ColonneGruppo3 = ""
            End If


            Dim ly As Janus.Windows.GridEX.GridEXLayout
            ' GetRows passes the rows grdStatFiltri currently holds, already ordered by the group
            ' sort keys set above.
            ae = Statistica.Elabora(grdStatFiltri.GetRows())

            ' ly stays Nothing when the grouping changed, so a layout stored for another grouping
            ' is not applied and the default column setup below runs instead.
            If Not mIsChangedGruppo Then
                ly = Me.LoadLayouts(grdStat)
            End If
            grdStat.DataSource = ae
            ' Columns are rebuilt from the new result before any stored layout is applied.
            grdStat.RetrieveStructure(True)
            If Not ly Is Nothing Then
                ' The loaded layout is pointed at the new result and made the grid's only layout
                ' before becoming current.
                ly.DataSource = grdStat.DataSource
                grdStat.Layouts.Clear()
                grdStat.Layouts.Add(ly)
                grdStat.CurrentLayout = ly
            End If

            ' Without a stored layout, helper columns are removed and total rows set up here; with
            ' one, its own column and total settings apply.
            If ly Is Nothing Then
                Me.SetGridStat(grdStat)
                Me.SetGridStatTotals(grdStat)
            End If


            ' The results tab stays disabled until a computation succeeds; saving, undoing or
            ' changing row disables it again.
            Me.tabElaborazione.Enabled = True
            Me.tabElaborazione.Selected = True
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Gives each grid level that has columns a bold total row summing the quantity columns with
    ''' three decimals (n3) and the amount columns with two (n2); a level without columns gets no
    ''' total row. For example, amounts 10.5 and 2.25 total 12.75, shown as 12.75, and quantities 1
    ''' and 0.5 total 1.5, shown as 1.500.
    ''' </summary>
    Private Sub SetGridStatTotals(grd As Janus.Windows.GridEX.GridEX)

        For Each table As Janus.Windows.GridEX.GridEXTable In grd.Tables
            If table.Columns.Count > 0 Then
                table.TotalRow = Janus.Windows.GridEX.InheritableBoolean.True
                table.TotalRowFormatStyle.FontBold = Janus.Windows.GridEX.TriState.True
                table.Columns("Quantità").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
                table.Columns("Quantità").TotalFormatString = "n3"
                table.Columns("QuantitàEvasa").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
                table.Columns("QuantitàEvasa").TotalFormatString = "n3"
                table.Columns("QuantitàNonEvasa").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
                table.Columns("QuantitàNonEvasa").TotalFormatString = "n3"
                table.Columns("ImportoNetto").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
                table.Columns("ImportoNetto").TotalFormatString = "n2"
                table.Columns("ImportoProvvigione").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
                table.Columns("ImportoProvvigione").TotalFormatString = "n2"
                table.Columns("ImportoProvvigioneCapo").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
                table.Columns("ImportoProvvigioneCapo").TotalFormatString = "n2"
                table.Columns("ImportoEvaso").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
                table.Columns("ImportoEvaso").TotalFormatString = "n2"
                table.Columns("ImportoNonEvaso").AggregateFunction = Janus.Windows.GridEX.AggregateFunction.Sum
                table.Columns("ImportoNonEvaso").TotalFormatString = "n2"
            Else
                table.TotalRow = Janus.Windows.GridEX.InheritableBoolean.False
                table.TotalRowFormatStyle.FontBold = Janus.Windows.GridEX.TriState.False
            End If
        Next

    End Sub

    ''' <summary>
    ''' Removes helper columns from the result: Id, PrezzoNetto, Provvigione and ProvvigioneCapo at
    ''' the root, and at each child level its Id and IdTable1 or IdTable2 keys. The other three are
    ''' removed from a child level only when columns remain after its keys are gone.
    ''' </summary>
    Private Sub SetGridStat(grd As Janus.Windows.GridEX.GridEX)
        With grd
            .RootTable.Columns.Remove(.RootTable.Columns("Id"))
            .RootTable.Columns.Remove(.RootTable.Columns("PrezzoNetto"))
            .RootTable.Columns.Remove(.RootTable.Columns("Provvigione"))
            .RootTable.Columns.Remove(.RootTable.Columns("ProvvigioneCapo"))
            ' More than one table means grdStat holds child levels, reached by position as
            ' Tables(1) and Tables(2).
            If .Tables.Count > 1 Then
                grd.Tables(1).Columns.Remove(.Tables(1).Columns("Id"))
                grd.Tables(1).Columns.Remove(.Tables(1).Columns("IdTable1"))
                If .Tables(1).Columns.Count > 0 Then
                    grd.Tables(1).Columns.Remove(.Tables(1).Columns("PrezzoNetto"))
                    grd.Tables(1).Columns.Remove(.Tables(1).Columns("Provvigione"))
                    grd.Tables(1).Columns.Remove(.Tables(1).Columns("ProvvigioneCapo"))
                End If
                grd.Tables(2).Columns.Remove(.Tables(2).Columns("Id"))
                grd.Tables(2).Columns.Remove(.Tables(2).Columns("IdTable2"))
                If .Tables(2).Columns.Count > 0 Then
                    grd.Tables(2).Columns.Remove(.Tables(2).Columns("PrezzoNetto"))
                    grd.Tables(2).Columns.Remove(.Tables(2).Columns("Provvigione"))
                    grd.Tables(2).Columns.Remove(.Tables(2).Columns("ProvvigioneCapo"))
                End If
            End If

        End With

    End Sub

    ''' <summary>
    ''' Stores the chosen period in the Feature row, opening an edit if none is open, then hands
    ''' that row to Statistica and has it compute the raw table. structureOnly is passed through
    ''' unchanged to ComputeRawTable.
    ''' </summary>
    Private Sub SetGridFiltri(Optional structureOnly As Boolean = False)
        Dim ly As Janus.Windows.GridEX.GridEXLayout
        If Not Me.Feature.CurrentRow.IsEdit Then Me.Feature.CurrentRow.BeginEdit()
        Me.Feature.CurrentRow("InizioPeriodo") = cboDataDal.BindableValue
        Me.Feature.CurrentRow("FinePeriodo") = cboDataAl.BindableValue

        Statistica.StatisticaRow = Me.Feature.CurrentRow

        Statistica.ComputeRawTable(structureOnly)

        ' The layout is read before any rebinding and applied afterwards, so the stored column
        ' setup and filter of grdStatFiltri come back on the new data.
        ly = Me.LoadLayouts(Me.grdStatFiltri)

        ' The grid is rebound only when it is unbound, when the period or type changed since the
        ' last load, or when it holds no rows; otherwise it keeps its current table. Its
        ' DataSource must be a DataTable here, as this method sets it.
        If grdStatFiltri.DataSource Is Nothing OrElse mIsChangedFiltro OrElse DirectCast(grdStatFiltri.DataSource, DataTable).Rows.Count = 0 Then
            grdStatFiltri.DataSource = Statistica.RawTable
            grdStatFiltri.RetrieveStructure()
        End If
        If Not ly Is Nothing Then
            ly.DataSource = grdStatFiltri.DataSource
            grdStatFiltri.Layouts.Clear()
            grdStatFiltri.Layouts.Add(ly)
            grdStatFiltri.CurrentLayout = ly
        End If
        ' Clearing the flag means the next call keeps the current table unless the period or type
        ' changes again.
        mIsChangedFiltro = False

    End Sub

    ''' <summary>
    ''' Returns the stored layout of grd parsed from the Feature row, or Nothing when the column is
    ''' DBNull or empty. The grid's Name picks the column: Layouts for grdStatFiltri,
    ''' LayoutsElaborazione for any other grid.
    ''' </summary>
    Private Function LoadLayouts(grd As Janus.Windows.GridEX.GridEX) As Janus.Windows.GridEX.GridEXLayout
        Dim ly, ys As Janus.Windows.GridEX.GridEXLayout

        Dim obj As Object
        If grd.Name = "grdStatFiltri" Then
            obj = Me.Feature.CurrentRow("Layouts")
        Else
            obj = Me.Feature.CurrentRow("LayoutsElaborazione")
        End If
        If obj IsNot DBNull.Value AndAlso obj <> "" Then
            If grd.Name = "grdStatFiltri" Then
                ys = Janus.Windows.GridEX.GridEXLayout.FromXMLString(Me.Feature.CurrentRow("Layouts"))
            Else
                ys = Janus.Windows.GridEX.GridEXLayout.FromXMLString(Me.Feature.CurrentRow("LayoutsElaborazione"))
            End If

            ly = ys
        Else
            ly = Nothing
        End If

        Return ly

    End Function

    ''' <summary>
    ''' Writes grd's current layout as XML into the same column LoadLayouts reads for that grid,
    ''' with the layout keyed by the record's Id.
    ''' </summary>
    Private Sub SaveLayouts(grd As Janus.Windows.GridEX.GridEX)

        ' The check is on the grid being saved. Nothing is saved while that grid is unbound, as
        ' after CurrentRowChanged.
        If grd.DataSource Is Nothing Then Return
        Dim ly As Janus.Windows.GridEX.GridEXLayout = grd.GetLayout
        ly.Key = Me.Feature.CurrentRow("Id")
        ly.DataSource = grd.DataSource
        If grd.Name = "grdStatFiltri" Then Me.Feature.CurrentRow("Layouts") = ly.GetXmlString Else Me.Feature.CurrentRow("LayoutsElaborazione") = ly.GetXmlString

    End Sub

    ''' <summary>
    ''' Joins the names of the tree's checked top-level nodes with commas. For example, checking A
    ''' and C among A, B, C gives A,C, while an empty tree or no checks gives an empty string. The
    ''' format matches what UpdateChanges stores in Colonna1 to Colonna3 and SetTreeView splits.
    ''' </summary>
    Private Function GetGruppiDettagli(tree As System.Windows.Forms.TreeView) As String
        Dim colonne As String = ""
        For Each nd As System.Windows.Forms.TreeNode In tree.Nodes
            If nd.Checked Then
                colonne &= nd.Name & ","
            End If
        Next
        If colonne <> "" Then
            ' Drops the trailing comma the loop leaves after the last name.
            colonne = colonne.Remove(colonne.Length - 1, 1)
        End If

        Return colonne
    End Function

    ''' <summary>
    ''' After the base save, and unless the record is being deleted, both grid layouts and the
    ''' checked detail columns of each level are written into the Feature row.
    ''' </summary>
    Friend Overrides Sub UpdateChanges(deleting As Boolean)
        MyBase.UpdateChanges(deleting)

        If Not deleting Then
            Me.SaveLayouts(grdStatFiltri)
            Me.SaveLayouts(grdStat)


            ' salvo le colonne raggruppate
            Dim colonne As String = ""
            Dim cr As DataRowView
            cr = Me.Feature.CurrentRow

            For Each nd As System.Windows.Forms.TreeNode In tvGruppo1.Nodes
                If nd.Checked Then
                    colonne &= nd.Name & ","
                End If
            Next
            If colonne <> "" Then
                colonne = colonne.Remove(colonne.Length - 1, 1)
            End If
            cr("Colonna1") = colonne

            colonne = ""
            For Each nd As System.Windows.Forms.TreeNode In tvGruppo2.Nodes
                If nd.Checked Then
                    colonne &= nd.Name & ","
                End If
            Next
            If colonne <> "" Then
                colonne = colonne.Remove(colonne.Length - 1, 1)
            End If
            cr("Colonna2") = colonne

            colonne = ""
            For Each nd As System.Windows.Forms.TreeNode In tvGruppo3.Nodes
                If nd.Checked Then
                    colonne &= nd.Name & ","
                End If
            Next
            If colonne <> "" Then
                colonne = colonne.Remove(colonne.Length - 1, 1)
            End If
            cr("Colonna3") = colonne

        End If
        ' Any save sends the user back to the settings tab and disables results, so they must be
        ' recomputed.
        Me.tabImpostazioni.Selected = True
        Me.tabElaborazione.Enabled = False

    End Sub

    Friend Overrides Sub UndoChanges()
        MyBase.UndoChanges()
        ' Undo resets the tabs the same way a save does.
        Me.tabImpostazioni.Selected = True
        Me.tabElaborazione.Enabled = False
    End Sub

    ''' <summary>
    ''' Resets both change flags and the results tab for the newly current record, then rebuilds the
    ''' detail trees from the record's groups and unbinds both grids.
    ''' </summary>
    Protected Overrides Sub CurrentRowChanged(row As DataRowView)
        MyBase.CurrentRowChanged(row)

        Me.mIsChangedGruppo = False
        Me.mIsChangedFiltro = False


        Me.tabElaborazione.Enabled = False

        ' 13 is free choice. For it dates are recomputed only when cboAnno changes, and this change
        ' sets the year only for new rows.
        Me.cboPeriodo.SelectedValue = 13


        ' Find needs the view sorted on the searched column, so the sort on Nome is set on the
        ' shared DefaultView before each search.
        Dim dv As DataView = Raggruppamento.Gruppi.DefaultView
        dv.Sort = "Nome"

        Dim r As DataRow = Nothing
        Dim dr() As DataRow
        ' Find returns -1 when the value is not in the list, for example on a record with no first
        ' group yet.
        Dim i As Integer = dv.Find(Me.cboGruppo1.Value)

        If i <> -1 Then
            r = dv.Item(i).Row
        End If
        ' Trees 2 and 3 and the grids are refreshed only when the first group is found; otherwise
        ' they keep their previous content.
        If Not r Is Nothing Then
            dr = Raggruppamento.GetColonne(r)
            SetTreeView(dr, Me.tvGruppo1)

            r = Nothing
            i = dv.Find(Me.cboGruppo2.Value)
            If i <> -1 Then
                r = dv.Item(i).Row
            End If
            If Not r Is Nothing Then
                dr = Raggruppamento.GetColonne(r)
                SetTreeView(dr, Me.tvGruppo2)
            Else
                ' A second group that is not found leaves its tree empty.
                Me.tvGruppo2.Nodes.Clear()
            End If

            r = Nothing
            i = dv.Find(Me.cboGruppo3.Value)
            If i <> -1 Then
                r = dv.Item(i).Row
            End If
            If Not r Is Nothing Then
                dr = Raggruppamento.GetColonne(r)
                SetTreeView(dr, Me.tvGruppo3)
            Else
                Me.tvGruppo3.Nodes.Clear()
            End If

            ' Unbinding both grids keeps SaveLayouts from writing their layouts into the new
            ' record until a computation rebinds them.
            If Not grdStatFiltri.DataSource Is Nothing Then
                grdStatFiltri.ClearStructure()
                grdStatFiltri.DataSource = Nothing
            End If
            If Not grdStat.DataSource Is Nothing Then
                grdStat.ClearStructure()
                grdStat.DataSource = Nothing
            End If


        End If
    End Sub

    ''' <summary>
    ''' Rebuilds tree with one node per detail row, keyed by Nome and showing FriendlyNome. It
    ''' checks the nodes listed in the record's stored column for that tree, and the tree's name
    ''' picks the column. For example, with Colonna1 = A,C and details A, B, C, tvGruppo1 gets A and
    ''' C checked and B unchecked. An empty stored value splits into one empty entry, so no node
    ''' with a non-empty name is checked.
    ''' </summary>
    Private Sub SetTreeView(dettagli As DataRow(), tree As System.Windows.Forms.TreeView)
        Dim colonne1() As String = Me.Feature.CurrentRow("Colonna1").ToString.Split(",")
        Dim colonne2() As String = Me.Feature.CurrentRow("Colonna2").ToString.Split(",")
        Dim colonne3() As String = Me.Feature.CurrentRow("Colonna3").ToString.Split(",")
        Dim col As String

        tree.Nodes.Clear()
        ' A group with no detail rows shows a single placeholder node named Nessuno with check
        ' boxes off; GetGruppiDettagli skips it because it stays unchecked.
        If dettagli.Length > 0 Then
            tree.CheckBoxes = True
            For Each dg As DataRow In dettagli
                tree.Nodes.Add(dg("Nome"), dg("friendlynome"))
                If tree.Name = "tvGruppo1" Then
                    For Each col In colonne1
                        ' The inner loop stops at the first match, and each non-matching entry
                        ' before it sets the node unchecked. The node ends checked only if some
                        ' entry matches.
                        If tree.Nodes.Item(dg("nome").ToString).Name = col Then
                            tree.Nodes.Item(dg("Nome").ToString).Checked = True
                            Exit For
                        Else
                            tree.Nodes.Item(dg("Nome").ToString).Checked = False
                        End If
                    Next
                ElseIf tree.Name = "tvGruppo2" Then
                    For Each col In colonne2
                        If tree.Nodes.Item(dg("nome").ToString).Name = col Then
                            tree.Nodes.Item(dg("Nome").ToString).Checked = True
                            Exit For
                        Else
                            tree.Nodes.Item(dg("Nome").ToString).Checked = False
                        End If
                    Next
                ElseIf tree.Name = "tvGruppo3" Then
                    For Each col In colonne3
                        If tree.Nodes.Item(dg("nome").ToString).Name = col Then
                            tree.Nodes.Item(dg("Nome").ToString).Checked = True
                            Exit For
                        Else
                            tree.Nodes.Item(dg("Nome").ToString).Checked = False
                        End If
                    Next
                End If
            Next
        Else
            tree.CheckBoxes = False
            tree.Nodes.Add("Nessuno", "Nessun elemento")
        End If

    End Sub


    ''' <summary>
    ''' Locks both date pickers, then fills them from the period code in cboPeriodo and the given
    ''' year. Codes 1 to 12 are single months, 15 to 18 the four quarters, and 14 the whole year.
    ''' Code 13 is also the whole year, but with the pickers unlocked for free choice. For example,
    ''' code 16 gives 1 April to 30 June of anno. Any other code writes no dates and leaves the
    ''' pickers locked, including an empty selection, which CInt turns into 0.
    ''' </summary>
    Private Sub SetDataCombo(anno As String)
        Me.cboDataDal.ReadOnly = True
        Me.cboDataAl.ReadOnly = True

        ' Writing BindableValue changes the bound Feature row, so an edit is opened first when
        ' needed.
        If Not Me.Feature.CurrentRow.IsEdit Then Me.Feature.CurrentRow.BeginEdit()

        Select Case CInt(cboPeriodo.SelectedValue)
            Case 15
                ' Dates are built from day/month/year text, so CDate reads them as intended only
                ' when the current culture puts the day first.
                cboDataDal.BindableValue = CDate("01/01/" & anno)
                cboDataAl.BindableValue = CDate("31/03/" & anno)
            Case 16
                cboDataDal.BindableValue = CDate("01/04/" & anno)
                cboDataAl.BindableValue = CDate("30/06/" & anno)
            Case 17
                cboDataDal.BindableValue = CDate("01/07/" & anno)
                cboDataAl.BindableValue = CDate("30/09/" & anno)
            Case 18
                cboDataDal.BindableValue = CDate("01/10/" & anno)
                cboDataAl.BindableValue = CDate("31/12/" & anno)
            Case 1
                cboDataDal.BindableValue = CDate("01/01/" & anno)
                cboDataAl.BindableValue = CDate("31/01/" & anno)
            Case 2
                cboDataDal.BindableValue = CDate("01/02/" & anno)
                If (anno Mod 4 = 0) Then
                    cboDataAl.BindableValue = CDate("29/02/" & anno)
                Else
                    cboDataAl.BindableValue = CDate("28/02/" & anno)
                End If
            Case 3
                cboDataDal.BindableValue = CDate("01/03/" & anno)
                cboDataAl.BindableValue = CDate("31/03/" & anno)
            Case 4
                cboDataDal.BindableValue = CDate("01/04/" & anno)
                cboDataAl.BindableValue = CDate("30/04/" & anno)
            Case 5
                cboDataDal.BindableValue = CDate("01/05/" & anno)
                cboDataAl.BindableValue = CDate("31/05/" & anno)
            Case 6
                cboDataDal.BindableValue = CDate("01/06/" & anno)
                cboDataAl.BindableValue = CDate("30/06/" & anno)
            Case 7
                cboDataDal.BindableValue = CDate("01/07/" & anno)
                cboDataAl.BindableValue = CDate("31/07/" & anno)
            Case 8
                cboDataDal.BindableValue = CDate("01/08/" & anno)
                cboDataAl.BindableValue = CDate("31/08/" & anno)
            Case 9
                cboDataDal.BindableValue = CDate("01/09/" & anno)
                cboDataAl.BindableValue = CDate("30/09/" & anno)
            Case 10
                cboDataDal.BindableValue = CDate("01/10/" & anno)
                cboDataAl.BindableValue = CDate("31/10/" & anno)
            Case 11
                cboDataDal.BindableValue = CDate("01/11/" & anno)
                cboDataAl.BindableValue = CDate("30/11/" & anno)
            Case 12
                cboDataDal.BindableValue = CDate("01/12/" & anno)
                cboDataAl.BindableValue = CDate("31/12/" & anno)
            Case Is = 14
                cboDataDal.BindableValue = CDate("01/01/" & anno)
                cboDataAl.BindableValue = CDate("31/12/" & anno)
            Case Is = 13
                cboDataDal.BindableValue = CDate("01/01/" & anno)
                cboDataAl.BindableValue = CDate("31/12/" & anno)
                cboDataDal.ReadOnly = False
                cboDataAl.ReadOnly = False
        End Select

    End Sub

    ''' <summary>
    ''' Loads only the raw table's structure, hides the internal Id columns, and opens the Filters
    ''' dialog on grdStatFiltri's root table. When the dialog leaves a different filter condition,
    ''' the layout is saved so the filter stays with the record.
    ''' </summary>
    Private Sub btnFiltri_Click(sender As Object, e As System.EventArgs) Handles btnFiltri.Click
        Dim f As Janus.Windows.GridEX.GridEXFilterCondition
        Dim ff As Janus.Windows.GridEX.GridEXFilterCondition
        If Me.ValidateFiltri Then

            Me.Cursor = Cursors.WaitCursor


            Me.SetGridFiltri(True)
            ' Presence of Id is the only test; when it holds, every listed internal column is
            ' removed, and later calls skip the block until the structure is rebuilt.
            If Me.grdStatFiltri.RootTable.Columns.Contains("Id") Then
                Me.grdStatFiltri.RootTable.Columns.Remove(Me.grdStatFiltri.RootTable.Columns("Id"))
                Me.grdStatFiltri.RootTable.Columns.Remove(Me.grdStatFiltri.RootTable.Columns("IdRiga"))
                Me.grdStatFiltri.RootTable.Columns.Remove(Me.grdStatFiltri.RootTable.Columns("IdDocumento"))
                Me.grdStatFiltri.RootTable.Columns.Remove(Me.grdStatFiltri.RootTable.Columns("IdAgente"))
                Me.grdStatFiltri.RootTable.Columns.Remove(Me.grdStatFiltri.RootTable.Columns("IdAnagrafica"))
                Me.grdStatFiltri.RootTable.Columns.Remove(Me.grdStatFiltri.RootTable.Columns("IdAreaGeografica"))
                Me.grdStatFiltri.RootTable.Columns.Remove(Me.grdStatFiltri.RootTable.Columns("IdAgenteAreaGeografica"))
                Me.grdStatFiltri.RootTable.Columns.Remove(Me.grdStatFiltri.RootTable.Columns("IdMagazzino"))
                Me.grdStatFiltri.RootTable.Columns.Remove(Me.grdStatFiltri.RootTable.Columns("IdPrestazione"))
                Me.grdStatFiltri.RootTable.Columns.Remove(Me.grdStatFiltri.RootTable.Columns("IdArticolo"))
                Me.grdStatFiltri.RootTable.Columns.Remove(Me.grdStatFiltri.RootTable.Columns("IdDocumentoCategoria"))
                Me.grdStatFiltri.RootTable.Columns.Remove(Me.grdStatFiltri.RootTable.Columns("IdCapoAreaAreaGeografica"))
                Me.grdStatFiltri.RootTable.Columns.Remove(Me.grdStatFiltri.RootTable.Columns("IdCapoArea"))
                Me.grdStatFiltri.RootTable.Columns.Remove(Me.grdStatFiltri.RootTable.Columns("IdDocumentoNazione"))
                Me.grdStatFiltri.RootTable.Columns.Remove(Me.grdStatFiltri.RootTable.Columns("IdTipoDocumento"))
            End If

            ' The filter from before the dialog is kept to detect a change, including going from
            ' no filter to one.
            f = Me.grdStatFiltri.RootTable.FilterCondition

            Dim fs As New Lanterex.Filters
            fs.ShowDialog(Me.grdStatFiltri.RootTable, Me)
            Me.Cursor = Cursors.Default
            Me.Focus()


            ff = Me.grdStatFiltri.RootTable.FilterCondition

            If Not f Is Nothing Then
                If Not f.Equals(ff) Then
                    Me.SaveLayouts(Me.grdStatFiltri)
                End If
            Else
                If Not ff Is Nothing Then
                    Me.SaveLayouts(Me.grdStatFiltri)
                End If
            End If
        End If
    End Sub

    Private Sub OnGruppoDroppingDown(Gruppo As MultiColumnDataBoundCombo)

    End Sub

    ''' <summary>
    ''' Shared by the three group combos: finds the chosen group in the sorted DefaultView, then
    ''' rebuilds the matching tree from its detail rows, or empties that tree when the value is not
    ''' found.
    ''' </summary>
    Private Sub OnGruppoSelectedValueChanged(sender As Object, e As EventArgs)
        Dim gruppo As MultiColumnDataBoundCombo = sender
        Dim dv As DataView = Raggruppamento.Gruppi.DefaultView
        dv.Sort = "Nome"

        Dim r As DataRow = Nothing
        Dim dr() As DataRow
        Dim i As Integer = dv.Find(gruppo.Value)

        If i <> -1 Then
            r = dv.Item(i).Row
        End If
        If Not r Is Nothing Then
            dr = Raggruppamento.GetColonne(r)

            If gruppo.Name = "cboGruppo1" Then
                SetTreeView(dr, Me.tvGruppo1)
            ElseIf gruppo.Name = "cboGruppo2" Then
                SetTreeView(dr, Me.tvGruppo2)
            ElseIf gruppo.Name = "cboGruppo3" Then
                SetTreeView(dr, Me.tvGruppo3)
            End If
        Else
            If gruppo.Name = "cboGruppo1" Then
                Me.tvGruppo1.Nodes.Clear()
            ElseIf gruppo.Name = "cboGruppo2" Then
                Me.tvGruppo2.Nodes.Clear()
            ElseIf gruppo.Name = "cboGruppo3" Then
                Me.tvGruppo3.Nodes.Clear()
            End If
        End If

        ' The grouping is marked changed only when a result layout is stored; the next computation
        ' then skips that layout and builds default columns and totals.
        If Me.Feature.CurrentRow("LayoutsElaborazione") IsNot DBNull.Value Then mIsChangedGruppo = True


    End Sub

    ''' <summary>
    ''' For a new record the year is reset to the current one. When the year actually changes, this
    ''' raises cboAnno_SelectedValueChanged and so SetDataCombo.
    ''' </summary>
    Private Sub cboPeriodo_SelectedValueChanged1(sender As Object, e As EventArgs) Handles cboPeriodo.SelectedValueChanged
        If Me.Feature.CurrentRow.Row.RowState = DataRowState.Added Then
            Me.cboAnno.SelectedValue = Now.Year.ToString
        End If
        ' Any period but 13 recomputes the dates; 13 keeps the record's dates and only unlocks them.
        If CInt(cboPeriodo.SelectedValue) <> 13 Then
            ' A selected year is required; without one the dates are left as they are.
            If Me.cboAnno.SelectedValue IsNot Nothing Then Me.SetDataCombo(Me.cboAnno.SelectedValue)
        Else
            cboDataDal.ReadOnly = Not Me.AllowEdit
            cboDataAl.ReadOnly = Not Me.AllowEdit
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the dates for the current period on any year change; for period 13 this resets
    ''' them to the whole year and unlocks the pickers.
    ''' </summary>
    Private Sub cboAnno_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboAnno.SelectedValueChanged
        Me.SetDataCombo(Me.cboAnno.SelectedValue)
    End Sub

    ''' <summary>
    ''' Any mouse click on a node, not only one that toggles its check box, marks the grouping
    ''' changed when a result layout is stored.
    ''' </summary>
    Private Sub tvGruppiNodeMouseClick(sender As Object, e As System.Windows.Forms.TreeNodeMouseClickEventArgs)
        If Me.Feature.CurrentRow("LayoutsElaborazione") IsNot DBNull.Value Then mIsChangedGruppo = True
    End Sub

    ''' <summary>
    ''' Fills empty group choices with defaults before validating: Agente for the first level and
    ''' Nessuno for the others, so ValidateStat sees all three levels set.
    ''' </summary>
    Private Sub btnElabora_Click(sender As Object, e As System.EventArgs) Handles btnElabora.Click
        If Me.cboGruppo1.Value.ToString = String.Empty Then
            Me.cboGruppo1.Value = "Agente"
        End If
        If Me.cboGruppo2.Value.ToString = String.Empty Then
            Me.cboGruppo2.Value = "Nessuno"
        End If
        If Me.cboGruppo3.Value.ToString = String.Empty Then
            Me.cboGruppo3.Value = "Nessuno"
        End If

        Me.ElaboraStatistica()
    End Sub


    ''' <summary>
    ''' The guard leaves the flag alone for value changes raised while no Feature is attached.
    ''' </summary>
    Private Sub cboDataAl_BindableValueChanged(sender As Object, e As EventArgs) Handles cboDataAl.BindableValueChanged
        If Me.Feature IsNot Nothing Then mIsChangedFiltro = True
    End Sub

    Private Sub cboDatadAl_BindableValueChanged(sender As Object, e As EventArgs) Handles cboDataDal.BindableValueChanged
        If Me.Feature IsNot Nothing Then mIsChangedFiltro = True
    End Sub

    Private Sub cboSceltaStatistica_SelectedValueChanged(sender As Object, e As System.EventArgs) Handles cboSceltaStatistica.SelectedValueChanged
        If Me.Feature IsNot Nothing Then mIsChangedFiltro = True
    End Sub

#End Region

    ''' <summary>
    ''' Offers expand and collapse commands only for the levels the result has: the first pair when
    ''' child table 1 has columns, and the second pair too when child table 2 has columns. With no
    ''' usable child level it beeps instead of opening the menu.
    ''' </summary>
    Private Sub btnExpand_Click(sender As Object, e As EventArgs) Handles btnExpand.Click
        cxMenu.Commands.Clear()

        If grdStat.Tables.Count > 1 Then
            If grdStat.Tables(1).Columns.Count > 0 Then

                ' Removing before adding keeps one subscription per command, so repeated clicks do
                ' not run a handler several times.
                RemoveHandler expand1.Click, AddressOf OnExpand1Click
                AddHandler expand1.Click, AddressOf OnExpand1Click
                RemoveHandler collapse1.Click, AddressOf OnCollapse1Click
                AddHandler collapse1.Click, AddressOf OnCollapse1Click

                If Not cxMenu.Commands.Contains(expand1) Then
                    cxMenu.Commands.Add(expand1)
                    cxMenu.Commands.Add(collapse1)
                End If
                If grdStat.Tables(2).Columns.Count > 0 Then
                    RemoveHandler expand2.Click, AddressOf OnExpand2Click
                    AddHandler expand2.Click, AddressOf OnExpand2Click
                    RemoveHandler collapse2.Click, AddressOf OnCollapse2Click
                    AddHandler collapse2.Click, AddressOf OnCollapse2Click

                    If Not cxMenu.Commands.Contains(expand2) Then
                        cxMenu.Commands.Add(expand2)
                        cxMenu.Commands.Add(collapse2)
                    End If
                End If

                cxMenu.Show(btnExpand)
            Else
                Beep()
            End If

        Else
            Beep()
        End If
    End Sub

    Private Sub OnExpand1Click(sender As Object, e As Janus.Windows.UI.CommandBars.CommandEventArgs)
        ' Expanding the root table's records opens the first child level.
        grdStat.ExpandRecords(grdStat.Tables(0))
    End Sub


    Private Sub OnCollapse1Click(sender As Object, e As Janus.Windows.UI.CommandBars.CommandEventArgs)
        grdStat.CollapseRecords(grdStat.Tables(0))
    End Sub

    Private Sub OnExpand2Click(sender As Object, e As Janus.Windows.UI.CommandBars.CommandEventArgs)
        ' Tables(1) is the first child level, so expanding its records reveals the second.
        grdStat.ExpandRecords(grdStat.Tables(1))
    End Sub

    Private Sub OnCollapse2Click(sender As Object, e As Janus.Windows.UI.CommandBars.CommandEventArgs)
        grdStat.CollapseRecords(grdStat.Tables(1))
    End Sub


End Class
End Namespace
