' Lists the saved grid layouts ("views") of one feature in a tree, loads each into the GridEX
' layout collection, and lets the user switch, add, rename, update, delete and mark a preferred
' view, writing every change into the Viste data view and persisting it through UpdateChanges. It
' also drives the quick-filter panels (period radio buttons, a value-list combo and a
' parent-relation combo), which build one filter condition on the grid's root table and save the
' resulting layout in the feature's QuickProperties. Callers set Grid, then call a LoadViews
' overload taking a Feature, since LoadViews reads mFeature.QuickProperties. LoadViews fills the
' tree and then either restores the saved quick layout or shows the selected view before preparing
' the panels. ViewsLoaded reports the name of what the grid currently shows.
Option Explicit On

Imports System.ComponentModel
Imports System.Linq
Imports System.Xml.Serialization
Imports Lanterex.Tools
Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Janus.Windows.Common
Imports Janus.Data
Imports Janus.Windows.EditControls
Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls
Imports Janus.Windows.UI.CommandBars
Imports Janus.Windows.UI.Dock
Imports TreeItemState

Namespace Forms
Public Class ViewsManagerEx

#Region " Private Fields "

    ''' <summary>
    ''' Each value is stored as the Tag of one period radio button and copied into the date
    ''' QuickProperty's Value. QuickFilterPanelsSetup maps a stored value back to a checked option,
    ''' treating 0 like Tutti.
    ''' </summary>
    Private Enum Periodo
        Tutti = 1
        MeseCorrente = 2
        MeseScorso = 3
        AnnoCorrente = 4
        AnnoScorso = 5
        DaA = 6
    End Enum

    ''' <summary>
    ''' The ordinal doubles as the tree image index (Predefinita = 0, Personale = 1). Node
    ''' ImageIndex is later compared with these values to allow rename, delete and update only on
    ''' Personale views.
    ''' </summary>
    Private Enum ViewType
        Predefinita
        Personale
    End Enum

    ''' <summary>
    ''' Sorted by Id in LoadViews, so Find(node.Tag) locates a view's row by the Id stored in the
    ''' node Tag.
    ''' </summary>
    Private mDV As DataView
    Private mActiveCompanyId As Integer = 0
    ''' <summary>
    ''' Recorded on MouseDown and read in the Click handler, so a right click selects a node without
    ''' switching the grid layout.
    ''' </summary>
    Private mMouseButton As MouseButtons
    Private mPreviousNode As TreeNode
    Private mGridEX As GridEX
    ''' <summary>
    ''' Used both in the row filter of LoadViews and as TagFeature of rows created by AddNode.
    ''' </summary>
    Private mTagFeature As String
    Private mFeature As Feature
    ''' <summary>
    ''' One dialog instance is reused, so its Da and A values persist between uses and feed the
    ''' custom date range in QuickFilterApply.
    ''' </summary>
    Private mDaA As New DaA
#End Region

    ''' <summary>
    ''' Receives the selected view's name, "filtro rapido" while a quick filter is active, or an
    ''' empty string when nothing applies.
    ''' </summary>
    Public Delegate Sub ViewsLoadedEventHandler(ByVal currentViewName As String)
    Public Event ViewsLoaded As ViewsLoadedEventHandler
    Private mCurrentSelection As String

    Public ReadOnly Property CurrentSelection() As String
        Get
            Return Me.mCurrentSelection
        End Get
    End Property


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Dock = DockStyle.Fill
        ' These tags carry the Periodo value that QuickFilterClick stores in the feature's date
        ' QuickProperty.
        optPeriodoAnnoCorrente.Tag = Periodo.AnnoCorrente
        optPeriodoAnnoScorso.Tag = Periodo.AnnoScorso
        optPeriodoDaA.Tag = Periodo.DaA
        optPeriodoMeseCorrente.Tag = Periodo.MeseCorrente
        optPeriodoMeseScorso.Tag = Periodo.MeseScorso
        optPeriodoTutti.Tag = Periodo.Tutti

    End Sub

#Region " Properties "

    Private mReadOnly As Boolean
    Public Property Grid() As GridEX
        Get
            Return Me.mGridEX
        End Get
        Set(ByVal value As GridEX)
            Me.mGridEX = value
        End Set
    End Property

    Public Property [ReadOnly]() As Boolean
        Get
            Return Me.mReadOnly
        End Get
        Set(ByVal value As Boolean)
            Me.mReadOnly = value
        End Set
    End Property

    ''' <summary>
    ''' Captured from the data provider at each LoadViews call and written into IdCompany of new
    ''' views.
    ''' </summary>
    Public ReadOnly Property ActiveCompany() As Integer
        Get
            Return mActiveCompanyId
        End Get
    End Property

#End Region

#Region " Private Methods "

    ''' <summary>
    ''' Rebuilds the tree and the grid layouts from scratch, then chooses what the grid shows and
    ''' prepares the quick-filter panels. Needs Grid assigned and mFeature set by a Feature overload
    ''' beforehand.
    ''' </summary>
    Public Overloads Sub LoadViews(ByVal TagFeature As String, ByVal retrieveChildTables As Boolean)
        Me.mDV = GenericTools.DataProvider.GetData(DataKeys.Viste)
        Me.mActiveCompanyId = GenericTools.DataProvider.ActiveCompanyId

        Me.mDV.Sort = "Id ASC"
        Me.mTagFeature = TagFeature
        ' Example: user Id 7 and tag "Orders" keep rows of user 7 for Orders plus Orders rows
        ' whose IdUtente is null or '0', so shared and personal views appear together.
        Me.mDV.RowFilter = String.Concat("(IdUtente = '", GenericTools.ActiveUser.Id.ToString,
                                   "' And TagFeature = '",
                                   Me.mTagFeature.ToString,
                                   "') Or (Isnull(IdUtente,'0') = '0' And TagFeature = '",
                                   Me.mTagFeature.ToString,
                                   "')")
        Dim selectedNode As TreeNode = Nothing
        ' Existing nodes, grid structure and layouts are cleared first, so a reload doesn't add a
        ' second layout under a key that is already present.
        Me.tvwViews.BeginUpdate()
        Me.tvwViews.Nodes.Clear()
        Me.mGridEX.ClearStructure()
        Me.mGridEX.Layouts.Clear()
        For Each drv As DataRowView In Me.mDV
            Dim node As New TreeNode
            ' The row Id in Tag is the link between node, mDV row (via Find) and grid layout key
            ' (looked up in ShowData).
            node.Tag = drv("Id")
            node.Text = CStr(drv("Nome"))
            ' A Tipo other than 0 or 1 leaves the node with the default image index.
            If CInt(drv("Tipo")) = ViewType.Predefinita Then
                node.ImageIndex = ViewType.Predefinita
                node.SelectedImageIndex = ViewType.Predefinita
            ElseIf CInt(drv("Tipo")) = ViewType.Personale Then
                node.ImageIndex = ViewType.Personale
                node.SelectedImageIndex = ViewType.Personale
            End If
            Me.tvwViews.Nodes.Add(node)
            ' When several rows are marked IsPreferita, the last one met in Id order becomes the
            ' node selected below. Each marked node is shown bold.
            If CBool(drv("IsPreferita")) Then
                Dim nodeState As New TreeItemState(node)
                nodeState.Bold = True
                selectedNode = node
            End If
            If drv("Layout") IsNot DBNull.Value Then
                ' Stored layouts are loaded with ColumnAutoResize forced to False by plain text
                ' replacement in the XML. The layout's own key comes from the XML, which AddNode
                ' and UpdateNode set to the row Id.
                Dim muleLayout As GridEXLayout = GridEXLayout.FromXMLString(drv("Layout").ToString.Replace("<ColumnAutoResize>True</ColumnAutoResize>", "<ColumnAutoResize>False</ColumnAutoResize>"))
                muleLayout.DataSource = Me.mGridEX.DataMember

                Me.mGridEX.Layouts.Add(muleLayout)
            End If
        Next
        Me.tvwViews.EndUpdate()
        ' The preferred view is selected, otherwise the top node, otherwise nothing. ShowData
        ' below reads this selection.
        If selectedNode IsNot Nothing Then
            Me.tvwViews.SelectedNode = selectedNode
        Else
            If tvwViews.TopNode IsNot Nothing Then
                Me.tvwViews.SelectedNode = tvwViews.TopNode
            End If
        End If
        Dim readyToFilter As Boolean = False
        ' A quick layout saved in the feature wins over any view. It becomes current under the key
        ' "QuickLayout", the tree selection is cleared, and readyToFilter stays False, so the
        ' panel setup restores the controls without applying the filter again.
        If Me.mFeature.QuickProperties IsNot Nothing AndAlso Me.mFeature.QuickProperties.Contains("QuickLayout") Then
            Dim l As GridEXLayout = GridEXLayout.FromXMLString(Me.mFeature.QuickProperties("QuickLayout").ToString.Replace("<ColumnAutoResize>True</ColumnAutoResize>", "<ColumnAutoResize>False</ColumnAutoResize>"))
            l.Key = "QuickLayout"
            l.DataSource = Me.mGridEX.DataMember
            Me.mGridEX.Layouts.Add(l)
            Me.mGridEX.CurrentLayout = l
            Me.tvwViews.SelectedNode = Nothing
            Me.mCurrentSelection = "filtro rapido"
            RaiseEvent ViewsLoaded(CurrentSelection)

        Else
            ' With no stored layouts at all, the grid takes its structure from its data source so
            ' that columns still appear.
            If Me.mGridEX.Layouts.Count = 0 Then
                Me.mGridEX.RetrieveStructure(retrieveChildTables)
            End If

            ShowData()
            readyToFilter = True
        End If
        QuickFilterPanelsSetup(readyToFilter)
        UpdateToolbar()
        Me.mGridEX.Focus()
    End Sub

        ''' <summary>
        ''' Leaves mFeature as it was, so a Feature must have been loaded earlier for the
        ''' quick-filter steps to work.
        ''' </summary>
        Public Overloads Sub LoadViews(ByVal TagFeature As String)
            LoadViews(TagFeature, False)
        End Sub

    ''' <summary>
    ''' Sets mFeature before delegating, because the main overload reads its QuickProperties and
    ''' passes it to QuickFilterPanelsSetup.
    ''' </summary>
    Public Overloads Sub LoadViews(ByVal Feature As Feature)

        Me.mFeature = Feature

        LoadViews(Feature.Tag.ToString(), False)
    End Sub
    Public Overloads Sub LoadViews(ByVal Feature As Feature, ByVal retrieveChildTables As Boolean)

        Me.mFeature = Feature

        LoadViews(Feature.Tag.ToString(), retrieveChildTables)
    End Sub


    ''' <summary>
    ''' Gestione degli eventi di comando scaturiti dalla toolbar locale
    ''' alla gestione della vista dedicata. 
    ''' </summary>
    ''' <param name="sender">Indica l'oggetto UiCommandManager generato dalla toolbar del pannello</param>
    ''' <param name="e">Comando originato dalla toolbar interna al pannello.</param>
    Private Sub cmdManager_CommandClick(sender As Object,
                                        e As CommandEventArgs) Handles cmdManager.CommandClick,
                                                                       UiCommandManager1.CommandClick

        'Se nessuna vista è caricata, esce senza fare nulla!
        If Me.mDV Is Nothing Then
            Beep()
            Exit Sub
        End If

        ' Both command managers share this dispatch, and each command is matched by its key.
        Select Case e.Command.Key
            Case Me.cmdDelete.Key
                Me.RemoveNode()
                Exit Sub

            Case Me.cmdRename.Key
                Me.EditNode()
                Exit Sub

            Case Me.cmdNuova.Key
                Me.AddNode()
                Exit Sub

            Case Me.cmdUpdate.Key
                Me.UpdateNode()
                Exit Sub

            Case Me.cmdDefault.Key
                Me.SetDefaultView()
                Exit Sub

        End Select

    End Sub

    ''' <summary>
    ''' Imposta la vista corrente come quella predefinita.
    ''' </summary>
    Private Sub SetDefaultView()
        ' Toggles the preferred flag. A selected node that is already bold is cleared. Otherwise
        ' the first other bold node is cleared, the selected one is made bold, IsPreferita is set
        ' on its row and the change is saved.
        Dim selectedNode As TreeNode = Me.tvwViews.SelectedNode
        If selectedNode Is Nothing Then
            Exit Sub
        End If
        If selectedNode.NodeFont IsNot Nothing AndAlso selectedNode.NodeFont.Bold Then
            selectedNode.NodeFont = New Font(Me.tvwViews.Font, FontStyle.Regular)
            ' Only the bold font and IsPreferita are changed in this branch. The method returns
            ' before UpdateChanges.
            Me.mDV(Me.mDV.Find(selectedNode.Tag))("IsPreferita") = False
            Exit Sub
        End If
        Me.tvwViews.BeginUpdate()
        For Each node As TreeNode In Me.tvwViews.Nodes
            If node.NodeFont IsNot Nothing AndAlso node.NodeFont.Bold Then
                node.NodeFont = New Font(node.NodeFont, FontStyle.Regular)
                Me.mDV(Me.mDV.Find(node.Tag))("IsPreferita") = False
                Exit For
            End If
        Next
        Dim nodeState As New TreeItemState(selectedNode)
        nodeState.Bold = True
        Me.mDV(Me.mDV.Find(Me.tvwViews.SelectedNode.Tag))("IsPreferita") = True
        Me.tvwViews.EndUpdate()
        Me.UpdateChanges()

    End Sub

    ''' <summary>
    ''' Entra in modalità di modifica del nodo selezionato.
    ''' </summary>
    Private Sub EditNode()
        ' Only Personale views can be renamed. LabelEdit is switched on just for this edit and
        ' switched off again in AfterLabelEdit.
        If Me.tvwViews.SelectedNode Is Nothing Then
            Exit Sub
        End If
        If Me.tvwViews.SelectedNode.ImageIndex = ViewType.Personale Then
            Me.tvwViews.LabelEdit = True
            Me.tvwViews.SelectedNode.BeginEdit()
        Else
            MessageBox.Show("Non è possibile rinominare una vista predefinita.", "Operazione impossibile", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Sub
    Private Sub RemoveNode()
        If Me.tvwViews.SelectedNode Is Nothing Then
            Exit Sub
        End If
        ' The confirmation defaults to Button2 (No). After the row and the node are removed,
        ' ShowData applies whatever node the tree selects next, quick filters are reset, the
        ' deletion is saved and the toolbar refreshed.
        If Me.tvwViews.SelectedNode.ImageIndex = ViewType.Personale Then
            If MessageBox.Show(String.Format("Confermi la cancellazione della vista [{0}]?", Me.tvwViews.SelectedNode.Text), "Cancellazione vista", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                Me.tvwViews.SuspendLayout()
                Dim selectedNode As TreeNode = Me.tvwViews.SelectedNode
                ' The row is found through the node Tag before the node is removed, while the node
                ' is still available.
                Me.mDV.Delete(Me.mDV.Find(selectedNode.Tag))
                selectedNode.Remove()
                ShowData()
                QuickFilterPanelsReset()
                UpdateChanges()
                UpdateToolbar()
                Me.tvwViews.ResumeLayout()
            End If
        Else
            MessageBox.Show("Non è possibile cancellare una vista predefinita.", "Operazione impossibile", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Sub
    ''' <summary>
    ''' Replaces a personal view's stored state with what the grid shows now. The current layout is
    ''' keyed by the view Id, copied into the matching entry of the grid's Layouts, and its XML is
    ''' written into the row's Layout column.
    ''' </summary>
    Private Sub UpdateNode()
        Dim selectedNode As TreeNode = Me.tvwViews.SelectedNode
        If selectedNode Is Nothing Then
            Exit Sub
        End If
        If selectedNode.ImageIndex = ViewType.Personale Then

            Dim aGridEXLayout As GridEXLayout = Me.mGridEX.GetLayout
            aGridEXLayout.Key = CStr(selectedNode.Tag)
            ' Expects a layout with this key to exist already, as loaded by LoadViews or created
            ' by AddNode.
            Me.mGridEX.Layouts(aGridEXLayout.Key).LayoutString = aGridEXLayout.LayoutString
            Me.mDV(Me.mDV.Find(selectedNode.Tag))("Layout") = aGridEXLayout.GetXmlString
            UpdateChanges()
        Else
            MessageBox.Show("Non è possibile modificare una vista predefinita.", "Operazione impossibile", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Sub
    ''' <summary>
    ''' Creates a personal view from the grid's current layout. Id is read before the row is added,
    ''' so the table must supply it on NewRow. That value keys the layout, the node Tag and later
    ''' every Find.
    ''' </summary>
    Private Sub AddNode()
        Dim aRow As DataRow = Me.mDV.Table.NewRow
        aRow("IdUtente") = GenericTools.ActiveUser.Id
        aRow("IdCompany") = Me.mActiveCompanyId
        aRow("Tipo") = ViewType.Personale
        aRow("TagFeature") = Me.mTagFeature
        aRow("Nome") = "nuova vista personale"
        aRow("IsPreferita") = False

        Dim newLayout As GridEXLayout = Me.mGridEX.GetLayout
        newLayout.Key = CStr(aRow("Id"))
        newLayout.DataSource = Me.mGridEX.DataMember
        Me.mGridEX.Layouts.Add(newLayout)
        aRow("Layout") = newLayout.GetXmlString

        'aggiunge la riga alla datView
        Me.mDV.Table.Rows.Add(aRow)

        'aggiunge il nodo corrispondente alla TreeXView
        Dim newNode As New TreeNode("nuova vista personale", ViewType.Personale, ViewType.Personale)
        newNode.Tag = aRow("Id")
        Me.tvwViews.Nodes.Add(newNode)
        Me.tvwViews.SelectedNode = newNode
        'attiva la procedura di editazione
        Me.tvwViews.LabelEdit = True
        Me.tvwViews.SelectedNode.BeginEdit()

    End Sub

    ''' <summary>
    ''' Saves the Viste data through GenericTools.UpdateCompany, passed as a one-element DataKeys
    ''' array. Add, rename, update, delete and the preferred flag all persist through this call.
    ''' </summary>
    Private Sub UpdateChanges()
        'tutte le viste appartengono all'utente corrente e non alla company quindi non hanno un vincolo di integrità con le company
        'l'aggiornamento dettagliato viene quindi effettuato nelle varie procedure come aggiunta, modifica ed eliminazione.
        Dim dkList(0) As DataKeys
        dkList(0) = DataKeys.Viste
        'Saving and updating caches
        GenericTools.UpdateCompany(dkList)

    End Sub

    ''' <summary>
    ''' Makes the layout keyed by the selected node's Tag current and publishes the node text
    ''' through ViewsLoaded. Without a selection, or without a layout for that key, the grid is left
    ''' as it is and an empty name is raised.
    ''' </summary>
    Private Sub ShowData()

        Dim muleNode As TreeNode = Me.tvwViews.SelectedNode
        Dim layoutName As String = ""

        Cursor.Current = Cursors.WaitCursor
        If muleNode IsNot Nothing Then
            'Return the view key
            Dim key As String = CStr(muleNode.Tag)
            If Me.mGridEX.Layouts.Contains(key) Then
                Lanterex.Tools.GenericTools.ShowMessage("Richiamo vista...")
                ' When the chosen layout is already current, clearing CurrentLayout first makes
                ' the following assignment a change from Nothing rather than a same-value set.
                If Me.mGridEX.CurrentLayout Is Me.mGridEX.Layouts(key) Then Me.mGridEX.CurrentLayout = Nothing

                Me.mGridEX.CurrentLayout = Me.mGridEX.Layouts(key)

                layoutName = muleNode.Text
            End If
        End If
        Me.mCurrentSelection = layoutName
        RaiseEvent ViewsLoaded(CurrentSelection)
        Cursor.Current = Cursors.Default
        Lanterex.Tools.GenericTools.ShowMessage()
    End Sub
#End Region

#Region " Events Handlers "

    ''' <summary>
    ''' F2 renames and Delete removes, using the same checks as the toolbar commands.
    ''' </summary>
    Private Sub tvwViews_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tvwViews.KeyUp
        Select Case e.KeyCode
            Case Keys.F2
                Me.EditNode()
            Case Keys.Delete
                Me.RemoveNode()
        End Select
    End Sub

    ''' <summary>
    ''' Seleziona il nodo che viene cliccato
    ''' </summary>
    Private Sub tvwViews_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvwViews.MouseDown
        'Stabilisce quale è il nodo corrente se esiste almeno un nodo sotto il puntatore del mouse altrimenti lo annulla

        Me.mPreviousNode = Me.tvwViews.SelectedNode
        Me.mMouseButton = e.Button
        ' GetNodeAt returns Nothing over empty space, so clicking beside the nodes clears the
        ' selection. The following Click then makes ShowData report an empty name.
        Me.tvwViews.SelectedNode = Me.tvwViews.GetNodeAt(e.X, e.Y)

    End Sub
    Private Sub tvwViews_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvwViews.MouseUp

    End Sub
    ''' <summary>
    ''' e.Label is Nothing when the user leaves the text unchanged or cancels, so the current node
    ''' text is used instead. Names longer than 35 characters are refused and editing restarts.
    ''' </summary>
    Private Sub tvwViews_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.NodeLabelEditEventArgs) Handles tvwViews.AfterLabelEdit
        Dim label As String
        If e.Label Is Nothing Then
            label = e.Node.Text
        Else
            label = e.Label
        End If
        'Disattiva la procedura di editazione se attiva
        Me.tvwViews.LabelEdit = False
        If label IsNot Nothing Then
            If label.Length > 35 Then
                e.CancelEdit = True
                MessageBox.Show("Il nome della vista personalizzata non può superare i 35 caratteri.", "Nome troppo lungo", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                e.Node.BeginEdit()
            Else
                'aggiorna la datView che verrà salvata nel DB
                Me.mDV(Me.mDV.Find(e.Node.Tag))("Nome") = label
                'Salvataggio dati su DB
                Me.UpdateChanges()

                ' The Click handler reapplies the view and resets quick filters. ShowData reads
                ' node Text, which still holds the old name during this event, so the selection is
                ' set to the new label and ViewsLoaded is raised a second time.
                Me.tvwViews_Click(Me.tvwViews, New EventArgs())
                Me.mCurrentSelection = label
                RaiseEvent ViewsLoaded(CurrentSelection)
            End If
        End If

    End Sub
    Private Sub tvwViews_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tvwViews.DoubleClick
    End Sub
    ''' <summary>
    ''' A left click resets the quick filters and shows the selected view. A right click, as
    ''' recorded on MouseDown, does nothing.
    ''' </summary>
    Private Sub tvwViews_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tvwViews.Click
        'Mostra la vista associata 
        If Me.mMouseButton = Windows.Forms.MouseButtons.Right Then
            'no actions
        Else
            Me.QuickFilterPanelsReset()
            ShowData()
            UpdateToolbar()
        End If
    End Sub

    ''' <summary>
    ''' Runs only when the control is editable and the grid has a data source; otherwise the
    ''' commands keep their previous state. Default needs a selection. Delete, rename and update
    ''' need a node whose image is not Predefinita. New is never changed here.
    ''' </summary>
    Private Sub UpdateToolbar()
        If Not Me.[ReadOnly] AndAlso Me.Grid.DataSource IsNot Nothing Then
            If tvwViews.SelectedNode IsNot Nothing Then
                Me.cmdDefault.Enabled = Janus.Windows.UI.InheritableBoolean.True
            Else
                Me.cmdDefault.Enabled = Janus.Windows.UI.InheritableBoolean.False
            End If
            If Me.tvwViews.SelectedNode IsNot Nothing AndAlso Me.tvwViews.SelectedNode.ImageIndex <> ViewType.Predefinita Then
                Me.cmdDelete.Enabled = Janus.Windows.UI.InheritableBoolean.True
                Me.cmdRename.Enabled = Janus.Windows.UI.InheritableBoolean.True
                Me.cmdUpdate.Enabled = Janus.Windows.UI.InheritableBoolean.True
            Else
                Me.cmdDelete.Enabled = Janus.Windows.UI.InheritableBoolean.False
                Me.cmdRename.Enabled = Janus.Windows.UI.InheritableBoolean.False
                Me.cmdUpdate.Enabled = Janus.Windows.UI.InheritableBoolean.False
            End If
        End If
    End Sub
#End Region


#Region "Quick filters"

    ''' <summary>
    ''' Handlers are detached while the controls return to their neutral values, so the resets don't
    ''' trigger QuickFilterClick. QuickLayout is removed so the next LoadViews shows a stored view
    ''' instead of the quick layout.
    ''' </summary>
    Friend Sub QuickFilterPanelsReset()
        QuickFilterToggleEventHandlers()
        optPeriodoTutti.Checked = True
        cboStato.SelectedValue = Nothing
        cboRelation.SelectedValue = Nothing
        If mFeature.QuickProperties IsNot Nothing Then mFeature.QuickProperties.Remove("QuickLayout")
        QuickFilterToggleEventHandlers()
    End Sub

    ''' <summary>
    ''' The Static flag starts True, so calls alternate between detach and attach: the first call
    ''' removes handlers that were never added, and the second adds them. Callers use the calls in
    ''' pairs around their work, so handlers are attached after the first pair and absent before it.
    ''' </summary>
    Private Sub QuickFilterToggleEventHandlers()

        Static duckDuck As Boolean = True

        If Not duckDuck Then
            AddHandler cboRelation.SelectedValueChanged, AddressOf QuickFilterClick
            AddHandler cboStato.SelectedValueChanged, AddressOf QuickFilterClick
            AddHandler optPeriodoAnnoCorrente.Click, AddressOf QuickFilterClick
            AddHandler optPeriodoAnnoScorso.Click, AddressOf QuickFilterClick
            AddHandler optPeriodoDaA.Click, AddressOf QuickFilterClick
            AddHandler optPeriodoMeseCorrente.Click, AddressOf QuickFilterClick
            AddHandler optPeriodoMeseScorso.Click, AddressOf QuickFilterClick
            AddHandler optPeriodoTutti.Click, AddressOf QuickFilterClick
        Else
            RemoveHandler cboRelation.SelectedValueChanged, AddressOf QuickFilterClick
            RemoveHandler cboStato.SelectedValueChanged, AddressOf QuickFilterClick
            RemoveHandler optPeriodoAnnoCorrente.Click, AddressOf QuickFilterClick
            RemoveHandler optPeriodoAnnoScorso.Click, AddressOf QuickFilterClick
            RemoveHandler optPeriodoDaA.Click, AddressOf QuickFilterClick
            RemoveHandler optPeriodoMeseCorrente.Click, AddressOf QuickFilterClick
            RemoveHandler optPeriodoMeseScorso.Click, AddressOf QuickFilterClick
            RemoveHandler optPeriodoTutti.Click, AddressOf QuickFilterClick
        End If
        duckDuck = Not duckDuck
    End Sub

    ''' <summary>
    ''' Opens only the panels that the feature's QuickProperties ask for, fills their controls from
    ''' the stored values, and applies the filter only when applyFilter is True and some value
    ''' differs from the neutral one. Needs the grid's DataSource to be a DataView.
    ''' </summary>
    Friend Sub QuickFilterPanelsSetup(Optional applyFilter As Boolean = True)
        If mFeature IsNot Nothing Then
            QuickFilterToggleEventHandlers()
            'imposta visibilità dei panels
            Dim panelPeriodoClosed As Boolean = True
            Dim panelStatoIsClosed As Boolean = True
            Dim panelRelationIsClosed As Boolean = True
            Dim panelVisteIsClosed As Boolean = False
            If mFeature.QuickProperties IsNot Nothing Then

                Dim e As IDictionaryEnumerator = Me.mFeature.QuickProperties.GetEnumerator()
                Do While e.MoveNext
                    Dim de As DictionaryEntry = CType(e.Current, DictionaryEntry)
                    ' The column is Nothing for keys such as "QuickLayout" that aren't table
                    ' columns. It is used only inside the QuickProperty branch.
                    Dim column As DataColumn = CType(Me.mGridEX.DataSource, DataView).Table.Columns(de.Key)
                    If TypeOf de.Value Is Feature.QuickProperty Then
                        Dim qp As Feature.QuickProperty = CType(de.Value, Feature.QuickProperty)

                        If column.DataType.UnderlyingSystemType Is GetType(Int32) Then

                            ' Integer columns whose caption starts with "Id" become the relation
                            ' filter. For example, caption "IdCustomer" titles the panel
                            ' "Customer".
                            If column.Caption.StartsWith("Id") Then
                                Me.panelRelation.Text = column.Caption.Substring(2)
                                panelRelationIsClosed = False
                                ' cerca la relazione relativa al campo e imposta la combo di conseguenza
                                Dim aDr As DataRelation = Nothing
                                For Each dr As DataRelation In CType(Me.mGridEX.DataSource, DataView).Table.ParentRelations
                                    ' Only the first child column of each parent relation is
                                    ' compared, and the first match wins.
                                    If dr.ChildColumns(0).ColumnName = column.Caption Then
                                        aDr = dr
                                        Exit For
                                    End If
                                Next

                                If aDr IsNot Nothing Then
                                    If qp.RowFilter IsNot String.Empty Then Me.cboRelation.DataSource = New DataView(aDr.ParentTable, qp.RowFilter, String.Empty, DataViewRowState.CurrentRows) Else Me.cboRelation.DataSource = New DataView(aDr.ParentTable)

                                    ' ValueMember and DisplayMember are both qp.DisplayMember, so
                                    ' SelectedValue is the display value, which QuickFilterApply
                                    ' compares with the MappedMember column.
                                    Me.cboRelation.ValueMember = qp.DisplayMember
                                    Me.cboRelation.DisplayMember = qp.DisplayMember
                                    Me.cboRelation.Tag = qp
                                Else
                                    Me.cboRelation.DataSource = Nothing
                                    Me.cboRelation.DisplayMember = String.Empty
                                    Me.cboRelation.Tag = Nothing
                                End If
                                Me.cboRelation.SelectedValue = qp.Value
                            Else
                                'VALUELIST 
                                If mGridEX.RootTable.Columns.Contains(column.Caption) AndAlso mGridEX.RootTable.Columns(column.Caption).HasValueList Then
                                    panelStatoIsClosed = False
                                    cboStato.Items.Clear()
                                    ' The leading item with a Nothing value stands for no filter,
                                    ' and btnClearComboStato returns to it by index 0.
                                    cboStato.Items.Add("- Tutti -", CObj(Nothing))
                                    For Each datoVl As GridEXValueListItem In mGridEX.RootTable.Columns(column.Caption).ValueList
                                        cboStato.Items.Add(datoVl.Text, datoVl.Value)

                                    Next
                                    If qp.Value Is Nothing Then cboStato.SelectedIndex = 0 Else cboStato.SelectedValue = qp.Value
                                    ' The column key kept in Tag is read by QuickFilterClick and
                                    ' QuickFilterApply to build the condition.
                                    cboStato.Tag = de.Key
                                End If

                            End If
                        ElseIf column.DataType.UnderlyingSystemType Is GetType(Date) OrElse column.DataType.UnderlyingSystemType Is GetType(DateTime) Then
                            panelPeriodoClosed = False
                            Me.optPeriodoTutti.Visible = True
                            Me.optPeriodoAnnoCorrente.Visible = True
                            Me.optPeriodoAnnoScorso.Visible = True
                            Me.optPeriodoDaA.Visible = True
                            Me.optPeriodoMeseCorrente.Visible = True
                            Me.optPeriodoMeseScorso.Visible = True
                            Me.Year.Visible = False
                            lblYear.Visible = False
                            ' The date column key kept in Tag is used to store the chosen period
                            ' and to build the Between condition.
                            Me.panelPeriodo.Tag = de.Key


                            ' A Value of Nothing converts to 0 and is handled like Tutti. Values
                            ' outside the enum leave the options as they are.
                            Select Case CType(qp.Value, Periodo)
                                Case Periodo.Tutti, 0
                                    optPeriodoTutti.Checked = True
                                Case Periodo.AnnoCorrente
                                    Me.optPeriodoAnnoCorrente.Checked = True
                                Case Periodo.AnnoScorso
                                    Me.optPeriodoAnnoScorso.Checked = True
                                Case Periodo.DaA
                                    Me.optPeriodoDaA.Checked = True
                                Case Periodo.MeseCorrente
                                    Me.optPeriodoMeseCorrente.Checked = True
                                Case Periodo.MeseScorso
                                    Me.optPeriodoMeseScorso.Checked = True
                            End Select


                        End If
                    End If
                Loop
                'Rilevamento per LibroGiornale, che non usa le proprietà di filtro rapido
            ElseIf TypeOf (Me.mFeature) Is LibroGiornale Then
                ' This feature uses only the Year selector of the period panel, and the period
                ' options are hidden.
                panelPeriodoClosed = False
                Me.optPeriodoTutti.Visible = False
                Me.optPeriodoAnnoCorrente.Visible = False
                Me.optPeriodoAnnoScorso.Visible = False
                Me.optPeriodoDaA.Visible = False
                Me.optPeriodoMeseCorrente.Visible = False
                Me.optPeriodoMeseScorso.Visible = False
                Me.Year.Tag = True
                Me.Year.Value = CType(Me.mFeature, LibroGiornale).Year
                Me.Year.Tag = False
                Me.Year.Visible = True
                lblYear.Visible = True
            End If
            ' Panels with no matching property stay closed. The Viste panel is always open.
            Me.panelPeriodo.Closed = panelPeriodoClosed
            Me.panelStato.Closed = panelStatoIsClosed
            Me.panelRelation.Closed = panelRelationIsClosed
            ' A section without a relation filter keeps no other section's contacts bound to the combo.
            If panelRelationIsClosed Then Me.cboRelation.DataSource = Nothing
            Me.panelViste.Closed = panelVisteIsClosed

            QuickFilterToggleEventHandlers()
            If applyFilter Then
                ' For example, an open period panel with Tutti checked and both combos empty
                ' applies nothing.
                If (Not Me.panelPeriodo.Closed AndAlso Not optPeriodoTutti.Checked) OrElse _
                     (Not Me.panelStato.Closed AndAlso cboStato.SelectedValue IsNot Nothing) OrElse _
                     (Not Me.panelRelation.Closed AndAlso cboRelation.SelectedValue IsNot Nothing) Then QuickFilterApply()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Radio buttons call this for unchecking too, and those calls are ignored. Choosing the custom
    ''' range opens the dialog, and Cancel leaves the stored value and filter unchanged. Otherwise
    ''' the new value is written into the matching QuickProperty before the filter is rebuilt.
    ''' </summary>
    Private Sub QuickFilterClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TypeOf sender Is UIRadioButton Then
            Dim rbClick As UIRadioButton = CType(sender, UIRadioButton)
            If Not rbClick.Checked OrElse (rbClick.Name = optPeriodoDaA.Name AndAlso Me.mDaA.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then Exit Sub
            CType(mFeature.QuickProperties(Me.panelPeriodo.Tag.ToString), Feature.QuickProperty).Value = rbClick.Tag
        ElseIf TypeOf (sender) Is UIComboBox Then
            Dim aCombo As UIComboBox = CType(sender, UIComboBox)
            If aCombo.Name = cboRelation.Name Then
                CType(mFeature.QuickProperties(CType(aCombo.Tag, Feature.QuickProperty).Key), Feature.QuickProperty).Value = aCombo.SelectedValue
            ElseIf aCombo.Name = cboStato.Name Then
                CType(mFeature.QuickProperties(aCombo.Tag.ToString), Feature.QuickProperty).Value = aCombo.SelectedValue
            End If
        End If
        QuickFilterApply()
    End Sub


    ''' <summary>
    ''' For LibroGiornale only the selected year is handed to the feature. Otherwise the period, the
    ''' value-list and the relation selections are combined with And into one filter condition on
    ''' the root table.
    ''' </summary>
    Private Sub QuickFilterApply()
        Lanterex.Tools.GenericTools.ShowMessage("Applico filtro rapido...")
        If TypeOf mFeature Is LibroGiornale Then
            CType(Me.mFeature, LibroGiornale).Year = Me.Year.Value
        Else
            Dim fg As New GridEXFilterCondition
            Dim fc As GridEXFilterCondition
            Dim dateFrom, dateTo As DateTime
            Dim logicOp As LogicalOperator

            ' When Tutti is checked, dateFrom stays at its default Date.MinValue, so no date
            ' condition is added. With month 3 current, MeseScorso spans day 1 of month 2 to the
            ' day before day 1 of month 3; in month 1, AddMonths(-1) moves into the previous year.
            If Not optPeriodoTutti.Checked Then
                If optPeriodoMeseCorrente.Checked Then
                    dateFrom = New Date(Now.Year, Now.Month, 1)
                    dateTo = New Date(Now.Year, Now.Month, 1).AddMonths(1).AddDays(-1)
                ElseIf optPeriodoMeseScorso.Checked Then
                    dateFrom = New Date(Now.AddMonths(-1).Year, Now.AddMonths(-1).Month, 1)
                    dateTo = New Date(Now.Year, Now.Month, 1).AddDays(-1)
                ElseIf optPeriodoAnnoCorrente.Checked Then
                    dateFrom = New Date(Now.Year, 1, 1)
                    dateTo = New Date(Now.Year, 12, 31)
                ElseIf optPeriodoAnnoScorso.Checked Then
                    dateFrom = New Date(Now.Year - 1, 1, 1)
                    dateTo = New Date(Now.Year - 1, 12, 31)
                ElseIf optPeriodoDaA.Checked Then
                    dateFrom = Me.mDaA.Da.Value
                    dateTo = Me.mDaA.A.Value
                Else
                    ' Reached only if no option is checked. The MinValue start then suppresses the
                    ' date condition below.
                    dateFrom = Date.MinValue
                    dateTo = Date.MaxValue
                End If
            End If
            ' The custom-range option shows the chosen dates while checked and goes back to its
            ' neutral caption otherwise.
            If Not optPeriodoDaA.Checked Then
                optPeriodoDaA.Text = "Da... a..."
            Else
                optPeriodoDaA.Text = String.Format("Dal {0} al {1}", dateFrom.ToShortDateString, dateTo.ToShortDateString)
            End If

            logicOp = LogicalOperator.None
            ' Date.MinValue marks an open period, so both Tutti and the fallback case skip the
            ' Between condition.
            If dateFrom <> Date.MinValue Then
                fc = New GridEXFilterCondition(Me.mGridEX.RootTable.Columns(Me.panelPeriodo.Tag.ToString), ConditionOperator.Between, dateFrom, dateTo)
                logicOp = LogicalOperator.And
                fg.AddCondition(logicOp, fc)

            End If
            If cboStato.SelectedValue IsNot Nothing Then
                ' Compares the column with the item's stored value, not its displayed text.
                fc = New GridEXFilterCondition(Me.mGridEX.RootTable.Columns(cboStato.Tag.ToString), ConditionOperator.Equal, cboStato.SelectedValue)
                logicOp = LogicalOperator.And
                fg.AddCondition(logicOp, fc)
            End If
            If cboRelation.SelectedValue IsNot Nothing Then
                fc = New GridEXFilterCondition(Me.mGridEX.RootTable.Columns(CType(cboRelation.Tag, Feature.QuickProperty).MappedMember), ConditionOperator.Equal, cboRelation.SelectedValue)
                logicOp = LogicalOperator.And
                fg.AddCondition(logicOp, fc)
            End If
            Cursor.Current = Cursors.WaitCursor
            ' The layout taken after this assignment is stored as XML under "QuickLayout", and
            ' LoadViews restores it in preference to any view.
            Me.mGridEX.RootTable.FilterCondition = fg

            'Salva layout su XML
            If mFeature.QuickProperties.Contains("QuickLayout") Then mFeature.QuickProperties("QuickLayout") = Me.mGridEX.GetLayout.GetXmlString Else mFeature.QuickProperties.Add("QuickLayout", Me.mGridEX.GetLayout.GetXmlString)
            Cursor.Current = Cursors.Default
            ' An empty filter group means no quick filter is active, so an empty name is
            ' published.
            If fg.Conditions.Count > 0 Then
                Me.mCurrentSelection = "filtro rapido"
            Else
                Me.mCurrentSelection = String.Empty
            End If

            RaiseEvent ViewsLoaded(CurrentSelection)

        End If
        ' A quick filter isn't a stored view, so the tree selection is cleared in both branches.
        Me.tvwViews.SelectedNode = Nothing
        Lanterex.Tools.GenericTools.ShowMessage()

        Me.mGridEX.Focus()

    End Sub


    ''' <summary>
    ''' While the handlers are attached, clearing the value raises SelectedValueChanged and
    ''' reapplies the filter without the relation condition.
    ''' </summary>
    Private Sub cboClearComboRelation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClearComboRelation.Click
        If Me.cboRelation.Enabled Then Me.cboRelation.SelectedValue = Nothing
    End Sub

    ''' <summary>
    ''' Index 0 is the "- Tutti -" entry, whose Nothing value removes the value-list condition.
    ''' </summary>
    Private Sub btnClearComboStato_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearComboStato.Click
        If Me.cboStato.Enabled AndAlso Me.cboStato.Items.Count > 0 Then Me.cboStato.SelectedIndex = 0
    End Sub

    Private Sub combo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStato.GotFocus, cboRelation.GotFocus
        ' The late-bound Controls(0) is the combo's inner text box when one exists, and its text
        ' is fully selected on focus.
        Dim aControl As Object = sender.Controls(0)
        If TypeOf aControl Is TextBox Then
            CType(aControl, TextBox).SelectAll()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Pushes a new year straight to a LibroGiornale feature; for any other feature the change does
    ''' nothing.
    ''' </summary>
    Private Sub Year_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Year.ValueChanged
        'All'interno di QuickFilterPanelsSetup disabilito il gestore dell'evento mettendo a true la proprietà tag, imposto il valore e quindi riabilito il gestore mettendo a false la proprietà tag
        If Me.Year.Tag <> True AndAlso Me.mFeature IsNot Nothing AndAlso TypeOf Me.mFeature Is LibroGiornale Then
            Cursor.Current = Cursors.WaitCursor
            Lanterex.Tools.GenericTools.ShowMessage("Applico filtro rapido...")
            CType(Me.mFeature, LibroGiornale).Year = Me.Year.Value
            Lanterex.Tools.GenericTools.ShowMessage()
            Cursor.Current = Cursors.Default
        End If
    End Sub
End Class
End Namespace
