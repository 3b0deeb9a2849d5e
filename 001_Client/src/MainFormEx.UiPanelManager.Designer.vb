Partial Class MainFormEx
    Inherits System.Windows.Forms.Form

    Private WithEvents UiPanelManager As Janus.Windows.UI.Dock.UIPanelManager
End Class
