Imports Lanterex.Data
Imports Lanterex.Data.DataImport

''' <summary>A maintained data folder shared by the tests; each test imports into its own new company.</summary>
Public Class MaintainedFolder
    ''' <summary>
    ''' Built once by xUnit for the whole "Import folder" collection: NewMaintainedFolder points
    ''' DataConnection.xml at a new temp folder and runs the maintenance with its message boxes
    ''' closed, so the databases exist before any test of either class runs.
    ''' </summary>
    Public ReadOnly Folder As String = NewMaintainedFolder()
End Class

''' <summary>
''' Serial runs are required because every fixture here and in the other test projects rewrites the
''' same DataConnection.xml beside the program and closes whatever modal form is open, so tests from
''' two collections running together could pick up each other's folder or dialogs.
''' </summary>
<CollectionDefinition("Import folder", DisableParallelization:=True)>
Public Class ImportFolderCollection
    Implements ICollectionFixture(Of MaintainedFolder)
End Class

''' <summary>
''' The import of the older version's data behind the source read: the XML definition read by
''' LanterexImport, the source tables as the read leaves them, and ImportEngine writing them into a
''' new company of DataProvider.
''' </summary>
<Collection("Import folder")>
Public Class ImportEngineTests

    ''' <summary>
    ''' The shared fixture's folder. Each test creates its own company in it, so counts such as the
    ''' two Anagrafiche rows hold even though the folder outlives every test.
    ''' </summary>
    Private ReadOnly mFolder As String

    ''' <summary>
    ''' xUnit passes in the single MaintainedFolder instance of the collection.
    ''' </summary>
    Public Sub New(data As MaintainedFolder)
        mFolder = data.Folder
    End Sub

    ''' <summary>
    ''' The definition: customers into Anagrafiche, their documents into Documenti linked through
    ''' CodiceCliente, the document lines into Righe linked through DocumentoCodice; a price-list
    ''' table it does not import, and a print whose layout file is missing.
    ''' </summary>
    Private Const Definition As String =
        "<Imports><Application Id=""1""><Name>Lanterex 3</Name><PrintsPath>{0}</PrintsPath>" &
        "<ConnectionString>Provider=Microsoft.Jet.OLEDB.4.0;Data Source=1.mdb</ConnectionString><ConnectionType>OLEDB</ConnectionType>" &
        "<Table><Name>Anagrafiche</Name><ShouldImport>True</ShouldImport><IdentityField>PartitaIVA</IdentityField>" &
        "<SourceTable><Name>Clienti</Name><PrimaryKey>Codice</PrimaryKey><IdentityField>PartitaIVA</IdentityField><SelectCommand>SELECT * FROM Clienti</SelectCommand>" &
        "<Explicit><Field>IsCliente</Field><Value>True</Value></Explicit>" &
        "<Mapping><SourceField>Ragione</SourceField><DestinationField>RagioneSociale1</DestinationField></Mapping>" &
        "<Mapping><SourceField>Citta</SourceField><DestinationField>Località</DestinationField></Mapping></SourceTable></Table>" &
        "<Table><Name>Documenti</Name><ShouldImport>True</ShouldImport>" &
        "<SourceTable><Name>DocumentiClienti</Name><PrimaryKey>IdCodice</PrimaryKey><SelectCommand>SELECT * FROM Documenti</SelectCommand>" &
        "<Mapping><SourceField>CodiceCliente</SourceField><ParentTable>Clienti</ParentTable><DestinationField>IdAnagrafica</DestinationField></Mapping></SourceTable></Table>" &
        "<Table><Name>RigheClienti</Name><ShouldImport>True</ShouldImport>" &
        "<SourceTable><Name>Righe</Name><PrimaryKey>Codice</PrimaryKey><SelectCommand>SELECT * FROM Righe</SelectCommand>" &
        "<Mapping><SourceField>DocumentoCodice</SourceField><ParentTable>DocumentiClienti</ParentTable><DestinationField>IdDocumento</DestinationField></Mapping></SourceTable></Table>" &
        "<Table><Name>Listini</Name><ShouldImport>False</ShouldImport>" &
        "<SourceTable><Name>Listini</Name><PrimaryKey>Codice</PrimaryKey><SelectCommand>SELECT * FROM Listini</SelectCommand></SourceTable></Table>" &
        "<Print A3File=""FATTURA.LST""><Name>Fattura accompagnatoria</Name><Type>2</Type><FeatureTag>12</FeatureTag><FeatureName>Fatture</FeatureName>" &
        "<Mapping old=""Cliente.Ragione"" new=""Anagrafica.RagioneSociale1"" /></Print>" &
        "</Application></Imports>"

    ''' <summary>
    ''' Reads the definition through LanterexImport as frmImport does, points it at the data folder and
    ''' a new company, and puts in each source table the rows the read of the older database returns.
    ''' </summary>
    Private Function PrepareImport(companyName As String, ByRef companyId As Integer) As LanterexImport
        ' PrintsPath points at a subfolder that nothing in these tests creates, so the print's
        ' FATTURA.LST can never be found; the second test depends on that.
        Dim ai = ReadDefinition(String.Format(Definition, Path.Combine(mFolder, "stampe-assenti")), companyName, companyId)

        ' Applications are keyed by the <Name> of the definition's Application element.
        Dim app As Application = ai.Reader.Applications("Lanterex 3")
        ' The column names must match the definition: Codice is the PrimaryKey, PartitaIVA the
        ' IdentityField, and Ragione and Citta are the mapped source fields.
        Dim clienti = SourceOf(app, "Anagrafiche", "Clienti")
        clienti.Columns.Add("Codice", GetType(Integer))
        clienti.Columns.Add("Ragione", GetType(String))
        clienti.Columns.Add("PartitaIVA", GetType(String))
        clienti.Columns.Add("Citta", GetType(String))
        ' There are two customers, codes 7 and 9, and only 9 has a document. A link that came out
        ' right merely by matching the first row would therefore fail the checks.
        clienti.Rows.Add(7, "Rossi Forniture Srl", "01234567890", "Milano")
        clienti.Rows.Add(9, "Bianchi Impianti Snc", "09876543210", "Torino")

        Dim documenti = SourceOf(app, "Documenti", "DocumentiClienti")
        documenti.Columns.Add("IdCodice", GetType(Integer))
        documenti.Columns.Add("CodiceCliente", GetType(Integer))
        documenti.Columns.Add("NumeroParteNumerica", GetType(Integer))
        documenti.Columns.Add("Data", GetType(Date))
        ' Document 40 refers to customer 9 through CodiceCliente. After the import its
        ' IdAnagrafica must hold the new Id that Bianchi gets in the company, not the source code
        ' 9.
        documenti.Rows.Add(40, 9, 15, New Date(2010, 3, 12))

        Dim righe = SourceOf(app, "RigheClienti", "Righe")
        righe.Columns.Add("Codice", GetType(Integer))
        righe.Columns.Add("DocumentoCodice", GetType(Integer))
        righe.Columns.Add("Descrizione", GetType(String))
        righe.Columns.Add("Quantità", GetType(Double))
        righe.Columns.Add("Prezzo", GetType(Double))
        ' Both lines carry DocumentoCodice 40, the IdCodice of the one document. Their quantities
        ' of 100 and 2 let the test order them by Quantità.
        righe.Rows.Add(101, 40, "Cavo unipolare 2,5 mmq", 100.0, 0.35)
        righe.Rows.Add(102, 40, "Interruttore magnetotermico", 2.0, 18.5)

        ' Listini gets a row even though its ShouldImport is False, so the second test can check
        ' that the row is not written.
        Dim listini = SourceOf(app, "Listini", "Listini")
        listini.Columns.Add("Codice", GetType(Integer))
        listini.Columns.Add("Nome", GetType(String))
        listini.Rows.Add(1, "Listino base")
        Return ai
    End Function

    ''' <summary>Reads a definition through LanterexImport, pointed at the data folder and a new company.</summary>
    Private Function ReadDefinition(definition As String, companyName As String, ByRef companyId As Integer) As LanterexImport
        ' A GUID name gives each call its own definition file inside the shared folder.
        Dim xmlPath = Path.Combine(mFolder, Guid.NewGuid().ToString("N") & ".xml")
        File.WriteAllText(xmlPath, definition)

        Using dp As New DataProvider(mFolder)
            ' The company is created and its provider disposed before the import starts. The
            ' import only receives the returned Id.
            companyId = dp.NewCompany(companyName)
        End Using

        Dim ai As New LanterexImport()
        ' XmlPath is set before ReadXml, which reads the file named there. The folder and company
        ' are set after the read.
        ai.XmlPath = xmlPath
        ai.ReadXml()
        ai.ApplicationPath = mFolder
        ai.DestinationCompanyId = companyId
        Return ai
    End Function

    Private Shared Function SourceOf(app As Application, table As String, source As String) As DataTable
        ' Tables are looked up by the Table <Name> and source tables by the SourceTable <Name>.
        ' The casts are needed because the collections hand back their items untyped.
        Dim s As SourceTable = CType(CType(app.Tables(table), Table).SourceTables(source), SourceTable)
        ' Filled is set so the rows the tests add stand in for the read of the older database.
        s.Filled = True
        Return s.DataTable
    End Function

    <Fact>
    Public Sub TwoCustomersAndADocumentWithTwoLinesAreWrittenWithTheirLinksRepaired()
        Dim companyId As Integer
        Dim ai = PrepareImport("Importata", companyId)

        ai.Engine.Import(CType(ai.Reader.Applications("Lanterex 3"), Application))

        ' The second argument opens the new company, the one the import wrote into.
        Using dp As New DataProvider(mFolder, companyId)
            Dim anagrafiche = dp.GetData(DataProvider.DataKeys.Anagrafiche)
            ' The count is exactly two because the company is new and holds only what this import
            ' wrote.
            Assert.Equal(2, anagrafiche.Count)
            ' The row is found by VAT number because the order of the imported rows is not
            ' asserted.
            anagrafiche.RowFilter = "PartitaIVA = '09876543210'"
            Dim bianchi = anagrafiche(0)
            Assert.Equal("Bianchi Impianti Snc", bianchi("RagioneSociale1"))
            Assert.Equal("Torino", bianchi("Località"))
            ' IsCliente has no source column; it comes from the definition's Explicit element.
            Assert.True(CBool(bianchi("IsCliente")))

            Dim documenti = dp.GetData(DataProvider.DataKeys.Documenti)
            Assert.Equal(1, documenti.Count)
            ' This shows the link was repaired: the document points at Bianchi's new Id.
            Assert.Equal(bianchi("Id"), documenti(0)("IdAnagrafica"))
            ' No mapping names NumeroParteNumerica or Data. The test expects columns with the same
            ' name to be copied across unchanged.
            Assert.Equal(15, documenti(0)("NumeroParteNumerica"))
            Assert.Equal(New Date(2010, 3, 12), documenti(0)("Data"))

            Dim righe = dp.GetData(DataProvider.DataKeys.Righe)
            ' Sorting by Quantità puts 2.0 before 100.0, so righe(0) is the magnetotermico line.
            righe.Sort = "Quantità"
            Assert.Equal(2, righe.Count)
            Assert.All(righe.Cast(Of DataRowView)(), Sub(r) Assert.Equal(documenti(0)("Id"), r("IdDocumento")))
            Assert.Equal("Interruttore magnetotermico", righe(0)("Descrizione"))
            Assert.Equal(18.5, CDbl(righe(0)("Prezzo")))
            Assert.Equal("Cavo unipolare 2,5 mmq", righe(1)("Descrizione"))
        End Using
    End Sub

    <Fact>
    Public Sub ATableTheDefinitionSkipsAndAPrintWithoutItsFileAreNotImported()
        Dim companyId As Integer
        Dim ai = PrepareImport("Senza stampe", companyId)
        ' This turns on the import of prints, so the missing FATTURA.LST is actually attempted.
        ai.ImportPrints = True
        Dim skipped As New List(Of String)
        Dim printsStarted As New List(Of String)
        Dim printsDone As New List(Of String)
        ' The handlers record what LanterexImport reports during Engine.Import: the keys of
        ' skipped tables and the A3File of prints started and completed.
        AddHandler ai.TableSkipped, Sub(s, e) skipped.Add(e.Table.Key)
        AddHandler ai.ImportingPrint, Sub(s, e) printsStarted.Add(e.Print.A3File)
        AddHandler ai.PrintImportComplete, Sub(s, e) printsDone.Add(e.Print.A3File)
        ' Prints are counted before the import rather than assumed to be zero, because the new
        ' company may already hold prints of its own.
        Dim stampeBefore As Integer
        Using dp As New DataProvider(mFolder, companyId)
            stampeBefore = dp.GetData(DataProvider.DataKeys.Stampe).Count
        End Using

        ai.Engine.Import(CType(ai.Reader.Applications("Lanterex 3"), Application))

        ' Only the table whose ShouldImport is False is reported as skipped.
        Assert.Equal({"Listini"}, skipped)
        ' The print is started but never completed, because its layout file does not exist under
        ' PrintsPath.
        Assert.Equal({"FATTURA.LST"}, printsStarted)
        Assert.Empty(printsDone)
        Using dp As New DataProvider(mFolder, companyId)
            Assert.Equal(stampeBefore, dp.GetData(DataProvider.DataKeys.Stampe).Count)
            Dim listini = dp.GetData(DataProvider.DataKeys.Listini)
            ' The filter looks for the one source row, so Listini rows already in the company do
            ' not affect the check.
            listini.RowFilter = "Nome = 'Listino base'"
            Assert.Equal(0, listini.Count)
            ' Both customers are still written, so the skipped table and the failed print do not
            ' stop the rest of the import.
            Assert.Equal(2, dp.GetData(DataProvider.DataKeys.Anagrafiche).Count)
        End Using
    End Sub

    ''' <summary>A source field the definition splits across two destination fields.</summary>
    Private Const SplitDefinition As String =
        "<Imports><Application Id=""1""><Name>Lanterex 3</Name><PrintsPath>{0}</PrintsPath>" &
        "<ConnectionString>Provider=Microsoft.Jet.OLEDB.4.0;Data Source=1.mdb</ConnectionString><ConnectionType>OLEDB</ConnectionType>" &
        "<Table><Name>Anagrafiche</Name><ShouldImport>True</ShouldImport>" &
        "<SourceTable><Name>Clienti</Name><PrimaryKey>Codice</PrimaryKey><SelectCommand>SELECT * FROM Clienti</SelectCommand>" &
        "<Mapping><SourceField>Ragione</SourceField><DestinationField>RagioneSociale1</DestinationField></Mapping>" &
        "<Mapping><SourceField>Telefoni</SourceField><DestinationField>Telefono1</DestinationField><DestinationField>Telefono2</DestinationField></Mapping>" &
        "</SourceTable></Table></Application></Imports>"

    <Fact>
    Public Sub ANullInASplitFieldGivesEmptyFieldsAndTheImportGoesOn()
        Dim companyId As Integer
        ' PrintsPath is simply the data folder. This definition has no Print element, so the path
        ' is never used.
        Dim ai = ReadDefinition(String.Format(SplitDefinition, mFolder), "Telefoni", companyId)
        Dim app As Application = ai.Reader.Applications("Lanterex 3")
        With SourceOf(app, "Anagrafiche", "Clienti")
            .Columns.Add("Codice", GetType(Integer))
            .Columns.Add("Ragione", GetType(String))
            .Columns.Add("Telefoni", GetType(String))
            ' A DBNull in the field that is split across Telefono1 and Telefono2.
            .Rows.Add(1, "Senza Telefono Srl", DBNull.Value)
            ' The ten characters are expected to split into two halves of five: "02123" and
            ' "40611".
            .Rows.Add(2, "Due Telefoni Snc", "0212340611")
        End With

        ai.Engine.Import(app)

        Using dp As New DataProvider(mFolder, companyId)
            Dim anagrafiche = dp.GetData(DataProvider.DataKeys.Anagrafiche)
            ' Sorting puts "Due Telefoni Snc" before "Senza Telefono Srl", fixing the indexes used
            ' below.
            anagrafiche.Sort = "RagioneSociale1"
            Assert.Equal(2, anagrafiche.Count)
            Assert.Equal("Due Telefoni Snc", anagrafiche(0)("RagioneSociale1"))
            Assert.Equal("02123", anagrafiche(0)("Telefono1"))
            Assert.Equal("40611", anagrafiche(0)("Telefono2"))
            Assert.Equal("Senza Telefono Srl", anagrafiche(1)("RagioneSociale1"))
            ' ToString turns both DBNull and an empty string into "", so either result passes.
            Assert.Equal("", anagrafiche(1)("Telefono1").ToString())
            Assert.Equal("", anagrafiche(1)("Telefono2").ToString())
        End Using
    End Sub

End Class
