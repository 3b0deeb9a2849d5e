' Wraps a Janus GridEX, a views manager and dockable grid, views and preview panels into one
' control, and exposes the grid and panel manager to callers. Assigning a Feature drives the
' control. When the feature supports the grid area, the grid is bound to the feature's data source
' and the views manager loads that feature's views; otherwise the views panel is closed. The views
' manager's ViewsLoaded notification and the preview panel's closed-state changes are raised again
' as this control's own events. The export, filter and find actions all act on the grid's root
' table.
Imports Lanterex.Forms
Imports Lanterex.Features

Namespace Forms
Public Class AdvancedGridEx
    Private myFeature As Feature

    Public Event ViewsLoaded(ByVal currentViewName As String)
    Public Event PreviewClosedChanged()

    Public Sub New()
        InitializeComponent()
        ' The views manager is pointed at the internal grid once InitializeComponent has created
        ' both, so the views it loads act on this grid.
        ViewsManagerEx.Grid = internalGrid
    End Sub

    Public ReadOnly Property GridEX() As Janus.Windows.GridEX.GridEX
        Get
            Return internalGrid
        End Get
    End Property

    Public ReadOnly Property PanelManager() As Janus.Windows.UI.Dock.UIPanelManager
        Get
            Return UiPanelManager1
        End Get
    End Property

    Public ReadOnly Property PreviewPager() As Janus.Windows.UI.Dock.UIPager
        Get
            Return pagerPreview
        End Get
    End Property

    Public Property PreviewClosed() As Boolean
        Get
            Return panelPreview.Closed
        End Get
        Set(ByVal value As Boolean)
            panelPreview.Closed = value
        End Set
    End Property

    Public ReadOnly Property CurrentView As String
        Get
            Return Me.ViewsManagerEx.CurrentSelection
        End Get
    End Property

    Public Sub ExportExcel(fileName As String)
        ' Exporting needs a root table; without one the call only beeps and writes nothing.
        If Me.GridEX.RootTable Is Nothing = False Then
            Me.GridEX.ExportFile = fileName
            Me.GridEX.ExportToExcel(True, True)
        Else
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the overload above, this one leaves ExportFile unchanged, so the grid exports to
    ''' whatever file it already holds.
    ''' </summary>
    Public Sub ExportExcel()
        If Me.GridEX.RootTable Is Nothing = False Then
            Me.GridEX.ExportToExcel(True, True)
        Else
            Beep()
        End If
    End Sub

    Public Sub PreviewOpen()
        panelPreview.Closed = False
    End Sub

    Public Sub PreviewClose()
        panelPreview.Closed = True
    End Sub

    Public Sub GridOpen()
        panelGrid.Closed = False
    End Sub

    Public Sub GridClose()
        panelGrid.Closed = True
    End Sub

    Public Sub ViewsOpen()
        panelViews.Closed = False
    End Sub

    Public Sub ViewsClose()
        panelViews.Closed = True
    End Sub

    '-----------------------------------------------------------
    Public Property Feature() As Feature
        Get
            Return myFeature
        End Get
        Set(ByVal Value As Feature)
            ' Assigning the feature that is already set does nothing, so the grid is not rebound
            ' and the views are not reloaded again.
            If Value Is myFeature = False Then
                myFeature = Value
                ' Layout stays suspended while the panels toggle and the grid rebinds, and it
                ' resumes once at the end for either branch.
                Me.SuspendLayout()
                If myFeature.Supports(Features.SupportedCommands.GridArea) Then
                    Me.panelViews.Closed = False
                    Me.GridEX.DataSource = Me.myFeature.DataSource
                    Me.GridEX.DefaultSearchField = Me.myFeature.DefaultSearchField
                    ' The views tree is hidden during LoadViews and shown again only after loading
                    ' returns.
                    Me.ViewsManagerEx.tvwViews.Visible = False
                    Me.ViewsManagerEx.LoadViews(Me.myFeature)
                    Me.ViewsManagerEx.tvwViews.Visible = True
                Else
                    Me.panelViews.Closed = True
                End If
                Me.ResumeLayout()
            End If
        End Set
    End Property

    Public Function ShowFiltersDialog() As DialogResult
        ' The dialog works on the grid's root table. Only an OK result resets the quick-filter
        ' panels, and the result is returned to the caller either way.
        Dim result As DialogResult = New Filters().ShowDialog(Me.GridEX.RootTable, Me.FindForm())
        If result = DialogResult.OK Then
            Me.ViewsManagerEx.QuickFilterPanelsReset()
        End If
        Return result
    End Function

    Public Sub ShowFindDialog()
        Call New Find().ShowDialog(Me.GridEX.RootTable, Me.FindForm())
    End Sub

    '----------------------------------------------------------------------------------------

    Private Sub ViewsManagerEx_ViewsLoaded(currentViewName As String) Handles ViewsManagerEx.ViewsLoaded
        RaiseEvent ViewsLoaded(currentViewName)
    End Sub

    Private Sub UiPanelManager1_PanelClosedChanged(sender As Object, e As Janus.Windows.UI.Dock.PanelActionEventArgs) Handles UiPanelManager1.PanelClosedChanged
        ' Only closed-state changes of the preview panel are forwarded; the grid and views panels
        ' raise no event from here.
        If e.Panel Is Me.panelPreview Then
            RaiseEvent PreviewClosedChanged()
        End If
    End Sub

End Class
End Namespace
