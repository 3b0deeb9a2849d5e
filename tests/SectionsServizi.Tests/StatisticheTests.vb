Imports System.Globalization
Imports System.Threading
Imports Janus.Windows.GridEX
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Forms.DataControls
Imports Lanterex.Tools

''' <summary>Statistics: the sales of a period computed from the invoices, grouped by customer.</summary>
<Collection("Company database")>
Public Class StatisticheTests

    ''' <summary>
    ''' Shared company database of the collection, handed in by xUnit.
    ''' </summary>
    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    <Fact>
    Public Sub TwoInvoicesAreSummedInTheStatisticOfTheirPeriod()
        ' The program runs in Italian (LANG=it_IT.UTF-8): the editor's period presets are Italian dates.
        Dim culture = Thread.CurrentThread.CurrentCulture
        ' The old culture is saved first and restored in the Finally block, so the change does not
        ' outlive this test on its thread.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT")
        Try
            mDb.Open()
            Dim dp = GenericTools.DataProvider
            Dim cliente = Dati.Anagrafiche()
            For Each fattura In {New With {.Numero = 1, .Importo = 100D}, New With {.Numero = 2, .Importo = 250.5D}}
                ' Two invoices for the same customer, dated 11 and 12 May 2025 (10 + Numero). Each
                ' has one line, with net amounts of 100 and 250.50.
                Dim doc = Aggiungi(DataKeys.Documenti, "IdTipoDocumento", 2, "Classe", 1, "Data", New Date(2025, 5, 10 + fattura.Numero),
                                   "IdAnagrafica", cliente("Id"), "NumeroParteNumerica", fattura.Numero, "IdValuta", 1)
                Aggiungi(DataKeys.Righe, "IdDocumento", doc("Id"), "Descrizione", "Consulenza", "Quantità", 1, "PrezzoNetto", fattura.Importo,
                         "ImportoNetto", fattura.Importo)
            Next
            dp.UpdateCompany(New DataKeys() {DataKeys.Documenti, DataKeys.Righe})
            ' Reopened after saving, so the statistic reads the stored rows.
            mDb.Open()

            Dim f = PagamentiTests.Sezione(ExtendedList.Statistiche)
            Dim risultato As GridEX = Nothing
            Using u As New Ui(
                Ui.On("StatisticaDataForm", Sub(form)
                                      Dim c = Ui.AllControls(form).OfType(Of StatisticaDataControl)().Single()
                                      Ui.Field(Of Object)(c, "editNome").Text = "Fatturato maggio"
                                      Ui.Field(Of Object)(c, "cboSceltaStatistica").SelectedValue = 1
                                      ' The period from 1 to 31 May 2025 covers both invoice
                                      ' dates. Grouping by RagioneSociale then gives one row per
                                      ' customer.
                                      Ui.Field(Of Object)(c, "cboDataDal").BindableValue = New Date(2025, 5, 1)
                                      Ui.Field(Of Object)(c, "cboDataAl").BindableValue = New Date(2025, 5, 31)
                                      Ui.Field(Of Object)(c, "cboGruppo1").Value = "RagioneSociale"
                                      Ui.Click(Ui.Field(Of Control)(c, "btnElabora"))
                                      ' The grid is kept after the form closes, so its data can be
                                      ' checked outside the script.
                                      risultato = Ui.Field(Of GridEX)(c, "grdStat")
                                      form.Close()
                                  End Sub),
                Ui.Answer("No"))
                ' Edit returns after the script has closed the form and answered No to the message
                ' that follows the close.
                f.Edit(Nothing)
                If u.Error IsNot Nothing Then Throw u.Error
            End Using
            Dim righe = DirectCast(risultato.DataSource, DataTable).Rows
            Assert.Equal(1, righe.Count)
            ' One customer, so one row holding 100 + 250.5 = 350.5.
            Assert.Equal(350.5D, CDec(righe(0)("ImportoNetto")))
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub TheStatisticOfDeferredInvoicesSelectsTheLinesOfADeferredInvoice()
        mDb.Open()
        Dim cliente = Dati.Anagrafiche()
        ' A document of type 4 with a single line of 480.
        Dim doc = Aggiungi(DataKeys.Documenti, "IdTipoDocumento", 4, "Classe", 1, "Data", New Date(2025, 6, 12),
                           "IdAnagrafica", cliente("Id"), "NumeroParteNumerica", 1, "IdValuta", 1)
        Dim riga = Aggiungi(DataKeys.Righe, "IdDocumento", doc("Id"), "Descrizione", "Consulenza", "Quantità", 1, "PrezzoNetto", 480D, "ImportoNetto", 480D)
        GenericTools.DataProvider.UpdateCompany(New DataKeys() {DataKeys.Documenti, DataKeys.Righe})
        ' The statistic types the editor offers; Elabora puts the type's filter on the document lines.
        ' (The statistic itself keeps the lines of the first provider it ran on, shared: the other test runs it.)
        Dim tipologie = DirectCast(Activator.CreateInstance(GetType(Feature).Assembly.GetType("Lanterex.Statistiche.Tipologie"), True), Collections.IEnumerable)
        ' Single: exactly one type must carry that name.
        Dim differite = tipologie.Cast(Of Object)().Single(Function(t) Ui.Field(Of String)(t, "Nome") = "Vendite: fatture differite")
        ' A new DataView over the whole Righe table, filtered only by the type's RowFilter, so the
        ' check does not depend on the lines the statistic keeps shared.
        Dim righe As New DataView(GenericTools.DataProvider.GetData(DataKeys.Righe).Table) With {.RowFilter = Ui.Field(Of String)(differite, "RowFilter")}
        ' The deferred invoice's line must pass that filter.
        Assert.Contains(riga("Id"), righe.Cast(Of DataRowView)().Select(Function(r) r("Id")))
    End Sub

End Class
