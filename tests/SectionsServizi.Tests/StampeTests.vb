Imports System.IO
Imports Lanterex.Data.DataProvider
Imports Janus.Windows.UI.CommandBars
Imports Lanterex.Features
Imports Lanterex.Forms.DataControls
Imports Lanterex.Print
Imports Lanterex.Tools

''' <summary>Prints of the family's sections, and the commands the main window offers for them.</summary>
<Collection("Company database")>
Public Class StampeTests

    ''' <summary>
    ''' Shared company database of the collection, handed in by xUnit.
    ''' </summary>
    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    <Fact>
    Public Sub AChequeIsPrintedToPdfThroughThePrintManager()
        mDb.Open()
        Dim dp = GenericTools.DataProvider
        ' A cheque and a report print bound to the Assegni section, both saved before printing.
        Dim assegno = Aggiungi(DataKeys.Assegni, "Nome", "Fornitura carta", "IntestatoA", "Cartiera Romagnola Srl", "Importo", 250.5D)
        Dim stampa = Aggiungi(DataKeys.Stampe, "Nome", "Assegno", "FeatureTag", CInt(ExtendedList.Assegni), "Tipo", CInt(PrintMode.Report))
        dp.UpdateCompany(New DataKeys() {DataKeys.Assegni, DataKeys.Stampe})
        ' Print projects are kept under the database folder, inside a folder named after the
        ' company id, in "Print Projects".
        Dim progetti = Path.Combine(mDb.Folder, mDb.CompanyId.ToString(), "Print Projects")
        Directory.CreateDirectory(progetti)
        ' The project file is named after the print's Id with the .lst extension, in the folder
        ' PdfExport is expected to read it from.
        File.WriteAllText(Path.Combine(progetti, stampa("Id") & ".lst"), "Assegno")
        Dim cartella = Path.Combine(mDb.Folder, "pdf")

        Using form As New Form
            ' PrintManager is set up through shared members: its features and its owner form are
            ' assigned before PdfExport is called.
            PrintManager.Features = New FeaturesCollection()
            PrintManager.Form = form
            ' A Ui with no scripted steps: the export must finish without showing any message.
            Using u As New Ui()
                PrintManager.PdfExport(CInt(stampa("Id")), assegno.Row, "assegno.pdf", cartella)
                Assert.Empty(u.Seen)
            End Using
        End Using

        ' The PDF is read as text. PDF text strings are written in parentheses, so each "field:
        ' value" line is searched for in that form.
        Dim pdf = File.ReadAllText(Path.Combine(cartella, "assegno.pdf"))
        Assert.StartsWith("%PDF", pdf)
        Assert.Contains("(Assegni.Nome: Fornitura carta)", pdf)
        Assert.Contains("(Assegni.IntestatoA: Cartiera Romagnola Srl)", pdf)
    End Sub

    <Fact>
    Public Sub TheMainWindowOffersNewAndEditWhereTheSectionSupportsThem()
        mDb.Open()
        ' One collection serves all three sections, so all three checks come from the same
        ' instance.
        Dim features As New FeaturesCollection()
        ' A table: new and edit from the toolbar, no in-place editing in the grid.
        Dim cheques = features(ExtendedList.Assegni)
        Assert.True(cheques.Supports(SupportedCommands.Inserimento))
        Assert.True(cheques.Supports(SupportedCommands.Modifica))
        Assert.False(cheques.Supports(SupportedCommands.Insert))
        ' The preferences: one record, edited but never added.
        Dim preferenze = features(ExtendedList.Preferenze)
        Assert.False(preferenze.Supports(SupportedCommands.Inserimento))
        Assert.True(preferenze.Supports(SupportedCommands.Modifica))
        ' A computed list: neither.
        Dim mastrini = features(ExtendedList.Mastrini)
        Assert.False(mastrini.Supports(SupportedCommands.Inserimento))
        Assert.False(mastrini.Supports(SupportedCommands.Modifica))
    End Sub

    <Fact>
    Public Sub APrintIsAddedWithItsEditorDesignedAndPreviewed()
        mDb.Open()
        Dim dp = GenericTools.DataProvider
        ' The cheque that the preview is run on at the end of the test.
        Dim assegno = Aggiungi(DataKeys.Assegni, "Nome", "Canone maggio", "IntestatoA", "Noleggi Adriatici Srl", "Importo", 480D)
        dp.UpdateCompany(DataKeys.Assegni)
        Dim f = PagamentiTests.Sezione(ExtendedList.Stampe)
        ' Set by the designer step to the project text the layout editor opened with.
        Dim progetto As String = Nothing
        ' New print: name, section, kind; Progetta opens the print engine's layout editor on its project; saved.
        Using u As New Ui(
            Ui.On("StampaDataForm", Sub(form)
                                        ' New print: a name, the Assegni section and the Scheda
                                        ' kind are set, and then btnDesign opens the layout
                                        ' editor.
                                        Dim c = Ui.AllControls(form).OfType(Of StampaDataControl)().Single()
                                        Ui.Field(Of Control)(c, "editNome").Text = "Assegno bancario"
                                        Ui.Field(Of Object)(c, "cboFeature").SelectedValue = CInt(ExtendedList.Assegni)
                                        Ui.Field(Of Object)(c, "cboTipo").SelectedValue = CInt(PrintMode.Scheda)
                                        Ui.Click(Ui.Field(Of Control)(c, "btnDesign"))
                                    End Sub),
            Ui.On("Form", Sub(designer)
                              ' The layout editor is a form with a single TextBox and an OK
                              ' button. Its text is captured and then replaced by a title and two
                              ' field names.
                              Dim box = Ui.AllControls(designer).OfType(Of TextBox)().Single()
                              progetto = box.Text
                              box.Text = "Assegno bancario" & vbCrLf & "Assegni.IntestatoA" & vbCrLf & "Assegni.Importo"
                              Ui.Click(Ui.AllControls(designer).OfType(Of Button)().Single(Function(b) b.Text = "OK"))
                          End Sub),
            Ui.On("StampaDataForm", Sub(form) Ui.Field(Of UICommand)(form, "cmdSave").PerformClick()))
            ' The steps run in this order: the data form, the layout editor, then the data form
            ' again to save.
            f.Edit(Nothing)
            If u.Error IsNot Nothing Then Throw u.Error
        End Using
        ' The editor offered the section's names.
        Assert.Contains("Assegni.IntestatoA", progetto)

        ' Reopened, so the print is read back from the database.
        mDb.Open()
        Dim stampa = GenericTools.DataProvider.GetData(DataKeys.Stampe).Cast(Of DataRowView)().Single(Function(r) CStr(r("Nome")) = "Assegno bancario")
        Assert.Equal(CInt(ExtendedList.Assegni), CInt(stampa("FeatureTag")))
        Assert.Equal(CInt(PrintMode.Scheda), CInt(stampa("Tipo")))
        ' Same naming as in the PDF test: the project is Id.lst under the company's Print Projects
        ' folder, and it must start with the title typed in the editor.
        Dim file = Path.Combine(mDb.Folder, mDb.CompanyId.ToString(), "Print Projects", stampa("Id") & ".lst")
        Assert.StartsWith("Assegno bancario", IO.File.ReadAllText(file))

        ' Its report opened in the preview for a cheque.
        Dim anteprima As String = Nothing
        Using form As New Form
            ' Unlike the PDF test, PrintManager.Form is left alone here, and the owner form is
            ' passed to Preview directly.
            PrintManager.Features = New FeaturesCollection()
            Using u As New Ui(Ui.On("Form", Sub(preview)
                                                anteprima = Ui.AllControls(preview).OfType(Of TextBox)().Single().Text
                                                preview.Close()
                                            End Sub))
                ' The cheque is looked up again by its Id in the data set loaded by the reopen.
                PrintManager.Preview(CInt(stampa("Id")), form, GenericTools.DataProvider.CompanyDataSet.Assegni.FindById(CInt(assegno("Id"))))
                ' PumpUntilDone makes sure the step that reads and closes the preview form has run
                ' before anteprima is checked.
                u.PumpUntilDone()
                If u.Error IsNot Nothing Then Throw u.Error
            End Using
        End Using
        ' The preview shows each field line followed by the cheque's value.
        Assert.Contains("Assegni.IntestatoA: Noleggi Adriatici Srl", anteprima)
    End Sub

    <Fact>
    Public Sub ACardPrintForASectionThatPrintsListsOnlyIsRefused()
        mDb.Open()
        Dim f = PagamentiTests.Sezione(ExtendedList.Stampe)
        Using u As New Ui(
            Ui.On("StampaDataForm", Sub(form)
                                        Dim c = Ui.AllControls(form).OfType(Of StampaDataControl)().Single()
                                        Ui.Field(Of Control)(c, "editNome").Text = "Scheda giacenza"
                                        ' Giacenze paired with the Scheda kind is the combination
                                        ' the editor must refuse.
                                        Ui.Field(Of Object)(c, "cboFeature").SelectedValue = CInt(ExtendedList.Giacenze)
                                        Ui.Field(Of Object)(c, "cboTipo").SelectedValue = CInt(PrintMode.Scheda)
                                        Ui.Field(Of UICommand)(form, "cmdSave").PerformClick()
                                    End Sub),
            Ui.Answer("OK"),
            Ui.On("StampaDataForm", Sub(form) form.Close()),
            Ui.Answer("No"))
            ' Script: the save is refused with a message (answered OK), the form is closed, and
            ' the question raised on closing is answered No, so nothing is stored.
            f.Edit(Nothing)
            If u.Error IsNot Nothing Then Throw u.Error
            ' Exactly these two messages, in this order.
            Assert.Equal({"Il tipo di stampa selezionato non è supportato per la voce scelta.", "Si desidera salvare le modifiche?"}, u.Seen)
        End Using
        mDb.Open()
        Assert.DoesNotContain(GenericTools.DataProvider.GetData(DataKeys.Stampe).Cast(Of DataRowView)(), Function(r) CStr(r("Nome")) = "Scheda giacenza")
    End Sub

    <Fact>
    Public Sub ALabelLayoutImportedFromAFileIsTheOneThePrintManagerOpens()
        mDb.Open()
        ' A company just made and opened (Aziende > Nuova): nothing has designed a layout in it yet.
        Dim dp = GenericTools.DataProvider
        ' The new company is made active and its data loaded before the print row is added, so
        ' both the row and its layout file belong to that company.
        dp.ActiveCompanyId = dp.NewCompany("Azienda senza stampe")
        dp.LoadCompanyData()
        Dim etichetta = Aggiungi(DataKeys.Stampe, "Nome", "Etichetta scaffale", "FeatureTag", CInt(ExtendedList.Articolo), "Tipo", CInt(PrintMode.Etichette))
        dp.UpdateCompany(DataKeys.Stampe)
        ' The Print Projects folder of the new company, not of the shared one.
        Dim progetti = Path.Combine(mDb.Folder, dp.ActiveCompanyId.ToString(), "Print Projects")
        Dim esterno = Path.Combine(mDb.Folder, "scaffale.lbl")
        ' The file to import sits outside any projects folder.
        IO.File.WriteAllText(esterno, "Etichetta scaffale" & vbCrLf & "Articoli.Codice")
        Dim f = PagamentiTests.Sezione(ExtendedList.Stampe)
        ' Positioned on the label print, so that Edit opens that row.
        f.CurrencyManager.Position = f.DataSource.Cast(Of DataRowView)().ToList().FindIndex(Function(r) CStr(r("Nome")) = "Etichetta scaffale")
        ' Progetta stampa's menu > Importa: the file chosen, the warning accepted.
        Using u As New Ui(
            Ui.On("StampaDataForm", Sub(form) Ui.Field(Of UICommand)(Ui.AllControls(form).OfType(Of StampaDataControl)().Single(), "cmdImporta1").PerformClick()),
            Ui.ChooseFile(esterno),
            Ui.Answer("Yes"),
            Ui.Answer("OK"),
            Ui.On("StampaDataForm", Sub(form) form.Close()))
            ' Opened in TemplateEditMode.Edit. The script uses the data control's cmdImporta1,
            ' chooses the file, accepts the warning with Yes and the success message with OK, and
            ' then closes the form.
            f.Edit(f.CurrentRow, Lanterex.TemplateEditMode.Edit, True, True)
            If u.Error IsNot Nothing Then Throw u.Error
            ' The success message must be the last one seen.
            Assert.Equal("La stampa è stata importata con successo.", u.Seen.Last())
        End Using
        ' The layout the print manager opens for a label print: Id.lbl.
        Assert.Equal("Etichetta scaffale" & vbCrLf & "Articoli.Codice", IO.File.ReadAllText(Path.Combine(progetti, etichetta("Id") & ".lbl")))
        ' Ends by reopening the shared database, since this test switched ActiveCompanyId to a
        ' company of its own.
        mDb.Open()
    End Sub

End Class
