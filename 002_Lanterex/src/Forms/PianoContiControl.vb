' A user control that shows a chart of accounts across five tree views, one per section, all built
' from the data view of a single Feature. Fill sorts that shared DataSource by Sezione and Conto,
' filters it to one section at a time, and rebuilds each tree from the Livello column. Selecting a
' node or switching tab re-sorts the same view by Id, clears the filter, and moves the
' CurrencyManager to the node's row. The Feature's add, edit and delete events update the selected
' node of the active tree, with mActiveTreeView and mNewRecordId shared between those handlers, so
' Feature must be set before Fill runs.
Imports System.Windows.Forms
Imports Janus.Windows.UI.Tab
Imports Lanterex.Features
Imports Lanterex.Enums.PianoDeiConti

Namespace Forms
Public Class PianoContiControl

#Region " Private Fields "

    Private mSezione As Sezione
    ''' <summary>
    ''' Assigned only through the Feature property, which accepts only a Conti instance.
    ''' </summary>
    Private mFeature As Feature
    ' keeps a reference to the active treeview
    Private mActiveTreeView As TreeView
    ' se > 0 contiene l'Id del record nuovo
    Private mNewRecordId As Integer

#End Region

#Region " Constructor "

    Public Sub New()
        InitializeComponent()

        ' All five trees share one handler, which re-raises TreeviewDoubleClick with the clicked
        ' tree as sender.
        AddHandler tvAttività.DoubleClick, AddressOf OnTreeviewDoubleClick
        AddHandler tvPassività.DoubleClick, AddressOf OnTreeviewDoubleClick
        AddHandler tvCosti.DoubleClick, AddressOf OnTreeviewDoubleClick
        AddHandler tvRicavi.DoubleClick, AddressOf OnTreeviewDoubleClick
        AddHandler tvOrdine.DoubleClick, AddressOf OnTreeviewDoubleClick
    End Sub

#End Region

#Region " Public Events "

    Public Event TreeviewDoubleClick(ByVal sender As Object, ByVal e As EventArgs)

#End Region

#Region " Public Properties "

    Public Property Feature As Feature
        Get
            Return mFeature
        End Get
        Set(value As Feature)
            ' A value that is not Conti, or the instance already held, is ignored, so handlers are
            ' never attached twice to the same feature.
            If TypeOf value Is Conti AndAlso value IsNot mFeature Then
                mFeature = value
                AddHandler mFeature.EditCompleted, AddressOf OnRowEdited
                AddHandler mFeature.RowDeleted, AddressOf OnRowDeleted
                AddHandler mFeature.RowAdded, AddressOf OnRowAdded
            End If
        End Set
    End Property

    ''' <summary>
    ''' The depth comes from the Livello column of the CurrencyManager's current row, which
    ''' AlignDatasource positions on the selected node. It is 0 when there is no active tree, no
    ''' selection, or no current row.
    ''' </summary>
    Public ReadOnly Property SelectedNodeDepth() As Short
        Get
            If mActiveTreeView IsNot Nothing AndAlso mActiveTreeView.SelectedNode IsNot Nothing Then
                If mFeature.CurrencyManager.Position <> -1 Then
                    Return DirectCast(mFeature.CurrencyManager.Current, DataRowView).Item("Livello")
                Else
                    Return 0
                End If
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property ActiveSection() As Sezione
        Get
            ' mActiveTreeView must already be set by a selection or a tab change. A name outside
            ' the five cases falls through and returns the enum's default value.
            Select Case mActiveTreeView.Name
                Case "tvAttività" : Return Sezione.Attività
                Case "tvPassività" : Return Sezione.Passività
                Case "tvCosti" : Return Sezione.Costi
                Case "tvRicavi" : Return Sezione.Ricavi
                Case "tvOrdine" : Return Sezione.Ordine
            End Select
        End Get
    End Property

    Public ReadOnly Property ActiveNodeTag As Object
        Get
            ' restituisce il TAG (ID record) del nodo attivo
            If mActiveTreeView Is Nothing OrElse mActiveTreeView.SelectedNode Is Nothing Then
                Return Nothing
            Else
                Return mActiveTreeView.SelectedNode.Tag
            End If
        End Get
    End Property

    Public ReadOnly Property SelectedNode() As TreeNode
        Get
            ' restituisce il nodo attivo se il TAG <> -1 (nodi "super")
            If mActiveTreeView IsNot Nothing AndAlso mActiveTreeView.SelectedNode IsNot Nothing AndAlso mActiveTreeView.SelectedNode.Tag <> -1 Then
                Return mActiveTreeView.SelectedNode()
            Else
                Return Nothing
            End If
        End Get
    End Property

#End Region

#Region " Public Methods "

    Public Function DeleteAllowed() As Boolean
        ' Restituisce True se il nodo attivo può essere cancellato
        If mActiveTreeView IsNot Nothing AndAlso mActiveTreeView.SelectedNode IsNot Nothing AndAlso Not mActiveTreeView.SelectedNode.Tag = -1 Then
            If mActiveTreeView.SelectedNode.Nodes.Count = 0 Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

#End Region

#Region " Private Methods "

    ''' <summary>
    ''' Removes whichever node is selected, on the basis that the deleted row is the one shown
    ''' there; the tree is not rebuilt.
    ''' </summary>
    Private Sub OnRowDeleted(sender As Object, e As RowDeletedEventArgs)
        If mActiveTreeView.SelectedNode IsNot Nothing Then
            ' Rimuove il nodo se esiste nell'albero
            mActiveTreeView.SelectedNode.Remove()
        End If
    End Sub

    ''' <summary>
    ''' Right after an add, the first edit renames the node only if the edited row's Id matches
    ''' mNewRecordId, and the marker is cleared either way. Later edits rename the selected node
    ''' directly.
    ''' </summary>
    Private Sub OnRowEdited(sender As Object, e As RowEditedEventArgs)
        If mActiveTreeView.SelectedNode IsNot Nothing Then
            If mNewRecordId <> 0 Then
                If e.Row("Id") = mNewRecordId Then
                    mActiveTreeView.SelectedNode.Text = GetNodeText(e.Row)
                End If
                mNewRecordId = 0
            Else
                mActiveTreeView.SelectedNode.Text = GetNodeText(e.Row)
            End If
        End If
    End Sub

    Private Sub OnRowAdded(sender As Object, e As RowAddedEventArgs)
        Dim newNode As TreeNode

        If mActiveTreeView.SelectedNode IsNot Nothing Then
            ' The new account becomes a child of the selected node. Selecting it fires
            ' AfterSelect, which moves the data source onto the new row.
            newNode = mActiveTreeView.SelectedNode.Nodes.Add(GetNodeText(e.Row))
            newNode.Tag = e.Row.Item("Id")
            mNewRecordId = e.Row.Item("Id")
            mActiveTreeView.SelectedNode = newNode
        End If
    End Sub

    ' Aggiorna il contenuto di tutti e 5 i treeview
    Public Sub Fill()

        ' Each call resets RowFilter, so after all five the view is left filtered to Ordine and
        ' sorted by Sezione, Conto.
        Fill(Sezione.Attività)
        Fill(Sezione.Passività)
        Fill(Sezione.Costi)
        Fill(Sezione.Ricavi)
        Fill(Sezione.Ordine)
    End Sub

    ' Aggiorna il contenuto di un singolo treeview
    Public Sub Fill(ByVal section As Sezione)
        Dim tree As TreeView
        Dim mainLevelNode As TreeNode

        If mFeature Is Nothing Then
            Throw New ApplicationException("PianoContiControl|Fill: Feature property not set.")
        End If

        ' fillTreeView nests rows by comparing each Livello with the previous one, so rows must
        ' arrive in account order within the section.
        If mFeature.DataSource.Sort <> "Sezione, Conto" Then
            mFeature.DataSource.Sort = "Sezione, Conto"
        End If

        Select Case section
            Case Sezione.Attività
                mFeature.DataSource.RowFilter = String.Format("Sezione = {0}", CShort(Sezione.Attività))
                tree = tvAttività
                mainLevelNode = New TreeNode("ATTIVITA'")
            Case Sezione.Passività
                mFeature.DataSource.RowFilter = String.Format("Sezione = {0}", CShort(Sezione.Passività))
                tree = tvPassività
                mainLevelNode = New TreeNode("PASSIVITA'")
            Case Sezione.Costi
                mFeature.DataSource.RowFilter = String.Format("Sezione = {0}", CShort(Sezione.Costi))
                tree = tvCosti
                mainLevelNode = New TreeNode("COSTI")
            Case Sezione.Ricavi
                mFeature.DataSource.RowFilter = String.Format("Sezione = {0}", CShort(Sezione.Ricavi))
                tree = tvRicavi
                mainLevelNode = New TreeNode("RICAVI")
            Case Sezione.Ordine
                mFeature.DataSource.RowFilter = String.Format("Sezione = {0}", CShort(Sezione.Ordine))
                tree = tvOrdine
                mainLevelNode = New TreeNode("CONTI ORDINE")
            Case Else
                ' Non dovrebbe mai verificarsi questa condizione
                Throw New ApplicationException("PianoContiControl|Fill method: 'section' argument invalid.")
        End Select

        ' Refresh and fill treeview
        mainLevelNode.Tag = -1
        ' Clearing the tree first makes the heading Nodes(0), which is where fillTreeView attaches
        ' level-1 rows.
        tree.Nodes.Clear()
        tree.Nodes.Add(mainLevelNode)
        fillTreeView(mainLevelNode)
    End Sub

    ' Popola il treeview
    Private Function fillTreeView(ByVal node As TreeNode) As TreeNodeCollection
        Dim text As String
        Dim prev_level As Short
        Dim id As Integer

        With node.TreeView
            .BeginUpdate() ' Cancella temporaneamente il treeview ed attende la sua ricostruzione
            ' Walks the filtered, sorted rows. node always points at the last node added, and
            ' prev_level holds its level.
            For Each row As DataRowView In mFeature.DataSource
                text = GetNodeText(row)
                id = row.Item("Id")

                ' Assegna il nodo genitore del nuovo nodo
                If row.Item("Livello") = 1 Then
                    ' A level-1 row always goes directly under the section heading.
                    node = node.TreeView.Nodes(0).Nodes.Add(text)
                ElseIf row.Item("Livello") > prev_level Then
                    ' A deeper row becomes a child of the last node; a jump of more than one level
                    ' still nests only one step.
                    node = node.Nodes.Add(text)
                ElseIf row.Item("Livello") = prev_level Then
                    ' A row at the same level becomes a sibling of the last node.
                    node = node.Parent.Nodes.Add(text)
                ElseIf prev_level - row.Item("Livello") = 1 Then
                    ' Example: prev_level 3 and Livello 2 gives a difference of 1. Two Parent
                    ' steps reach the level-1 ancestor, and the new node is added there as a
                    ' level-2 child.
                    node = node.Parent.Parent.Nodes.Add(text)
                ElseIf prev_level - row.Item("Livello") = 2 Then
                    node = node.Parent.Parent.Parent.Nodes.Add(text)
                ElseIf prev_level - row.Item("Livello") = 3 Then
                    node = node.Parent.Parent.Parent.Parent.Nodes.Add(text)
                End If
                ' The Id stored in Tag is what AlignDatasource later looks up with Find.
                node.Tag = id
                prev_level = row.Item("Livello") ' Memorizza il livello rispetto al nodo precedente
            Next
            If node.TreeView.Nodes Is Nothing Then
            Else
                ' Only the heading is expanded, so just the level-1 accounts are visible.
                node.TreeView.Nodes(0).Expand() ' Espande tutto il primo nodo superiore
            End If
            .EndUpdate()
        End With

        ' Returns Nothing in every case; Fill does not use the result.
        Return Nothing
    End Function

    Private Sub OnAfterSelect(sender As Object, e As TreeViewEventArgs) Handles tvAttività.AfterSelect, tvCosti.AfterSelect, tvOrdine.AfterSelect, tvPassività.AfterSelect, tvRicavi.AfterSelect
        ' Adatta il DataSource (ordinamento e current position), PER TUTTI
        If TypeOf sender Is TreeView Then
            mActiveTreeView = sender
        End If
        ' Se l'azione non è Collapse/Expand, ALLINEA IL DATASORCE
        If Not e.Action = TreeViewAction.Collapse AndAlso Not e.Action = TreeViewAction.Expand Then
            AlignDatasource(e.Node)
        End If
    End Sub

    Private Sub OnTreeviewDoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent TreeviewDoubleClick(sender, e)
    End Sub

    Private Function GetNodeText(ByVal row As DataRowView) As String
        ' Node text is SottoConto and Nome joined by a single space.
        Return row("SottoConto") & " " & row("Nome")
    End Function

    Private Sub tabConti_SelectedTabChanged(ByVal sender As Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs) Handles tabConti.SelectedTabChanged
        ' IMPOSTA IL TREEVIEW ATTIVO E AGGIORNA IL DATASORCE
        Select Case e.Page.Name
            Case "tabAttività" : mActiveTreeView = tvAttività
            Case "tabPassività" : mActiveTreeView = tvPassività
            Case "tabCosti" : mActiveTreeView = tvCosti
            Case "tabRicavi" : mActiveTreeView = tvRicavi
            Case "tabOrdine" : mActiveTreeView = tvOrdine
        End Select
        AlignDatasource(mActiveTreeView.SelectedNode)
    End Sub

    Private Sub AlignDatasource(ByVal node As TreeNode)
        ' Allinea il datasource per visualizzare tutte le colonne e al riga corrente col nodo attivo
        Dim rowPos As Integer

        If mFeature IsNot Nothing AndAlso node IsNot Nothing Then
            With mFeature
                ' Correct filtering and ordering
                If .DataSource.Sort <> "Id" Then
                    .CurrencyManager.SuspendBinding()
                    .DataSource.RowFilter = ""
                    .DataSource.Sort = "Id"
                    .CurrencyManager.ResumeBinding()
                End If

                ' Set datasourc position
                If node.Tag IsNot Nothing AndAlso node.Tag <> -1 Then
                    ' Find searches on the Id sort key and returns the row index, or -1 when no
                    ' row matches.
                    rowPos = .DataSource.Find(node.Tag)
                    If rowPos <> -1 Then
                        .CurrencyManager.Position = rowPos
                    Else
                        ' Should never happen!
                        Throw New ApplicationException("PianoContiControl|OnAfterSelect event: node not found in data source.")
                    End If
                    ' Selecting an account also expands it, showing its sub-accounts.
                    If Not node.IsExpanded Then
                        node.Expand()
                    End If
                End If
            End With
        End If
    End Sub

#End Region

End Class
End Namespace
