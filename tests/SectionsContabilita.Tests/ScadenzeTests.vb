Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Tools

''' <summary>Due dates taken into accounting, as the due-date editor's "pay and register" does it.</summary>
<Collection("Company database")>
Public Class ScadenzeTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
    End Sub

    <Fact>
    Public Sub ADueDateOfASalesInvoiceTakenIntoAccountingGivesABalancedCollectionEntry()
        mDb.Fresh()
        Dim tables As New Ledger()
        Dim dp = GenericTools.DataProvider
        Ledger.Add(DataKeys.Conti, "Conto", "   18", "Nome", "Banca c/c", "Sezione", 1, "TipoConto", 1)
        Dim idIncasso = Ledger.Add(DataKeys.CausaliContabili, "Codice", "INC", "Nome", "Incasso da cliente")
        ' The company's preferred causale for the collections from clients.
        Dim preferenze = dp.GetData(DataKeys.Preferenze)(0)
        preferenze("IdCausaleScadenzeClienti") = idIncasso
        preferenze.EndEdit()
        dp.UpdateCompany({DataKeys.Preferenze})
        ' The due date of the client's invoice 7, paid today.
        Dim idScadenza = Ledger.Add(DataKeys.Scadenze, "IdAnagrafica", tables.IdCliente, "TipoScadenza", 1, "DocumentoNumeroParteNumerica", 7,
                                    "DocumentoData", Today, "DataScadenza", Today, "DataPagamento", Today, "Importo", 122.0,
                                    "PartitaAnno", Today.Year, "PartitaNumero", 7)

        ' "Pay and register" of the due date's editor makes this dialog on the section of the due dates, standing
        ' on the due date (the command is offered with the accounting module, which the licence does not grant).
        Dim scadenze = RegistrazioniTests.Section(New FeaturesCollection(), ExtendedList.Scadenze)
        scadenze.CurrencyManager.Position = CType(scadenze.DataSource, DataView).Cast(Of DataRowView)().ToList().FindIndex(Function(r) CInt(r("Id")) = idScadenza)
        Dim dialogType = GetType(Feature).Assembly.GetType("Lanterex.Forms.ScadenzeInContabilità")
        Dim ui As New UiDriver()
        Using dialog = CType(Activator.CreateInstance(dialogType), Form)
            dialogType.GetProperty("Feature", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(dialog, scadenze)
            ui.WhileShowing(Of Form)(
                Sub() dialog.ShowDialog(),
                Sub(form)
                    Assert.Equal("INC", UiDriver.Ctl(Of Object)(form, "cboCausale").Text)
                    UiDriver.Ctl(Of Object)(form, "cboConto").Value = "   18"
                    UiDriver.Ctl(Of Object)(form, "btnCreaRegistrazione").PerformClick()
                End Sub, "ScadenzeInContabilità")
            Assert.True(CBool(dialogType.GetField("mIsOk", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(dialog)), String.Join(" | ", ui.Messages))
        End Using

        ' Read back from the company database: the bank in Dare, the client's open item closed in Avere.
        mDb.Open()
        Dim saved = GenericTools.DataProvider.GetData(DataKeys.RegistrazioniContabili)
        Assert.Equal(1, saved.Count)
        Assert.Equal(3, CInt(saved(0)("TipoRegistrazione")))   ' an accounting entry (Contabile), not an invoice
        Dim righe = saved(0).CreateChildView("FK_RegistrazioniContabili_RegistrazioniContabiliDettagli").Cast(Of DataRowView)().ToList()
        Assert.Equal(2, righe.Count)
        Dim banca = righe.Single(Function(r) CStr(r("Conto")) = "   18")
        Dim cliente = righe.Single(Function(r) CStr(r("Conto")) = "   12    1")
        Assert.Equal(122.0, CDbl(banca("Dare")))
        Assert.Equal(122.0, CDbl(cliente("Avere")))
        Assert.Equal(idScadenza, CInt(cliente("IdScadenza")))
        ' The due date is settled by its collection.
        Assert.Equal(0.0, CDbl(GenericTools.DataProvider.GetData(DataKeys.Scadenze)(0)("ImportoDaPagare")))
    End Sub

End Class
