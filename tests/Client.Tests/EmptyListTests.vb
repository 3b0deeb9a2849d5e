Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Tools

''' <summary>A document list opened while empty, then documents that another part of the program adds beside it.</summary>
Public Class EmptyListTests

    ''' <summary>
    ''' The list is chosen while it holds no rows, and the client and its documents are added and
    ''' saved afterwards, so the invoice generation must find documents the empty list never showed.
    ''' </summary>
    <Fact>
    Public Sub FattureDifferiteOpenedEmpty_GeneraFattureDaDDTMakesTheInvoiceWithItsLines()
        Dim s = ClientSession.Current
        Ui.Run(Sub()
                   Dim dp = GenericTools.DataProvider
                   SectionTests.Choose(s, Lanterex.Features.ExtendedList.FattureDifferite)
                   ' This zero count is the test's precondition: Fatture differite opens before
                   ' any document of the new client exists.
                   Assert.Equal(0, s.Main.GridEX.RowCount)

                   Dim cli = dp.GetData(DataKeys.Anagrafiche).AddNew()
                   cli("RagioneSociale1") = "Trasporti Neri Srl" : cli("IsCliente") = True : cli("IsAttivo") = True
                   cli.EndEdit()
                   Dim scheda = dp.GetData(DataKeys.SchedeClienti).AddNew() : scheda("IdAnagrafica") = cli("Id") : scheda("Sconto") = 0 : scheda.EndEdit()
                   ' Two DDTs of the same client are made, numbered 1 and 2 and dated the 1st and
                   ' 2nd of the current month, each with one line of 50.0 described "Bancale 1" or
                   ' "Bancale 2", so a single invoice is expected to gather both lines.
                   For Each giorno In {1, 2}
                       Dim ddt = dp.GetData(DataKeys.Documenti).AddNew()
                       ddt("IdAnagrafica") = cli("Id") : ddt("IdTipoDocumento") = CInt(Lanterex.Enums.Documenti.Tipo.DDT) : ddt("Classe") = CInt(Lanterex.Enums.Documenti.Classe.Vendite)
                       ddt("Stato") = CInt(Lanterex.Enums.Documenti.Stato.Emesso) : ddt("NumeroParteNumerica") = giorno : ddt("Data") = New Date(Now.Year, Now.Month, giorno)
                       ddt.EndEdit()
                       Dim r = dp.GetData(DataKeys.Righe).AddNew()
                       r("IdDocumento") = ddt("Id") : r("Posizione") = 1 : r("Descrizione") = "Bancale " & giorno : r("Quantità") = 1 : r("Prezzo") = 50.0 : r("ImportoNetto") = 50.0
                       r.EndEdit()
                   Next
                   ' The four tables written above are saved in one call before the generation
                   ' section is chosen.
                   dp.UpdateCompany(New DataKeys() {DataKeys.Anagrafiche, DataKeys.SchedeClienti, DataKeys.Documenti, DataKeys.Righe})

                   SectionTests.Choose(s, Lanterex.Features.ExtendedList.GeneraFattureDDT)
                   ' The button named "elabora" is searched for anywhere inside the preview
                   ' pager's child control; Single fails the test if none or more than one is
                   ' found.
                   CType(s.Main.advancedGrid.PreviewPager.ChildControl.Controls.Find("elabora", True).Single(), Button).PerformClick()

                   ' Single requires exactly one FatturaDifferita for this client;
                   ' IsIdAnagraficaNull is tested first because reading a null field through a
                   ' typed row's property throws.
                   Dim fattura = dp.CompanyDataSet.Documenti.Single(Function(d) Not d.IsIdAnagraficaNull AndAlso d.IdAnagrafica = CInt(cli("Id")) AndAlso d.IdTipoDocumento = CInt(Lanterex.Enums.Documenti.Tipo.FatturaDifferita))
                   Dim righe = fattura.GetRigheRowsByFK_Documenti_Righe().Select(Function(r) r.Descrizione).ToList()
                   Assert.Contains("Bancale 1", righe)
                   Assert.Contains("Bancale 2", righe)
               End Sub)
        ' Checked after Ui.Run returns: Ui's timer records each message box text in Messages as it
        ' closes the box, and "1 nuove fatture" matches the one invoice found above.
        Assert.Contains(Ui.Messages, Function(m) m.StartsWith("Sono state generate 1 nuove fatture"))
    End Sub

End Class
