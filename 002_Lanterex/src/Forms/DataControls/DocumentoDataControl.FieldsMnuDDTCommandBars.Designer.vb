Namespace Forms.DataControls
Partial Class DocumentoDataControl
    Inherits DataControl

    Friend WithEvents btnPreventivi As Janus.Windows.EditControls.UIButton
    Friend WithEvents mnuDDT As Janus.Windows.UI.CommandBars.UIContextMenu
    Friend WithEvents DaFatturare1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Tutti1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents CmdManager As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents cmdDaFatturare As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdTutti As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar

End Class
End Namespace
