' When the selected due date changes, it looks up that item's row in the combo's bound DataView by
' Id, then shows the amount due and the document reference; both labels are cleared when nothing
' is selected or no row matches.
Namespace Forms
Public Class PrimaNotaImportaScadenza

    Private Sub cboScadenze_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboScadenze.ValueChanged
        If cboScadenze.Value IsNot DBNull.Value Then
            Dim temp As DataView = CType(cboScadenze.DataSource, DataView)
            ' DataView.Find searches on the sort key, so sorting on Id makes Find match the
            ' selected value.
            temp.Sort = "Id"
            Dim ind As Integer = temp.Find(cboScadenze.Value)
            If ind <> -1 Then
                DaPagare.Text = Format(temp(ind)("ImportoDaPagare"), "n2")
                ' Without a document number the label stays blank instead of showing a partial
                ' reference.
                If Not String.IsNullOrEmpty(temp(ind)("DocumentoNumero").ToString) Then
                    Documento.Text = "n° " & temp(ind)("DocumentoNumero").ToString & " del " & Format(temp(ind)("DocumentoData"), "d")
                Else
                    Documento.Text = String.Empty
                End If
            Else
                ' A selected value with no matching row beeps and clears both labels.
                Beep()
                DaPagare.Text = String.Empty
                Documento.Text = String.Empty
            End If
        Else
            DaPagare.Text = String.Empty
            Documento.Text = String.Empty
        End If
    End Sub
End Class
End Namespace
