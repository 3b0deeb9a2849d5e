Imports System.IO
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Print
Imports Lanterex.Tools

''' <summary>Magazzino > Inventari: a print of an inventory, exported to PDF through the print manager as the list's print menu does.</summary>
<Collection("Company database")>
Public Class InventarioStampaTests

    ''' <summary>
    ''' The company database the "Company database" collection hands to each test class; the test
    ''' opens it before use.
    ''' </summary>
    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    ''' <summary>
    ''' Adds a row to the key's table without an editor; values come as name and value pairs, e.g.
    ''' "Codice", "ZZ-900", "Nome", "Zappa" sets two fields, so the count must be even.
    ''' </summary>
    Private Shared Function Add(key As DataKeys, ParamArray values() As Object) As DataRowView
        Dim r = GenericTools.DataProvider.GetData(key).AddNew()
        For i = 0 To values.Length - 1 Step 2
            r(CStr(values(i))) = values(i + 1)
        Next
        r.EndEdit()
        ' Each row is saved as soon as it is ended, before a later Add refers to it by its Id.
        GenericTools.DataProvider.UpdateCompany(key)
        Return r
    End Function

    <Fact>
    Public Sub AnInventoryPrintListsItsLinesInArticleCodeOrder()
        mDb.Open()
        Dim cartella = Path.Combine(mDb.Folder, "pdf")
        Ui.Run(Sub()
                   ' ZZ-900 is added before AA-100, so the print can only pass if it sorts the
                   ' lines by code rather than keeping their insertion order.
                   Dim zappa = Add(DataKeys.Articoli, "Codice", "ZZ-900", "Nome", "Zappa")
                   Dim ascia = Add(DataKeys.Articoli, "Codice", "AA-100", "Nome", "Ascia")
                   Dim inventario = Add(DataKeys.Inventari, "Nome", "Inventario di fine anno", "Data", Today, "Tipo", 1, "IsFiscale", False)
                   Add(DataKeys.DettagliInventario, "IdInventario", inventario("Id"), "IdArticolo", zappa("Id"), "Giacenza", 5.0, "Valore", 50.0)
                   Add(DataKeys.DettagliInventario, "IdInventario", inventario("Id"), "IdArticolo", ascia("Id"), "Giacenza", 3.0, "Valore", 12.0)
                   ' The print record ties a report to the Inventari list; its Id names the
                   ' project file written next.
                   Dim stampa = Add(DataKeys.Stampe, "Nome", "Inventario", "FeatureTag", CInt(ExtendedList.Inventari), "Tipo", CInt(PrintMode.Report))
                   Dim progetti = Path.Combine(mDb.Folder, mDb.CompanyId.ToString(), "Print Projects")
                   Directory.CreateDirectory(progetti)
                   ' The project file is a title line followed by one field per line, joined with
                   ' CRLF.
                   File.WriteAllText(Path.Combine(progetti, stampa("Id") & ".lst"),
                                     String.Join(vbCrLf, "Inventario", "Inventari.Nome", "DettagliInventario.CodiceArticolo", "DettagliInventario.Giacenza"))
                   Using form As New Form
                       PrintManager.Features = New FeaturesCollection()
                       PrintManager.Form = form
                       PrintManager.PdfExport(CInt(stampa("Id")), inventario.Row, "inventario.pdf", cartella)
                   End Using
                   ' The rows are taken away again: the other tests count the company's inventories.
                   For Each r In inventario.CreateChildView("FK_Inventari_DettagliInventario").Cast(Of DataRowView)().ToList() : r.Delete() : Next
                   ' The inventory's lines go first, then the inventory, its articles and the
                   ' print record.
                   inventario.Delete() : zappa.Delete() : ascia.Delete() : stampa.Delete()
                   ' One save with the detail key listed before its parent Inventari.
                   GenericTools.DataProvider.UpdateCompany({DataKeys.DettagliInventario, DataKeys.Inventari, DataKeys.Articoli, DataKeys.Stampe})
               End Sub)

        ' The inventory's lines (its detail table), sorted by article code.
        Dim pdf = File.ReadAllText(Path.Combine(cartella, "inventario.pdf"))
        ' The text is matched as it appears inside the PDF's content.
        Assert.Contains("(Inventari.Nome: Inventario di fine anno)", pdf)
        Dim primo = pdf.IndexOf("(AA-100 | 3)")
        Dim secondo = pdf.IndexOf("(ZZ-900 | 5)")
        ' IndexOf gives -1 when the text is absent, so primo > 0 proves AA-100's line is printed,
        ' and secondo > primo puts ZZ-900 after it; the whole PDF text is the failure message.
        Assert.True(primo > 0 AndAlso secondo > primo, pdf)
    End Sub

End Class
