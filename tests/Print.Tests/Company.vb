Imports System.IO
Imports Lanterex.Data

''' <summary>
''' A data folder made by the program's maintenance with one company, whose print projects folder
''' is where the print engine looks for layouts.
''' </summary>
Public Class Company
    Implements IDisposable

    Public ReadOnly Folder As String
    Public ReadOnly Id As Integer

    Public Sub New()
        ' As the program starts: DataConnection.xml beside it names the folder, Connection enables
        ' it, and maintenance builds its databases.
        Dim folderName = Path.Combine(Path.GetTempPath(), "lanterex-print-" & Guid.NewGuid().ToString("N"))
        File.WriteAllText(Path.Combine(Path.GetDirectoryName(GetType(DataProvider).Assembly.Location), "DataConnection.xml"),
                          "<?xml version=""1.0""?><DataConnection><DataPath>" & folderName & "</DataPath></DataConnection>")
        Dim conn As New Connection()
        conn.EnableConnection()
        Folder = Connection.DatabasePath
        Using dp As New DataProvider(Folder)
            AnsweringDialogs(Sub() dp.DoMaintenance(Nothing))
            Id = dp.NewCompany("Rossi Forniture Srl")
        End Using
        Directory.CreateDirectory(ProjectsFolder)
    End Sub

    Public ReadOnly Property ProjectsFolder As String
        Get
            Return Path.Combine(Folder, Id.ToString(), "Print Projects")
        End Get
    End Property

    Public Function Provider() As DataProvider
        Return New DataProvider(Folder, Id)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
    End Sub

End Class

<CollectionDefinition("Company", DisableParallelization:=True)>
Public Class CompanyCollection
    Implements ICollectionFixture(Of Company)
End Class
