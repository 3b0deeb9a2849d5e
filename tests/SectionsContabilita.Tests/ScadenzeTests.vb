Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Tools

''' <summary>
''' Due dates taken into accounting, as the due-date editor's "pay and register" does it, and the balance sheets of
''' the entries that gives.
''' </summary>
<Collection("Company database")>
Public Class ScadenzeTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
    End Sub

    ''' <summary>
    ''' A sale to the client of 100 plus 22 of VAT written in the entry editor, its due date of 122 paid today, and
    ''' that due date taken into accounting on the bank account "   18" with the company's causale for collections.
    ''' Returns the due date's Id.
    ''' </summary>
    Private Function SaleCollected(ui As UiDriver) As Integer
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
        Dim features As New FeaturesCollection()
        Assert.True(RegistrazioniTests.WriteInvoice(ui, RegistrazioniTests.Section(features, ExtendedList.RegistrazioniContabili), tables, 2, 100.0, 100.0))
        Dim fattura = dp.GetData(DataKeys.RegistrazioniContabili)(0)
        ' The due date of the invoice, on the open item its entry's client line opened (as the issue of a sales
        ' invoice makes its due dates: Documenti.CreaScadenze takes the entry's PartitaAnno/PartitaNumero).
        Dim apertura = fattura.CreateChildView("FK_RegistrazioniContabili_RegistrazioniContabiliDettagli").Cast(Of DataRowView)().Single(Function(r) CInt(r("TipoConto")) = 2)
        Dim idScadenza = Ledger.Add(DataKeys.Scadenze, "IdAnagrafica", tables.IdCliente, "IdRegistrazioneContabile", fattura("Id"),
                                    "TipoScadenza", 1, "DocumentoNumeroParteNumerica", 7, "DocumentoData", Today,
                                    "DataScadenza", Today, "DataPagamento", Today, "Importo", 122.0,
                                    "PartitaAnno", apertura("PartitaAnno"), "PartitaNumero", apertura("PartitaNumero"))

        ' "Pay and register" of the due date's editor makes this dialog on the section of the due dates, standing
        ' on the due date (the command is offered with the accounting module, which the licence does not grant).
        Dim scadenze = RegistrazioniTests.Section(features, ExtendedList.Scadenze)
        scadenze.CurrencyManager.Position = CType(scadenze.DataSource, DataView).Cast(Of DataRowView)().ToList().FindIndex(Function(r) CInt(r("Id")) = idScadenza)
        Dim dialogType = GetType(Feature).Assembly.GetType("Lanterex.Forms.ScadenzeInContabilità")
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
        Return idScadenza
    End Function

    <Fact>
    Public Sub ADueDateOfASalesInvoiceTakenIntoAccountingGivesABalancedCollectionEntry()
        Dim ui As New UiDriver()
        Dim idScadenza = SaleCollected(ui)

        ' Read back from the company database: the bank in Dare, the client's open item closed in Avere.
        mDb.Open()
        Dim incasso = GenericTools.DataProvider.GetData(DataKeys.RegistrazioniContabili).Cast(Of DataRowView)().Single(Function(r) CInt(r("TipoRegistrazione")) <> 2)
        Assert.Equal(3, CInt(incasso("TipoRegistrazione")))   ' an accounting entry (Contabile), not an invoice
        Dim righe = incasso.CreateChildView("FK_RegistrazioniContabili_RegistrazioniContabiliDettagli").Cast(Of DataRowView)().ToList()
        Assert.Equal(2, righe.Count)
        Dim banca = righe.Single(Function(r) CStr(r("Conto")) = "   18")
        Dim cliente = righe.Single(Function(r) CStr(r("Conto")) = "   12    1")
        Assert.Equal(122.0, CDbl(banca("Dare")))
        Assert.Equal(122.0, CDbl(cliente("Avere")))
        Assert.Equal(idScadenza, CInt(cliente("IdScadenza")))
        ' The due date is settled by its collection, and so is the invoice's open item: the client's line closes the
        ' item the invoice opened, and Contabilità > Partite lists no open item.
        Assert.Equal(0.0, CDbl(GenericTools.DataProvider.GetData(DataKeys.Scadenze)(0)("ImportoDaPagare")))
        Assert.Equal(Today.Year & "/1", CStr(cliente("Partita")))
        Dim partite = (New FeaturesCollection())(ExtendedList.Partite)
        partite.Refetch()
        Assert.Equal(0, CType(partite.DataSource, DataView).Count)
    End Sub

    ''' <summary>A balance of the section Bilanci, as its Elabora menu makes it: the rows of its two columns.</summary>
    Private Shared Function Bilancio(control As Control, tipo As Short) As Dictionary(Of String, Double)()
        UiDriver.Ctl(Of Object)(control, "cboTipo").SelectedValue = tipo
        UiDriver.Ctl(Of Janus.Windows.UI.CommandBars.UIContextMenu)(control, "cmBilancio").PerformClick("Bilancio")
        Return {"GridEX1", "GridEX2"}.Select(
            Function(g) CType(UiDriver.Ctl(Of Janus.Windows.GridEX.GridEX)(control, g).DataSource, DataView).Cast(Of DataRowView)().
                            ToDictionary(Function(r) CStr(r("Conto")).Trim(), Function(r) CDbl(r("Totale")))).ToArray()
    End Function

    <Fact>
    Public Sub TheBalanceSheetsOfASaleCollectedShowTheProfitAndTheBankBalance()
        Dim ui As New UiDriver()
        SaleCollected(ui)
        Dim control = RegistrazioniTests.Shown(RegistrazioniTests.Section(New FeaturesCollection(), ExtendedList.TAG_Bilanci))

        Dim economico = Bilancio(control, 1)
        Assert.Equal(100.0, economico(1)("40 Ricavi vendite"))
        Assert.Equal(100.0, economico(0)("Utile d'esercizio"))

        ' The client's master shows nothing left to collect; the bank holds the 122, against 22 of VAT owed and the
        ' profit of 100.
        Dim patrimoniale = Bilancio(control, 2)
        Assert.Equal(122.0, patrimoniale(0)("18 Banca c/c"))
        Assert.Equal(0.0, patrimoniale(0)("12 Crediti verso clienti"))
        Assert.Equal(122.0, patrimoniale(0)("Totale Attività"))
        Assert.Equal(22.0, patrimoniale(1)("25 Erario c/IVA vendite"))
        Assert.Equal(100.0, patrimoniale(1)("Utile d'esercizio"))
        Assert.Equal(122.0, patrimoniale(1)("Totale a pareggio"))
        Assert.Empty(ui.Messages)
    End Sub

End Class
