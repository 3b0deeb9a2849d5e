Imports FenviRia.TurboDB
Imports Lanterex.Data

''' <summary>
''' A data folder made the way the main program makes it (DataConnection.xml, Connection,
''' DoMaintenance), with one company, plus the rows the tests put in it through the provider.
''' </summary>
Friend Class Company
    Implements IDisposable

    Public ReadOnly DataPath As String
    Public ReadOnly Id As Integer
    Public ReadOnly Name As String = "Alfa Srl"

    ''' <summary>The program's folder: DataConnection.xml, SavePath.xml, Temp and Templates.</summary>
    Public Shared ReadOnly Property ProgramFolder As String
        Get
            Return Path.GetDirectoryName(GetType(Lanterex.Maintenance.frmMain).Assembly.Location)
        End Get
    End Property

    Public Sub New()
        DataPath = Path.Combine(Path.GetTempPath(), "lanterex-maint-" & Guid.NewGuid().ToString("N"))
        File.WriteAllText(Path.Combine(ProgramFolder, "DataConnection.xml"),
                          "<?xml version=""1.0""?><DataConnection><DataPath>" & DataPath & "</DataPath></DataConnection>")
        File.Delete(Path.Combine(ProgramFolder, "SavePath.xml"))
        Dim conn As New Connection()
        conn.EnableConnection()
        Using dp As New DataProvider(DataPath)
            Dim ui As New Ui()
            ui.Run(Sub() dp.DoMaintenance(Nothing))
        End Using
        Using dp As New DataProvider(DataPath)
            Id = dp.NewCompany(Name)
        End Using
    End Sub

    Public Function Folder(ByVal companyId As Integer) As String
        Return Path.Combine(DataPath, companyId.ToString())
    End Function

    Public Function Open(Optional ByVal companyId As Integer = 0) As TurboDBConnection
        Dim con As New TurboDBConnection(Path.Combine(Folder(If(companyId = 0, Id, companyId)), "Company.tdbd"))
        con.Open()
        Return con
    End Function

    ''' <summary>Runs an INSERT/UPDATE with its values as parameters :p0, :p1…</summary>
    Public Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using con = Open()
            Dim cmd As New TurboDBCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.Add(New TurboDBParameter("p" & i, values(i)))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Every row of the table, as text, in Id order.</summary>
    Public Function Rows(ByVal table As String, Optional ByVal companyId As Integer = 0) As List(Of String)
        Dim result As New List(Of String)
        Using con = Open(companyId)
            Using r = New TurboDBCommand("SELECT * FROM [" & table & "] ORDER BY Id", con).ExecuteReader()
                While r.Read()
                    Dim values(r.FieldCount - 1) As Object
                    r.GetValues(values)
                    result.Add(String.Join("|", values.Select(Function(v) Convert.ToString(v))))
                End While
            End Using
        End Using
        Return result
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Directory.Exists(DataPath) Then Directory.Delete(DataPath, True)
    End Sub
End Class
