' Written for part 002 from its callers (the document editor's import buttons in DocumentoDataControl.10-12): the
' list of the documents of a kind and state(s) that can be imported into the current document — those of its
' counterpart when it has one — shown in ElencoDocumenti, whose Importa hands the chosen rows back to this control.
Namespace Forms.DataControls

    Partial Public Class DocumentoDataControl

        Friend Sub ImportDocument(ByVal tipo As Enums.Documenti.Tipo, ByVal stato As Enums.Documenti.Stato)
            ImportDocument(tipo, New Enums.Documenti.Stato() {stato})
        End Sub

        Friend Sub ImportDocument(ByVal tipo As Enums.Documenti.Tipo, ByVal stati() As Enums.Documenti.Stato)
            If Tools.GenericTools.DataProvider Is Nothing OrElse Feature Is Nothing OrElse Feature.CurrentRow Is Nothing Then Exit Sub
            Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
            Dim filter As New Text.StringBuilder()
            filter.Append("IdTipoDocumento = ").Append(CInt(tipo).ToString(inv))
            If stati IsNot Nothing AndAlso stati.Length > 0 Then
                Dim parts As New List(Of String)
                For Each s As Enums.Documenti.Stato In stati
                    parts.Add("Stato = " & CInt(s).ToString(inv))
                Next
                filter.Append(" AND (").Append(String.Join(" OR ", parts.ToArray())).Append(")")
            End If
            Dim current As DataRowView = Feature.CurrentRow
            If current("IdAnagrafica") IsNot DBNull.Value Then
                filter.Append(" AND IdAnagrafica = ").Append(CInt(current("IdAnagrafica")).ToString(inv))
            End If
            If current("Id") IsNot DBNull.Value Then
                filter.Append(" AND Id <> ").Append(CInt(current("Id")).ToString(inv))
            End If

            Dim documenti As Data.DataProvider.ADataView = Tools.GenericTools.DataProvider.GetData(Data.DataProvider.DataKeys.Documenti)
            documenti.RowFilter = filter.ToString()
            If documenti.Count = 0 Then
                MessageBox.Show("Nessun documento disponibile per l'importazione.", "Importa", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Using elenco As New ElencoDocumenti()
                elenco.DataControl = Me
                elenco.SetBinding(documenti, tipo)
                elenco.ShowDialog(Me.FindForm())
            End Using
        End Sub

    End Class

End Namespace
