Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports Lanterex.Data

''' <summary>
''' Data folders as the program gets them: DataConnection.xml beside the program names the folder,
''' Connection enables it and DataProvider.DoMaintenance builds its databases.
''' </summary>
Friend Module DataTestSupport

    ''' <summary>The program's folder: where Lanterex.Data reads maintenance.xml and DataConnection.xml.</summary>
    Friend ReadOnly Property ProgramFolder As String
        Get
            Return Path.GetDirectoryName(GetType(DataProvider).Assembly.Location)
        End Get
    End Property

    ''' <summary>Points the program at a new empty folder and enables it, as the start-up does.</summary>
    Friend Function NewDataFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "lanterex-data-" & Guid.NewGuid().ToString("N"))
        File.WriteAllText(Path.Combine(ProgramFolder, "DataConnection.xml"),
                          "<?xml version=""1.0""?><DataConnection><DataPath>" & folder & "</DataPath></DataConnection>")
        Dim conn As New Connection()
        Assert.Equal(ConnectionResult.Ready, conn.ConnectionState)
        conn.EnableConnection()
        Return Connection.DatabasePath
    End Function

    Friend Sub RemoveFolder(folder As String)
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' Runs an action while answering the modal message boxes it shows (the maintenance warning,
    ''' the repair offer) by closing them, as a user pressing OK or No.
    ''' </summary>
    Friend Sub AnsweringDialogs(action As Action)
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

    ''' <summary>DoMaintenance on the folder as the start-up runs it, with the message boxes answered.</summary>
    Friend Sub Maintain(folder As String)
        Using dp As New DataProvider(folder)
            AnsweringDialogs(Sub() dp.DoMaintenance(Nothing))
        End Using
    End Sub

End Module
