Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Tools

''' <summary>
''' The year's accounting jobs: the year-end closing (from its section and from the balance sheets), the VAT register of
''' a period, the open items, the general journal, and the accounts' links to the EU balance sheet scheme.
''' </summary>
<Collection("Company database")>
Public Class ChiusureTests

    ''' <summary>
    ''' Shared company database for the "Company database" collection. Each test calls Fresh before
    ''' it writes its tables and Open before it reads back, so the asserts check what was stored and
    ''' not only what the in-memory dataset holds.
    ''' </summary>
    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
        ' xUnit builds a new instance for every test, so each test sets the Italian culture on its
        ' own thread before any date or message is read or written.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
    End Sub

    ''' <summary>A sale of 100 plus 22 of VAT to the client written in the entry editor, today.</summary>
    Private Function Sale(ui As UiDriver, features As FeaturesCollection) As Ledger
        ' Each test that uses the sale starts from an emptied company, so the ledger tables and
        ' the invoice are the only data.
        mDb.Fresh()
        Dim tables As New Ledger()
        ' The invoice is written through the entry editor of the registrations section. The test
        ' fails here if WriteInvoice reports that it did not save. Every sale in these tests
        ' passes 2 as the kind argument.
        Assert.True(RegistrazioniTests.WriteInvoice(ui, RegistrazioniTests.Section(features, ExtendedList.RegistrazioniContabili), tables, 2, 100.0, 100.0))
        Return tables
    End Function

    ''' <summary>
    ''' The accounting closing's button, clicked: its group is shown to a licence with the accounting module only (the
    ''' licence stand-in grants none), so the click is where a licensed user starts.
    ''' </summary>
    Private Shared Sub ClickAccountingClosing(control As Control)
        ' The accounting group is hidden, so a user could not reach the button. The assert holds
        ' this condition, which makes the call below the only way in.
        Assert.False(UiDriver.Ctl(Of Control)(control, "gbContabile").Visible)
        Dim button = UiDriver.Ctl(Of Janus.Windows.EditControls.UIButton)(control, "btnContabile")
        ' OnClick is protected on Control, so it is reached through reflection. This raises the
        ' button's click without the button needing to be visible or selectable.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(button, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub TheYearEndClosingOfAYearWithASaleClosesItsAccountsAndReopensThemInTheNextYear()
        Dim ui As New UiDriver()
        Dim features As New FeaturesCollection()
        Sale(ui, features)
        ' Three accounts, tipo 1, are added for profit and loss (90), the closing balance (91) and
        ' the opening balance (92). The closing control's combos then pick these by their codes.
        Ledger.Add(DataKeys.Conti, "Conto", "   90", "Nome", "Profitti e perdite", "Sezione", 2, "TipoConto", 1)
        Ledger.Add(DataKeys.Conti, "Conto", "   91", "Nome", "Stato patrimoniale di chiusura", "Sezione", 2, "TipoConto", 1)
        Ledger.Add(DataKeys.Conti, "Conto", "   92", "Nome", "Stato patrimoniale di apertura", "Sezione", 1, "TipoConto", 1)
        ' The same causale serves both the profit-and-loss and the closing steps, and a second one
        ' serves the opening.
        Dim idChiusura = Ledger.Add(DataKeys.CausaliContabili, "Codice", "CH", "Nome", "Chiusura conti")
        Dim idApertura = Ledger.Add(DataKeys.CausaliContabili, "Codice", "AP", "Nome", "Apertura conti")

        ' Contabilità > Chiusure annuali, in the main window's pane.
        Dim control = RegistrazioniTests.Shown(RegistrazioniTests.Section(features, ExtendedList.ChiusureAnnuali))
        ' The sale is dated today, so closing on 31 December of this year includes it. The opening
        ' falls on 2 January of the next year.
        Dim anno = Today.Year
        UiDriver.Ctl(Of Object)(control, "cboDataChiusura").Value = New Date(anno, 12, 31)
        UiDriver.Ctl(Of Object)(control, "cboDataApertura").Value = New Date(anno + 1, 1, 2)
        UiDriver.Ctl(Of Object)(control, "cboContoProfittiPerdite").Value = "   90"
        UiDriver.Ctl(Of Object)(control, "cboContoChiusura").Value = "   91"
        UiDriver.Ctl(Of Object)(control, "cboContoApertura").Value = "   92"
        UiDriver.Ctl(Of Object)(control, "cboCausaleProfittiPerdite").Value = idChiusura
        UiDriver.Ctl(Of Object)(control, "cboCausaleChiusura").Value = idChiusura
        UiDriver.Ctl(Of Object)(control, "cboCausaleApertura").Value = idApertura
        ' Answering handles the questions and messages the closing raises, so the click runs to
        ' the end without a user.
        ui.Answering(Sub() ClickAccountingClosing(control))

        ' Read back from the company database.
        mDb.Open()
        ' The list holds every entry of the company, the sale's included. The two filters below
        ' split it by operation type.
        Dim registrazioni = GenericTools.DataProvider.GetData(DataKeys.RegistrazioniContabili).Cast(Of DataRowView)().ToList()
        ' The test counts entries of operation type 2 as closings and type 1 as openings.
        Dim chiusure = registrazioni.Where(Function(r) CInt(r("TipoOperazione")) = 2).ToList()
        Dim aperture = registrazioni.Where(Function(r) CInt(r("TipoOperazione")) = 1).ToList()
        Assert.NotEmpty(chiusure)
        Assert.NotEmpty(aperture)
        ' The detail lines of an entry are reached through the named relation between the entries
        ' and their lines.
        Dim righe = Function(r As DataRowView) r.CreateChildView("FK_RegistrazioniContabili_RegistrazioniContabiliDettagli").Cast(Of DataRowView)()
        ' A line fills only one of Dare and Avere, so an empty side counts as 0 in the sums.
        Dim importo = Function(v As Object) If(v Is DBNull.Value, 0.0, CDbl(v))
        For Each r In chiusure.Concat(aperture)
            ' Each closing and opening entry must balance, with Dare equal to Avere to 2 decimal
            ' places.
            Assert.Equal(righe(r).Sum(Function(d) importo(d("Dare"))), righe(r).Sum(Function(d) importo(d("Avere"))), 2)
        Next
        ' Every closing is dated on the chosen closing date, and every opening on the chosen
        ' opening date.
        Assert.All(chiusure, Sub(r) Assert.Equal(New Date(anno, 12, 31), CDate(r("Data"))))
        Assert.All(aperture, Sub(r) Assert.Equal(New Date(anno + 1, 1, 2), CDate(r("Data"))))
        ' The revenue goes to profit and loss; the client's credit and the VAT owed open the next year.
        Dim chiusuraRighe = chiusure.SelectMany(righe).ToList()
        ' The sale put 100 in Avere on revenue account 40. The closing zeroes it with 100 in Dare
        ' and carries it to profit and loss (90) in Avere.
        Assert.Equal(100.0, chiusuraRighe.Where(Function(d) CStr(d("Conto")) = "   40").Sum(Function(d) importo(d("Dare"))))
        Assert.Equal(100.0, chiusuraRighe.Where(Function(d) CStr(d("Conto")) = "   90").Sum(Function(d) importo(d("Avere"))))
        Dim aperturaRighe = aperture.SelectMany(righe).ToList()
        ' The client's ledger account reopens with the invoice total in Dare: 100 + 22 = 122. The
        ' sales VAT account 25 reopens with the 22 owed in Avere.
        Assert.Equal(122.0, aperturaRighe.Where(Function(d) CStr(d("Conto")) = "   12    1").Sum(Function(d) importo(d("Dare"))))
        Assert.Equal(22.0, aperturaRighe.Where(Function(d) CStr(d("Conto")) = "   25").Sum(Function(d) importo(d("Avere"))))
    End Sub

    <Fact>
    Public Sub TheClosingTriedFromTheBalanceSheetsIsCountedButNotSaved()
        Dim ui As New UiDriver()
        Dim features As New FeaturesCollection()
        ' Only the profit-and-loss account and one causale are added. The same account and causale
        ' are later used for all three roles.
        Sale(ui, features)
        Ledger.Add(DataKeys.Conti, "Conto", "   90", "Nome", "Profitti e perdite", "Sezione", 2, "TipoConto", 1)
        Dim idCausale = Ledger.Add(DataKeys.CausaliContabili, "Codice", "CH", "Nome", "Chiusura conti")
        ' Contabilità > Bilanci, Elabora > Chiusura: the closing dialog over the balance sheets.
        Dim bilanci = RegistrazioniTests.Shown(RegistrazioniTests.Section(features, ExtendedList.TAG_Bilanci))
        ' The balance type is chosen before the context menu opens the closing dialog.
        UiDriver.Ctl(Of Object)(bilanci, "cboTipo").SelectedValue = CShort(1)
        ' WhileShowing runs the first action and then acts on the ChiusuraAnnualeDataForm that the
        ' action shows.
        ui.WhileShowing(Of Lanterex.Forms.DataForms.ChiusuraAnnualeDataForm)(
            Sub() UiDriver.Ctl(Of Janus.Windows.UI.CommandBars.UIContextMenu)(bilanci, "cmBilancio").PerformClick("Chiusura"),
            Sub(form)
                ' The dialog hosts the closing control, the same control the Chiusure annuali
                ' section shows.
                Dim control = UiDriver.Ctl(Of Control)(form, "ChiusureAnnualiDataControl1")
                ' Only the accounting closing can be run from the balance sheets. The
                ' administrative group is disabled here.
                Assert.False(UiDriver.Ctl(Of Control)(control, "gbAmmin").Enabled)
                ' Nothing chosen: refused.
                ClickAccountingClosing(control)
                ' With no account chosen, the refusal names the profit-and-loss account first. The
                ' dialog result stays None, so the dialog stays open for a second try.
                Assert.Contains(ui.Messages, Function(m) m.Contains("conto 'Profitti e Perdite'"))
                Assert.Equal(DialogResult.None, form.DialogResult)
                ' Any closing date and any later opening date are enough here, because the closing
                ' is only counted and not kept.
                UiDriver.Ctl(Of Object)(control, "cboDataChiusura").Value = Today
                UiDriver.Ctl(Of Object)(control, "cboDataApertura").Value = Today.AddYears(1)
                For Each conto In {"cboContoProfittiPerdite", "cboContoChiusura", "cboContoApertura"}
                    UiDriver.Ctl(Of Object)(control, conto).Value = "   90"
                Next
                For Each causale In {"cboCausaleProfittiPerdite", "cboCausaleChiusura", "cboCausaleApertura"}
                    UiDriver.Ctl(Of Object)(control, causale).Value = idCausale
                Next
                ' With every field filled, the second click runs the closing, and the dialog
                ' closes.
                ClickAccountingClosing(control)
            End Sub)
        ' The dialog closed on the closing done; the balance was made and the closing's rows dropped.
        Assert.Equal(100.0, CType(UiDriver.Ctl(Of Janus.Windows.GridEX.GridEX)(bilanci, "GridEX2").DataSource, DataView)(0)("Totale"))
        ' The in-memory dataset holds one entry, the sale. The closing entries that fed the
        ' balance are gone.
        Assert.Equal(1, GenericTools.DataProvider.CompanyDataSet.RegistrazioniContabili.Rows.Count)
        mDb.Open()
        ' Reopened from the database, the count is still one, so the closing was never written.
        Assert.Equal(1, GenericTools.DataProvider.GetData(DataKeys.RegistrazioniContabili).Count)
    End Sub

    <Fact>
    Public Sub TheAdministrativeClosingMovesTheClientsTurnoverOfTheYearToThePreviousYear()
        mDb.Fresh()
        Dim tables As New Ledger()
        ' After Fresh, the only client card is the one the test reads here. It has no Ledger, so
        ' the card comes with the fresh company.
        Dim scheda = GenericTools.DataProvider.GetData(DataKeys.SchedeClienti)(0)
        ' The year's turnover is 1220 over 3 invoices. These are saved before the section opens,
        ' so the closing reads them from the database.
        scheda("FatturatoAnnoCorrente") = 1220.0
        scheda("FattureAnnoCorrente") = 3
        scheda.EndEdit()
        GenericTools.DataProvider.UpdateCompany({DataKeys.SchedeClienti})
        Dim control = RegistrazioniTests.Shown(RegistrazioniTests.Section(New FeaturesCollection(), ExtendedList.ChiusureAnnuali))
        Dim ui As New UiDriver()
        ' Answering confirms the question the administrative closing asks before it runs.
        ui.Answering(Sub() UiDriver.Ctl(Of Button)(control, "btnAmmin").PerformClick())
        Assert.Equal(2, ui.Messages.Count)   ' the confirmation asked, then the closing done

        mDb.Open()
        Dim letta = GenericTools.DataProvider.GetData(DataKeys.SchedeClienti)(0)
        ' The current year's figures move as they are, 1220 and 3, to the previous year, and the
        ' current ones restart at 0.
        Assert.Equal(1220.0, CDbl(letta("FatturatoAnnoPrecedente")))
        Assert.Equal(3, CInt(letta("FattureAnnoPrecedente")))
        Assert.Equal(0.0, CDbl(letta("FatturatoAnnoCorrente")))
        Assert.Equal(0, CInt(letta("FattureAnnoCorrente")))
    End Sub

    <Fact>
    Public Sub AVatRegisterIsAddedInItsEditorAndRefusedWithoutAName()
        mDb.Fresh()
        Dim registri = RegistrazioniTests.Section(New FeaturesCollection(), ExtendedList.TAG_RegistriIva)
        Dim ui As New UiDriver()
        ' Each box is focused before its text is written, as typing would do. Focus then moves on
        ' before the save.
        Dim type = Sub(form As Form, name As String, value As String)
                       Dim c = form.Controls.Find(name, True).Single()
                       c.Focus()
                       c.Text = value
                   End Sub
        ui.WhileShowing(Of Lanterex.Forms.DataForms.RegistroIvaDataForm)(
            Sub() registri.Edit(Nothing, Lanterex.TemplateEditMode.Normal, True, True),
            Sub(form)
                ' Only the code is typed, so the first save lacks the name.
                type(form, "editCodice", "CO")
                form.Controls.Find("cboTipoRegistro", True).Single().Focus()
                ' The save is refused with a message about the name. The form stays visible, which
                ' lets the same form be completed and saved again.
                UiDriver.ClickCommand(form, "cmdSave")
                Assert.Contains(ui.Messages, Function(m) m.Contains("indicare un nome"))
                Assert.True(form.Visible)
                type(form, "editNome", "Corrispettivi")
                ' The register type is set to 2 directly on the combo's selected value.
                CType(form.Controls.Find("cboTipoRegistro", True).Single(), Janus.Windows.EditControls.UIComboBox).SelectedValue = CShort(2)
                UiDriver.ClickCommand(form, "cmdSave")
            End Sub)
        mDb.Open()
        ' No Ledger is built in this test, so the register just added is the only one in the
        ' company.
        Dim letto = GenericTools.DataProvider.GetData(DataKeys.RegistriIva).Cast(Of DataRowView)().Single()
        Assert.Equal("CO", CStr(letto("Codice")))
        Assert.Equal("Corrispettivi", CStr(letto("Nome")))
        Assert.Equal(2, CInt(letto("Tipo")))
    End Sub

    <Fact>
    Public Sub TheVatRegisterOfTheYearNumbersItsInvoicesFromTheStartNumberGiven()
        Dim ui As New UiDriver()
        Dim features As New FeaturesCollection()
        Dim tables = Sale(ui, features)
        ' The second sale, of 200, goes through the same section instance, so both invoices fall
        ' in today's year and in the sales register.
        Assert.True(RegistrazioniTests.WriteInvoice(ui, features(ExtendedList.RegistrazioniContabili), tables, 2, 200.0, 200.0))
        Dim control = RegistrazioniTests.Shown(RegistrazioniTests.Section(features, ExtendedList.RegistriIVA_Elaborazione))
        ' The sales register's Id is taken from the Ledger that Sale returned.
        UiDriver.Ctl(Of Object)(control, "cboRegistroIVA").SelectedValue = tables.IdRegVendite
        ' The whole year: its dates are written day first, as the program's Italian culture reads them.
        UiDriver.Ctl(Of Object)(control, "cboPeriodo").SelectedValue = CInt(Lanterex.Forms.PeriodoCombo.Periodi.Anno)
        ' Choosing the year fills the end date with 31 December of the current year.
        Assert.Equal(New Date(Today.Year, 12, 31), CDate(UiDriver.Ctl(Of Object)(control, "cboDataAl").BindableValue))
        ' Option 2 makes the numbering start from the number typed in editProgressivo.
        UiDriver.Ctl(Of Object)(control, "cboProgressivo").SelectedValue = CShort(2)   ' Comincia da
        Dim progressivo = UiDriver.Ctl(Of Janus.Windows.GridEX.EditControls.NumericEditBox)(control, "editProgressivo")
        Dim dettagli = GenericTools.DataProvider.CompanyDataSet.DettagliRegistroIVA

        ' No start number: refused.
        progressivo.Value = 0
        ' A start number of 0 counts as missing. The processing stops before it writes any
        ' register line.
        ui.Answering(Sub() UiDriver.Ctl(Of Object)(control, "btnElabora").PerformClick())
        Assert.Contains(ui.Messages, Function(m) m.StartsWith("Indicare il numero progressivo iniziale"))
        Assert.Equal(0, dettagli.Rows.Count)

        ' With 5 as the start, the two invoices are numbered 5 and 6, in the order of their
        ' amounts 100 and 200.
        progressivo.Value = 5
        ui.Answering(Sub() UiDriver.Ctl(Of Object)(control, "btnElabora").PerformClick())
        ' Only numbered lines are taken, sorted by their number, so the order of the asserts below
        ' follows the numbering.
        Dim righe = dettagli.Select("Progressivo IS NOT NULL", "Progressivo")
        Assert.Equal({5, 6}, righe.Select(Function(r) CInt(r("Progressivo"))).ToArray())
        Assert.Equal({100.0, 200.0}, righe.Select(Function(r) CDbl(r("Imponibile"))).ToArray())
        Dim riepilogo = GenericTools.DataProvider.CompanyDataSet.RiepilogoRegistroIVA.Select()
        ' The register's summary has one row, at the single 22% rate: 22 + 44 = 66 of tax.
        Assert.Equal(66.0, CDbl(riepilogo.Single()("Imposta")))
    End Sub

    <Fact>
    Public Sub TheOpenItemsListTheClientsInvoiceWithItsLines()
        Dim ui As New UiDriver()
        Dim features As New FeaturesCollection()
        Dim tables = Sale(ui, features)
        ' Contabilità > Partite as the main window opens it: refetched, listed in the grid, read in the reading pane.
        Dim partite = features(ExtendedList.Partite)
        ' Refetch reloads the open items the way the main window does before listing them.
        partite.Refetch()
        ' The grid is placed in a shown form so that it binds and lays out its rows as on screen.
        Dim grid As New Lanterex.Forms.AdvancedGridEx() With {.Dock = DockStyle.Fill}
        Dim host As New Form With {.Width = 900, .Height = 600}
        host.Controls.Add(grid)
        host.Show()
        grid.Feature = partite
        ' The feature shares the grid's binding context, so its current row follows the grid's,
        ' and the reading pane shows that row.
        partite.BindingContext = grid.GridEX.BindingContext
        ' The sale opens a single item, numbered year/1, on the client's ledger account for the
        ' invoice total: 100 + 22 = 122.
        Dim partita = CType(grid.GridEX.DataSource, DataView).Cast(Of DataRowView)().Single()
        Assert.Equal(Today.Year & "/1", CStr(partita("Partita")))
        Assert.Equal("   12    1", CStr(partita("Conto")))
        Assert.Equal(122.0, CDbl(partita("Importo")))
        Dim pane = partite.EditControl
        host.Controls.Add(pane)
        pane.BringToFront()
        ' The reading pane shows the client that Ledger created for the item.
        Assert.Equal("Rossi Srl", UiDriver.Ctl(Of Control)(pane, "editRagioneSociale").Text)
        ' The pane's entry lines show the client's line of the invoice, 122 in Dare.
        Dim linee = CType(UiDriver.Ctl(Of Janus.Windows.GridEX.GridEX)(UiDriver.Ctl(Of Object)(pane, "Registrazioni"), "GridEX").DataSource, DataView)
        Assert.Equal(122.0, CDbl(linee.Cast(Of DataRowView)().Single()("Dare")))

        ' The client pays: the collection entry as the entry editor saves it, the bank in Dare and the client's line in
        ' Avere on the invoice's item. Refetched, the list keeps open items only: the settled one (amount 0) is gone.
        Ledger.Add(DataKeys.Conti, "Conto", "   18", "Nome", "Banca c/c", "Sezione", 1, "TipoConto", 1)
        ' The collection entry is written straight to the tables, registration type 3 on the
        ' client, as the entry editor would save it.
        Dim incasso = Ledger.Add(DataKeys.RegistrazioniContabili, "TipoRegistrazione", 3, "Data", Today, "IdAnagrafica", tables.IdCliente)
        Ledger.Add(DataKeys.RegistrazioniContabiliDettagli, "IdRegistrazione", incasso, "Conto", "   18", "CodiceConto", "   18", "TipoConto", 1, "Dare", 122.0)
        ' The client's line points at the item by year and number 1 and copies its CodiceConto, so
        ' the 122 in Avere settles the 122 in Dare.
        Ledger.Add(DataKeys.RegistrazioniContabiliDettagli, "IdRegistrazione", incasso, "Conto", "   12    1", "CodiceConto", partita("CodiceConto"),
                   "TipoConto", 2, "PartitaAnno", Today.Year, "PartitaNumero", 1, "Avere", 122.0)
        partite.Refetch()
        ' After the refetch, the item is still in the Partite table with an amount of 122 − 122 =
        ' 0, but the grid no longer lists it.
        Assert.Equal(0.0, CDbl(GenericTools.DataProvider.CompanyDataSet.Partite.Rows(0)("Importo")))
        Assert.Equal(0, grid.GridEX.RecordCount)
    End Sub

    <Fact>
    Public Sub AJournalLineOpensItsEntryInTheEntryEditor()
        Dim ui As New UiDriver()
        Dim features As New FeaturesCollection()
        Sale(ui, features)
        ' Contabilità > Libro giornale of this year; Modifica on the client's line.
        Dim giornale = RegistrazioniTests.Section(features, ExtendedList.TAG_LibroGiornale)
        ' The journal lists the sale's three lines: the client's 122, the revenue's 100 and the
        ' VAT's 22.
        Dim righe = CType(giornale.DataSource, DataView)
        Assert.Equal(3, righe.Count)
        Dim cliente = righe.Cast(Of DataRowView)().Single(Function(r) CStr(r("Conto")) = "   12    1")
        ' Both values start at something the asserts reject, so the test fails if the editor never
        ' shows.
        Dim righeEditor = -1
        Dim numero As Object = Nothing
        ui.WhileShowing(Of Lanterex.Forms.DataForms.RegistrazioneContabileDataForm)(
            Sub() giornale.Edit(cliente, Lanterex.TemplateEditMode.Edit, True, True),
            Sub(form)
                Dim dc = form.Controls.OfType(Of Lanterex.Forms.DataControls.RegistrazioneContabileDataControl)().Single()
                ' The document number is read while the editor is open. The form is then closed
                ' without saving.
                numero = UiDriver.Ctl(Of Object)(dc, "editNumDoc_Numero").Value
                righeEditor = CType(UiDriver.Ctl(Of Janus.Windows.GridEX.GridEX)(UiDriver.Ctl(Of Object)(dc, "Dettagli"), "GridEX").DataSource, DataView).Count
                form.Close()
            End Sub)
        ' Opening from the client's line loads the whole entry: document number 7 and all three of
        ' its lines.
        Assert.Equal(7, CInt(numero))
        Assert.Equal(3, righeEditor)
    End Sub

    <Fact>
    Public Sub AnAccountIsLinkedToAnItemOfTheEuScheme()
        mDb.Fresh()
        ' Account 13 is the only account this test adds, and it belongs to the assets section.
        Ledger.Add(DataKeys.Conti, "Conto", "   13", "SottoConto", "13", "Nome", "Crediti diversi", "Sezione", 1, "TipoConto", 1)
        Dim features As New FeaturesCollection()
        ' A new company has the EU scheme (Contabilità > Bilancio CEE) of the scheme its preferences pick.
        Dim schema = RegistrazioniTests.Section(features, ExtendedList.TAG_BilancioCEE).DataSource.Cast(Of DataRowView)().ToList()
        Assert.True(schema.Count > 0)
        ' Every row of the scheme belongs to the scheme type that the company's preferences name
        ' in BilancioCEE.
        Assert.All(schema, Sub(r) Assert.Equal(CInt(GenericTools.DataProvider.GetData(DataKeys.Preferenze)(0)("BilancioCEE")), CInt(r("TipoBilancio"))))

        ' Contabilità > Piano dei conti: an account of the assets, Modifica, "Collega" of the positive balance.
        Dim conti = RegistrazioniTests.Section(features, ExtendedList.TAG_Conti)
        Dim chart = CType(conti.DataSource, DataView).Cast(Of DataRowView)().ToList()
        ' Moving the currency manager makes account 13 the current row, which Edit then opens.
        conti.CurrencyManager.Position = chart.FindIndex(Function(r) CStr(r("Conto")) = "   13")   ' the account chosen in the chart
        Dim conto = chart(conti.CurrencyManager.Position)
        Dim sezioni As New List(Of String)
        ' The flag starts True, so the False assert at the end proves that the button was read and
        ' found disabled.
        Dim utileCollegabile As Boolean = True
        Dim ui As New UiDriver()
        ui.WhileShowing(Of Lanterex.Forms.DataForms.ContoDataForm)(
            Sub() conti.Edit(conto, Lanterex.TemplateEditMode.Edit, True, True),
            Sub(form)
                Dim dc = UiDriver.Ctl(Of Control)(form, "ContoDataControl1")
                ' A second driver is used for the scheme dialog that the account editor shows. The
                ' dialog is a plain Form, told apart by its name, BilancioCEE.
                Dim scheme As New UiDriver()
                scheme.WhileShowing(Of Form)(
                    Sub() UiDriver.Ctl(Of Button)(dc, "btnCollegaPositivo").PerformClick(),
                    Sub(dialog)
                        Dim tree = UiDriver.Ctl(Of TreeView)(dialog, "tvBilancio")
                        Dim collega = UiDriver.Ctl(Of Button)(dialog, "btnCollega")
                        ' The names of the scheme's top-level sections are kept for the assert
                        ' after the dialogs close.
                        sezioni.AddRange(tree.Nodes(0).Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
                        ' The year's result (passivo A) IX) is worked out, not linked.
                        tree.SelectedNode = tree.Nodes(0).Nodes(1).Nodes(0).Nodes(8)
                        utileCollegabile = collega.Enabled
                        ' The indexes count from 0: the first section (assets), its third child
                        ' (C), and that child's second child (II). The account is linked to this
                        ' node.
                        tree.SelectedNode = tree.Nodes(0).Nodes(0).Nodes(2).Nodes(1)
                        collega.PerformClick()
                    End Sub, "BilancioCEE")
                ' Saving the account keeps the link that the dialog set.
                UiDriver.ClickCommand(form, "cmdSave")
            End Sub)
        Assert.Equal({"Stato patrimoniale attivo", "Stato patrimoniale passivo", "Conto economico"}, sezioni)
        Assert.False(utileCollegabile)

        mDb.Open()
        Dim salvato = GenericTools.DataProvider.GetData(DataKeys.Conti).Cast(Of DataRowView)().Single(Function(r) CStr(r("Conto")) = "   13")
        ' The saved link names the node by its path, the parent and child joined by " -> ".
        Assert.Equal("C) Attivo circolante -> II - Crediti", CStr(salvato("NomeCEEPositivo")))
    End Sub

End Class
