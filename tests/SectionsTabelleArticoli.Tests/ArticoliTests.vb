Imports Janus.Windows.EditControls
Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Forms.DataControls

''' <summary>Articles and price lists: an article through its editor (with the duplicate-code refusal), its selling price in a customer price list, the price-list macro.</summary>
<Collection("Company database")>
Public Class ArticoliTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    ''' <summary>
    ''' Object.Equals compares the boxed values with their types. A boxed Integer does not equal a
    ''' boxed Long of the same number, so callers must pass a value of the column's type.
    ''' </summary>
    Private Shared Function Rows(view As DataView, field As String, value As Object) As List(Of DataRowView)
        Return view.Cast(Of DataRowView).Where(Function(r) Object.Equals(r(field), value)).ToList()
    End Function

    ''' <summary>What the user types in a new article's editor (Tabelle > Articoli > Nuovo).</summary>
    Friend Shared Function FillArticle(codice As String, nome As String, barcode As String) As Action(Of Form)
        ' Runs on the editor form once it opens. Every field is filled before Save is pressed, so
        ' the save sees all of them.
        Return Sub(f)
                   Dim c = Ui.EditorControl(Of ArticoloDataControl)(f)
                   Ui.Field(Of EditBox)(c, "editCodice").Text = codice
                   Ui.Field(Of EditBox)(c, "editNome").Text = nome
                   Ui.Field(Of EditBox)(c, "editBarcode").Text = barcode
                   ' The management mode is passed as a Short, the same form the other tests use
                   ' for Gestione.
                   Ui.Field(Of UIComboBox)(c, "cboGestione").SelectedValue = CShort(Lanterex.Enums.Articoli.Gestione.Normale)
                   Ui.Field(Of UICheckBox)(c, "chkAttivo").Checked = True
                   Ui.Press(f, "cmdSave")
               End Sub
    End Function

    <Fact>
    Public Sub AnArticleIsSavedAndASecondOneWithItsCodeIsRefused()
        mDb.Open()
        ' Cleared so that the Contains check below sees only messages raised in this test.
        Ui.Messages.Clear()
        Using s As New Section(ExtendedList.Articolo)
            s.NewItem(FillArticle("VT-420", "Vite 4x20", "8001234000017"))
            ' ReadBack loads the table through a second provider on the same file, so this checks
            ' what was stored, not the editor's in-memory row.
            Dim saved = Rows(mDb.ReadBack(DataKeys.Articoli), "Codice", "VT-420").Single()
            Assert.Equal("Vite 4x20", saved("Nome"))
            Assert.Equal("8001234000017", saved("Barcode"))

            ' A second article with the same code: refused; the editor is then closed without saving.
            Ui.Answers.Enqueue(DialogResult.No)
            s.NewItem(Sub(f)
                          FillArticle("VT-420", "Vite doppia", "8001234000024")(f)
                          ' FillArticle pressed Save. The refused editor stays open, which proves
                          ' the save did not close it.
                          Assert.True(f.Visible)
                          f.Close()
                      End Sub)
            Assert.Contains("Codice non univoco. E' già presente un articolo con questo codice.", Ui.Messages)
            ' Still exactly one row with the code, so the duplicate was not stored.
            Assert.Single(Rows(mDb.ReadBack(DataKeys.Articoli), "Codice", "VT-420"))
            ' The section itself lists only the first article.
            Assert.Equal(1, s.ListCount())
        End Using
    End Sub

    <Fact>
    Public Sub AnArticlesSellingPriceInACustomerPriceListIsSavedAndListed()
        mDb.Open()
        Using a As New Section(ExtendedList.Articolo)
            a.NewItem(FillArticle("DA-100", "Dado M10", "8001234000031"))
        End Using
        ' Kept as an Integer, because the grid cell and the price rows are compared with
        ' Object.Equals against it.
        Dim articolo = CInt(Rows(mDb.ReadBack(DataKeys.Articoli), "Codice", "DA-100").Single()("Id"))

        ' Vendite > Listini > Nuovo: the name, Aggiungi (MacroListini, all articles), the article's price, Salva.
        Using s As New Section(ExtendedList.ListiniCliente)
            s.NewItem(Sub(f)
                          Dim c = Ui.EditorControl(Of ListinoDataControl)(f)
                          Ui.Field(Of EditBox)(c, "editNome").Text = "Listino base"
                          ' Queued before Aggiungi, because Aggiungi opens the macro window
                          ' modally and blocks. The queued step presses Importa inside that
                          ' window.
                          Ui.EditorSteps.Enqueue(Sub(m) Ui.Field(Of UIButton)(m, "btnImporta").PerformClick())
                          Ui.Field(Of UIButton)(c, "btnAggiungi").PerformClick()
                          Dim grid = Ui.Field(Of GridEX)(Ui.Field(Of Control)(c, "Prezzi"), "GridEX")
                          ' Selects the article's row among those Aggiungi imported. Single throws
                          ' if the article was not imported.
                          grid.Row = Enumerable.Range(0, grid.RowCount).Single(Function(i) Object.Equals(grid.GetRow(i).Cells("IdArticolo").Value, articolo))
                          grid.SetValue("Prezzo", 12.5)
                          ' Commits the cell edit to the data source before Save.
                          grid.UpdateData()
                          Ui.Press(f, "cmdSave")
                      End Sub)
        End Using
        Dim listino = Rows(mDb.ReadBack(DataKeys.Listini), "Nome", "Listino base").Single()
        ' A list made from the customer section is stored as a selling list.
        Assert.Equal(CInt(Lanterex.Enums.Listini.Tipo.Vendita), CInt(listino("TipoListino")))
        Dim prezzo = Rows(mDb.ReadBack(DataKeys.ListiniArticoli), "IdArticolo", articolo).Single()
        Assert.Equal(CInt(listino("Id")), CInt(prezzo("IdListino")))
        ' Compared to six decimal places.
        Assert.Equal(12.5, CDbl(prezzo("Prezzo")), 6)

        ' Vendite > Prezzi vendita lists it.
        Using p As New Section(ExtendedList.PrezziVendita)
            ' The selling-prices section lists the article at the price saved. The exact equality
            ' holds because 12.5 is exact as a Double.
            Ui.Run(Sub() Assert.Contains(p.Feature.CurrencyManager.List.Cast(Of DataRowView), Function(r) Object.Equals(r("IdArticolo"), articolo) AndAlso CDbl(r("Prezzo")) = 12.5))
        End Using
    End Sub


    ''' <summary>
    ''' Vendite > Listini: a new customer price list with the article at 20, then Modifica (MacroListini)
    ''' with the given choices and Applica; returns the article's price stored in the list.
    ''' </summary>
    Private Function PriceAfterTheMacro(codice As String, nome As String, barcode As String, listino As String, scelte As Action(Of Form)) As Double
        mDb.Open()
        Using a As New Section(ExtendedList.Articolo)
            a.NewItem(FillArticle(codice, nome, barcode))
        End Using
        ' The new article's Id, used to find its row both in the grid and among the stored prices.
        Dim articolo = CInt(Rows(mDb.ReadBack(DataKeys.Articoli), "Codice", codice).Single()("Id"))
        Using s As New Section(ExtendedList.ListiniCliente)
            s.NewItem(Sub(f)
                          Dim c = Ui.EditorControl(Of ListinoDataControl)(f)
                          Ui.Field(Of EditBox)(c, "editNome").Text = listino
                          ' The first macro window, opened by Aggiungi, imports all articles, as
                          ' in the price-list test above.
                          Ui.EditorSteps.Enqueue(Sub(m) Ui.Field(Of UIButton)(m, "btnImporta").PerformClick())
                          Ui.Field(Of UIButton)(c, "btnAggiungi").PerformClick()
                          Dim grid = Ui.Field(Of GridEX)(Ui.Field(Of Control)(c, "Prezzi"), "GridEX")
                          grid.Row = Enumerable.Range(0, grid.RowCount).Single(Function(i) Object.Equals(grid.GetRow(i).Cells("IdArticolo").Value, articolo))
                          ' Every macro result below starts from this price of 20.
                          grid.SetValue("Prezzo", 20)
                          grid.UpdateData()
                          ' Queued before Modifica opens the second macro window. The caller's
                          ' choices are applied there, then Applica changes the prices in the
                          ' list.
                          Ui.EditorSteps.Enqueue(Sub(m)
                                                     scelte(m)
                                                     Ui.Field(Of UIButton)(m, "btnApplica").PerformClick()
                                                 End Sub)
                          Ui.Field(Of UIButton)(c, "btnModifica").PerformClick()
                          ' Saved after the macro, so the stored price is the changed one.
                          Ui.Press(f, "cmdSave")
                      End Sub)
        End Using
        Dim idListino = CInt(Rows(mDb.ReadBack(DataKeys.Listini), "Nome", listino).Single()("Id"))
        ' Only this list's rows are taken, then the article's row among them.
        Dim prezzo = Rows(mDb.ReadBack(DataKeys.ListiniArticoli), "IdListino", idListino).Single(Function(r) Object.Equals(r("IdArticolo"), articolo))
        Return CDbl(prezzo("Prezzo"))
    End Function

    ''' <summary>Vendite > Listini: Modifica (MacroListini) raises every price of the list by the percentage given, as its form says.</summary>
    <Fact>
    Public Sub TheMacroRaisesThePricesOfAPriceListByAPercentage()
        ' Modifica: "Aumenta" "del" 10 %.
        Assert.Equal(22.0, PriceAfterTheMacro("CH-200", "Chiodo 200", "8001234000042", "Listino rincarato",
                                              Sub(m)
                                                  Ui.Field(Of UIRadioButton)(m, "rbDel").Checked = True
                                                  ' The percentage is given as a fraction: 0.1 raises
                                                  ' 20 to 20 × 1.1 = 22.
                                                  Ui.Field(Of NumericEditBox)(m, "editPercent").Value = 0.1
                                              End Sub), 6)
    End Sub

    ''' <summary>Vendite > Listini: Modifica (MacroListini) with "di" raises every price of the list by the amount given.</summary>
    <Fact>
    Public Sub TheMacroRaisesThePricesOfAPriceListByAnAmount()
        ' Modifica: "Aumenta" "di" 5.
        Assert.Equal(25.0, PriceAfterTheMacro("CH-300", "Chiodo 300", "8001234000059", "Listino maggiorato",
                                              Sub(m)
                                                  Ui.Field(Of UIRadioButton)(m, "rbDi").Checked = True
                                                  ' An amount, added to the price: 20 + 5 = 25.
                                                  Ui.Field(Of NumericEditBox)(m, "editImporto").Value = 5
                                              End Sub), 6)
    End Sub

End Class
