Imports System.IO
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Print
Imports Lanterex.Tools

''' <summary>Prints of the family's sections, and the commands the main window offers for them.</summary>
<Collection("Company database")>
Public Class StampeTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    <Fact>
    Public Sub AChequeIsPrintedToPdfThroughThePrintManager()
        mDb.Open()
        Dim dp = GenericTools.DataProvider
        Dim assegno = Aggiungi(DataKeys.Assegni, "Nome", "Fornitura carta", "IntestatoA", "Cartiera Romagnola Srl", "Importo", 250.5D)
        Dim stampa = Aggiungi(DataKeys.Stampe, "Nome", "Assegno", "FeatureTag", CInt(ExtendedList.Assegni), "Tipo", CInt(PrintMode.Report))
        dp.UpdateCompany(New DataKeys() {DataKeys.Assegni, DataKeys.Stampe})
        Dim progetti = Path.Combine(mDb.Folder, mDb.CompanyId.ToString(), "Print Projects")
        Directory.CreateDirectory(progetti)
        File.WriteAllText(Path.Combine(progetti, stampa("Id") & ".lst"), "Assegno")
        Dim cartella = Path.Combine(mDb.Folder, "pdf")

        Using form As New Form
            PrintManager.Features = New FeaturesCollection()
            PrintManager.Form = form
            Using u As New Ui()
                PrintManager.PdfExport(CInt(stampa("Id")), assegno.Row, "assegno.pdf", cartella)
                Assert.Empty(u.Seen)
            End Using
        End Using

        Dim pdf = File.ReadAllText(Path.Combine(cartella, "assegno.pdf"))
        Assert.StartsWith("%PDF", pdf)
        Assert.Contains("(Assegni.Nome: Fornitura carta)", pdf)
        Assert.Contains("(Assegni.IntestatoA: Cartiera Romagnola Srl)", pdf)
    End Sub

    <Fact>
    Public Sub TheMainWindowOffersNewAndEditWhereTheSectionSupportsThem()
        mDb.Open()
        Dim features As New FeaturesCollection()
        ' A table: new and edit from the toolbar, no in-place editing in the grid.
        Dim cheques = features(ExtendedList.Assegni)
        Assert.True(cheques.Supports(SupportedCommands.Inserimento))
        Assert.True(cheques.Supports(SupportedCommands.Modifica))
        Assert.False(cheques.Supports(SupportedCommands.Insert))
        ' The preferences: one record, edited but never added.
        Dim preferenze = features(ExtendedList.Preferenze)
        Assert.False(preferenze.Supports(SupportedCommands.Inserimento))
        Assert.True(preferenze.Supports(SupportedCommands.Modifica))
        ' A computed list: neither.
        Dim mastrini = features(ExtendedList.Mastrini)
        Assert.False(mastrini.Supports(SupportedCommands.Inserimento))
        Assert.False(mastrini.Supports(SupportedCommands.Modifica))
    End Sub

End Class
