' A window laid out the way the program's Designer files lay out theirs (command manager with a bar in a
' rebar, a status bar with keyed panels, a tab control, a panel manager with a tabbed group): it stands in for
' the program's windows until one of them is in the build.
Friend Class ShellForm
    Inherits Form

    ''' <summary>
    ''' WithEvents is needed on cmdManager, cmdPrint and tabMain for the Handles clauses below; the
    ''' other fields follow the same designer pattern.
    ''' </summary>
    Friend WithEvents cmdManager As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents Operazioni As Janus.Windows.UI.CommandBars.UICommandBar
    Friend WithEvents cmdPrint As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPrint1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdNewItem As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdNewItem1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdClone1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdClone As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents sbStandard As Janus.Windows.UI.StatusBar.UIStatusBar
    Friend WithEvents tabMain As Janus.Windows.UI.Tab.UITab
    Friend WithEvents tabGenerale As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents tabNote As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiPanelManager As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents UiPanelGroup1 As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents panelNews As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents panelNewsContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents panelClientArea As Janus.Windows.UI.Dock.UIPanel

    ''' <summary>
    ''' Event logs the tests read. Clicks gets "source:key" for each handled click, and TabChanges
    ''' gets "previous&gt;new" for each tab change, both in the order the events fire.
    ''' </summary>
    Friend Clicks As New List(Of String)
    Friend TabChanges As New List(Of String)

    ''' <summary>
    ''' Builds the window in designer order: create every component, call BeginInit and
    ''' SuspendLayout, wire and configure, add to the form, then call EndInit and ResumeLayout. This
    ''' way the manager and bar finish initializing only once everything is set.
    ''' </summary>
    Public Sub New()
        Dim components As New System.ComponentModel.Container()
        Me.cmdManager = New Janus.Windows.UI.CommandBars.UICommandManager(components)
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.Operazioni = New Janus.Windows.UI.CommandBars.UICommandBar()
        ' Each use of a command on a bar or in a menu is its own link object, keyed like its base
        ' command. cmdPrint1 and cmdNewItem1 go on the bar and cmdClone1 goes under cmdNewItem,
        ' while the base commands go to the manager's Commands.
        Me.cmdPrint1 = New Janus.Windows.UI.CommandBars.UICommand("cmdPrint")
        Me.cmdNewItem1 = New Janus.Windows.UI.CommandBars.UICommand("cmdNewItem")
        Me.Separator1 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdPrint = New Janus.Windows.UI.CommandBars.UICommand("cmdPrint")
        Me.cmdNewItem = New Janus.Windows.UI.CommandBars.UICommand("cmdNewItem")
        Me.cmdClone1 = New Janus.Windows.UI.CommandBars.UICommand("cmdClone")
        Me.cmdClone = New Janus.Windows.UI.CommandBars.UICommand("cmdClone")
        Me.sbStandard = New Janus.Windows.UI.StatusBar.UIStatusBar()
        Me.tabMain = New Janus.Windows.UI.Tab.UITab()
        Me.tabGenerale = New Janus.Windows.UI.Tab.UITabPage()
        Me.tabNote = New Janus.Windows.UI.Tab.UITabPage()
        Me.UiPanelManager = New Janus.Windows.UI.Dock.UIPanelManager(components)
        Me.UiPanelGroup1 = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.panelNews = New Janus.Windows.UI.Dock.UIPanel()
        Me.panelNewsContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.panelClientArea = New Janus.Windows.UI.Dock.UIPanel()
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Operazioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopRebar1.SuspendLayout()

        ' The bar is registered with the manager here, and further on in both the rebar's
        ' CommandBars and its Controls.
        Me.cmdManager.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.Operazioni})
        Me.cmdManager.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdNewItem, Me.cmdPrint, Me.cmdClone})
        Me.cmdManager.ContainerControl = Me
        Me.cmdManager.TopRebar = Me.TopRebar1
        Me.Operazioni.CommandManager = Me.cmdManager
        ' The bar's links in display order: new item, separator, print.
        Me.Operazioni.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdNewItem1, Me.Separator1, Me.cmdPrint1})
        Me.Operazioni.Key = "Operazioni"
        Me.Operazioni.Text = "Operazioni"
        ' Separator1 becomes a separator through its CommandType; its key "Separator" has no base
        ' command in the manager.
        Me.Separator1.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        ' cmdClone is reached through cmdNewItem: the link cmdClone1 is a child of that base
        ' command, not an entry on the bar.
        Me.cmdNewItem.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdClone1})
        Me.cmdNewItem.Text = "&Nuovo"
        Me.cmdNewItem.Shortcut = System.Windows.Forms.Shortcut.F1
        Me.cmdPrint.Text = "&Stampa"
        Me.cmdPrint.Shortcut = System.Windows.Forms.Shortcut.F12
        Me.cmdClone.Text = "Clona"
        Me.TopRebar1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.Operazioni})
        Me.TopRebar1.CommandManager = Me.cmdManager
        Me.TopRebar1.Controls.Add(Me.Operazioni)
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top

        ' p1 is added first, so it is the Items(0) the status panel test reads; p2 springs to take
        ' the remaining width.
        Dim p1 As New Janus.Windows.UI.StatusBar.UIStatusBarPanel()
        Dim p2 As New Janus.Windows.UI.StatusBar.UIStatusBarPanel()
        p1.Key = "Data"
        p1.Width = 80
        p2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        p2.Key = "Azienda"
        Me.sbStandard.Panels.AddRange(New Janus.Windows.UI.StatusBar.UIStatusBarPanel() {p1, p2})

        Me.tabMain.Dock = System.Windows.Forms.DockStyle.Fill
        ' tabGenerale comes first, so it is the page selected at start and the index-0 page the
        ' hide-and-show test expects back.
        Me.tabMain.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabGenerale, Me.tabNote})
        Me.tabGenerale.Key = "tabGenerale"
        Me.tabGenerale.Text = "Generale"
        Me.tabNote.Key = "tabNote"
        Me.tabNote.Text = "Note"
        ' The tab control sits inside panelNews's inner container, so the tabs belong to that
        ' docking panel.
        Me.panelNewsContainer.Controls.Add(Me.tabMain)

        Me.UiPanelManager.ContainerControl = Me
        ' Each panel and the group get a fixed Id, and the AddDockPanelInfo calls below refer to
        ' them by these same values. Changing one Id means changing its match there too.
        Me.panelNews.Id = New Guid("d26c4ce8-eb53-4cb9-89df-931eda9d33c3")
        Me.panelNews.InnerContainer = Me.panelNewsContainer
        Me.panelNews.Text = "Notizie"
        Me.panelClientArea.Id = New Guid("bebb48ef-4b90-446c-88ff-fa7a5dcb0f2c")
        Me.panelClientArea.Text = "Pagina iniziale"
        Me.UiPanelGroup1.Id = New Guid("9efcf224-8d8b-4cee-8879-2063148b63b7")
        Me.UiPanelGroup1.GroupStyle = Janus.Windows.UI.Dock.PanelGroupStyle.Tab
        Me.UiPanelGroup1.Panels.Add(Me.panelNews)
        Me.UiPanelGroup1.Panels.Add(Me.panelClientArea)
        Me.UiPanelManager.Panels.Add(Me.UiPanelGroup1)
        Me.UiPanelManager.BeginPanelInfo()
        ' Between BeginPanelInfo and EndPanelInfo come, first, the group's entry (tab style,
        ' filling the area) and then panelNews's entry, placed in that group by the group's Id.
        Me.UiPanelManager.AddDockPanelInfo(New System.Guid("9efcf224-8d8b-4cee-8879-2063148b63b7"), Janus.Windows.UI.Dock.PanelGroupStyle.Tab, Janus.Windows.UI.Dock.PanelDockStyle.Fill, True, New System.Drawing.Size(600, 400), True)
        Me.UiPanelManager.AddDockPanelInfo(New System.Guid("d26c4ce8-eb53-4cb9-89df-931eda9d33c3"), New System.Guid("9efcf224-8d8b-4cee-8879-2063148b63b7"), 338, True)
        Me.UiPanelManager.EndPanelInfo()

        Me.ClientSize = New Size(640, 480)
        ' The add order sets the z-order that WinForms docking works from, so reordering these
        ' lines can change which control takes which edge.
        Me.Controls.Add(Me.UiPanelGroup1)
        Me.Controls.Add(Me.TopRebar1)
        Me.Controls.Add(Me.sbStandard)
        ' EndInit runs in the reverse order of BeginInit, bar before manager. Then the rebar
        ' resumes layout without forcing an immediate layout pass.
        CType(Me.Operazioni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopRebar1.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Logs every CommandClick the manager raises, keyed by e.Command.Key.
    ''' </summary>
    Private Sub cmdManager_CommandClick(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles cmdManager.CommandClick
        Clicks.Add("manager:" & e.Command.Key)
    End Sub

    ''' <summary>
    ''' Handles the base command only, yet the test clicks its link on the bar and expects this
    ''' entry too, with the same key.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles cmdPrint.Click
        Clicks.Add("cmdPrint:" & e.Command.Key)
    End Sub

    ''' <summary>
    ''' PreviousPage is Nothing when no page was selected before, which gives an entry starting with
    ''' "&gt;".
    ''' </summary>
    Private Sub tabMain_SelectedTabChanged(ByVal sender As Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs) Handles tabMain.SelectedTabChanged
        TabChanges.Add(If(e.PreviousPage Is Nothing, "", e.PreviousPage.Key) & ">" & e.Page.Key)
    End Sub
End Class
