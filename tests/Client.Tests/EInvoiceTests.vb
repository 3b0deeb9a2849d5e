Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Tools

''' <summary>The e-invoice commands of the main window's Operazioni bar.</summary>
Public Class EInvoiceTests

    <Fact>
    Public Sub SendCommand_UploadsTheSelectedInvoiceWithAnEnabledKey()
        Dim s = ClientSession.Current
        Dim sdiFolder = Path.Combine(s.Folder, "sdi")
        Using sdi As New SdiServer.SdiServer("http://127.0.0.1:8732/", sdiFolder)
            sdi.Start()
            sdi.EnableKey("chiave-client-0001")
            Dim doc As companyDataSet.DocumentiRow = Nothing
            Ui.Run(Sub()
                       Dim dp = GenericTools.DataProvider
                       Dim p = GenericTools.Preferenze()
                       p.RagioneSociale1 = "Azienda di prova" : p.IsPersonaGiuridica = True : p.PartitaIVA = "01234567897" : p.CodiceFiscale = "01234567897"
                       p.SedeLegaleIndirizzo = "Via Roma 10" : p.SedeLegaleCAP = "40100" : p.SedeLegaleLocalità = "Bologna" : p.SedeLegaleProvincia = "BO"
                       p.SdiExportAsPdf = False : p.SdiApiKey = "chiave-client-0001"
                       Dim tipo = CInt(Lanterex.Enums.Documenti.Tipo.FatturaAccompagnatoria)
                       If dp.GetData(DataKeys.TipiDocumento).Table.Select("Id = " & tipo).Length = 0 Then
                           Dim t = dp.GetData(DataKeys.TipiDocumento).AddNew() : t("Id") = tipo : t("Nome") = "Fattura" : t.EndEdit()
                       End If
                       Dim iva = dp.GetData(DataKeys.CausaliIVA).AddNew()
                       iva("Codice") = "22" : iva("Nome") = "IVA 22%" : iva("Aliquota") = 0.22 : iva("IsSplitPayment") = False : iva("IsIntracomunitaria") = False : iva("IsNonImponibile") = False
                       iva.EndEdit()
                       Dim naz = dp.GetData(DataKeys.Nazioni).AddNew() : naz("Nome") = "ITALIA" : naz.EndEdit()
                       Dim cli = dp.GetData(DataKeys.Anagrafiche).AddNew()
                       cli("RagioneSociale1") = "Costruzioni Bianchi Spa" : cli("IsPersonaGiuridica") = True : cli("IsCliente") = True : cli("IsAttivo") = True
                       cli("PartitaIVA") = "09876543217" : cli("CodiceFiscale") = "09876543217" : cli("Indirizzo") = "Via Emilia 5" : cli("CAP") = "41121"
                       cli("Località") = "Modena" : cli("Provincia") = "MO" : cli("IdNazione") = naz("Id") : cli("IndicePA") = "KRRH6B9"
                       cli.EndEdit()
                       Dim d = dp.GetData(DataKeys.Documenti).AddNew()
                       d("IdAnagrafica") = cli("Id") : d("IdTipoDocumento") = tipo : d("Classe") = CInt(Lanterex.Enums.Documenti.Classe.Vendite)
                       d("Stato") = CInt(Lanterex.Enums.Documenti.Stato.Emesso) : d("NumeroParteNumerica") = 7 : d("Data") = New Date(2026, 3, 2)
                       d("DataTrasporto") = New Date(2026, 3, 2) : d("OraTrasporto") = New Date(2026, 3, 2, 9, 0, 0)
                       d("IdIVA1") = iva("Id") : d("IVA1Imponibile") = 100.0 : d("IVA1ImponibileLordo") = 100.0 : d("IVA1Imposta") = 22.0
                       d("TotaleMerce") = 100.0 : d("TotaleMerceScontata") = 100.0 : d("TotaleImponibile") = 100.0 : d("TotaleImposta") = 22.0 : d("TotaleFattura") = 122.0 : d("NettoAPagare") = 122.0
                       d.EndEdit()
                       Dim r = dp.GetData(DataKeys.Righe).AddNew()
                       r("IdDocumento") = d("Id") : r("Posizione") = 1 : r("Descrizione") = "Consulenza" : r("Quantità") = 1 : r("Prezzo") = 100.0
                       r("PrezzoNetto") = 100.0 : r("ImportoNetto") = 100.0 : r("IdCausaleIVA") = iva("Id") : r("IsRitenuta") = False
                       r.EndEdit()
                       dp.UpdateCompany(New DataKeys() {DataKeys.Preferenze, DataKeys.TipiDocumento, DataKeys.CausaliIVA, DataKeys.Nazioni, DataKeys.Anagrafiche, DataKeys.Documenti, DataKeys.Righe})
                       doc = dp.CompanyDataSet.Documenti.FindById(CInt(d("Id")))

                       SectionTests.Choose(s, Lanterex.Features.ExtendedList.FattureAccompagnatorie)
                       Console.WriteLine("DBG2 " & s.Main.GridEX.GetRows().Length & " " & s.Main.GridEX.SelectedDataRows().Length & " " & Ui.Field(Of Object)(s.Main, "mCurrentFeature").GetType().Name)
                       s.Main.cmdInviaFatturaElettronica.InvokeOnClick()
                   End Sub)
            Console.WriteLine("DBG " & String.Join(" | ", Ui.Messages))
            Ui.WaitFor(Function() Not doc.IsIdentificativoSdiNull)
            Assert.True(File.Exists(Path.Combine(sdiFolder, "inviate", doc.IdentificativoSdi & ".xml")))
            Assert.Equal(CInt(Global.FatturaElettronica.WebService.Core.SdiResultStatus.PresoInCarico), doc.StatoSdi)
        End Using
    End Sub

End Class
