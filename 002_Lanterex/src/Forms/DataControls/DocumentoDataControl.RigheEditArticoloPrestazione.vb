' Handles editing of document lines in the line grid and of expense lines in the expenses grid.
' Custom editors are paired with grid columns on edit start and end. Cell updates then fill a line
' from an article or a service, including default warehouse, price list and VAT causal, followed
' by a price recalculation and a document total recompute. ShowArticle and OnPrestazioneUpdated
' end in SetPrezzoEditType, which may bind the price history combo through
' SetPrezzoMultiColumnCombo. OnInitCustomEdit then opens that combo for the price columns. The
' selected party in cboAnagrafica, the current grid row and the stored preferences are read
' throughout.
Imports GE = Janus.Windows.GridEX
Imports Lanterex.Extensions
Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Licensing
Imports Lanterex.Tools
Imports Spesometro

Namespace Forms.DataControls
  Partial Public Class DocumentoDataControl
    Inherits DataControl

#Region "Fields"

#End Region

#Region " Handlers "

    ''' <summary>
    ''' Opens the custom editor for a line-grid column by pairing it with its combo through
    ''' InitCustomComboEdit; only the keys listed here get an editor, and OnEndCustomEdit must use
    ''' the same column-to-combo pairs so the value read back comes from the combo that was opened.
    ''' Only CodiceArticolo passes "IdArticolo" as the extra key.
    ''' </summary>
    Private Sub OnInitCustomEdit(sender As Object, e As Janus.Windows.GridEX.InitCustomEditEventArgs)
      If e.Column.Key = "CodiceArticolo" Then
        InitCustomComboEdit(Me.cboArticolo, Me.grdRighe.GridEX, e, "IdArticolo")
      ElseIf e.Column.Key = "Descrizione" Then
        InitCustomComboEdit(Me.cboNomeArticolo, Me.grdRighe.GridEX, e, Nothing)
      ElseIf e.Column.Key = "IdPrestazione" Then
        InitCustomComboEdit(Me.cboPrestazione, Me.grdRighe.GridEX, e, Nothing)
      ElseIf e.Column.Key = "IdListino" Then
        ' The price-list prices are fetched on every edit start, before the combo is bound to the
        ' cell.
        GetPrezziDaListino()
        InitCustomComboEdit(Me.cboPrezziDaListino, Me.grdRighe.GridEX, e, Nothing)
      ElseIf e.Column.Key = "Prezzo" Or e.Column.Key = "PrezzoIvato" Then
        ' StartEdition on the price history combo is skipped on the grid's total row, while
        ' InitCustomComboEdit still runs for it.
        If Me.grdRighe.GridEX.GetRow.RowType <> GE.RowType.TotalRow Then
          Me.cboStoricoPrezzi.StartEdition()
        End If
        InitCustomComboEdit(Me.cboStoricoPrezzi, Me.grdRighe.GridEX, e, Nothing)
      ElseIf e.Column.Key = "Colore" Then
        InitCustomComboEdit(Me.cboColore, Me.grdRighe.GridEX, e, Nothing)
      ElseIf e.Column.Key = "Tag" Then
        InitCustomComboEdit(Me.cboLotto, Me.grdRighe.GridEX, e, Nothing)
      End If
    End Sub

    ''' <summary>
    ''' Closes the editor opened by OnInitCustomEdit with the same key-to-combo pairs; Prezzo and
    ''' PrezzoIvato share cboStoricoPrezzi, which SetPrezzoMultiColumnCombo binds to whichever of
    ''' the two is editable.
    ''' </summary>
    Private Sub OnEndCustomEdit(sender As Object, e As Janus.Windows.GridEX.EndCustomEditEventArgs)
      If e.Column.Key = "CodiceArticolo" Then
        EndCustomComboEdit(Me.cboArticolo, e, "IdArticolo")
      ElseIf e.Column.Key = "Descrizione" Then
        EndCustomComboEdit(Me.cboNomeArticolo, e, Nothing)
      ElseIf e.Column.Key = "IdPrestazione" Then
        EndCustomComboEdit(Me.cboPrestazione, e, Nothing)
      ElseIf e.Column.Key = "IdListino" Then
        EndCustomComboEdit(Me.cboPrezziDaListino, e, Nothing)
      ElseIf e.Column.Key = "Prezzo" Or e.Column.Key = "PrezzoIvato" Then
        EndCustomComboEdit(Me.cboStoricoPrezzi, e, Nothing)
      ElseIf e.Column.Key = "Colore" Then
        EndCustomComboEdit(Me.cboColore, e, Nothing)
      ElseIf e.Column.Key = "Tag" Then
        EndCustomComboEdit(Me.cboLotto, e, Nothing)
      End If
    End Sub

    ''' <summary>
    ''' Selection changes pass Nothing to Righe_SelectionChanged, whereas ShowArticle passes the
    ''' chosen article's row.
    ''' </summary>
    Private Sub OnSelectionChanged(sender As Object, e As EventArgs)
      Righe_SelectionChanged(Nothing)
    End Sub

    ''' <summary>
    ''' Picking an expense copies its amount and VAT causal from the row selected in the column's
    ''' own drop-down into the current expense line; every column, IdSpesa or not, then triggers the
    ''' totals recompute.
    ''' </summary>
    Private Sub OnCellUpdated_Spese(sender As Object, e As GE.ColumnActionEventArgs)
      Dim row As GE.GridEXRow = e.Column.GridEX.GetRow
      With Me.grdSpese.GridEX
        Select Case e.Column.Key
          Case "IdSpesa"
            .SetValue("ImportoNetto", CType(e.Column.DropDown, GE.GridEX).GetRow.DataRow("Importo"))
            .SetValue("IdCausaleIVA", CType(e.Column.DropDown, GE.GridEX).GetRow.DataRow("IdCausaleIVA"))
        End Select
      End With
      Me.Compute()
    End Sub

    ''' <summary>
    ''' The column key picks the specific updater; then, whatever column changed, the line's prices
    ''' are recalculated and the document totals recomputed, so the updaters only need to set source
    ''' values.
    ''' </summary>
    Private Sub OnCellUpdated_Righe(sender As Object, e As GE.ColumnActionEventArgs)
      Dim row As GE.GridEXRow = e.Column.GridEX.GetRow
      With row.GridEX
        Select Case e.Column.Key
          Case "CodiceArticolo"
            Me.OnArticoloUpdated()
          Case "Descrizione"
            Me.OnDescrizioneUpdated()
          Case "IdPrestazione"
            Me.OnPrestazioneUpdated()
          Case "IdListino"
            Me.OnListinoUpdated()
          Case "Tag"

            ' Lot data is copied only when Tag uses the custom lot combo; with no lot selected,
            ' TagExtra and TagData are cleared so no values from an earlier lot remain.
            If row.Cells("Tag").Column.EditType = GE.EditType.Custom Then
              With Me.cboLotto
                If Not .CurrentRow Is Nothing Then
                  Me.grdRighe.GridEX.SetValue("TagExtra", .CurrentRow("TagExtra"))
                  Me.grdRighe.GridEX.SetValue("TagData", .CurrentRow("TagData"))
                Else
                  Me.grdRighe.GridEX.SetValue("TagExtra", DBNull.Value)
                  Me.grdRighe.GridEX.SetValue("TagData", DBNull.Value)
                End If
              End With
            End If

        End Select
      End With
      Me.UpdatePrezzi_Righe(row)
      Me.Compute()
    End Sub

#End Region

    ''' <summary>
    ''' Writes the Compute_Righe totals back into the row: the current grid row goes through
    ''' SetValue so the values join the open cell edit, any other row is written straight to its
    ''' DataRow.
    ''' </summary>
    Private Sub UpdatePrezzi_Righe(ByVal row As GE.GridEXRow)
      Dim t As DocumentoDataControl.TotaliRiga = Me.Compute_Righe(row)
      If row Is row.GridEX.GetRow Then
        row.GridEX.SetValue("ImportoNetto", t.ImportoNetto)
        row.GridEX.SetValue("Prezzo", t.PrezzoIvaEsclusa)
        row.GridEX.SetValue("PrezzoIvato", t.PrezzoIvato)
        row.GridEX.SetValue("PrezzoNetto", t.PrezzoNetto)
        row.GridEX.SetValue("ImportoNetto", t.ImportoNetto)
      Else
        row.DataRow("ImportoNetto") = t.ImportoNetto
        row.DataRow("Prezzo") = t.PrezzoIvaEsclusa
        row.DataRow("PrezzoIvato") = t.PrezzoIvato
        row.DataRow("PrezzoNetto") = t.PrezzoNetto
        row.DataRow("ImportoNetto") = t.ImportoNetto
      End If
    End Sub

    ''' <summary>
    ''' Works only when the article-list feature is licensed. The combo's selected row wins;
    ''' otherwise the Articoli view is filtered by the key fields at indexes 1 to 3 of mKeyFields in
    ''' turn until exactly one row remains. Zero or several matches leave the line untouched.
    ''' </summary>
    Private Sub OnArticoloUpdated()
      If License.Supports(ExtendedList.ManageArticlesList) Then
        Dim articoloId As Object = Me.grdRighe.GridEX.GetValue("CodiceArticolo")
        If Not articoloId Is Nothing AndAlso articoloId IsNot DBNull.Value Then
          Dim articolo As DataRowView = Me.cboArticolo.CurrentRow
          If Not articolo Is Nothing Then
            Me.ShowArticle(articolo)
          Else
            Dim v As Lanterex.Data.DataProvider.ADataView = GenericTools.DataProvider.GetData(DataKeys.Articoli)
            ' Count is tested before each filter, so a view holding exactly one article is used
            ' unfiltered; each new filter replaces the previous one rather than narrowing it.
            For i As Int16 = 1 To 3
              If v.Count = 1 Then Exit For
              ' Single quotes are doubled for the RowFilter literal, e.g. code AB'1 becomes
              ' 'AB''1'.
              v.RowFilter = String.Format("{0} = '{1}'", Me.mKeyFields(i), articoloId.ToString().Replace("'", "''"))

            Next
            If v.Count = 1 Then
              Me.ShowArticle(v(0))
            End If
          End If
        End If
      End If
    End Sub

    ''' <summary>
    ''' A description chosen from the name combo fills the line as an article (when licensed). A
    ''' free description on a line with no VAT causal gets a default: the first customer card causal
    ''' of the selected party, else the only VAT causal if exactly one exists, else the documents
    ''' preference; if none is found the cell stays empty.
    ''' </summary>
    Private Sub OnDescrizioneUpdated()
      Dim nome As Object = Me.grdRighe.GridEX.GetValue("Descrizione")
      If Not nome Is Nothing AndAlso nome IsNot DBNull.Value Then
        Dim articolo As DataRowView = Me.cboNomeArticolo.CurrentRow
        If Not articolo Is Nothing Then
          If License.Supports(ExtendedList.ManageArticlesList) Then
            Me.ShowArticle(articolo)
          End If
        ElseIf Me.grdRighe.GridEX.GetValue("IdCausaleIVA") Is DBNull.Value Then
          Dim idIva As Object = DBNull.Value
          Dim v As Lanterex.Data.DataProvider.ADataView
          Dim anagrafica As DataRowView = Me.cboAnagrafica.CurrentRow
          Dim schede() As Lanterex.Data.companyDataSet.SchedeClientiRow
          ' schede stays Nothing when no party is selected, which the next test treats as having
          ' no card.
          If Not anagrafica Is Nothing Then
            schede = CType(anagrafica.Row, Lanterex.Data.companyDataSet.AnagraficheRow).GetSchedeClientiRowsByFK_Anagrafiche_SchedeClienti
          End If
          If Not schede Is Nothing AndAlso schede.Length > 0 AndAlso Not schede(0).IsIdCausaleIVANull Then
            idIva = schede(0).IdCausaleIVA
          Else
            v = Feature.Features(ExtendedList.ManageVatCausals).DataSource
            If v.Count = 1 Then
              idIva = v(0)("Id")
            ElseIf Not GenericTools.Preferenze.IsIdIVADocumentiNull Then
              idIva = GenericTools.Preferenze.IdIVADocumenti
            End If
          End If
          If idIva IsNot DBNull.Value Then
            Me.grdRighe.GridEX.SetValue("IdCausaleIVA", idIva)
          End If
        End If
      End If
    End Sub

    ''' <summary>
    ''' Fills the current line from an article row. Price list and VAT come from the party's
    ''' customer or supplier card according to the application folder, with fallbacks to a sole
    ''' record or to preferences. After code and name are set, Righe_SelectionChanged computes the
    ''' article price; edit types are then reset and prices reloaded when the price list changed.
    ''' </summary>
    Private Sub ShowArticle(ByVal articolo As DataRowView)
      Dim g As GE.GridEX = Me.grdRighe.GridEX
      Dim row As GE.GridEXRow = g.GetRow
      Dim idArticolo As Object = DBNull.Value
      Dim codiceArticolo As Object = DBNull.Value
      Dim nomeArticolo As Object
      Dim UMArticolo As Object
      Dim idCausaleIVA As Object = DBNull.Value
      Dim idListino As Object = DBNull.Value
      Dim gestione As Integer
      Dim idMagazzino As Object = DBNull.Value

      ' A line carries an article or a service, so the service is cleared first.
      g.SetValue("IdPrestazione", DBNull.Value)

      idArticolo = articolo("Id")
      codiceArticolo = articolo("Codice")
      nomeArticolo = articolo("Nome")
      gestione = CType(articolo("Gestione"), Integer)
      ' The price-list column gets the custom combo and the warehouse column a drop-down, as for
      ' service lines.
      g.RootTable.Columns("IdListino").EditType = GE.EditType.Custom
      g.RootTable.Columns("IdMagazzino").EditType = GE.EditType.MultiColumnDropDown

      Dim v As Lanterex.Data.DataProvider.ADataView = Feature.Features(ExtendedList.ManageMagazzini).DataSource
      ' With exactly one warehouse that one is used; otherwise the documents preference, else the
      ' line gets DBNull.
      If v.Count = 1 Then
        idMagazzino = v(0)("Id")
      ElseIf Not GenericTools.Preferenze.IsIdMagazzinoDocumentiNull Then
        idMagazzino = GenericTools.Preferenze.IdMagazzinoDocumenti
      End If

      ' Sales read the customer's price list and card, purchases the supplier's; with no party or
      ' another folder both stay DBNull.
      If Not Me.cboAnagrafica.CurrentRow Is Nothing Then
        If Feature.ApplicationFolder = ApplicationFolders.Vendite Then
          idListino = Me.cboAnagrafica.CurrentRow("IdListinoCliente")
          Dim schede() As companyDataSet.SchedeClientiRow = CType(Me.cboAnagrafica.CurrentRow.Row, companyDataSet.AnagraficheRow).GetSchedeClientiRowsByFK_Anagrafiche_SchedeClienti
          If schede.Length > 0 AndAlso Not schede(0).IsIdCausaleIVANull Then
            idCausaleIVA = schede(0).IdCausaleIVA
          End If
        ElseIf Feature.ApplicationFolder = ApplicationFolders.Acquisti Then
          idListino = Me.cboAnagrafica.CurrentRow("IdListinoFornitore")
          Dim schedeFornitore() As companyDataSet.SchedeFornitoriRow = CType(Me.cboAnagrafica.CurrentRow.Row, companyDataSet.AnagraficheRow).GetSchedeFornitoriRowsByFK_Anagrafiche_SchedeFornitori
          If schedeFornitore.Length > 0 AndAlso Not schedeFornitore(0).IsIdCausaleIVANull Then
            idCausaleIVA = schedeFornitore(0).IdCausaleIVA
          End If
        End If
      End If

      ' The preferred price list is used only when at least one price list of the folder's type
      ' exists (1 for sales, 2 for purchases); the preference itself is not matched against those
      ' rows.
      If idListino Is DBNull.Value AndAlso Not GenericTools.Preferenze.IsIdListinoDocumentiNull Then
        Dim idTipoListino As Lanterex.Enums.Listini.Tipo
        If Feature.ApplicationFolder = ApplicationFolders.Vendite Then
          idTipoListino = 1 'listino vendita
        ElseIf Feature.ApplicationFolder = ApplicationFolders.Acquisti Then
          idTipoListino = 2 'listino acquisto
        End If
        Dim rows() As companyDataSet.ListiniRow = GenericTools.DataProvider.CompanyDataSet.Listini.Select("TipoListino = " & idTipoListino)
        If rows.Length > 0 Then
          idListino = GenericTools.Preferenze.IdListinoDocumenti
        End If
      End If

      g.SetValue("CodiceArticolo", codiceArticolo)
      g.SetValue("Descrizione", nomeArticolo)

      'Calcola prezzo articolo
      Me.Righe_SelectionChanged(articolo.Row)

      g.SetValue("IdPrestazione", DBNull.Value)
      g.SetValue("IdMagazzino", idMagazzino)
      g.SetValue("IdListino", idListino)

      ' Choosing an article unlinks the line from any order line; these two fields are written
      ' directly on the DataRowView.
      CType(g.GetRow.DataRow, DataRowView).Item("IdRigaOrdine") = DBNull.Value
      CType(g.GetRow.DataRow, DataRowView).Item("IdOrdine") = DBNull.Value

      ' Size is copied only for matrix-managed articles (Gestione = 2); other articles clear any
      ' size left from a previous one.
      If gestione = 2 Then 'articolo gestito a matrice   
        g.SetValue("IdTaglia", articolo("IdTaglia"))
      Else 'articolo non gestito a matrice
        g.SetValue("IdTaglia", DBNull.Value)
      End If
      ' VAT causal fallback order: party card, article, the only VAT causal, documents preference;
      ' it may stay DBNull and is written anyway.
      If idCausaleIVA Is Nothing OrElse idCausaleIVA Is DBNull.Value Then
        idCausaleIVA = articolo("IdCausaleIVA")
        If idCausaleIVA Is DBNull.Value Then
          Dim causali As Lanterex.Data.DataProvider.ADataView = Feature.Features(ExtendedList.ManageVatCausals).DataSource
          If causali.Count = 1 Then
            idCausaleIVA = causali(0)("Id")
          ElseIf Not GenericTools.Preferenze.IsIdIVADocumentiNull Then
            idCausaleIVA = GenericTools.Preferenze.IdIVADocumenti
          End If
        End If
      End If
      g.SetValue("IdCausaleIVA", idCausaleIVA)

      'unità di misura
      UMArticolo = articolo("UMMovimenti").ToString
      If Not String.IsNullOrEmpty(UMArticolo) Then
        g.SetValue("UnitàMisura", UMArticolo)
      Else
        g.SetValue("UnitàMisura", GenericTools.Preferenze.UM)
      End If

      If Not idArticolo Is Nothing Then
        g.SetValue("IdArticolo", idArticolo)
      End If

      ' Runs after the article fields are set, because it decides between text box and price
      ' history from IdArticolo and IdPrestazione.
      Me.SetPrezzoEditType()

      'carica i dati sui prezzi
      If row.Cells("IdListino").DataChanged Then Me.OnListinoUpdated()

    End Sub

    ''' <summary>
    ''' Binds the price history combo to the given price column so it shows and returns that value,
    ''' then sets the column to custom edit so OnInitCustomEdit opens this combo for it.
    ''' </summary>
    Private Sub SetPrezzoMultiColumnCombo(ByVal col As GE.GridEXColumn)
      With Me.cboStoricoPrezzi
        .DisplayMember = col.Key

        'svuota la selezione al cambio riga
        .DataSource = _StoricoPrezzi

        .ValueMember = col.Key
        Dim dropDown As GE.GridEXDropDown = .DropDownList
        With dropDown
          ' RetrieveStructure builds the drop-down columns from the bound _StoricoPrezzi, so the
          ' formatting below is applied again on every call.
          CType(dropDown, GE.GridEX).RetrieveStructure()

          .Columns("Prezzo").TextAlignment = GE.TextAlignment.Far
          .Columns("Prezzo").AutoSizeMode = GE.ColumnAutoSizeMode.None
          ' Price columns use the preference decimal count, e.g. Decimali 3 gives format n3;
          ' discounts always show two decimals.
          .Columns("Prezzo").FormatString = "n" & GenericTools.Preferenze.Decimali
          .Columns("Prezzo").InputMask = "Number"

          .Columns("PrezzoIvato").TextAlignment = GE.TextAlignment.Far
          .Columns("PrezzoIvato").AutoSizeMode = GE.ColumnAutoSizeMode.None
          .Columns("PrezzoIvato").FormatString = "n" & GenericTools.Preferenze.Decimali
          .Columns("PrezzoIvato").InputMask = "Number"

          .Columns("PrezzoNetto").TextAlignment = GE.TextAlignment.Far
          .Columns("PrezzoNetto").AutoSizeMode = GE.ColumnAutoSizeMode.None
          .Columns("PrezzoNetto").FormatString = "n" & GenericTools.Preferenze.Decimali
          .Columns("PrezzoNetto").InputMask = "Number"


          .Columns("Sconto").TextAlignment = GE.TextAlignment.Center
          .Columns("Sconto").AutoSizeMode = GE.ColumnAutoSizeMode.None
          .Columns("Sconto").FormatString = "n2"
          .Columns("Sconto").InputMask = "Number"

          ' Only the combined Sconto column is shown; the four single discounts are hidden.
          .Columns("Sconto1").Visible = False
          .Columns("Sconto2").Visible = False
          .Columns("Sconto3").Visible = False
          .Columns("Sconto4").Visible = False

          CType(dropDown, GE.GridEX).HeaderFormatStyle.TextAlignment = GE.TextAlignment.Center

          ' Newest prices come first: by date descending, then by number descending within the
          ' same date.
          Dim SortKey0 As New GE.GridEXSortKey(.Columns("Data"), GE.SortOrder.Descending)
          Dim SortKey1 As New GE.GridEXSortKey(.Columns("Num"), GE.SortOrder.Descending)
          .SortKeys.Add(SortKey0)
          .SortKeys.Add(SortKey1)
        End With
      End With
      col.EditType = GE.EditType.Custom
    End Sub

    ''' <summary>
    ''' Chooses which price column is editable. With no current row both are locked; with DBNull in
    ''' cboIva nothing changes. Otherwise a false value makes PrezzoIvato editable and a true value
    ''' Prezzo, locking the other. A line with no article and no service gets a text box; an article
    ''' or service line gets the price history combo when the document's Classe is 1, else a text
    ''' box.
    ''' </summary>
    Private Sub SetPrezzoEditType()
      With Me.grdRighe.GridEX
        Dim row As GE.GridEXRow = .GetRow
        If row Is Nothing Then
          .RootTable.Columns("PrezzoIvato").EditType = GE.EditType.NoEdit
          .RootTable.Columns("Prezzo").EditType = GE.EditType.NoEdit
        ElseIf Not Me.cboIva.SelectedValue Is DBNull.Value Then

          If Not Me.cboIva.SelectedValue Then
            .RootTable.Columns("Prezzo").EditType = GE.EditType.NoEdit
            ' A row without a DataRow is treated like a line with no article and no service.
            If row.DataRow Is Nothing OrElse (row.DataRow("IdArticolo") Is DBNull.Value AndAlso row.DataRow("IdPrestazione") Is DBNull.Value) Then
              .RootTable.Columns("PrezzoIvato").EditType = GE.EditType.TextBox
            Else
              .RootTable.Columns("Prezzo").EditType = GE.EditType.NoEdit
              ' Classe is read from the document currently selected in the feature, not from the
              ' line.
              Dim documento As companyDataSet.DocumentiRow = CType(Feature.CurrentRow.Row, companyDataSet.DocumentiRow)
              If documento.Classe = 1 Then
                Me.SetPrezzoMultiColumnCombo(.RootTable.Columns("PrezzoIvato"))
              Else
                .RootTable.Columns("PrezzoIvato").EditType = GE.EditType.TextBox
              End If
            End If
          Else
            .RootTable.Columns("PrezzoIvato").EditType = GE.EditType.NoEdit
            If row.DataRow Is Nothing OrElse (row.DataRow("IdArticolo") Is DBNull.Value AndAlso row.DataRow("IdPrestazione") Is DBNull.Value) Then
              .RootTable.Columns("Prezzo").EditType = GE.EditType.TextBox
            Else
              .RootTable.Columns("PrezzoIvato").EditType = GE.EditType.NoEdit
              Dim documento As companyDataSet.DocumentiRow = CType(Feature.CurrentRow.Row, companyDataSet.DocumentiRow)
              If documento.Classe = 1 Then
                Me.SetPrezzoMultiColumnCombo(.RootTable.Columns("Prezzo"))
              Else
                .RootTable.Columns("Prezzo").EditType = GE.EditType.TextBox
              End If

            End If
          End If

        End If
      End With
    End Sub

    ''' <summary>
    ''' Does nothing unless IdPrestazione has a value and cboPrestazione has a selected row. Price
    ''' list and VAT follow the same party lookup as ShowArticle, but the warehouse is set only when
    ''' exactly one exists, with no preference fallback for warehouse or price list. Article-only
    ''' fields are cleared and the lot and colour columns locked.
    ''' </summary>
    Private Sub OnPrestazioneUpdated()
      With Me.grdRighe.GridEX
        Dim row As GE.GridEXRow = .GetRow
        Dim codicePrestazione As Object = DBNull.Value
        Dim nomePrestazione As Object
        Dim idCausaleIva As Object = DBNull.Value
        Dim idListino As Object = DBNull.Value
        Dim idMagazzino As Object = DBNull.Value
        Dim idRow As DataRowView = Me.cboPrestazione.CurrentRow
        Dim idPrestazione As Object = .GetValue("IdPrestazione")
        If Not idPrestazione Is Nothing AndAlso idPrestazione IsNot DBNull.Value AndAlso Not idRow Is Nothing Then
          .SetValue("IdArticolo", DBNull.Value)

          codicePrestazione = idRow("Id")
          nomePrestazione = idRow("Nome")

          .RootTable.Columns("IdListino").EditType = GE.EditType.Custom
          .RootTable.Columns("IdMagazzino").EditType = GE.EditType.MultiColumnDropDown
          Dim v As Lanterex.Data.DataProvider.ADataView = Feature.Features(ExtendedList.ManageMagazzini).DataSource
          If v.Count = 1 Then
            idMagazzino = v(0)("Id")
          End If

          If Not Me.cboAnagrafica.CurrentRow Is Nothing Then
            If Feature.ApplicationFolder = ApplicationFolders.Vendite Then
              idListino = Me.cboAnagrafica.CurrentRow("IdListinoCliente")
              Dim schede() As companyDataSet.SchedeClientiRow = CType(Me.cboAnagrafica.CurrentRow.Row, companyDataSet.AnagraficheRow).GetSchedeClientiRowsByFK_Anagrafiche_SchedeClienti
              If schede.Length > 0 AndAlso Not schede(0).IsIdCausaleIVANull Then
                idCausaleIva = schede(0).IdCausaleIVA
              End If
            ElseIf Feature.ApplicationFolder = ApplicationFolders.Acquisti Then
              idListino = Me.cboAnagrafica.CurrentRow("IdListinoFornitore")
              Dim schedeFornitore() As companyDataSet.SchedeFornitoriRow = CType(Me.cboAnagrafica.CurrentRow.Row, companyDataSet.AnagraficheRow).GetSchedeFornitoriRowsByFK_Anagrafiche_SchedeFornitori
              If schedeFornitore.Length > 0 AndAlso Not schedeFornitore(0).IsIdCausaleIVANull Then
                idCausaleIva = schedeFornitore(0).IdCausaleIVA
              End If
            End If
          End If

          .SetValue("IdMagazzino", idMagazzino)
          .SetValue("IdListino", idListino)

          ' VAT causal fallback order: party card, service row, the only VAT causal, documents
          ' preference.
          If idCausaleIva Is Nothing OrElse idCausaleIva Is DBNull.Value Then
            idCausaleIva = idRow("IdCausaleIVA")
            If idCausaleIva Is DBNull.Value Then
              Dim causali As Lanterex.Data.DataProvider.ADataView = Feature.Features(ExtendedList.ManageVatCausals).DataSource
              If causali.Count = 1 Then
                idCausaleIva = causali(0)("Id")
              ElseIf Not GenericTools.Preferenze.IsIdIVADocumentiNull Then
                idCausaleIva = GenericTools.Preferenze.IdIVADocumenti
              End If
            End If
          End If
          .SetValue("IdCausaleIVA", idCausaleIva)
          ' Unit, article code, lot data, colour and size belong to articles, so a service line
          ' clears them.
          .SetValue("UnitàMisura", DBNull.Value)
          .SetValue("Descrizione", nomePrestazione)
          .SetValue("IdArticolo", DBNull.Value)
          .SetValue("CodiceArticolo", DBNull.Value)
          .SetValue("Tag", DBNull.Value)
          .SetValue("TagData", DBNull.Value)
          .SetValue("TagExtra", DBNull.Value)
          .SetValue("Colore", DBNull.Value)
          .SetValue("IdTaglia", DBNull.Value)


          With Me.grdRighe.GridEX.RootTable
            .Columns("Tag").EditType = GE.EditType.NoEdit
            .Columns("Colore").EditType = GE.EditType.NoEdit
            .Columns("TagExtra").EditType = GE.EditType.NoEdit
            .Columns("TagData").EditType = GE.EditType.NoEdit
          End With

          ' Runs after IdArticolo is cleared, so SetPrezzoEditType sees the line as a service
          ' line.
          Me.SetPrezzoEditType()
          'carica i dati sui prezzi
          If row.Cells("IdListino").DataChanged Then Me.OnListinoUpdated()
        End If
      End With
    End Sub

  End Class

End Namespace
