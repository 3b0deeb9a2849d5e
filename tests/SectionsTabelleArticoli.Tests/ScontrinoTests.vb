Imports Janus.Windows.EditControls
Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Forms
Imports Lanterex.Forms.DataControls
Imports Lanterex.Tools

''' <summary>Cash register: receipts typed in Magazzino > Movimenti e scontrini, printed with the Scontrino button on the fiscal printer stand-in, and saved.</summary>
<Collection("Company database")>
Public Class ScontrinoTests

    ''' <summary>
    ''' The company database shared by the collection.
    ''' </summary>
    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    ''' <summary>A row of a table as the user enters it in the Tables section (kept if one with the first field's value exists); gives its Id.</summary>
    Private Shared Function Ensure(key As DataKeys, ParamArray values() As Object) As Integer
        ' Only the first pair identifies the row, e.g. "Codice = 'VEN'"; the other values are only
        ' written when no such row exists yet.
        Dim filter = String.Format("{0} = '{1}'", values(0), values(1))
        If GenericTools.DataProvider.GetData(key).Table.Select(filter).Length = 0 Then
            Dim r = GenericTools.DataProvider.GetData(key).AddNew()
            For i = 0 To values.Length - 1 Step 2
                r(CStr(values(i))) = values(i + 1)
            Next
            r.EndEdit()
            GenericTools.UpdateCompany(key)
        End If
        ' The Id is read from the first row matching the filter, whether new or existing.
        Return CInt(GenericTools.DataProvider.GetData(key).Table.Select(filter)(0)("Id"))
    End Function

    ''' <summary>The receipt's total and change the editor shows before Scontrino, one pair a receipt.</summary>
    Private Shared ReadOnly Shown As New List(Of String)

    ''' <summary>Nuovo: the sales reason, the two lines (barcode, quantity, price), the discount, the amount paid, the payment mode; Scontrino, then Salva.</summary>
    Private Shared Function Receipt(causale As Integer, pagamento As Integer, sconto As Decimal) As Action(Of Form)
        Return Sub(f)
                   Dim c = Ui.EditorControl(Of MovimentoMerceDataControl)(f)
                   Ui.Field(Of MultiColumnDataBoundCombo)(c, "cboCausale").Value = causale
                   Ui.Field(Of Janus.Windows.UI.Tab.UITab)(c, "tabMovimento").SelectedTab = Ui.Field(Of Janus.Windows.UI.Tab.UITabPage)(c, "tabDettagli")
                   Dim grid = Ui.Field(Of GridEX)(Ui.Field(Of Control)(c, "grdRighe"), "GridEX")
                   ' Two lines: 2 × 50 = 100 for VINO at 22%, and 3 × 5 = 15 for LATTE at 4%.
                   For Each line In {New Object() {"80000222", 2, 50}, New Object() {"80000044", 3, 5}}
                       grid.MoveToNewRecord()
                       grid.SetValue("IdArticolo", line(0))
                       grid.SetValue("Quantità", line(1))
                       grid.SetValue("Prezzo", line(2))
                       grid.UpdateData()
                   Next
                   Ui.Field(Of UICheckBox)(c, "chkScontrino").Checked = True
                   Ui.Field(Of NumericEditBox)(c, "editSconto").Value = sconto
                   Ui.Field(Of NumericEditBox)(c, "editVersato").Value = 150
                   Ui.Field(Of DataBoundCombo)(c, "cboPagamento").SelectedValue = pagamento
                   ' The total and change are read before Scontrino: 100 × 1.22 + 15 × 1.04 =
                   ' 137.60, and 150 − 137.60 = 12.40; with a 5% discount, 137.60 × 0.95 = 130.72
                   ' and 150 − 130.72 = 19.28.
                   Shown.AddRange({Ui.Field(Of NumericEditBox)(c, "editTotaleScontrino").Text, Ui.Field(Of NumericEditBox)(c, "editResto").Text})
                   Ui.Field(Of UIButton)(c, "btnScontrino").PerformClick()
                   Ui.Press(f, "cmdSave")
               End Sub
    End Function

    <Fact>
    Public Sub AReceiptOfTwoRatesIsPrintedOnThePreferencesPortWithItsPaymentModeAndSaved()
        mDb.Open()
        ' Clearing the messages first lets the later Assert.Empty see only this test's messages.
        Ui.Messages.Clear()
        Dim vendita, bancomat As Integer
        Ui.Run(Sub()
                   Dim iva22 = Ensure(DataKeys.CausaliIVA, "Codice", "22", "Nome", "Iva 22%", "Aliquota", 0.22, "IsSplitPayment", False, "IsNonImponibile", False)
                   Dim iva4 = Ensure(DataKeys.CausaliIVA, "Codice", "4", "Nome", "Iva 4%", "Aliquota", 0.04, "IsSplitPayment", False, "IsNonImponibile", False)
                   Ensure(DataKeys.Magazzini, "Nome", "Magazzino centrale")
                   vendita = Ensure(DataKeys.CausaliMagazzino, "Codice", "VEN", "Nome", "Vendita al banco", "Tipo", CShort(Lanterex.Enums.CausaliMagazzino.Causale.Vendita), "IsCarico", False)
                   bancomat = Ensure(DataKeys.ModalitàPagamento, "Nome", "Bancomat")
                   Ensure(DataKeys.Articoli, "Codice", "VINO", "Nome", "Vino", "Barcode", "80000222", "IdCausaleIVA", iva22, "Gestione", 1, "IsAttivo", True)
                   Ensure(DataKeys.Articoli, "Codice", "LATTE", "Nome", "Latte", "Barcode", "80000044", "IdCausaleIVA", iva4, "Gestione", 1, "IsAttivo", True)
                   ' Port 3 in the preferences shows up as COM3 in the printed commands.
                   GenericTools.Preferenze().PortaECR = 3
                   GenericTools.UpdateCompany(DataKeys.Preferenze)
               End Sub)

        Using s As New Section(ExtendedList.MovimentiMerce)
            ' The first receipt has no discount and the second has 5%.
            s.NewItem(Receipt(vendita, bancomat, 0))
            s.NewItem(Receipt(vendita, bancomat, 0.05D))
        End Using
        ' The payment mode goes again: the tables' tests begin without one.
        Ui.Run(Sub()
                   ' The payment mode row is removed and saved again.
                   GenericTools.DataProvider.GetData(DataKeys.ModalitàPagamento).Table.Select("Id = " & bancomat)(0).Delete()
                   GenericTools.UpdateCompany(DataKeys.ModalitàPagamento)
               End Sub)

        Assert.Empty(Ui.Messages)
        ' The shown amounts are in Italian format, with a decimal comma.
        Assert.Equal({"137,60", "12,40", "130,72", "19,28"}, Shown)
        Dim ticket = {"DevOpen(COM3)", "Fisc_Apertura()", "CodiceCassa()", "CodiceCassiere()", "Vendita(122; VINO; 22)", "Vendita(15,6; LATTE; 4)"}
        Dim printed As New List(Of String)
        ' The commands are collected from the fiscal control named "f" held by ECRManager.
        Ui.Run(Sub() printed.AddRange(CType(GenericTools.ECRManager.Controls("f"), AxFISCntrl.AxFISControl).Commands))
        ' Both receipts print the same sale lines; only the second adds SubTotale and a discount
        ' of 137.60 − 130.72 = 6.88.
        Assert.Equal(ticket.Concat({"Pagamento(150; Bancomat)", "Fisc_Chiusura()", "DevClose()"}).
                     Concat(ticket).Concat({"SubTotale()", "Sconto(6,88; )", "Pagamento(150; Bancomat)", "Fisc_Chiusura()", "DevClose()"}), printed)

        ' Both movements saved as receipts, with their lines, discount, amount paid and payment mode.
        Dim righe = mDb.ReadBack(DataKeys.GiornaleMagazzino)
        ' Only movements flagged as receipts are checked.
        Dim saved = mDb.ReadBack(DataKeys.Movimenti).Cast(Of DataRowView).Where(Function(r) Object.Equals(r("Scontrino"), True)).ToList()
        ' The discounts come back in saving order, 0 then 0.05.
        Assert.Equal({0.0, 0.05}, saved.Select(Function(m) CDbl(m("Sconto"))))
        For Each m In saved
            Assert.Equal(150.0, CDbl(m("ImportoVersato")))
            Assert.Equal(bancomat, CInt(m("IdModalitaPagamento")))
            ' Each receipt has one journal line per typed line, so 2.
            Assert.Equal(2, righe.Cast(Of DataRowView).Count(Function(r) Object.Equals(r("IdMovimento"), m("Id"))))
        Next
    End Sub

End Class
