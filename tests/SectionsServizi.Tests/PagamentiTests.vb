Imports System.IO
Imports Janus.Windows.UI.CommandBars
Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Forms.DataControls
Imports Lanterex.Tools

''' <summary>Payments: a RiBa list built from a due date, exported and saved; a cheque saved, read back and deleted.</summary>
<Collection("Company database")>
Public Class PagamentiTests

    ''' <summary>
    ''' Shared company database of the collection, handed in by xUnit.
    ''' </summary>
    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    ''' <summary>The section as the main window hosts it: made by FeaturesCollection, bound to the list's context.</summary>
    Friend Shared Function Sezione(tag As ExtendedList) As Feature
        ' Each call makes a new FeaturesCollection, so each caller gets its own section object.
        ' The new BindingContext gives that object its own CurrencyManager, which the cheque test
        ' positions before deleting. F24Tests, PreferenzeTests, StampeTests and StatisticheTests
        ' use this too.
        Dim features As New FeaturesCollection()
        Dim f = features(tag)
        f.BindingContext = New BindingContext()
        Return f
    End Function

    Private Shared Function Controllo(Of T As Control)(form As Form) As T
        ' Single throws when the form holds no control of type T, or more than one.
        Return Ui.AllControls(form).OfType(Of T)().Single()
    End Function

    Private Shared Sub Salva(form As Form)
        ' Saves through the form's toolbar command, as a click on it would.
        Ui.Field(Of UICommand)(form, "cmdSave").PerformClick()
    End Sub

    <Fact>
    Public Sub ARiBaListIsBuiltFromADueDateExportedAndSaved()
        mDb.Open()
        Dim dp = GenericTools.DataProvider
        Dim cliente = Dati.Anagrafiche()
        ' The RiBa payment method the due date below refers to. The picker later has to list
        ' exactly one due date.
        Dim riba = Aggiungi(DataKeys.ModalitàPagamento, "Nome", "Ri.Ba.", "IsRiBa", True)
        Dim banca = Aggiungi(DataKeys.Banche, "Nome", "Banca Assuntrice", "ABI", "05428", "CAB", "11101", "CC", "000000123456")
        ' A customer's due date of 380.64, due on 30 April 2024. The list's total and the file's
        ' closing amount are both checked against this figure.
        Dim scadenza = Aggiungi(DataKeys.Scadenze, "IdAnagrafica", cliente("Id"), "IdModalitàPagamento", riba("Id"), "TipoScadenza", 1,
                                "DocumentoNumeroParteNumerica", 7, "DocumentoData", New Date(2024, 3, 15), "DataScadenza", New Date(2024, 4, 30), "Importo", 380.64)
        ' Saved before the editor opens, so the list can find the bank and the due date.
        dp.UpdateCompany(New DataKeys() {DataKeys.ModalitàPagamento, DataKeys.Banche, DataKeys.Scadenze})
        ' Kept so the due date can be looked up again after the database is reopened.
        Dim idScadenza = CInt(scadenza("Id"))
        Dim f = Sezione(ExtendedList.DistinteRiBa)
        Dim file = Path.Combine(mDb.Folder, "distinta.cbi")
        ' Set inside a scripted step and checked after the Using block ends.
        Dim totale As Object = Nothing

        ' New list: its bank and date, the due date picked from the RiBa ones, the file exported, then saved.
        Using u As New Ui(
            Ui.On("DistintaRiBaDataForm", Sub(form)
                                              ' First visit to the editor: the bank, the
                                              ' presentation date of 2 April 2024 and chkCR are
                                              ' set, and then btnAggiungi opens the due-date
                                              ' picker.
                                              Dim c = Controllo(Of DistintaRiBaDataControl)(form)
                                              Ui.Field(Of Object)(c, "cboBanca").Value = banca("Id")
                                              Ui.Field(Of Object)(c, "cboDataPresentazione").BindableValue = New Date(2024, 4, 2)
                                              Ui.Field(Of Object)(c, "chkCR").Checked = True
                                              Ui.Click(Ui.Field(Of Control)(c, "btnAggiungi"))
                                          End Sub),
            Ui.On("ScadenzeInDistinta", Sub(form)
                                            Dim g = Ui.Field(Of Janus.Windows.GridEX.GridEX)(Ui.Field(Of Object)(form, "ElencoScadenze"), "GridEX")
                                            ' Only the one due date added above may qualify.
                                            Assert.Equal(1, g.GetRows().Length)
                                            g.CheckAllRecords()
                                            Ui.Click(Ui.Field(Of Control)(form, "btnImportaScadenze"))
                                        End Sub),
            Ui.On("DistintaRiBaDataForm", Sub(form)
                                              Dim c = Controllo(Of DistintaRiBaDataControl)(form)
                                              ' Read after the picked due date has been imported
                                              ' and before the export runs.
                                              totale = Ui.Field(Of Object)(c, "editTotale").Value
                                              Ui.Click(Ui.Field(Of Control)(c, "btnEsporta"))
                                          End Sub),
            Ui.ChooseFile(file),
            Ui.Answer("OK"),
            Ui.On("DistintaRiBaDataForm", AddressOf Salva))
            ' The steps run in this order: the editor, the picker, the editor again to export, the
            ' file chosen, the success message accepted, and the editor saved.
            f.Edit(Nothing)
            If u.Error IsNot Nothing Then Throw u.Error
            ' The success message names the chosen file, and it must be the only message shown.
            Assert.Equal("Distinta esportata correttamente nel file " & file, u.Seen.Single())
        End Using
        Assert.Equal(380.64D, CDec(totale))

        ' The file: header, the seven records of the receipt, closing record with its amount in cents.
        Dim righe = IO.File.ReadAllLines(file)
        ' Characters 1 and 2 of each line hold the record's code.
        Assert.Equal({"IB", "14", "20", "30", "40", "50", "51", "70", "EF"}, righe.Select(Function(l) l.Substring(1, 2)).ToArray())
        ' Index 3 is the record coded 30.
        Assert.Contains("COSTRUZIONI BIANCHI SPA", righe(3))
        ' Index 8 is the record coded EF: 380.64 is written as 38064, zero-padded to 15 digits.
        Assert.Contains("000000000038064", righe(8))

        ' Read back from the database: the list with its bank, and the due date now in it.
        mDb.Open()
        Dim liste = GenericTools.DataProvider.GetData(DataKeys.DistinteRiBa)
        ' Exactly one list is expected: the one saved above, bound to the bank chosen in the
        ' editor.
        Assert.Equal(1, liste.Count)
        Assert.Equal(CInt(banca("Id")), CInt(liste(0)("IdBanca")))
        Dim s = GenericTools.DataProvider.CompanyDataSet.Scadenze.FindById(idScadenza)
        ' The due date now points at the saved list through IdDistinta.
        Assert.Equal(CInt(liste(0)("Id")), CInt(s("IdDistinta")))
    End Sub

    <Fact>
    Public Sub AChequeIsSavedReadBackAndDeleted()
        mDb.Open()
        Dim banca = Aggiungi(DataKeys.Banche, "Nome", "Banca di Forlì", "ABI", "06010", "CAB", "13200", "CC", "000000004321")
        GenericTools.DataProvider.UpdateCompany(DataKeys.Banche)
        Dim f = Sezione(ExtendedList.Assegni)
        Using u As New Ui(
            Ui.On("AssegnoDataForm", Sub(form)
                                         ' All of the cheque's fields are filled, and the cheque
                                         ' is saved, in one visit to the editor.
                                         Dim c = Controllo(Of AssegnoDataControl)(form)
                                         Ui.Field(Of Object)(c, "editNome").Text = "Affitto aprile"
                                         Ui.Field(Of Object)(c, "cboBanca").Value = banca("Id")
                                         Ui.Field(Of Object)(c, "editNumero").Text = "0012345678"
                                         Ui.Field(Of Object)(c, "editIntestatoA").Text = "Immobiliare Rossi Srl"
                                         Ui.Field(Of Object)(c, "editImporto").Value = 1234.56D
                                         Ui.Field(Of Object)(c, "editLuogo").Text = "Forlì"
                                         Salva(form)
                                     End Sub))
            f.Edit(Nothing)
            If u.Error IsNot Nothing Then Throw u.Error
        End Using

        mDb.Open()
        Dim assegni = GenericTools.DataProvider.GetData(DataKeys.Assegni)
        Dim a = assegni.Cast(Of DataRowView)().Single(Function(r) CStr(r("Nome")) = "Affitto aprile")
        Assert.Equal(1234.56D, CDec(a("Importo")))
        Assert.Equal("Immobiliare Rossi Srl", a("IntestatoA"))
        Assert.Equal(CInt(banca("Id")), CInt(a("IdBanca")))
        ' The amount in words the cheque is written with, set on saving.
        Assert.Equal("milleduecentotrentaquattro/56", a("ImportoInLettere"))

        ' Opened again in its editor and deleted.
        f = Sezione(ExtendedList.Assegni)
        ' The section is positioned on the saved cheque so that f.CurrentRow is that row.
        ' FindIndex gives -1 if no row has the name.
        Dim cm = f.CurrencyManager
        cm.Position = f.DataSource.Cast(Of DataRowView)().ToList().FindIndex(Function(r) CStr(r("Nome")) = "Affitto aprile")
        Using u As New Ui(
            Ui.On("AssegnoDataForm", Sub(form) Ui.Field(Of UICommand)(form, "cmdDelete").PerformClick()),
            Ui.Answer("Yes"))
            ' Opens the existing row. The script clicks cmdDelete and answers Yes to the
            ' confirmation.
            f.Edit(f.CurrentRow)
            If u.Error IsNot Nothing Then Throw u.Error
        End Using
        ' Reopened before the check, so the row must be gone from the database and not only from
        ' the view.
        mDb.Open()
        Assert.DoesNotContain(GenericTools.DataProvider.GetData(DataKeys.Assegni).Cast(Of DataRowView)(), Function(r) CStr(r("Nome")) = "Affitto aprile")
    End Sub

End Class
