Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Tools

<Collection("Company database")>
Public Class AnagraficheTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    <Fact>
    Public Sub FeaturesCollectionGivesTheSections()
        mDb.Open()
        Dim features As New FeaturesCollection()
        Assert.NotNull(features(ExtendedList.Clienti))
    End Sub

End Class
