Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Tools

<Collection("Company database")>
Public Class ProbeTests
    Private ReadOnly mDb As CompanyDatabase
    Public Sub New(db As CompanyDatabase)
        mDb = db
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
    End Sub

    Private Function Setup() As Ledger
        mDb.Fresh()
        Dim t As New Ledger()
        Dim idMod = Ledger.Add(DataKeys.ModalitàPagamento, "Nome", "RiBa", "IsRiBa", True)
        Ledger.Add(DataKeys.Banche, "Nome", "Banca prova")
        Ledger.Add(DataKeys.Scadenze, "IdAnagrafica", t.IdCliente, "TipoScadenza", 1, "DocumentoNumeroParteNumerica", 7,
                   "DocumentoData", Today, "DataScadenza", Today, "Importo", 122.0, "IdModalitàPagamento", idMod)
        Return t
    End Function

    <Fact>
    Public Sub ProbePrimaNota()
        Dim t = Setup()
        Dim f = RegistrazioniTests.Section(New FeaturesCollection(), ExtendedList.PrimaNota)
        Dim ui As New UiDriver()
        ui.WhileShowing(Of Form)(Sub() f.Edit(Nothing, Lanterex.TemplateEditMode.Normal, True, True),
            Sub(form)
                Console.WriteLine("form " & form.GetType().Name)
                Dim dc = form.Controls.OfType(Of Lanterex.Forms.DataControls.PrimaNotaDataControl)().Single()
                UiDriver.Ctl(Of Object)(dc, "cboSoggetto").Value = t.IdCliente
                Console.WriteLine("soggetto " & CStr(UiDriver.Ctl(Of Object)(dc, "cboSoggetto").Value.ToString()))
                Dim inner As New UiDriver()
                inner.WhileShowing(Of Lanterex.Forms.PrimaNotaImportaScadenza)(Sub() UiDriver.Ctl(Of Object)(dc, "btnScadenza").PerformClick(),
                    Sub(d)
                        Console.WriteLine("dialog da pagare " & UiDriver.Ctl(Of Control)(d, "DaPagare").Text & " doc " & UiDriver.Ctl(Of Control)(d, "Documento").Text)
                        UiDriver.Ctl(Of Object)(d, "btnImporta").PerformClick()
                    End Sub)
                Console.WriteLine("entrata " & UiDriver.Ctl(Of Object)(dc, "editImportoEntrata").Value.ToString() & " tipo " & CStr(UiDriver.Ctl(Of Object)(dc, "cboTipo").SelectedValue.ToString()))
                UiDriver.Ctl(Of Object)(dc, "cboRisorsa").SelectedIndex = 0
                UiDriver.ClickCommand(form, "cmdSave")
                Console.WriteLine("msgs " & String.Join(" | ", ui.Messages))
            End Sub)
        mDb.Open()
        Console.WriteLine("primanota rows " & GenericTools.DataProvider.GetData(DataKeys.PrimaNota).Count)
        Console.WriteLine("scad pagata " & GenericTools.DataProvider.GetData(DataKeys.Scadenze)(0)("IsPagata").ToString())
    End Sub

End Class
