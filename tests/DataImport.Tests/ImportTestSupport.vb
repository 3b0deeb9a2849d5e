Imports System.Windows.Forms
Imports Lanterex.Data

''' <summary>
''' A data folder as the programs get it: DataConnection.xml beside the program names the folder and
''' DataProvider.DoMaintenance builds its databases (also the ImportDB template the import copies).
''' </summary>
Friend Module ImportTestSupport

    Friend ReadOnly Property ProgramFolder As String
        Get
            Return Path.GetDirectoryName(GetType(DataProvider).Assembly.Location)
        End Get
    End Property

    ''' <summary>Points DataConnection.xml at a new folder and maintains it, answering the message boxes.</summary>
    Friend Function NewMaintainedFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "lanterex-import-" & Guid.NewGuid().ToString("N"))
        File.WriteAllText(Path.Combine(ProgramFolder, "DataConnection.xml"),
                          "<?xml version=""1.0""?><DataConnection><DataPath>" & folder & "</DataPath></DataConnection>")
        Dim conn As New Connection()
        conn.EnableConnection()
        Using dp As New DataProvider(folder)
            AnsweringDialogs(Sub() dp.DoMaintenance(Nothing))
        End Using
        Return folder
    End Function

    ''' <summary>Runs an action while closing the modal dialogs it opens, as a user pressing OK.</summary>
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

End Module
