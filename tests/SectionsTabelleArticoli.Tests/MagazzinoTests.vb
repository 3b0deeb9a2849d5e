Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Forms
Imports Lanterex.Forms.DataControls

''' <summary>Warehouse (Magazzino): a goods movement that loads an article, its journal lines and the stock they make.</summary>
<Collection("Company database")>
Public Class MagazzinoTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    Private Shared Function Rows(view As DataView, field As String, value As Object) As List(Of DataRowView)
        Return view.Cast(Of DataRowView).Where(Function(r) Object.Equals(r(field), value)).ToList()
    End Function

    ''' <summary>Adds a row of a table through its editor, the steps filling it before Salva; gives the new row's Id.</summary>
    Private Function AddWith(tag As ExtendedList, key As DataKeys, field As String, value As String, fill As Action(Of Form)) As Integer
        Using s As New Section(tag)
            s.NewItem(Sub(f)
                          fill(f)
                          Ui.Press(f, "cmdSave")
                      End Sub)
        End Using
        Return CInt(Rows(mDb.ReadBack(key), field, value).Single()("Id"))
    End Function

    <Fact>
    Public Sub ALoadMovementPutsItsQuantityInStockAsItsJournalLineSays()
        mDb.Open()
        Dim magazzino = AddWith(ExtendedList.Magazzini, DataKeys.Magazzini, "Nome", "Magazzino centrale",
                                Sub(f) Ui.Field(Of EditBox)(Ui.EditorControl(Of MagazzinoDataControl)(f), "editNome").Text = "Magazzino centrale")
        Dim carico = AddWith(ExtendedList.CausaliMagazzino, DataKeys.CausaliMagazzino, "Codice", "CAR",
                             Sub(f)
                                 Dim c = Ui.EditorControl(Of CausaleMagazzinoDataControl)(f)
                                 Ui.Field(Of EditBox)(c, "editCodice").Text = "CAR"
                                 Ui.Field(Of EditBox)(c, "editNome").Text = "Carico da fornitore"
                             End Sub)
        Using a As New Section(ExtendedList.Articolo)
            a.NewItem(ArticoliTests.FillArticle("RO-008", "Rondella 8", "96385074"))
        End Using
        Dim articolo = CInt(Rows(mDb.ReadBack(DataKeys.Articoli), "Codice", "RO-008").Single()("Id"))

        ' Magazzino > Movimenti > Nuovo: the reason, a line (the article's EAN-8 barcode typed in its cell, quantity, price), Salva.
        Using s As New Section(ExtendedList.MovimentiMerce)
            s.NewItem(Sub(f)
                          Dim c = Ui.EditorControl(Of MovimentoMerceDataControl)(f)
                          Ui.Field(Of MultiColumnDataBoundCombo)(c, "cboCausale").Value = carico
                          Dim grid = Ui.Field(Of GridEX)(Ui.Field(Of Control)(c, "grdRighe"), "GridEX")
                          grid.MoveToNewRecord()
                          grid.SetValue("IdArticolo", "96385074")
                          grid.SetValue("Quantità", 10)
                          grid.SetValue("Prezzo", 2.5)
                          grid.UpdateData()
                          Ui.Press(f, "cmdSave")
                      End Sub)
        End Using
        Dim movimento = Rows(mDb.ReadBack(DataKeys.Movimenti), "IdCausaleMagazzino", carico).Single()
        Dim riga = Rows(mDb.ReadBack(DataKeys.GiornaleMagazzino), "IdMovimento", movimento("Id")).Single()
        Assert.Equal(articolo, CInt(riga("IdArticolo")))
        Assert.Equal(magazzino, CInt(riga("IdMagazzino")))
        Assert.Equal(10.0, CDbl(riga("Quantità")))
        Assert.Equal(2.5, CDbl(riga("Prezzo")), 6)
        Dim giacenza = Rows(mDb.ReadBack(DataKeys.Giacenze), "IdArticolo", articolo).Single()
        Assert.Equal(magazzino, CInt(giacenza("IdMagazzino")))
        Assert.Equal(10.0, CDbl(giacenza("Giacenza")))

        ' Magazzino > Giornale: the line as a load of 10 of the article; Modifica opens its movement.
        Using g As New Section(ExtendedList.GiornaleMagazzino)
            Dim editor As String = Nothing
            g.EditItem("IdArticolo", articolo, Sub(f)
                                                    editor = f.GetType().Name
                                                    f.Close()
                                                End Sub)
            Assert.Equal("MovimentoMerceDataForm", editor)
            Ui.Run(Sub()
                       Dim r = CType(g.Feature.CurrentRow, DataRowView)
                       Assert.True(CBool(r("IsCarico")))
                       Assert.Equal(10.0, CDbl(r("Quantità")))
                       Assert.Equal("RO-008", r("CodiceArticolo"))
                   End Sub)
        End Using
        ' Magazzino > Giacenze shows the stock the journal makes.
        Using st As New Section(ExtendedList.Giacenze)
            Ui.Run(Sub() Assert.Equal(10.0, st.Feature.CurrencyManager.List.Cast(Of DataRowView).Where(Function(r) Object.Equals(r("IdArticolo"), articolo)).Sum(Function(r) CDbl(r("Giacenza")))))
        End Using
    End Sub

End Class
