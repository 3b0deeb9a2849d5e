Imports Lanterex.Data.DataProvider
Imports Lanterex.Enums.PrimaNota
Imports Lanterex.Features
Imports Lanterex.Tools

''' <summary>The first note (Prima nota): an entry written in its editor for a supplier.</summary>
<Collection("Company database")>
Public Class PrimaNotaTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
    End Sub

    <Fact>
    Public Sub AnOutgoingPaymentToASupplierIsSavedWithItsSubject()
        mDb.Fresh()
        Dim ledger As New Ledger()
        Dim idBanca = Ledger.Add(DataKeys.Banche, "Nome", "Banca di prova")
        Dim idModalita = Ledger.Add(DataKeys.ModalitàPagamento, "Nome", "Bonifico", "IsRiBa", False)
        Dim ui As New UiDriver()
        ui.WhileShowing(Of Lanterex.Forms.DataForms.PrimaNotaDataForm)(
            Sub() RegistrazioniTests.Section(New FeaturesCollection(), ExtendedList.PrimaNota).Edit(Nothing, Lanterex.TemplateEditMode.Normal, True, True),
            Sub(form)
                Dim dc = form.Controls.OfType(Of Lanterex.Forms.DataControls.PrimaNotaDataControl)().Single()
                UiDriver.Ctl(Of Object)(dc, "cboTipo").SelectedValue = CShort(TipoNota.Uscita)
                UiDriver.Ctl(Of Object)(dc, "cboData").BindableValue = Today
                UiDriver.Ctl(Of Object)(dc, "cboRisorsa").SelectedValue = idBanca
                ' The subject is picked among the clients and suppliers.
                UiDriver.Ctl(Of Object)(dc, "cboSoggetto").Value = ledger.IdFornitore
                UiDriver.Ctl(Of Object)(dc, "cboModalita").SelectedValue = idModalita
                UiDriver.Ctl(Of Object)(dc, "editImportoUscita").Value = 50D
                UiDriver.ClickCommand(form, "cmdSave")
            End Sub)
        Assert.Empty(ui.Messages)

        ' Read back from the company database.
        mDb.Open()
        Dim nota = GenericTools.DataProvider.GetData(DataKeys.PrimaNota).Cast(Of DataRowView)().Single()
        Assert.Equal(ledger.IdFornitore, CInt(nota("IdAnagrafica")))
        Assert.Equal(50.0, CDbl(nota("ImportoUscita")))
    End Sub

End Class
