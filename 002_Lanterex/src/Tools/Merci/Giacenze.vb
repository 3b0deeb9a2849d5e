' Written for part 002 from its callers (MovimentoMerceDataControl, Tools/Documenti, the goods-movement and order
' features, SottoscortaForm): the stock of each article by warehouse and variant (Giacenze), kept in line with the
' warehouse journal (GiornaleMagazzino), the release of an order's committed quantities and the articles below
' their minimum stock; and the automatic production of composite articles.
Namespace Tools.Merci

    ''' <summary>
    ''' Shared helpers only, with a private constructor; the one piece of state kept between calls
    ''' is the reused below-minimum form in mForm.
    ''' </summary>
    Friend NotInheritable Class Giacenze

        Private Sub New()
        End Sub

        ''' <summary>
        ''' The variant columns that, with IdArticolo (and IdMagazzino in StockKey), identify one
        ''' stock row; a table lacking one of them is skipped by GetFilter and gets an empty slot in
        ''' StockKey, so the order here fixes the key's layout.
        ''' </summary>
        Private Shared ReadOnly KeyColumns() As String = {"Tag", "Colore", "TagExtra", "TagData"}

        ''' <summary>
        ''' Makes a quoted literal for a DataColumn expression: Nothing and DBNull become '' to
        ''' match the IsNull(col,'') test in GetFilter, and single quotes are doubled, so O'Neil
        ''' becomes 'O''Neil'.
        ''' </summary>
        Private Shared Function Quote(ByVal value As Object) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return "''"
            If TypeOf value Is Date Then Return "'" & CDate(value).ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture) & "'"
            Return "'" & value.ToString().Replace("'", "''") & "'"
        End Function

        ''' <summary>
        ''' Text of one key part for StockKey: Nothing and DBNull both give an empty string, so a
        ''' null variant and an empty one fall on the same key, as they do in GetFilter; dates use
        ''' invariant yyyy-MM-dd so the key does not change with the culture.
        ''' </summary>
        Private Shared Function KeyValue(ByVal value As Object) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return String.Empty
            If TypeOf value Is Date Then Return CDate(value).ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
            Return value.ToString()
        End Function

        ''' <summary>
        ''' The filter that finds the rows of the same article and variant (Tag, Colore, TagExtra, TagData) as the
        ''' given row, read in the given version. The relation names the row's article parent; without an article
        ''' the filter finds rows without one.
        ''' </summary>
        Friend Shared Function GetFilter(ByVal row As Object, ByVal version As DataRowVersion, ByVal relation As String) As String
            ' Accepts a DataRowView or a DataRow; any other type fails in the CType cast.
            Dim r As DataRow = If(TypeOf row Is DataRowView, CType(row, DataRowView).Row, CType(row, DataRow))
            Dim parts As New List(Of String)
            ' Reading the given version lets callers pass Original for deleted rows, whose Default
            ' values cannot be read.
            Dim idArticolo As Object = r("IdArticolo", version)
            If idArticolo Is DBNull.Value AndAlso Not String.IsNullOrEmpty(relation) AndAlso r.Table.ParentRelations.Contains(relation) Then
                Dim parent As DataRow = r.GetParentRow(relation, version)
                If parent IsNot Nothing Then idArticolo = parent("Id")
            End If
            If idArticolo Is DBNull.Value Then
                parts.Add("IdArticolo IS NULL")
            Else
                parts.Add("IdArticolo = " & CInt(idArticolo).ToString(Globalization.CultureInfo.InvariantCulture))
            End If
            ' Date columns are compared through a #MM/dd/yyyy# literal, the form DataColumn
            ' expressions parse; other columns go through IsNull(col,'') so null and empty text
            ' match alike, e.g. a null Colore gives IsNull(Colore,'') = ''.
            For Each c As String In KeyColumns
                If Not r.Table.Columns.Contains(c) Then Continue For
                Dim v As Object = r(c, version)
                If r.Table.Columns(c).DataType Is GetType(Date) Then
                    If v Is DBNull.Value Then
                        parts.Add(c & " IS NULL")
                    Else
                        parts.Add(String.Format("{0} = #{1}#", c, CDate(v).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)))
                    End If
                Else
                    parts.Add(String.Format("IsNull({0},'') = {1}", c, Quote(v)))
                End If
            Next
            ' Example: article 7 with Colore Rosso and the other variants null gives "IdArticolo =
            ' 7 AND IsNull(Tag,'') = '' AND IsNull(Colore,'') = 'Rosso' AND …", each part joined
            ' by AND.
            Return String.Join(" AND ", parts.ToArray())
        End Function

        ''' <summary>
        ''' Builds warehouse|article|Tag|Colore|TagExtra|TagData, e.g. "2|7||Rosso||" for warehouse
        ''' 2, article 7, only Colore set; Aggiorna uses it as the dictionary key that groups
        ''' journal lines of the same stock row.
        ''' </summary>
        Private Shared Function StockKey(ByVal r As DataRow, ByVal version As DataRowVersion) As String
            Dim sb As New Text.StringBuilder()
            sb.Append(KeyValue(r("IdMagazzino", version))).Append("|").Append(KeyValue(r("IdArticolo", version)))
            For Each c As String In KeyColumns
                sb.Append("|").Append(If(r.Table.Columns.Contains(c), KeyValue(r(c, version)), String.Empty))
            Next
            Return sb.ToString()
        End Function

        ''' <summary>
        ''' The line's own IsCarico wins; when it is missing or null the parent movement's flag is
        ''' read, and with neither the line counts as an unload.
        ''' </summary>
        Private Shared Function IsCarico(ByVal riga As DataRow, ByVal version As DataRowVersion) As Boolean
            Dim v As Object = DBNull.Value
            If riga.Table.Columns.Contains("IsCarico") Then v = riga("IsCarico", version)
            If v Is DBNull.Value AndAlso riga.Table.ParentRelations.Contains("FK_Movimenti_GiornaleMagazzino") Then
                Dim mov As DataRow = riga.GetParentRow("FK_Movimenti_GiornaleMagazzino", version)
                If mov IsNot Nothing Then v = mov("IsCarico")
            End If
            Return v IsNot DBNull.Value AndAlso CBool(v)
        End Function

        ''' <summary>
        ''' Brings the stock of the articles of a goods movement in line with the warehouse journal: for each article,
        ''' warehouse and variant of the movement's lines, the stock becomes loads minus unloads of all the journal's
        ''' lines, with their quantities, values and last dates. After a delete (eliminato) the movement's lines are
        ''' read as they were; salva writes the stock to the database.
        ''' </summary>
        Friend Shared Sub Aggiorna(ByVal movimento As DataRowView, ByVal eliminato As Boolean, ByVal salva As Boolean)
            ' Without a data provider there is no dataset to read, so nothing is done.
            If movimento Is Nothing OrElse GenericTools.DataProvider Is Nothing Then Exit Sub
            Dim ds As Data.companyDataSet = GenericTools.DataProvider.CompanyDataSet
            Dim movRow As DataRow = movimento.Row
            ' A deleted movement's Id is only readable in its Original version; reading Default on
            ' a deleted row throws.
            Dim idVersion As DataRowVersion = If(movRow.RowState = DataRowState.Deleted, DataRowVersion.Original, DataRowVersion.Default)
            Dim idMovimento As Integer = CInt(movRow("Id", idVersion))
            Dim giornale As DataTable = ds.GiornaleMagazzino

            ' The stock rows the movement touches.
            Dim keys As New Dictionary(Of String, DataRow)
            For Each riga As DataRow In giornale.Rows
                Dim v As DataRowVersion = If(riga.RowState = DataRowState.Deleted, DataRowVersion.Original, DataRowVersion.Default)
                If riga.RowState = DataRowState.Detached Then Continue For
                ' First pass: collects the distinct stock keys of this movement's lines. Deleted
                ' lines count only when eliminato, read through Original, so the stock they
                ' touched is recomputed without them; the first line of each key is kept as the
                ' template for a new stock row.
                If riga.RowState = DataRowState.Deleted AndAlso Not eliminato Then Continue For
                If riga("IdMovimento", v) Is DBNull.Value OrElse CInt(riga("IdMovimento", v)) <> idMovimento Then Continue For
                If riga("IdArticolo", v) Is DBNull.Value OrElse riga("IdMagazzino", v) Is DBNull.Value Then Continue For
                Dim k As String = StockKey(riga, v)
                If Not keys.ContainsKey(k) Then keys.Add(k, riga)
            Next
            ' A movement with no line carrying both article and warehouse touches no stock.
            If keys.Count = 0 Then Exit Sub

            ' Loads and unloads of the whole journal for those keys.
            Dim carico As New Dictionary(Of String, Double), scarico As New Dictionary(Of String, Double)
            Dim valoreCarico As New Dictionary(Of String, Double), valoreScarico As New Dictionary(Of String, Double)
            Dim ultimoCarico As New Dictionary(Of String, Date), ultimoScarico As New Dictionary(Of String, Date)
            ' Second pass: totals over the whole journal, not only this movement, for the
            ' collected keys; deleted and detached lines are left out so they no longer count.
            For Each riga As DataRow In giornale.Rows
                If riga.RowState = DataRowState.Deleted OrElse riga.RowState = DataRowState.Detached Then Continue For
                If riga("IdArticolo") Is DBNull.Value OrElse riga("IdMagazzino") Is DBNull.Value Then Continue For
                Dim k As String = StockKey(riga, DataRowVersion.Default)
                If Not keys.ContainsKey(k) Then Continue For
                ' Null quantity and amount count as 0; a null date becomes MinValue, which Latest
                ' ignores.
                Dim qta As Double = If(riga("Quantità") Is DBNull.Value, 0.0, CDbl(riga("Quantità")))
                Dim valore As Double = If(riga("Importo") Is DBNull.Value, 0.0, CDbl(riga("Importo")))
                Dim data As Date = If(riga("DataMovimento") Is DBNull.Value, Date.MinValue, CDate(riga("DataMovimento")))
                If IsCarico(riga, DataRowVersion.Default) Then
                    Add(carico, k, qta) : Add(valoreCarico, k, valore) : Latest(ultimoCarico, k, data)
                Else
                    Add(scarico, k, qta) : Add(valoreScarico, k, valore) : Latest(ultimoScarico, k, data)
                End If
            Next

            Dim giacenze As DataTable = ds.Giacenze
            For Each kv As KeyValuePair(Of String, DataRow) In keys
                Dim riga As DataRow = kv.Value
                Dim v As DataRowVersion = If(riga.RowState = DataRowState.Deleted, DataRowVersion.Original, DataRowVersion.Default)
                ' The stock row is found by warehouse plus GetFilter on the line itself, with no
                ' relation fallback; the first match is updated, otherwise a new row copies the
                ' key columns both tables have.
                Dim filter As String = "IdMagazzino = " & CInt(riga("IdMagazzino", v)).ToString(Globalization.CultureInfo.InvariantCulture) & " AND " & GetFilter(riga, v, Nothing)
                Dim found() As DataRow = giacenze.Select(filter)
                Dim g As DataRow
                If found.Length > 0 Then
                    g = found(0)
                Else
                    g = giacenze.NewRow()
                    g("IdMagazzino") = riga("IdMagazzino", v)
                    g("IdArticolo") = riga("IdArticolo", v)
                    For Each c As String In KeyColumns
                        If giacenze.Columns.Contains(c) AndAlso riga.Table.Columns.Contains(c) Then g(c) = riga(c, v)
                    Next
                End If
                Dim k As String = kv.Key
                Dim c1 As Double = Value(carico, k), s1 As Double = Value(scarico, k)
                ' Example: loads of 10 and 5 and an unload of 3 give Giacenza 12, CaricoQuantità
                ' 15, ScaricoQuantità 3.
                g("Giacenza") = c1 - s1
                g("CaricoQuantità") = c1
                g("ScaricoQuantità") = s1
                g("CaricoValore") = Value(valoreCarico, k)
                g("ScaricoValore") = Value(valoreScarico, k)
                ' A date is written only when a dated line exists, so without one the stock row
                ' keeps the date it already had.
                If ultimoCarico.ContainsKey(k) Then g("DataUltimoCarico") = ultimoCarico(k)
                If ultimoScarico.ContainsKey(k) Then g("DataUltimoScarico") = ultimoScarico(k)
                ' Only a new row is added here, after all its fields are set; found rows were
                ' edited in place.
                If g.RowState = DataRowState.Detached Then giacenze.Rows.Add(g)
            Next

            ' Without salva the changes stay in the dataset until a later UpdateCompany;
            ' Produzione.Crea relies on this by passing False.
            If salva Then GenericTools.UpdateCompany(Data.DataProvider.DataKeys.Giacenze)
        End Sub

        ''' <summary>
        ''' Sums per key, starting a key at its first value.
        ''' </summary>
        Private Shared Sub Add(ByVal d As Dictionary(Of String, Double), ByVal k As String, ByVal v As Double)
            If d.ContainsKey(k) Then d(k) += v Else d.Add(k, v)
        End Sub

        ''' <summary>
        ''' Keeps the latest date per key; MinValue stands for a line without a date.
        ''' </summary>
        Private Shared Sub Latest(ByVal d As Dictionary(Of String, Date), ByVal k As String, ByVal v As Date)
            If v = Date.MinValue Then Exit Sub
            If Not d.ContainsKey(k) OrElse d(k) < v Then d(k) = v
        End Sub

        ''' <summary>
        ''' A key absent from the dictionary reads as 0, e.g. a stock row with loads only has
        ''' ScaricoQuantità 0.
        ''' </summary>
        Private Shared Function Value(ByVal d As Dictionary(Of String, Double), ByVal k As String) As Double
            Dim v As Double
            If d.TryGetValue(k, v) Then Return v
            Return 0.0
        End Function

        ''' <summary>
        ''' Releases what an order still holds in stock: for each of its lines the quantity not yet delivered
        ''' (QuantitàDaEvadere) leaves the committed quantity (client orders) or the ordered quantity (supplier
        ''' orders) of the line's article in its warehouse, never below zero.
        ''' </summary>
        Friend Shared Sub AnnullaImpegni(ByVal ordine As DataRowView)
            If ordine Is Nothing OrElse GenericTools.DataProvider Is Nothing Then Exit Sub
            ' A null document type reads as 0; any type other than the two order types leaves
            ' stock untouched.
            Dim tipo As Integer = If(ordine("IdTipoDocumento") Is DBNull.Value, 0, CInt(ordine("IdTipoDocumento")))
            Dim colonna As String
            If tipo = Enums.Documenti.Tipo.OrdineCliente Then
                colonna = "QuantitàImpegnata"
            ElseIf tipo = Enums.Documenti.Tipo.OrdineFornitore Then
                colonna = "QuantitàOrdinata"
            Else
                Exit Sub
            End If
            Dim giacenze As DataTable = GenericTools.DataProvider.CompanyDataSet.Giacenze
            ' Walks the order's lines through the FK_Documenti_Righe relation.
            For Each riga As DataRowView In ordine.CreateChildView("FK_Documenti_Righe")
                If riga("IdArticolo") Is DBNull.Value OrElse riga("IdMagazzino") Is DBNull.Value Then Continue For
                Dim daEvadere As Double = If(riga("QuantitàDaEvadere") Is DBNull.Value, 0.0, CDbl(riga("QuantitàDaEvadere")))
                ' Lines with nothing left to deliver, or a negative remainder, release nothing.
                If daEvadere <= 0 Then Continue For
                ' IdArticolo is already known to be set here, so the filter uses the line's own
                ' article rather than the FK_Articoli_Righe parent.
                Dim filter As String = "IdMagazzino = " & CInt(riga("IdMagazzino")).ToString(Globalization.CultureInfo.InvariantCulture) & " AND " & GetFilter(riga, DataRowVersion.Current, "FK_Articoli_Righe")
                For Each g As DataRow In giacenze.Select(filter)
                    Dim attuale As Double = If(g(colonna) Is DBNull.Value, 0.0, CDbl(g(colonna)))
                    ' Every matching stock row is reduced, clamped at zero: committed 4 with 6 to
                    ' deliver gives 0. Nothing is saved here; the caller must write Giacenze.
                    g(colonna) = Math.Max(0.0, attuale - daEvadere)
                Next
            Next
        End Sub

        ''' <summary>The stock rows below their minimum, for the articles whose minimum is managed.</summary>
        Friend Shared ReadOnly Property Sottoscorta() As DataView
            Get
                If GenericTools.DataProvider Is Nothing Then Return Nothing
                ' A new view each call, so the filter is evaluated on the stock as it stands at
                ' that moment.
                Dim dv As New DataView(GenericTools.DataProvider.CompanyDataSet.Giacenze)
                dv.RowFilter = "IsGestioneSottoscorta = True AND Giacenza < ScortaMinima"
                Return dv
            End Get
        End Property

        ''' <summary>
        ''' One form reused across calls; recreated only after it has been disposed.
        ''' </summary>
        Private Shared mForm As SottoscortaForm

        ''' <summary>Shows the articles below their minimum stock, when there are any.</summary>
        Friend Shared Sub MostraSottoscorta()
            Dim dv As DataView = Sottoscorta
            ' With nothing below minimum the method returns early, so an open form is left as it
            ' is.
            If dv Is Nothing OrElse dv.Count = 0 Then Exit Sub
            If mForm Is Nothing OrElse mForm.IsDisposed Then mForm = New SottoscortaForm()
            ' Rebinding on every call refreshes an already visible form; Show is called only when
            ' it is hidden.
            mForm.DoBinding()
            If Not mForm.Visible Then mForm.Show()
        End Sub

    End Class

    ''' <summary>
    ''' Automatic production: for the composite articles a document sells, a production movement loads the composite
    ''' and unloads its components (Componenti.QuantitàNecessaria each), with the production reasons of the preferences.
    ''' </summary>
    Friend Class Produzione

        ''' <summary>
        ''' Needs both production reasons in the preferences. For each line selling a composite
        ''' article that has components, it makes two movements in the line's warehouse: one with
        ''' the composite and the line quantity, one with each component at QuantitàNecessaria times
        ''' that quantity, e.g. 3 kits needing 2 of A each give 6 of A.
        ''' </summary>
        Friend Sub AutoProduzione(ByVal documento As DataRowView)
            If documento Is Nothing OrElse GenericTools.DataProvider Is Nothing Then Exit Sub
            Dim pref As Data.companyDataSet.PreferenzeRow = GenericTools.Preferenze()
            If pref Is Nothing OrElse pref.IsIdCausaleProduzioneCompostiNull OrElse pref.IsIdCausaleProduzioneComponentiNull Then Exit Sub
            Dim ds As Data.companyDataSet = GenericTools.DataProvider.CompanyDataSet
            Dim righe As DataView = documento.CreateChildView("FK_Documenti_Righe")
            For Each riga As DataRowView In righe
                If riga("IdArticolo") Is DBNull.Value Then Continue For
                ' Rows.Find looks the article up by the Articoli table's primary key.
                Dim articolo As DataRow = ds.Articoli.Rows.Find(riga("IdArticolo"))
                If articolo Is Nothing OrElse articolo("IsComposto") Is DBNull.Value OrElse Not CBool(articolo("IsComposto")) Then Continue For
                Dim qta As Double = If(riga("Quantità") Is DBNull.Value, 0.0, CDbl(riga("Quantità")))
                ' Only a zero quantity is skipped; a negative one goes through and is multiplied
                ' like any other.
                If qta = 0 Then Continue For
                Dim componenti() As DataRow = articolo.GetChildRows("FK_Articoli_Componenti")
                If componenti.Length = 0 Then Continue For
                Dim magazzino As Object = riga("IdMagazzino")
                ' Each movement line is passed as a pair {IdArticolo, quantity}.
                Crea(pref.IdCausaleProduzioneComposti, documento, New Object()() {New Object() {articolo("Id"), qta}}, magazzino)
                Dim scarichi As New List(Of Object())
                For Each c As DataRow In componenti
                    Dim necessaria As Double = If(c("QuantitàNecessaria") Is DBNull.Value, 0.0, CDbl(c("QuantitàNecessaria")))
                    scarichi.Add(New Object() {c("IdComponente"), necessaria * qta})
                Next
                Crea(pref.IdCausaleProduzioneComponenti, documento, scarichi.ToArray(), magazzino)
            Next
        End Sub

        ''' <summary>
        ''' Adds the movement through the Movimenti view and commits it with EndEdit before its
        ''' lines are added. Lines added through the FK_Movimenti_GiornaleMagazzino child view take
        ''' the movement's key, and since no IsCarico is set here, Giacenze.IsCarico reads the
        ''' direction from the movement.
        ''' </summary>
        Private Shared Sub Crea(ByVal idCausale As Integer, ByVal documento As DataRowView, ByVal righe()() As Object, ByVal magazzino As Object)
            Dim movimenti As DataView = GenericTools.DataProvider.GetData(Data.DataProvider.DataKeys.Movimenti)
            Dim mov As DataRowView = movimenti.AddNew()
            mov("IdCausaleMagazzino") = idCausale
            mov("IdDocumento") = documento("Id")
            ' A document without a date gets today's date.
            mov("Data") = If(documento("Data") Is DBNull.Value, Date.Today, documento("Data"))
            mov.EndEdit()
            Dim giornale As DataView = mov.CreateChildView("FK_Movimenti_GiornaleMagazzino")
            For Each r() As Object In righe
                Dim g As DataRowView = giornale.AddNew()
                g("IdArticolo") = r(0)
                g("Quantità") = r(1)
                g("IdMagazzino") = magazzino
                g.EndEdit()
            Next
            ' Recomputes the stock for the new lines in memory only: not a deletion, and nothing
            ' is written to the database.
            Giacenze.Aggiorna(mov, False, False)
        End Sub

    End Class

End Namespace
