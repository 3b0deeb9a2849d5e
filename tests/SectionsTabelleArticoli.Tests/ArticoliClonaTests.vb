Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Tools

''' <summary>Articoli, Clona: the copy of a saved article gets its code with "-copia1" (within the length of the code column).</summary>
<Collection("Company database")>
Public Class ArticoliClonaTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    <Fact>
    Public Sub TheCloneOfAnArticleGetsItsCodeWithCopia1()
        mDb.Open()
        Using s As New Section(ExtendedList.Articolo)
            s.NewItem(ArticoliTests.FillArticle("VT-520", "Vite 5x20", "8001234000055"))
            ' The main window's Clona on the article, then its save of the section; the copy's editor is saved as it opens.
            Ui.EditorSteps.Enqueue(Sub(f) Ui.Press(f, "cmdSave"))
            Ui.Run(Sub()
                       Dim cm = s.Feature.CurrencyManager
                       cm.Position = Enumerable.Range(0, cm.Count).Single(Function(i) Object.Equals(CType(cm.List(i), DataRowView)("Codice"), "VT-520"))
                       s.Feature.Clona(s.Feature.CurrentRow)
                       GenericTools.DataProvider.UpdateCompany(s.Feature.DataKey, False)
                   End Sub)
        End Using
        Dim copia = mDb.ReadBack(DataKeys.Articoli).Cast(Of DataRowView).Single(Function(r) Object.Equals(r("Codice"), "VT-520-copia1"))
        Assert.Equal("Vite 5x20", copia("Nome"))

        ' Both deleted again, for the tests that count the articles.
        Ui.Run(Sub()
                   For Each r In GenericTools.DataProvider.GetData(DataKeys.Articoli).Cast(Of DataRowView)().Where(Function(x) CStr(x("Codice")).StartsWith("VT-520")).ToList() : r.Delete() : Next
                   GenericTools.DataProvider.UpdateCompany(DataKeys.Articoli)
               End Sub)
    End Sub

End Class
