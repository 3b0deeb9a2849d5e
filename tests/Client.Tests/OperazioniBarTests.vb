Imports Janus.Windows.UI.CommandBars

''' <summary>The Operazioni bar after a start on the preferences' defaults, whose start section (Clienti) has no command.</summary>
Public Class OperazioniBarTests

    <Fact>
    Public Sub SectionChosenAfterTheStart_EsportaAndReadingPaneAreEnabled()
        Dim s = ClientSession.Current
        Ui.Run(Sub()
                   s.Main.cmdQuickReadingPane.IsChecked = True ' the reading pane on, as the window starts
                   SectionTests.ChooseValute(s)
                   For Each key In {s.Main.cmdExport.Key, s.Main.cmdQuickReadingPane.Key}
                       Assert.True(s.Main.Operazioni.Items.Cast(Of ToolStripItem)().Single(Function(i) CType(i.Tag, UICommand).Key = key).Enabled, key)
                   Next
               End Sub)
    End Sub

End Class
