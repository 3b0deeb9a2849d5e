Imports Lanterex.Data.DataProvider
Imports Lanterex.Enums.PrimaNota
Imports Lanterex.Features
Imports Lanterex.Tools

''' <summary>
''' A first-note entry for a supplier and one importing a due date, a VAT register processed twice in one session,
''' and an account of the chart edited after the chart was shown: each through its section and editor, read back
''' from the database.
''' </summary>
<Collection("Company database")>
Public Class PrimaNotaRegistriPianoContiTests

    ''' <summary>
    ''' Shared company database for the "Company database" collection. Tests reset it with Fresh and
    ''' reload it with Open before reading back.
    ''' </summary>
    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
        ' Dates and messages are read with Italian conventions on each test's thread.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
    End Sub

    <Fact>
    Public Sub AnOutgoingPaymentToASupplierIsSavedWithItsSubject()
        mDb.Fresh()
        ' VB ignores case, so in this test the name Ledger refers to this local variable. The
        ' shared Add is reached through it, with the same effect.
        Dim ledger As New Ledger()
        Dim idBanca = Ledger.Add(DataKeys.Banche, "Nome", "Banca di prova")
        Dim idModalita = Ledger.Add(DataKeys.ModalitàPagamento, "Nome", "Bonifico", "IsRiBa", False)
        Dim ui As New UiDriver()
        ui.WhileShowing(Of Lanterex.Forms.DataForms.PrimaNotaDataForm)(
            Sub() RegistrazioniTests.Section(New FeaturesCollection(), ExtendedList.PrimaNota).Edit(Nothing, Lanterex.TemplateEditMode.Normal, True, True),
            Sub(form)
                Dim dc = form.Controls.OfType(Of Lanterex.Forms.DataControls.PrimaNotaDataControl)().Single()
                ' The note is an outgoing payment, so its amount goes in the outgoing field.
                UiDriver.Ctl(Of Object)(dc, "cboTipo").SelectedValue = CShort(TipoNota.Uscita)
                UiDriver.Ctl(Of Object)(dc, "cboData").BindableValue = Today
                ' The bank just added is the resource the money leaves.
                UiDriver.Ctl(Of Object)(dc, "cboRisorsa").SelectedValue = idBanca
                ' The subject is picked among the clients and suppliers.
                UiDriver.Ctl(Of Object)(dc, "cboSoggetto").Value = ledger.IdFornitore
                UiDriver.Ctl(Of Object)(dc, "cboModalita").SelectedValue = idModalita
                ' The amount is typed as a Decimal. It is read back as 50 in ImportoUscita.
                UiDriver.Ctl(Of Object)(dc, "editImportoUscita").Value = 50D
                UiDriver.ClickCommand(form, "cmdSave")
            End Sub)
        ' No message means the save passed its checks without a refusal or a question.
        Assert.Empty(ui.Messages)

        ' Read back from the company database.
        mDb.Open()
        ' Only this note exists after Fresh, so Single finds it.
        Dim nota = GenericTools.DataProvider.GetData(DataKeys.PrimaNota).Cast(Of DataRowView)().Single()
        Assert.Equal(ledger.IdFornitore, CInt(nota("IdAnagrafica")))
        Assert.Equal(50.0, CDbl(nota("ImportoUscita")))
    End Sub

    <Fact>
    Public Sub AFirstNoteEntryImportingADueDateIsSavedWithTheDueDateAndItsDocument()
        mDb.Fresh()
        Dim tables As New Ledger()
        Dim idBanca = Ledger.Add(DataKeys.Banche, "Nome", "Banca A")
        Dim idModalita = Ledger.Add(DataKeys.ModalitàPagamento, "Nome", "Bonifico")
        ' The document is number 7 of today, for the Ledger's client. The due date below points to
        ' it by IdDocumento.
        Dim idDocumento = Ledger.Add(DataKeys.Documenti, "IdTipoDocumento", 4, "IdAnagrafica", tables.IdCliente, "NumeroParteNumerica", 7, "Data", Today)
        ' The client's due date for 122 is tied to the document and the payment method. The note
        ' imports it below.
        Dim idScadenza = Ledger.Add(DataKeys.Scadenze, "IdAnagrafica", tables.IdCliente, "IdDocumento", idDocumento, "IdModalitàPagamento", idModalita,
                                    "TipoScadenza", 1, "DocumentoNumeroParteNumerica", 7, "DocumentoData", Today, "DataScadenza", Today, "Importo", 122.0)
        Dim primaNota = RegistrazioniTests.Section(New FeaturesCollection(), ExtendedList.PrimaNota)
        Dim ui As New UiDriver()
        ' Contabilità > Prima nota, Nuovo: the client and the bank chosen, Scadenza imports the client's due date.
        ui.WhileShowing(Of Lanterex.Forms.DataForms.PrimaNotaDataForm)(
            Sub() primaNota.Edit(Nothing, Lanterex.TemplateEditMode.Normal, True, True),
            Sub(form)
                Dim dc = form.Controls.OfType(Of Lanterex.Forms.DataControls.PrimaNotaDataControl)().Single()
                UiDriver.Ctl(Of Object)(dc, "cboSoggetto").Value = tables.IdCliente
                UiDriver.Ctl(Of Object)(dc, "cboRisorsa").SelectedValue = idBanca
                ' A second driver handles the import dialog that opens while the note's editor is
                ' already shown.
                Dim scelta As New UiDriver()
                scelta.WhileShowing(Of Lanterex.Forms.PrimaNotaImportaScadenza)(
                    Sub() UiDriver.Ctl(Of Button)(dc, "btnScadenza").PerformClick(),
                    Sub(dialog) UiDriver.Ctl(Of Button)(dialog, "btnImporta").PerformClick())
                ' The save keeps what the import filled in: the due date, its document and its
                ' amount.
                UiDriver.ClickCommand(form, "cmdSave")
            End Sub)
        Assert.Empty(ui.Messages)

        mDb.Open()
        Dim salvata = GenericTools.DataProvider.GetData(DataKeys.PrimaNota).Cast(Of DataRowView)().Single()
        ' The saved note keeps the links to the imported due date and its document, and takes its
        ' 122 as incoming money.
        Assert.Equal(idScadenza, CInt(salvata("IdScadenza")))
        Assert.Equal(idDocumento, CInt(salvata("IdDocumento")))
        Assert.Equal(122.0, CDbl(salvata("ImportoEntrata")))
    End Sub

    <Fact>
    Public Sub TheVatRegistersOfSalesAndPurchasesAreProcessedOneAfterTheOther()
        mDb.Fresh()
        Dim tables As New Ledger()
        Dim features As New FeaturesCollection()
        Dim ui As New UiDriver()
        Dim registrazioni = RegistrazioniTests.Section(features, ExtendedList.RegistrazioniContabili)
        ' The sale is 100 plus 22% VAT. The purchase below, passed 1 as the kind, is 50.
        Assert.True(RegistrazioniTests.WriteInvoice(ui, registrazioni, tables, 2, 100.0, 100.0))
        Assert.True(RegistrazioniTests.WriteInvoice(ui, registrazioni, tables, 1, 50.0, 50.0))
        ' The company is reopened, so the register section loads both invoices from the database.
        mDb.Open()

        ' Contabilità > Registri IVA: this month's sales register, then the purchases register, in one session.
        Dim control = RegistrazioniTests.Shown(RegistrazioniTests.Section(New FeaturesCollection(), ExtendedList.RegistriIVA_Elaborazione))
        ' The period is set to the month number, so the current month covers both invoices written
        ' today.
        UiDriver.Ctl(Of Object)(control, "cboPeriodo").SelectedValue = Today.Month
        ' Both registers are processed in turn on the same control, without reopening the section.
        For Each registro In {tables.IdRegVendite, tables.IdRegAcquisti}
            UiDriver.Ctl(Of Object)(control, "cboRegistroIVA").SelectedValue = registro
            ui.Answering(Sub() UiDriver.Ctl(Of Object)(control, "btnElabora").PerformClick())
        Next
        Assert.Empty(ui.Messages)
        ' Exactly one line is numbered 1: the purchase of 50 with 50 × 22% = 11 of tax. The sales
        ' register's lines from the first run do not sit beside it with the same number.
        Dim righe = GenericTools.DataProvider.CompanyDataSet.DettagliRegistroIVA.Select("Progressivo = 1")
        Assert.Equal(50.0, CDbl(righe.Single()("Imponibile")))
        Assert.Equal(11.0, CDbl(righe.Single()("Imposta")))
    End Sub

    <Fact>
    Public Sub AnAccountRenamedAgainAfterTheChartWasShownAgainIsSaved()
        mDb.Fresh()
        Ledger.Add(DataKeys.Conti, "Conto", "   13", "SottoConto", "13", "Nome", "Crediti diversi", "Sezione", 1, "TipoConto", 1)
        Dim conti = RegistrazioniTests.Section(New FeaturesCollection(), ExtendedList.TAG_Conti)
        ' The chart control is placed in a shown form and bound to the section, as the main window
        ' shows it.
        Dim chart As New Lanterex.Forms.PianoContiControl With {.Dock = DockStyle.Fill}
        Dim host As New Form With {.Width = 900, .Height = 600}
        host.Controls.Add(chart)
        host.Show()
        chart.Feature = conti
        Dim ui As New UiDriver()
        ' Contabilità > Piano dei conti shown (the main window fills the chart each time), the account chosen in the
        ' tree and renamed in its editor; then once more.
        For Each nome In {"Crediti verso terzi", "Crediti vari"}
            ' The tree is refilled on each pass, so the second rename works on a freshly built
            ' tree and not on the first one.
            chart.Fill()
            Dim tree = UiDriver.Ctl(Of TreeView)(chart, "tvAttività")
            ' Selecting the first account under the first node of the assets tree moves the
            ' section's current row. Edit then opens that row.
            tree.SelectedNode = tree.Nodes(0).Nodes(0)
            ui.WhileShowing(Of Lanterex.Forms.DataForms.ContoDataForm)(
                Sub() conti.Edit(conti.CurrentRow, Lanterex.TemplateEditMode.Edit, True, False),
                Sub(form)
                    Dim box = form.Controls.Find("editNome", True).Single()
                    box.Focus()
                    ' The first pass saves "Crediti verso terzi" and the second saves "Crediti
                    ' vari" over it.
                    box.Text = nome
                    UiDriver.ClickCommand(form, "cmdSave")
                End Sub)
        Next
        host.Close()

        mDb.Open()
        Dim salvato = GenericTools.DataProvider.GetData(DataKeys.Conti).Cast(Of DataRowView)().Single(Function(r) CStr(r("Conto")) = "   13")
        ' Read back from the database, the account has the name from the second pass, so the edit
        ' made after the refill was saved too.
        Assert.Equal("Crediti vari", CStr(salvato("Nome")))
    End Sub

End Class
