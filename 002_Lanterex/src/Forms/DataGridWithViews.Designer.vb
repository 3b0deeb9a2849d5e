Namespace Forms
Partial Class DataGridWithViews
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents UiPanelManager As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents panelViews As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents panelViewsContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents panelGrid As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents panelGridContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents GridEX As Janus.Windows.GridEX.GridEX

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ViewsManager As Lanterex.Forms.ViewsManager

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DataGridWithViews))
        Me.UiPanelManager = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.panelViews = New Janus.Windows.UI.Dock.UIPanel
        Me.panelViewsContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.ViewsManager = New Lanterex.Forms.ViewsManager
        Me.panelGrid = New Janus.Windows.UI.Dock.UIPanel
        Me.panelGridContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer
        Me.GridEX = New Janus.Windows.GridEX.GridEX
        CType(Me.UiPanelManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelViews, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelViews.SuspendLayout()
        Me.panelViewsContainer.SuspendLayout()
        CType(Me.panelGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelGrid.SuspendLayout()
        Me.panelGridContainer.SuspendLayout()
        CType(Me.GridEX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiPanelManager
        '
        Me.UiPanelManager.ContainerControl = Me
        Me.panelViews.Id = New System.Guid("d9ad8e63-c8fe-4d02-af80-56f41aa9a212")
        Me.UiPanelManager.Panels.Add(Me.panelViews)
        Me.panelGrid.Id = New System.Guid("cd60747d-91e9-4c56-8c7e-156917a84c68")
        Me.UiPanelManager.Panels.Add(Me.panelGrid)
        '
        'Design Time Panel Info:
        '
        Me.UiPanelManager.BeginPanelInfo()
        Me.UiPanelManager.AddDockPanelInfo(New System.Guid("cd60747d-91e9-4c56-8c7e-156917a84c68"), Janus.Windows.UI.Dock.PanelDockStyle.Top, New System.Drawing.Size(608, 394), True)
        Me.UiPanelManager.AddDockPanelInfo(New System.Guid("d9ad8e63-c8fe-4d02-af80-56f41aa9a212"), Janus.Windows.UI.Dock.PanelDockStyle.Right, New System.Drawing.Size(175, 394), True)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("d9ad8e63-c8fe-4d02-af80-56f41aa9a212"), New System.Drawing.Point(154, 289), New System.Drawing.Size(66, 102), False)
        Me.UiPanelManager.AddFloatingPanelInfo(New System.Guid("cd60747d-91e9-4c56-8c7e-156917a84c68"), New System.Drawing.Point(176, 232), New System.Drawing.Size(194, 194), False)
        Me.UiPanelManager.EndPanelInfo()
        '
        'panelViews
        '
        Me.panelViews.AutoHide = True
        Me.panelViews.BorderPanel = Janus.Windows.UI.InheritableBoolean.True
        Me.panelViews.CaptionVisible = Janus.Windows.UI.InheritableBoolean.True
        Me.panelViews.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.panelViews.FloatingLocation = New System.Drawing.Point(154, 289)
        Me.panelViews.FloatingSize = New System.Drawing.Size(66, 102)
        Me.panelViews.InnerContainer = Me.panelViewsContainer
        Me.panelViews.Location = New System.Drawing.Point(454, 3)
        Me.panelViews.Name = "panelViews"
        Me.panelViews.Size = New System.Drawing.Size(175, 394)
        Me.panelViews.TabIndex = 4
        Me.panelViews.Text = "Viste"
        '
        'panelViewsContainer
        '
        Me.panelViewsContainer.AutoScroll = True
        Me.panelViewsContainer.Controls.Add(Me.ViewsManager)
        Me.panelViewsContainer.Location = New System.Drawing.Point(5, 23)
        Me.panelViewsContainer.Name = "panelViewsContainer"
        Me.panelViewsContainer.Size = New System.Drawing.Size(169, 370)
        Me.panelViewsContainer.TabIndex = 0
        '
        'ViewsManager
        '
        Me.ViewsManager.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ViewsManager.Grid = Nothing
        Me.ViewsManager.Location = New System.Drawing.Point(0, 0)
        Me.ViewsManager.Name = "ViewsManager"
        Me.ViewsManager.ReadOnly = False
        Me.ViewsManager.Size = New System.Drawing.Size(169, 370)
        Me.ViewsManager.TabIndex = 0
        '
        'panelGrid
        '
        Me.panelGrid.AutoHideButtonVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.panelGrid.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.False
        Me.panelGrid.FloatingLocation = New System.Drawing.Point(176, 232)
        Me.panelGrid.FloatingSize = New System.Drawing.Size(194, 194)
        Me.panelGrid.InnerContainer = Me.panelGridContainer
        Me.panelGrid.Location = New System.Drawing.Point(3, 3)
        Me.panelGrid.Name = "panelGrid"
        Me.panelGrid.Size = New System.Drawing.Size(608, 394)
        Me.panelGrid.TabIndex = 4
        Me.panelGrid.Text = "Dati"
        '
        'panelGridContainer
        '
        Me.panelGridContainer.Controls.Add(Me.GridEX)
        Me.panelGridContainer.Location = New System.Drawing.Point(1, 23)
        Me.panelGridContainer.Name = "panelGridContainer"
        Me.panelGridContainer.Size = New System.Drawing.Size(606, 370)
        Me.panelGridContainer.TabIndex = 0
        '
        'GridEX
        '
        Me.GridEX.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.True
        Me.GridEX.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.True
        Me.GridEX.AllowInsert = False
        Me.GridEX.AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.True
        Me.GridEX.AlternatingColors = True
        Me.GridEX.BuiltInTextsData = resources.GetString("GridEX.BuiltInTextsData")
        Me.GridEX.DataMember = Nothing
        Me.GridEX.DefaultSearchField = Nothing
        Me.GridEX.DelayEditionOnClick = True
        Me.GridEX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEX.EmptyRows = True
        Me.GridEX.ExportFile = "Export.xls"
        Me.GridEX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEX.GroupRowVisualStyle = Janus.Windows.GridEX.GroupRowVisualStyle.UseControlStyle
        '
        'GridEX.GroupTotalRowFormatStyle
        '
        Me.GridEX.GroupTotalRowFormatStyle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GridEX.GroupTotals = Janus.Windows.GridEX.GroupTotals.ShowInGroupColumnOnly
        Me.GridEX.Location = New System.Drawing.Point(0, 0)
        Me.GridEX.Name = "GridEX"
        Me.GridEX.ReadOnly = False
        Me.GridEX.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.True
        Me.GridEX.SelectionMode = Janus.Windows.GridEX.SelectionMode.SingleSelection
        Me.GridEX.Size = New System.Drawing.Size(606, 370)
        Me.GridEX.TabIndex = 0
        Me.GridEX.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'GridEX.WatermarkImage
        '
        Me.GridEX.WatermarkImage.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridWithViews
        '
        Me.Controls.Add(Me.panelGrid)
        Me.Name = "DataGridWithViews"
        Me.Size = New System.Drawing.Size(632, 400)
        CType(Me.UiPanelManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelViews, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelViews.ResumeLayout(False)
        Me.panelViewsContainer.ResumeLayout(False)
        CType(Me.panelGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelGrid.ResumeLayout(False)
        Me.panelGridContainer.ResumeLayout(False)
        CType(Me.GridEX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
