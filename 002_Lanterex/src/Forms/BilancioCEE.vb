' Builds a tree of the CEE balance-sheet items and lets the user link one leaf item to a pair of
' edit boxes owned by the caller. The constructor loads the BilancioCEE view and builds the whole
' tree at once. The caller then sets IdControl and TextControl. Selecting a node enables Collega
' only for eligible leaves, and Collega copies the node's Id and text into those two boxes before
' closing the form.
Imports System.Windows.Forms


Namespace Forms
Partial Class BilancioCEE
    Inherits GenericForm

    Private mDataSource As Data.DataProvider.ADataView
    Private mIdControl As Janus.Windows.GridEX.EditControls.EditBox
    Private mTextControl As Janus.Windows.GridEX.EditControls.EditBox

    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        mDataSource = Tools.GenericTools.DataProvider.GetData(Data.DataProvider.DataKeys.BilancioCEE)
        Me.LoadTreeView()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

    End Sub

    ''' <summary>
    ''' Rows are read in Progressivo order, and each one is placed by comparing its Livello with the
    ''' level of the previous row. For levels 1,2,3,2, the level-3 node goes under the level-2 node.
    ''' The final 2 is a drop of one, so it is added to the level-3 node's Parent.Parent, which is
    ''' the level-1 node. Rows of one TipoConto must follow each other, because a new section header
    ''' is created each time the type changes.
    ''' </summary>
    Private Sub LoadTreeView()

        Dim mFilter As DataView = Tools.GenericTools.DataProvider.GetData(Data.DataProvider.DataKeys.Preferenze)
        ' The balance type filter and the sort are applied only when Preferenze holds exactly one
        ' row.
        If mFilter.Count = 1 Then
            mDataSource.RowFilter = String.Format("TipoBilancio = {0}", mFilter.Item(0).Item("BilancioCEE"))
            mDataSource.Sort = "Progressivo"
        End If

        ' BeginUpdate suspends redrawing while nodes are added, and it is paired with EndUpdate at
        ' the end of the method.
        Me.tvBilancio.BeginUpdate()

        Dim mOldLevel As Short
        Dim mText As String
        Dim mId As Integer
        Dim mCurrentContoType As Enums.BilanciCEE.TipoConto
        Dim mPrimoLivello As TreeNode
        Dim mCurrentNode As TreeNode
        Dim mRow As DataRowView

        mCurrentNode = Me.tvBilancio.Nodes.Add("Bilancio CEE")
        With New TreeItemState(mCurrentNode)
            .Bold = True
        End With

        For Each mRow In mDataSource

            If mCurrentContoType <> mRow("TipoConto") Then
                mCurrentContoType = mRow("TipoConto")

                Select Case mCurrentContoType
                    Case Enums.BilanciCEE.TipoConto.StatoPatrimonialeAttivo
                        mText = "Stato patrimoniale attivo"
                    Case Enums.BilanciCEE.TipoConto.ContoEconomico
                        mText = "Conto economico"
                    Case Enums.BilanciCEE.TipoConto.ContiDOrdine
                        mText = "Conti d'ordine"
                    Case Enums.BilanciCEE.TipoConto.StatoPatrimonialePassivo
                        mText = "Stato patrimoniale passivo"
                End Select

                mPrimoLivello = Me.tvBilancio.Nodes(0).Nodes.Add(mText)
                With New TreeItemState(mPrimoLivello)
                    .Bold = True
                End With

            End If

            mText = CType(mRow("Nome"), String)
            mId = CType(mRow("Id"), Integer)

            ' Level-1 items always attach to the current section header, not to the previous item.
            If mRow("Livello") = 1 Then
                mCurrentNode = mPrimoLivello.Nodes.Add(mText)
            ElseIf mRow("Livello") > mOldLevel Then
                mCurrentNode = mCurrentNode.Nodes.Add(mText)
            ElseIf mRow("Livello") = mOldLevel Then
                mCurrentNode = mCurrentNode.Parent.Nodes.Add(mText)
            ElseIf (mOldLevel - mRow("Livello")) = 1 Then
                mCurrentNode = mCurrentNode.Parent.Parent.Nodes.Add(mText)
            ElseIf (mOldLevel - mRow("Livello")) = 2 Then
                mCurrentNode = mCurrentNode.Parent.Parent.Parent.Nodes.Add(mText)
            End If

            ' The Tag holds the item's Id, and btnCollega_Click later copies it into
            ' IdControl.Tag.
            mCurrentNode.Tag = mId
            mOldLevel = mRow("Livello")

        Next

        Me.tvBilancio.Nodes(0).Expand()

        ' The root and every section header are expanded, so the first two levels are visible when
        ' the form opens.
        For Each mCurrentNode In Me.tvBilancio.Nodes(0).Nodes
            mCurrentNode.Expand()
        Next


        Me.tvBilancio.EndUpdate()

    End Sub

    Friend Property IdControl() As Janus.Windows.GridEX.EditControls.EditBox
        Get
            Return mIdControl
        End Get
        Set(ByVal value As Janus.Windows.GridEX.EditControls.EditBox)
            mIdControl = value
        End Set
    End Property

    Friend Property TextControl() As Janus.Windows.GridEX.EditControls.EditBox
        Get
            Return mTextControl
        End Get
        Set(ByVal value As Janus.Windows.GridEX.EditControls.EditBox)
            mTextControl = value
        End Set
    End Property

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click

        Me.Close()

    End Sub

    Private Sub tvBilancio_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvBilancio.AfterSelect
        If Not e.Node.IsExpanded Then
            e.Node.Expand()
        End If

        ' Only leaf nodes can be linked. A leaf is also excluded when its Tag is DBNull or one of
        ' the two listed Ids.
        If e.Node.Nodes.Count = 0 Then
            If e.Node.Tag IsNot DBNull.Value AndAlso e.Node.Tag <> "970" AndAlso e.Node.Tag <> "2230" Then
                Me.btnCollega.Enabled = True
            Else
                Me.btnCollega.Enabled = False
            End If
        Else
            Me.btnCollega.Enabled = False
        End If

    End Sub

    Private Sub btnCollega_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCollega.Click

        ' This relies on IdControl and TextControl having been set by the caller. SelectedNode is
        ' an enabled leaf, because the button is disabled otherwise.
        Me.IdControl.Tag = Me.tvBilancio.SelectedNode.Tag
        Me.TextControl.Text = Me.tvBilancio.SelectedNode.Text

        Me.Close()

    End Sub

End Class
End Namespace
