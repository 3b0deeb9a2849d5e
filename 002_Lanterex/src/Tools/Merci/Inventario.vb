' Builds and reconciles warehouse inventory detail rows from the shared data tables returned by
' GenericTools.DataProvider. Elabora deletes an inventory's existing details and rebuilds one
' detail row per stock row of its warehouse. Each row starts from the latest earlier fiscal
' inventory and replays the journal movements up to the inventory date. AllineaGiacenze works the
' other way: it copies the counted quantities of an inventory back onto the warehouse stock rows,
' but only when no movement is dated on or after the inventory date. Both methods match rows on
' the same five key fields, IdArticolo, Tag, Colore, TagExtra and TagData.
Namespace Tools.Merci
Friend Class Inventario

    ''' <summary>
    ''' Writes each detail row's Giacenza onto the stock row with the same five keys. Stock rows
    ''' with no matching detail keep their value.
    ''' </summary>
    Friend Sub AllineaGiacenze(inventario As DataRowView)
        Dim vMovimenti As DataView = GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.GiornaleMagazzino)
        ' DataView filter date literals between # signs must use month/day/year, so the date is
        ' formatted explicitly rather than with the current culture.
        vMovimenti.RowFilter = String.Format("DataMovimento >= #{0}# AND IdMagazzino = {1}", CDate(inventario.Item("Data")).ToString("MM/dd/yyyy"), inventario.Item("IdMagazzino"))
        ' Any movement on or after the inventory date leaves the stock untouched, so later
        ' movements are not overwritten by the counted quantities.
        If vMovimenti.Count = 0 Then
            Dim vGiacenze As DataView = GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Giacenze)
            vGiacenze.RowFilter = String.Format("IdMagazzino = {0}", inventario.Item("IdMagazzino"))
            ' Find needs this sort, and the key array passed to it must list the fields in this
            ' same order.
            vGiacenze.Sort = "IdArticolo, Tag, Colore, TagExtra, TagData"
            Dim vDettagliGiacenza As DataView = inventario.CreateChildView("FK_Inventari_DettagliInventario")
            vDettagliGiacenza.Sort = "IdArticolo, Tag, Colore, TagExtra, TagData"
            Dim r As DataRowView, g As DataRowView, idx As Integer
            ' Each detail row is looked up in the stock by its five key fields (the stock view's sort);
            ' a detail row with no stock row is skipped.
            For i As Integer = 0 To vDettagliGiacenza.Count - 1
                r = vDettagliGiacenza.Item(i)
                idx = vGiacenze.Find(New Object() {r.Item("IdArticolo"), r.Item("Tag"), r.Item("Colore"), r.Item("TagExtra"), r.Item("TagData")})
                If idx = -1 Then Continue For
                g = vGiacenze.Item(idx)
                ' The fields are compared again as strings, where a DBNull reads as an empty
                ' string. The copy happens only when all five agree.
                If r.Item("IdArticolo") = g.Item("IdArticolo") AndAlso
                    r.Item("Tag").ToString = g.Item("Tag").ToString AndAlso
                    r.Item("Colore").ToString = g.Item("Colore").ToString AndAlso
                    r.Item("TagExtra").ToString = g.Item("TagExtra").ToString AndAlso
                    r.Item("TagData").ToString = g.Item("TagData").ToString Then
                    g.Item("Giacenza") = r.Item("Giacenza")
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the detail rows of the given inventory. Each row holds the closing quantity and
    ''' the total value of one stock key.
    ''' </summary>
    Friend Sub Elabora(inventario As DataRowView)
        'eliminazione dettaglio precedente per ricalcolo
        Dim b As String = "IsNull(IdArticolo,0)={0} AND IsNull(Tag,'')='{1}' AND IsNull(Colore,'')='{2}' AND IsNull(TagExtra,'')='{3}' AND IsNull(TagData,'" & Date.MinValue.ToShortDateString & "')='{4}'"
        Dim vDettaglio As DataView = GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.DettagliInventario)
        ' Table.Select searches the whole detail table, not the filtered view, so every earlier
        ' row of this inventory is found.
        Dim fc As DataRow() = vDettaglio.Table.Select(String.Format("IdInventario = {0}", inventario.Item("Id")))
        If fc.Length > 0 Then

            'SalvaMemoria sort
            Dim situazioneColonne As New DataTable
            situazioneColonne.Columns.Add("Column", GetType(Integer))
            situazioneColonne.Columns.Add("Expression", GetType(String))
            ' The expression of each computed column is saved by ordinal and then cleared while
            ' the rows are deleted.
            For Each col As DataColumn In fc(0).Table.Columns
                If Not String.IsNullOrEmpty(col.Expression) Then
                    Dim r As DataRow = situazioneColonne.NewRow
                    r("Column") = col.Ordinal
                    r("Expression") = col.Expression
                    situazioneColonne.Rows.Add(r)
                    col.Expression = ""
                End If
            Next

            'DeleteMERCI
            For Each r As DataRow In fc
                r.Delete()
            Next

            'ResetMemoriaSort 
            For Each r As DataRow In situazioneColonne.Rows
                fc(0).Table.Columns.Item(r("Column")).Expression = CStr(r("Expression"))
            Next

            situazioneColonne.Dispose()
        End If

        Dim vGiacenza As DataView = GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Giacenze)
        vGiacenza.RowFilter = String.Format("IdMagazzino = {0}", inventario.Item("IdMagazzino"))
        vGiacenza.Sort = "IdArticolo, Tag, Colore, TagExtra, TagData"

        ' Rows added through this child view are linked to the inventory through the relation.
        Dim vGiacenzaInventario As DataView = inventario.CreateChildView("FK_Inventari_DettagliInventario")
        Dim vInventari As DataView = GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Inventari)
        ' Only fiscal inventories of the same warehouse dated strictly before this one can serve
        ' as the starting point.
        vInventari.RowFilter = String.Format("IdMagazzino = {0} And Data < #{1}# And IsFiscale = True ", inventario.Item("IdMagazzino"), Format(inventario.Item("Data"), "MM/dd/yyyy"))
        Dim rifInventario As DataRowView = Nothing
        Dim vGiacenzaInventarioPrecedente As DataView = Nothing
        If vInventari.Count > 0 Then
            'CERCO L'ULTIMO INVENTARIO
            vInventari.Sort = "Data DESC"
            rifInventario = vInventari.Item(0)
            vGiacenzaInventarioPrecedente = rifInventario.CreateChildView("FK_Inventari_DettagliInventario")
            vGiacenzaInventarioPrecedente.Sort = "IdArticolo, Tag, Colore, TagExtra, TagData"
        End If

        Dim vMovimenti As DataView = GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.GiornaleMagazzino)

        Dim dataPartenza As Date
        Dim dataArrivo As Date
        ' With no earlier inventory, Date.MinValue lets the date filter take every movement up to
        ' the inventory date. Otherwise the count starts on the day after the earlier inventory,
        ' since its quantities already include that day.
        If rifInventario Is Nothing Then
            dataArrivo = Date.MinValue
            MessageBox.Show("Non sono disponibili inventari fiscali precedenti; l'inventario verrà elaborato considerando tutti i movimenti del magazzino.", "Inventario", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            dataPartenza = CDate(rifInventario.Item("Data"))
            dataArrivo = dataPartenza.AddDays(1)
        End If

        vMovimenti.Sort = "IdArticolo, Tag, Colore, TagExtra, TagData"

        Dim objToFind(4) As Object
        Dim idx As Integer
        For Each rGiacenza As DataRowView In vGiacenza
            ' One new detail row is added for each stock row of the warehouse. Its keys are copied
            ' so it can be matched both to the earlier inventory and to the journal.
            Dim rInventario As DataRowView = vGiacenzaInventario.AddNew
            rInventario.BeginEdit()

            rInventario.Item("IdArticolo") = rGiacenza.Item("IdArticolo")
            rInventario.Item("Tag") = rGiacenza.Item("Tag")
            rInventario.Item("Colore") = rGiacenza.Item("Colore")
            rInventario.Item("TagExtra") = rGiacenza.Item("TagExtra")
            rInventario.Item("TagData") = rGiacenza.Item("TagData")

            ' Valore is held as a unit value until the end of the loop. The earlier inventory
            ' stores total value, so it is divided by that inventory's quantity: total 50 over 10
            ' units gives 5.
            If vGiacenzaInventarioPrecedente Is Nothing Then
                rInventario.Item("Valore") = 0
                rInventario.Item("Giacenza") = 0
            Else
                objToFind(0) = rGiacenza.Item("IdArticolo")
                objToFind(1) = rGiacenza.Item("Tag")
                objToFind(2) = rGiacenza.Item("Colore")
                objToFind(3) = rGiacenza.Item("TagExtra")
                objToFind(4) = rGiacenza.Item("TagData")
                idx = vGiacenzaInventarioPrecedente.Find(objToFind)
                If idx > -1 Then
                    ' A zero earlier quantity gives a unit value of 0 rather than a division by
                    ' zero.
                    If vGiacenzaInventarioPrecedente.Item(idx).Item("giacenza") = 0 Then
                        rInventario.Item("Valore") = 0
                    Else
                        rInventario.Item("Valore") = vGiacenzaInventarioPrecedente.Item(idx).Item("Valore") / vGiacenzaInventarioPrecedente.Item(idx).Item("Giacenza")
                    End If
                    rInventario.Item("Giacenza") = vGiacenzaInventarioPrecedente.Item(idx).Item("Giacenza")
                Else
                    rInventario.Item("Valore") = 0
                    rInventario.Item("Giacenza") = 0
                End If
            End If

            ' The valuation method of the inventory decides how loads change the unit value.
            Dim tipoStatistica As Lanterex.Enums.Inventari.Valorizzazione = inventario.Item("Tipo")

            If rGiacenza.Item("TagData") Is DBNull.Value Then
                ' Single quotes are doubled so text keys cannot break the filter. A null TagData
                ' is passed as the same Date.MinValue string that the template's IsNull default
                ' uses.
                vMovimenti.RowFilter = String.Format(b & " AND IdMagazzino = {5} And DataMovimento >= #{6}# And DataMovimento <= #{7}#", rGiacenza.Item("IdArticolo"), rGiacenza.Item("Tag").ToString.Replace("'", "''"), rGiacenza.Item("Colore").ToString.Replace("'", "''"), rGiacenza.Item("TagExtra").ToString.Replace("'", "''"), Date.MinValue.ToShortDateString, rGiacenza.Item("IdMagazzino"), Format(dataArrivo, "MM/dd/yyyy"), Format(inventario.Item("Data"), "MM/dd/yyyy"))
            Else
                vMovimenti.RowFilter = String.Format(b & " AND IdMagazzino = {5} And DataMovimento >= #{6}# And DataMovimento <= #{7}#", rGiacenza.Item("IdArticolo"), rGiacenza.Item("Tag").ToString.Replace("'", "''"), rGiacenza.Item("Colore").ToString.Replace("'", "''"), rGiacenza.Item("TagExtra").ToString.Replace("'", "''"), rGiacenza.Item("TagData"), rGiacenza.Item("IdMagazzino"), Format(dataArrivo, "MM/dd/yyyy"), Format(inventario.Item("Data"), "MM/dd/yyyy"))
            End If
            If vMovimenti.Count > 0 Then
                Dim movimentoAdValue As Short
                Dim value As Decimal

                For Each rMovimento As DataRowView In vMovimenti
                    ' Loads add their quantity and other movements subtract it.
                    If rMovimento.Item("IsCarico") = True Then
                        movimentoAdValue = 1
                    Else
                        movimentoAdValue = -1
                    End If
                    ' Only loads whose tipocausale is 1 can change the unit value. Any other
                    ' valuation type leaves it unchanged.
                    If movimentoAdValue = 1 AndAlso rMovimento.Item("tipocausale") = 1 Then
                        Select Case tipoStatistica
                            Case Lanterex.Enums.Inventari.Valorizzazione.MQP 'mxp pesato
                                ' With no positive stock on hand, the load price becomes the unit
                                ' value.
                                If rInventario.Item("Giacenza") <= 0 Then 'giac attuale minore o ugua a zero utilizzo il pr attuale
                                    value = rMovimento.Item("Prezzo")
                                ElseIf rInventario.Item("Giacenza") > 0 Then 'giac attuale maggiore a zero
                                    If (rInventario.Item("Giacenza") + rMovimento.Item("Quantità")) = 0 Then
                                        value = 0
                                    Else
                                        ' Weighted average over the stock before this load is
                                        ' added. With 10 units at 5 and a load of 5 at 8, the
                                        ' result is (50+40)/15 = 6.
                                        value = ((rInventario.Item("Giacenza") * rInventario.Item("Valore")) + (rMovimento.Item("Prezzo") * rMovimento.Item("Quantità"))) / (rInventario.Item("Giacenza") + rMovimento.Item("Quantità"))
                                    End If
                                End If
                                rInventario.Item("Valore") = value
                            ' This method keeps the price of the last qualifying load taken in the
                            ' view's order.
                            Case Lanterex.Enums.Inventari.Valorizzazione.MQInv
                                rInventario.Item("Valore") = rMovimento.Item("Prezzo")

                        End Select
                    End If
                    ' Quantity is updated after revaluation, so the average above uses the stock
                    ' as it was before this movement.
                    rInventario.Item("Giacenza") += rMovimento.Item("Quantità") * movimentoAdValue
                Next
                ' Turns the unit value into a total. In the example above, 15 units at 6 give a
                ' stored Valore of 90.
                rInventario.Item("Valore") = rInventario.Item("Giacenza") * rInventario.Item("Valore")
            Else
                ' With no movements, this restores the earlier total, or gives 0 when there was no
                ' starting point.
                rInventario.Item("Valore") = rInventario.Item("Giacenza") * rInventario.Item("Valore")
            End If

            ' Commits the new row to the detail table.
            rInventario.EndEdit()
        Next
        ' The filtered view of the inventories is released here: left open, Mono's index behind its
        ' filter kept an inventory removed unsaved (editor closed without saving) and the next new
        ' inventory failed to be added.
        vInventari.Dispose()
    End Sub

End Class
End Namespace
