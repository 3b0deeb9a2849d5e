Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Print
Imports Lanterex.Tools

''' <summary>A RiBa list posted to accounting from its editor ("Registra in contabilità"), and printed with its due dates.</summary>
<Collection("Company database")>
Public Class DistinteRiBaTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
    End Sub

    ''' <summary>
    ''' A RiBa list saved with one due date of 122 of the client, not yet posted, on a bank that has its account "   18";
    ''' the company's causale for RiBa lists set (Preferenze, "Distinte RiBa"). Gives the due date's Id; the company is reopened.
    ''' </summary>
    Private Function SavedList(presentata As Date) As Integer
        mDb.Fresh()
        Dim tables As New Ledger()
        Dim dp = GenericTools.DataProvider
        Dim idBanca = Ledger.Add(DataKeys.Banche, "Nome", "Banca Assuntrice", "ABI", "05428", "CAB", "11101", "CC", "000000123456")
        Ledger.Add(DataKeys.Conti, "Conto", "   18", "Nome", "Banca c/c", "Sezione", 1, "TipoConto", 4, "IdBanca", idBanca)
        ' The company's causale for RiBa lists (Preferenze, "Distinte RiBa").
        Dim preferenze = dp.GetData(DataKeys.Preferenze)(0)
        preferenze("IdCausaleDistinteRiBa") = Ledger.Add(DataKeys.CausaliContabili, "Codice", "RB", "Nome", "Presentazione RiBa")
        preferenze.EndEdit()
        dp.UpdateCompany({DataKeys.Preferenze})
        ' A list saved with one due date of the client, not yet posted.
        Dim idDistinta = Ledger.Add(DataKeys.DistinteRiBa, "IdBanca", idBanca, "DataPresentazione", presentata, "StatoDistinta", 1,
                                    "IsAccorpata", False, "IsContabilità", False, "NumeroDisposizioni", 1, "TotaleDistinta", 122.0)
        Dim idScadenza = Ledger.Add(DataKeys.Scadenze, "IdAnagrafica", tables.IdCliente, "IdDistinta", idDistinta, "TipoScadenza", 1,
                                    "DocumentoNumeroParteNumerica", 7, "DocumentoData", Today.AddDays(-40), "DataScadenza", Today.AddDays(20), "Importo", 122.0)

        mDb.Open()
        Return idScadenza
    End Function

    <Fact>
    Public Sub ASavedRiBaListPostedToAccountingGivesANormalEntryOnTheBankAndTheClientsLedger()
        Dim presentata = Today.AddDays(-3)
        Dim idScadenza = SavedList(presentata)
        Dim ui As New UiDriver()
        Dim f = RegistrazioniTests.Section(New FeaturesCollection(), ExtendedList.DistinteRiBa)
        ui.WhileShowing(Of Form)(
            Sub() f.Edit(f.CurrentRow, Lanterex.TemplateEditMode.Edit, True, True),
            Sub(form)
                UiDriver.ClickCommand(form, "cmdContabilità")
                UiDriver.ClickCommand(form, "cmdSave")
            End Sub, "DistintaRiBaDataForm")
        Assert.Empty(ui.Messages)

        ' Read back: an ordinary entry (operation Normale, as the entry editor lists it) on the list's date and causale,
        ' the bank in Dare, the client's ledger account in Avere against the due date; the list is posted.
        mDb.Open()
        Dim entry = GenericTools.DataProvider.GetData(DataKeys.RegistrazioniContabili).Cast(Of DataRowView)().Single()
        Assert.Equal(3, CInt(entry("TipoOperazione")))
        Assert.Equal("Presentazione RiBa", CStr(entry("Nome")))
        Assert.Equal(presentata, CDate(entry("Data")))
        Dim righe = entry.CreateChildView("FK_RegistrazioniContabili_RegistrazioniContabiliDettagli").Cast(Of DataRowView)().ToList()
        Assert.Equal(2, righe.Count)
        Dim banca = righe.Single(Function(r) CStr(r("Conto")) = "   18")
        Dim cliente = righe.Single(Function(r) CStr(r("Conto")) = "   12    1")
        Assert.Equal(122.0, CDbl(banca("Dare")))
        Assert.Equal(122.0, CDbl(cliente("Avere")))
        Assert.Equal(2, CInt(cliente("TipoConto")))   ' the clients' ledger (PartitarioClienti)
        Assert.Equal(idScadenza, CInt(cliente("IdScadenza")))
        Assert.True(CBool(GenericTools.DataProvider.GetData(DataKeys.DistinteRiBa)(0)("IsContabilità")))
    End Sub

    <Fact>
    Public Sub ASavedRiBaListPrintsItsDueDates()
        SavedList(Today)
        Dim dp = GenericTools.DataProvider
        Dim stampa = dp.GetData(DataKeys.Stampe).AddNew()
        stampa("Nome") = "Distinta RiBa" : stampa("FeatureTag") = CInt(ExtendedList.DistinteRiBa) : stampa("Tipo") = CInt(PrintMode.Report)
        stampa.EndEdit()
        dp.UpdateCompany({DataKeys.Stampe})
        Dim progetti = IO.Path.Combine(mDb.Folder, mDb.CompanyId.ToString(), "Print Projects")
        IO.Directory.CreateDirectory(progetti)
        IO.File.WriteAllText(IO.Path.Combine(progetti, stampa("Id") & ".lst"),
                             String.Join(vbCrLf, "Distinta", "DistinteRiBa.TotaleDistinta", "DettagliDistintaRiBa.Descrizione", "DettagliDistintaRiBa.Importo"))
        Dim cartella = IO.Path.Combine(mDb.Folder, "pdf")

        ' Printed from the list's editor, which holds the list's due dates.
        Dim features As New FeaturesCollection()
        Dim f = RegistrazioniTests.Section(features, ExtendedList.DistinteRiBa)
        Dim ui As New UiDriver()
        ui.WhileShowing(Of Form)(
            Sub() f.Edit(f.CurrentRow, Lanterex.TemplateEditMode.Edit, True, True),
            Sub(form)
                PrintManager.Features = features
                PrintManager.Form = form
                PrintManager.PdfExport(CInt(stampa("Id")), f.CurrentRow.Row, "distinta.pdf", cartella)
                form.Close()
            End Sub, "DistintaRiBaDataForm")

        Dim pdf = IO.File.ReadAllText(IO.Path.Combine(cartella, "distinta.pdf"))
        Assert.Contains("(DistinteRiBa.TotaleDistinta: 122)", pdf)
        Assert.Contains("(Doc N 7 del " & Today.AddDays(-40).ToString("dd/MM/yyyy") & " | 122)", pdf)
        Assert.Empty(ui.Messages)
    End Sub

End Class
