Imports Janus.Windows.EditControls
Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Forms.DataControls
Imports Lanterex.Tools

''' <summary>Articles managed by lots or by sizes and colours (Gestione) sold on an invoice: the line offers the article's lots, or its sizes and colours.</summary>
<Collection("Company database")>
Public Class DocumentoLottiTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    ''' <summary>
    ''' Vendite > Fatture accompagnatorie > Nuovo: the article typed in a line, then the line looked at; closed without saving.
    ''' The licence stand-in refuses the articles list, so the program leaves a typed code unlinked; past that check it
    ''' fills the line with ShowArticle, which the test calls for it.
    ''' </summary>
    Private Shared Sub InvoiceLine(codice As String, look As Action(Of DocumentoDataControl, GridEX))
        Using s As New Section(ExtendedList.FattAccClienti)
            ' No is queued for the save prompt raised when the unsaved invoice is closed.
            Ui.Answers.Enqueue(DialogResult.No)
            s.NewItem(Sub(f)
                          Dim c = Ui.EditorControl(Of DocumentoDataControl)(f)
                          Dim grid = Ui.Field(Of GridEX)(Ui.Field(Of Control)(c, "grdRighe"), "GridEX")
                          ' A new line in the invoice grid, whose article code is then typed.
                          grid.MoveToNewRecord()
                          grid.SetValue("CodiceArticolo", codice)
                          Dim articoli = GenericTools.DataProvider.GetData(DataKeys.Articoli)
                          ' Narrows the provider's articles view to the typed code, so articoli(0)
                          ' is that article's row.
                          articoli.RowFilter = "Codice = '" & codice & "'"
                          ' ShowArticle is reached by reflection with Ui.Flags and given the
                          ' article's row. That fills the line as the program does for a linked
                          ' code.
                          c.GetType().GetMethod("ShowArticle", Ui.Flags).Invoke(c, {articoli(0)})
                          ' The line is inspected before the editor is closed.
                          look(c, grid)
                          f.Close()
                      End Sub)
        End Using
        ' Empty shows that the No was used, so the editor did ask whether to save.
        Assert.Empty(Ui.Answers)   ' the editor asked whether to save, and was told No
    End Sub

    <Fact>
    Public Sub AnInvoiceLineOfALotManagedArticleOffersItsLots()
        mDb.Open()
        Using a As New Section(ExtendedList.Articolo)
            a.NewItem(Sub(f)
                          Dim c = Ui.EditorControl(Of ArticoloDataControl)(f)
                          Ui.Field(Of EditBox)(c, "editCodice").Text = "LT-77"
                          Ui.Field(Of EditBox)(c, "editNome").Text = "Vernice a lotti"
                          ' Lot management, which the invoice line must turn into a choice of
                          ' lots.
                          Ui.Field(Of UIComboBox)(c, "cboGestione").SelectedValue = CShort(Lanterex.Enums.Articoli.Gestione.Lotti)
                          Ui.Field(Of UICheckBox)(c, "chkAttivo").Checked = True
                          Ui.Press(f, "cmdSave")
                      End Sub)
        End Using
        ' The lot's stock, as a load with that lot leaves it.
        Ui.Run(Sub()
                   Dim dp = GenericTools.DataProvider
                   Dim articolo = dp.GetData(DataKeys.Articoli).Cast(Of DataRowView)().Single(Function(r) CStr(r("Codice")) = "LT-77")
                   ' The company's one warehouse (a second one would leave the other tests' lines without a warehouse).
                   Dim magazzino = dp.GetData(DataKeys.Magazzini).Cast(Of DataRowView)().FirstOrDefault()
                   If magazzino Is Nothing Then
                       ' Added only when the company has no warehouse yet.
                       magazzino = dp.GetData(DataKeys.Magazzini).AddNew()
                       magazzino("Nome") = "Magazzino centrale" : magazzino.EndEdit()
                       dp.UpdateCompany(DataKeys.Magazzini)
                   End If
                   Dim giacenza = dp.GetData(DataKeys.Giacenze).AddNew()
                   ' The stock row carries the lot's code in Tag, with 8 units in the warehouse.
                   ' The invoice line's lot list is expected to come from these rows.
                   giacenza("IdArticolo") = articolo("Id") : giacenza("IdMagazzino") = magazzino("Id") : giacenza("Tag") = "L-2026-01" : giacenza("Giacenza") = 8.0
                   giacenza.EndEdit()
                   ' Stored, so the editor opened next reads the lot.
                   dp.UpdateCompany(DataKeys.Giacenze)
               End Sub)

        ' Captured from inside the editor step and asserted after the editor has closed.
        Dim tagEdit As EditType
        Dim lotti As New List(Of String)
        InvoiceLine("LT-77", Sub(c, grid)
                                 ' The edit type of the line's Tag column, expected to be a
                                 ' drop-down of lots for this article.
                                 tagEdit = grid.RootTable.Columns("Tag").EditType
                                 Dim lotto = Ui.Field(Of MultiColumnCombo)(c, "cboLotto")
                                 ' The lot codes offered, read from the lot combo's data source.
                                 lotti.AddRange(CType(lotto.DataSource, DataView).Cast(Of DataRowView)().Select(Function(r) CStr(r("Tag"))))
                             End Sub)
        Assert.Equal(EditType.MultiColumnDropDown, tagEdit)
        ' Exactly the one lot stored above.
        Assert.Equal({"L-2026-01"}, lotti)
    End Sub

    <Fact>
    Public Sub AnInvoiceLineOfASizesAndColoursArticleOffersItsSizesAndColours()
        mDb.Open()
        Ui.Run(Sub()
                   Dim dp = GenericTools.DataProvider
                   Dim taglie = dp.GetData(DataKeys.Taglie).AddNew()
                   ' A size scale with three sizes in its numbered columns.
                   taglie("Nome") = "Adulto" : taglie("Taglia1") = "S" : taglie("Taglia2") = "M" : taglie("Taglia3") = "L"
                   taglie.EndEdit()
                   dp.UpdateCompany(DataKeys.Taglie)
                   ' Added directly to the data rather than through the editor. The Gestione value
                   ' and IdTaglia link the article to the size scale.
                   Dim articolo = dp.GetData(DataKeys.Articoli).AddNew()
                   articolo("Codice") = "TC-12" : articolo("Nome") = "Maglia" : articolo("IsAttivo") = True
                   ' The scale's Id is read after its UpdateCompany, so the link uses the stored
                   ' row's Id.
                   articolo("Gestione") = CShort(Lanterex.Enums.Articoli.Gestione.Abbigliamento) : articolo("IdTaglia") = taglie("Id")
                   articolo.EndEdit()
                   dp.UpdateCompany(DataKeys.Articoli)
                   For Each colore In {"Rosso", "Blu"}
                       Dim r = dp.GetData(DataKeys.Colori).AddNew()
                       ' Each colour row belongs to the article through IdArticolo, read after the
                       ' article's update.
                       r("IdArticolo") = articolo("Id") : r("Colore") = colore
                       r.EndEdit()
                   Next
                   dp.UpdateCompany(DataKeys.Colori)
               End Sub)

        Dim taglieRiga As New List(Of String)
        Dim colori As New List(Of String)
        InvoiceLine("TC-12", Sub(c, grid)
                                 ' For this article the line's Tag column offers the sizes as a
                                 ' value list rather than the lots.
                                 taglieRiga.AddRange(grid.RootTable.Columns("Tag").ValueList.Cast(Of GridEXValueListItem)().Select(Function(v) v.Text))
                                 Dim colore = Ui.Field(Of MultiColumnCombo)(c, "cboColore")
                                 colori.AddRange(CType(colore.DataSource, DataView).Cast(Of DataRowView)().Select(Function(r) CStr(r("Colore"))))
                             End Sub)
        ' The sizes are listed in the order of the scale's columns.
        Assert.Equal({"S", "M", "L"}, taglieRiga)
        ' The colours are listed in the order they were added.
        Assert.Equal({"Rosso", "Blu"}, colori)
    End Sub

End Class
