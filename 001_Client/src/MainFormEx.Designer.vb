Partial Class MainFormEx
    Inherits System.Windows.Forms.Form

    Private mFeatures As Lanterex.Features.FeaturesCollection

    Private mCurrentFeature As Lanterex.Features.Feature
    Private mCurrentFeaturesList As Lanterex.Features.FeaturesList
    Private mPersistForm As Lanterex.Forms.PersistForm
    Friend WithEvents cmdAziende1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdSpecial1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator6 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Facebook1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Twitter1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Facebook As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Twitter As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdDBPathMenu As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdDBPathOpen As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator7 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdDBPathMenu1 As Janus.Windows.UI.CommandBars.UICommand

    Friend WithEvents cmdDBPath1 As Janus.Windows.UI.CommandBars.UICommand

    Friend WithEvents cmdDBPathOpen1 As Janus.Windows.UI.CommandBars.UICommand

    Friend WithEvents cmdMaintenance1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdMaintenance As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents UiPanelGroup1 As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents panelNews As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents panelTwitter As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents panelTwitterContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents panelBlog As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents editTwitter As System.Windows.Forms.RichTextBox
    Friend WithEvents browserBlog As System.Windows.Forms.WebBrowser
    Friend WithEvents browserTwitter As System.Windows.Forms.WebBrowser
    Friend WithEvents syndicationNotifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents UiContextMenu1 As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents cmdNewItem2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator8 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdLicense1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents RemoteSupport1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents RemoteSupport As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdExport As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdExportToExcel1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdExportFatturaElettronica1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdExportFatturaElettronica As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdImportFatturaElettronica1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator10 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdImportFatturaElettronica As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator14 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdExport1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdInviaFatturaElettronica1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator13 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdInviaFatturaElettronica As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdScaricaFatturaElettronica As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdScaricaFatturaElettronica1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdApriFattureElettroniche1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator15 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdApriFattureElettroniche As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents panelBlogContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents cmdHelp As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPrintMerge As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdSupport As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdVideo As Janus.Windows.UI.CommandBars.UICommand

    Friend WithEvents cmdFaq As Janus.Windows.UI.CommandBars.UICommand

    Friend WithEvents cmdClone1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdClone As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Comandi As Janus.Windows.UI.CommandBars.UICommandBar
    Friend WithEvents cmdNuovo As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdVendite As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdAcquisti As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdMagazzino As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdContabilità As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdTabelle As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdServizi As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPreferenze As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdSincronizza As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdAziende As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdInformazioni As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Vendite1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Acquisti1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Magazzino1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Contabilità1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Tabelle1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents UiCommand2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Preferenze1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Sincronizza1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator3 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator4 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Informazioni1 As Janus.Windows.UI.CommandBars.UICommand

    Friend WithEvents cmdCheckUpdates1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdSupport2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdVideo2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdFaq2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPreferiti As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPreferiti1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPreferitiAdd As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPreferitiRemove As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPreferitiAdd1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPreferitiRimuovi1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator5 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Operazioni As Janus.Windows.UI.CommandBars.UICommandBar
    Friend WithEvents cmdNewItem1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdEdit1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdDelete1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator9 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPrint1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPreview1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdQuickReadingPane1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator11 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdFilter1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdFind1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents advancedGrid As Lanterex.Forms.AdvancedGridEx
    Friend WithEvents GridEX As Janus.Windows.GridEX.GridEX
    Friend WithEvents panelClientAreaContainer As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents Separator1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdManagerOperazioni As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents cmdExportToExcel As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator12 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPrintElenchi As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPrintSchede As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPrintLabels As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents mnuAiuto As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdCheckUpdates As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdLicense As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdDBPath As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents LargeIcons As System.Windows.Forms.ImageList
    Friend WithEvents imgToolbars As System.Windows.Forms.ImageList
    Friend WithEvents panelClientArea As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents panelClientAreaContainerContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uipStatisticheFeatures As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uipStatisticheFeaturesContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uipStatisticheViews As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uipStatisticheViewsContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents cmdManager As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents cmdNewItem As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdEdit As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdDelete As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar

    Friend WithEvents cmdPrint As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPreview As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdQuickReadingPane As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar

    Friend WithEvents sbStandard As Janus.Windows.UI.StatusBar.UIStatusBar

    Friend WithEvents cmdFilter As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdFind As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdNewTemplate As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdNewTemplate1 As Janus.Windows.UI.CommandBars.UICommand

    Friend WithEvents PianoContiControl As Lanterex.Forms.PianoContiControl
    Friend WithEvents cmdSpecial As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdYear As Janus.Windows.GridEX.EditControls.IntegerUpDown
End Class
