' Edits the filter of a Janus GridEX table in a modal dialog, holding each condition as a row of a
' private DataTable shown in the dialog's own grid. ShowDialog loads the table's current
' FilterCondition into that DataTable and lets the user add, overwrite and delete rows through the
' column, operator, logical and value controls. On OK it rebuilds a composite
' GridEXFilterCondition from the grid rows and assigns it back to the table. SetInputFields picks
' the operators and the visible value editors for the chosen column. FillRow copies the editors
' into a row, and FillControls copies the selected row back into the editors. Each row's logical
' operator joins it to the row that follows it.
Imports Janus.Windows.GridEX

''' <summary>
''' Form whose controls are created by InitializeComponent; mTable must be set, as ShowDialog does,
''' before InitControls, InitGrid or FillGrid run, since all three read it.
''' </summary>
Friend Class Filters

    ''' <summary>
    ''' Backing store for the dialog grid, one row per condition: Column holds the GridEXColumn
    ''' object, Operator the operator code, Val1/Val2 the raw values, Valore1/Valore2 their display
    ''' text, and Logical the operator linking the row to the next one.
    ''' </summary>
    Private mDt As New DataTable
    Private mDeleting As Boolean = False
    ''' <summary>
    ''' Table whose filter is edited; read while the dialog is set up and given a new
    ''' FilterCondition only when the dialog closes with OK.
    ''' </summary>
    Private mTable As Janus.Windows.GridEX.GridEXTable
    ''' <summary>
    ''' Command placed in the remove button's dropdown menu by InitControls; declared WithEvents so
    ''' mCmdRemoveAll_Click receives its clicks.
    ''' </summary>
    Private WithEvents mCmdRemoveAll As New Janus.Windows.UI.CommandBars.UICommand

    Friend Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent()

    End Sub

    ''' <summary>
    ''' The set-up order matters: InitControls binds cboColumn and fills cboOperator and cboLogical,
    ''' InitGrid builds mDt's schema and copies those combo items into the grid's value lists, and
    ''' FillGrid then adds rows to that schema. Returns OK only after mTable.FilterCondition has
    ''' been replaced; on Cancel the table's filter is left as it was.
    ''' </summary>
    Friend Overloads Function ShowDialog(ByVal table As GridEXTable, ByVal owner As System.Windows.Forms.IWin32Window) As System.Windows.Forms.DialogResult
        mTable = table

        InitControls()
        InitGrid()
        FillGrid()

        ' A default column is chosen only when binding left no GridEXColumn selected: the owning
        ' GridEX's DefaultSearchField when it names one, otherwise the table's first column.
        If Not TypeOf cboColumn.SelectedValue Is GridEXColumn Then
            If TypeOf mTable.GridEX Is Janus.Windows.GridEX.GridEX Then
                Dim sDefaultSearchField As String = CType(mTable.GridEX, Janus.Windows.GridEX.GridEX).DefaultSearchField
                If Not String.IsNullOrEmpty(sDefaultSearchField) Then
                    cboColumn.SelectedValue = mTable.Columns(sDefaultSearchField)
                Else
                    cboColumn.SelectedValue = mTable.Columns(0)
                End If
            Else
                cboColumn.SelectedValue = mTable.Columns(0)
            End If
        End If

        ' Rebuilds the operator list and value editors for whichever column ended up selected, so
        ' the controls match cboColumn when the dialog opens.
        SetInputFields()

        ' Base form ShowDialog; execution waits here until the user closes the dialog.
        If ShowDialog(owner) = System.Windows.Forms.DialogResult.OK Then

            Dim filterCondMain As New GridEXFilterCondition()
            Dim localFilterCondition As GridEXFilterCondition
            Dim row As GridEXRow

            Dim column As GridEXColumn
            Dim comparison As ConditionOperator
            Dim value1 As Object
            Dim value2 As Object
            Dim logic As LogicalOperator

            ' Conditions are added in the grid's row order, and every row becomes one child
            ' condition of filterCondMain.
            For index As Integer = 0 To GridEX.RowCount - 1
                row = GridEX.GetRow(index)

                column = row.Cells("Column").Value

                comparison = row.Cells("Operator").Value

                ' Columns compared by text get the display strings Valore1/Valore2, while columns
                ' compared by value get the raw Val1/Val2.
                If column.CompareTarget = ColumnCompareTarget.Text Then
                    value1 = row.Cells("Valore1").Value
                    value2 = row.Cells("Valore2").Value
                ElseIf column.CompareTarget = ColumnCompareTarget.Value Then
                    value1 = row.Cells("Val1").Value
                    value2 = row.Cells("Val2").Value
                End If

                ' Empty values become DBNull, which is what FillGrid tests Value2 against when the
                ' dialog is opened again.
                If value1 Is Nothing Then value1 = DBNull.Value

                If value2 Is Nothing Then value2 = DBNull.Value

                localFilterCondition = New GridEXFilterCondition(column, comparison, value1, value2)

                ' A row's Logical joins it to the next row, so each condition takes the operator
                ' stored on the previous row, and the first takes 0 because nothing precedes it.
                ' Example: rows A (And), B (Or), C are added as A with 0, B with And and C with
                ' Or, giving A And B Or C; the last row's own Logical is never read.
                If index > 0 And index <= GridEX.RowCount - 1 Then
                    logic = CType(GridEX.GetRow(index - 1).Cells("Logical").Value, LogicalOperator)
                ElseIf index = 0 Then
                    logic = 0
                End If

                filterCondMain.AddCondition(logic, localFilterCondition)
            Next

            ' The whole filter is replaced, so with no rows the table gets an empty composite
            ' condition.
            mTable.FilterCondition = filterCondMain
            Return System.Windows.Forms.DialogResult.OK
        Else
            Return System.Windows.Forms.DialogResult.Cancel
        End If
    End Function

    ''' <summary>
    ''' The second value editors are enabled only for Between and NotBetween; FillRow checks each
    ''' one's Enabled to decide whether to store Val2 or DBNull.
    ''' </summary>
    Private Sub cboOperator_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOperator.SelectedIndexChanged
        With cboOperator
            If .SelectedValue = ConditionOperator.Between Or .SelectedValue = ConditionOperator.NotBetween Then
                txtValue2.Enabled = True
                numValue2.Enabled = True
                cboData2.Enabled = True
                cboValue2.Enabled = True
                cboBool2.Enabled = True
            Else
                txtValue2.Enabled = False
                numValue2.Enabled = False
                cboData2.Enabled = False
                cboValue2.Enabled = False
                cboBool2.Enabled = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Changing the column swaps the operator list and the visible editor pair to suit the new
    ''' column's type.
    ''' </summary>
    Private Sub cboColumn_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboColumn.SelectedIndexChanged

        SetInputFields()

    End Sub

    ''' <summary>
    ''' Appends a new condition built from the current editors and moves the grid cursor to it.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Dim row As DataRow
        row = mDt.NewRow
        FillRow(row)
        mDt.Rows.Add(row)
        GridEX.MoveLast()

    End Sub

    ''' <summary>
    ''' Deletes the grid's selected rows.
    ''' </summary>
    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        GridEX.Delete()
    End Sub

    ''' <summary>
    ''' Overwrites the current condition with the editor values; the grid row's position is used as
    ''' the index into mDt.
    ''' </summary>
    Private Sub btnProperty_Click(sender As Object, e As EventArgs) Handles btnProperty.Click
        Dim row As DataRow
        row = mDt.Rows(GridEX.GetRow.RowIndex)
        FillRow(row)
    End Sub

    ''' <summary>
    ''' Writes column, operator and logical choice, then the raw value and display text for each
    ''' side, reading whichever editor pair SetInputFields made visible for the column. The second
    ''' value is stored only when its editor is enabled (a range operator); otherwise Val2 becomes
    ''' DBNull and Valore2 keeps what it held. cboColumn must hold a GridEXColumn. For a type not
    ''' listed here, only Column, Operator and Logical are set.
    ''' </summary>
    Private Sub FillRow(ByVal row As System.Data.DataRow)
        Dim column As GridEXColumn = CType(cboColumn.SelectedValue, GridEXColumn)

        row("Column") = column
        row("Operator") = cboOperator.SelectedValue
        row("Logical") = cboLogical.SelectedValue
        ' Lookup columns read the cboValue pair: SelectedValue is the stored key and Text is the
        ' caption shown in the grid.
        If column.DropDown IsNot Nothing OrElse column.ValueList IsNot Nothing Then
            row("Val1") = cboValue1.SelectedValue
            row("Valore1") = cboValue1.Text

            If cboValue2.Enabled Then
                row("Val2") = cboValue2.SelectedValue
                row("Valore2") = cboValue2.Text
            Else
                row("Val2") = DBNull.Value
            End If
        Else
            Select Case column.Type.Name
                Case "Int16", "Int32", "Int64", "Double", "Decimal"
                    row("Val1") = numValue1.Value
                    row("Valore1") = numValue1.Text

                    If numValue2.Enabled Then
                        row("Val2") = numValue2.Value
                        row("Valore2") = numValue2.Text
                    Else
                        row("Val2") = DBNull.Value
                    End If
                Case "String"
                    row("Val1") = txtValue1.Text
                    row("Valore1") = txtValue1.Text

                    If txtValue2.Enabled Then
                        row("Val2") = txtValue2.Text
                        row("Valore2") = txtValue2.Text
                    Else
                        row("Val2") = DBNull.Value
                    End If
                Case "Date", "DateTime"
                    row("Val1") = cboData1.Value
                    row("Valore1") = cboData1.Text

                    If cboData2.Enabled Then
                        row("Val2") = cboData2.Value
                        row("Valore2") = cboData2.Text
                    Else
                        row("Val2") = DBNull.Value
                    End If
                Case "Boolean"
                    row("Val1") = cboBool1.SelectedValue
                    row("Valore1") = cboBool1.Text

                    If cboBool2.Enabled Then
                        row("Val2") = cboBool2.SelectedValue
                        row("Valore2") = cboBool2.Text
                    Else
                        row("Val2") = DBNull.Value
                    End If
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Does nothing unless a GridEXColumn is selected. Otherwise it replaces the operator list with
    ''' the operators suited to the column, selects a default operator, resets the logical choice to
    ''' And, and shows only the editor pair for the column's type or lookup.
    ''' </summary>
    Private Sub SetInputFields()
        If TypeOf cboColumn.SelectedValue Is GridEXColumn Then
            Dim column As GridEXColumn = CType(cboColumn.SelectedValue, GridEXColumn)

            cboOperator.Items.Clear()
            ' The type is matched by its CLR Name, so a plain column of any other type ends up
            ' with an empty operator list. Each item pairs an Italian label with an operator code.
            If column.DropDown Is Nothing AndAlso column.ValueList Is Nothing Then
                Select Case column.Type.Name
                    Case "Int16", "Int32", "Int64", "Double", "Decimal"
                        cboOperator.Items.Add("uguale a", 0)
                        cboOperator.Items.Add("diverso da", 1)
                        cboOperator.Items.Add("maggiore di", 2)
                        cboOperator.Items.Add("maggiore o uguale a", 4)
                        cboOperator.Items.Add("minore di", 3)
                        cboOperator.Items.Add("minore o uguale a", 5)
                        cboOperator.Items.Add("è vuoto", 14)
                        cboOperator.Items.Add("non è vuoto", 15)
                        cboOperator.SelectedValue = 0
                    Case "String"
                        cboOperator.Items.Add("uguale a", 0)
                        cboOperator.Items.Add("comincia con", 10)
                        cboOperator.Items.Add("finisce con", 11)
                        cboOperator.Items.Add("contiene", 8)
                        cboOperator.Items.Add("non contiene", 9)
                        cboOperator.Items.Add("diverso da", 1)
                        cboOperator.Items.Add("maggiore di", 2)
                        cboOperator.Items.Add("maggiore o uguale a", 4)
                        cboOperator.Items.Add("minore di", 3)
                        cboOperator.Items.Add("minore o uguale a", 5)
                        cboOperator.Items.Add("è vuoto", 14)
                        cboOperator.Items.Add("non è vuoto", 15)
                        cboOperator.SelectedValue = 10
                    Case "Date", "DateTime"
                        cboOperator.Items.Add("uguale a", 0)
                        cboOperator.Items.Add("diverso da", 1)
                        cboOperator.Items.Add("maggiore di", 2)
                        cboOperator.Items.Add("maggiore o uguale a", 4)
                        cboOperator.Items.Add("minore di", 3)
                        cboOperator.Items.Add("minore o uguale a", 5)
                        cboOperator.Items.Add("è vuoto", 14)
                        cboOperator.Items.Add("non è vuoto", 15)
                        cboOperator.Items.Add("compreso tra", 6)
                        cboOperator.Items.Add("non compreso tra", 7)
                        cboOperator.SelectedValue = 6
                    Case "Boolean"
                        cboOperator.Items.Add("uguale a", 0)
                        cboOperator.Items.Add("è vuoto", 14)
                        cboOperator.Items.Add("non è vuoto", 15)
                        cboOperator.SelectedValue = 0
                End Select
            Else
                cboOperator.Items.Add("uguale a", 0)
                cboOperator.Items.Add("diverso da", 1)
                cboOperator.Items.Add("è vuoto", 14)
                cboOperator.Items.Add("non è vuoto", 15)
                cboOperator.SelectedValue = 0
            End If

            cboLogical.SelectedValue = LogicalOperator.And

            ' Plain columns get their typed editor pair; numeric editors also have ValueType set
            ' to the column's type, so numValue1/numValue2 return values of that type.
            If column.DropDown Is Nothing AndAlso column.ValueList Is Nothing Then
                Select Case column.Type.Name
                    Case "Int32"
                        numValue1.ValueType = NumericEditValueType.Int32Value
                        numValue2.ValueType = NumericEditValueType.Int32Value
                        ActivateFields(True, numValue1, numValue2)
                        ActivateFields(False, txtValue1, txtValue2)
                        ActivateFields(False, cboData1, cboData2)
                        ActivateFields(False, cboValue1, cboValue2)
                        ActivateFields(False, cboBool1, cboBool2)
                    Case "Int16"
                        numValue1.ValueType = NumericEditValueType.Int16Value
                        numValue2.ValueType = NumericEditValueType.Int16Value
                        ActivateFields(True, numValue1, numValue2)
                        ActivateFields(False, txtValue1, txtValue2)
                        ActivateFields(False, cboData1, cboData2)
                        ActivateFields(False, cboValue1, cboValue2)
                        ActivateFields(False, cboBool1, cboBool2)
                    Case "Double"
                        numValue1.ValueType = NumericEditValueType.DoubleValue
                        numValue2.ValueType = NumericEditValueType.DoubleValue
                        ActivateFields(True, numValue1, numValue2)
                        ActivateFields(False, txtValue1, txtValue2)
                        ActivateFields(False, cboData1, cboData2)
                        ActivateFields(False, cboValue1, cboValue2)
                        ActivateFields(False, cboBool1, cboBool2)
                    Case "Decimal"
                        numValue1.ValueType = NumericEditValueType.DecimalValue
                        numValue2.ValueType = NumericEditValueType.DecimalValue
                        ActivateFields(True, numValue1, numValue2)
                        ActivateFields(False, txtValue1, txtValue2)
                        ActivateFields(False, cboData1, cboData2)
                        ActivateFields(False, cboValue1, cboValue2)
                        ActivateFields(False, cboBool1, cboBool2)
                    Case "Int64"
                        numValue1.ValueType = NumericEditValueType.Int64Value
                        numValue2.ValueType = NumericEditValueType.Int64Value
                        ActivateFields(True, numValue1, numValue2)
                        ActivateFields(False, txtValue1, txtValue2)
                        ActivateFields(False, cboData1, cboData2)
                        ActivateFields(False, cboValue1, cboValue2)
                        ActivateFields(False, cboBool1, cboBool2)
                    Case "String"
                        ActivateFields(True, txtValue1, txtValue2)
                        ActivateFields(False, numValue1, numValue2)
                        ActivateFields(False, cboData1, cboData2)
                        ActivateFields(False, cboValue1, cboValue2)
                        ActivateFields(False, cboBool1, cboBool2)
                    Case "Date", "DateTime"
                        ActivateFields(True, cboData1, cboData2)
                        ActivateFields(False, txtValue1, txtValue2)
                        ActivateFields(False, numValue1, numValue2)
                        ActivateFields(False, cboValue1, cboValue2)
                        ActivateFields(False, cboBool1, cboBool2)
                    Case "Boolean"
                        ActivateFields(True, cboBool1, cboBool2)
                        ActivateFields(False, cboData1, cboData2)
                        ActivateFields(False, txtValue1, txtValue2)
                        ActivateFields(False, numValue1, numValue2)
                        ActivateFields(False, cboValue1, cboValue2)
                End Select
            ElseIf column.DropDown IsNot Nothing Then
                ' The DropDown's data source is cast to ADataView and sorted by Codice when that
                ' column exists, else by Nome. Both combos are bound to that same view object, so
                ' the sort also applies to the DropDown that owns it.
                Dim view As Data.DataProvider.ADataView
                view = CType(column.DropDown.DataSource, Data.DataProvider.ADataView)
                If view.Table.Columns.Contains("Codice") Then
                    view.Sort = "Codice"
                ElseIf view.Table.Columns.Contains("Nome") Then
                    view.Sort = "Nome"
                End If
                cboValue1.DataSource = view
                cboValue1.DisplayMember = column.DropDown.DisplayMember
                cboValue1.ValueMember = column.DropDown.ValueMember

                cboValue2.DataSource = view
                cboValue2.DisplayMember = column.DropDown.DisplayMember
                cboValue2.ValueMember = column.DropDown.ValueMember
                ActivateFields(True, cboValue1, cboValue2)
                ActivateFields(False, cboBool1, cboBool2)
                ActivateFields(False, cboData1, cboData2)
                ActivateFields(False, txtValue1, txtValue2)
                ActivateFields(False, numValue1, numValue2)
            ElseIf column.ValueList IsNot Nothing Then
                ' Unbinding comes before Items.Clear so the combos can be filled by hand with each
                ' value-list item's text and value.
                cboValue1.DataSource = Nothing
                cboValue2.DataSource = Nothing
                cboValue1.Items.Clear()
                cboValue2.Items.Clear()
                For Each item As Janus.Windows.GridEX.GridEXValueListItem In column.ValueList
                    cboValue1.Items.Add(item.Text, item.Value)
                    cboValue2.Items.Add(item.Text, item.Value)
                Next
                ActivateFields(True, cboValue1, cboValue2)
                ActivateFields(False, cboBool1, cboBool2)
                ActivateFields(False, cboData1, cboData2)
                ActivateFields(False, txtValue1, txtValue2)
                ActivateFields(False, numValue1, numValue2)
                ' Preselects the first item in both combos when the list is not empty.
                If cboValue1.Items.Count > 0 Then
                    cboValue1.SelectedIndex = 0
                    cboValue2.SelectedIndex = 0
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The controls are typed Object, so Visible, TabIndex, Name and resettext are resolved
    ''' late-bound at run time. A shown pair gets tab indexes 2 and 3, and the numeric pair,
    ''' recognised by control1's Name being numValue1, is also cleared. Hidden pairs are only made
    ''' invisible; their Enabled state is left to cboOperator_SelectedIndexChanged.
    ''' </summary>
    Private Sub ActivateFields(ByVal showFields As Boolean, ByVal control1 As Object, ByVal control2 As Object)
        If showFields Then
            control1.Visible = True
            control1.TabIndex = 2
            control2.Visible = True
            control2.TabIndex = 3
            If control1.Name = "numValue1" Then
                control1.resettext()
                control2.resettext()
            End If
        Else
            control1.Visible = False
            control2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Selecting a grid row loads its condition into the editors, so btnProperty can then overwrite
    ''' it.
    ''' </summary>
    Private Sub GridEX_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridEX.SelectionChanged
        FillControls()
    End Sub

    Private Sub GridEX_DeletingRecords(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles GridEX.DeletingRecords
    End Sub

    Private Sub GridEX_RecordsDeleted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridEX.RecordsDeleted
    End Sub

    ''' <summary>
    ''' Adds every row index to the selection so that one Delete call removes all rows.
    ''' </summary>
    Private Sub mCmdRemoveAll_Click(sender As Object, e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles mCmdRemoveAll.Click
        For i As Integer = 0 To GridEX.RowCount - 1
            GridEX.SelectedItems.Add(i)
        Next
        GridEX.Delete()
    End Sub

#Region " ... "

    ''' <summary>
    ''' Fills the fixed choices. cboOperator gets the full operator list here because InitGrid
    ''' copies it into the grid's Operator value list, which must be able to show every code even
    ''' after SetInputFields narrows the combo.
    ''' </summary>
    Private Sub InitControls()
        Dim context As New Janus.Windows.UI.CommandBars.UIContextMenu()

        ' Builds the context menu shown from btnRemove's dropdown part, holding the remove-all
        ' command.
        mCmdRemoveAll.Text = "Rimovi tutto"
        mCmdRemoveAll.ToolTipText = "Rimuove tutte le righe dal filtro"
        context.Commands.Add(mCmdRemoveAll)
        btnRemove.DropDownContextMenu = context

        With cboOperator
            .Items.Add("uguale a", 0)
            .Items.Add("diverso da", 1)
            .Items.Add("maggiore di", 2)
            .Items.Add("minore di", 3)
            .Items.Add("maggiore o uguale a", 4)
            .Items.Add("minore o uguale a", 5)
            .Items.Add("compreso tra", 6)
            .Items.Add("non compreso tra", 7)
            .Items.Add("comincia con", 10)
            .Items.Add("finisce con", 11)
            .Items.Add("contiene", 8)
            .Items.Add("non contiene", 9)
            .Items.Add("non è vuoto", 15)
            .Items.Add("è vuoto", 14)
            .Items.Sort()
            .SelectedValue = 0
        End With

        With cboColumn
            ' Binding to mTable.Columns with Caption as the display text makes SelectedValue the
            ' GridEXColumn objects themselves.
            .DataSource = mTable.Columns
            .DisplayMember = "Caption"
            .Items.Sort()
        End With

        ' The logical combo offers And and Or; InitGrid copies these items into the grid's Logical
        ' value list.
        With cboLogical.Items
            .Add("e", LogicalOperator.And)
            .Add("o", LogicalOperator.Or)
            .Sort()
        End With
        cboLogical.SelectedIndex = 0

        ' Both boolean combos offer True and False with Italian labels and start on True.
        With cboBool1.Items
            .Add("Vero", True)
            .Add("Falso", False)
            .Sort()
        End With
        cboBool1.SelectedValue = True

        With cboBool2.Items
            .Add("Vero", True)
            .Add("Falso", False)
            .Sort()
        End With
        cboBool2.SelectedValue = True

        ' Enabled on both buttons is bound to the grid's RowCount, so their state is tied to how
        ' many rows the grid holds.
        btnRemove.DataBindings.Add("Enabled", GridEX, "RowCount")
        btnProperty.DataBindings.Add("Enabled", GridEX, "RowCount")

    End Sub

    ''' <summary>
    ''' Defines mDt's columns, binds it to the grid, generates the grid columns with
    ''' RetrieveStructure and then customises them. It must run after InitControls because the
    ''' Operator and Logical value lists are copied from cboOperator and cboLogical.
    ''' </summary>
    Private Sub InitGrid()
        Dim listItem As New GridEXValueListItem

        ' inizializza il datatable principale
        mDt.Columns.Add("Column", GetType(Object))
        mDt.Columns.Add("Operator", GetType(Integer))
        mDt.Columns.Add("Val1", GetType(Object))
        mDt.Columns.Add("Val2", GetType(Object))
        mDt.Columns.Add("Valore1", GetType(String))
        mDt.Columns.Add("Valore2", GetType(String))
        mDt.Columns.Add("Logical", GetType(Object))

        ' Copies the edited grid's alternating-colours setting so the dialog grid looks the same.
        GridEX.AlternatingColors = mTable.GridEX.AlternatingColors
        GridEX.DataSource = mDt
        GridEX.RetrieveStructure()

        ' cambia le proprietà della tabella
        With GridEX.RootTable

            ' nasconde le colonne inutili
            .Columns("Val1").Visible = False
            ' Raw values are hidden; the user sees only the Valore1/Valore2 text.
            .Columns("Val1").CompareTarget = ColumnCompareTarget.Text
            .Columns("Val2").Visible = False
            .Columns("Val2").CompareTarget = ColumnCompareTarget.Text

            ' configura colonna Column
            With GridEX.RootTable.Columns("Column")
                ' The Column cell holds the GridEXColumn object itself, as the list's Item value,
                ' and displays its Caption through a value list built from mTable.Columns.
                .Caption = "Campo"
                .HeaderAlignment = TextAlignment.Center
                .HasValueList = True
                With .ValueList
                    .PopulateValueList(mTable.Columns, "Item", "Caption")
                End With
                .CompareTarget = ColumnCompareTarget.Text
                .DefaultGroupInterval = GroupInterval.Text
                .EditType = EditType.Combo
                .ValueList.Sort()
            End With

            ' configura colonna Operator
            With .Columns("Operator")
                ' The Operator cell stores the integer code and shows the label of the matching
                ' cboOperator item.
                .Caption = "Condizione"
                .HeaderAlignment = TextAlignment.Center
                .HasValueList = True
                .CompareTarget = ColumnCompareTarget.Text
                .DefaultGroupInterval = GroupInterval.Text
                .EditType = EditType.Combo
                With .ValueList
                    .Clear()
                    For Each objItem As Janus.Windows.EditControls.UIComboBoxItem In cboOperator.Items
                        listItem = New Janus.Windows.GridEX.GridEXValueListItem(objItem.Value, objItem.Text)
                        .Add(listItem)
                    Next
                    .Sort()
                End With
            End With

            ' configura colonna Valore1
            With .Columns("Valore1")
                .Caption = "Valore 1"
                .HeaderAlignment = TextAlignment.Center
            End With

            ' configura colonna Valore2
            With .Columns("Valore2")
                .Caption = "Valore 2"
                .HeaderAlignment = TextAlignment.Center
            End With

            ' configura colonna Logical
            With .Columns("Logical")
                ' The Logical cell shows the e/o label of the LogicalOperator it stores.
                .Caption = "e/o"
                .HeaderAlignment = TextAlignment.Center
                .HasValueList = True
                .CompareTarget = ColumnCompareTarget.Text
                .DefaultGroupInterval = GroupInterval.Text
                .EditType = EditType.Combo
                With .ValueList
                    .Clear()
                    For Each objItem As Janus.Windows.EditControls.UIComboBoxItem In cboLogical.Items
                        listItem = New Janus.Windows.GridEX.GridEXValueListItem(objItem.Value, objItem.Text)
                        .Add(listItem)
                    Next
                    .Sort()
                End With
            End With

        End With

    End Sub

    ''' <summary>
    ''' Turns the table's current filter into mDt rows, one per direct child in Conditions. It
    ''' stores the raw values and formats display text according to the column's type. Nothing is
    ''' added when the table has no filter condition.
    ''' </summary>
    Private Sub FillGrid()
        Dim conditions As GridEXFilterCondition
        Dim conditionSingle As GridEXFilterCondition
        Dim column As GridEXColumn

        conditions = CType(mTable.FilterCondition, GridEXFilterCondition)

        If conditions IsNot Nothing Then

            For Each conditionSingle In conditions.Conditions
                Dim row As DataRow = mDt.NewRow
                column = conditionSingle.Column

                ' Column, operator and raw values are copied unchanged, so an untouched row gives
                ' back the same condition on OK.
                row("Column") = column
                row("Operator") = conditionSingle.ConditionOperator
                row("Val1") = conditionSingle.Value1
                row("Val2") = conditionSingle.Value2

                If column.DropDown Is Nothing AndAlso column.ValueList Is Nothing Then
                    Select Case column.Type.Name
                        ' A missing or empty second value leaves Valore2 unset; Exit Select skips
                        ' only the second assignment.
                        Case "String"
                            row("Valore1") = conditionSingle.Value1
                            If conditionSingle.Value2 Is DBNull.Value OrElse CType(conditionSingle.Value2, String) = "" Then Exit Select
                            row("Valore2") = conditionSingle.Value2
                        Case "Date", "DateTime"
                            ' Text uses VB Format: "d" gives a short date, the digit pattern an
                            ' integer with group separators, and "n" a grouped number with
                            ' decimals.
                            row("Valore1") = Format(conditionSingle.Value1, "d")
                            If conditionSingle.Value2 Is DBNull.Value OrElse CType(conditionSingle.Value2, String) = "" Then Exit Select
                            row("Valore2") = Format(conditionSingle.Value2, "d")
                        Case "Int16", "Int32", "Int64"
                            row("Valore1") = Format(conditionSingle.Value1, "###,###,###,##0")
                            If conditionSingle.Value2 Is DBNull.Value OrElse CType(conditionSingle.Value2, String) = "" Then Exit Select
                            row("Valore2") = Format(conditionSingle.Value2, "###,###,###,##0")
                        Case "Decimal", "Double"
                            row("Valore1") = Format(conditionSingle.Value1, "n")
                            If conditionSingle.Value2 Is DBNull.Value OrElse CType(conditionSingle.Value2, String) = "" Then Exit Select
                            row("Valore2") = Format(conditionSingle.Value2, "n")
                        Case "Boolean"
                            ' Boolean values are shown with the same Vero/Falso labels used by the
                            ' boolean combos.
                            If conditionSingle.Value1 = True Then
                                row("Valore1") = "Vero"
                            ElseIf conditionSingle.Value1 = False Then
                                row("Valore1") = "Falso"
                            End If
                            If Not conditionSingle.Value2 Is DBNull.Value AndAlso CType(conditionSingle.Value2, String) <> "" Then
                                If conditionSingle.Value2 = True Then
                                    row("Valore2") = "Vero"
                                ElseIf conditionSingle.Value2 = False Then
                                    row("Valore2") = "Falso"
                                End If
                            End If
                    End Select
                Else
                    ' For lookup columns the raw value is shown as its string form, not the
                    ' lookup's caption.
                    Dim val1 As String = String.Empty
                    Dim val2 As String = String.Empty
                    val1 = Convert.ToString(conditionSingle.Value1)
                    row("Valore1") = val1
                    If conditionSingle.Value2 IsNot Nothing Then
                        val2 = conditionSingle.Value2.ToString
                        row("Valore2") = val2
                    End If
                End If

                ' A child's LogicalOperator joins it to the previous child, so it is stored on the
                ' previous row, matching how ShowDialog reads it back. Example: children A, B
                ' (Or), C (And) give A.Logical = Or, B.Logical = And, C.Logical = And.
                If mDt.Rows.Count <> 0 Then
                    mDt.Rows(mDt.Rows.Count - 1).Item("Logical") = conditionSingle.LogicalOperator
                End If

                mDt.Rows.Add(row)

            Next

            ' The last row has no following condition, so its Logical is set to And as a default.
            If mDt.Rows.Count <> 0 Then
                mDt.Rows(mDt.Rows.Count - 1).Item("Logical") = LogicalOperator.And
            End If
        End If

    End Sub

    ''' <summary>
    ''' Loads the current grid row into the editors; it does nothing when the grid has no current
    ''' row.
    ''' </summary>
    Private Sub FillControls()
        If GridEX.GetRow IsNot Nothing Then
            Dim row As GridEXRow = GridEX.GetRow()

            Dim c As GridEXColumn = CType(row.Cells("Column").Value, GridEXColumn)

            ' The column is set first; when that changes the selection, the handler rebuilds the
            ' operator list and editors before the operator and values below are written, so
            ' SetInputFields does not overwrite them.
            cboColumn.SelectedValue = c
            cboOperator.SelectedValue = row.Cells("Operator").Value
            cboLogical.SelectedValue = row.Cells("Logical").Value
            ' Plain columns are restored from the display text into the editor pair for the
            ' column's type.
            If c.DropDown Is Nothing AndAlso c.ValueList Is Nothing Then
                Select Case c.Type.Name
                    Case "Int16", "Int32", "Int64", "Decimal", "Double"
                        numValue1.Text = row.Cells("Valore1").Text
                        numValue2.Text = row.Cells("Valore2").Text
                    Case "Date", "DateTime"
                        cboData1.Text = row.Cells("Valore1").Text
                        cboData2.Text = row.Cells("Valore2").Text
                    Case "String"
                        txtValue1.Text = row.Cells("Valore1").Text
                        txtValue2.Text = row.Cells("Valore2").Text
                    Case "Boolean"
                        cboBool1.Text = row.Cells("Valore1").Text
                        cboBool2.Text = row.Cells("Valore2").Text
                End Select
            Else
                ' Lookup columns compared by value are restored by key; otherwise they are matched
                ' by caption text.
                If c.CompareTarget = ColumnCompareTarget.Value Then
                    cboValue1.SelectedValue = row.Cells("Val1").Value
                    cboValue2.SelectedValue = row.Cells("Val2").Value
                Else
                    cboValue1.Text = row.Cells("Valore1").Text
                    cboValue2.Text = row.Cells("Valore2").Text
                End If
            End If

            row = Nothing
        End If
    End Sub

#End Region

End Class
