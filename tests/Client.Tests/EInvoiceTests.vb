Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Tools

''' <summary>The e-invoice commands of the main window's Operazioni bar, and its Excel export.</summary>
Public Class EInvoiceTests

    <Fact>
    Public Sub SendCommand_UploadsTheSelectedInvoiceWithAnEnabledKey()
        Dim s = ClientSession.Current
        Dim sdiFolder = Path.Combine(s.Folder, "sdi")
        ' The exchange server runs on a fixed local address with its files under the session
        ' folder; the key enabled here is the same one set as SdiApiKey below.
        Using sdi As New SdiServer.SdiServer("http://127.0.0.1:8732/", sdiFolder) ' the program's default exchange address (SdiAddressBase)
            sdi.Start()
            sdi.EnableKey("chiave-client-0001")
            ' doc is declared outside Ui.Run so the wait and the assertions after the block can
            ' read the invoice row.
            Dim doc As companyDataSet.DocumentiRow = Nothing
            Ui.Run(Sub()
                       ' The sales invoices' list opened while empty, then the invoice comes in beside it.
                       SectionTests.Choose(s, Lanterex.Features.ExtendedList.FattureAccompagnatorie)
                       Assert.Equal(0, s.Main.GridEX.RowCount)
                       Dim dp = GenericTools.DataProvider
                       Dim p = GenericTools.Preferenze()
                       ' The preferences carry the seller's identity, its registered office and
                       ' the API key matching the one enabled on the server; SdiExportAsPdf is
                       ' turned off.
                       p.RagioneSociale1 = "Azienda di prova" : p.IsPersonaGiuridica = True : p.PartitaIVA = "01234567897" : p.CodiceFiscale = "01234567897"
                       p.SedeLegaleIndirizzo = "Via Roma 10" : p.SedeLegaleCAP = "40100" : p.SedeLegaleLocalità = "Bologna" : p.SedeLegaleProvincia = "BO"
                       p.SdiExportAsPdf = False : p.SdiApiKey = "chiave-client-0001"
                       Dim tipo = CInt(Lanterex.Enums.Documenti.Tipo.FatturaAccompagnatoria)
                       ' The document type is added only when no row with its Id exists, so an
                       ' existing one is not duplicated.
                       If dp.GetData(DataKeys.TipiDocumento).Table.Select("Id = " & tipo).Length = 0 Then
                           Dim t = dp.GetData(DataKeys.TipiDocumento).AddNew() : t("Id") = tipo : t("Nome") = "Fattura" : t.EndEdit()
                       End If
                       Dim iva = dp.GetData(DataKeys.CausaliIVA).AddNew()
                       ' There is a single 22% VAT cause: 100 taxable at rate 0.22 gives the 22 of
                       ' tax and the 122 total set on the document.
                       iva("Codice") = "22" : iva("Nome") = "IVA 22%" : iva("Aliquota") = 0.22 : iva("IsSplitPayment") = False : iva("IsIntracomunitaria") = False : iva("IsNonImponibile") = False
                       iva.EndEdit()
                       Dim modo = dp.GetData(DataKeys.ModalitàPagamento).AddNew() : modo("Nome") = "Bonifico" : modo("CodicePagamentoPA") = "MP05" : modo("IsRiBa") = False : modo.EndEdit()
                       ' The payment is one instalment of a bank-transfer mode carrying the PA
                       ' payment code MP05.
                       Dim pag = dp.GetData(DataKeys.Pagamenti).AddNew() : pag("Nome") = "Bonifico 30 gg" : pag("IdModalitàPagamento") = modo("Id") : pag("Rate") = 1 : pag.EndEdit()
                       Dim naz = dp.GetData(DataKeys.Nazioni).AddNew() : naz("Nome") = "ITALIA" : naz.EndEdit()
                       Dim cli = dp.GetData(DataKeys.Anagrafiche).AddNew()
                       cli("RagioneSociale1") = "Costruzioni Bianchi Spa" : cli("IsPersonaGiuridica") = True : cli("IsCliente") = True : cli("IsAttivo") = True
                       cli("PartitaIVA") = "09876543217" : cli("CodiceFiscale") = "09876543217" : cli("Indirizzo") = "Via Emilia 5" : cli("CAP") = "41121"
                       ' The customer is an active company client linked to the nation row just
                       ' added, with an IndicePA value.
                       cli("Località") = "Modena" : cli("Provincia") = "MO" : cli("IdNazione") = naz("Id") : cli("IndicePA") = "KRRH6B9"
                       cli.EndEdit()
                       Dim d = dp.GetData(DataKeys.Documenti).AddNew()
                       ' The invoice is a sales document in the issued state, number 7, with its
                       ' type Id matching the row ensured above.
                       d("IdAnagrafica") = cli("Id") : d("IdTipoDocumento") = tipo : d("Classe") = CInt(Lanterex.Enums.Documenti.Classe.Vendite)
                       d("Stato") = CInt(Lanterex.Enums.Documenti.Stato.Emesso) : d("NumeroParteNumerica") = 7 : d("Data") = New Date(2026, 3, 2)
                       d("DataTrasporto") = New Date(2026, 3, 2) : d("OraTrasporto") = New Date(2026, 3, 2, 9, 0, 0)
                       d("IdPagamento") = pag("Id") : d("IdIVA1") = iva("Id") : d("IVA1Imponibile") = 100.0 : d("IVA1ImponibileLordo") = 100.0 : d("IVA1Imposta") = 22.0
                       d("TotaleMerce") = 100.0 : d("TotaleMerceScontata") = 100.0 : d("TotaleImponibile") = 100.0 : d("TotaleImposta") = 22.0 : d("TotaleFattura") = 122.0 : d("NettoAPagare") = 122.0
                       d.EndEdit()
                       Dim r = dp.GetData(DataKeys.Righe).AddNew()
                       ' One line of quantity 1 at 100 gives the 100 net amount, matching the
                       ' taxable on the document.
                       r("IdDocumento") = d("Id") : r("Posizione") = 1 : r("Descrizione") = "Consulenza" : r("Quantità") = 1 : r("Prezzo") = 100.0
                       r("PrezzoNetto") = 100.0 : r("ImportoNetto") = 100.0 : r("IdCausaleIVA") = iva("Id") : r("IsRitenuta") = False
                       r.EndEdit()
                       Dim sc = dp.GetData(DataKeys.Scadenze).AddNew()
                       ' A single customer collection of 122, the full invoice total, matches the
                       ' one instalment of the payment.
                       sc("IdDocumento") = d("Id") : sc("IdAnagrafica") = cli("Id") : sc("TipoScadenza") = CInt(Lanterex.Enums.Scadenze.Tipo.IncassoCliente) : sc("DocumentoNumeroParteNumerica") = 7
                       sc("DocumentoData") = d("Data") : sc("DataScadenza") = New Date(2026, 4, 1) : sc("Importo") = 122.0
                       sc.EndEdit()
                       ' Every table touched is saved in one UpdateCompany call, listed with each
                       ' referenced table ahead of those that point to it.
                       dp.UpdateCompany(New DataKeys() {DataKeys.Preferenze, DataKeys.TipiDocumento, DataKeys.CausaliIVA, DataKeys.ModalitàPagamento, DataKeys.Pagamenti, DataKeys.Nazioni,
                                                        DataKeys.Anagrafiche, DataKeys.Documenti, DataKeys.Righe, DataKeys.Scadenze})
                       ' the company's e-invoice template: its tax regime and last send counter
                       Dim templates = Lanterex.Tools.FatturaElettronica.FatturaElettronica.PathFattureElettronicheClienti()
                       ' The template is written into the folder that
                       ' PathFattureElettronicheClienti returns, after creating that folder if it
                       ' is missing.
                       Directory.CreateDirectory(templates)
                       File.WriteAllText(Path.Combine(templates, "template.xml"), "<?xml version=""1.0"" encoding=""utf-8""?><p:FatturaElettronica versione=""FPR12"" xmlns:p=""http://ivaservizi.agenziaentrate.gov.it/docs/xsd/fatture/v1.2"">" &
                           "<FatturaElettronicaHeader><DatiTrasmissione><IdTrasmittente><IdPaese>IT</IdPaese></IdTrasmittente><ProgressivoInvio>1</ProgressivoInvio></DatiTrasmissione>" &
                           "<CedentePrestatore><DatiAnagrafici><RegimeFiscale>RF01</RegimeFiscale></DatiAnagrafici><Sede><NumeroCivico>10</NumeroCivico><Nazione>IT</Nazione></Sede></CedentePrestatore></FatturaElettronicaHeader></p:FatturaElettronica>")
                       ' The typed row is looked up by Id so that its SDI columns, filled by the
                       ' send, can be read after Ui.Run returns.
                       doc = dp.CompanyDataSet.Documenti.FindById(CInt(d("Id")))

                       ' Choosing the section again lists the saved invoice, which the send
                       ' command then takes as the selected one.
                       SectionTests.Choose(s, Lanterex.Features.ExtendedList.FattureAccompagnatorie)
                       s.Main.cmdInviaFatturaElettronica.InvokeOnClick()
                   End Sub)
            ' The send ends with its report, a modal window: the next steps come after it is closed.
            Ui.WaitFor(Function() Not doc.IsIdentificativoSdiNull AndAlso Not Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Modal))
            ' The server is expected to keep the received invoice under inviate, named by the
            ' identifier it handed back, and the stored status to be the integer of PresoInCarico.
            Assert.True(File.Exists(Path.Combine(sdiFolder, "inviate", doc.IdentificativoSdi & ".xml")))
            Assert.Equal(CInt(Global.FatturaElettronica.WebService.Core.SdiResultStatus.PresoInCarico), doc.StatoSdi)
        End Using
    End Sub

    <Fact>
    Public Sub InvoiceSectionsChosen_ImportaAndScaricaAreEnabledBesideTheExport()
        Dim s = ClientSession.Current
        Ui.Run(Sub()
                   ' Both a sales and a supplier invoice section are checked. Each time, the four
                   ' Export sub-commands are read by key from the Operazioni bar and must be
                   ' enabled.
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

''' <summary>The year selector of the main window filters the general journal by its year.</summary>
Public Class YearSelectorTests

    <Fact>
    Public Sub YearChosen_JournalListsThatYearOnly()
        Dim s = ClientSession.Current
        Ui.Run(Sub()
                   SectionTests.Choose(s, Lanterex.Features.ExtendedList.TAG_LibroGiornale)
                   ' Setting the year is expected to filter the journal's DataView from the first
                   ' of January to the thirty-first of December of that year. Both bounds are
                   ' included, written as DataView # date literals with the month first.
                   s.Main.cmdYear.Value = 2025
                   ' Ui.Field reads the main window's mCurrentFeature field by name, giving the
                   ' feature whose DataSource the filter is set on.
                   Dim journal = Ui.Field(Of Lanterex.Features.Feature)(s.Main, "mCurrentFeature")
                   Assert.Equal("DataRegistrazione >= #1/1/2025# AND DataRegistrazione <= #12/31/2025#", CType(journal.DataSource, DataView).RowFilter)
               End Sub)
    End Sub

End Class
