''' <summary>The e-invoice Importa and Scarica commands of the main window's Operazioni bar, and its Excel export.</summary>
Public Class EInvoiceImportCommandsTests

    <Fact>
    Public Sub InvoiceSectionsChosen_ImportaAndScaricaAreEnabledBesideTheExport()
        Dim s = ClientSession.Current
        Ui.Run(Sub()
                   For Each section In {Lanterex.Features.ExtendedList.FattureAccompagnatorie, Lanterex.Features.ExtendedList.FattureDifferiteFornitori}
                       SectionTests.Choose(s, section)
                       Dim export = s.Main.Operazioni.Commands(s.Main.cmdExport.Key).Commands
                       Assert.Equal(Janus.Windows.UI.InheritableBoolean.True, export(s.Main.cmdExportFatturaElettronica.Key).Enabled)
                       Assert.Equal(Janus.Windows.UI.InheritableBoolean.True, export(s.Main.cmdImportFatturaElettronica.Key).Enabled)
                       Assert.Equal(Janus.Windows.UI.InheritableBoolean.True, export(s.Main.cmdScaricaFatturaElettronica.Key).Enabled)
                       Assert.Equal(Janus.Windows.UI.InheritableBoolean.True, export(s.Main.cmdExportToExcel.Key).Enabled)
                   Next
               End Sub)
    End Sub

End Class
