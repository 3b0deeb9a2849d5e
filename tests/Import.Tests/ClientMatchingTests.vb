Imports Lanterex
Imports Lanterex.Data

''' <summary>
''' Which existing clients the rows of a file identify (by VAT number, then tax code, then name), as
''' ImportEngine.DoImport leaves them before the save that the import licence allows.
''' </summary>
Public Class ClientMatchingTests

    <Fact>
    Public Sub AnEmptyTaxCodeOrVatNumberIdentifiesNoExistingClient()
        Dim dp = NewCompanyProvider()
        Dim anagrafiche = dp.CompanyDataSet.Anagrafiche
        ' Three existing clients: two known only by VAT number and one known only by tax code, so
        ' each identity field has something to match against.
        For Each existing In {({"Rossi Srl", "01234567890", Nothing}), ({"Neri Anna", Nothing, "NRENNA80A41F205X"}), ({"Gialli", "05555555555", Nothing})}
            Dim row = anagrafiche.NewAnagraficheRow()
            row.RagioneSociale1 = existing(0)
            If existing(1) IsNot Nothing Then row.PartitaIVA = existing(1)
            If existing(2) IsNot Nothing Then row.CodiceFiscale = existing(2)
            anagrafiche.AddAnagraficheRow(row)
        Next
        ' Saving turns them into Unchanged rows, so after the import Added marks only new clients
        ' and Modified marks only matched ones.
        dp.UpdateCompany(DataProvider.DataKeys.Anagrafiche)
        OpenEngine(dp)
        Dim source = New CSVDataReader With {.SourceFileName = DataFile("clienti-identita.csv"), .SkipFirstRow = True, .Delimiter = ";"}.Read()
        Dim mapping As New AnagraficaMappingSchema
        Map(mapping, source, "RagioneSociale1", "Ragione sociale")
        Map(mapping, source, "PartitaIVA", "Partita IVA")
        Map(mapping, source, "CodiceFiscale", "Codice fiscale")

        Dim done = ImportClients(source, mapping)

        ' Two file rows create clients and one updates an existing one; the two Rossi and Neri
        ' rows stay untouched.
        Assert.Equal(2, done.Added)
        Assert.Equal(1, done.Updated)
        Assert.Equal({"Bianchi Mario", "Verdi Luca"}, anagrafiche.Where(Function(r) r.RowState = DataRowState.Added).Select(Function(r) r.RagioneSociale1).OrderBy(Function(n) n))
        ' The single Modified row now carries the name Gialli Spa, so the existing Gialli record
        ' took the file's name.
        Assert.Equal({"Gialli Spa"}, anagrafiche.Where(Function(r) r.RowState = DataRowState.Modified).Select(Function(r) r.RagioneSociale1))
    End Sub

End Class
