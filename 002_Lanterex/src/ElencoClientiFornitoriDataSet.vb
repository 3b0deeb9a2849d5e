' Extends the Fornitori table, through partial classes, with a row-changing handler whose body is
' empty.
Partial Public Class ElencoClientiFornitoriDataSet
    Partial Public Class FornitoriDataTable

        ''' <summary>
        ''' Runs before each Fornitori row change is committed; the empty body lets every change
        ''' proceed.
        ''' </summary>
        Private Sub FornitoriDataTable_FornitoriRowChanging(ByVal sender As Object, ByVal e As FornitoriRowChangeEvent) Handles Me.FornitoriRowChanging

        End Sub

    End Class
End Class
