Imports Lanterex.Data.DataProvider
Imports Lanterex.Features

''' <summary>Accented text in a memo field (an article's name) is read back as it was typed, under the README's locale.</summary>
<Collection("Company database")>
Public Class TestiAccentatiTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    <Fact>
    Public Sub AnAccentedArticleNameIsReadBackAsTyped()
        mDb.Open()
        Using s As New Section(ExtendedList.Articolo)
            s.NewItem(ArticoliTests.FillArticle("DA-110", "Dado M10 qualità A", "8001234000062"))
        End Using
        Dim saved = mDb.ReadBack(DataKeys.Articoli).Cast(Of DataRowView).Single(Function(r) Object.Equals(r("Codice"), "DA-110"))
        Assert.Equal("Dado M10 qualità A", saved("Nome"))
    End Sub

End Class
