Imports System.IO
Imports System.Windows.Forms
Imports BrameVan.UpdateService.WebService

Public Class BaseTests

    ''' <summary>
    ''' The attribute's own AttributeUsage is read back by reflection. ValidOn is a flag set, so the
    ''' four allowed targets are joined with Or and must match exactly. AllowMultiple must be false,
    ''' so a target carries the attribute at most once.
    ''' </summary>
    <Fact>
    Public Sub DoNotObfuscateFitsClassesMethodsFieldsAndParametersOnly()
        Dim usage = CType(Attribute.GetCustomAttribute(GetType(BrameVan.DoNotObfuscateAttribute), GetType(AttributeUsageAttribute)), AttributeUsageAttribute)
        Assert.Equal(AttributeTargets.Class Or AttributeTargets.Method Or AttributeTargets.Field Or AttributeTargets.Parameter, usage.ValidOn)
        Assert.False(usage.AllowMultiple)
    End Sub

    <Fact>
    Public Sub TreeItemStateMakesANodeBoldAndPlainAgain()
        Using tree As New TreeView()
            Dim node = tree.Nodes.Add("Conto")
            ' CreateControl gives the tree its window handle before the state object changes the
            ' node's font.
            tree.CreateControl()
            Dim state As New Lanterex.Forms.TreeItemState(node)
            state.Bold = True
            Assert.True(node.NodeFont.Bold)
            ' The assertion after clearing reads NodeFont.Bold again, so turning Bold off must
            ' leave a font on the node; a node with no font would throw there.
            state.Bold = False
            Assert.False(node.NodeFont.Bold)
        End Using
    End Sub

    <Fact>
    Public Sub UpdateServiceClientGetsANewerPatchOnlyFromTheLocalServer()
        Dim folder = Path.Combine(Path.GetTempPath(), "upd" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        ' The size, three thousand million, is beyond the Int32 range, so the later check shows it
        ' comes back whole as a Long.
        File.WriteAllText(Path.Combine(folder, "Lanterex.xml"),
            "<PatchInfo><FileName>setup.exe</FileName><FileSize>3000000000</FileSize><Message>Nuova versione</Message>" &
            "<Version><Major>2</Major><Minor>1</Minor><Build>0</Build><Revision>0</Revision></Version><Enabled>true</Enabled></PatchInfo>")
        ' Random.Next excludes its upper bound, so the port falls between 20000 and 39999.
        Dim port = New Random().Next(20000, 40000)
        Using server As New UpdateServer.UpdateServer("http://127.0.0.1:" & port & "/", folder)
            server.Start()
            Dim client As New UpdateService()
            client.Url = "http://127.0.0.1:" & port & "/UpdateService.asmx"
            ' The client reports 2.0 and the file describes 2.1, so a patch is returned. Reporting
            ' 2.1 returns Nothing, so an equal version is not offered, and GetUpdateInfo for a
            ' name with no file also returns Nothing.
            Dim patch = client.GetUpdate("Lanterex", New ProgramVersion With {.Major = 2, .Minor = 0}, "utente")
            Assert.Equal("setup.exe", patch.FileName)
            Assert.Equal(3000000000L, patch.FileSize)
            Assert.Equal(1, patch.Version.Minor)
            Assert.True(patch.Enabled)
            Assert.Null(client.GetUpdate("Lanterex", New ProgramVersion With {.Major = 2, .Minor = 1}, "utente"))
            Assert.Null(client.GetUpdateInfo("Altro"))
        End Using
    End Sub

    <Fact>
    Public Sub AgentReportsAnUpdateFromTheLocalServerAndOfflineWhenItIsDown()
        Dim folder = Path.Combine(Path.GetTempPath(), "agent" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "Lanterex2007.xml"),
            "<PatchInfo><UpdateName>Lanterex 99</UpdateName><Message>Novità</Message>" &
            "<Version><Major>99</Major><Minor>0</Minor><Build>0</Build><Revision>0</Revision></Version><Enabled>true</Enabled></PatchInfo>")
        Dim changes = 0
        ' The event is Shared, so the handler is removed in Finally; otherwise it would keep
        ' counting during later tests.
        Dim handler As BrameVan.UpdateService.Agent.NeworkStatusChangedEventHandler = Sub() changes += 1
        AddHandler BrameVan.UpdateService.Agent.NeworkStatusChanged, handler
        Try
            ' A fixed address is used here, unlike the random port above, since ShowNotifications
            ' is given only the program name, which matches the file written into the folder.
            Using server As New UpdateServer.UpdateServer("http://127.0.0.1:8731/", folder)
                server.Start()
                BrameVan.UpdateService.Agent.ShowNotifications("Lanterex2007")
                Assert.Equal(BrameVan.UpdateService.Agent.AgentNetworkStatus.Online, BrameVan.UpdateService.Agent.NetworkStatus)
                Assert.Contains("Lanterex 99 (99.0.0.0)", BrameVan.UpdateService.Agent.NetworkStatusMessage)
            End Using
            ' Once Using has disposed the server, the same call is expected to throw and leave the
            ' status Offline. The count of two is then the change to Online and the change to
            ' Offline.
            Assert.ThrowsAny(Of Exception)(Sub() BrameVan.UpdateService.Agent.ShowNotifications("Lanterex2007"))
            Assert.Equal(BrameVan.UpdateService.Agent.AgentNetworkStatus.Offline, BrameVan.UpdateService.Agent.NetworkStatus)
            Assert.Equal(2, changes)
        Finally
            RemoveHandler BrameVan.UpdateService.Agent.NeworkStatusChanged, handler
        End Try
    End Sub
End Class
