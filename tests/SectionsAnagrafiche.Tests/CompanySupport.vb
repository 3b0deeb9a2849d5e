Imports System.IO
Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Tools

''' <summary>
''' A company database set up as the program's start does it: DataConnection.xml beside the program names the data
''' folder, Connection enables it, DoMaintenance builds the databases, and GenericTools.DataProvider holds the
''' provider of the active company.
''' </summary>
Public Class CompanyDatabase
    Implements IDisposable

    Public ReadOnly Folder As String
    Public CompanyId As Integer

    Public Sub New()
        Dim programFolder = Path.GetDirectoryName(GetType(DataProvider).Assembly.Location)
        Dim target = Path.Combine(Path.GetTempPath(), "lanterex-sections-" & Guid.NewGuid().ToString("N"))
        File.WriteAllText(Path.Combine(programFolder, "DataConnection.xml"),
                          "<?xml version=""1.0""?><DataConnection><DataPath>" & target & "</DataPath></DataConnection>")
        Dim conn As New Connection()
        conn.EnableConnection()
        Folder = Connection.DatabasePath
        Using dp As New DataProvider(Folder)
            AnsweringDialogs(Sub() dp.DoMaintenance(Nothing))
        End Using
        Using dp As New DataProvider(Folder)
            CompanyId = dp.NewCompany("Azienda di prova")
        End Using
        Open()
    End Sub

    ''' <summary>A new company of its own for a test, opened.</summary>
    Public Sub Fresh()
        GenericTools.DataProvider.Dispose()
        GenericTools.DataProvider = Nothing
        Using dp As New DataProvider(Folder)
            CompanyId = dp.NewCompany("Azienda di prova")
        End Using
        Open()
    End Sub

    ''' <summary>A new provider on the database, made the program's one.</summary>
    Public Sub Open()
        If GenericTools.DataProvider IsNot Nothing Then GenericTools.DataProvider.Dispose()
        Dim dp As New DataProvider(Folder)
        dp.ActiveCompanyId = CompanyId
        dp.LoadCompanyData()
        GenericTools.DataProvider = dp
        ' The administrator the maintenance creates, logged in as the program does.
        Dim user As New User()
        user.DataRow = dp.GetData(DataKeys.Utenti)(0).Row
        GenericTools.ActiveUser = user
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If GenericTools.DataProvider IsNot Nothing Then GenericTools.DataProvider.Dispose()
        GenericTools.DataProvider = Nothing
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
    End Sub

    ''' <summary>Runs an action closing the modal message boxes it shows, as a user pressing OK.</summary>
    Public Shared Sub AnsweringDialogs(action As Action)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                           If f.Modal Then f.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
            timer.Stop()
        End Using
    End Sub
End Class

<CollectionDefinition("Company database", DisableParallelization:=True)>
Public Class CompanyDatabaseCollection
    Implements ICollectionFixture(Of CompanyDatabase)
End Class
