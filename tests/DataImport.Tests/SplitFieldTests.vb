Imports Lanterex.Data
Imports Lanterex.Data.DataImport

''' <summary>A source field the definition splits across two destination fields.</summary>
<Collection("Import folder")>
Public Class SplitFieldTests

    Private ReadOnly mFolder As String

    Public Sub New(data As MaintainedFolder)
        mFolder = data.Folder
    End Sub

    Private Const Definition As String =
        "<Imports><Application Id=""1""><Name>Lanterex 3</Name><PrintsPath>{0}</PrintsPath>" &
        "<ConnectionString>Provider=Microsoft.Jet.OLEDB.4.0;Data Source=1.mdb</ConnectionString><ConnectionType>OLEDB</ConnectionType>" &
        "<Table><Name>Anagrafiche</Name><ShouldImport>True</ShouldImport>" &
        "<SourceTable><Name>Clienti</Name><PrimaryKey>Codice</PrimaryKey><SelectCommand>SELECT * FROM Clienti</SelectCommand>" &
        "<Mapping><SourceField>Ragione</SourceField><DestinationField>RagioneSociale1</DestinationField></Mapping>" &
        "<Mapping><SourceField>Telefoni</SourceField><DestinationField>Telefono1</DestinationField><DestinationField>Telefono2</DestinationField></Mapping>" &
        "</SourceTable></Table></Application></Imports>"

    <Fact>
    Public Sub ANullInASplitFieldGivesEmptyFieldsAndTheImportGoesOn()
        Dim xmlPath = Path.Combine(mFolder, Guid.NewGuid().ToString("N") & ".xml")
        File.WriteAllText(xmlPath, String.Format(Definition, mFolder))
        Dim companyId As Integer
        Using dp As New DataProvider(mFolder)
            companyId = dp.NewCompany("Telefoni")
        End Using
        Dim ai As New LanterexImport With {.XmlPath = xmlPath}
        ai.ReadXml()
        ai.ApplicationPath = mFolder
        ai.DestinationCompanyId = companyId
        Dim app As Application = ai.Reader.Applications("Lanterex 3")
        Dim source As SourceTable = CType(CType(app.Tables("Anagrafiche"), Table).SourceTables("Clienti"), SourceTable)
        source.Filled = True
        With source.DataTable
            .Columns.Add("Codice", GetType(Integer))
            .Columns.Add("Ragione", GetType(String))
            .Columns.Add("Telefoni", GetType(String))
            .Rows.Add(1, "Senza Telefono Srl", DBNull.Value)
            .Rows.Add(2, "Due Telefoni Snc", "0212340611")
        End With

        ai.Engine.Import(app)

        Using dp As New DataProvider(mFolder, companyId)
            Dim anagrafiche = dp.GetData(DataProvider.DataKeys.Anagrafiche)
            anagrafiche.Sort = "RagioneSociale1"
            Assert.Equal(2, anagrafiche.Count)
            Assert.Equal("Due Telefoni Snc", anagrafiche(0)("RagioneSociale1"))
            Assert.Equal("02123", anagrafiche(0)("Telefono1"))
            Assert.Equal("40611", anagrafiche(0)("Telefono2"))
            Assert.Equal("Senza Telefono Srl", anagrafiche(1)("RagioneSociale1"))
            Assert.Equal("", anagrafiche(1)("Telefono1").ToString())
            Assert.Equal("", anagrafiche(1)("Telefono2").ToString())
        End Using
    End Sub

End Class
