Imports Lanterex
Imports Lanterex.Data

''' <summary>
''' The import wizard's work behind the licence check: a source file read by the reader the wizard
''' picks for its format, mapped as the user maps it, and imported by ImportEngine.DoImport into the
''' company's tables in memory (saving them needs the import licence).
''' </summary>
Public Class ImportTests

    <Fact>
    Public Sub ThreeCustomersOfADelimitedTextFileBecomeAnagraficheRows()
        ' Every test builds its own company in a fresh temporary folder, and OpenEngine then
        ' points the shared engine at that company.
        Dim dp = NewCompanyProvider()
        OpenEngine(dp)
        Dim reader As New CSVDataReader With {.SourceFileName = DataFile("clienti.csv"), .SkipFirstRow = True, .Delimiter = ";"}
        Dim source = reader.Read()
        ' Only the fields passed to Map get a source column; the schema's other fields are left as
        ' they are.
        Dim mapping As New AnagraficaMappingSchema
        Map(mapping, source, "Codice", "Codice")
        Map(mapping, source, "RagioneSociale1", "Ragione sociale")
        Map(mapping, source, "PartitaIVA", "Partita IVA")
        Map(mapping, source, "CodiceFiscale", "Codice fiscale")
        Map(mapping, source, "Indirizzo", "Indirizzo")
        Map(mapping, source, "Località", "Città")
        Map(mapping, source, "Provincia", "Prov")
        Map(mapping, source, "Cap", "CAP")
        Map(mapping, source, "Telefono1", "Telefono")
        Map(mapping, source, "Email", "Email")

        Dim done = ImportClients(source, mapping)

        ' All three records are new, because the company starts with no clients to update.
        Assert.Equal(3, done.Imported)
        Assert.Equal(3, done.Added)
        ' Ordering by Codice makes the indexes below fixed, whatever order the engine adds the
        ' rows in.
        Dim rows = dp.CompanyDataSet.Anagrafiche.Where(Function(r) r.RowState = DataRowState.Added).OrderBy(Function(r) r.Codice).ToList()
        Assert.Equal(3, rows.Count)
        ' Neither flag is mapped, yet the import sets both on every row.
        Assert.All(rows, Sub(r) Assert.True(r.IsCliente AndAlso r.IsAttivo))
        Assert.Equal("Rossi Forniture Srl", rows(0).RagioneSociale1)
        Assert.Equal("01234567890", rows(0).PartitaIVA)
        Assert.Equal("Milano", rows(0)("Località"))
        Assert.Equal("20121", rows(0)("Cap"))
        Assert.Equal("info@rossi.example", rows(0).Email)
        ' A quoted field keeps its delimiter; an empty cell leaves the field empty.
        Assert.Equal("Bianchi Impianti; Elettrici Snc", rows(1).RagioneSociale1)
        ' An empty cell leaves DBNull in the field, not an empty string.
        Assert.True(rows(1).IsNull("CodiceFiscale"))
        ' A postal code with a leading zero stays text; a name longer than the field is cut and reported.
        Assert.Equal("00186", rows(2)("Cap"))
        Assert.Equal("VRDMRA70A01H501U", rows(2).CodiceFiscale)
        ' The name is cut to exactly the column's MaxLength, and the engine's Message names the
        ' record by its number.
        Assert.Equal(dp.CompanyDataSet.Anagrafiche.RagioneSociale1Column.MaxLength, rows(2).RagioneSociale1.Length)
        Assert.Contains("record #3: testo troppo lungo per il campo RagioneSociale1", done.Message)
    End Sub

    <Fact>
    Public Sub AMetelPriceListOfTwoArticlesBecomesArticoliAndANewListino()
        Dim dp = NewCompanyProvider()
        OpenEngine(dp)
        ' A METEL file is read without delimiter or header options, and ListinoMetelMappingSchema
        ' below stands in for Map calls.
        Dim source = New MetelDataReader With {.SourceFileName = DataFile("listino-metel.txt")}.Read()
        With ImportEngine.Settings
            .SourceType = ImportEngine.ImportSettings.SourceTypes.ListinoClienti
            .FileFormat = ImportEngine.ImportSettings.SupportedFileFormats.Metel
            .OperationType = ImportEngine.ImportSettings.OperationTypes.Both
            ' ListinoNuovo asks for a new Listini row with ListinoNome as its name, instead of
            ' prices written to an existing list.
            .ListinoNuovo = True
            .ListinoNome = "Listino METEL 2024"
        End With
        ImportEngine.SourceTable = source
        ImportEngine.Mapping = New ListinoMetelMappingSchema

        AnsweringDialogs(Sub() ImportEngine.DoImport())

        Dim articoli = dp.CompanyDataSet.Articoli.Where(Function(r) r.RowState = DataRowState.Added).OrderBy(Function(r) r.Codice).ToList()
        Assert.Equal({"CAV-FS17-2.5", "INT-MT-C16"}, articoli.Select(Function(a) a.Codice))
        Assert.Equal("Cavo unipolare FS17 2,5 mmq nero", articoli(0).Nome)
        Assert.Equal("8001234567901", articoli(0).Barcode)
        Assert.Equal("M", articoli(0).UMMovimenti)
        Assert.Equal("Interruttore magnetotermico 1P+N C16 4,5kA", articoli(1).Nome)
        Assert.True(articoli(1).IsAttivo)
        Dim listino = dp.CompanyDataSet.Listini.Single(Function(l) l.RowState = DataRowState.Added)
        Assert.Equal("Listino METEL 2024", listino.Nome)
        Assert.Equal(1, listino.TipoListino)
        ' Public prices, in hundredths for the multiplier's quantity: 32,00 a piece and 450,00 for 100 m.
        Dim prezzi = dp.CompanyDataSet.ListiniArticoli.Where(Function(r) r.RowState = DataRowState.Added).ToList()
        Assert.All(prezzi, Sub(p) Assert.Equal(listino.Id, p.IdListino))
        ' Worked example: 450,00 for a multiplier of 100 m gives 450 / 100 = 4.5 per metre for the
        ' cable, while the switch's multiplier is 1, so it keeps 32.0; both are compared to six
        ' decimal places.
        Assert.Equal(4.5, prezzi.Single(Function(p) p.IdArticolo = articoli(0).Id).Prezzo, 6)
        Assert.Equal(32.0, prezzi.Single(Function(p) p.IdArticolo = articoli(1).Id).Prezzo, 6)
    End Sub

    <Fact>
    Public Sub AnExcelSourceWithoutWorksheetIsRefused()
        ' The file is a CSV and no worksheet is named, so Read must refuse it before reading
        ' anything.
        Dim reader As New ExcelDataReader With {.SourceFileName = DataFile("clienti.csv")}

        Assert.Throws(Of ExcelDataReader.ExcelWorksheetNotSpecifiedException)(Function() reader.Read())
    End Sub

    <Fact>
    Public Sub ImportedRowsAreNotSavedWithoutTheImportLicence()
        Dim dp = NewCompanyProvider()
        OpenEngine(dp)
        ImportEngine.Settings.SourceType = ImportEngine.ImportSettings.SourceTypes.Clienti
        Dim row = dp.CompanyDataSet.Anagrafiche.NewAnagraficheRow()
        row.RagioneSociale1 = "Cliente importato"
        ' The row exists only in memory; UpdateChanges is the only step that could write it.
        dp.CompanyDataSet.Anagrafiche.AddAnagraficheRow(row)

        Dim saved As Boolean
        ' UpdateChanges reports failure with False when the licence is missing, and any message it
        ' shows is closed.
        AnsweringDialogs(Sub() saved = ImportEngine.UpdateChanges(Nothing))

        Assert.False(saved)
        ' A second provider on the same database path and company reads from disk, so a count of
        ' zero shows that nothing reached the database.
        Using reread As New DataProvider(dp.DatabasePath, dp.ActiveCompanyId)
            Assert.Equal(0, reread.GetData(DataProvider.DataKeys.Anagrafiche).Count)
        End Using
    End Sub

End Class
