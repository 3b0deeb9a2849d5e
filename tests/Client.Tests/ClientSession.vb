Imports Client
Imports Lanterex.Data
Imports Lanterex.Tools

''' <summary>
''' The program as its start leaves it once the licence step is behind (MyApplication_Startup from
''' the connection on): the data path of DataConnection.xml enabled, the data maintained with the
''' progress on the splash screen, then the main window opened on the company the user worked on
''' last. Made once for the whole run; the news feed is a file of the run.
''' </summary>
Friend NotInheritable Class ClientSession

    Private Shared mCurrent As ClientSession
    Private Shared ReadOnly mLock As New Object

    Friend ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "lanterex-client-" & Guid.NewGuid().ToString("N"))
    Friend ReadOnly FeedFile As String = Path.Combine(Path.GetTempPath(), "lanterex-feed-" & Guid.NewGuid().ToString("N") & ".xml")
    Friend ReadOnly SplashStatuses As New List(Of String)
    ''' <summary>The titles of the feed items the main window was handed.</summary>
    Friend ReadOnly FeedTitles As New List(Of String)
    Friend CompanyId As Integer
    Friend Main As MainFormEx

    Friend Shared ReadOnly Property Current As ClientSession
        Get
            SyncLock mLock
                If mCurrent Is Nothing Then mCurrent = New ClientSession()
                Return mCurrent
            End SyncLock
        End Get
    End Property

    ''' <summary>The program's folder, where its libraries read DataConnection.xml and maintenance.xml.</summary>
    Friend Shared ReadOnly Property ProgramFolder As String
        Get
            Return Path.GetDirectoryName(GetType(DataProvider).Assembly.Location)
        End Get
    End Property

    Private Sub New()
        File.WriteAllText(Path.Combine(ProgramFolder, "DataConnection.xml"),
                          "<?xml version=""1.0""?><DataConnection><DataPath>" & Folder & "</DataPath></DataConnection>")
        File.WriteAllText(FeedFile,
                          "<?xml version=""1.0""?><rss version=""2.0""><channel><title>Lanterex News</title><link>http://blog.software-house.example</link>" &
                          "<item><title>Nuova versione</title><link>http://blog.software-house.example/nuova-versione</link>" &
                          "<description>Le novità della versione.</description><pubDate>Mon, 14 Dec 2026 09:00:00 +0100</pubDate></item></channel></rss>")
        Dim cleanUp As EventHandler = Sub()
                                          Ui.Stop()
                                          File.Delete(FeedFile)
                                          If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
                                      End Sub
        AddHandler AppDomain.CurrentDomain.DomainUnload, cleanUp
        AddHandler AppDomain.CurrentDomain.ProcessExit, cleanUp
        Ui.Run(AddressOf Start)
        Ui.WaitFor(Function() Ui.Field(Of Object)(Main, "mFeatures") IsNot Nothing)
    End Sub

    Private Sub Start()
        Dim spl As New SplashScreen
        AddHandler spl.lblStatus.TextChanged, Sub() SplashStatuses.Add(spl.Status)
        spl.Show()
        Dim app As New Global.Client.My.MyApplication()
        app.SplashScreen = spl

        ' MyApplication_Startup after the licence: the data path, then the maintenance with its progress on the splash.
        Dim conn As New Connection()
        conn.EnableConnection()
        Dim progress = CType([Delegate].CreateDelegate(GetType(DataProvider.MaintenanceProgressEventHandler), app,
                                                       GetType(Global.Client.My.MyApplication).GetMethod("MaintenanceProgress", Ui.Flags)),
                             DataProvider.MaintenanceProgressEventHandler)
        AddHandler GenericTools.DataProvider.MaintenanceProgress, progress
        GenericTools.DataProvider.DoMaintenance(spl)
        RemoveHandler GenericTools.DataProvider.MaintenanceProgress, progress
        spl.Close()

        ' A company the user opened in an earlier session and asked to remember.
        CompanyId = GenericTools.DataProvider.NewCompany("Azienda di prova")
        Dim admin As DataRowView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Utenti)(0)
        admin.BeginEdit()
        admin("IdAzienda") = CompanyId
        admin("IsRicordaAzienda") = True
        admin.EndEdit()
        GenericTools.DataProvider.UpdateConfig(DataProvider.DataKeys.Utenti)

        ' The main window, as the application framework creates and shows it.
        Global.Client.My.MySettings.Default("BlogFeedUrl") = FeedFile
        AddHandler Syndication.FeedUpdate, Sub(sender, e) FeedTitles.AddRange(e.RssFeed.Channel.Items.Select(Function(i) i.Title))
        Main = Global.Client.My.MyProject.Forms.MainFormEx
        Main.Show()
    End Sub

End Class
