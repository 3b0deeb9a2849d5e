Imports System.IO
Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Tools

''' <summary>
''' A company database set up as the program's start does it: DataConnection.xml beside the program names the data
''' folder, Connection enables it, DoMaintenance builds the databases, and GenericTools.DataProvider holds the
''' provider of the active company, with the administrator logged in.
''' </summary>
Public Class CompanyDatabase
    Implements IDisposable

    Public ReadOnly Folder As String
    Public ReadOnly CompanyId As Integer

    Public Sub New()
        Dim programFolder = Path.GetDirectoryName(GetType(DataProvider).Assembly.Location)
        Dim target = Path.Combine(Path.GetTempPath(), "lanterex-tab-" & Guid.NewGuid().ToString("N"))
        File.WriteAllText(Path.Combine(programFolder, "DataConnection.xml"),
                          "<?xml version=""1.0""?><DataConnection><DataPath>" & target & "</DataPath></DataConnection>")
        Ui.Run(Sub()
                   Dim conn As New Connection()
                   conn.EnableConnection()
               End Sub)
        Folder = Connection.DatabasePath
        Dim id As Integer
        Ui.Run(Sub()
                   Using dp As New DataProvider(Folder)
                       dp.DoMaintenance(Nothing)
                   End Using
                   Using dp As New DataProvider(Folder)
                       id = dp.NewCompany("Azienda di prova")
                   End Using
               End Sub)
        CompanyId = id
        Open()
    End Sub

    ''' <summary>A new provider on the database, made the program's one, as after the login.</summary>
    Public Sub Open()
        Ui.Run(Sub()
                   If GenericTools.DataProvider IsNot Nothing Then GenericTools.DataProvider.Dispose()
                   Dim dp As New DataProvider(Folder)
                   dp.ActiveCompanyId = CompanyId
                   dp.LoadCompanyData()
                   GenericTools.DataProvider = dp
                   Dim user As New User()
                   user.DataRow = dp.GetData(DataKeys.Utenti)(0).Row
                   GenericTools.ActiveUser = user
               End Sub)
    End Sub

    ''' <summary>A second provider on the same file: what the database holds now.</summary>
    Public Function ReadBack(key As DataKeys) As DataView
        Dim view As DataView = Nothing
        Ui.Run(Sub()
                   Using dp As New DataProvider(Folder)
                       dp.ActiveCompanyId = CompanyId
                       dp.LoadCompanyData()
                       ' The values only (the provider's tables carry expressions over their relations).
                       Dim source = dp.GetData(key).Table
                       Dim copy As New DataTable(source.TableName)
                       For Each c As DataColumn In source.Columns
                           copy.Columns.Add(c.ColumnName, c.DataType)
                       Next
                       For Each r As DataRow In source.Rows
                           copy.Rows.Add(r.ItemArray)
                       Next
                       view = New DataView(copy)
                   End Using
               End Sub)
        Return view
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(Sub()
                   If GenericTools.DataProvider IsNot Nothing Then GenericTools.DataProvider.Dispose()
                   GenericTools.DataProvider = Nothing
               End Sub)
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
    End Sub
End Class

<CollectionDefinition("Company database", DisableParallelization:=True)>
Public Class CompanyDatabaseCollection
    Implements ICollectionFixture(Of CompanyDatabase)
End Class
