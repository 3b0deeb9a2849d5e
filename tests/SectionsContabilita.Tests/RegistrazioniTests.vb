Imports Janus.Windows.GridEX
Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Forms.DataForms
Imports Lanterex.Tools

''' <summary>Journal entries as the first-note section makes them: its editor, the ledger and the VAT register.</summary>
<Collection("Company database")>
Public Class RegistrazioniTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
        ' The program's users work in Italian: its period combos write dates day first.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
    End Sub

    ''' <summary>A section's control as the main window shows it in its pane.</summary>
    Friend Shared Function Shown(feature As Feature) As Control
        Dim c = feature.EditControl
        Dim host As New Form With {.Width = 900, .Height = 600}
        c.Dock = DockStyle.Fill
        host.Controls.Add(c)
        host.Show()
        Return c
    End Function

    ''' <summary>The section as the main window holds it: made by FeaturesCollection, bound to the list's context.</summary>
    Friend Shared Function Section(features As FeaturesCollection, tag As ExtendedList) As Feature
        Dim f = features(tag)
        f.BindingContext = New BindingContext()
        Return f
    End Function

    ''' <summary>Writes a line of a grid of the editor as the user types it, cell by cell.</summary>
    Friend Shared Sub TypeLine(grid As GridEX, ParamArray cells() As Object)
        grid.MoveToNewRecord()
        For i = 0 To cells.Length - 1 Step 2
            grid.SetValue(CStr(cells(i)), cells(i + 1))
        Next
        grid.UpdateData()
    End Sub

    ''' <summary>Picks an account of the chart in the line's account-name drop-down, as the user does.</summary>
    Friend Shared Sub PickAccount(grid As GridEX, name As String)
        Dim dd = CType(grid.RootTable.Columns("NomeConto").DropDown, GridEX)
        Assert.True(dd.Find(dd.RootTable.Columns("Nome"), ConditionOperator.Equal, name, -1, 1), "account " & name)
        grid.SetValue("NomeConto", name)
    End Sub

    ''' <summary>
    ''' An invoice entry written in the entry editor and saved: tipo 2 a sale to the client (client in Dare, revenue and VAT
    ''' in Avere), tipo 1 a purchase from the supplier (supplier in Avere, cost and VAT in Dare), on the taxable amount
    ''' given at 22%; the revenue or cost line carries lineAmount; alsoType types more in the entry's control before saving.
    ''' Returns whether the editor closed saving.
    ''' </summary>
    Friend Shared Function WriteInvoice(ui As UiDriver, feature As Feature, ledger As Ledger, tipo As Short, imponibile As Double, lineAmount As Double,
                                        Optional alsoType As Action(Of Control) = Nothing) As Boolean
        Dim saved As Boolean
        Dim sale = (tipo = 2)
        Dim imposta = Math.Round(imponibile * 0.22, 2)
        ui.WhileShowing(Of RegistrazioneContabileDataForm)(
            Sub() feature.Edit(Nothing, Lanterex.TemplateEditMode.Normal, True, True),
            Sub(form)
                Dim dc = form.Controls.OfType(Of Lanterex.Forms.DataControls.RegistrazioneContabileDataControl)().Single()
                UiDriver.Ctl(Of Object)(dc, "cboModello").Text = If(sale, "Vendita a Rossi", "Acquisto da Bianchi")
                UiDriver.Ctl(Of Object)(dc, "cboTipoRegistrazione").SelectedValue = tipo
                UiDriver.Ctl(Of Object)(UiDriver.Ctl(Of Object)(dc, "cboAnagrafica"), "cboAnagrafica").Value = If(sale, ledger.IdCliente, ledger.IdFornitore)
                UiDriver.Ctl(Of Object)(dc, "cboRegistroIva").SelectedValue = If(sale, ledger.IdRegVendite, ledger.IdRegAcquisti)
                UiDriver.Ctl(Of Object)(dc, "cboDataDocumento").BindableValue = Today
                UiDriver.Ctl(Of Object)(dc, "editNumDoc_Numero").Value = 7
                Dim righe = UiDriver.Ctl(Of GridEX)(UiDriver.Ctl(Of Object)(dc, "Dettagli"), "GridEX")
                TypeLine(righe, "IdCausaleContabile", ledger.IdCausale, "TipoConto", If(sale, 2, 3), If(sale, "Dare", "Avere"), imponibile + imposta)
                For Each account In {If(sale, "Ricavi vendite", "Acquisto merci"), If(sale, "Erario c/IVA vendite", "Erario c/IVA acquisti")}
                    righe.MoveToNewRecord()
                    righe.SetValue("IdCausaleContabile", ledger.IdCausale)
                    righe.SetValue("TipoConto", 1)
                    PickAccount(righe, account)
                    righe.SetValue(If(sale, "Avere", "Dare"), If(account.StartsWith("Erario"), imposta, lineAmount))
                    righe.UpdateData()
                Next
                Dim iva = UiDriver.Ctl(Of GridEX)(UiDriver.Ctl(Of Object)(dc, "IVA"), "GridEX")
                TypeLine(iva, "IdCausaleIVA", ledger.IdIva22, "Imponibile", imponibile)
                If alsoType IsNot Nothing Then alsoType(dc)
                UiDriver.ClickCommand(form, "cmdSave")
                saved = Not form.Visible OrElse form.DialogResult <> DialogResult.None
                If Not saved Then
                    ' Refused: the user leaves the editor without saving.
                    ui.Answer = Function(text) DialogResult.No
                    form.Close()
                End If
            End Sub)
        Return saved
    End Function

    <Fact>
    Public Sub ABalancedSaleIsSavedAndShowsInTheLedgerAndTheVatRegister()
        mDb.Fresh()
        Dim ledger As New Ledger()
        Dim features As New FeaturesCollection()
        Dim registrazioni = Section(features, ExtendedList.RegistrazioniContabili)
        Dim ui As New UiDriver()
        Assert.True(WriteInvoice(ui, registrazioni, ledger, 2, 100.0, 100.0))
        Assert.Empty(ui.Messages)

        ' Read back from the company database.
        mDb.Open()
        Dim saved = GenericTools.DataProvider.GetData(DataKeys.RegistrazioniContabili)
        Assert.Equal(1, saved.Count)
        Dim righe = saved(0).CreateChildView("FK_RegistrazioniContabili_RegistrazioniContabiliDettagli")
        Assert.Equal(3, righe.Count)
        Assert.Equal(122.0, righe.Cast(Of DataRowView).Sum(Function(r) CDbl(r("Dare"))))
        Assert.Equal(122.0, righe.Cast(Of DataRowView).Sum(Function(r) If(r("Avere") Is DBNull.Value, 0, CDbl(r("Avere")))))
        Dim iva = saved(0).CreateChildView("FK_RegistrazioniContabili_CastellettoIVA")
        Assert.Equal(22.0, CDbl(iva(0)("Imposta")))

        ' The ledger of the revenue account, as its section works it out for this year.
        features = New FeaturesCollection()
        Dim mastrino = Shown(Section(features, ExtendedList.Mastrini))
        UiDriver.Ctl(Of Object)(mastrino, "cboTipoConto").SelectedValue = CShort(1)
        UiDriver.Ctl(Of Object)(mastrino, "cboConto").Value = "   40"
        UiDriver.Ctl(Of Object)(mastrino, "btnElabora").PerformClick()
        ' Worked out again, it replaces the first result.
        Dim primo = GenericTools.DataProvider.CompanyDataSet.DettagliMastrino.Select()(0)
        UiDriver.Ctl(Of Object)(mastrino, "btnElabora").PerformClick()
        Assert.Equal(DataRowState.Detached, primo.RowState)
        Dim movimenti = GenericTools.DataProvider.CompanyDataSet.DettagliMastrino.Select()
        Assert.Single(movimenti)
        Assert.Equal(100.0, CDbl(movimenti(0)("Avere")))
        Assert.Equal(-100.0, CDbl(movimenti(0)("Saldo")))

        ' The sales VAT register of this month.
        Dim registro = Shown(Section(features, ExtendedList.RegistriIVA_Elaborazione))
        UiDriver.Ctl(Of Object)(registro, "cboRegistroIVA").SelectedValue = ledger.IdRegVendite
        UiDriver.Ctl(Of Object)(registro, "cboPeriodo").SelectedValue = Today.Month
        UiDriver.Ctl(Of Object)(registro, "btnElabora").PerformClick()
        Dim righeRegistro = GenericTools.DataProvider.CompanyDataSet.DettagliRegistroIVA.Select("Progressivo = 1")
        Assert.Single(righeRegistro)
        Assert.Equal(100.0, CDbl(righeRegistro(0)("Imponibile")))
        Assert.Equal(22.0, CDbl(righeRegistro(0)("Imposta")))
    End Sub

    <Fact>
    Public Sub AnUnbalancedEntryIsRefusedWhenTheUserDoesNotConfirmIt()
        mDb.Fresh()
        Dim ledger As New Ledger()
        Dim registrazioni = Section(New FeaturesCollection(), ExtendedList.RegistrazioniContabili)
        Dim ui As New UiDriver()
        ' The revenue line says 90 where the client owes 122 with 22 of VAT.
        ui.Answer = Function(text) If(text.Contains("scostamenti"), DialogResult.No, DialogResult.Yes)
        Assert.False(WriteInvoice(ui, registrazioni, ledger, 2, 100.0, 90.0))
        Assert.Contains(ui.Messages, Function(m) m.Contains("scostamenti tra dare e avere"))
        mDb.Open()
        Assert.Equal(0, GenericTools.DataProvider.GetData(DataKeys.RegistrazioniContabili).Count)
        Assert.Equal(0, GenericTools.DataProvider.GetData(DataKeys.RegistrazioniContabiliDettagli).Count)
    End Sub

    <Fact>
    Public Sub AnEntryOnAClientCardWithoutAnAccountIsRefusedWithItsLineMarked()
        mDb.Fresh()
        Dim ledger As New Ledger()
        Dim scheda = GenericTools.DataProvider.GetData(DataKeys.SchedeClienti)(0)
        scheda("Conto") = DBNull.Value
        scheda.EndEdit()
        GenericTools.DataProvider.UpdateCompany({DataKeys.SchedeClienti})
        Dim ui As New UiDriver()
        Assert.False(WriteInvoice(ui, Section(New FeaturesCollection(), ExtendedList.RegistrazioniContabili), ledger, 2, 100.0, 100.0))
        Assert.Contains(ui.Messages, Function(m) m.Contains("errori non risolti"))
    End Sub

    <Fact>
    Public Sub TheFirstEntryOfAYearIsNumberedOneAndTheNextTwo()
        mDb.Fresh()
        Dim ledger As New Ledger()
        Dim registrazioni = Section(New FeaturesCollection(), ExtendedList.RegistrazioniContabili)
        Dim ui As New UiDriver()
        Assert.True(WriteInvoice(ui, registrazioni, ledger, 2, 100.0, 100.0))
        Assert.True(WriteInvoice(ui, registrazioni, ledger, 1, 50.0, 50.0))

        mDb.Open()
        Dim numeri = GenericTools.DataProvider.GetData(DataKeys.RegistrazioniContabili).Cast(Of DataRowView)().
            OrderBy(Function(r) CInt(r("Id"))).Select(Function(r) CInt(r("NumeroRegistrazione"))).ToArray()
        Assert.Equal({1, 2}, numeri)
    End Sub

    <Fact>
    Public Sub ChangingTheClientOfAnEntryRewritesItsClientLineAndLeavesALineWithoutAnAccountAlone()
        mDb.Fresh()
        Dim ledger As New Ledger()
        Dim idVerdi = Ledger.Add(DataKeys.Anagrafiche, "Codice", "C2", "RagioneSociale1", "Verdi Snc", "IsCliente", True, "IsFornitore", False, "IsAttivo", True)
        Ledger.Add(DataKeys.SchedeClienti, "IdAnagrafica", idVerdi, "Conto", "   12    2")
        Dim ui As New UiDriver()
        TypeInANewEntry(ui,
            Sub(dc)
                UiDriver.Ctl(Of Object)(dc, "cboTipoRegistrazione").SelectedValue = CShort(2)
                Dim anagrafica = UiDriver.Ctl(Of Object)(UiDriver.Ctl(Of Object)(dc, "cboAnagrafica"), "cboAnagrafica")
                anagrafica.Value = ledger.IdCliente
                Dim righe = UiDriver.Ctl(Of GridEX)(UiDriver.Ctl(Of Object)(dc, "Dettagli"), "GridEX")
                TypeLine(righe, "IdCausaleContabile", ledger.IdCausale, "TipoConto", 2, "Dare", 122.0)
                ' A line of the chart whose account is not picked yet.
                TypeLine(righe, "IdCausaleContabile", ledger.IdCausale, "TipoConto", 1, "Avere", 122.0)
                anagrafica.Value = idVerdi
                Dim linee = CType(righe.DataSource, DataView).Cast(Of DataRowView)()
                Assert.Equal("   12    2", CStr(linee.Single(Function(r) CInt(r("TipoConto")) = 2)("Conto")))
                Assert.Equal(DBNull.Value, linee.Single(Function(r) CInt(r("TipoConto")) = 1)("CodiceConto"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ChangingOnlyTheDocumentDateWorksOutTheReferencesOfTheLinesAgain()
        mDb.Fresh()
        Dim ledger As New Ledger()
        Dim ui As New UiDriver()
        Assert.True(WriteInvoice(ui, Section(New FeaturesCollection(), ExtendedList.RegistrazioniContabili), ledger, 2, 100.0, 100.0))
        Dim fattura = CInt(GenericTools.DataProvider.GetData(DataKeys.RegistrazioniContabili)(0)("Id"))
        ' The company settles its VAT by cash (its preferences): a collection line refers to the invoice it collects.
        Dim idIncasso = Ledger.Add(DataKeys.CausaliContabili, "Codice", "IN", "Nome", "Incasso")
        Dim preferenze = GenericTools.DataProvider.GetData(DataKeys.Preferenze)(0)
        preferenze("LiquidazioneIVA") = 2
        preferenze("IdCausaleIncasso") = idIncasso
        preferenze.EndEdit()
        GenericTools.DataProvider.UpdateCompany({DataKeys.Preferenze})
        TypeInANewEntry(ui,
            Sub(dc)
                UiDriver.Ctl(Of Object)(dc, "cboTipoRegistrazione").SelectedValue = CShort(3)
                Dim data = UiDriver.Ctl(Of Control)(dc, "cboDataDocumento")
                Dim numero = UiDriver.Ctl(Of Control)(dc, "editNumDoc_Numero")
                Dim righe = UiDriver.Ctl(Of GridEX)(UiDriver.Ctl(Of Object)(dc, "Dettagli"), "GridEX")
                data.Focus()
                CType(data, Object).Value = Today
                numero.Focus()
                CType(numero, Object).Value = 7
                righe.Focus()
                ' A client line, no client chosen yet, on which the user picks the invoice.
                TypeLine(righe, "TipoConto", 2, "IdCausaleContabile", idIncasso, "Avere", 122.0, "IdEmissione", fattura)
                ' Back through the number to the date, which alone is corrected.
                numero.Focus()
                data.Focus()
                CType(data, Object).Value = Today.AddDays(-1)
                numero.Focus()
                ' Worked out again: a line without an account refers to no invoice.
                Assert.Equal(DBNull.Value, CType(righe.DataSource, DataView)(0)("IdEmissione"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ACollectionLineWhoseCausaleIsTypedBeforeItsAccountTypeIsKept()
        mDb.Fresh()
        Dim idIncasso = Ledger.Add(DataKeys.CausaliContabili, "Codice", "IN", "Nome", "Incasso")
        Dim preferenze = GenericTools.DataProvider.GetData(DataKeys.Preferenze)(0)
        preferenze("IdCausaleIncasso") = idIncasso
        preferenze.EndEdit()
        GenericTools.DataProvider.UpdateCompany({DataKeys.Preferenze})
        Dim ui As New UiDriver()
        TypeInANewEntry(ui,
            Sub(dc)
                Dim righe = UiDriver.Ctl(Of GridEX)(UiDriver.Ctl(Of Object)(dc, "Dettagli"), "GridEX")
                TypeLine(righe, "IdCausaleContabile", idIncasso, "TipoConto", 2, "Avere", 122.0)
                Assert.Equal(2, CInt(CType(righe.DataSource, DataView)(0)("TipoConto")))
            End Sub)
    End Sub

    ''' <summary>Opens the entry editor on a new entry, lets act type in its control, and closes it without saving.</summary>
    Private Shared Sub TypeInANewEntry(ui As UiDriver, act As Action(Of Control))
        ui.WhileShowing(Of RegistrazioneContabileDataForm)(
            Sub() Section(New FeaturesCollection(), ExtendedList.RegistrazioniContabili).Edit(Nothing, Lanterex.TemplateEditMode.Normal, True, True),
            Sub(form)
                act(form.Controls.OfType(Of Lanterex.Forms.DataControls.RegistrazioneContabileDataControl)().Single())
                ui.Answer = Function(text) DialogResult.No
                form.Close()
            End Sub)
    End Sub

    ''' <summary>Runs the VAT settlement section (Elabora) for this month and returns its result row.</summary>
    Private Shared Function SettleThisMonth(features As FeaturesCollection, ui As UiDriver) As DataRowView
        Dim chiusura = Section(features, ExtendedList.ChiusuraIVA)
        Dim control = Shown(chiusura)
        UiDriver.Ctl(Of Object)(control, "cboPeriodo").SelectedValue = Today.Month
        UiDriver.Ctl(Of Object)(control, "editAnno").Text = Today.Year.ToString()
        ui.Answering(Sub() UiDriver.Ctl(Of Object)(control, "btnElabora").PerformClick())
        Return chiusura.DataSource(0)
    End Function

    <Fact>
    Public Sub TheVatSettlementOfAMonthIsTheSalesVatLessThePurchaseVat()
        mDb.Fresh()
        Dim ledger As New Ledger()
        ' The company settles its VAT monthly (its preferences).
        Dim preferenze = GenericTools.DataProvider.GetData(DataKeys.Preferenze)(0)
        preferenze("PeriodoIVA") = 1
        preferenze.EndEdit()
        GenericTools.DataProvider.UpdateCompany({DataKeys.Preferenze})
        Dim features As New FeaturesCollection()
        Dim registrazioni = Section(features, ExtendedList.RegistrazioniContabili)
        Dim ui As New UiDriver()
        Assert.True(WriteInvoice(ui, registrazioni, ledger, 2, 100.0, 100.0))   ' VAT on sales 22
        Assert.True(WriteInvoice(ui, registrazioni, ledger, 1, 50.0, 50.0))     ' VAT on purchases 11

        Dim esito = SettleThisMonth(features, ui)
        Assert.True(esito("IsCredito") IsNot DBNull.Value, String.Join(" | ", ui.Messages))
        Assert.False(CBool(esito("IsCredito")))
        Assert.Equal(11.0, CDbl(esito("Importo")))
    End Sub

    <Fact>
    Public Sub TheCashBasisSettlementCountsEachVatRegisterItsOwnShareOfAPaidInvoice()
        mDb.Fresh()
        Dim ledger As New Ledger()
        Dim features As New FeaturesCollection()
        Dim ui As New UiDriver()
        Assert.True(WriteInvoice(ui, Section(features, ExtendedList.RegistrazioniContabili), ledger, 2, 100.0, 100.0))   ' 22 of VAT on "Vendite"
        ' The same invoice has a second VAT line, 50 plus 11, on a second sales register.
        Dim fattura = CInt(GenericTools.DataProvider.GetData(DataKeys.RegistrazioniContabili)(0)("Id"))
        Dim idRegV2 = Ledger.Add(DataKeys.RegistriIva, "Codice", "V2", "Nome", "Vendite 2", "Tipo", 1, "IsIntracomunitaria", False)
        Ledger.Add(DataKeys.CastellettoIVA, "IdRegistrazioneContabile", fattura, "IdCausaleIVA", ledger.IdIva22, "IdRegistroIVA", idRegV2,
                   "Imponibile", 50.0, "Imposta", 11.0, "Detraibile", 11.0, "NonDetraibile", 0.0)
        ' The company settles its VAT monthly and by cash (its preferences): the collections of the month count.
        Dim idIncasso = Ledger.Add(DataKeys.CausaliContabili, "Codice", "IN", "Nome", "Incasso")
        Dim preferenze = GenericTools.DataProvider.GetData(DataKeys.Preferenze)(0)
        preferenze("PeriodoIVA") = 1
        preferenze("LiquidazioneIVA") = 2
        preferenze("IdCausaleIncasso") = idIncasso
        preferenze("IdCausalePagamento") = Ledger.Add(DataKeys.CausaliContabili, "Codice", "PA", "Nome", "Pagamento")
        preferenze.EndEdit()
        GenericTools.DataProvider.UpdateCompany({DataKeys.Preferenze})
        ' The client pays the whole invoice, 183, today.
        Dim incasso = Ledger.Add(DataKeys.RegistrazioniContabili, "TipoRegistrazione", 3, "Data", Today, "IdAnagrafica", ledger.IdCliente)
        Ledger.Add(DataKeys.RegistrazioniContabiliDettagli, "IdRegistrazione", incasso, "IdCausaleContabile", idIncasso, "IdEmissione", fattura,
                   "Conto", "   12    1", "TipoConto", 2, "Dare", 0.0, "Avere", 183.0)

        Dim esito = SettleThisMonth(features, ui)
        Dim righe = esito.CreateChildView("FK_ChiusuraIVA_DettagliChiusuraIVA").Cast(Of DataRowView)()
        Dim registro = Function(nome As String) CDbl(righe.Single(Function(r) CStr(r("VenditeRegistro")) = nome)("VenditeImposta"))
        Assert.Equal(22.0, registro("Vendite"))
        Assert.Equal(11.0, registro("Vendite 2"))
        Assert.Equal(33.0, CDbl(esito("Importo")))
    End Sub

End Class
