Imports Janus.Windows.UI

''' <summary>The Operazioni bar's Esporta/Importa commands in a section that is no invoice.</summary>
Public Class SectionCommandsTests

    ''' <summary>
    ''' With Valute chosen, the four FatturaElettronica commands under Esporta must be disabled
    ''' while the Excel export stays enabled.
    ''' </summary>
    <Fact>
    Public Sub ValuteChosen_ExcelExportOnly()
        Dim s = ClientSession.Current
        Ui.Run(Sub()
                   SectionTests.ChooseValute(s)
                   ' Enabled is an InheritableBoolean, so the expected values are its True and
                   ' False members rather than Boolean.
                   Dim export = s.Main.Operazioni.Commands(s.Main.cmdExport.Key).Commands
                   For Each cmd In {s.Main.cmdExportFatturaElettronica, s.Main.cmdInviaFatturaElettronica, s.Main.cmdImportFatturaElettronica, s.Main.cmdScaricaFatturaElettronica}
                       Assert.Equal(InheritableBoolean.False, export(cmd.Key).Enabled)
                   Next
                   Assert.Equal(InheritableBoolean.True, export(s.Main.cmdExportToExcel.Key).Enabled)
               End Sub)
    End Sub

End Class
