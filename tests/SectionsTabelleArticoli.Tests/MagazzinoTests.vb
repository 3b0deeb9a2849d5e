Imports Janus.Windows.EditControls
Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Forms
Imports Lanterex.Forms.DataControls
Imports Lanterex.Tools

''' <summary>Warehouse (Magazzino): a goods movement that loads an article, its journal lines and the stock they make; an inventory made from that stock; the articles below their minimum stock.</summary>
<Collection("Company database")>
Public Class MagazzinoTests

    ''' <summary>
    ''' The company database shared by the collection; each test opens it first.
    ''' </summary>
    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    ''' <summary>
    ''' Object.Equals also compares types, so an Integer value never matches a field holding another
    ''' numeric type; this is why callers pass CInt(...) values.
    ''' </summary>
    Private Shared Function Rows(view As DataView, field As String, value As Object) As List(Of DataRowView)
        Return view.Cast(Of DataRowView).Where(Function(r) Object.Equals(r(field), value)).ToList()
    End Function

    ''' <summary>Adds a row of a table through its editor, the steps filling it before Salva; gives the new row's Id.</summary>
    Private Function AddWith(tag As ExtendedList, key As DataKeys, field As String, value As String, fill As Action(Of Form)) As Integer
        ' An existing row with the same value is reused, so tests sharing the database add the
        ' warehouse and the load reason only once; Single throws if two rows share the value.
        Dim existing = Rows(mDb.ReadBack(key), field, value)
        If existing.Any() Then Return CInt(existing.Single()("Id"))
        Using s As New Section(tag)
            ' The step is queued for the editor that NewItem opens; it fills the fields, then
            ' presses Salva.
            s.NewItem(Sub(f)
                          fill(f)
                          Ui.Press(f, "cmdSave")
                      End Sub)
        End Using
        ' The database is read again after saving to get the Id the new row received.
        Return CInt(Rows(mDb.ReadBack(key), field, value).Single()("Id"))
    End Function

    Private Function Warehouse() As Integer
        Return AddWith(ExtendedList.Magazzini, DataKeys.Magazzini, "Nome", "Magazzino centrale",
                       Sub(f) Ui.Field(Of EditBox)(Ui.EditorControl(Of MagazzinoDataControl)(f), "editNome").Text = "Magazzino centrale")
    End Function

    Private Function LoadReason() As Integer
        Return AddWith(ExtendedList.CausaliMagazzino, DataKeys.CausaliMagazzino, "Codice", "CAR",
                       Sub(f)
                           Dim c = Ui.EditorControl(Of CausaleMagazzinoDataControl)(f)
                           Ui.Field(Of EditBox)(c, "editCodice").Text = "CAR"
                           Ui.Field(Of EditBox)(c, "editNome").Text = "Carico da fornitore"
                           ' cboTipo takes the reason type as a Short, the Acquisto value of the
                           ' enum.
                           Ui.Field(Of UIComboBox)(c, "cboTipo").SelectedValue = CShort(Lanterex.Enums.CausaliMagazzino.Causale.Acquisto)
                       End Sub)
    End Function

    ''' <summary>Magazzino > Movimenti > Nuovo: the load reason, a line (the article's barcode typed in its cell, quantity, price), Salva.</summary>
    Private Sub Load(barcode As String, quantità As Double, prezzo As Double)
        ' AddWith's reuse makes this return the same Id on every call.
        Dim carico = LoadReason()
        Using s As New Section(ExtendedList.MovimentiMerce)
            s.NewItem(Sub(f)
                          Dim c = Ui.EditorControl(Of MovimentoMerceDataControl)(f)
                          ' The combo's value is the load reason's Id.
                          Ui.Field(Of MultiColumnDataBoundCombo)(c, "cboCausale").Value = carico
                          ' grdRighe is a control holding its grid in a field named GridEX.
                          Dim grid = Ui.Field(Of GridEX)(Ui.Field(Of Control)(c, "grdRighe"), "GridEX")
                          grid.MoveToNewRecord()
                          ' The barcode is typed into the IdArticolo cell; the test finds the
                          ' journal line later by the article's Id.
                          grid.SetValue("IdArticolo", barcode)
                          grid.SetValue("Quantità", quantità)
                          grid.SetValue("Prezzo", prezzo)
                          ' UpdateData commits the new record's cells before Salva.
                          grid.UpdateData()
                          Ui.Press(f, "cmdSave")
                      End Sub)
        End Using
    End Sub

    ''' <summary>A new article (Tabelle > Articoli > Nuovo) loaded into the warehouse; gives its Id.</summary>
    Private Function LoadNewArticle(codice As String, barcode As String, quantità As Double, prezzo As Double) As Integer
        ' A warehouse must exist before the article is loaded into it.
        Warehouse()
        Using a As New Section(ExtendedList.Articolo)
            a.NewItem(ArticoliTests.FillArticle(codice, "Articolo " & codice, barcode))
        End Using
        Load(barcode, quantità, prezzo)
        ' The article's Id is looked up by its code, since the editor step returns nothing.
        Return CInt(Rows(mDb.ReadBack(DataKeys.Articoli), "Codice", codice).Single()("Id"))
    End Function

    <Fact>
    Public Sub ALoadMovementPutsItsQuantityInStockAsItsJournalLineSays()
        mDb.Open()
        Dim magazzino = Warehouse()
        Dim carico = LoadReason()
        ' A load of 10 at 2.5 each; the LoadReason call inside Load returns the same Id as carico.
        Dim articolo = LoadNewArticle("RO-008", "96385074", 10, 2.5)
        ' Single: the load makes exactly one journal line for this new article.
        Dim riga = Rows(mDb.ReadBack(DataKeys.GiornaleMagazzino), "IdArticolo", articolo).Single()
        ' The journal line's movement carries the load reason.
        Assert.Equal(carico, CInt(Rows(mDb.ReadBack(DataKeys.Movimenti), "Id", riga("IdMovimento")).Single()("IdCausaleMagazzino")))
        Assert.Equal(magazzino, CInt(riga("IdMagazzino")))
        Assert.Equal(10.0, CDbl(riga("Quantità")))
        ' The price is compared to 6 decimal places.
        Assert.Equal(2.5, CDbl(riga("Prezzo")), 6)
        Dim giacenza = Rows(mDb.ReadBack(DataKeys.Giacenze), "IdArticolo", articolo).Single()
        Assert.Equal(magazzino, CInt(giacenza("IdMagazzino")))
        Assert.Equal(10.0, CDbl(giacenza("Giacenza")))

        ' Magazzino > Giornale: the line as a load of 10 of the article; Modifica opens its movement.
        Using g As New Section(ExtendedList.GiornaleMagazzino)
            Dim editor As String = Nothing
            ' EditItem selects the article's journal row and opens the editor that Modifica opens;
            ' the step records its type and closes it.
            g.EditItem("IdArticolo", articolo, Sub(f)
                                                    editor = f.GetType().Name
                                                    f.Close()
                                                End Sub)
            Assert.Equal("MovimentoMerceDataForm", editor)
            ' After EditItem the feature's current row is the selected journal line.
            Ui.Run(Sub()
                       Dim r = CType(g.Feature.CurrentRow, DataRowView)
                       Assert.True(CBool(r("IsCarico")))
                       Assert.Equal(10.0, CDbl(r("Quantità")))
                       Assert.Equal("RO-008", r("CodiceArticolo"))
                   End Sub)
        End Using
        ' Magazzino > Giacenze shows the stock the journal makes.
        Using st As New Section(ExtendedList.Giacenze)
            ' The article's stock rows are summed, so the check holds however the stock is split
            ' across rows; one load of 10 gives 10.
            Ui.Run(Sub() Assert.Equal(10.0, st.Feature.CurrencyManager.List.Cast(Of DataRowView).Where(Function(r) Object.Equals(r("IdArticolo"), articolo)).Sum(Function(r) CDbl(r("Giacenza")))))
        End Using
    End Sub


    ''' <summary>Magazzino > Inventari > Nuovo: Elabora fills the lines from the warehouse's stock and movements; Salva, then Elimina.</summary>
    <Fact>
    Public Sub AnInventoryFilledFromTheStockIsSavedWithItsLinesAndDeleted()
        mDb.Open()
        Dim magazzino = Warehouse()
        ' 7 pieces at 4 each, so the inventory should value them at 28.
        Dim articolo = LoadNewArticle("BU-010", "55555555", 7, 4)
        Using s As New Section(ExtendedList.Inventari)
            ' A first one processed and then closed without saving leaves nothing behind.
            Ui.Answers.Enqueue(DialogResult.No)
            s.NewItem(Sub(f)
                          Dim c = Ui.EditorControl(Of InventarioDataControl)(f)
                          Ui.Field(Of UIComboBox)(c, "cboMagazzino").SelectedValue = magazzino
                          Ui.Field(Of UIButton)(c, "btnElabora").PerformClick()
                          f.Close()
                      End Sub)
            s.NewItem(Sub(f)
                          Dim c = Ui.EditorControl(Of InventarioDataControl)(f)
                          ' The editor opens again on the page it was left on (Inventario): back to Generale.
                          Ui.Field(Of Janus.Windows.UI.Tab.UITab)(c, "tabInventari").SelectedTab = Ui.Field(Of Janus.Windows.UI.Tab.UITabPage)(c, "tabGeneale")
                          ' The second editor fills the name, picks the warehouse, processes and
                          ' saves.
                          Ui.Field(Of EditBox)(c, "editNome").Text = "Inventario di prova"
                          Ui.Field(Of UIComboBox)(c, "cboMagazzino").SelectedValue = magazzino
                          Ui.Field(Of UIButton)(c, "btnElabora").PerformClick()
                          Ui.Press(f, "cmdSave")
                      End Sub)
            ' Single: only the saved inventory exists, the first one left none.
            Dim inventario = Rows(mDb.ReadBack(DataKeys.Inventari), "Nome", "Inventario di prova").Single()
            Assert.Equal(magazzino, CInt(inventario("IdMagazzino")))
            ' CInt is needed because Rows matches by Object.Equals.
            Dim righe = Rows(mDb.ReadBack(DataKeys.DettagliInventario), "IdInventario", CInt(inventario("Id")))
            ' Every detail row in the database belongs to this inventory, so the discarded first
            ' processing saved no lines.
            Assert.Equal(mDb.ReadBack(DataKeys.DettagliInventario).Count, righe.Count)
            Assert.Single(mDb.ReadBack(DataKeys.Inventari))
            Dim riga = righe.Single(Function(r) CInt(r("IdArticolo")) = articolo)
            Assert.Equal(7.0, CDbl(riga("Giacenza")))
            ' Valore = Giacenza × price = 7 × 4 = 28.
            Assert.Equal(28.0, CDbl(riga("Valore")), 6)

            ' Edit > Elimina, confirmed: the inventory goes with its lines.
            Ui.Answers.Enqueue(DialogResult.Yes)
            ' The Yes queued above confirms Elimina.
            s.EditItem("Nome", "Inventario di prova", Sub(f) Ui.Press(f, "cmdDelete"))
            Assert.Empty(Rows(mDb.ReadBack(DataKeys.Inventari), "Nome", "Inventario di prova"))
            ' The inventory's lines are deleted together with it.
            Assert.Empty(Rows(mDb.ReadBack(DataKeys.DettagliInventario), "IdInventario", CInt(inventario("Id"))))
        End Using
    End Sub

    ''' <summary>Elabora with a lot in the warehouse's stock whose name has an apostrophe: the lot gets its line.</summary>
    <Fact>
    Public Sub AnInventoryIsProcessedWithALotWhoseNameHasAnApostrophe()
        mDb.Open()
        Dim magazzino = Warehouse()
        Dim articolo = LoadNewArticle("AP-001", "77777775", 1, 1)
        Ui.Run(Sub()
                   ' A stock row is added directly for the article with the lot's Tag "Lotto
                   ' dell'anno" and 4 pieces.
                   Dim giacenza = GenericTools.DataProvider.GetData(DataKeys.Giacenze).AddNew()
                   giacenza("IdArticolo") = articolo : giacenza("IdMagazzino") = magazzino : giacenza("Tag") = "Lotto dell'anno" : giacenza("Giacenza") = 4.0
                   giacenza.EndEdit()
                   GenericTools.DataProvider.UpdateCompany(DataKeys.Giacenze)
               End Sub)
        Dim righe As New List(Of Integer)
        Using s As New Section(ExtendedList.Inventari)
            ' Answers the close of the unsaved editor.
            Ui.Answers.Enqueue(DialogResult.No)
            s.NewItem(Sub(f)
                          Dim c = Ui.EditorControl(Of InventarioDataControl)(f)
                          Ui.Field(Of UIComboBox)(c, "cboMagazzino").SelectedValue = magazzino
                          Ui.Field(Of UIButton)(c, "btnElabora").PerformClick()
                          ' The lines are read from the in-memory data while the editor is still
                          ' open, before closing it without saving; only those with the lot's Tag
                          ' are kept.
                          righe.AddRange(Rows(GenericTools.DataProvider.GetData(DataKeys.DettagliInventario), "Tag", "Lotto dell'anno").Select(Function(r) CInt(r("IdArticolo"))))
                          f.Close()
                      End Sub)
        End Using
        ' Exactly one line for the lot, and it belongs to the article.
        Assert.Equal({articolo}, righe)
    End Sub

    ''' <summary>
    ''' The minimum stock set in the article's Giacenze page; the next goods movement shows the articles below it
    ''' (SottoscortaForm): the one loaded under its minimum, not the one above.
    ''' </summary>
    <Fact>
    Public Sub AfterAMovementTheArticlesBelowTheirMinimumStockAreListed()
        mDb.Open()
        ' 3 pieces are loaded, which will be below the minimum of 5; SC-002's 10 stay above it.
        Dim sotto = LoadNewArticle("SC-001", "33333335", 3, 1)
        Dim sopra = LoadNewArticle("SC-002", "44444440", 10, 1)
        Using a As New Section(ExtendedList.Articolo)
            For Each codice In {"SC-001", "SC-002"}
                a.EditItem("Codice", codice, Sub(f)
                                                 Dim grid = Ui.Field(Of GridEX)(Ui.Field(Of Control)(Ui.EditorControl(Of ArticoloDataControl)(f), "grdGiacenze"), "GridEX")
                                                 ' Row 0 is the article's first stock row, the one
                                                 ' the load created.
                                                 grid.Row = 0
                                                 grid.SetValue("IsGestioneSottoscorta", True)
                                                 grid.SetValue("ScortaMinima", 5)
                                                 grid.UpdateData()
                                                 Ui.Press(f, "cmdSave")
                                             End Sub)
            Next
        End Using
        ' The minimum set in the grid is saved in the stock table.
        Assert.Equal(5.0, CDbl(Rows(mDb.ReadBack(DataKeys.Giacenze), "IdArticolo", sotto).Single()("ScortaMinima")))

        ' Loading one more piece of SC-002 (up to 11) is the movement after which the
        ' below-minimum list opens; SC-001 stays at 3.
        Load("44444440", 1, 1)
        Ui.Run(Sub()
                   ' Single: exactly one below-minimum window is open.
                   Dim form = Application.OpenForms.OfType(Of Lanterex.SottoscortaForm)().Single()
                   Dim listed = Ui.Field(Of GridEX)(form, "grdArticoli").GetRows().Select(Function(r) CStr(r.Cells("CodiceArticolo").Value)).ToList()
                   Assert.Contains("SC-001", listed)
                   Assert.DoesNotContain("SC-002", listed)
                   ' Annulla closes the window, so a later test does not find two.
                   Ui.Field(Of UIButton)(form, "btnAnnulla").PerformClick()
               End Sub)
    End Sub

End Class
