Imports Lanterex.Data

Public Class DataBinding1

#Region "New"

    Sub New()
        InitializeComponent()
        'la linea di codice che segue assegna una View all'oggetto DataGridView:
        Me.DataGridView1.DataSource = Tools.GenericTools.DataProvider.GetData(DataProvider.DataKeys.Anagrafiche)
    End Sub

#End Region

#Region "Procedure"

    ''' <summary>
    ''' Applica un filtro alla View utilizzata come DataSource per l'oggetto DataGridView.
    ''' </summary>
    Private Sub ApplyFilter(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles chkClienti.Click, chkFornitori.Click, chkAgenti.Click, chkVettori.Click
        Cursor.Current = Cursors.WaitCursor

        Dim sbFilter As New System.Text.StringBuilder 'utilizzo uno StringBuilder per risparmiare memoria

        If chkClienti.Checked = True Then sbFilter.Append("IsCliente = True OR ")
        If chkFornitori.Checked = True Then sbFilter.Append("IsFornitore = True OR ")
        If chkAgenti.Checked = True Then sbFilter.Append("IsAgente = True OR ")
        If chkVettori.Checked = True Then sbFilter.Append("IsVettore = True")

        ' The cast relies on the DataSource still being the view set in New.
        Dim dvCustomers As DataView = CType(DataGridView1.DataSource, DataView)
        ' TrimEnd strips any trailing space, O or R, so "IsAgente = True OR " ends at "True". With
        ' no box ticked the filter is empty and the view shows every row.
        dvCustomers.RowFilter = sbFilter.ToString.TrimEnd(" OR ".ToCharArray)

        Cursor.Current = Cursors.Default
    End Sub

#End Region

End Class
