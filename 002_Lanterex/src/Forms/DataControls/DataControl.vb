' Base user control that ties its child editors to a Feature's data source through the feature's
' CurrencyManager. Setting ParentFeature moves the position handlers from the old feature to the
' new one, inherits its BindingContext and replays the current row. After that, each position
' change calls CurrentRowChanged, which calls the overridable BindRelations, and then raises
' PositionChanged. The AllowEdit, IsAddNew and UseTabBackground setters call overridable hooks for
' derived controls. Helpers bind controls that write back on every property change and move values
' between Janus grid cells and multi-column combos at the start and end of a custom edit.
Namespace Forms.DataControls
Partial Public Class DataControl

    Public Sub New()

        InitializeComponent()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)

        ' Every instance listens to the provider's shared conflict event, and derived controls
        ' react by overriding OnUpdateConflictResolved.
        AddHandler Lanterex.Tools.GenericTools.DataProvider.UpdateConflictResolved, AddressOf OnUpdateConflictResolved

    End Sub

    Private mFeature As Lanterex.Features.Feature
    Private mIgnoreDataSourceChanges As Boolean

    Public Event PositionChanged(ByVal newRow As DataRowView)

    Public Overridable ReadOnly Property DisplayField() As String
        Get
            Return "Nome"
        End Get
    End Property

    Friend Property IgnoreDataSourceChanges() As Boolean
        Get
            Return mIgnoreDataSourceChanges
        End Get
        Set(ByVal value As Boolean)
            mIgnoreDataSourceChanges = value
        End Set
    End Property

    ''' <summary>
    ''' Layout that asks for the preferred size gets the control's current size, so the control
    ''' never grows or shrinks on its own.
    ''' </summary>
    Public Overridable Shadows ReadOnly Property PreferredSize() As Size
        Get
            Return Me.Size
        End Get
    End Property

    Public ReadOnly Property Feature() As Features.Feature
        Get
            Return mFeature
        End Get
    End Property

    ' Imposta il Feature
    Friend Overridable WriteOnly Property ParentFeature() As Features.Feature
        Set(ByVal value As Features.Feature)
            ' Assigning the same feature again does nothing, so handlers are never attached twice.
            ' Handlers are removed only when the old feature has a DataSource, because that is the
            ' only case in which they were added.
            If value IsNot mFeature Then
                If mFeature IsNot Nothing AndAlso mFeature.DataSource IsNot Nothing Then
                    RemoveHandler mFeature.CurrencyManager.PositionChanged, AddressOf Feature_PositionChanged
                    RemoveHandler mFeature.CurrencyManager.CurrentChanged, AddressOf Feature_CurrentChanged
                    RemoveHandler mFeature.CurrencyManager.ItemChanged, AddressOf Feature_ItemChanged
                End If
                mFeature = value
                ' Imposto l'ereditarietà del BindingContext
                Me.BindingContext = mFeature.BindingContext
                If Feature.DataSource IsNot Nothing Then
                    AddHandler Feature.CurrencyManager.PositionChanged, AddressOf Feature_PositionChanged
                    AddHandler Feature.CurrencyManager.CurrentChanged, AddressOf Feature_CurrentChanged
                    AddHandler Feature.CurrencyManager.ItemChanged, AddressOf Feature_ItemChanged
                    ' The manager may already sit on a row, and no PositionChanged fires for a
                    ' position already reached, so the current row is applied here by hand.
                    OnDataSourceChanged()
                End If
            End If
        End Set
    End Property

    Protected Overridable Sub OnUpdateConflictResolved(ByVal sender As Object, ByVal e As Lanterex.Data.DataProvider.UpdateConflictEventArgs)

    End Sub

    Protected Overridable Sub OnDataSourceChanged()
        ' Se :
        ' - sono gia stati fatte delle reads e ci sono delle righe nella tabella
        ' - il CurrencyManager sta puntando a una qualche riga
        ' leggo la riga corrente e agisco come se il CurrentChanged fosse appena successo
        If Feature IsNot Nothing AndAlso _
            Feature.CurrencyManager.Count > 0 AndAlso _
            Feature.CurrencyManager.Current IsNot Nothing Then

            ' Reached only when the list has rows and a current item, so derived CurrentRowChanged
            ' code never gets an empty list's row from this path.
            Dim row As DataRowView = Feature.CurrencyManager.Current
            CurrentRowChanged(row)
        End If
    End Sub

    ' Funzioni di default reat in causa riga modificata nel feature
    Protected Overridable Sub CurrentRowChanged(ByVal row As DataRowView)
        BindRelations(row)
    End Sub

    Friend Overridable Sub UpdateChanges(ByVal deleting As Boolean)
        ' Se l'utente non ha fatto modifiche e non sto eliminando non genero
        ' ne ri-genero l'albero
        If Not deleting Then
            ' Saving wraps the feature key in a one-element array, while deleting passes the bare
            ' key to the tree rebuild.
            Lanterex.Tools.GenericTools.UpdateCompany({Feature.DataKey})
        Else
            Lanterex.Tools.GenericTools.UpdateCompanyTree(Feature.DataKey)
        End If
    End Sub

    Protected Overridable Sub BindRelations(ByVal row As DataRowView)
        ' Se viene fatto l'override fare attenzione all'acesso a controlli (sopreattutto se autodimensionanti)
        ' in quanto essi potrebbero essere visibili o meno a seconda del set di diritti.
        ' Si consiglia pertanto, in questi casi di verificare prima la visibilità dei controlli
        ' prima dell'accesso.
    End Sub

    Private mAllowEdit As Boolean = True
    ''' <summary>
    ''' Editing is allowed only when the stored flag is True and the control is not inside a hidden
    ''' DataForm. With the flag True, a hidden DataForm parent yields False, while a hidden form of
    ''' another type, or no parent form at all, still yields True.
    ''' </summary>
    Public Property AllowEdit() As Boolean
        Get
            If mAllowEdit Then
                Dim isDataform As Boolean = TypeOf ParentForm Is Forms.DataForms.DataForm
                If isDataform AndAlso Not ParentForm.Visible Then
                    Return False
                End If
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            mAllowEdit = Value
            ' Under Mono a binding writes back the value it has just shown, also while the list is still adding or
            ' changing that row (a list opened while empty moves to the first row added): a read-only editor writes nothing.
            If Not Value AndAlso Type.GetType("Mono.Runtime") IsNot Nothing Then StopWriting(Me)
            ' The hook runs on every assignment, even when the value is unchanged, unlike
            ' UseTabBackground.
            Me.OnAllowEditChanged()
        End Set
    End Property

    Protected Overridable Sub OnAllowEditChanged()
    End Sub

    ''' <summary>
    ''' Walks every descendant depth-first and sets each binding to Never. The bindings of the
    ''' control passed in are not touched, only those of its children.
    ''' </summary>
    Private Shared Sub StopWriting(ByVal parent As Control)
        For Each c As Control In parent.Controls
            For Each bind As Binding In c.DataBindings
                bind.DataSourceUpdateMode = DataSourceUpdateMode.Never
            Next
            StopWriting(c)
        Next
    End Sub

    Protected Sub AddBinding(ByVal control As Control, ByVal propertyName As String, ByVal dataMember As String)
        ' Without a provider the control is disabled and left unbound.
        If IsNothing(Lanterex.Tools.GenericTools.DataProvider) Then
            control.Enabled = False
        Else
            ' Reads mFeature.DataSource, so ParentFeature must be set before any binding is added.
            ' OnPropertyChanged pushes each edit to the row as soon as the property changes, not
            ' on validation.
            Dim bind As Binding = control.DataBindings.Add(propertyName, mFeature.DataSource, dataMember)
            bind.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged

            If TypeOf control Is MultiColumnDataBoundCombo Then
                Dim dbCtrl As MultiColumnDataBoundCombo = control
                ' A single-column drop-down whose column is narrower than the combo's client area
                ' is widened to fill it.
                If dbCtrl.DropDownList.Columns.Count = 1 Then
                    If dbCtrl.DropDownList.Columns(0).Width < dbCtrl.ClientSize.Width Then
                        dbCtrl.DropDownList.ColumnAutoResize = True
                    End If
                End If
            End If

        End If
    End Sub

    Private mIsAddNew As Boolean
    Public Property IsAddNew() As Boolean
        Get
            Return mIsAddNew
        End Get
        Set(ByVal Value As Boolean)
            mIsAddNew = Value
            ' The hook fires on every assignment, including repeats of the same value.
            Me.OnIsAddNewChanged()
        End Set
    End Property

    Protected Overridable Sub OnIsAddNewChanged()
    End Sub

    Private mUseTabBackground As Boolean
    Public Property UseTabBackground() As Boolean
        Get
            Return mUseTabBackground
        End Get
        Set(ByVal Value As Boolean)
            ' The hook fires only on a real change, so setting the same value twice raises it
            ' once.
            If mUseTabBackground <> Value Then
                mUseTabBackground = Value
                Me.OnUseTabBackgroundChanged()
            End If
        End Set
    End Property

    Protected Overridable Sub OnUseTabBackgroundChanged()
    End Sub

    Protected Overridable Sub Feature_PositionChanged(ByVal sender As Object, ByVal e As EventArgs)
        ForceCurrentRowChange()
    End Sub

    Friend Overridable Sub ForceCurrentRowChange()
        ' A negative position means the manager has no current row, as in an empty list, so
        ' neither the row hook nor the event runs.
        If Feature.CurrencyManager.Position < 0 Then Exit Sub
        Dim row As DataRowView = Feature.CurrencyManager.Current
        ' Derived binding runs before the event, so PositionChanged subscribers see controls
        ' already showing the new row.
        CurrentRowChanged(row)
        RaiseEvent PositionChanged(row)
    End Sub

    Protected Overridable Sub Feature_CurrentChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Protected Overridable Sub Feature_ItemChanged(ByVal sender As Object, ByVal e As ItemChangedEventArgs)
    End Sub

    Friend Overridable Function ValidateData() As Boolean
        Return True
    End Function

    Friend Overridable Sub UndoChanges()
        ' Discards pending edits on the current row of the feature's manager, which is the same
        ' one the controls are bound through.
        Feature.CurrencyManager.CancelCurrentEdit()
    End Sub

    Protected Sub OnGridSelectionChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Grid-driven selection changes pass no row, so overrides must find the selection
        ' themselves.
        GridSelectionChanged(Nothing)
    End Sub

    Protected Overridable Sub GridSelectionChanged(Optional ByVal articolo As DataRow = Nothing)
    End Sub

    Protected Sub InitCustomComboEdit(ByVal cbo As Janus.Windows.GridEX.EditControls.MultiColumnCombo, ByVal gridEx As Janus.Windows.GridEX.GridEX, ByVal e As Janus.Windows.GridEX.InitCustomEditEventArgs, Optional ByVal alternateFieldName As String = Nothing)
        If TypeOf cbo Is MultiColumnDataBoundCombo Then
            CType(cbo, MultiColumnDataBoundCombo).ProcessUpDownArrowKeys = False
        End If

        If e.EditChar <> "" AndAlso e.EditChar <> Nothing Then
            ' Premendo un tasto viene selezionata la prima voce cuyo inizio sia uguale al tasto premuto
            ' x forzare il supporto a pi di una lettera viene modificato qui il testo
            cbo.Text = e.EditChar.ToString
        Else
            ' Comunico alla griglia il testo da visualizzare in edit e quello x calcolare la lista
            If e.Value Is Nothing Then
                cbo.Value = Nothing
            Else
                ' With an alternate field, the combo value comes from that other cell of the row,
                ' and the text shows the edited cell's value. Both are left alone when the text
                ' already equals the value.
                If alternateFieldName = Nothing Then
                    cbo.Value = e.Value
                Else
                    If Not cbo.Text.Equals(e.Value) Then
                        cbo.Value = e.Row.Cells(alternateFieldName).Value
                        cbo.Text = e.Value.ToString
                    End If
                End If
            End If
        End If

        If TypeOf cbo Is MultiColumnDataBoundCombo Then
            ' The data-bound combo is given the grid it edits before it is handed over as the
            ' cell's edit control.
            CType(cbo, MultiColumnDataBoundCombo).GridEX = gridEx
        End If
        e.EditControl = cbo

        ' Turning off auto-size lets the fill dock size the combo to the cell.
        cbo.AutoSize = False
        cbo.Dock = DockStyle.Fill
    End Sub

    Protected Sub EndCustomComboEdit(ByVal cbo As Janus.Windows.GridEX.EditControls.MultiColumnCombo, ByVal e As Janus.Windows.GridEX.EndCustomEditEventArgs, Optional ByVal alternateFieldName As String = Nothing)
        Dim dataBoundCbo As Boolean = TypeOf cbo Is MultiColumnDataBoundCombo
        If dataBoundCbo Then
            ' The data-bound combo refreshes its value before that value is compared below.
            CType(cbo, MultiColumnDataBoundCombo).UpdateData()
        End If

        If alternateFieldName Is Nothing Then
            ' Se il valore e cambiato lo trasferisco alla griglia
            If Not Object.Equals(cbo.Value, e.Value) Then
                If (TypeOf cbo Is NumericMultiColumnCombo) Then
                    Dim d As String = CType(cbo.Value, String)
                    ' A numeric combo's value is parsed into the cell as a Decimal. Text that
                    ' fails to parse, such as "abc", leaves e.Value set to 0.
                    Decimal.TryParse(d, e.Value)
                Else
                    e.Value = cbo.Value
                End If
                e.DataChanged = True
            End If
        Else
            If (e.Row IsNot Nothing) AndAlso (e.Row.DataRow IsNot Nothing) Then
                Dim dRow As DataRowView = e.Row.DataRow
                ' Only new rows or rows still attached to a table are written. A detached row that
                ' is not new is skipped.
                If dRow.IsNew OrElse dRow.Row.RowState <> DataRowState.Detached Then
                    If cbo.Value IsNot dRow.Item(alternateFieldName) Then
                        ' The cell takes the combo's text when that text differs from the cell, or
                        ' when a data-bound combo has ForceUpdateData set. The flag is then
                        ' cleared, so it forces exactly one write.
                        If e.Value.ToString <> cbo.Text OrElse (dataBoundCbo AndAlso CType(cbo, MultiColumnDataBoundCombo).ForceUpdateData) Then
                            e.DataChanged = True
                            e.Value = cbo.Text
                            If (dataBoundCbo) Then
                                CType(cbo, MultiColumnDataBoundCombo).ForceUpdateData = False
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    Protected Sub SetTextProperty(ByVal control As Control, ByVal value As Object)
        ' A database null shows as an empty string, and any other value is assigned through
        ' implicit conversion to text.
        If value IsNot DBNull.Value Then
            control.Text = value
        Else
            control.Text = ""
        End If
    End Sub

End Class
End Namespace
