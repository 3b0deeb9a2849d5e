' Implements a modal search dialog over a Janus GridEX table. The caller passes the table to
' ShowDialog, which stores it in mTable and fills the controls before the form appears. The user
' picks a column, an operator and a value. Choosing a column rebuilds the operator list and shows
' one of five value editors, chosen by the column's type or by whether it has a drop-down or value
' list. Each search button calls Filter, which reads back the editor SetInputFields made visible
' and wraps it in a one-condition filter for the grid's Find or FindAll.
Imports Janus.Windows.GridEX

Friend Class Find
    Inherits System.Windows.Forms.Form

#Region " membri "

    ''' <summary>
    ''' Table supplied by ShowDialog; its columns fill the column list and its GridEX is the grid
    ''' searched, so every handler relies on ShowDialog having set it first.
    ''' </summary>
    Private mTable As GridEXTable

    Private components As System.ComponentModel.IContainer

#End Region

    ''' <summary>
    ''' Shadows the base ShowDialog so the table is stored and the controls are filled before the
    ''' form appears; InitControls reads mTable, so this order matters. The result is OK only when
    ''' the base dialog returns OK; otherwise res keeps its default, DialogResult.None, even when
    ''' the base returned Cancel.
    ''' </summary>
    Friend Shadows Function ShowDialog(ByVal table As GridEXTable, _
                                ByVal owner As System.Windows.Forms.IWin32Window) As DialogResult
        ' assegna la tabella di interesse
        Me.mTable = table
        ' inizializza i controlli
        Me.InitControls()
        ' richiama il metodo base
        Dim res As DialogResult
        If MyBase.ShowDialog(owner) = DialogResult.OK Then
            res = DialogResult.OK
        End If

        Return res
    End Function

    ' ***** FUNZIONI DEI PULSANTI *****
    Private Sub btnFindAll_Click(ByVal sender As Object, _
                             ByVal e As System.EventArgs) Handles btnFindAll.Click
        ' When FindAll matches nothing the dialog only beeps and stays open so the criteria can be
        ' changed; otherwise focus moves to the grid and the form is hidden rather than closed.
        If Me.mTable.GridEX.FindAll(Me.Filter) = 0 Then : Beep()
        Else
            Me.mTable.GridEX.Focus()
            Me.Hide()
        End If
    End Sub

    Private Sub cboDirezione_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboDirezione.SelectedIndexChanged
        ' The direction values are the ones added in InitControls: 1 for downward, -1 for upward.
        ' The Find Next caption follows the chosen direction, and any other value leaves it
        ' unchanged.
        If Me.cboDirezione.SelectedValue = 1 Then
            btnFindNext.Text = "T&rova successivo"
        ElseIf Me.cboDirezione.SelectedValue = -1 Then
            btnFindNext.Text = "T&rova precedente"
        End If
    End Sub

    Private Sub cboColumn_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboColumn.SelectedIndexChanged
        Me.SetInputFields()
    End Sub

    Private Sub InitControls()
        ' The column list is bound to the table's column collection with Caption as display text,
        ' so SelectedValue is a GridEXColumn, which SetInputFields and Filter cast back.
        Me.cboColumn.DataSource = Me.mTable.Columns
        Me.cboColumn.DisplayMember = "Caption"
        Me.cboColumn.Items.Sort()

        ' When the grid is a Janus GridEX with a non-empty DefaultSearchField, the column with
        ' that key is preselected; in every other case the first column is.
        If TypeOf (Me.mTable.GridEX) Is Janus.Windows.GridEX.GridEX Then ' preleva il default dalla collezione
            Dim DefaultSearchField As String = CType(Me.mTable.GridEX, Janus.Windows.GridEX.GridEX).DefaultSearchField

            If Not String.IsNullOrEmpty(DefaultSearchField) Then ' seleziona quella specificata
                Me.cboColumn.SelectedValue = Me.mTable.Columns(DefaultSearchField)
            Else : Me.cboColumn.SelectedValue = Me.mTable.Columns(0) ' seleziona la prima all'atto della costruzione
            End If
        Else : Me.cboColumn.SelectedValue = Me.mTable.Columns(0) ' seleziona la prima all'atto della costruzione
        End If

        ' The Boolean editor offers True and False as values with Italian captions, and defaults
        ' to True.
        With Me.cboBool1.Items
            .Add("Vero", True)
            .Add("Falso", False)
            .Sort()
        End With
        Me.cboBool1.SelectedValue = True

        ' opzioni di ricerca
        With Me.cboDirezione.Items
            .Add("Su", -1)
            .Add("Giù", 1)
            .Sort()
        End With
        ' Default direction is 1, so Find Next searches downward unless the user changes it.
        Me.cboDirezione.SelectedValue = 1

        ' Fallback in case the column assignment above selected nothing. SetInputFields is then
        ' called explicitly so the operators and editor match the selected column even if no
        ' change event fired.
        If Me.cboColumn.Items.Count > 0 AndAlso Me.cboColumn.SelectedIndex < 0 Then Me.cboColumn.SelectedIndex = 0 ' selezione iniziale
        Me.SetInputFields()
    End Sub

    ''' <summary>
    ''' Works in two passes over the selected column: first it rebuilds the operator list, then it
    ''' shows the matching value editor and hides the other four. Plain columns, with no drop-down
    ''' and no value list, are handled by CLR type name. Columns with a drop-down or value list get
    ''' only equality and emptiness operators. For an unlisted type name, for example Byte, the
    ''' operator list stays empty and no editor's visibility changes.
    ''' </summary>
    Private Sub SetInputFields()
        ' riferimento 
        Dim col As GridEXColumn = Me.cboColumn.SelectedValue
        Me.cboOperator.Items.Clear()
        If col.DropDown Is Nothing AndAlso Not col.HasValueList Then : Select Case col.Type.Name

                Case "Int16", "Int32", "Int64", "Double", "Decimal"
                    Me.cboOperator.Items.Add("uguale a", ConditionOperator.Equal)
                    Me.cboOperator.Items.Add("diverso da", ConditionOperator.NotEqual)
                    Me.cboOperator.Items.Add("maggiore di", ConditionOperator.GreaterThan)
                    Me.cboOperator.Items.Add("maggiore o uguale a", ConditionOperator.GreaterThanOrEqualTo)
                    Me.cboOperator.Items.Add("minore di", ConditionOperator.LessThan)
                    Me.cboOperator.Items.Add("minore o uguale a", ConditionOperator.LessThanOrEqualTo)
                    Me.cboOperator.Items.Add("è vuoto", ConditionOperator.IsNull)
                    Me.cboOperator.Items.Add("non è vuoto", ConditionOperator.NotIsNull)
                    Me.cboOperator.SelectedValue = ConditionOperator.Equal

                Case "String"
                    Me.cboOperator.Items.Add("uguale a", ConditionOperator.Equal)
                    Me.cboOperator.Items.Add("comincia con", ConditionOperator.BeginsWith)
                    Me.cboOperator.Items.Add("finisce con", ConditionOperator.EndsWith)
                    Me.cboOperator.Items.Add("contiene", ConditionOperator.Contains)
                    Me.cboOperator.Items.Add("non contiene", ConditionOperator.NotContains)
                    Me.cboOperator.Items.Add("diverso da", ConditionOperator.NotEqual)
                    Me.cboOperator.Items.Add("maggiore di", ConditionOperator.GreaterThan)
                    Me.cboOperator.Items.Add("maggiore o uguale a", ConditionOperator.GreaterThanOrEqualTo)
                    Me.cboOperator.Items.Add("minore di", ConditionOperator.LessThan)
                    Me.cboOperator.Items.Add("minore o uguale a", ConditionOperator.LessThanOrEqualTo)
                    Me.cboOperator.Items.Add("è vuoto", ConditionOperator.IsNull)
                    Me.cboOperator.Items.Add("non è vuoto", ConditionOperator.NotIsNull)
                    ' Text searches default to begins-with; every other branch defaults to
                    ' equality.
                    Me.cboOperator.SelectedValue = ConditionOperator.BeginsWith

                Case "Date", "DateTime"
                    Me.cboOperator.Items.Add("uguale a", ConditionOperator.Equal)
                    Me.cboOperator.Items.Add("diverso da", ConditionOperator.NotEqual)
                    Me.cboOperator.Items.Add("maggiore di", ConditionOperator.GreaterThan)
                    Me.cboOperator.Items.Add("maggiore o uguale a", ConditionOperator.GreaterThanOrEqualTo)
                    Me.cboOperator.Items.Add("minore di", ConditionOperator.LessThan)
                    Me.cboOperator.Items.Add("minore o uguale a", ConditionOperator.LessThanOrEqualTo)
                    Me.cboOperator.Items.Add("è vuoto", ConditionOperator.IsNull)
                    Me.cboOperator.Items.Add("non è vuoto", ConditionOperator.NotIsNull)
                    Me.cboOperator.SelectedValue = ConditionOperator.Equal

                Case "Boolean"
                    Me.cboOperator.Items.Add("uguale a", ConditionOperator.Equal)
                    Me.cboOperator.Items.Add("è vuoto", ConditionOperator.IsNull)
                    Me.cboOperator.Items.Add("non è vuoto", ConditionOperator.NotIsNull)
                    Me.cboOperator.SelectedValue = ConditionOperator.Equal

            End Select
        Else
            Me.cboOperator.Items.Add("uguale a", ConditionOperator.Equal)
            Me.cboOperator.Items.Add("diverso da", ConditionOperator.NotEqual)
            Me.cboOperator.Items.Add("è vuoto", ConditionOperator.IsNull)
            Me.cboOperator.Items.Add("non è vuoto", ConditionOperator.NotIsNull)
            Me.cboOperator.SelectedValue = ConditionOperator.Equal
        End If

        If col.DropDown Is Nothing AndAlso Not col.HasValueList Then

            Select Case col.Type.Name

                Case "Int32" ' diverso da numeric
                    ' numValue1 serves all five numeric types; its ValueType is switched to match
                    ' the column's type.
                    Me.numValue1.ValueType = NumericEditValueType.Int32
                    Me.ActivateFields(True, Me.numValue1)
                    Me.ActivateFields(False, Me.txtValue1)
                    Me.ActivateFields(False, Me.cboData1)
                    Me.ActivateFields(False, Me.cboValue1)
                    Me.ActivateFields(False, Me.cboBool1)

                Case "Int16" ' diverso da numeric
                    Me.numValue1.ValueType = NumericEditValueType.Int16
                    Me.ActivateFields(True, Me.numValue1)
                    Me.ActivateFields(False, Me.txtValue1)
                    Me.ActivateFields(False, Me.cboData1)
                    Me.ActivateFields(False, Me.cboValue1)
                    Me.ActivateFields(False, Me.cboBool1)

                Case "Double"
                    Me.numValue1.ValueType = NumericEditValueType.Double
                    Me.ActivateFields(True, Me.numValue1)
                    Me.ActivateFields(False, Me.txtValue1)
                    Me.ActivateFields(False, Me.cboData1)
                    Me.ActivateFields(False, Me.cboValue1)
                    Me.ActivateFields(False, Me.cboBool1)

                Case "Decimal"
                    Me.numValue1.ValueType = NumericEditValueType.Decimal
                    Me.ActivateFields(True, Me.numValue1)
                    Me.ActivateFields(False, Me.txtValue1)
                    Me.ActivateFields(False, Me.cboData1)
                    Me.ActivateFields(False, Me.cboValue1)
                    Me.ActivateFields(False, Me.cboBool1)

                Case "Int64"
                    Me.numValue1.ValueType = NumericEditValueType.Int64
                    Me.ActivateFields(True, Me.numValue1)
                    Me.ActivateFields(False, Me.txtValue1)
                    Me.ActivateFields(False, Me.cboData1)
                    Me.ActivateFields(False, Me.cboValue1)
                    Me.ActivateFields(False, Me.cboBool1)

                Case "String"
                    Me.ActivateFields(True, Me.txtValue1)
                    Me.ActivateFields(False, Me.numValue1)
                    Me.ActivateFields(False, Me.cboData1)
                    Me.ActivateFields(False, Me.cboValue1)
                    Me.ActivateFields(False, Me.cboBool1)

                Case "Date", "DateTime"
                    Me.ActivateFields(True, Me.cboData1)
                    Me.ActivateFields(False, Me.txtValue1)
                    Me.ActivateFields(False, Me.numValue1)
                    Me.ActivateFields(False, Me.cboValue1)
                    Me.ActivateFields(False, Me.cboBool1)

                Case "Boolean"
                    Me.ActivateFields(True, Me.cboBool1)
                    Me.ActivateFields(False, Me.cboData1)
                    Me.ActivateFields(False, Me.txtValue1)
                    Me.ActivateFields(False, Me.numValue1)
                    Me.ActivateFields(False, Me.cboValue1)

            End Select
        ElseIf col.DropDown IsNot Nothing Then
            ' The drop-down's DataSource is cast to ADataView. The view is sorted by its Codice
            ' column when present, else by Nome, else left as is. cboValue1 reuses the drop-down's
            ' display and value members, so its selected value is in the same form the column
            ' stores.
            Dim dataView As Data.DataProvider.ADataView = col.DropDown.DataSource
            If dataView.Table.Columns.Contains("Codice") Then
                dataView.Sort = "Codice"
            ElseIf dataView.Table.Columns.Contains("Nome") Then
                dataView.Sort = "Nome"
            End If
            Me.cboValue1.DataSource = dataView
            Me.cboValue1.DisplayMember = col.DropDown.DisplayMember
            Me.cboValue1.ValueMember = col.DropDown.ValueMember
            Me.ActivateFields(True, Me.cboValue1)
            Me.ActivateFields(False, Me.cboBool1)
            Me.ActivateFields(False, Me.cboData1)
            Me.ActivateFields(False, Me.txtValue1)
            Me.ActivateFields(False, Me.numValue1)
        ElseIf col.ValueList IsNot Nothing Then
            ' The data source is cleared before Items.Clear so the combo holds only the value-list
            ' items copied below, each keeping its text and value; the first item is then
            ' preselected.
            Me.cboValue1.DataSource = Nothing
            Me.cboValue1.Items.Clear()
            For Each item As Janus.Windows.GridEX.GridEXValueListItem In col.ValueList
                Me.cboValue1.Items.Add(item.Text, item.Value)
            Next
            Me.ActivateFields(True, Me.cboValue1)
            Me.ActivateFields(False, Me.cboBool1)
            Me.ActivateFields(False, Me.cboData1)
            Me.ActivateFields(False, Me.txtValue1)
            Me.ActivateFields(False, Me.numValue1)
            If Me.cboValue1.Items.Count > 0 Then Me.cboValue1.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' control1 is typed Object, so Visible, TabIndex, Name and ResetText are resolved by late
    ''' binding at run time, and the lower-case resettext still resolves. The editor being shown
    ''' gets tab index 2, so the tab order is the same for every column type. The numeric editor is
    ''' also cleared when shown, so a number typed for an earlier column is not carried over.
    ''' </summary>
    Private Sub ActivateFields(ByVal showFields As Boolean, ByVal control1 As Object)
        If showFields Then
            control1.Visible = True
            control1.TabIndex = 2
            If control1.Name = "numValue1" Then control1.resettext()
        Else
            control1.Visible = False
        End If
    End Sub

    ' ***** FUNZIONI COMUNI *****
    Private Function Filter() As Janus.Windows.GridEX.GridEXFilterCondition
        ' Builds an outer condition holding a single column condition. The value comes from the
        ' same editor SetInputFields showed for this column, so the two Select Case blocks must
        ' stay in step.
        Dim filt As New GridEXFilterCondition
        ' asssegna la colonna a cui è riferito
        Dim col As GridEXColumn = Me.cboColumn.SelectedValue
        Dim cond As ConditionOperator = Me.cboOperator.SelectedValue
        Dim Value1 As Object
        If col.DropDown Is Nothing AndAlso Not col.HasValueList Then
            Select Case col.Type.Name
                Case "Int16", "Int32", "Int64", "Double", "Decimal"
                    Value1 = Me.numValue1.Value
                Case "String"
                    Value1 = Me.txtValue1.Text
                Case "Date", "DateTime"
                    Value1 = Me.cboData1.Value
                Case "Boolean"
                    Value1 = Me.cboBool1.SelectedValue
            End Select
        ElseIf col.DropDown IsNot Nothing Then
            ' For a drop-down column the compare target decides the value: the displayed text when
            ' the column compares by text, otherwise the bound value member.
            If col.CompareTarget = ColumnCompareTarget.Text Then
                Value1 = Me.cboValue1.Text
            Else
                Value1 = Me.cboValue1.SelectedValue
            End If
        ElseIf col.HasValueList Then
            ' Value-list columns filter on the item's displayed text, not its stored value.
            Value1 = Me.cboValue1.Text
        End If
        ' If the column type matched no branch above, Value1 is still Nothing when the condition
        ' is built.
        Dim cFilt As New Janus.Windows.GridEX.GridEXFilterCondition(col, cond, Value1)
        filt.AddCondition(cFilt)
        Return filt
    End Function

    Private Sub btnFindNext_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFindNext.Click
        ' Direction comes from the direction combo (1 down, -1 up), and the search starts at the
        ' grid's current row.
        Me.Find(Me.cboDirezione.SelectedValue, Me.mTable.GridEX.Row)
    End Sub

    Private Sub btnFind_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFind.Click
        ' Find searches forward from start position -1 instead of from the current row. Only on
        ' success does it focus the grid and hide the dialog.
        If Me.Find(1, -1) Then
            Me.mTable.GridEX.Focus()
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Shared by both Find buttons. It builds a fresh filter from the controls on every call, so
    ''' edits made since the last search take effect. On a match the grid is asked to make it
    ''' visible and True is returned; on a miss it beeps and returns False, which keeps the dialog
    ''' open.
    ''' </summary>
    Private Function Find(ByVal direction As Short, ByVal startPosition As Integer) As Boolean
        If Me.mTable.GridEX.Find(Me.Filter, startPosition, direction) Then
            Me.mTable.GridEX.EnsureVisible() : Return True
        Else : Beep() : Return False
        End If
    End Function

End Class
