Imports System.IO
Imports System.Xml
Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports FenviRia.TurboDB

''' <summary>A data folder made usable by maintenance alone, with one company, shared by the tests.</summary>
Public Class MaintainedFolder
    Implements IDisposable

    ''' <summary>
    ''' Both are set once in the constructor and then read by each test of the collection.
    ''' </summary>
    Public ReadOnly Folder As String
    Public ReadOnly CompanyId As Integer

    ''' <summary>
    ''' The folder is created and brought to the last data version by Maintain, then given one
    ''' company whose id is kept; this provider is disposed before any test opens its own.
    ''' </summary>
    Public Sub New()
        Folder = NewDataFolder()
        Maintain(Folder)
        Using dp As New DataProvider(Folder)
            CompanyId = dp.NewCompany("Azienda di prova")
        End Using
    End Sub

    ''' <summary>
    ''' Runs once, after every test of the collection has finished, and removes the shared folder.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        RemoveFolder(Folder)
    End Sub
End Class

''' <summary>
''' One MaintainedFolder is shared by each class in the "Data folder" collection, and
''' DisableParallelization keeps these tests from running beside others, since some of them move or
''' rewrite maintenance.xml in the program folder.
''' </summary>
<CollectionDefinition("Data folder", DisableParallelization:=True)>
Public Class DataFolderCollection
    Implements ICollectionFixture(Of MaintainedFolder)
End Class

''' <summary>
''' xUnit passes the collection's shared MaintainedFolder to the constructor.
''' </summary>
<Collection("Data folder")>
Public Class DataProviderTests

    Private ReadOnly mData As MaintainedFolder

    Public Sub New(data As MaintainedFolder)
        mData = data
    End Sub

    ''' <summary>
    ''' A new folder is maintained from nothing while each progress event is recorded; dialogs
    ''' opened during maintenance are answered through AnsweringDialogs.
    ''' </summary>
    <Fact>
    Public Sub DoMaintenanceCreatesTheDatabasesOfANewDataFolderAndReportsProgress()
        Dim folder = NewDataFolder()
        Dim progress As New List(Of MaintenanceProgressEventArgs)

        Using dp As New DataProvider(folder)
            AddHandler dp.MaintenanceProgress, Sub(s, e) progress.Add(e)
            AnsweringDialogs(Sub() dp.DoMaintenance(Nothing))
        End Using

        ' Every statement of the single version reported, ending at 100%.
        Assert.NotEmpty(progress)
        ' The last event must report 100 overall and an Update equal to UpdatesCount, for example
        ' 42 of 42.
        Assert.Equal(100, progress.Last().OverallProgress)
        Assert.Equal(progress.Last().UpdatesCount, progress.Last().Update)

        ' version.xml records the data version the folder reached; its major and minor must equal
        ' those of the last version element in the program's maintenance.xml.
        Dim version As New XmlDocument
        version.Load(Path.Combine(folder, "version.xml"))
        ' The data folder reaches the last version of maintenance.xml.
        Dim maintenance As New XmlDocument
        maintenance.Load(Path.Combine(ProgramFolder, "maintenance.xml"))
        Dim last = maintenance.SelectNodes("//version").Cast(Of XmlElement)().Last()
        Assert.Equal(last.GetAttribute("major"), version.SelectSingleNode("dataVersion/@major").Value)
        Assert.Equal(last.GetAttribute("minor"), version.SelectSingleNode("dataVersion/@minor").Value)

        Using dp As New DataProvider(folder)
            ' A newly maintained folder holds no company, and its first user is named
            ' Amministratore.
            Assert.Equal(0, dp.GetData(DataKeys.Aziende).Count)
            Assert.Equal("Amministratore", dp.GetData(DataKeys.Utenti)(0)("Nome"))
        End Using
        ' The ImportDB company database is opened directly with TurboDB to check that maintenance
        ' created its Documenti and Cancellazioni tables.
        Using con As New TurboDBConnection(Path.Combine(folder, "ImportDB", "Company.tdbd"))
            con.Open()
            Assert.Contains("Documenti", con.GetTableNames())
            Assert.Contains("Cancellazioni", con.GetTableNames())
        End Using
        RemoveFolder(folder)
    End Sub

    ''' <summary>
    ''' The new company is added to the shared folder beside the fixture's company and made active
    ''' before its data is loaded.
    ''' </summary>
    <Fact>
    Public Sub ANewCompanyIsCreatedAndActivated()
        Using dp As New DataProvider(mData.Folder)
            Dim id = dp.NewCompany("Rossi Forniture Srl")
            dp.ActiveCompanyId = id
            dp.LoadCompanyData()

            ' The company gets its own database file under ActiveCompanyPath, its name as
            ' RagioneSociale1 in Preferenze, and its name as Nome in Aziende.
            Assert.True(File.Exists(Path.Combine(dp.ActiveCompanyPath, "Company.tdbd")))
            Assert.Equal("Rossi Forniture Srl", dp.CompanyDataSet.Preferenze(0).RagioneSociale1)
            Dim aziende = dp.GetData(DataKeys.Aziende)
            ' The filter picks the new company's row, because the shared folder also holds the
            ' fixture's company.
            aziende.RowFilter = "Id = " & id
            Assert.Equal("Rossi Forniture Srl", aziende(0)("Nome"))
        End Using
    End Sub

    ''' <summary>
    ''' A new provider is opened for each stage on the same company, so every check reads what was
    ''' saved to the files rather than rows left in memory.
    ''' </summary>
    <Fact>
    Public Sub RowsOfAnagraficheArticoliAndDocumentiAreSavedReadBackAndDeleted()
        Dim idAnagrafica, idArticolo, idDocumento As Integer

        ' This constructor takes the company id as well, and the reads below find that company's
        ' rows in CompanyDataSet without a separate load.
        Using dp As New DataProvider(mData.Folder, mData.CompanyId)
            Dim cliente = dp.GetData(DataKeys.Anagrafiche).AddNew()
            cliente("RagioneSociale1") = "Bianchi Mario"
            cliente("IsCliente") = True
            cliente("Località") = "Forlì"
            cliente.EndEdit()
            ' Id is read after EndEdit and is the key used later to find the row again through a
            ' new provider.
            idAnagrafica = CInt(cliente("Id"))

            Dim articolo = dp.GetData(DataKeys.Articoli).AddNew()
            articolo("Codice") = "A-001"
            articolo("Nome") = "Vite a legno 4x30"
            articolo("CostoUltimo") = 0.12
            articolo.EndEdit()
            idArticolo = CInt(articolo("Id"))

            Dim documento = dp.GetData(DataKeys.Documenti).AddNew()
            ' The document references the client by IdAnagrafica, which the read-back follows
            ' through FK_Anagrafiche_Documenti.
            documento("IdAnagrafica") = idAnagrafica
            documento("Data") = New Date(2024, 3, 15)
            documento("NumeroParteNumerica") = 7
            documento.EndEdit()
            idDocumento = CInt(documento("Id"))

            ' One call saves all three tables.
            dp.UpdateCompany(New DataKeys() {DataKeys.Anagrafiche, DataKeys.Articoli, DataKeys.Documenti})
        End Using

        Using dp As New DataProvider(mData.Folder, mData.CompanyId)
            Dim cliente = dp.CompanyDataSet.Anagrafiche.FindById(idAnagrafica)
            Assert.Equal("Bianchi Mario", cliente.RagioneSociale1)
            Assert.Equal("Forlì", cliente.Località)
            Dim articolo = dp.CompanyDataSet.Articoli.FindById(idArticolo)
            Assert.Equal("Vite a legno 4x30", articolo.Nome)
            Assert.Equal(0.12, articolo.CostoUltimo)
            Dim documento = dp.CompanyDataSet.Documenti.FindById(idDocumento)
            Assert.Equal(New Date(2024, 3, 15), documento.Data)
            Assert.Equal("Bianchi Mario", documento.AnagraficheRowByFK_Anagrafiche_Documenti.RagioneSociale1)
            ' Each saved table is counted in Accessi, which other clients' Refetch reads.
            For Each table In {"Anagrafiche", "Articoli", "Documenti"}
                ' At least 1 rather than exactly 1, because other tests on the shared folder may
                ' already have saved these tables.
                Assert.True(dp.CompanyDataSet.Accessi.FindByTableName(table).Updates >= 1, table)
            Next

            ' The document is deleted before the client it references, and the three deletions are
            ' saved in one call.
            documento.Delete()
            articolo.Delete()
            cliente.Delete()
            dp.UpdateCompany(New DataKeys() {DataKeys.Anagrafiche, DataKeys.Articoli, DataKeys.Documenti})
        End Using

        Using dp As New DataProvider(mData.Folder, mData.CompanyId)
            ' FindById returns Nothing for an id that is no longer present.
            Assert.Null(dp.CompanyDataSet.Anagrafiche.FindById(idAnagrafica))
            Assert.Null(dp.CompanyDataSet.Articoli.FindById(idArticolo))
            Assert.Null(dp.CompanyDataSet.Documenti.FindById(idDocumento))
        End Using
    End Sub

    ''' <summary>
    ''' maintenance.xml is moved aside for the run and moved back in Finally, so the other tests
    ''' still find it.
    ''' </summary>
    <Fact>
    Public Sub AMissingMaintenanceFileEndsInTheExceptionTheStartUpCatches()
        Dim folder = NewDataFolder()
        Dim maintenanceFile = Path.Combine(ProgramFolder, "maintenance.xml")
        Dim aside = maintenanceFile & ".aside"
        File.Move(maintenanceFile, aside)
        Try
            Using dp As New DataProvider(folder)
                Dim thrown As Exception = Nothing
                ' The exception is caught inside the delegate and kept, so it can be checked after
                ' the call returns.
                AnsweringDialogs(Sub()
                                     Try
                                         dp.DoMaintenance(Nothing)
                                     Catch ex As Exception
                                         thrown = ex
                                     End Try
                                 End Sub)
                ' The start-up tells a missing Maintenance.xml by an IOException inside.
                Assert.IsType(Of Maintenance.CantLoadMaintenanceFileException)(thrown)
                ' The wrapper type and an inner IOException are both required, since the start-up
                ' identifies a missing file by the IOException inside.
                Assert.IsAssignableFrom(Of IOException)(thrown.InnerException)
            End Using
        Finally
            File.Move(aside, maintenanceFile)
        End Try
        ' A maintenance that cannot load its file must leave the new folder without version.xml.
        Assert.False(File.Exists(Path.Combine(folder, "version.xml")))
        RemoveFolder(folder)
    End Sub

    ''' <summary>
    ''' maintenance.xml, read and written as ISO-8859-1, gets an extra version 99.0 whose one INSERT
    ''' uses [NewRecord_Id] for the Id; the original text is restored in Finally.
    ''' </summary>
    <Fact>
    Public Sub AMaintenanceInsertWithANewRecordIdIntoAnEmptyTableGetsId1()
        Dim folder = NewDataFolder()
        Dim maintenanceFile = Path.Combine(ProgramFolder, "maintenance.xml")
        Dim latin1 = System.Text.Encoding.GetEncoding("iso-8859-1")
        Dim original = File.ReadAllText(maintenanceFile, latin1)
        ' Forms of a new Config database is empty.
        File.WriteAllText(maintenanceFile, original.Replace("</maintenance>",
            "<version major=""99"" minor=""0""><sqlStatement db=""Config"" statement=""INSERT INTO [Forms] ([Id], [FormName]) VALUES ([NewRecord_Id], 'Prova')"" /></version></maintenance>"), latin1)
        Try
            Maintain(folder)
        Finally
            File.WriteAllText(maintenanceFile, original, latin1)
        End Try
        Using dp As New DataProvider(folder)
            ' Forms is empty in a new Config database, so the one row the extra version inserts
            ' must have received Id 1.
            Assert.Equal(1, CInt(dp.GetData(DataKeys.Forms)(0)("Id")))
        End Using
        RemoveFolder(folder)
    End Sub

End Class
