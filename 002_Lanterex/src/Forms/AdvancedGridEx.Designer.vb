Namespace Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdvancedGridEx
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AdvancedGridEx))
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.panelViews = New Janus.Windows.UI.Dock.UIPanel()
        Me.panelViewsContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.ViewsManagerEx = New Lanterex.Forms.ViewsManagerEx()
        Me.UiPanelGroup1 = New Janus.Windows.UI.Dock.UIPanelGroup()
        Me.panelGrid = New Janus.Windows.UI.Dock.UIPanel()
        Me.panelGridContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.internalGrid = New Janus.Windows.GridEX.GridEX()
        Me.panelPreview = New Janus.Windows.UI.Dock.UIPanel()
        Me.panelPreviewContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.pagerPreview = New Janus.Windows.UI.Dock.UIPager()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelViews, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelViews.SuspendLayout()
        Me.panelViewsContainer.SuspendLayout()
        CType(Me.UiPanelGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiPanelGroup1.SuspendLayout()
        CType(Me.panelGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelGrid.SuspendLayout()
        Me.panelGridContainer.SuspendLayout()
        CType(Me.internalGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelPreview.SuspendLayout()
        Me.panelPreviewContainer.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.ContainerControl = Me
        Me.panelViews.Id = New System.Guid("e2bc1a43-1a8a-4f13-b20e-92030fc7ad98")
        Me.UiPanelManager1.Panels.Add(Me.panelViews)
        Me.UiPanelGroup1.Id = New System.Guid("8c59eb2d-dd2f-4cd2-b7fd-1b39be463696")
        Me.panelGrid.Id = New System.Guid("313cc9a3-18b8-4cf5-8dbf-705cbcfec07e")
        Me.UiPanelGroup1.Panels.Add(Me.panelGrid)
        Me.panelPreview.Id = New System.Guid("19bc6197-a6db-43a8-80e7-59f9b1870271")
        Me.UiPanelGroup1.Panels.Add(Me.panelPreview)
        Me.UiPanelManager1.Panels.Add(Me.UiPanelGroup1)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("e2bc1a43-1a8a-4f13-b20e-92030fc7ad98"), Janus.Windows.UI.Dock.PanelDockStyle.Right, New System.Drawing.Size(212, 322), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("8c59eb2d-dd2f-4cd2-b7fd-1b39be463696"), Janus.Windows.UI.Dock.PanelGroupStyle.HorizontalTiles, Janus.Windows.UI.Dock.PanelDockStyle.Fill, False, New System.Drawing.Size(289, 322), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("313cc9a3-18b8-4cf5-8dbf-705cbcfec07e"), New System.Guid("8c59eb2d-dd2f-4cd2-b7fd-1b39be463696"), 195, True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("19bc6197-a6db-43a8-80e7-59f9b1870271"), New System.Guid("8c59eb2d-dd2f-4cd2-b7fd-1b39be463696"), 123, True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("313cc9a3-18b8-4cf5-8dbf-705cbcfec07e"), New System.Drawing.Point(109, 213), New System.Drawing.Size(200, 200), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("e2bc1a43-1a8a-4f13-b20e-92030fc7ad98"), New System.Drawing.Point(23, 23), New System.Drawing.Size(200, 200), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("19bc6197-a6db-43a8-80e7-59f9b1870271"), New System.Drawing.Point(69, 69), New System.Drawing.Size(200, 200), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'panelViews
        '
        Me.panelViews.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[True]
        Me.panelViews.FloatingLocation = New System.Drawing.Point(23, 23)
        Me.panelViews.InnerContainer = Me.panelViewsContainer
        Me.panelViews.Location = New System.Drawing.Point(292, 3)
        Me.panelViews.Name = "panelViews"
        Me.panelViews.Size = New System.Drawing.Size(212, 322)
        Me.panelViews.TabIndex = 4
        Me.panelViews.Text = "Filtri rapidi e Viste"
        '
        'panelViewsContainer
        '
        Me.panelViewsContainer.Controls.Add(Me.ViewsManagerEx)
        Me.panelViewsContainer.Location = New System.Drawing.Point(5, 23)
        Me.panelViewsContainer.Name = "panelViewsContainer"
        Me.panelViewsContainer.Size = New System.Drawing.Size(206, 298)
        Me.panelViewsContainer.TabIndex = 0
        '
        'ViewsManagerEx
        '
        Me.ViewsManagerEx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ViewsManagerEx.Grid = Nothing
        Me.ViewsManagerEx.Location = New System.Drawing.Point(0, 0)
        Me.ViewsManagerEx.Name = "ViewsManagerEx"
        Me.ViewsManagerEx.ReadOnly = False
        Me.ViewsManagerEx.Size = New System.Drawing.Size(206, 298)
        Me.ViewsManagerEx.TabIndex = 5
        '
        'UiPanelGroup1
        '
        Me.UiPanelGroup1.Location = New System.Drawing.Point(3, 3)
        Me.UiPanelGroup1.Name = "UiPanelGroup1"
        Me.UiPanelGroup1.Size = New System.Drawing.Size(289, 322)
        Me.UiPanelGroup1.TabIndex = 5
        '
        'panelGrid
        '
        Me.panelGrid.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[True]
        Me.panelGrid.FloatingLocation = New System.Drawing.Point(109, 213)
        Me.panelGrid.InnerContainer = Me.panelGridContainer
        Me.panelGrid.Location = New System.Drawing.Point(0, 0)
        Me.panelGrid.Name = "panelGrid"
        Me.panelGrid.Size = New System.Drawing.Size(289, 195)
        Me.panelGrid.TabIndex = 4
        Me.panelGrid.Text = "Grid"
        '
        'panelGridContainer
        '
        Me.panelGridContainer.Controls.Add(Me.internalGrid)
        Me.panelGridContainer.Location = New System.Drawing.Point(1, 1)
        Me.panelGridContainer.Name = "panelGridContainer"
        Me.panelGridContainer.Size = New System.Drawing.Size(287, 193)
        Me.panelGridContainer.TabIndex = 0
        '
        'internalGrid
        '
        Me.internalGrid.AllowAddNew = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.internalGrid.AllowDelete = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.internalGrid.AllowInsert = False
        Me.internalGrid.AllowRemoveColumns = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.internalGrid.AlternatingColors = True
        Me.internalGrid.BorderStyle = Janus.Windows.GridEX.BorderStyle.None
        Me.internalGrid.BuiltInTextsData = resources.GetString("internalGrid.BuiltInTextsData")
        Me.internalGrid.DataMember = Nothing
        Me.internalGrid.DefaultSearchField = Nothing
        Me.internalGrid.DelayEditionOnClick = True
        Me.internalGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.internalGrid.EmptyRows = True
        Me.internalGrid.ExportFile = "Export.xls"
        Me.internalGrid.GroupRowVisualStyle = Janus.Windows.GridEX.GroupRowVisualStyle.OutlookGroup
        Me.internalGrid.GroupTotalRowFormatStyle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.internalGrid.GroupTotals = Janus.Windows.GridEX.GroupTotals.Always
        Me.internalGrid.Location = New System.Drawing.Point(0, 0)
        Me.internalGrid.Name = "internalGrid"
        Me.internalGrid.ReadOnly = False
        Me.internalGrid.RowHeaders = Janus.Windows.GridEX.InheritableBoolean.[True]
        Me.internalGrid.SelectionMode = Janus.Windows.GridEX.SelectionMode.SingleSelection
        Me.internalGrid.Size = New System.Drawing.Size(287, 193)
        Me.internalGrid.TabIndex = 5
        Me.internalGrid.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        Me.internalGrid.WatermarkImage.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panelPreview
        '
        Me.panelPreview.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[True]
        Me.panelPreview.FloatingLocation = New System.Drawing.Point(69, 69)
        Me.panelPreview.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.UseFormatStyle
        Me.panelPreview.InnerContainer = Me.panelPreviewContainer
        Me.panelPreview.Location = New System.Drawing.Point(0, 199)
        Me.panelPreview.Name = "panelPreview"
        Me.panelPreview.Size = New System.Drawing.Size(289, 123)
        Me.panelPreview.TabIndex = 4
        Me.panelPreview.Text = "Anteprima"
        '
        'panelPreviewContainer
        '
        Me.panelPreviewContainer.Controls.Add(Me.pagerPreview)
        Me.panelPreviewContainer.Location = New System.Drawing.Point(1, 1)
        Me.panelPreviewContainer.Name = "panelPreviewContainer"
        Me.panelPreviewContainer.Size = New System.Drawing.Size(287, 121)
        Me.panelPreviewContainer.TabIndex = 0
        '
        'pagerPreview
        '
        Me.pagerPreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pagerPreview.Location = New System.Drawing.Point(0, 0)
        Me.pagerPreview.Name = "pagerPreview"
        Me.pagerPreview.Size = New System.Drawing.Size(287, 121)
        '
        'AdvancedGridEx
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.UiPanelGroup1)
        Me.Controls.Add(Me.panelViews)
        Me.Name = "AdvancedGridEx"
        Me.Size = New System.Drawing.Size(507, 328)
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelViews, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelViews.ResumeLayout(False)
        Me.panelViewsContainer.ResumeLayout(False)
        CType(Me.UiPanelGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiPanelGroup1.ResumeLayout(False)
        CType(Me.panelGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelGrid.ResumeLayout(False)
        Me.panelGridContainer.ResumeLayout(False)
        CType(Me.internalGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelPreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelPreview.ResumeLayout(False)
        Me.panelPreviewContainer.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents panelMain As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents panelGrid As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents panelGridContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents panelViews As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents panelViewsContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents ViewsManagerEx As Lanterex.Forms.ViewsManagerEx
    Friend WithEvents panelPreviewContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents pagerPreview As Janus.Windows.UI.Dock.UIPager
    Friend WithEvents internalGrid As Janus.Windows.GridEX.GridEX
    Friend WithEvents panelPreview As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents UiPanelGroup1 As Janus.Windows.UI.Dock.UIPanelGroup

End Class

End Namespace
