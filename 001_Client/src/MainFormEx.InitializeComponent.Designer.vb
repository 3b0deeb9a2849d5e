Partial Class MainFormEx
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainFormEx))
        Dim UiStatusBarPanel30 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel()
        Dim UiStatusBarPanel31 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel()
        Dim UiStatusBarPanel32 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel()
        Dim UiStatusBarPanel33 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel()
        Dim UiStatusBarPanel34 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel()
        Dim UiStatusBarPanel35 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel()
        Dim UiStatusBarPanel36 As Janus.Windows.UI.StatusBar.UIStatusBarPanel = New Janus.Windows.UI.StatusBar.UIStatusBarPanel()
        Me.UiPanelManager = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.LargeIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.UiPanelGroup1 = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.panelClientArea = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.panelClientAreaContainer = New Janus.Windows.UI.Dock.UIPanel()
        Me.panelClientAreaContainerContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.advancedGrid = New Lanterex.Forms.AdvancedGridEx()
        Me.PianoContiControl = New Lanterex.Forms.PianoContiControl()
        Me.panelNews = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.panelTwitter = New Janus.Windows.UI.Dock.UIPanel()
        Me.panelTwitterContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.browserTwitter = New System.Windows.Forms.WebBrowser()
        Me.editTwitter = New System.Windows.Forms.RichTextBox()
        Me.panelBlog = New Janus.Windows.UI.Dock.UIPanel()
        Me.panelBlogContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.browserBlog = New System.Windows.Forms.WebBrowser()
        Me.imgToolbars = New System.Windows.Forms.ImageList(Me.components)
        Me.cmdManager = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.Comandi = New Janus.Windows.UI.CommandBars.UICommandBar()
        Me.cmdPreferiti1 = New Janus.Windows.UI.CommandBars.UICommand("Preferiti")
        Me.Separator1 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.Vendite1 = New Janus.Windows.UI.CommandBars.UICommand("cmdVendite")
        Me.Acquisti1 = New Janus.Windows.UI.CommandBars.UICommand("cmdAcquisti")
        Me.Magazzino1 = New Janus.Windows.UI.CommandBars.UICommand("cmdMagazzino")
        Me.Contabilità1 = New Janus.Windows.UI.CommandBars.UICommand("cmdContabilità")
        Me.Tabelle1 = New Janus.Windows.UI.CommandBars.UICommand("cmdTabelle")
        Me.UiCommand2 = New Janus.Windows.UI.CommandBars.UICommand("cmdServizi")
        Me.Preferenze1 = New Janus.Windows.UI.CommandBars.UICommand("cmdPreferenze")
        Me.Separator2 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdAziende1 = New Janus.Windows.UI.CommandBars.UICommand("cmdAziende")
        Me.cmdSpecial1 = New Janus.Windows.UI.CommandBars.UICommand("cmdSpecial")
        Me.Separator3 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.Sincronizza1 = New Janus.Windows.UI.CommandBars.UICommand("cmdSincronizza")
        Me.Separator4 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.Informazioni1 = New Janus.Windows.UI.CommandBars.UICommand("cmdInformazioni")
        Me.Operazioni = New Janus.Windows.UI.CommandBars.UICommandBar()
        Me.cmdNewItem1 = New Janus.Windows.UI.CommandBars.UICommand("cmdNewItem")
        Me.cmdEdit1 = New Janus.Windows.UI.CommandBars.UICommand("cmdEdit")
        Me.cmdDelete1 = New Janus.Windows.UI.CommandBars.UICommand("cmdDelete")
        Me.Separator9 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdPrint1 = New Janus.Windows.UI.CommandBars.UICommand("cmdPrint")
        Me.cmdPreview1 = New Janus.Windows.UI.CommandBars.UICommand("cmdPreview")
        Me.Separator11 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdFilter1 = New Janus.Windows.UI.CommandBars.UICommand("cmdFilter")
        Me.cmdFind1 = New Janus.Windows.UI.CommandBars.UICommand("cmdFind")
        Me.Separator12 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdExport1 = New Janus.Windows.UI.CommandBars.UICommand("cmdExport")
        Me.Separator14 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdQuickReadingPane1 = New Janus.Windows.UI.CommandBars.UICommand("cmdQuickReadingPane")
        Me.cmdNewItem = New Janus.Windows.UI.CommandBars.UICommand("cmdNewItem")
        Me.cmdClone1 = New Janus.Windows.UI.CommandBars.UICommand("cmdClone")
        Me.cmdNewTemplate1 = New Janus.Windows.UI.CommandBars.UICommand("cmdNewTemplate")
        Me.cmdEdit = New Janus.Windows.UI.CommandBars.UICommand("cmdEdit")
        Me.cmdDelete = New Janus.Windows.UI.CommandBars.UICommand("cmdDelete")
        Me.cmdPrint = New Janus.Windows.UI.CommandBars.UICommand("cmdPrint")
        Me.cmdPreview = New Janus.Windows.UI.CommandBars.UICommand("cmdPreview")
        Me.cmdQuickReadingPane = New Janus.Windows.UI.CommandBars.UICommand("cmdQuickReadingPane")
        Me.cmdFilter = New Janus.Windows.UI.CommandBars.UICommand("cmdFilter")
        Me.cmdFind = New Janus.Windows.UI.CommandBars.UICommand("cmdFind")
        Me.cmdNewTemplate = New Janus.Windows.UI.CommandBars.UICommand("cmdNewTemplate")
        Me.cmdSpecial = New Janus.Windows.UI.CommandBars.UICommand("cmdSpecial")
        Me.cmdPrintElenchi = New Janus.Windows.UI.CommandBars.UICommand("cmdPrintElenchi")
        Me.cmdPrintSchede = New Janus.Windows.UI.CommandBars.UICommand("cmdPrintSchede")
        Me.cmdPrintLabels = New Janus.Windows.UI.CommandBars.UICommand("cmdPrintLabels")
        Me.cmdCheckUpdates = New Janus.Windows.UI.CommandBars.UICommand("cmdCheckUpdates")
        Me.cmdLicense = New Janus.Windows.UI.CommandBars.UICommand("cmdLicense")
        Me.cmdDBPath = New Janus.Windows.UI.CommandBars.UICommand("cmdDBPath")
        Me.cmdHelp = New Janus.Windows.UI.CommandBars.UICommand("cmdHelp")
        Me.cmdPrintMerge = New Janus.Windows.UI.CommandBars.UICommand("cmdPrintMerge")
        Me.cmdSupport = New Janus.Windows.UI.CommandBars.UICommand("cmdSupport")
        Me.cmdVideo = New Janus.Windows.UI.CommandBars.UICommand("cmdVideo")
        Me.cmdFaq = New Janus.Windows.UI.CommandBars.UICommand("cmdFaq")
        Me.cmdClone = New Janus.Windows.UI.CommandBars.UICommand("cmdClone")
        Me.cmdNuovo = New Janus.Windows.UI.CommandBars.UICommand("cmdNuovo")
        Me.cmdVendite = New Janus.Windows.UI.CommandBars.UICommand("cmdVendite")
        Me.cmdAcquisti = New Janus.Windows.UI.CommandBars.UICommand("cmdAcquisti")
        Me.cmdMagazzino = New Janus.Windows.UI.CommandBars.UICommand("cmdMagazzino")
        Me.cmdContabilità = New Janus.Windows.UI.CommandBars.UICommand("cmdContabilità")
        Me.cmdTabelle = New Janus.Windows.UI.CommandBars.UICommand("cmdTabelle")
        Me.cmdServizi = New Janus.Windows.UI.CommandBars.UICommand("cmdServizi")
        Me.cmdPreferenze = New Janus.Windows.UI.CommandBars.UICommand("cmdPreferenze")
        Me.cmdSincronizza = New Janus.Windows.UI.CommandBars.UICommand("cmdSincronizza")
        Me.cmdAziende = New Janus.Windows.UI.CommandBars.UICommand("cmdAziende")
        Me.cmdInformazioni = New Janus.Windows.UI.CommandBars.UICommand("cmdInformazioni")
        Me.cmdSupport2 = New Janus.Windows.UI.CommandBars.UICommand("cmdSupport")
        Me.cmdVideo2 = New Janus.Windows.UI.CommandBars.UICommand("cmdVideo")
        Me.cmdFaq2 = New Janus.Windows.UI.CommandBars.UICommand("cmdFaq")
        Me.cmdCheckUpdates1 = New Janus.Windows.UI.CommandBars.UICommand("cmdCheckUpdates")
        Me.RemoteSupport1 = New Janus.Windows.UI.CommandBars.UICommand("RemoteSupport")
        Me.Separator6 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.Facebook1 = New Janus.Windows.UI.CommandBars.UICommand("Facebook")
        Me.Twitter1 = New Janus.Windows.UI.CommandBars.UICommand("Twitter")
        Me.Separator7 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdDBPathMenu1 = New Janus.Windows.UI.CommandBars.UICommand("cmdDBPathMenu")
        Me.cmdMaintenance1 = New Janus.Windows.UI.CommandBars.UICommand("cmdMaintenance")
        Me.Separator8 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdLicense1 = New Janus.Windows.UI.CommandBars.UICommand("cmdLicense")
        Me.cmdPreferiti = New Janus.Windows.UI.CommandBars.UICommand("Preferiti")
        Me.cmdPreferitiAdd1 = New Janus.Windows.UI.CommandBars.UICommand("cmdPreferitiAdd")
        Me.cmdPreferitiRimuovi1 = New Janus.Windows.UI.CommandBars.UICommand("cmdPreferitiRimuovi")
        Me.Separator5 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdPreferitiAdd = New Janus.Windows.UI.CommandBars.UICommand("cmdPreferitiAdd")
        Me.cmdPreferitiRemove = New Janus.Windows.UI.CommandBars.UICommand("cmdPreferitiRimuovi")
        Me.cmdExportToExcel = New Janus.Windows.UI.CommandBars.UICommand("cmdExportToExcel")
        Me.Facebook = New Janus.Windows.UI.CommandBars.UICommand("Facebook")
        Me.Twitter = New Janus.Windows.UI.CommandBars.UICommand("Twitter")
        Me.cmdDBPathMenu = New Janus.Windows.UI.CommandBars.UICommand("cmdDBPathMenu")
        Me.cmdDBPath1 = New Janus.Windows.UI.CommandBars.UICommand("cmdDBPath")
        Me.cmdDBPathOpen1 = New Janus.Windows.UI.CommandBars.UICommand("cmdDBPathOpen")
        Me.cmdDBPathOpen = New Janus.Windows.UI.CommandBars.UICommand("cmdDBPathOpen")
        Me.cmdMaintenance = New Janus.Windows.UI.CommandBars.UICommand("cmdMaintenance")
        Me.RemoteSupport = New Janus.Windows.UI.CommandBars.UICommand("RemoteSupport")
        Me.cmdExport = New Janus.Windows.UI.CommandBars.UICommand("cmdExport")
        Me.cmdInviaFatturaElettronica1 = New Janus.Windows.UI.CommandBars.UICommand("cmdInviaFatturaElettronica")
        Me.cmdScaricaFatturaElettronica1 = New Janus.Windows.UI.CommandBars.UICommand("cmdScaricaFatturaElettronica")
        Me.Separator10 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdExportFatturaElettronica1 = New Janus.Windows.UI.CommandBars.UICommand("cmdExportFatturaElettronica")
        Me.cmdImportFatturaElettronica1 = New Janus.Windows.UI.CommandBars.UICommand("cmdImportFatturaElettronica")
        Me.Separator13 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdApriFattureElettroniche1 = New Janus.Windows.UI.CommandBars.UICommand("cmdApriFattureElettroniche")
        Me.Separator15 = New Janus.Windows.UI.CommandBars.UICommand("Separator")
        Me.cmdExportToExcel1 = New Janus.Windows.UI.CommandBars.UICommand("cmdExportToExcel")
        Me.cmdExportFatturaElettronica = New Janus.Windows.UI.CommandBars.UICommand("cmdExportFatturaElettronica")
        Me.cmdImportFatturaElettronica = New Janus.Windows.UI.CommandBars.UICommand("cmdImportFatturaElettronica")
        Me.cmdInviaFatturaElettronica = New Janus.Windows.UI.CommandBars.UICommand("cmdInviaFatturaElettronica")
        Me.cmdScaricaFatturaElettronica = New Janus.Windows.UI.CommandBars.UICommand("cmdScaricaFatturaElettronica")
        Me.cmdApriFattureElettroniche = New Janus.Windows.UI.CommandBars.UICommand("cmdApriFattureElettroniche")
        Me.UiContextMenu1 = New Janus.Windows.UI.CommandBars.UIContextMenu()
        Me.cmdNewItem2 = New Janus.Windows.UI.CommandBars.UICommand("cmdNewItem")
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.syndicationNotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.sbStandard = New Janus.Windows.UI.StatusBar.UIStatusBar()
        Me.cmdYear = New Janus.Windows.GridEX.EditControls.IntegerUpDown()
        Me.cmdManagerOperazioni = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        CType(Me.UiPanelManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiPanelGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiPanelGroup1.SuspendLayout()
        CType(Me.panelClientArea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelClientArea.SuspendLayout()
        CType(Me.panelClientAreaContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelClientAreaContainer.SuspendLayout()
        Me.panelClientAreaContainerContainer.SuspendLayout()
        CType(Me.panelNews, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelNews.SuspendLayout()
        CType(Me.panelTwitter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelTwitter.SuspendLayout()
        Me.panelTwitterContainer.SuspendLayout()
        CType(Me.panelBlog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelBlog.SuspendLayout()
        Me.panelBlogContainer.SuspendLayout()
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comandi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Operazioni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiContextMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LeftRebar1.SuspendLayout()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopRebar1.SuspendLayout()
        CType(Me.cmdManagerOperazioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiPanelManager
        '
        Me.UiPanelManager.BackColorGradientAutoHideStrip = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.UiPanelManager.BuiltInTextsData = resources.GetString("UiPanelManager.BuiltInTextsData")
        Me.UiPanelManager.ContainerControl = Me
        Me.UiPanelManager.DefaultPanelSettings.ActiveCaptionMode = Janus.Windows.UI.Dock.ActiveCaptionMode.Active
        Me.UiPanelManager.DefaultPanelSettings.AutoHideButtonVisible = False
        Me.UiPanelManager.DefaultPanelSettings.CaptionDisplayMode = Janus.Windows.UI.Dock.PanelCaptionDisplayMode.ImageAndText
        Me.UiPanelManager.DefaultPanelSettings.CaptionStyle = Janus.Windows.UI.Dock.PanelCaptionStyle.Dark
        Me.UiPanelManager.DefaultPanelSettings.CloseButtonVisible = False
        Me.UiPanelManager.DefaultPanelSettings.DarkCaptionFormatStyle.FontBold = Janus.Windows.UI.TriState.[True]
        Me.UiPanelManager.DefaultPanelSettings.DarkCaptionFormatStyle.FontSize = 11.0!
        Me.UiPanelManager.DefaultPanelSettings.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.[Default]
        Me.UiPanelManager.DefaultPanelSettings.UseActiveCaptionStyle = False
        Me.UiPanelManager.ImageList = Me.LargeIcons
        Me.UiPanelManager.LargeImageList = Me.LargeIcons
        Me.UiPanelGroup1.Id = New System.Guid("9efcf224-8d8b-4cee-8879-2063148b63b7")
        Me.UiPanelGroup1.StaticGroup = True
        Me.panelClientArea.Id = New System.Guid("d24834cc-beb1-4da9-a602-26ed638e05c7")
        Me.panelClientArea.StaticGroup = True
        Me.panelClientAreaContainer.Id = New System.Guid("84f18f71-2c00-444d-9bac-01341c98d247")
        Me.panelClientArea.Panels.Add(Me.panelClientAreaContainer)
        Me.UiPanelGroup1.Panels.Add(Me.panelClientArea)
        Me.panelNews.Id = New System.Guid("dc6d193a-a258-46d8-8604-20b8ea7c044c")
        Me.panelNews.StaticGroup = True
        Me.panelTwitter.Id = New System.Guid("d26c4ce8-eb53-4cb9-89df-931eda9d33c3")
        Me.panelNews.Panels.Add(Me.panelTwitter)
        Me.panelBlog.Id = New System.Guid("bebb48ef-4b90-446c-88ff-fa7a5dcb0f2c")
        Me.panelNews.Panels.Add(Me.panelBlog)
        Me.UiPanelGroup1.Panels.Add(Me.panelNews)
        Me.UiPanelManager.Panels.Add(Me.UiPanelGroup1)
        '
        'Design Time Panel Info:
        '
        Me.UiPanelManager.BeginPanelInfo()
        Me.UiPanelManager.AddDockPanelInfo(New System.Guid("9efcf224-8d8b-4cee-8879-2063148b63b7"), Janus.Windows.UI.Dock.PanelGroupStyle.Tab, Janus.Windows.UI.Dock.PanelDockStyle.Fill, True, New System.Drawing.Size(801, 579), True)
        Me.UiPanelManager.AddDockPanelInfo(New System.Guid("d24834cc-beb1-4da9-a602-26ed638e05c7"), New System.Guid("9efcf224-8d8b-4cee-8879-2063148b63b7"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, True, 278, True)
        Me.UiPanelManager.AddDockPanelInfo(New System.Guid("84f18f71-2c00-444d-9bac-01341c98d247"), New System.Guid("d24834cc-beb1-4da9-a602-26ed638e05c7"), 424, True)
        Me.UiPanelManager.AddDockPanelInfo(New System.Guid("dc6d193a-a258-46d8-8604-20b8ea7c044c"), New System.Guid("9efcf224-8d8b-4cee-8879-2063148b63b7"), Janus.Windows.UI.Dock.PanelGroupStyle.VerticalTiles, True, 278, True)
        Me.UiPanelManager.AddDockPanelInfo(New System.Guid("d26c4ce8-eb53-4cb9-89df-931eda9d33c3"), New System.Guid("dc6d193a-a258-46d8-8604-20b8ea7c044c"), 338, True)
        Me.UiPanelManager.AddDockPanelInfo(New System.Guid("bebb48ef-4b90-446c-88ff-fa7a5dcb0f2c"), New System.Guid("dc6d193a-a258-46d8-8604-20b8ea7c044c"), 448, True)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("8cf06bfe-aeb8-411e-83b8-c0952ba84da5"), CType(4, Janus.Windows.UI.Dock.PanelGroupStyle), True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("b05880e3-0247-4c40-829c-0003a8935109"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("24964f22-95c6-4b88-ae98-11b894295781"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("5ad46f6d-fc44-4515-b43d-3cb6d6c3eb47"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("99b24f41-03a6-444e-a6a3-cf7527cfbfc3"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("5b322506-db28-4879-835b-e135bffe40d0"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("5c847018-76ba-43a2-b8e7-138c47a1c46d"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("790d2ec8-b3d9-4658-8054-ecec65c9c7d2"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("a532dc95-3d14-4730-9f5a-4b11a1f16d72"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("8f3b6f26-0427-4c69-8a63-2379b61a55be"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("08cd25b5-5947-445c-b47c-3924fa3646ce"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("d24834cc-beb1-4da9-a602-26ed638e05c7"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("84f18f71-2c00-444d-9bac-01341c98d247"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("46b735ea-38ce-4d2c-b68e-11823130d382"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("dcba8d65-d907-4220-9833-bc13c8960ce1"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("b1228ece-a845-496b-9c8a-3800dfcf5e12"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("64ba249a-d3ed-4886-a220-30299ac039d8"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("67f63c29-c820-428e-8e8b-e0eba0b3ae9d"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("2a1118e3-2e80-4ae6-bc43-8f0dfb7d4f6d"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("bf4961f4-c857-467c-836b-03eb44487833"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("5cd32ca0-c6f1-48fb-88ef-e8be6408fb71"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("5f64cab9-d83c-485d-9297-e011d4a18d38"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("489d2a23-027c-4297-afee-57406067bb33"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("3fc78228-4edb-472b-9514-dee3c29a1583"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("e207aebb-d375-4f13-9f64-46b5671e7b32"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("8a5fc8be-a5e7-4950-a768-690120c56b32"), Janus.Windows.UI.Dock.PanelGroupStyle.Tab, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("b3b2a52d-7548-4fc5-b386-b20caab59746"), Janus.Windows.UI.Dock.PanelGroupStyle.VerticalTiles, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("c6a79c34-67ad-4e0e-9301-89ec0a801c9a"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("10712aa2-828a-4189-b7b2-740ef056cf68"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("9efcf224-8d8b-4cee-8879-2063148b63b7"), Janus.Windows.UI.Dock.PanelGroupStyle.Tab, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("dc6d193a-a258-46d8-8604-20b8ea7c044c"), Janus.Windows.UI.Dock.PanelGroupStyle.VerticalTiles, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("d26c4ce8-eb53-4cb9-89df-931eda9d33c3"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("bebb48ef-4b90-446c-88ff-fa7a5dcb0f2c"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager.EndPanelInfo()
        '
        'LargeIcons
        '
        Me.LargeIcons.ImageStream = CType(resources.GetObject("LargeIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeIcons.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeIcons.Images.SetKeyName(0, "")
        Me.LargeIcons.Images.SetKeyName(1, "")
        Me.LargeIcons.Images.SetKeyName(2, "")
        Me.LargeIcons.Images.SetKeyName(3, "")
        Me.LargeIcons.Images.SetKeyName(4, "")
        Me.LargeIcons.Images.SetKeyName(5, "TALDENO_32vendite.ico")
        Me.LargeIcons.Images.SetKeyName(6, "TALDENO_32cart.ico")
        Me.LargeIcons.Images.SetKeyName(7, "TALDENO_32contab.ico")
        Me.LargeIcons.Images.SetKeyName(8, "TALDENO_32magazz.ico")
        Me.LargeIcons.Images.SetKeyName(9, "TALDENO_32servizi.ico")
        Me.LargeIcons.Images.SetKeyName(10, "TALDENO_32tabelle.ico")
        Me.LargeIcons.Images.SetKeyName(11, "bar_chart_32.png")
        Me.LargeIcons.Images.SetKeyName(12, "cashbox_32.png")
        Me.LargeIcons.Images.SetKeyName(13, "companies_32.png")
        Me.LargeIcons.Images.SetKeyName(14, "competitors_32.png")
        Me.LargeIcons.Images.SetKeyName(15, "industry_32.png")
        Me.LargeIcons.Images.SetKeyName(16, "machine_32.png")
        Me.LargeIcons.Images.SetKeyName(17, "meeting_32.png")
        Me.LargeIcons.Images.SetKeyName(18, "safety_box_32.png")
        Me.LargeIcons.Images.SetKeyName(19, "treasure_32.png")
        Me.LargeIcons.Images.SetKeyName(20, "trophy_32.png")
        '
        'UiPanelGroup1
        '
        Me.UiPanelGroup1.GroupStyle = Janus.Windows.UI.Dock.PanelGroupStyle.Tab
        Me.UiPanelGroup1.Location = New System.Drawing.Point(43, 74)
        Me.UiPanelGroup1.Name = "UiPanelGroup1"
        Me.UiPanelGroup1.SelectedPanel = Me.panelNews
        Me.UiPanelGroup1.Size = New System.Drawing.Size(801, 579)
        Me.UiPanelGroup1.TabAlignment = Janus.Windows.UI.Dock.TabAlignment.Top
        Me.UiPanelGroup1.TabIndex = 7
        '
        'panelClientArea
        '
        Me.panelClientArea.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.panelClientArea.ImageAlignment = Janus.Windows.UI.Dock.PanelImageAlignment.Far
        Me.panelClientArea.Location = New System.Drawing.Point(0, 19)
        Me.panelClientArea.Name = "panelClientArea"
        Me.panelClientArea.ShowOutlookNavigatorConfigureMenu = False
        Me.panelClientArea.Size = New System.Drawing.Size(801, 560)
        Me.panelClientArea.TabAlignment = Janus.Windows.UI.Dock.TabAlignment.Top
        Me.panelClientArea.TabIndex = 4
        Me.panelClientArea.Text = "Pagina iniziale"
        '
        'panelClientAreaContainer
        '
        Me.panelClientAreaContainer.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.panelClientAreaContainer.InnerContainer = Me.panelClientAreaContainerContainer
        Me.panelClientAreaContainer.Location = New System.Drawing.Point(0, 0)
        Me.panelClientAreaContainer.Name = "panelClientAreaContainer"
        Me.panelClientAreaContainer.Size = New System.Drawing.Size(801, 560)
        Me.panelClientAreaContainer.TabIndex = 4
        Me.panelClientAreaContainer.Text = "Pagina iniziale"
        '
        'panelClientAreaContainerContainer
        '
        Me.panelClientAreaContainerContainer.Controls.Add(Me.advancedGrid)
        Me.panelClientAreaContainerContainer.Controls.Add(Me.PianoContiControl)
        Me.panelClientAreaContainerContainer.Location = New System.Drawing.Point(1, 1)
        Me.panelClientAreaContainerContainer.Name = "panelClientAreaContainerContainer"
        Me.panelClientAreaContainerContainer.Size = New System.Drawing.Size(799, 558)
        Me.panelClientAreaContainerContainer.TabIndex = 0
        '
        'advancedGrid
        '
        Me.advancedGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.advancedGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.advancedGrid.Feature = Nothing
        Me.advancedGrid.Location = New System.Drawing.Point(0, 0)
        Me.advancedGrid.Name = "advancedGrid"
        Me.advancedGrid.PreviewClosed = False
        Me.advancedGrid.Size = New System.Drawing.Size(799, 558)
        Me.advancedGrid.TabIndex = 7
        '
        'PianoContiControl
        '
        Me.PianoContiControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PianoContiControl.Feature = Nothing
        Me.PianoContiControl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PianoContiControl.Location = New System.Drawing.Point(0, 0)
        Me.PianoContiControl.Name = "PianoContiControl"
        Me.PianoContiControl.Size = New System.Drawing.Size(799, 558)
        Me.PianoContiControl.TabIndex = 3
        '
        'panelNews
        '
        Me.panelNews.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.panelNews.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panelNews.GroupStyle = Janus.Windows.UI.Dock.PanelGroupStyle.VerticalTiles
        Me.panelNews.InfoText = "info"
        Me.panelNews.Location = New System.Drawing.Point(0, 19)
        Me.panelNews.Name = "panelNews"
        Me.panelNews.Size = New System.Drawing.Size(801, 560)
        Me.panelNews.TabIndex = 4
        Me.panelNews.Text = "Notizie"
        '
        'panelTwitter
        '
        Me.panelTwitter.Closed = True
        Me.panelTwitter.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.Office2007
        Me.panelTwitter.InnerContainer = Me.panelTwitterContainer
        Me.panelTwitter.Location = New System.Drawing.Point(0, 0)
        Me.panelTwitter.Name = "panelTwitter"
        Me.panelTwitter.Size = New System.Drawing.Size(338, 560)
        Me.panelTwitter.TabIndex = 4
        Me.panelTwitter.Text = "Ultim'ora"
        '
        'panelTwitterContainer
        '
        Me.panelTwitterContainer.Controls.Add(Me.browserTwitter)
        Me.panelTwitterContainer.Controls.Add(Me.editTwitter)
        Me.panelTwitterContainer.Location = New System.Drawing.Point(0, 0)
        Me.panelTwitterContainer.Name = "panelTwitterContainer"
        Me.panelTwitterContainer.Size = New System.Drawing.Size(338, 560)
        Me.panelTwitterContainer.TabIndex = 0
        '
        'browserTwitter
        '
        Me.browserTwitter.AllowWebBrowserDrop = False
        Me.browserTwitter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.browserTwitter.IsWebBrowserContextMenuEnabled = False
        Me.browserTwitter.Location = New System.Drawing.Point(0, 0)
        Me.browserTwitter.MinimumSize = New System.Drawing.Size(20, 20)
        Me.browserTwitter.Name = "browserTwitter"
        Me.browserTwitter.Size = New System.Drawing.Size(338, 560)
        Me.browserTwitter.TabIndex = 1
        Me.browserTwitter.WebBrowserShortcutsEnabled = False
        '
        'editTwitter
        '
        Me.editTwitter.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.editTwitter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.editTwitter.Location = New System.Drawing.Point(0, 0)
        Me.editTwitter.Name = "editTwitter"
        Me.editTwitter.ReadOnly = True
        Me.editTwitter.Size = New System.Drawing.Size(338, 560)
        Me.editTwitter.TabIndex = 0
        Me.editTwitter.Text = ""
        '
        'panelBlog
        '
        Me.panelBlog.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.Office2007
        Me.panelBlog.InnerContainer = Me.panelBlogContainer
        Me.panelBlog.Location = New System.Drawing.Point(0, 0)
        Me.panelBlog.Name = "panelBlog"
        Me.panelBlog.Size = New System.Drawing.Size(801, 560)
        Me.panelBlog.TabIndex = 4
        Me.panelBlog.Text = "Blog news"
        '
        'panelBlogContainer
        '
        Me.panelBlogContainer.Controls.Add(Me.browserBlog)
        Me.panelBlogContainer.Location = New System.Drawing.Point(1, 23)
        Me.panelBlogContainer.Name = "panelBlogContainer"
        Me.panelBlogContainer.Size = New System.Drawing.Size(799, 536)
        Me.panelBlogContainer.TabIndex = 0
        '
        'browserBlog
        '
        Me.browserBlog.AllowWebBrowserDrop = False
        Me.browserBlog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.browserBlog.IsWebBrowserContextMenuEnabled = False
        Me.browserBlog.Location = New System.Drawing.Point(0, 0)
        Me.browserBlog.MinimumSize = New System.Drawing.Size(20, 20)
        Me.browserBlog.Name = "browserBlog"
        Me.browserBlog.Size = New System.Drawing.Size(799, 536)
        Me.browserBlog.TabIndex = 0
        Me.browserBlog.TabStop = False
        Me.browserBlog.WebBrowserShortcutsEnabled = False
        '
        'imgToolbars
        '
        Me.imgToolbars.ImageStream = CType(resources.GetObject("imgToolbars.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgToolbars.TransparentColor = System.Drawing.Color.Transparent
        Me.imgToolbars.Images.SetKeyName(0, "")
        Me.imgToolbars.Images.SetKeyName(1, "")
        Me.imgToolbars.Images.SetKeyName(2, "")
        Me.imgToolbars.Images.SetKeyName(3, "")
        Me.imgToolbars.Images.SetKeyName(4, "")
        Me.imgToolbars.Images.SetKeyName(5, "")
        Me.imgToolbars.Images.SetKeyName(6, "")
        Me.imgToolbars.Images.SetKeyName(7, "")
        Me.imgToolbars.Images.SetKeyName(8, "")
        Me.imgToolbars.Images.SetKeyName(9, "")
        Me.imgToolbars.Images.SetKeyName(10, "")
        Me.imgToolbars.Images.SetKeyName(11, "")
        Me.imgToolbars.Images.SetKeyName(12, "")
        Me.imgToolbars.Images.SetKeyName(13, "")
        Me.imgToolbars.Images.SetKeyName(14, "")
        Me.imgToolbars.Images.SetKeyName(15, "")
        Me.imgToolbars.Images.SetKeyName(16, "")
        Me.imgToolbars.Images.SetKeyName(17, "")
        Me.imgToolbars.Images.SetKeyName(18, "")
        Me.imgToolbars.Images.SetKeyName(19, "")
        Me.imgToolbars.Images.SetKeyName(20, "")
        Me.imgToolbars.Images.SetKeyName(21, "")
        Me.imgToolbars.Images.SetKeyName(22, "")
        Me.imgToolbars.Images.SetKeyName(23, "")
        Me.imgToolbars.Images.SetKeyName(24, "")
        Me.imgToolbars.Images.SetKeyName(25, "")
        Me.imgToolbars.Images.SetKeyName(26, "")
        Me.imgToolbars.Images.SetKeyName(27, "")
        Me.imgToolbars.Images.SetKeyName(28, "")
        Me.imgToolbars.Images.SetKeyName(29, "")
        Me.imgToolbars.Images.SetKeyName(30, "")
        Me.imgToolbars.Images.SetKeyName(31, "")
        Me.imgToolbars.Images.SetKeyName(32, "")
        Me.imgToolbars.Images.SetKeyName(33, "")
        Me.imgToolbars.Images.SetKeyName(34, "")
        Me.imgToolbars.Images.SetKeyName(35, "")
        Me.imgToolbars.Images.SetKeyName(36, "")
        Me.imgToolbars.Images.SetKeyName(37, "refresh.png")
        Me.imgToolbars.Images.SetKeyName(38, "2363.png")
        Me.imgToolbars.Images.SetKeyName(39, "internet2.png")
        Me.imgToolbars.Images.SetKeyName(40, "arrow_refresh.ico")
        Me.imgToolbars.Images.SetKeyName(41, "arrow_refresh_small.ico")
        '
        'cmdManager
        '
        Me.cmdManager.BottomRebar = Me.BottomRebar1
        Me.cmdManager.BuiltInTextsData = "<LocalizableData ID=""LocalizableStrings"" Collection=""true""><Customize>&amp;Per" &
    "sonalizza</Customize><AddRemoveButtons>&amp;Aggiungi o Rimuovi Pulsanti</AddRemo" &
    "veButtons></LocalizableData>"
        Me.cmdManager.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.Comandi, Me.Operazioni})
        Me.cmdManager.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdNewItem, Me.cmdEdit, Me.cmdDelete, Me.cmdPrint, Me.cmdPreview, Me.cmdQuickReadingPane, Me.cmdFilter, Me.cmdFind, Me.cmdNewTemplate, Me.cmdSpecial, Me.cmdPrintElenchi, Me.cmdPrintSchede, Me.cmdPrintLabels, Me.cmdCheckUpdates, Me.cmdLicense, Me.cmdDBPath, Me.cmdHelp, Me.cmdPrintMerge, Me.cmdSupport, Me.cmdVideo, Me.cmdFaq, Me.cmdClone, Me.cmdNuovo, Me.cmdVendite, Me.cmdAcquisti, Me.cmdMagazzino, Me.cmdContabilità, Me.cmdTabelle, Me.cmdServizi, Me.cmdPreferenze, Me.cmdSincronizza, Me.cmdAziende, Me.cmdInformazioni, Me.cmdPreferiti, Me.cmdPreferitiAdd, Me.cmdPreferitiRemove, Me.cmdExportToExcel, Me.Facebook, Me.Twitter, Me.cmdDBPathMenu, Me.cmdDBPathOpen, Me.cmdMaintenance, Me.RemoteSupport, Me.cmdExport, Me.cmdExportFatturaElettronica, Me.cmdImportFatturaElettronica, Me.cmdInviaFatturaElettronica, Me.cmdScaricaFatturaElettronica, Me.cmdApriFattureElettroniche})
        Me.cmdManager.ContainerControl = Me
        Me.cmdManager.ContextMenus.AddRange(New Janus.Windows.UI.CommandBars.UIContextMenu() {Me.UiContextMenu1})
        Me.cmdManager.EditContextMenu.Key = ""
        Me.cmdManager.Id = New System.Guid("6438fd51-8cdb-4245-8730-9982d1dd5899")
        Me.cmdManager.LargeImageSize = New System.Drawing.Size(0, 0)
        Me.cmdManager.LeftRebar = Me.LeftRebar1
        Me.cmdManager.MenuAnimation = Janus.Windows.UI.DropDownAnimation.Random
        Me.cmdManager.RightRebar = Me.RightRebar1
        Me.cmdManager.SettingsKey = "cmdManager"
        Me.cmdManager.ShowAddRemoveButton = Janus.Windows.UI.InheritableBoolean.[False]
        Me.cmdManager.ShowCustomizeButton = Janus.Windows.UI.InheritableBoolean.[False]
        Me.cmdManager.ShowQuickCustomizeMenu = False
        Me.cmdManager.ShowShortcutInToolTips = True
        Me.cmdManager.ShowToolTipOnMenus = True
        Me.cmdManager.TopRebar = Me.TopRebar1
        Me.cmdManager.View = Janus.Windows.UI.CommandBars.View.Default
        '
        'BottomRebar1
        '
        Me.BottomRebar1.CommandManager = Me.cmdManager
        Me.BottomRebar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar1.Location = New System.Drawing.Point(0, 0)
        Me.BottomRebar1.Name = "BottomRebar1"
        Me.BottomRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'Comandi
        '
        Me.Comandi.AllowClose = Janus.Windows.UI.InheritableBoolean.[False]
        Me.Comandi.CommandManager = Me.cmdManager
        Me.Comandi.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdPreferiti1, Me.Separator1, Me.Vendite1, Me.Acquisti1, Me.Magazzino1, Me.Contabilità1, Me.Tabelle1, Me.UiCommand2, Me.Preferenze1, Me.Separator2, Me.cmdAziende1, Me.cmdSpecial1, Me.Separator3, Me.Sincronizza1, Me.Separator4, Me.Informazioni1})
        Me.Comandi.FloatingLocation = New System.Drawing.Point(-91, 132)
        Me.Comandi.FloatingSize = New System.Drawing.Size(661, 53)
        Me.Comandi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comandi.Key = "Comandi"
        Me.Comandi.Location = New System.Drawing.Point(0, 0)
        Me.Comandi.LockCommandBar = Janus.Windows.UI.InheritableBoolean.[False]
        Me.Comandi.Name = "Comandi"
        Me.Comandi.RowIndex = 0
        Me.Comandi.ShowToolTips = Janus.Windows.UI.InheritableBoolean.[True]
        Me.Comandi.Size = New System.Drawing.Size(703, 71)
        Me.Comandi.Text = "Comandi"
        Me.Comandi.View = Janus.Windows.UI.CommandBars.View.Default
        Me.Comandi.Wrappable = Janus.Windows.UI.InheritableBoolean.[False]
        '
        'cmdPreferiti1
        '
        Me.cmdPreferiti1.Key = "Preferiti"
        Me.cmdPreferiti1.Name = "cmdPreferiti1"
        '
        'Separator1
        '
        Me.Separator1.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator1.Key = "Separator"
        Me.Separator1.Name = "Separator1"
        '
        'Vendite1
        '
        Me.Vendite1.Key = "cmdVendite"
        Me.Vendite1.Name = "Vendite1"
        '
        'Acquisti1
        '
        Me.Acquisti1.Key = "cmdAcquisti"
        Me.Acquisti1.Name = "Acquisti1"
        '
        'Magazzino1
        '
        Me.Magazzino1.Key = "cmdMagazzino"
        Me.Magazzino1.Name = "Magazzino1"
        '
        'Contabilità1
        '
        Me.Contabilità1.Key = "cmdContabilità"
        Me.Contabilità1.Name = "Contabilità1"
        '
        'Tabelle1
        '
        Me.Tabelle1.Key = "cmdTabelle"
        Me.Tabelle1.Name = "Tabelle1"
        '
        'UiCommand2
        '
        Me.UiCommand2.Key = "cmdServizi"
        Me.UiCommand2.Name = "UiCommand2"
        '
        'Preferenze1
        '
        Me.Preferenze1.ImageIndex = 1
        Me.Preferenze1.Key = "cmdPreferenze"
        Me.Preferenze1.Name = "Preferenze1"
        Me.Preferenze1.TextAlignment = Janus.Windows.UI.CommandBars.ContentAlignment.BottomCenter
        Me.Preferenze1.TextImageRelation = Janus.Windows.UI.CommandBars.TextImageRelation.ImageAboveText
        '
        'Separator2
        '
        Me.Separator2.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator2.Key = "Separator"
        Me.Separator2.Name = "Separator2"
        '
        'cmdAziende1
        '
        Me.cmdAziende1.Key = "cmdAziende"
        Me.cmdAziende1.Name = "cmdAziende1"
        '
        'cmdSpecial1
        '
        Me.cmdSpecial1.Key = "cmdSpecial"
        Me.cmdSpecial1.Name = "cmdSpecial1"
        '
        'Separator3
        '
        Me.Separator3.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator3.Key = "Separator"
        Me.Separator3.Name = "Separator3"
        '
        'Sincronizza1
        '
        Me.Sincronizza1.ImageIndex = 41
        Me.Sincronizza1.Key = "cmdSincronizza"
        Me.Sincronizza1.Name = "Sincronizza1"
        Me.Sincronizza1.TextAlignment = Janus.Windows.UI.CommandBars.ContentAlignment.BottomCenter
        Me.Sincronizza1.TextImageRelation = Janus.Windows.UI.CommandBars.TextImageRelation.ImageAboveText
        '
        'Separator4
        '
        Me.Separator4.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator4.Key = "Separator"
        Me.Separator4.Name = "Separator4"
        '
        'Informazioni1
        '
        Me.Informazioni1.ImageIndex = 38
        Me.Informazioni1.Key = "cmdInformazioni"
        Me.Informazioni1.Name = "Informazioni1"
        Me.Informazioni1.TextAlignment = Janus.Windows.UI.CommandBars.ContentAlignment.BottomCenter
        Me.Informazioni1.TextImageRelation = Janus.Windows.UI.CommandBars.TextImageRelation.ImageAboveText
        '
        'Operazioni
        '
        Me.Operazioni.AllowClose = Janus.Windows.UI.InheritableBoolean.[False]
        Me.Operazioni.CommandManager = Me.cmdManager
        Me.Operazioni.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdNewItem1, Me.cmdEdit1, Me.cmdDelete1, Me.Separator9, Me.cmdPrint1, Me.cmdPreview1, Me.Separator11, Me.cmdFilter1, Me.cmdFind1, Me.Separator12, Me.cmdExport1, Me.Separator14, Me.cmdQuickReadingPane1})
        Me.Operazioni.CommandsStyle = Janus.Windows.UI.CommandBars.CommandStyle.Text
        Me.Operazioni.DockStyle = Janus.Windows.UI.CommandBars.BarsDockStyle.Left
        Me.Operazioni.FloatingLocation = New System.Drawing.Point(47, 244)
        Me.Operazioni.FloatingSize = New System.Drawing.Size(417, 22)
        Me.Operazioni.Key = "Operazioni"
        Me.Operazioni.Location = New System.Drawing.Point(0, 0)
        Me.Operazioni.Name = "Operazioni"
        Me.Operazioni.RowIndex = 0
        Me.Operazioni.ShowAddRemoveButton = Janus.Windows.UI.InheritableBoolean.[False]
        Me.Operazioni.ShowCustomizeButton = Janus.Windows.UI.InheritableBoolean.[False]
        Me.Operazioni.ShowToolTips = Janus.Windows.UI.InheritableBoolean.[True]
        Me.Operazioni.Size = New System.Drawing.Size(40, 358)
        Me.Operazioni.Text = "Operazioni"
        Me.Operazioni.View = Janus.Windows.UI.CommandBars.View.Default
        '
        'cmdNewItem1
        '
        Me.cmdNewItem1.Key = "cmdNewItem"
        Me.cmdNewItem1.Name = "cmdNewItem1"
        '
        'cmdEdit1
        '
        Me.cmdEdit1.Key = "cmdEdit"
        Me.cmdEdit1.Name = "cmdEdit1"
        '
        'cmdDelete1
        '
        Me.cmdDelete1.Key = "cmdDelete"
        Me.cmdDelete1.Name = "cmdDelete1"
        '
        'Separator9
        '
        Me.Separator9.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator9.Key = "Separator"
        Me.Separator9.Name = "Separator9"
        '
        'cmdPrint1
        '
        Me.cmdPrint1.Key = "cmdPrint"
        Me.cmdPrint1.Name = "cmdPrint1"
        '
        'cmdPreview1
        '
        Me.cmdPreview1.Key = "cmdPreview"
        Me.cmdPreview1.Name = "cmdPreview1"
        '
        'Separator11
        '
        Me.Separator11.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator11.Key = "Separator"
        Me.Separator11.Name = "Separator11"
        '
        'cmdFilter1
        '
        Me.cmdFilter1.Key = "cmdFilter"
        Me.cmdFilter1.Name = "cmdFilter1"
        '
        'cmdFind1
        '
        Me.cmdFind1.Key = "cmdFind"
        Me.cmdFind1.Name = "cmdFind1"
        '
        'Separator12
        '
        Me.Separator12.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator12.Key = "Separator"
        Me.Separator12.Name = "Separator12"
        '
        'cmdExport1
        '
        Me.cmdExport1.Key = "cmdExport"
        Me.cmdExport1.Name = "cmdExport1"
        '
        'Separator14
        '
        Me.Separator14.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator14.Key = "Separator"
        Me.Separator14.Name = "Separator14"
        '
        'cmdQuickReadingPane1
        '
        Me.cmdQuickReadingPane1.Key = "cmdQuickReadingPane"
        Me.cmdQuickReadingPane1.Name = "cmdQuickReadingPane1"
        '
        'cmdNewItem
        '
        Me.cmdNewItem.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdClone1, Me.cmdNewTemplate1})
        Me.cmdNewItem.ControlWidth = 100
        Me.cmdNewItem.Image = CType(resources.GetObject("cmdNewItem.Image"), System.Drawing.Image)
        Me.cmdNewItem.IsEditableControl = Janus.Windows.UI.InheritableBoolean.[True]
        Me.cmdNewItem.Key = "cmdNewItem"
        Me.cmdNewItem.Name = "cmdNewItem"
        Me.cmdNewItem.Shortcut = System.Windows.Forms.Shortcut.F1
        Me.cmdNewItem.Text = "&Nuovo"
        Me.cmdNewItem.TextImageRelation = Janus.Windows.UI.CommandBars.TextImageRelation.ImageBeforeText
        Me.cmdNewItem.ToolTipText = "Nuovo..."
        '
        'cmdClone1
        '
        Me.cmdClone1.Key = "cmdClone"
        Me.cmdClone1.Name = "cmdClone1"
        '
        'cmdNewTemplate1
        '
        Me.cmdNewTemplate1.Key = "cmdNewTemplate"
        Me.cmdNewTemplate1.Name = "cmdNewTemplate1"
        '
        'cmdEdit
        '
        Me.cmdEdit.Image = CType(resources.GetObject("cmdEdit.Image"), System.Drawing.Image)
        Me.cmdEdit.Key = "cmdEdit"
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Shortcut = System.Windows.Forms.Shortcut.F2
        Me.cmdEdit.Text = "&Modifica"
        Me.cmdEdit.ToolTipText = "Modifica"
        '
        'cmdDelete
        '
        Me.cmdDelete.Image = CType(resources.GetObject("cmdDelete.Image"), System.Drawing.Image)
        Me.cmdDelete.Key = "cmdDelete"
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Text = "&Elimina"
        Me.cmdDelete.ToolTipText = "Elimina (Alt+E)"
        '
        'cmdPrint
        '
        Me.cmdPrint.CommandStyle = Janus.Windows.UI.CommandBars.CommandStyle.Text
        Me.cmdPrint.Image = CType(resources.GetObject("cmdPrint.Image"), System.Drawing.Image)
        Me.cmdPrint.Key = "cmdPrint"
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Shortcut = System.Windows.Forms.Shortcut.F12
        Me.cmdPrint.Text = "&Stampa"
        Me.cmdPrint.ToolTipText = "Stampa"
        '
        'cmdPreview
        '
        Me.cmdPreview.CommandStyle = Janus.Windows.UI.CommandBars.CommandStyle.Text
        Me.cmdPreview.Image = CType(resources.GetObject("cmdPreview.Image"), System.Drawing.Image)
        Me.cmdPreview.Key = "cmdPreview"
        Me.cmdPreview.Name = "cmdPreview"
        Me.cmdPreview.Shortcut = System.Windows.Forms.Shortcut.F11
        Me.cmdPreview.Text = "&Anteprima"
        Me.cmdPreview.ToolTipText = "Anteprima di stampa"
        '
        'cmdQuickReadingPane
        '
        Me.cmdQuickReadingPane.Checked = Janus.Windows.UI.InheritableBoolean.[True]
        Me.cmdQuickReadingPane.CommandStyle = Janus.Windows.UI.CommandBars.CommandStyle.Text
        Me.cmdQuickReadingPane.Image = CType(resources.GetObject("cmdQuickReadingPane.Image"), System.Drawing.Image)
        Me.cmdQuickReadingPane.Key = "cmdQuickReadingPane"
        Me.cmdQuickReadingPane.Name = "cmdQuickReadingPane"
        Me.cmdQuickReadingPane.Text = "Pannello di anteprima"
        Me.cmdQuickReadingPane.ToolTipText = "Pannello di anteprima"
        '
        'cmdFilter
        '
        Me.cmdFilter.Image = CType(resources.GetObject("cmdFilter.Image"), System.Drawing.Image)
        Me.cmdFilter.Key = "cmdFilter"
        Me.cmdFilter.Name = "cmdFilter"
        Me.cmdFilter.Shortcut = System.Windows.Forms.Shortcut.CtrlShiftI
        Me.cmdFilter.Text = "&Filtro"
        Me.cmdFilter.ToolTipText = "Applica filtro"
        '
        'cmdFind
        '
        Me.cmdFind.Image = CType(resources.GetObject("cmdFind.Image"), System.Drawing.Image)
        Me.cmdFind.Key = "cmdFind"
        Me.cmdFind.Name = "cmdFind"
        Me.cmdFind.Shortcut = System.Windows.Forms.Shortcut.CtrlShiftT
        Me.cmdFind.Text = "&Trova"
        Me.cmdFind.ToolTipText = "Trova"
        '
        'cmdNewTemplate
        '
        Me.cmdNewTemplate.Enabled = Janus.Windows.UI.InheritableBoolean.[False]
        Me.cmdNewTemplate.Key = "cmdNewTemplate"
        Me.cmdNewTemplate.Name = "cmdNewTemplate"
        Me.cmdNewTemplate.Text = "Nuovo modello"
        '
        'cmdSpecial
        '
        Me.cmdSpecial.CommandType = Janus.Windows.UI.CommandBars.CommandType.ControlContainer
        Me.cmdSpecial.Control = Me.cmdYear
        Me.cmdSpecial.ControlWidth = 50
        Me.cmdSpecial.IsEditableControl = Janus.Windows.UI.InheritableBoolean.[True]
        Me.cmdSpecial.Key = "cmdSpecial"
        Me.cmdSpecial.Name = "cmdSpecial"
        Me.cmdSpecial.Text = "Speciale"
        '
        'cmdPrintElenchi
        '
        Me.cmdPrintElenchi.Key = "cmdPrintElenchi"
        Me.cmdPrintElenchi.Name = "cmdPrintElenchi"
        Me.cmdPrintElenchi.Text = "Elenchi"
        '
        'cmdPrintSchede
        '
        Me.cmdPrintSchede.Key = "cmdPrintSchede"
        Me.cmdPrintSchede.Name = "cmdPrintSchede"
        Me.cmdPrintSchede.Text = "Schede"
        '
        'cmdPrintLabels
        '
        Me.cmdPrintLabels.Key = "cmdPrintLabels"
        Me.cmdPrintLabels.Name = "cmdPrintLabels"
        Me.cmdPrintLabels.Text = "Etichette"
        '
        'cmdCheckUpdates
        '
        Me.cmdCheckUpdates.Key = "cmdCheckUpdates"
        Me.cmdCheckUpdates.Name = "cmdCheckUpdates"
        Me.cmdCheckUpdates.Text = "Controlla &aggiornamenti"
        Me.cmdCheckUpdates.ToolTipText = "Verifica se ci sono aggiornamenti disponibili per il programma"
        '
        'cmdLicense
        '
        Me.cmdLicense.Key = "cmdLicense"
        Me.cmdLicense.Name = "cmdLicense"
        Me.cmdLicense.Text = "Stato della &licenza"
        Me.cmdLicense.ToolTipText = "Stato della licenza del programma"
        '
        'cmdDBPath
        '
        Me.cmdDBPath.Key = "cmdDBPath"
        Me.cmdDBPath.Name = "cmdDBPath"
        Me.cmdDBPath.Text = "&Imposta il percorso dei dati..."
        Me.cmdDBPath.ToolTipText = "Imposta il percorso dei dati"
        '
        'cmdHelp
        '
        Me.cmdHelp.Key = "cmdHelp"
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Text = "&Guida in linea"
        Me.cmdHelp.ToolTipText = "Guida in linea interattiva"
        '
        'cmdPrintMerge
        '
        Me.cmdPrintMerge.Key = "cmdPrintMerge"
        Me.cmdPrintMerge.Name = "cmdPrintMerge"
        Me.cmdPrintMerge.Text = "Stampa unione"
        '
        'cmdSupport
        '
        Me.cmdSupport.Key = "cmdSupport"
        Me.cmdSupport.Name = "cmdSupport"
        Me.cmdSupport.Text = "Supporto tecnico"
        Me.cmdSupport.ToolTipText = "Accesso alla pagina web di supporto tecnico"
        '
        'cmdVideo
        '
        Me.cmdVideo.Key = "cmdVideo"
        Me.cmdVideo.Name = "cmdVideo"
        Me.cmdVideo.Text = "Video corsi"
        Me.cmdVideo.ToolTipText = "Accesso ai video corsi online"
        '
        'cmdFaq
        '
        Me.cmdFaq.Key = "cmdFaq"
        Me.cmdFaq.Name = "cmdFaq"
        Me.cmdFaq.Text = "Domande frequenti"
        Me.cmdFaq.ToolTipText = "Risposte alle domande più frequenti"
        '
        'cmdClone
        '
        Me.cmdClone.Key = "cmdClone"
        Me.cmdClone.Name = "cmdClone"
        Me.cmdClone.Text = "&Duplica elemento selezionato"
        '
        'cmdNuovo
        '
        Me.cmdNuovo.Alignment = Janus.Windows.UI.CommandBars.CommandAlignment.Far
        Me.cmdNuovo.Key = "cmdNuovo"
        Me.cmdNuovo.LargeImageIndex = 14
        Me.cmdNuovo.Name = "cmdNuovo"
        Me.cmdNuovo.Text = "&Nuovo"
        Me.cmdNuovo.TextAlignment = Janus.Windows.UI.CommandBars.ContentAlignment.BottomCenter
        Me.cmdNuovo.TextImageRelation = Janus.Windows.UI.CommandBars.TextImageRelation.ImageAboveText
        Me.cmdNuovo.ToolTipText = "Nuovo..."
        '
        'cmdVendite
        '
        Me.cmdVendite.Image = CType(resources.GetObject("cmdVendite.Image"), System.Drawing.Image)
        Me.cmdVendite.Key = "cmdVendite"
        Me.cmdVendite.Name = "cmdVendite"
        Me.cmdVendite.ShowTextInContainers = Janus.Windows.UI.InheritableBoolean.[False]
        Me.cmdVendite.Text = "&Vendite"
        Me.cmdVendite.TextAlignment = Janus.Windows.UI.CommandBars.ContentAlignment.BottomCenter
        Me.cmdVendite.TextImageRelation = Janus.Windows.UI.CommandBars.TextImageRelation.ImageAboveText
        Me.cmdVendite.ToolTipText = "Fatturazione e gestione vendite"
        '
        'cmdAcquisti
        '
        Me.cmdAcquisti.Image = CType(resources.GetObject("cmdAcquisti.Image"), System.Drawing.Image)
        Me.cmdAcquisti.Key = "cmdAcquisti"
        Me.cmdAcquisti.Name = "cmdAcquisti"
        Me.cmdAcquisti.Text = "&Acquisti"
        Me.cmdAcquisti.TextAlignment = Janus.Windows.UI.CommandBars.ContentAlignment.BottomCenter
        Me.cmdAcquisti.TextImageRelation = Janus.Windows.UI.CommandBars.TextImageRelation.ImageAboveText
        '
        'cmdMagazzino
        '
        Me.cmdMagazzino.Image = CType(resources.GetObject("cmdMagazzino.Image"), System.Drawing.Image)
        Me.cmdMagazzino.Key = "cmdMagazzino"
        Me.cmdMagazzino.Name = "cmdMagazzino"
        Me.cmdMagazzino.Text = "&Magazzino"
        Me.cmdMagazzino.TextAlignment = Janus.Windows.UI.CommandBars.ContentAlignment.BottomCenter
        Me.cmdMagazzino.TextImageRelation = Janus.Windows.UI.CommandBars.TextImageRelation.ImageAboveText
        '
        'cmdContabilità
        '
        Me.cmdContabilità.Image = CType(resources.GetObject("cmdContabilità.Image"), System.Drawing.Image)
        Me.cmdContabilità.Key = "cmdContabilità"
        Me.cmdContabilità.Name = "cmdContabilità"
        Me.cmdContabilità.Text = "&Contabilità"
        Me.cmdContabilità.TextAlignment = Janus.Windows.UI.CommandBars.ContentAlignment.BottomCenter
        Me.cmdContabilità.TextImageRelation = Janus.Windows.UI.CommandBars.TextImageRelation.ImageAboveText
        '
        'cmdTabelle
        '
        Me.cmdTabelle.Image = CType(resources.GetObject("cmdTabelle.Image"), System.Drawing.Image)
        Me.cmdTabelle.Key = "cmdTabelle"
        Me.cmdTabelle.Name = "cmdTabelle"
        Me.cmdTabelle.Text = "Ta&belle"
        Me.cmdTabelle.TextAlignment = Janus.Windows.UI.CommandBars.ContentAlignment.BottomCenter
        Me.cmdTabelle.TextImageRelation = Janus.Windows.UI.CommandBars.TextImageRelation.ImageAboveText
        '
        'cmdServizi
        '
        Me.cmdServizi.Image = CType(resources.GetObject("cmdServizi.Image"), System.Drawing.Image)
        Me.cmdServizi.Key = "cmdServizi"
        Me.cmdServizi.Name = "cmdServizi"
        Me.cmdServizi.Text = "&Servizi"
        Me.cmdServizi.TextAlignment = Janus.Windows.UI.CommandBars.ContentAlignment.BottomCenter
        Me.cmdServizi.TextImageRelation = Janus.Windows.UI.CommandBars.TextImageRelation.ImageAboveText
        '
        'cmdPreferenze
        '
        Me.cmdPreferenze.Image = CType(resources.GetObject("cmdPreferenze.Image"), System.Drawing.Image)
        Me.cmdPreferenze.Key = "cmdPreferenze"
        Me.cmdPreferenze.Name = "cmdPreferenze"
        Me.cmdPreferenze.Text = "&Preferenze"
        Me.cmdPreferenze.ToolTipText = "Opzioni e impostazioni azienda corrente"
        '
        'cmdSincronizza
        '
        Me.cmdSincronizza.Alignment = Janus.Windows.UI.CommandBars.CommandAlignment.Far
        Me.cmdSincronizza.Image = CType(resources.GetObject("cmdSincronizza.Image"), System.Drawing.Image)
        Me.cmdSincronizza.Key = "cmdSincronizza"
        Me.cmdSincronizza.Name = "cmdSincronizza"
        Me.cmdSincronizza.Shortcut = System.Windows.Forms.Shortcut.F5
        Me.cmdSincronizza.Text = "A&ggiorna"
        Me.cmdSincronizza.ToolTipText = "Sincronizza e aggiorna"
        '
        'cmdAziende
        '
        Me.cmdAziende.Image = CType(resources.GetObject("cmdAziende.Image"), System.Drawing.Image)
        Me.cmdAziende.ImageAlignment = Janus.Windows.UI.CommandBars.ContentAlignment.MiddleCenter
        Me.cmdAziende.Key = "cmdAziende"
        Me.cmdAziende.Name = "cmdAziende"
        Me.cmdAziende.Text = "A&ziende"
        Me.cmdAziende.TextAlignment = Janus.Windows.UI.CommandBars.ContentAlignment.BottomCenter
        Me.cmdAziende.TextImageRelation = Janus.Windows.UI.CommandBars.TextImageRelation.ImageAboveText
        Me.cmdAziende.ToolTipText = "Elenco aziende gestite dal programma"
        '
        'cmdInformazioni
        '
        Me.cmdInformazioni.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdSupport2, Me.cmdVideo2, Me.cmdFaq2, Me.cmdCheckUpdates1, Me.RemoteSupport1, Me.Separator6, Me.Facebook1, Me.Twitter1, Me.Separator7, Me.cmdDBPathMenu1, Me.cmdMaintenance1, Me.Separator8, Me.cmdLicense1})
        Me.cmdInformazioni.Image = CType(resources.GetObject("cmdInformazioni.Image"), System.Drawing.Image)
        Me.cmdInformazioni.Key = "cmdInformazioni"
        Me.cmdInformazioni.Name = "cmdInformazioni"
        Me.cmdInformazioni.Text = "&Informazioni"
        '
        'cmdSupport2
        '
        Me.cmdSupport2.Key = "cmdSupport"
        Me.cmdSupport2.Name = "cmdSupport2"
        '
        'cmdVideo2
        '
        Me.cmdVideo2.Key = "cmdVideo"
        Me.cmdVideo2.Name = "cmdVideo2"
        '
        'cmdFaq2
        '
        Me.cmdFaq2.Key = "cmdFaq"
        Me.cmdFaq2.Name = "cmdFaq2"
        '
        'cmdCheckUpdates1
        '
        Me.cmdCheckUpdates1.Key = "cmdCheckUpdates"
        Me.cmdCheckUpdates1.Name = "cmdCheckUpdates1"
        '
        'RemoteSupport1
        '
        Me.RemoteSupport1.Key = "RemoteSupport"
        Me.RemoteSupport1.Name = "RemoteSupport1"
        '
        'Separator6
        '
        Me.Separator6.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator6.Key = "Separator"
        Me.Separator6.Name = "Separator6"
        '
        'Facebook1
        '
        Me.Facebook1.Key = "Facebook"
        Me.Facebook1.Name = "Facebook1"
        '
        'Twitter1
        '
        Me.Twitter1.Key = "Twitter"
        Me.Twitter1.Name = "Twitter1"
        '
        'Separator7
        '
        Me.Separator7.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator7.Key = "Separator"
        Me.Separator7.Name = "Separator7"
        '
        'cmdDBPathMenu1
        '
        Me.cmdDBPathMenu1.Key = "cmdDBPathMenu"
        Me.cmdDBPathMenu1.Name = "cmdDBPathMenu1"
        '
        'cmdMaintenance1
        '
        Me.cmdMaintenance1.Key = "cmdMaintenance"
        Me.cmdMaintenance1.Name = "cmdMaintenance1"
        '
        'Separator8
        '
        Me.Separator8.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator8.Key = "Separator"
        Me.Separator8.Name = "Separator8"
        '
        'cmdLicense1
        '
        Me.cmdLicense1.Key = "cmdLicense"
        Me.cmdLicense1.Name = "cmdLicense1"
        '
        'cmdPreferiti
        '
        Me.cmdPreferiti.AllowFloatingChildren = Janus.Windows.UI.InheritableBoolean.[True]
        Me.cmdPreferiti.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdPreferitiAdd1, Me.cmdPreferitiRimuovi1, Me.Separator5})
        Me.cmdPreferiti.Image = CType(resources.GetObject("cmdPreferiti.Image"), System.Drawing.Image)
        Me.cmdPreferiti.Key = "Preferiti"
        Me.cmdPreferiti.Name = "cmdPreferiti"
        Me.cmdPreferiti.Shortcut = System.Windows.Forms.Shortcut.F3
        Me.cmdPreferiti.Text = "Pr&eferiti"
        Me.cmdPreferiti.TextAlignment = Janus.Windows.UI.CommandBars.ContentAlignment.BottomCenter
        Me.cmdPreferiti.TextImageRelation = Janus.Windows.UI.CommandBars.TextImageRelation.ImageAboveText
        Me.cmdPreferiti.ToolTipText = "Voci usate di frequente"
        '
        'cmdPreferitiAdd1
        '
        Me.cmdPreferitiAdd1.Key = "cmdPreferitiAdd"
        Me.cmdPreferitiAdd1.Name = "cmdPreferitiAdd1"
        '
        'cmdPreferitiRimuovi1
        '
        Me.cmdPreferitiRimuovi1.Key = "cmdPreferitiRimuovi"
        Me.cmdPreferitiRimuovi1.Name = "cmdPreferitiRimuovi1"
        '
        'Separator5
        '
        Me.Separator5.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator5.Key = "Separator"
        Me.Separator5.Name = "Separator5"
        '
        'cmdPreferitiAdd
        '
        Me.cmdPreferitiAdd.CommandStyle = Janus.Windows.UI.CommandBars.CommandStyle.Text
        Me.cmdPreferitiAdd.Image = CType(resources.GetObject("cmdPreferitiAdd.Image"), System.Drawing.Image)
        Me.cmdPreferitiAdd.Key = "cmdPreferitiAdd"
        Me.cmdPreferitiAdd.Name = "cmdPreferitiAdd"
        Me.cmdPreferitiAdd.Shortcut = System.Windows.Forms.Shortcut.CtrlIns
        Me.cmdPreferitiAdd.Text = "&Aggiungi ai Preferiti"
        '
        'cmdPreferitiRemove
        '
        Me.cmdPreferitiRemove.CommandStyle = Janus.Windows.UI.CommandBars.CommandStyle.Text
        Me.cmdPreferitiRemove.Image = CType(resources.GetObject("cmdPreferitiRemove.Image"), System.Drawing.Image)
        Me.cmdPreferitiRemove.Key = "cmdPreferitiRimuovi"
        Me.cmdPreferitiRemove.Name = "cmdPreferitiRemove"
        Me.cmdPreferitiRemove.Shortcut = System.Windows.Forms.Shortcut.CtrlDel
        Me.cmdPreferitiRemove.Text = "&Rimuovi dai Preferiti"
        '
        'cmdExportToExcel
        '
        Me.cmdExportToExcel.Image = CType(resources.GetObject("cmdExportToExcel.Image"), System.Drawing.Image)
        Me.cmdExportToExcel.Key = "cmdExportToExcel"
        Me.cmdExportToExcel.Name = "cmdExportToExcel"
        Me.cmdExportToExcel.Text = "Esporta dati in Excel"
        Me.cmdExportToExcel.ToolTipText = "Esporta dati in Excel..."
        '
        'Facebook
        '
        Me.Facebook.Image = CType(resources.GetObject("Facebook.Image"), System.Drawing.Image)
        Me.Facebook.Key = "Facebook"
        Me.Facebook.Name = "Facebook"
        Me.Facebook.Text = "Lanterex su Facebook"
        '
        'Twitter
        '
        Me.Twitter.Image = CType(resources.GetObject("Twitter.Image"), System.Drawing.Image)
        Me.Twitter.Key = "Twitter"
        Me.Twitter.Name = "Twitter"
        Me.Twitter.Text = "Lanterex su Twitter"
        '
        'cmdDBPathMenu
        '
        Me.cmdDBPathMenu.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdDBPath1, Me.cmdDBPathOpen1})
        Me.cmdDBPathMenu.Key = "cmdDBPathMenu"
        Me.cmdDBPathMenu.Name = "cmdDBPathMenu"
        Me.cmdDBPathMenu.Text = "&Percorso dei dati"
        '
        'cmdDBPath1
        '
        Me.cmdDBPath1.Key = "cmdDBPath"
        Me.cmdDBPath1.Name = "cmdDBPath1"
        '
        'cmdDBPathOpen1
        '
        Me.cmdDBPathOpen1.Key = "cmdDBPathOpen"
        Me.cmdDBPathOpen1.Name = "cmdDBPathOpen1"
        '
        'cmdDBPathOpen
        '
        Me.cmdDBPathOpen.Key = "cmdDBPathOpen"
        Me.cmdDBPathOpen.Name = "cmdDBPathOpen"
        Me.cmdDBPathOpen.Text = "&Apri il percorso dei dati"
        '
        'cmdMaintenance
        '
        Me.cmdMaintenance.Key = "cmdMaintenance"
        Me.cmdMaintenance.Name = "cmdMaintenance"
        Me.cmdMaintenance.Text = "&Manutenzione dati"
        '
        'RemoteSupport
        '
        Me.RemoteSupport.Key = "RemoteSupport"
        Me.RemoteSupport.Name = "RemoteSupport"
        Me.RemoteSupport.Text = "Supporto Remoto"
        '
        'cmdExport
        '
        Me.cmdExport.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdInviaFatturaElettronica1, Me.cmdScaricaFatturaElettronica1, Me.Separator10, Me.cmdExportFatturaElettronica1, Me.cmdImportFatturaElettronica1, Me.Separator13, Me.cmdApriFattureElettroniche1, Me.Separator15, Me.cmdExportToExcel1})
        Me.cmdExport.CommandStyle = Janus.Windows.UI.CommandBars.CommandStyle.Text
        Me.cmdExport.Image = CType(resources.GetObject("cmdExport.Image"), System.Drawing.Image)
        Me.cmdExport.Key = "cmdExport"
        Me.cmdExport.Name = "cmdExport"
        Me.cmdExport.Text = "Esporta/Importa"
        Me.cmdExport.ToolTipText = "Importa ed esporta da fatture elettroniche ed Excel..."
        '
        'cmdInviaFatturaElettronica1
        '
        Me.cmdInviaFatturaElettronica1.Key = "cmdInviaFatturaElettronica"
        Me.cmdInviaFatturaElettronica1.Name = "cmdInviaFatturaElettronica1"
        '
        'cmdScaricaFatturaElettronica1
        '
        Me.cmdScaricaFatturaElettronica1.Key = "cmdScaricaFatturaElettronica"
        Me.cmdScaricaFatturaElettronica1.Name = "cmdScaricaFatturaElettronica1"
        '
        'Separator10
        '
        Me.Separator10.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator10.Key = "Separator"
        Me.Separator10.Name = "Separator10"
        '
        'cmdExportFatturaElettronica1
        '
        Me.cmdExportFatturaElettronica1.Key = "cmdExportFatturaElettronica"
        Me.cmdExportFatturaElettronica1.Name = "cmdExportFatturaElettronica1"
        '
        'cmdImportFatturaElettronica1
        '
        Me.cmdImportFatturaElettronica1.Key = "cmdImportFatturaElettronica"
        Me.cmdImportFatturaElettronica1.Name = "cmdImportFatturaElettronica1"
        '
        'Separator13
        '
        Me.Separator13.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator13.Key = "Separator"
        Me.Separator13.Name = "Separator13"
        '
        'cmdApriFattureElettroniche1
        '
        Me.cmdApriFattureElettroniche1.Key = "cmdApriFattureElettroniche"
        Me.cmdApriFattureElettroniche1.Name = "cmdApriFattureElettroniche1"
        '
        'Separator15
        '
        Me.Separator15.CommandType = Janus.Windows.UI.CommandBars.CommandType.Separator
        Me.Separator15.Key = "Separator"
        Me.Separator15.Name = "Separator15"
        '
        'cmdExportToExcel1
        '
        Me.cmdExportToExcel1.Key = "cmdExportToExcel"
        Me.cmdExportToExcel1.Name = "cmdExportToExcel1"
        '
        'cmdExportFatturaElettronica
        '
        Me.cmdExportFatturaElettronica.Image = CType(resources.GetObject("cmdExportFatturaElettronica.Image"), System.Drawing.Image)
        Me.cmdExportFatturaElettronica.Key = "cmdExportFatturaElettronica"
        Me.cmdExportFatturaElettronica.Name = "cmdExportFatturaElettronica"
        Me.cmdExportFatturaElettronica.Text = "Esporta fattura elettronica"
        Me.cmdExportFatturaElettronica.ToolTipText = "Esporta fatture selezionate su file per fattura elettronica..."
        '
        'cmdImportFatturaElettronica
        '
        Me.cmdImportFatturaElettronica.Image = CType(resources.GetObject("cmdImportFatturaElettronica.Image"), System.Drawing.Image)
        Me.cmdImportFatturaElettronica.Key = "cmdImportFatturaElettronica"
        Me.cmdImportFatturaElettronica.Name = "cmdImportFatturaElettronica"
        Me.cmdImportFatturaElettronica.Text = "Importa fatture elettroniche"
        '
        'cmdInviaFatturaElettronica
        '
        Me.cmdInviaFatturaElettronica.Key = "cmdInviaFatturaElettronica"
        Me.cmdInviaFatturaElettronica.Name = "cmdInviaFatturaElettronica"
        Me.cmdInviaFatturaElettronica.Text = "Invia fatture al servizio interscambio"
        '
        'cmdScaricaFatturaElettronica
        '
        Me.cmdScaricaFatturaElettronica.Key = "cmdScaricaFatturaElettronica"
        Me.cmdScaricaFatturaElettronica.Name = "cmdScaricaFatturaElettronica"
        Me.cmdScaricaFatturaElettronica.Text = "Scarica fatture dal servizio interscambio"
        '
        'cmdApriFattureElettroniche
        '
        Me.cmdApriFattureElettroniche.Key = "cmdApriFattureElettroniche"
        Me.cmdApriFattureElettroniche.Name = "cmdApriFattureElettroniche"
        Me.cmdApriFattureElettroniche.Text = "Apri cartella fatture elettroniche"
        '
        'UiContextMenu1
        '
        Me.UiContextMenu1.CommandManager = Me.cmdManager
        Me.UiContextMenu1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdNewItem2})
        Me.UiContextMenu1.Key = "ContextMenu1"
        '
        'cmdNewItem2
        '
        Me.cmdNewItem2.Key = "cmdNewItem"
        Me.cmdNewItem2.Name = "cmdNewItem2"
        '
        'LeftRebar1
        '
        Me.LeftRebar1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.Operazioni})
        Me.LeftRebar1.CommandManager = Me.cmdManager
        Me.LeftRebar1.Controls.Add(Me.Operazioni)
        Me.LeftRebar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftRebar1.Location = New System.Drawing.Point(0, 71)
        Me.LeftRebar1.Name = "LeftRebar1"
        Me.LeftRebar1.Size = New System.Drawing.Size(40, 585)
        '
        'RightRebar1
        '
        Me.RightRebar1.CommandManager = Me.cmdManager
        Me.RightRebar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightRebar1.Location = New System.Drawing.Point(847, 55)
        Me.RightRebar1.Name = "RightRebar1"
        Me.RightRebar1.Size = New System.Drawing.Size(0, 601)
        '
        'TopRebar1
        '
        Me.TopRebar1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.Comandi})
        Me.TopRebar1.CommandManager = Me.cmdManager
        Me.TopRebar1.Controls.Add(Me.Comandi)
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(847, 71)
        '
        'syndicationNotifyIcon
        '
        Me.syndicationNotifyIcon.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.cmdManager.SetContextMenu(Me.syndicationNotifyIcon, Me.UiContextMenu1)
        Me.syndicationNotifyIcon.Text = "NotifyIcon1"
        '
        'sbStandard
        '
        Me.sbStandard.Location = New System.Drawing.Point(0, 656)
        Me.sbStandard.Name = "sbStandard"
        UiStatusBarPanel30.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        UiStatusBarPanel30.BorderColor = System.Drawing.Color.Empty
        UiStatusBarPanel30.DrawBorder = False
        UiStatusBarPanel30.Key = "Info"
        UiStatusBarPanel30.MinWidth = 200
        UiStatusBarPanel30.ProgressBarValue = 0
        UiStatusBarPanel30.ToolTipText = "messaggi e informazioni "
        UiStatusBarPanel30.Width = 754
        UiStatusBarPanel31.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        UiStatusBarPanel31.BorderColor = System.Drawing.Color.Empty
        UiStatusBarPanel31.DrawBorder = False
        UiStatusBarPanel31.Key = "Azienda"
        UiStatusBarPanel31.ProgressBarValue = 0
        UiStatusBarPanel31.ToolTipText = "azienda attiva "
        UiStatusBarPanel31.Width = 10
        UiStatusBarPanel32.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        UiStatusBarPanel32.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        UiStatusBarPanel32.BorderColor = System.Drawing.Color.Empty
        UiStatusBarPanel32.DrawBorder = False
        UiStatusBarPanel32.Key = "User"
        UiStatusBarPanel32.ProgressBarValue = 0
        UiStatusBarPanel32.ToolTipText = "utente "
        UiStatusBarPanel32.Width = 10
        UiStatusBarPanel33.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        UiStatusBarPanel33.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        UiStatusBarPanel33.BorderColor = System.Drawing.Color.Empty
        UiStatusBarPanel33.DrawBorder = False
        UiStatusBarPanel33.Key = "Data"
        UiStatusBarPanel33.ProgressBarValue = 0
        UiStatusBarPanel33.ToolTipText = "data di sistema "
        UiStatusBarPanel33.Width = 10
        UiStatusBarPanel34.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        UiStatusBarPanel34.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        UiStatusBarPanel34.BorderColor = System.Drawing.Color.Empty
        UiStatusBarPanel34.DrawBorder = False
        UiStatusBarPanel34.Key = "Agent"
        UiStatusBarPanel34.ProgressBarValue = 0
        UiStatusBarPanel34.ToolTipText = " stato di UpdateService "
        UiStatusBarPanel34.Width = 10
        UiStatusBarPanel35.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        UiStatusBarPanel35.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        UiStatusBarPanel35.BorderColor = System.Drawing.Color.Empty
        UiStatusBarPanel35.DrawBorder = False
        UiStatusBarPanel35.Key = "Backup"
        UiStatusBarPanel35.ProgressBarValue = 0
        UiStatusBarPanel35.Width = 10
        UiStatusBarPanel36.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        UiStatusBarPanel36.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        UiStatusBarPanel36.BorderColor = System.Drawing.Color.Empty
        UiStatusBarPanel36.DrawBorder = False
        UiStatusBarPanel36.Key = "License"
        UiStatusBarPanel36.ProgressBarValue = 0
        UiStatusBarPanel36.ToolTipText = " stato della licenza "
        UiStatusBarPanel36.Width = 10
        Me.sbStandard.Panels.AddRange(New Janus.Windows.UI.StatusBar.UIStatusBarPanel() {UiStatusBarPanel30, UiStatusBarPanel31, UiStatusBarPanel32, UiStatusBarPanel33, UiStatusBarPanel34, UiStatusBarPanel35, UiStatusBarPanel36})
        Me.sbStandard.PanelsBorderColor = System.Drawing.SystemColors.ControlDark
        Me.sbStandard.Size = New System.Drawing.Size(847, 23)
        Me.sbStandard.TabIndex = 6
        '
        'cmdYear
        '
        Me.cmdYear.Location = New System.Drawing.Point(9, 3)
        Me.cmdYear.Name = "cmdYear"
        Me.cmdYear.Size = New System.Drawing.Size(50, 20)
        Me.cmdYear.TabIndex = 0
        Me.cmdYear.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.cmdYear.UpDownStyle = Janus.Windows.GridEX.UpDownStyle.VisualStudio2005
        Me.cmdYear.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cmdManagerOperazioni
        '
        Me.cmdManagerOperazioni.BottomRebar = Me.BottomRebar1
        Me.cmdManagerOperazioni.BuiltInTextsData = "<LocalizableData ID=""LocalizableStrings"" Collection=""true""><Customize>&amp;Per" &
    "sonalizza</Customize><AddRemoveButtons>&amp;Aggiungi o Rimuovi Pulsanti</AddRemo" &
    "veButtons></LocalizableData>"
        Me.cmdManagerOperazioni.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdNewItem, Me.cmdEdit, Me.cmdDelete, Me.cmdPrint, Me.cmdPreview, Me.cmdQuickReadingPane, Me.cmdFilter, Me.cmdFind, Me.cmdNewTemplate, Me.cmdSpecial, Me.cmdPrintElenchi, Me.cmdPrintSchede, Me.cmdPrintLabels, Me.cmdCheckUpdates, Me.cmdLicense, Me.cmdDBPath, Me.cmdHelp, Me.cmdPrintMerge, Me.cmdSupport, Me.cmdVideo, Me.cmdFaq, Me.cmdClone, Me.cmdNuovo, Me.cmdVendite, Me.cmdAcquisti, Me.cmdMagazzino, Me.cmdContabilità, Me.cmdTabelle, Me.cmdServizi, Me.cmdPreferenze, Me.cmdSincronizza, Me.cmdAziende, Me.cmdInformazioni, Me.cmdPreferiti, Me.cmdPreferitiAdd, Me.cmdPreferitiRemove})
        Me.cmdManagerOperazioni.ContainerControl = Me
        Me.cmdManagerOperazioni.EditContextMenu.Key = ""
        Me.cmdManagerOperazioni.Id = New System.Guid("6438fd51-8cdb-4245-8730-9982d1dd5899")
        Me.cmdManagerOperazioni.LargeImageSize = New System.Drawing.Size(32, 32)
        Me.cmdManagerOperazioni.LeftRebar = Me.LeftRebar1
        Me.cmdManagerOperazioni.MenuAnimation = Janus.Windows.UI.DropDownAnimation.Random
        Me.cmdManagerOperazioni.RightRebar = Me.RightRebar1
        Me.cmdManagerOperazioni.ShowQuickCustomizeMenu = False
        Me.cmdManagerOperazioni.ShowShortcutInToolTips = True
        Me.cmdManagerOperazioni.ShowToolTipOnMenus = True
        Me.cmdManagerOperazioni.TopRebar = Me.TopRebar1
        Me.cmdManagerOperazioni.View = Janus.Windows.UI.CommandBars.View.Default
        '
        'ListBox1
        '
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(0, 0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(790, 264)
        Me.ListBox1.TabIndex = 0
        '
        'MainFormEx
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(847, 679)
        Me.Controls.Add(Me.UiPanelGroup1)
        Me.Controls.Add(Me.LeftRebar1)
        Me.Controls.Add(Me.TopRebar1)
        Me.Controls.Add(Me.sbStandard)
        Me.Name = "MainFormEx"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MainForm"
        CType(Me.UiPanelManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiPanelGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiPanelGroup1.ResumeLayout(False)
        CType(Me.panelClientArea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelClientArea.ResumeLayout(False)
        CType(Me.panelClientAreaContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelClientAreaContainer.ResumeLayout(False)
        Me.panelClientAreaContainerContainer.ResumeLayout(False)
        CType(Me.panelNews, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelNews.ResumeLayout(False)
        CType(Me.panelTwitter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelTwitter.ResumeLayout(False)
        Me.panelTwitterContainer.ResumeLayout(False)
        CType(Me.panelBlog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelBlog.ResumeLayout(False)
        Me.panelBlogContainer.ResumeLayout(False)
        CType(Me.cmdManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comandi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Operazioni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiContextMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LeftRebar1.ResumeLayout(False)
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopRebar1.ResumeLayout(False)
        CType(Me.cmdManagerOperazioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
