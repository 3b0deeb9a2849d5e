Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Tools

''' <summary>A journal entry's payment term (cboPagamento), picked among the payment terms (Pagamenti).</summary>
<Collection("Company database")>
Public Class RegistrazionePagamentoTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
    End Sub

    <Fact>
    Public Sub APurchaseEntryIsSavedWithThePaymentTermPickedInItsEditor()
        mDb.Fresh()
        Dim ledger As New Ledger()
        Dim idPagamento = Ledger.Add(DataKeys.Pagamenti, "Nome", "Bonifico 60 gg", "Rate", 1, "PeriodoPrimaRata", 2, "TipoPrimaRata", 1,
                                     "InizioScadenze", 0, "Periodicità", 0, "FineMese", False, "GiorniExtra", 0, "GiorniEsatti", False)
        Dim registrazioni = RegistrazioniTests.Section(New FeaturesCollection(), ExtendedList.RegistrazioniContabili)
        Dim ui As New UiDriver()
        ' The user types the payment term's name in the entry's Pagamento box.
        Assert.True(RegistrazioniTests.WriteInvoice(ui, registrazioni, ledger, 1, 50.0, 50.0,
                                                    Sub(dc) UiDriver.Ctl(Of Object)(dc, "cboPagamento").Text = "Bonifico 60 gg"),
                    String.Join(" | ", ui.Messages))

        ' Read back from the company database with a new provider.
        Using dp As New DataProvider(mDb.Folder)
            dp.ActiveCompanyId = mDb.CompanyId
            dp.LoadCompanyData()
            Dim entry = dp.GetData(DataKeys.RegistrazioniContabili).Cast(Of DataRowView)().Single()
            Assert.Equal(Of Object)(idPagamento, entry("IdPagamento"))
        End Using
    End Sub

End Class
