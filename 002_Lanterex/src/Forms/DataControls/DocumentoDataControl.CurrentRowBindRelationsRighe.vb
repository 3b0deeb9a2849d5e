' Maintains the document-lines and expenses grids of a document editor. When the current document
' changes, `CurrentRowChanged` rebinds the price-list look-up, recomputes totals and sets which
' header fields are editable. `BindRelations` binds both grids to the document's child views.
' Selecting a line reconfigures its editable columns from the article's management type. Edits,
' inserts and deletes call `Compute`, and the VAT helper adds each line's amounts into the shared
' `mAliquote` list.
Imports Lanterex.Data

Imports System.Text

Imports Lanterex.Data.DataProvider
Imports Lanterex.Tools.GenericTools
Imports Lanterex.Enums
Imports Lanterex.Enums.Documenti
Imports Lanterex.Tools
Imports Lanterex.Features
Imports Lanterex.Exceptions
Imports Lanterex.Forms.DataControls
Namespace Forms.DataControls
Partial Class DocumentoDataControl
    Inherits DataControl

    ''' <summary>
    ''' Fills the current line's price, discounts and commissions from the first `ListiniArticoli`
    ''' entry that matches the line's price list and its article, or its service when there is no
    ''' article. For example, `IdArticolo` 5 and `IdListino` 3 give the filter "IdArticolo = 5 AND
    ''' IdListino = 3".
    ''' </summary>
    Private Sub OnListinoUpdated()

        'File di lavoro
        With grdRighe.GridEX
            'Verifico che sia presente una riga valida
            If .GetRow Is Nothing = True Then Exit Sub

            'Cerco il listino 
            Dim filter As String = String.Empty
            Dim idListino = .GetValue("IdListino")
            If idListino IsNot Nothing AndAlso Not idListino Is DBNull.Value Then
                Dim idArticolo = .GetValue("IdArticolo")
                Dim idPrestazione = .GetValue("IdPrestazione")
                If idArticolo IsNot Nothing AndAlso Not idArticolo Is DBNull.Value Then
                    filter = "IdArticolo = " & idArticolo
                ElseIf idPrestazione IsNot Nothing AndAlso Not idPrestazione Is DBNull.Value Then
                    filter = "IdPrestazione = " & idPrestazione
                End If

                ' The list id is appended only when an article or service condition exists, so a
                ' line with neither keeps an empty filter and falls into the reset block below.
                If String.IsNullOrEmpty(filter) = False Then filter &= " AND IdListino = " & idListino

                Dim rows = CType(Lanterex.Tools.GenericTools.DataProvider.CompanyDataSet.ListiniArticoli.Select(filter), companyDataSet.ListiniArticoliRow())
                If rows.Length > 0 Then
                    ' Only `rows(0)` is used when several entries match, and its `Id` links the
                    ' line to that price-list entry.
                    .GetRow.DataRow("IdListinoArticolo") = rows(0).Id

                    ' For VAT-inclusive lists the calculated price goes to `PrezzoIvato` and
                    ' `Prezzo` is zeroed; otherwise `PrezzoIvato` is derived from the net price
                    ' and the line's VAT.
                    If rows(0).IsIVAInclusa Then
                        .SetValue("PrezzoIvato", rows(0)("PrezzoCalcolato"))
                        .SetValue("Prezzo", 0)
                        _prezziListino = PrezziListino.IVAInclusa
                    Else
                        .SetValue("Prezzo", rows(0)("PrezzoCalcolato"))
                        .SetValue("PrezzoIvato", _
                                  PrezzoIvato(CType(rows(0)("PrezzoCalcolato"), Decimal), _
                                              GetIvaRiga(.GetRow)))
                    End If
                    .SetValue("Sconto1", rows(0)("Sconto1"))
                    .SetValue("Sconto2", rows(0)("Sconto2"))
                    .SetValue("Sconto3", rows(0)("Sconto3"))
                    .SetValue("Sconto4", rows(0)("Sconto4"))
                    .SetValue("Provvigione", rows(0)("Provvigione"))
                    .SetValue("ProvvigioneCapo", rows(0)("ProvvigioneCapo"))
                End If
            End If

            'Azzero i valori se non esiste un listino
            If String.IsNullOrEmpty(filter) = True Then
                .GetRow.DataRow("IdListinoArticolo") = DBNull.Value
                .SetValue("Prezzo", 0)
                .SetValue("PrezzoIvato", 0)
                .SetValue("Sconto1", 0)
                .SetValue("Sconto2", 0)
                .SetValue("Sconto3", 0)
                .SetValue("Sconto4", 0)
                .SetValue("Provvigione", 0)
                .SetValue("ProvvigioneCapo", 0)
            End If

        End With
    End Sub

    ''' <summary>
    ''' Inserts a blank line above the current one. Every following line's `Posizione` goes up by
    ''' one, and the new line takes the freed number, which is where the `Posizione`-sorted view
    ''' from `BindRelations` places it.
    ''' </summary>
    Private Sub OnInsertRequested()

        'File di lavoro
        With grdRighe.GridEX

            'Verifico che sia presente una riga valida
            If .GetRow Is Nothing = True Then Beep() : Exit Sub

            'Salvo la posizione corrente
            Dim filterPosition = .Row
            ' Read before the shift loop, because that loop also increments the current line's own
            ' `Posizione`.
            Dim currentPosition As Integer = CInt(.GetRow.Cells("Posizione").Value)

            .SuspendLayout()

            'Shifto di una riga i numeri di riga successivi
            Dim obsoleteRow As Janus.Windows.GridEX.GridEXRow
            For i As Integer = .RowCount - 2 To .Row Step -1
                obsoleteRow = .GetRow(i)
                obsoleteRow.BeginEdit()
                obsoleteRow.Cells("Posizione").Value += 1
                obsoleteRow.EndEdit()
            Next

            'Aggiungo la riga
            Dim newrow = CType(grdRighe.GridEX.DataSource, DataView).AddNew
            newrow.BeginEdit()
            newrow("Posizione") = currentPosition
            newrow.EndEdit()

            ' Re-selects the saved row index after the new row has been added.
            .Row = filterPosition
            .ResumeLayout()
            .Refresh()
        End With

    End Sub

    ''' <summary>
    ''' Numeric boxes and multi-column combos trigger a recompute only when their `modified` flag is
    ''' set, read late-bound through `sender`; every other control recomputes on leave.
    ''' </summary>
    Private Sub OnLeaveField(ByVal sender As Object, ByVal e As EventArgs)

        If TypeOf sender Is Janus.Windows.GridEX.EditControls.NumericEditBox OrElse TypeOf sender Is Lanterex.Forms.MultiColumnDataBoundCombo Then
            If sender.modified Then Compute()
        Else
            Compute()
        End If

    End Sub

    ''' <summary>
    ''' Adding or deleting lines changes the totals, so both handlers recompute.
    ''' </summary>
    Private Sub OnGridRecordAdded(ByVal sender As Object, ByVal e As EventArgs)
        Compute()
    End Sub

    Private Sub OnGridRecordsDeleted(ByVal sender As Object, ByVal e As EventArgs)
        Compute()
    End Sub


#Region "Events"

    ''' <summary>
    ''' Rebinds the child grids to the document's current row before the base handling runs, once a
    ''' save conflict has been resolved.
    ''' </summary>
    Protected Overrides Sub OnUpdateConflictResolved(ByVal sender As Object, ByVal e As Lanterex.Data.DataProvider.UpdateConflictEventArgs)
        If Not Feature Is Nothing AndAlso Not Feature.CurrentRow Is Nothing Then
            BindRelations(Feature.CurrentRow)
        End If

        MyBase.OnUpdateConflictResolved(sender, e)
    End Sub

#End Region

#Region "Troubleshooting"

    '19/08/2013
    '22/08/2013
    Friend Sub SuspendSecondaryBinding()
        ' Suspends binding only when the lines grid has rows, and records that in
        ' `mIsSecondaryBindingSuspended`. `ResumeSecondaryBinding` then resumes only what was
        ' actually suspended.
        If grdRighe.GridEX.RowCount > 0 Then
            mIsSecondaryBindingSuspended = True
            grdRighe.GridEX.SuspendBinding()
            grdSpese.GridEX.SuspendBinding()
        Else
            mIsSecondaryBindingSuspended = False
        End If
    End Sub

    Friend Sub ResumeSecondaryBinding()
        ' Resumes both grids and clears the flag, so a second call, or a call without a matching
        ' suspend, does nothing.
        If mIsSecondaryBindingSuspended = True Then
            grdRighe.GridEX.ResumeBinding()
            grdSpese.GridEX.ResumeBinding()
            mIsSecondaryBindingSuspended = False
        End If
    End Sub
#End Region

    'Intervento 69
    Protected Overrides Sub CurrentRowChanged(ByVal row As DataRowView)
        ' The base class handles the row change first. The price-list look-up and `Compute` then
        ' run against the newly current document.
        MyBase.CurrentRowChanged(row)

        '17/07/2018
        SetPrezzoEditType()

        BindListini()

        Compute()

        'Cancellazione
        btnAnnullaFatturato.Visible = CType(cboStato.SelectedValue IsNot DBNull.Value _
            AndAlso cboStato.SelectedValue = 2 AndAlso TypeOf ParentForm Is DataForms.DocumentoDataForm, Boolean)

        ' For `SaldoDDT` documents in the main form, the state combo's read-only setting follows
        ' the `CambioStatoDDT` preference.
        If cboTipo.SelectedValue IsNot DBNull.Value AndAlso cboTipo.SelectedValue = Enums.Documenti.Tipo.SaldoDDT Then
            If TypeOf ParentForm Is DataForms.DocumentoDataForm Then
                cboStato.ReadOnly = Not GenericTools.Preferenze.CambioStatoDDT
            End If
        End If

        ' The type combo is editable only for orders and customer quotes opened in
        ' `DocumentoDataForm` whose date is on or after the fixed cutoff in the code. Every other
        ' case makes it read-only.
        If Feature.Tag = ExtendedList.Ordini OrElse Feature.Tag = ExtendedList.PreventiviClienti Then
            If TypeOf ParentForm Is DataForms.DocumentoDataForm AndAlso _
                    Me.cboData.Value >= #10/1/2020# Then
                cboTipo.ReadOnly = False
            Else
                cboTipo.ReadOnly = True
            End If
        Else
            cboTipo.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Binds the lines grid's price-list drop-down to the lists that match the document's folder
    ''' and currency. It does nothing when the grid has no root table or no currency is selected.
    ''' </summary>
    Private Sub BindListini()
        Dim currency As DataRowView = cboValuta.CurrentRow
        Dim dv As DataView
        If grdRighe.GridEX.RootTable IsNot Nothing AndAlso currency IsNot Nothing Then
            Dim dt As DataTable = New DataTable
            If Feature.ApplicationFolder = ApplicationFolders.Vendite Then
                ' The source view is copied into a separate table, so the filter and sort set here
                ' leave the feature's own view unchanged. Sales folders use `TipoListino` 1 and
                ' purchase folders use 2.
                dv = CType(Feature.Features(ExtendedList.Listini).DataSource, DataView).ToTable.Copy.DefaultView
                ' With currency `Id` 4 the filter reads "TipoListino = 1 and IdValuta = 4".
                dv.RowFilter = "TipoListino = " & 1 & " and IdValuta = " & currency("Id").ToString
            ElseIf Feature.ApplicationFolder = ApplicationFolders.Acquisti Then
                dv = CType(Feature.Features(ExtendedList.ListiniAcquisto).DataSource, DataView).ToTable.Copy.DefaultView
                dv.RowFilter = "TipoListino = " & 2 & " and IdValuta = " & currency("Id").ToString
            End If
            If grdRighe.GridEX.RootTable.Columns("IdListino").DropDown IsNot Nothing Then
                dv.Sort = "Nome"
                CType(grdRighe.GridEX.RootTable.Columns("IdListino").DropDown, Janus.Windows.GridEX.GridEX).SetDataBinding(dv, "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Binds the lines grid to the document's rows sorted by `Posizione`, then binds the expenses
    ''' grid. Each grid uses a saved layout keyed by the feature tag, for example "Dettagli" plus
    ''' the tag.
    ''' </summary>
    Protected Overrides Sub BindRelations(ByVal row As DataRowView)
        Dim dv As DataView = row.CreateChildView("FK_Documenti_Righe")
        dv.Sort = "Posizione"

        ' The selection handler is detached while binding and reattached at the end, after one
        ' explicit `Righe_SelectionChanged` call has configured the columns for the new first
        ' selection.
        RemoveHandler grdRighe.GridEX.SelectionChanged, AddressOf OnSelectionChanged
        Dim state As String = "Dettagli" & Me.Feature.Tag.ToString
        grdRighe.SetDataBinding(dv, state)
        ' Without a saved view the grid takes its columns from the data, so the price-list and expense
        ' look-ups read below come from GridEXLayouts.
        If grdRighe.GridEX.RootTable.Columns("IdListino").DropDown Is Nothing Then GridEXLayouts.colListino(grdRighe.GridEX.RootTable.Columns("IdListino"), grdRighe.GridEX)

        ' Price columns take their display format and input mask from the preferred number of
        ' decimals. For example, 2 gives "n2" and "Number2".
        If Not GenericTools.Preferenze() Is Nothing Then
            Me.grdRighe.GridEX.RootTable.Columns("Prezzo").FormatString = String.Format("n{0}", GenericTools.Preferenze.Decimali)
            Me.grdRighe.GridEX.RootTable.Columns("PrezzoIvato").FormatString = String.Format("n{0}", GenericTools.Preferenze.Decimali)
            Me.grdRighe.GridEX.RootTable.Columns("PrezzoNetto").FormatString = String.Format("n{0}", GenericTools.Preferenze.Decimali)
            Me.grdRighe.GridEX.RootTable.Columns("Prezzo").InputMask = String.Format("Number{0}", GenericTools.Preferenze.Decimali)
            Me.grdRighe.GridEX.RootTable.Columns("PrezzoIvato").InputMask = String.Format("Number{0}", GenericTools.Preferenze.Decimali)
            Me.grdRighe.GridEX.RootTable.Columns("PrezzoNetto").InputMask = String.Format("Number{0}", GenericTools.Preferenze.Decimali)
        End If

        If grdRighe.GridEX.RootTable.Columns("IdListino") IsNot Nothing Then
            CType(grdRighe.GridEX.RootTable.Columns("IdListino").DropDown, Janus.Windows.GridEX.GridEX).AutoSizeColumns()
        End If

        state = "Spese" & Me.Feature.Tag.ToString
        ' Expenses are bound to the document's `FK_Documenti_SpeseDocumenti` child view, and their
        ' expense look-up comes from `GridEXLayouts` when the layout has none.
        grdSpese.SetDataBinding(row.CreateChildView("FK_Documenti_SpeseDocumenti"), state)
        If grdSpese.GridEX.RootTable.Columns("IdSpesa").DropDown Is Nothing Then GridEXLayouts.colSpesa(grdSpese.GridEX.RootTable.Columns("IdSpesa"), grdSpese.GridEX)
        CType(grdSpese.GridEX.RootTable.Columns("IdSpesa").DropDown, Janus.Windows.GridEX.GridEX).ColumnAutoResize = True
        Righe_SelectionChanged(Nothing)
        AddHandler grdRighe.GridEX.SelectionChanged, AddressOf OnSelectionChanged
    End Sub

#Region "Righe"

    ''' <summary>
    ''' Sets which columns of the selected line are editable from the article's management type.
    ''' When the caller passes no article, it is fetched with `GetArticle`. The price-history table
    ''' is cleared each time.
    ''' </summary>
    Private Sub Righe_SelectionChanged(Optional ByVal articolo As DataRow = Nothing)
        If articolo Is Nothing Then articolo = GetArticle()

        Dim gestione As Enums.Articoli.Gestione
        If articolo IsNot Nothing Then
            gestione = CType(articolo("Gestione"), Lanterex.Enums.Articoli.Gestione)
            Me.grdRighe.GridEX.RootTable.Columns("IdListino").EditType = Janus.Windows.GridEX.EditType.MultiColumnDropDown : Me.grdRighe.GridEX.RootTable.Columns("IdMagazzino").EditType = Janus.Windows.GridEX.EditType.MultiColumnCombo
        Else
            gestione = Lanterex.Enums.Articoli.Gestione.VenditaGenerica
            If Me.grdRighe.GridEX.GetValue("IdPrestazione") Is DBNull.Value Then
                Me.grdRighe.GridEX.RootTable.Columns("IdListino").EditType = Janus.Windows.GridEX.EditType.NoEdit
            Else
                Me.grdRighe.GridEX.RootTable.Columns("IdListino").EditType = Janus.Windows.GridEX.EditType.MultiColumnDropDown
            End If
            Me.grdRighe.GridEX.RootTable.Columns("IdMagazzino").EditType = Janus.Windows.GridEX.EditType.NoEdit
        End If
        _StoricoPrezzi.Rows.Clear()

        '18/07/2018
        SetPrezzoEditType()

        Select Case gestione
            Case Enums.Articoli.Gestione.VenditaAbbigliamento
                With grdRighe.GridEX.RootTable
                    .Columns("Tag").EditType = Janus.Windows.GridEX.EditType.DropDownList
                    .Columns("Colore").EditType = Janus.Windows.GridEX.EditType.MultiColumnDropDown
                    DisableColumnField(.Columns("TagExtra"))
                    DisableColumnField(.Columns("TagData"))
                End With

                ' Apparel articles get their size choices from the parent sizes row.
                Dim taglie As DataRow = articolo.GetParentRow("FK_Taglie_Articoli")
                With CType(grdRighe.GridEX.RootTable.Columns("Tag"), Janus.Windows.GridEX.GridEXColumn)
                    .HasValueList = True
                    .ValueList.Clear()
                    Dim vli As Janus.Windows.GridEX.GridEXValueListItem
                    If taglie IsNot Nothing Then
                        ' Reads columns `Taglia1` to `Taglia16` and adds only the non-null ones,
                        ' so a size table with 6 sizes yields 6 entries.
                        For i As Int16 = 1 To 16
                            vli = New Janus.Windows.GridEX.GridEXValueListItem
                            Dim tag As Object = taglie.Item("Taglia" & i.ToString)
                            If tag IsNot DBNull.Value Then
                                vli.Value = tag
                                vli.Text = CStr(tag)
                                grdRighe.GridEX.RootTable.Columns("Tag").ValueList.Add(vli)
                            End If
                        Next
                    End If
                End With

                With cboColore
                    .DisplayMember = "Colore"
                    .Feature = Feature.Features(ExtendedList.ArticoliColori)
                    ' The articles view is sorted by `Id` so `Find` can locate the article, whose
                    ' colour child rows become the colour combo's source.
                    Dim dv As DataView = Lanterex.Tools.GenericTools.DataProvider.GetData(Data.DataProvider.DataKeys.Articoli)
                    dv.Sort = "Id"
                    .DataSource = dv(dv.Find(articolo.Item("Id"))).CreateChildView("FK_Articoli_Colori")
                    .ValueMember = "Colore"
                    With .DropDownList
                        .RetrieveStructure()
                        .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                        .Columns.Clear()
                        Dim col As New Janus.Windows.GridEX.GridEXColumn
                        col.Key = "Colore"
                        col.Caption = "Colore"
                        col.DataMember = "Colore"
                        .Columns.Add(col)
                        .AutoSizeColumns()
                        .Enabled = True
                    End With
                End With
            ' Stocked articles enable lot, extra and date fields and disable colour.
            Case Enums.Articoli.Gestione.Deposito, Enums.Articoli.Gestione.Magazzino
                With grdRighe.GridEX.RootTable
                    .Columns("Tag").EditType = Janus.Windows.GridEX.EditType.MultiColumnDropDown
                    .Columns("TagExtra").EditType = Janus.Windows.GridEX.EditType.TextBox
                    .Columns("TagData").EditType = Janus.Windows.GridEX.EditType.CalendarCombo
                    DisableColumnField(.Columns("Colore"))
                End With

                With cboLotto
                    .DisplayMember = "Tag"
                    .Feature = Feature.Features(ExtendedList.ArticoliGiacenze)
                    Dim dv As DataView = CType(Lanterex.Tools.GenericTools.DataProvider.GetData(Data.DataProvider.DataKeys.Articoli), DataView)
                    dv.Sort = "Id"
                    Dim dvx As DataView = dv(dv.Find(articolo.Item("Id"))).CreateChildView("FK_Articoli_Giacenze")
                    ' Lots are listed with the largest stock first.
                    dvx.Sort = "Giacenza DESC"
                    .DataSource = dvx
                    .ValueMember = "Tag"
                    With .DropDownList
                        .RetrieveStructure()
                        .HeaderFormatStyle.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
                        .Columns.Clear()
                        Dim col As New Janus.Windows.GridEX.GridEXColumn
                        col.Key = "Tag"
                        col.Caption = "Lotto/num."
                        col.DataMember = "Tag"
                        .Columns.Add(col)
                        col = New Janus.Windows.GridEX.GridEXColumn
                        col.Key = "TagData"
                        col.Caption = "Data"
                        col.FormatString = "d"
                        col.DataMember = "TagData"
                        .Columns.Add(col)
                        col = New Janus.Windows.GridEX.GridEXColumn
                        col.Key = "TagExtra"
                        col.Caption = "Extra"
                        col.DataMember = "TagExtra"
                        .Columns.Add(col)
                        col = New Janus.Windows.GridEX.GridEXColumn
                        col.Key = "Giacenza"
                        col.Caption = "Giacenza"
                        col.DataMember = "Giacenza"
                        .Columns.Add(col)
                        .AutoSizeColumns()
                        .Enabled = True
                    End With
                End With
            ' Generic articles disable every tag column, which also clears any value on the
            ' current line.
            Case Enums.Articoli.Gestione.VenditaGenerica
                With grdRighe.GridEX.RootTable
                    DisableColumnField(.Columns("Tag"))
                    DisableColumnField(.Columns("TagExtra"))
                    DisableColumnField(.Columns("TagData"))
                    DisableColumnField(.Columns("Colore"))
                End With
        End Select
    End Sub

    'Intervento 52
    'Disabilita il campo e ne rimuove il valore
    Sub DisableColumnField(ByVal column As Janus.Windows.GridEX.GridEXColumn)

        ' Only the current line's value is cleared; other lines keep theirs. The value is cleared
        ' only when it is neither `DBNull` nor `Nothing`.
        column.EditType = Janus.Windows.GridEX.EditType.NoEdit

        'Monitoraggio errore 111
        'Rimuovo tutti i valori riportati in questo campo
        'Intervento 98
        'Cancello l'attribuzione del lotto ad articolo generico
        If grdRighe.GridEX.GetRow IsNot Nothing AndAlso grdRighe.GridEX.GetValue(column) IsNot DBNull.Value AndAlso grdRighe.GridEX.GetValue(column) IsNot Nothing Then
            grdRighe.GridEX.SetValue(column, DBNull.Value)
        End If

    End Sub

#End Region

#Region "Iva"

    ''' <summary>
    ''' Returns the VAT rate of a line and adds its amounts into `mAliquote`, one entry per VAT
    ''' code. A null VAT code returns 0 and leaves the list unchanged, and so does a code that
    ''' `GetIva` cannot find.
    ''' </summary>
    Private Function GestioneIva(ByVal row As Janus.Windows.GridEX.GridEXRow, Optional ByVal spese As Boolean = False) As Single
        Dim r As Single
        If row.Cells("IdCausaleIVA").Value IsNot DBNull.Value Then
            Dim drv = GetIva(row.Cells("IdCausaleIva").Value)
            If drv IsNot Nothing Then
                Dim iva As New ivaRighe
                iva.Id = CInt(row.Cells("IdCausaleIVA").Value)
                iva.Aliquota = CSng(drv("Aliquota"))
                iva.Nome = CStr(drv("Nome"))
                iva.Codice = drv("Codice").ToString
                iva.IsSplitPayment = CBool(drv("IsSplitPayment"))
                ' For lines, tax and gross come from `Compute_Righe`. For expenses they are
                ' computed here from the net amount times the rate: `ImportoNetto` 100 with
                ' `Aliquota` 0.22 gives `Imposta` 22 and `ImportoIvato` 122.
                If Not spese Then
                    Dim rg As TotaliRiga = Compute_Righe(row)
                    iva.Imposta = rg.Imposta
                    iva.ImportoIvato = rg.ImportoIvato
                Else
                    iva.Imponibile = CDec(row.Cells("ImportoNetto").Value)
                    iva.Imposta = iva.Imponibile * CDec(iva.Aliquota)
                    iva.ImportoIvato = iva.Imponibile + iva.Imposta
                End If
                iva.ImponibileLordo = CDec(row.Cells("ImportoNetto").Value)

                ' An existing entry with the same `Id` accumulates the amounts, and the updated
                ' copy is written back at index `n`, which counts alongside the loop. A new code
                ' is appended.
                Dim n As Int16 = 0
                Dim f As Boolean = False
                For Each a As ivaRighe In mAliquote
                    If a.Id = iva.Id Then
                        a.Imponibile += iva.Imponibile
                        a.ImponibileLordo += iva.ImponibileLordo
                        a.ImportoIvato += iva.ImportoIvato
                        a.Imposta += iva.Imposta
                        mAliquote.Item(n) = a
                        f = True
                        Exit For
                    End If
                    n += 1S
                Next
                If f = False Then
                    mAliquote.Add(iva)
                End If
                r = iva.Aliquota

            Else
                r = 0
            End If
        End If
        Return r
    End Function

#End Region

#Region "Sconto"
    ''' <summary>
    ''' Applies the percentage discounts through `ImportoScontato` first, then subtracts the
    ''' unconditional discount as a flat amount from the result.
    ''' </summary>
    Private Function prezzoRigaScontato(ByVal prezzo As Decimal, _
                                        ByVal scontoIncondizionato As Decimal, _
                                        ByVal ParamArray sconti As Decimal()) As Decimal
        Dim p As Decimal = ImportoScontato(prezzo, sconti)
        Return p - scontoIncondizionato
    End Function

#End Region

#Region "Utility"


    ''' <summary>
    ''' Turns a nullable database value into a `Decimal`, mapping `DBNull` to 0.
    ''' </summary>
    Private Function GetValueEx(ByVal sconto As Object) As Decimal
        If sconto IsNot DBNull.Value Then
            Return CDec(sconto)
        Else
            Return 0

        End If
    End Function


#End Region

End Class
End Namespace
