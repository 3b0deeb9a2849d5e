' Lets the user pick a DataKeys table from a list, shows its DataView in the grid, and saves or
' reloads it through the shared DataProvider. btnStart fills the list with one item per enum
' value. Selecting an item stores that key in m_Tag, which btnUpdate passes to UpdateCompany. With
' no selection, m_Tag is 0.
Imports Lanterex.Data

Public Class DataBinding2

#Region "Fields"

    Dim m_Tag As DataProvider.DataKeys 'utilizzo questo campo come proprietà che definisce la DataTable utilizzata dalla DataGridView

#End Region

#Region "New"

    Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region

#Region "Event Handlers"

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click

        Dim item As ListViewItem
        Dim ListIndex As Integer

        'carico la List() con tutti i tipi contenuti nella Collection:
        Me.listTabelle.Items.Clear()
        ' Enum values are read as Integers, so each item's Tag holds the numeric key, and GetName
        ' supplies the caption.
        For Each ListIndex In [Enum].GetValues(GetType(DataProvider.DataKeys))
            item = Me.listTabelle.Items.Add([Enum].GetName(GetType(DataProvider.DataKeys), ListIndex))
            item.Tag = ListIndex
        Next

    End Sub

    Private Sub listTabelle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listTabelle.SelectedIndexChanged
        If Me.listTabelle.SelectedItems.Count > 0 Then
            Cursor.Current = Cursors.WaitCursor

            'leggo la tabella selezionata e la salvo nel campo:
            m_Tag = CInt(Me.listTabelle.SelectedItems(0).Tag)
            Dim dv As DataView = Tools.GenericTools.DataProvider.GetData(m_Tag)
            Me.DataGridView1.DataSource = dv

            Cursor.Current = Cursors.Default
        Else
            m_Tag = 0
        End If

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            ' Refetch runs only if UpdateCompany did not throw.
            Tools.GenericTools.DataProvider.UpdateCompany(m_Tag, False)

            'Ricarico in memoria i dati appena aggiornati:
            Tools.GenericTools.DataProvider.Refetch()

        Catch ex As DataProvider.DataUpdateException
            ' A DataUpdateException shows only its inner exception's message, and any other
            ' exception is rethrown to the caller.
            MessageBox.Show(ex.InnerException.Message)

        Catch ex As Exception
            Throw ex

        End Try

    End Sub

    Private Sub btnRefetch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefetch.Click
        Tools.GenericTools.DataProvider.Refetch()
    End Sub

#End Region

End Class
