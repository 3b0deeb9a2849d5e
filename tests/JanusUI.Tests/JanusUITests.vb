Imports Janus.Windows.UI
Imports Janus.Windows.UI.CommandBars

Public Class JanusUITests

    ''' <summary>
    ''' Finds the bar item whose Tag holds a UICommand with the given key. Items with other tags, or
    ''' with none, are skipped by the TypeOf check. First throws when nothing matches, so a missing
    ''' link fails the test right here.
    ''' </summary>
    Private Shared Function ItemOf(bar As ToolStrip, key As String) As ToolStripItem
        Return bar.Items.Cast(Of ToolStripItem)().First(Function(i) TypeOf i.Tag Is UICommand AndAlso CType(i.Tag, UICommand).Key = key)
    End Function

    <Fact>
    Public Sub CommandClickOnBarReachesHandlersWithKey()
        Using f As New ShellForm()
            f.Show()
            ' On the bar the key finds the link cmdPrint1, not the base command cmdPrint; both
            ' carry the key "cmdPrint".
            ItemOf(f.Operazioni, "cmdPrint").PerformClick()
            ' The order is part of the check: the base command's Click handler logs before the
            ' manager's CommandClick, and both get the base command's key.
            Assert.Equal({"cmdPrint:cmdPrint", "manager:cmdPrint"}, f.Clicks.ToArray())

            ' A disabled base command makes its link on the bar disabled too.
            f.cmdPrint.Enabled = InheritableBoolean.False
            ' The item is looked up again, so the check reads the bar's current item for the key
            ' after the change.
            Assert.False(ItemOf(f.Operazioni, "cmdPrint").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TabSwitchTellsPageAndPreviousPage()
        Using f As New ShellForm()
            f.Show()
            f.tabMain.SelectedTab = f.tabNote
            ' The entry is previous key, ">", new key; tabGenerale is the previous page because it
            ' comes first in TabPages.
            Assert.Equal("tabGenerale>tabNote", f.TabChanges.Last())
            Assert.Same(f.tabNote, f.tabMain.SelectedTab)

            ' A hidden page leaves the strip and comes back in its place.
            f.tabGenerale.TabVisible = False
            Assert.Equal(1, f.tabMain.TabCount)
            f.tabGenerale.TabVisible = True
            ' Shown again, the page goes back to position 0, both in the collection and in its own
            ' Index, not to the end.
            Assert.Same(f.tabGenerale, f.tabMain.TabPages(0))
            Assert.Equal(0, f.tabGenerale.Index)
        End Using
    End Sub

    <Fact>
    Public Sub StatusPanelTextShowsInTheBar()
        Using f As New ShellForm()
            f.Show()
            f.sbStandard.Panels("Data").Text = "14/12/2025"
            ' Items(0) is read because the Data panel is added first in the constructor.
            Assert.Equal("14/12/2025", f.sbStandard.Items(0).Text)
            ' An unknown key gives Nothing rather than an exception.
            Assert.Null(f.sbStandard.Panels("Missing"))
        End Using
    End Sub

    <Fact>
    Public Sub LayoutsRoundTripAsXml()
        Using f As New ShellForm()
            f.Show()
            ' Panels: the client area panel closed and selected state saved, then restored.
            f.panelClientArea.Activate()
            f.panelNews.Closed = True
            Dim panelsXml As String = f.UiPanelManager.GetLayout.GetXmlString
            f.panelNews.Closed = False
            f.panelNews.Activate()
            ' The test relies on the added layout landing at index 0. Assigning CurrentLayout is
            ' what applies it and undoes the reopening and reactivation done just above.
            f.UiPanelManager.Layouts.Add(Janus.Windows.UI.Dock.UIPanelLayout.FromXMLString(panelsXml))
            f.UiPanelManager.CurrentLayout = f.UiPanelManager.Layouts(0)
            Assert.True(f.panelNews.Closed)
            Assert.Same(f.panelClientArea, f.UiPanelGroup1.SelectedPanel)

            ' Commands: a bar's command hidden, saved, shown again, restored from the XML.
            f.Operazioni.Commands("cmdPrint").Visible = InheritableBoolean.False
            Dim cmdXml As String = f.cmdManager.GetLayout.GetXmlString
            f.Operazioni.Commands("cmdPrint").Visible = InheritableBoolean.True
            f.cmdManager.Layouts.Add(UICommandBarsLayout.FromXMLString(cmdXml))
            f.cmdManager.CurrentLayout = f.cmdManager.Layouts(0)
            Assert.Equal(InheritableBoolean.False, f.Operazioni.Commands("cmdPrint").Visible)
            ' Applying the layout must not add a second copy of the bar, and saving again must
            ' give back the XML it came from.
            Assert.Equal(1, f.cmdManager.CommandBars.Count)
            Assert.Equal(cmdXml, f.cmdManager.GetLayout.GetXmlString)
        End Using
    End Sub
End Class
