' Lets the user pick, create, rename, delete, save and mark as preferred the saved grid layouts
' ("views") for one feature, using a tree of view names bound to the grid assigned through Grid.
' LoadViews must run first, after Grid is set. It filters the Viste data, fills the tree, loads
' each stored layout into the grid and applies the preferred one. The command handlers then edit
' the shared DataView rows, which are found by the Id kept in each node's Tag, and save them
' through UpdateChanges. ShowData switches the grid layout and raises ViewsLoaded.
Imports Janus.Windows.GridEX
Imports Lanterex.Data
Imports Lanterex.Tools

Namespace Forms
Public Class ViewsManager

    Inherits UserControl

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Dock = DockStyle.Fill

    End Sub

    ''' <summary>
    ''' Gives the name shown on the selected node, or Nothing when no node is selected.
    ''' </summary>
    Public ReadOnly Property CurrentSelection As String
        Get
            If tvwViews.SelectedNode IsNot Nothing Then
                Return tvwViews.SelectedNode.Text
            Else
                Return Nothing
            End If
        End Get
    End Property

    Public Event ViewsLoaded(currentViewName As String)

    ''' <summary>
    ''' Each node's ImageIndex holds these same values: 0 for a predefined view and 1 for a personal
    ''' one. The edit, remove and update checks read the view type back from ImageIndex.
    ''' </summary>
    Private Enum ViewType
        Predefinita = 0
        Personale = 1
    End Enum

    ''' <summary>
    ''' The view table, sorted by Id so that mDV.Find(node.Tag) can locate a node's row. It stays
    ''' Nothing until LoadViews runs, so every handler depends on that call.
    ''' </summary>
    Private mDV As DataView
    ''' <summary>
    ''' Holds the company id read during LoadViews, and AddNode stamps it on each new view row.
    ''' </summary>
    Private mActiveCompanyId As Integer = 0
#Region " Grid "
    Private mGridEX As GridEX
    Public Property Grid As GridEX
        Get
            Return mGridEX
        End Get
        Set(value As GridEX)
            mGridEX = value
        End Set
    End Property

    Private mTagFeature As String

    ''' <summary>
    ''' The button and the prior selection are recorded in MouseDown so that the Click handler can
    ''' tell a right click apart and notice a second click on a node that was already selected.
    ''' </summary>
    Private mMouseButton As MouseButtons
    Private mPreviousNode As TreeNode
    Private mReadOnly As Boolean

    Public Property [ReadOnly] As Boolean
        Get
            Return mReadOnly
        End Get
        Set(value As Boolean)
            mReadOnly = value
        End Set
    End Property

#End Region

    Public ReadOnly Property ActiveCompany As Integer
        Get
            Return mActiveCompanyId
        End Get
    End Property

    ''' <summary>
    ''' Rebuilds the tree and the grid's layout collection from scratch for one feature tag. When no
    ''' stored layout exists, it falls back to the grid's own structure. It then shows the selected
    ''' view.
    ''' </summary>
    Public Sub LoadViews(TagFeature As String, retrieveChildTables As Boolean)

        'impostiamo la vista 
        mDV = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Viste)

        ' Read again on every load, so views created afterwards carry the company that is active
        ' at this moment.
        mActiveCompanyId = GenericTools.DataProvider.ActiveCompanyId

        ' DataView.Find searches on the sort key, so this sort is required by every mDV.Find(Tag)
        ' call in the class.
        mDV.Sort = "Id ASC"

        mTagFeature = TagFeature

        ' Keeps the active user's views for this feature plus the shared ones whose IdUtente is
        ' null or '0'. For user 7 and tag "X" the filter reads "(IdUtente = '7' And TagFeature =
        ' 'X') Or (Isnull(IdUtente,'0') = '0' And TagFeature = 'X')".
        With mDV
            'visualizzo solo quelle definite da Utente e Feature
            .RowFilter = "(IdUtente = '" & GenericTools.ActiveUser.Id.ToString & "' And " _
                                         & "TagFeature = '" & mTagFeature.ToString _
                & "') Or " & "(Isnull(IdUtente,'0') = '0' And " & "TagFeature = '" & mTagFeature.ToString & "')"
        End With

        'carico il treeview
        tvwViews.BeginUpdate()
        tvwViews.Nodes.Clear()

        ' The structure and layouts are both cleared so that a new feature never keeps columns or
        ' views from the one loaded before.
        mGridEX.ClearStructure()


        '
        'tolgo i layout attuali
        '
        mGridEX.Layouts.Clear()

        Dim DRV As DataRowView
        Dim n As TreeNode
        Dim gxl As GridEXLayout
        Dim pn As TreeNode

        For Each DRV In mDV
            n = New TreeNode
            n.Tag = DRV("Id")
            n.Text = DRV("Nome")
            If CInt(DRV("Tipo")) = ViewType.Predefinita Then
                n.ImageIndex = 0
                n.SelectedImageIndex = 0
            ElseIf CInt(DRV("Tipo")) = ViewType.Personale Then
                n.ImageIndex = 1
                n.SelectedImageIndex = 1
            End If
            tvwViews.Nodes.Add(n)

            ' When several rows are flagged as preferred, each one is bolded, but pn ends up on
            ' the last of them, and that node is the one selected.
            If CBool(DRV("IsPreferita")) Then
                With New TreeItemState(n)
                    .Bold = True
                    pn = n
                End With
            End If

            If DRV("Layout") IsNot DBNull.Value Then
                gxl = GridEXLayout.FromXMLString(DRV("Layout"))
                ' Each layout is bound to the grid's current DataMember so that it can be applied
                ' to this grid.
                gxl.DataSource = mGridEX.DataMember
                mGridEX.Layouts.Add(gxl)
            End If
        Next

        tvwViews.EndUpdate()

        ' The preferred view is selected if there is one, otherwise the top node. With no rows at
        ' all, nothing is selected and ShowData raises ViewsLoaded with an empty name.
        If pn IsNot Nothing Then
            tvwViews.SelectedNode = pn
        ElseIf tvwViews.TopNode IsNot Nothing Then
            tvwViews.SelectedNode = tvwViews.TopNode
        End If

        '
        'se non ci sono layout li recupero
        '
        If mGridEX.Layouts.Count = 0 Then
            mGridEX.RetrieveStructure(retrieveChildTables)
        End If
        ShowData()

        mGridEX.Focus()

    End Sub

    Public Sub LoadViews(TagFeature As String)


        LoadViews(TagFeature, False)

    End Sub

    ''' <summary>
    ''' The Feature overloads pass the feature's Tag as text, so they behave exactly like the string
    ''' overloads.
    ''' </summary>
    Public Sub LoadViews(Feature As Features.Feature)
        LoadViews(Feature.Tag.ToString, False)
    End Sub

    Public Sub LoadViews(Feature As Features.Feature, retrieveChildTables As Boolean)
        LoadViews(Feature.Tag.ToString, retrieveChildTables)
    End Sub

    ''' <summary>
    ''' Sends each popup menu command, matched by its key, to the action of the same meaning.
    ''' </summary>
    Private Sub cmdManager_CommandClick(sender As Object, e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles cmdManager.CommandClick

        Select Case e.Command.Key
            Case "Remove"
                RemoveNode()
            Case "Rename"
                EditNode()
            Case "Add"
                AddNode()
            Case "Update"
                UpdateNode()
            Case "Default"
                SetDefaultView()
        End Select

    End Sub

    ''' <summary>
    ''' Toggles the preferred flag on the selected view. A bold node loses the flag. Any other node
    ''' takes the flag from the first bold node found and becomes the only preferred view. The row
    ''' change is saved in either case.
    ''' </summary>
    Private Sub SetDefaultView()

        Dim st As TreeItemState
        Dim n As TreeNode = tvwViews.SelectedNode

        If n IsNot Nothing Then
            ' Boldness is read from NodeFont, so the bold state in the tree stands for the
            ' IsPreferita value.
            If n.NodeFont IsNot Nothing AndAlso n.NodeFont.Bold Then
                'lo tolgo eventualmente
                n.NodeFont = New Font(tvwViews.Font, FontStyle.Regular)
                mDV(mDV.Find(n.Tag))("IsPreferita") = False
                UpdateChanges()
            Else
                'devo toglierla al vecchio e spostarla al nuovo
                tvwViews.BeginUpdate()

                For Each tmpNode As TreeNode In tvwViews.Nodes
                    If tmpNode.NodeFont IsNot Nothing AndAlso tmpNode.NodeFont.Bold Then
                        tmpNode.NodeFont = New Font(tmpNode.NodeFont, FontStyle.Regular)
                        mDV(mDV.Find(tmpNode.Tag))("IsPreferita") = False
                        Exit For
                    End If
                Next

                st = New TreeItemState(n)
                st.Bold = True

                mDV(mDV.Find(tvwViews.SelectedNode.Tag))("IsPreferita") = True

                tvwViews.EndUpdate()

                UpdateChanges()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Only personal views can be renamed. Turning on LabelEdit lets BeginEdit start, and
    ''' AfterLabelEdit switches it off again.
    ''' </summary>
    Private Sub EditNode()


        '
        'le viste predefinite non possono essere aggiornate!!!
        '
        If tvwViews.SelectedNode IsNot Nothing Then
            If tvwViews.SelectedNode.ImageIndex = ViewType.Personale Then
                tvwViews.LabelEdit = True
                tvwViews.SelectedNode.BeginEdit()
            Else
                MessageBox.Show("Non è possibile rinominare una vista predefinita.", _
                                "Operazione impossibile", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Deletes the selected personal view after confirmation, with No as the default button.
    ''' </summary>
    Private Sub RemoveNode()
        '
        'le viste predefinite non possono essere cancellate!!!
        '
        If tvwViews.SelectedNode IsNot Nothing Then
            If tvwViews.SelectedNode.ImageIndex = ViewType.Personale Then
                If MessageBox.Show("Confermi la cancellazione della vista personalizzata?", _
                                   "Cancellazione vista", MessageBoxButtons.YesNo, _
                                   MessageBoxIcon.Information, MessageBoxDefaultButton.Button2) = _
                              DialogResult.Yes Then

                    tvwViews.SuspendLayout()

                    With tvwViews.SelectedNode
                        '
                        'cancello
                        '
                        mDV.Delete(mDV.Find(.Tag))
                        '
                        'cancello il nodo dal treeview
                        '
                        .Remove()
                        ShowData()
                        'salvo la modifica
                        UpdateChanges()
                    End With

                    tvwViews.ResumeLayout()
                End If
            Else
                MessageBox.Show("Non è possibile cancellare una vista predefinita.", _
                                "Operazione impossibile", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Saves the grid's current layout into the selected personal view, both in the grid's layout
    ''' collection and in the Layout column of its row.
    ''' </summary>
    Private Sub UpdateNode()

        'le viste predefinite sono aggiornabili?
        'mah non lo so (penso di no)
        Dim n As TreeNode = tvwViews.SelectedNode

        If n IsNot Nothing Then
            If n.ImageIndex = ViewType.Personale Then

                Dim gxl As GridEXLayout = mGridEX.GetLayout
                ' Keying the captured layout by the node's Id makes it address the same entry in
                ' Layouts that ShowData applies for this node. That entry must already exist under
                ' this key.
                gxl.Key = n.Tag

                mGridEX.Layouts(gxl.Key).LayoutString = gxl.LayoutString

                mDV(mDV.Find(n.Tag))("Layout") = gxl.GetXmlString()

                'salvo la modifica
                UpdateChanges()

            Else
                MessageBox.Show("Non è possibile modificare una vista predefinita.", _
                                "Operazione impossibile", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Creates a personal view from the grid's current layout. It adds the view to the table, the
    ''' grid and the tree, then opens the name for editing at once.
    ''' </summary>
    Private Sub AddNode()
        '
        'creo una nuova vista personalizzata
        '
        Dim DR As DataRow
        DR = mDV.Table.NewRow
        DR("IdUtente") = GenericTools.ActiveUser.Id
        DR("IdCompany") = mActiveCompanyId
        DR("Tipo") = ViewType.Personale
        DR("TagFeature") = mTagFeature
        DR("Nome") = "nuova vista personale"
        DR("IsPreferita") = False

        'modifica per multilayout!!!
        Dim gxl As GridEXLayout = mGridEX.GetLayout
        ' The key is read from the new row before it is added to the table, so the Id column must
        ' already hold a value as soon as NewRow is called.
        gxl.Key = DR("Id")
        gxl.DataSource = mGridEX.DataMember
        mGridEX.Layouts.Add(gxl)

        DR("Layout") = gxl.GetXmlString()

        mDV.Table.Rows.Add(DR)

        Dim n As New TreeNode("nuova vista personale", ViewType.Personale, ViewType.Personale)
        n.Tag = DR("Id")
        tvwViews.Nodes.Add(n)
        tvwViews.SelectedNode = n

        tvwViews.LabelEdit = True
        tvwViews.SelectedNode.BeginEdit()
    End Sub

    ''' <summary>
    ''' Every change to a view row is saved through this one call for the Viste data.
    ''' </summary>
    Private Sub UpdateChanges()


        GenericTools.UpdateCompany(DataProvider.DataKeys.Viste)

    End Sub

#Region " Grid "

    ''' <summary>
    ''' Applies the layout stored under the selected node's Id when the grid has one, and reports
    ''' the view's name through ViewsLoaded. When there is no selection or no matching layout, the
    ''' current layout is left in place and an empty name is raised.
    ''' </summary>
    Private Sub ShowData()

        Dim n As TreeNode = tvwViews.SelectedNode
        Dim TmpVN As String = ""
        Dim key As String
        Cursor.Current = Cursors.WaitCursor

        If n IsNot Nothing Then
            key = n.Tag
            If mGridEX.Layouts.Contains(key) Then
                GenericTools.ShowMessage("Richiamo vista...")
                mGridEX.CurrentLayout = mGridEX.Layouts(key)
                TmpVN = n.Text
            End If
        End If


        RaiseEvent ViewsLoaded(TmpVN)


        Cursor.Current = Cursors.Default
        GenericTools.ShowMessage()

    End Sub

#End Region


#Region " Treeview "

    ''' <summary>
    ''' F2 and Delete act on the selected node, with the same type checks as the menu commands.
    ''' </summary>
    Private Sub tvwViews_KeyUp(sender As Object, e As KeyEventArgs) Handles tvwViews.KeyUp

        If e.KeyCode = Keys.F2 Then
            EditNode()
        ElseIf e.KeyCode = Keys.Delete Then
            RemoveNode()
        End If

    End Sub

    Private Sub tvwViews_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles tvwViews.MouseDown

        mPreviousNode = tvwViews.SelectedNode
        mMouseButton = e.Button
        ' The node under the pointer becomes selected before Click or MouseUp runs. Clicking on
        ' empty space selects Nothing.
        tvwViews.SelectedNode = tvwViews.GetNodeAt(e.X, e.Y)

    End Sub

    Private Sub tvwViews_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles tvwViews.MouseUp

        ' The menu is shown only on a right click, when the control is not read-only and the grid
        ' has a data source.
        If e.Button = MouseButtons.Right AndAlso Not [ReadOnly] AndAlso Grid.DataSource IsNot Nothing Then
            '
            'default
            '
            If tvwViews.SelectedNode IsNot Nothing Then
                If tvwViews.SelectedNode.NodeFont IsNot Nothing AndAlso tvwViews.SelectedNode.NodeFont.Bold Then
                    mnuViews.Commands("Default").Text = "Disattiva vista predefinita"
                Else
                    mnuViews.Commands("Default").Text = "Imposta vista predefinita"
                End If
                mnuViews.Commands("Default").Enabled = Janus.Windows.UI.InheritableBoolean.True
            Else
                mnuViews.Commands("Default").Enabled = Janus.Windows.UI.InheritableBoolean.False
            End If

            '
            'update/remove/rename
            '
            If tvwViews.SelectedNode IsNot Nothing AndAlso tvwViews.SelectedNode.ImageIndex <> ViewType.Predefinita Then
                mnuViews.Commands("Remove").Enabled = Janus.Windows.UI.InheritableBoolean.True
                mnuViews.Commands("Rename").Enabled = Janus.Windows.UI.InheritableBoolean.True
                mnuViews.Commands("Update").Enabled = Janus.Windows.UI.InheritableBoolean.True
            Else
                mnuViews.Commands("Remove").Enabled = Janus.Windows.UI.InheritableBoolean.False
                mnuViews.Commands("Rename").Enabled = Janus.Windows.UI.InheritableBoolean.False
                mnuViews.Commands("Update").Enabled = Janus.Windows.UI.InheritableBoolean.False
            End If

            '
            'mostra popup
            '
            mnuViews.Show()

        End If

    End Sub

    ''' <summary>
    ''' Saves the edited name to the view row. When Label is Nothing, which means the edit was
    ''' cancelled or left unchanged, the current text is saved again.
    ''' </summary>
    Private Sub tvwViews_AfterLabelEdit(sender As Object, e As NodeLabelEditEventArgs) Handles tvwViews.AfterLabelEdit


        Dim tmpLabel As String

        If e.Label Is Nothing Then
            tmpLabel = e.Node.Text
        Else
            tmpLabel = e.Label
        End If

        tvwViews.LabelEdit = False

        '
        'aggiorno il nome della vista solo se non supera i 35 caratteri
        '
        If tmpLabel IsNot Nothing Then
            ' Names longer than 35 characters are rejected. The edit is cancelled and then
            ' reopened so the user can shorten the name. For example, a 36-character name never
            ' reaches the row.
            If tmpLabel.Length > 35 Then
                e.CancelEdit = True
                MessageBox.Show("Il nome della vista personalizzata non può superare i 35 caratteri.", _
                                "Nome troppo lungo", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                tvwViews.LabelEdit = True
                e.Node.BeginEdit()
                Return
            End If

            mDV(mDV.Find(e.Node.Tag))("Nome") = tmpLabel

            'salvo la modifica
            UpdateChanges()
            RaiseEvent ViewsLoaded(tmpLabel)
        End If

    End Sub

    Private Sub tvwViews_Click(sender As Object, e As EventArgs) Handles tvwViews.Click

        ' Right clicks are left to MouseUp. A left click on a personal node that was already
        ' selected turns on LabelEdit so that the tree can start a rename. Any other click shows
        ' that node's view.
        If mMouseButton <> MouseButtons.Right Then
            If mPreviousNode Is tvwViews.SelectedNode AndAlso tvwViews.SelectedNode IsNot Nothing AndAlso tvwViews.SelectedNode.ImageIndex = ViewType.Personale Then
                tvwViews.LabelEdit = True
            Else
                ShowData()
            End If
        End If

    End Sub

#End Region

End Class
End Namespace
