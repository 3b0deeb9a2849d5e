' A multi-column lookup combo that lists Codice, RagioneSociale1, RagioneSociale2, Località,
' Provincia and PartitaIVA, and lets the user choose which of the first three columns leads the
' search. Assigning Feature rebuilds the columns and then restores the last chosen column from
' CommonAppDataRegistry through DisplayMember. A command-bar click goes through the same
' DisplayMember setter. That setter moves the chosen column first and sorts by it, syncs the three
' check marks, saves the choice and raises FindMethodChanged, but only when a data source is
' already bound.
Namespace Forms
Public Class AnagraficaMultiColumnCombo
    Inherits MultiColumnDataBoundCombo

    ''' <summary>
    ''' Compared by reference in Feature, so assigning the same object again rebuilds nothing.
    ''' </summary>
    Dim mFeature As Lanterex.Features.Feature
    Private mDataSource As Object

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Shadows Property DisplayMember() As String
        Get
            Return MyBase.DisplayMember
        End Get
        Set(ByVal Value As String)
            ' The base value is set first, so the comparisons below, which read Me.DisplayMember,
            ' see the new name.
            MyBase.DisplayMember = Value
            Dim Column As Janus.Windows.GridEX.GridEXColumn
            ' With no data source, only the base member changes: nothing is sorted, saved or
            ' raised.
            If (Not DataSource Is Nothing) Then
                If Me.DisplayMember = "Codice" Then
                    Column = MyBase.DropDownList.Columns("Codice")
                    ' Only the command matching the chosen column is checked; for example "Codice"
                    ' checks cmdCodice and clears the other two.
                    cmdCodice.Checked = Janus.Windows.UI.InheritableBoolean.True
                    cmdRagioneSociale1.Checked = Janus.Windows.UI.InheritableBoolean.False
                    cmdRagioneSociale2.Checked = Janus.Windows.UI.InheritableBoolean.False
                ElseIf Me.DisplayMember = "RagioneSociale1" Then
                    Column = MyBase.DropDownList.Columns("RagioneSociale1")
                    cmdCodice.Checked = Janus.Windows.UI.InheritableBoolean.False
                    cmdRagioneSociale1.Checked = Janus.Windows.UI.InheritableBoolean.True
                    cmdRagioneSociale2.Checked = Janus.Windows.UI.InheritableBoolean.False
                ElseIf Me.DisplayMember = "RagioneSociale2" Then
                    Column = MyBase.DropDownList.Columns("RagioneSociale2")
                    cmdCodice.Checked = Janus.Windows.UI.InheritableBoolean.False
                    cmdRagioneSociale1.Checked = Janus.Windows.UI.InheritableBoolean.False
                    cmdRagioneSociale2.Checked = Janus.Windows.UI.InheritableBoolean.True
                End If
                ' Position 0 plus a single ascending sort key puts the search column leftmost and
                ' in order; for example, choosing Codice lists codes ascending in the first
                ' column.
                Column.Position = 0
                MyBase.DropDownList.SortKeys.Clear()
                MyBase.DropDownList.SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(Column, Janus.Windows.GridEX.SortOrder.Ascending))

                ' Salviamo il find method nel registry
                Try
                    ' Saved under FindMethod so the Feature setter can restore it; a failure only
                    ' shows a message, and the event below is still raised.
                    Application.CommonAppDataRegistry.SetValue("FindMethod", Value)
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try

                RaiseEvent FindMethodChanged()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised whenever the find method is changed; this can be used to sort other comboboxes, too.
    ''' </summary>
    ''' <remarks>Features use this to sort their comboboxes according to the same find method preselected by the user.</remarks>
    Public Event FindMethodChanged()

    Public Property Feature() As Lanterex.Features.Feature
        Get
            Return mFeature
        End Get
        Set(ByVal Value As Lanterex.Features.Feature)
            If mFeature Is Value Then Exit Property
            mFeature = Value
            MyBase.Feature = mFeature

            Dim Column As Janus.Windows.GridEX.GridEXColumn
            With DropDownList
                ' The retrieved structure is cleared and replaced by the six columns defined
                ' below, in this order.
                .RetrieveStructure()
                .GridEX.HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center

                ' Definizione delle colonne
                .Columns.Clear()

                Column = New Janus.Windows.GridEX.GridEXColumn()
                Column.Key = "RagioneSociale1"
                Column.Caption = "Ragione Sociale 1"
                Column.DataMember = "RagioneSociale1"
                .Columns.Add(Column)
                ' Initial sort only; it is replaced when DisplayMember below applies the stored
                ' choice with a data source bound.
                .SortKeys.Add(New Janus.Windows.GridEX.GridEXSortKey(Column, Janus.Windows.GridEX.SortOrder.Ascending))

                Column = New Janus.Windows.GridEX.GridEXColumn()
                Column.Key = "RagioneSociale2"
                Column.Caption = "Ragione Sociale 2"
                Column.DataMember = "RagioneSociale2"
                .Columns.Add(Column)

                Column = New Janus.Windows.GridEX.GridEXColumn()
                Column.Key = "Codice"
                Column.Caption = "Codice"
                Column.DataMember = "Codice"
                .Columns.Add(Column)

                Column = New Janus.Windows.GridEX.GridEXColumn()
                Column.Key = "Località"
                Column.DataMember = "Località"
                Column.Caption = "Località"
                .Columns.Add(Column)

                Column = New Janus.Windows.GridEX.GridEXColumn()
                Column.Key = "Provincia"
                Column.Caption = "Pr."
                Column.DataMember = "Provincia"
                .Columns.Add(Column)

                Column = New Janus.Windows.GridEX.GridEXColumn()
                Column.Key = "PartitaIVA"
                Column.Caption = "Partita IVA"
                Column.DataMember = "PartitaIVA"
                .Columns.Add(Column)

                .AutoSizeColumns()
                'selection
                Try
                    ' Goes through this class's shadowed DisplayMember, so the saved choice, or
                    ' RagioneSociale1 when none is stored, re-sorts the list and re-checks the
                    ' commands.
                    DisplayMember = Application.CommonAppDataRegistry.GetValue("FindMethod", "RagioneSociale1")
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try

            End With
        End Set
    End Property

    Private Sub cmdManager_CommandClick(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles cmdManager.CommandClick
        ' Each command maps to one column name and passes through DisplayMember, so a click is
        ' saved and raises FindMethodChanged like any other change; other keys are ignored.
        Select Case e.Command.Key
            Case Me.cmdCodice.Key : DisplayMember = "Codice"
            Case Me.cmdRagioneSociale1.Key : DisplayMember = "RagioneSociale1"
            Case Me.cmdRagioneSociale2.Key : DisplayMember = "RagioneSociale2"
        End Select
    End Sub

End Class
End Namespace
