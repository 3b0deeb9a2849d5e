Imports System.Reflection
Imports System.Xml.Linq
Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Tools

''' <summary>
''' The files the program writes for the tax office and the bank: the Spesometro (invoice data
''' communication) from its data control, the RiBa file of a receipts list and the F24 file.
''' </summary>
<Collection("Company")>
Public Class ComunicazioniTests

    ''' <summary>
    ''' The shared fixture from the "Company" collection. The three tests use its data tables, its
    ''' folder, its invoice helper and its identity.
    ''' </summary>
    Private ReadOnly C As Company

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, but passes in the same collection
    ''' fixture each time.
    ''' </summary>
    Public Sub New(company As Company)
        C = company
    End Sub

    ''' <summary>
    ''' Reads a named instance member, public or not, and tries fields before properties. It reaches
    ''' controls that the data control does not expose. If the name matches neither a field nor a
    ''' property, GetProperty returns Nothing and the call throws, so a renamed control makes the
    ''' test fail here.
    ''' </summary>
    Private Shared Function Member(o As Object, name As String) As Object
        Dim f = o.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
        If f IsNot Nothing Then Return f.GetValue(o)
        Return o.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(o)
    End Function

    ''' <summary>
    ''' Calls the protected OnClick directly, so the button's Click handlers run even though the
    ''' control is never shown on screen.
    ''' </summary>
    Private Shared Sub Click(b As Button)
        GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>A class of the program that only its own code may use (Friend), by name.</summary>
    Private Shared Function ProgramType(name As String) As Type
        ' With throwOnError set to True, a misspelled full type name throws at once instead of
        ' returning Nothing.
        Return GetType(GenericTools).Assembly.GetType(name, True)
    End Function

    ''' <summary>
    ''' Searches static and instance, public and non-public members alike. Pass Nothing as the
    ''' target for shared methods. A name shared by overloads makes GetMethod throw an ambiguity
    ''' error.
    ''' </summary>
    Private Shared Function Invoke(target As Object, type As Type, name As String, ParamArray args() As Object) As Object
        Return type.GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.Static).Invoke(target, args)
    End Function

    ''' <summary>
    ''' Filters the table on its Id over the current rows and returns the first match, which is the
    ''' row form the program's methods take. If no row has that Id, v(0) throws.
    ''' </summary>
    Private Shared Function RowView(table As DataTable, id As Integer) As DataRowView
        Dim v As New DataView(table, "Id = " & id, "", DataViewRowState.CurrentRows)
        Return v(0)
    End Function

    <Fact>
    Public Sub SpesometroWritesTheIssuedInvoicesOfThePeriodAsDatiFattura()
        ' The customer is linked to the nation row named ITALIA, and the file is later expected to
        ' carry IdPaese "IT" for it.
        Dim italia = C.Data.Nazioni.First(Function(n) n.Nome = "ITALIA")
        ' Values set on the new row are committed by EndEdit. Anagrafiche is then saved before the
        ' invoice is created with the customer's Id.
        Dim cliente = GenericTools.DataProvider.GetData(DataKeys.Anagrafiche).AddNew()
        cliente("RagioneSociale1") = "Officine Neri Srl"
        cliente("IsPersonaGiuridica") = True
        cliente("IsCliente") = True
        cliente("PartitaIVA") = "02345678906"
        cliente("Indirizzo") = "Via Dante 7"
        cliente("Località") = "Parma"
        cliente("IdNazione") = italia.Id
        cliente.EndEdit()
        GenericTools.DataProvider.UpdateCompany(DataKeys.Anagrafiche)
        ' The invoice date falls in the year entered on the control, so the processing picks up
        ' this invoice.
        Dim doc = C.NuovaFattura(CInt(cliente("Id")), New Date(2023, 5, 10))
        Dim file = Path.Combine(C.Folder, "spesometro-2023.xml")

        Using ctl As New Lanterex.Forms.DataControls.SpesometroDataControl()
            ' The period enum is reached through reflection, so the period is chosen below by its
            ' underlying value.
            Dim periodo = ctl.GetType().GetNestedType("PeriodoEnum")
            CType(Member(ctl, "anno"), Janus.Windows.GridEX.EditControls.NumericEditBox).Value = 2023
            CType(Member(ctl, "periodo"), Janus.Windows.EditControls.UIComboBox).SelectedValue = [Enum].ToObject(periodo, 6)
            CType(Member(ctl, "tipologiaComunicazione"), Janus.Windows.EditControls.UIComboBox).SelectedValue = CShort(0)
            ' The steps are taken in order as modal dialogs appear: OK on the processing message,
            ' the save dialog given the path, then OK on the saved message.
            Using answers As New Dialogs(Dialogs.Answer("OK"), Dialogs.ChooseFile(file), Dialogs.Answer("OK"))
                ' Each click runs its handler straight away. The Dialogs timer closes the modal
                ' boxes the handler opens and records their texts in Seen.
                Click(CType(Member(ctl, "elabora"), Button))
                Click(CType(Member(ctl, "salva"), Button))
                ' The processing message is matched exactly, including its trailing newline.
                Assert.Contains("Elaborazione conclusa." & Environment.NewLine, answers.Seen)
                Assert.Contains(answers.Seen, Function(s) s.StartsWith("Spesometro salvato in " & file))
            End Using
        End Using

        Dim x = XDocument.Load(file)
        Assert.Equal("DatiFattura", x.Root.Name.LocalName)
        Assert.Equal("DAT20", x.Root.Attribute("versione").Value)
        Dim dte = x.Root.Element("DTE")
        ' The seller block carries the fixture company's VAT number and name.
        Dim ced = dte.Element("CedentePrestatoreDTE")
        Assert.Equal("01234567897", ced.Element("IdentificativiFiscali").Element("IdFiscaleIVA").Element("IdCodice").Value)
        Assert.Equal("Studio Tecnico Verdi Srl", ced.Element("AltriDatiIdentificativi").Element("Denominazione").Value)
        ' Single requires exactly one customer block in the period. A second invoice there for
        ' another customer would make this throw.
        Dim ces = dte.Elements("CessionarioCommittenteDTE").Single()
        Assert.Equal("IT", ces.Element("IdentificativiFiscali").Element("IdFiscaleIVA").Element("IdPaese").Value)
        Assert.Equal("02345678906", ces.Element("IdentificativiFiscali").Element("IdFiscaleIVA").Element("IdCodice").Value)
        Assert.Equal("Officine Neri Srl", ces.Element("AltriDatiIdentificativi").Element("Denominazione").Value)
        Assert.Equal("Parma", ces.Element("AltriDatiIdentificativi").Element("Sede").Element("Comune").Value)
        Dim body = ces.Elements("DatiFatturaBodyDTE").Single()
        Assert.Equal({"TD01", "2023-05-10", doc.Numero},
                     {body.Element("DatiGenerali").Element("TipoDocumento").Value, body.Element("DatiGenerali").Element("Data").Value, body.Element("DatiGenerali").Element("Numero").Value})
        ' Tax 68.64 is 22% of the taxable 312.00. The summary holds a single VAT rate.
        Dim r = body.Elements("DatiRiepilogo").Single()
        Assert.Equal({"312.00", "68.64", "22.00", "I"},
                     {r.Element("ImponibileImporto").Value, r.Element("DatiIVA").Element("Imposta").Value, r.Element("DatiIVA").Element("Aliquota").Value, r.Element("EsigibilitaIVA").Value})
    End Sub

    <Fact>
    Public Sub RiBaFileHoldsTheHeaderSevenRecordsAReceiptAndTheTotals()
        ' The default invoice has a single due date. That due date becomes the only receipt, and
        ' its 380.64 appears in the file as 38064 cents.
        Dim doc = C.NuovaFattura()
        ' The customer's bank codes on the document are written in record 14 after the collecting
        ' bank's codes.
        doc.BancaABI = "03069"
        doc.BancaCAB = "12345"
        doc.BancaCC = "000000012345"
        GenericTools.DataProvider.UpdateCompany(DataKeys.Documenti)
        ' The collecting bank. Its ABI is asserted in the header record.
        Dim banca = GenericTools.DataProvider.GetData(DataKeys.Banche).AddNew()
        banca("Nome") = "Banca Assuntrice"
        banca("ABI") = "05428"
        banca("CAB") = "11101"
        banca("CC") = "000000123456"
        banca.EndEdit()
        GenericTools.DataProvider.UpdateCompany(DataKeys.Banche)
        Dim scadenza = doc.GetScadenzeRows().Single()
        Dim file = Path.Combine(C.Folder, "distinta.riba")

        ' The list row links the collecting bank and the presentation date, and its Id is passed
        ' to the list code.
        Dim lista = GenericTools.DataProvider.GetData(DataKeys.DistinteRiBa).AddNew()
        lista("IdBanca") = banca("Id")
        lista("DataPresentazione") = New Date(2024, 4, 2)
        lista.EndEdit()
        GenericTools.DataProvider.UpdateCompany(DataKeys.DistinteRiBa)

        ' the receipts list as its data control fills it, then the export of its file
        Dim distinte = ProgramType("Lanterex.Tools.Contabilità.DistinteRiBa")
        ' IdRiBa is set before ClearRiBa and FillRiBa, and Distinte is read only after them. All
        ' three work through shared members of that type.
        distinte.GetProperty("IdRiBa").SetValue(Nothing, CInt(lista("Id")))
        Invoke(Nothing, distinte, "ClearRiBa")
        Invoke(Nothing, distinte, "FillRiBa", RowView(C.Data.Scadenze, scadenza.Id))
        Dim view = CType(distinte.GetProperty("Distinte").GetValue(Nothing), DataView)
        Dim exportRiBa = ProgramType("Lanterex.Tools.Contabilità.ExportRiBa")
        ' The arguments match a constructor by position and type. Activator throws a
        ' missing-method error if, for instance, the Short becomes an Integer.
        Dim export = Activator.CreateInstance(exportRiBa, view, file, False, RowView(C.Data.Banche, CInt(banca("Id"))),
                                              GenericTools.DataProvider.GetData(DataKeys.Preferenze)(0), New Date(2024, 4, 2), CShort(1), True)
        ' Export reports success as a Boolean. The file content is then checked record by record.
        Assert.True(CBool(Invoke(export, exportRiBa, "Export")))

        ' Each record is 120 characters wide and starts with a space. That is why the type code is
        ' read at Substring(1, 2) and every expected string begins with a space. Nine records are
        ' one header, seven records for the one receipt, and one trailer.
        Dim righe = IO.File.ReadAllLines(file)
        Assert.Equal(CByte(AscW(" "c)), IO.File.ReadAllBytes(file)(0))
        Assert.Equal(9, righe.Length)
        Assert.All(righe, Sub(l) Assert.Equal(120, l.Length))
        Assert.Equal({"IB", "14", "20", "30", "40", "50", "51", "70", "EF"}, righe.Select(Function(l) l.Substring(1, 2)).ToArray())
        ' After the record type, the header holds a fixed code, the collecting bank's ABI and the
        ' presentation date passed to the export as six digits, day first.
        Assert.StartsWith(" IBA1B2C05428020424", righe(0))
        ' Record 14 is built from the sequence 0000001, 12 blanks, the due date as ddMMyy and the
        ' amount in cents padded to 13 digits. After that come the sign, the collecting bank's
        ' ABI, CAB and account, then the customer's ABI, CAB and account, then the closing codes.
        Assert.Equal(" 140000001" & Space(12) & "140424" & "30000" & "0000000038064" & "-" & "05428" & "11101" & "000000123456" & "03069" & "12345" & "000000012345" & "A1B2C" & "4",
                     righe(1).Substring(0, 97))
        Assert.Equal(" 200000001STUDIO TECNICO VERDI SRL", righe(2).Substring(0, 34))
        ' Record 30 holds the customer's name uppercased and padded to 30, then 30 blanks, then
        ' the tax number padded to 16.
        Assert.Equal(" 300000001" & "COSTRUZIONI BIANCHI SPA".PadRight(30) & Space(30) & "09876543217     ", righe(3).Substring(0, 86))
        ' Record 40 holds the address padded to 30, the 5-digit CAP, then town and province
        ' together padded to 25, all uppercased.
        Assert.Equal(" 400000001" & "VIA EMILIA 5".PadRight(30) & "41121" & "MODENA MO".PadRight(25), righe(4).Substring(0, 70))
        ' Record 50 describes the invoice by its number and its date as dd/MM/yyyy, uppercased and
        ' padded to 40.
        Assert.Equal(" 500000001" & ("DOC N " & doc.Numero & " DEL 15/03/2024").PadRight(40), righe(5).Substring(0, 50))
        ' The company's own tax number sits at offset 100 of record 50, padded to 16.
        Assert.Equal("01234567897     ", righe(5).Substring(100, 16))
        ' one order, its amount in cents, 9 records
        Assert.Equal("0000001" & "000000000038064" & New String("0"c, 15) & "0000009", righe(8).Substring(45, 44))
    End Sub

    <Fact>
    Public Sub F24FileHoldsTheTaxpayerTheErarioSectionAndThePayment()
        ' The bank's CIN "X" is written in the payment record right after the account number.
        Dim banca = GenericTools.DataProvider.GetData(DataKeys.Banche).AddNew()
        banca("Nome") = "Banca Delegata F24"
        banca("CIN") = "X"
        banca.EndEdit()
        Dim m = GenericTools.DataProvider.GetData(DataKeys.ModelliF24).AddNew()
        m("Nome") = "IVA marzo 2024"
        m("CodiceFiscale") = "01234567897"
        m("RagioneSociale") = "Studio Tecnico Verdi Srl"
        m("ComuneDomicilio") = "Bologna"
        m("ProvinciaDomicilio") = "BO"
        m("IndirizzoDomicilio") = "Via Roma 10"
        m("IsAnnoImpostaNonSolare") = False
        m("IsVersamentoDaParteDiTerzi") = False
        m("DataVersamento") = New Date(2024, 4, 16)
        m("ABIVersamento") = "05428"
        m("CABVersamento") = "11101"
        m("AddebitoConto") = "123456"
        m("DelegaSoggetto") = "Banca Delegata F24"
        ' The debit, credit and balance of every section are set first, so none stays null. Only
        ' the Erario totals are then raised to 1500.5.
        For Each campo In {"Erario", "INPS", "Regioni", "Enti", "INAIL", "Altri"}
            m("TotaleDebito" & campo) = 0.0
            m("TotaleCredito" & campo) = 0.0
            m("Saldo" & campo) = 0.0
        Next
        m("TotaleDebitoErario") = 1500.5
        m("SaldoErario") = 1500.5
        m("TotaleGenerale") = 1500.5
        m.EndEdit()
        ' One tribute row in the Erario section, linked to the model by its Id.
        Dim t = GenericTools.DataProvider.GetData(DataKeys.Tributi).AddNew()
        t("IdModello") = m("Id")
        t("Sezione") = CShort(Lanterex.Enums.ModelliF24.SezioneTributo.Erario)
        t("CodiceTributo") = "6003"
        t("AnnoDiRiferimento") = "2024"
        t("ImportoDebito") = 1500.5
        t("ImportoCredito") = 0.0
        t.EndEdit()
        ' All three tables are saved in one call, after EndEdit has committed each row.
        GenericTools.DataProvider.UpdateCompany(New DataKeys() {DataKeys.Banche, DataKeys.ModelliF24, DataKeys.Tributi})
        Dim id = CInt(m("Id"))
        ' Builds a view of the model's tributes for a section number. The views are passed to the
        ' constructor in its own parameter order, which is not numeric order.
        Dim sezione = Function(s As Integer) New DataView(C.Data.Tributi, String.Format("IdModello = {0} AND Sezione = {1}", id, s), "", DataViewRowState.CurrentRows)
        Dim file = Path.Combine(C.Folder, "f24.txt")

        Dim exportF24 = ProgramType("Lanterex.Tools.Contabilità.ExportF24")
        Dim export = Activator.CreateInstance(exportF24, RowView(C.Data.ModelliF24, id), sezione(1), sezione(5), sezione(2), sezione(6), sezione(3), sezione(4), file)
        ' The return value is ignored. The test judges the export only by the file it writes.
        Invoke(export, exportF24, "Export")

        ' Eight fixed-width records: a header, records 10 and 20, two records 40 (the tribute and
        ' its section total), two records 50, and the trailer.
        Dim righe = IO.File.ReadAllLines(file)
        Assert.Equal(CByte(AscW(" "c)), IO.File.ReadAllBytes(file)(0))
        Assert.Equal({"F4", "10", "20", "40", "40", "50", "50", "EF"}, righe.Select(Function(l) l.Substring(1, 2)).ToArray())
        Assert.All(righe, Sub(l) Assert.Equal(120, l.Length))
        Assert.StartsWith(" F4A1B2C05428160424", righe(0))
        ' Record 10 holds the tax code padded to 16 and the name exactly as typed, in mixed case.
        Assert.Equal(" 100000001" & "01234567897     " & "Studio Tecnico Verdi Srl", righe(1).Substring(0, 50))
        ' Record 20 uppercases the town (padded to 25) and the address (padded to 35). The payment
        ' date appears as yyyyMMdd.
        Assert.Equal(" 200000001" & "BOLOGNA".PadRight(25) & "BO" & "VIA ROMA 10".PadRight(35) & "20240416" & "0", righe(2).Substring(0, 81))
        ' The amount 1500.5 is written in cents over 15 digits as 000000000150050, followed by a
        ' zero credit of the same width.
        Assert.Equal(" 400000001" & "01" & "01" & "6003" & Space(4) & "2024" & "000000000150050" & New String("0"c, 15), righe(3).Substring(0, 56))
        ' The section total record carries the debit, the credit, a sign letter and the balance.
        Assert.Equal(" 400000001" & "02" & "000000000150050" & New String("0"c, 15) & "P" & "000000000150050", righe(4).Substring(0, 58))
        ' Record 50 holds ABI, CAB, the account padded to 12, the CIN and the total paid.
        Assert.Equal(" 500000001" & "01" & "05428" & "11101" & "123456      " & "X" & "000000000150050", righe(5).Substring(0, 50))
        ' the trailer: one order, the total, 8 records
        Assert.Equal("0000001" & "000000000150050" & New String("0"c, 15) & "0000008", righe(7).Substring(45, 44))
    End Sub

End Class
