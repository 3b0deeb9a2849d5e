Imports System.Globalization
Imports System.Reflection
Imports System.Xml.Linq
Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Tools
Imports FatturaElettronica.WebService.Core
Imports LFE = Lanterex.Tools.FatturaElettronica.FatturaElettronica

''' <summary>
''' The electronic invoice jobs of the program (part 002's Tools/FatturaElettronica, as the main
''' window's e-invoice commands call them): export, import, upload and download through the
''' exchange service replacement.
''' </summary>
<Collection("Company")>
Public Class FatturaElettronicaTests

    ''' <summary>
    ''' The shared fixture from the "Company" collection: data, folders, the exchange service
    ''' replacement and the API key.
    ''' </summary>
    Private ReadOnly C As Company

    Public Sub New(company As Company)
        C = company
    End Sub

    ''' <summary>
    ''' The export and upload jobs take an array of documents. This wraps a single row in one.
    ''' </summary>
    Private Shared Function Docs(doc As companyDataSet.DocumentiRow) As companyDataSet.DocumentiRow()
        Return New companyDataSet.DocumentiRow() {doc}
    End Function

    ''' <summary>
    ''' Walks child elements by unqualified name and returns Nothing at the first missing one, so a
    ''' failed assertion shows Nothing instead of throwing. The FatturaPA children carry no
    ''' namespace, unlike the root.
    ''' </summary>
    Private Shared Function V(e As XElement, ParamArray path() As String) As String
        For Each p In path
            e = e.Element(p)
            If e Is Nothing Then Return Nothing
        Next
        Return e.Value
    End Function

    ''' <summary>
    ''' Reads the last sending counter from the template in the customers' folder. A successful
    ''' export is expected to raise it by one.
    ''' </summary>
    Private Shared Function Progressivo() As Integer
        Dim t = XDocument.Load(Path.Combine(LFE.PathFattureElettronicheClienti(), "template.xml"))
        Return CInt(t.Root.Element("FatturaElettronicaHeader").Element("DatiTrasmissione").Element("ProgressivoInvio").Value)
    End Function

    ''' <summary>Exports as the Esporta command does, confirming the header dialog and the final message.</summary>
    Private Function Esporta(doc As companyDataSet.DocumentiRow) As Dialogs
        ' The header dialog is answered first, then the final OK. Seen is a plain list, so it can
        ' still be read after the Using block has stopped the timer.
        Dim answers As New Dialogs(Dialogs.ConfirmHeader(), Dialogs.Answer("OK"))
        Using answers
            LFE.Esporta(Docs(doc), -1)
        End Using
        ' the copy for sending by hand goes to the user's desktop
        If Not doc.IsXmlFileNameNull Then
            ' The desktop copy is deleted so repeated runs do not leave files behind. A refused
            ' export sets no file name and skips this check.
            Dim desktop = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), doc.XmlFileName)
            Assert.True(File.Exists(desktop))
            File.Delete(desktop)
        End If
        Return answers
    End Function

    <Fact>
    Public Sub EsportaWritesTheFatturaPAOfAnInvoiceWithTwoLinesAndCassaPrevidenziale()
        Dim doc = C.NuovaFattura()
        ' This is computed before the export, because the export rewrites the template's counter.
        Dim progressivoAtteso = Progressivo() + 1

        Dim answers = Esporta(doc)

        ' The name is "IT", the company's VAT number, an underscore and the new counter.
        Dim nome = "IT01234567897_" & progressivoAtteso & ".xml"
        Assert.Equal(nome, doc.XmlFileName)
        ' The final message names both the file and the desktop copy.
        Assert.Contains(answers.Seen, Function(s) s.Contains(nome) AndAlso s.Contains("Desktop"))
        Dim x = XDocument.Load(Path.Combine(LFE.PathFattureElettronicheClienti(), nome))
        Assert.Equal("FatturaElettronica", x.Root.Name.LocalName)
        Assert.Equal("FPR12", x.Root.Attribute("versione").Value)

        Dim h = x.Root.Element("FatturaElettronicaHeader")
        Assert.Equal(progressivoAtteso.ToString(), V(h, "DatiTrasmissione", "ProgressivoInvio"))
        Assert.Equal("KRRH6B9", V(h, "DatiTrasmissione", "CodiceDestinatario"))
        Assert.Equal("01234567897", V(h, "CedentePrestatore", "DatiAnagrafici", "IdFiscaleIVA", "IdCodice"))
        Assert.Equal("Studio Tecnico Verdi Srl", V(h, "CedentePrestatore", "DatiAnagrafici", "Anagrafica", "Denominazione"))
        Assert.Equal("RF01", V(h, "CedentePrestatore", "DatiAnagrafici", "RegimeFiscale"))
        Assert.Equal("Bologna", V(h, "CedentePrestatore", "Sede", "Comune"))
        Assert.Equal("09876543217", V(h, "CessionarioCommittente", "DatiAnagrafici", "IdFiscaleIVA", "IdCodice"))
        Assert.Equal("Costruzioni Bianchi Spa", V(h, "CessionarioCommittente", "DatiAnagrafici", "Anagrafica", "Denominazione"))
        Assert.Equal("41121", V(h, "CessionarioCommittente", "Sede", "CAP"))

        Dim b = x.Root.Element("FatturaElettronicaBody")
        Dim dgd = b.Element("DatiGenerali").Element("DatiGeneraliDocumento")
        Assert.Equal("TD01", V(dgd, "TipoDocumento"))
        Assert.Equal("2024-03-15", V(dgd, "Data"))
        Assert.Equal(doc.Numero, V(dgd, "Numero"))
        ' The total is 300.00 of lines, plus the 12.00 contribution, giving 312.00 taxable; adding
        ' 68.64 VAT at 22% gives 380.64.
        Assert.Equal("380.64", V(dgd, "ImportoTotaleDocumento"))
        Assert.Equal("TC04", V(dgd, "DatiCassaPrevidenziale", "TipoCassa"))
        Assert.Equal("4.00", V(dgd, "DatiCassaPrevidenziale", "AlCassa"))
        ' The contribution 12.00 is 4% of the 300.00 line total.
        Assert.Equal("12.00", V(dgd, "DatiCassaPrevidenziale", "ImportoContributoCassa"))
        Assert.Equal("22.00", V(dgd, "DatiCassaPrevidenziale", "AliquotaIVA"))

        Dim linee = b.Element("DatiBeniServizi").Elements("DettaglioLinee").ToList()
        Assert.Equal(2, linee.Count)
        ' The first line is 2 × 50.00 = 100.00, with its article code under CodiceValore.
        Assert.Equal({"Consulenza strutturale", "2.00", "50.00", "100.00", "22.00", "CONS"},
                     {V(linee(0), "Descrizione"), V(linee(0), "Quantita"), V(linee(0), "PrezzoUnitario"), V(linee(0), "PrezzoTotale"), V(linee(0), "AliquotaIVA"), V(linee(0), "CodiceArticolo", "CodiceValore")})
        Assert.Equal({"Progetto esecutivo", "1.00", "200.00", "200.00"},
                     {V(linee(1), "Descrizione"), V(linee(1), "Quantita"), V(linee(1), "PrezzoUnitario"), V(linee(1), "PrezzoTotale")})
        ' A single summary line, because the lines and the contribution share the 22% rate.
        Dim riepilogo = b.Element("DatiBeniServizi").Elements("DatiRiepilogo").Single()
        Assert.Equal({"22.00", "312.00", "68.64", "I"},
                     {V(riepilogo, "AliquotaIVA"), V(riepilogo, "ImponibileImporto"), V(riepilogo, "Imposta"), V(riepilogo, "EsigibilitaIVA")})

        Dim pagamento = b.Element("DatiPagamento")
        Assert.Equal("TP02", V(pagamento, "CondizioniPagamento"))
        ' The single payment detail carries the whole document total and the IBAN of the invoice's
        ' bank.
        Assert.Equal({"MP05", "2024-04-14", "380.64", "IT60X0542811101000000123456"},
                     {V(pagamento, "DettaglioPagamento", "ModalitaPagamento"), V(pagamento, "DettaglioPagamento", "DataScadenzaPagamento"),
                      V(pagamento, "DettaglioPagamento", "ImportoPagamento"), V(pagamento, "DettaglioPagamento", "IBAN")})

        ' the export is logged for the document, and the template keeps the new counter
        Assert.Single(C.Data.FattureElettroniche.Select(String.Format("IdDocumento = {0} AND ProgressivoInvio = '{1}'", doc.Id, progressivoAtteso)))
        ' Progressivo reloads the template from disk, so this checks the saved file rather than
        ' memory.
        Assert.Equal(progressivoAtteso, Progressivo())
    End Sub

    <Fact>
    Public Sub ImportaBringsAnInvoiceFileInAsAPurchaseDocumentOfItsSupplier()
        ' The test exports a sales invoice and re-imports that same file as a purchase, so the
        ' company's own seller data becomes the supplier.
        Dim venduta = C.NuovaFattura()
        Esporta(venduta)
        Dim file = Path.Combine(LFE.PathFattureElettronicheClienti(), venduta.XmlFileName)

        ' the main window is open behind the import, as when the command runs
        Using main As New Form() With {.Text = "Lanterex"}
            ' The main window is shown before the import starts.
            main.Show()
            ' the file is addressed to the customer, not to this company: the user goes on anyway
            Dim answers As New Dialogs(Dialogs.ChooseFile(file), Dialogs.Answer("Yes"), Dialogs.ReadReport())
            Using answers
                LFE.Importa()
            End Using
            Assert.Contains(answers.Seen, Function(s) s.Contains("non corrisponde alla Partita IVA dell'azienda"))
            Assert.Contains("file accettato per importazione", answers.Seen)
        End Using

        ' The purchase is found by its file name among rows that are not deleted. Single fails if
        ' the same file was imported twice.
        Dim doc = C.Data.Documenti.Where(Function(d) d.RowState <> DataRowState.Deleted AndAlso d.Classe = 2 AndAlso Not d.IsXmlFileNameNull AndAlso d.XmlFileName = venduta.XmlFileName).Single()
        Assert.Equal(CInt(Lanterex.Enums.Documenti.Tipo.FatturaAccompagnatoriaFornitore), doc.IdTipoDocumento)
        Assert.Equal(venduta.NumeroParteNumerica, doc.NumeroParteNumerica)
        Assert.Equal(New Date(2024, 3, 15), doc.Data)
        Assert.Equal(380.64, doc.TotaleFattura, 2)
        Assert.Equal(312.0, doc.TotaleImponibile, 2)
        Assert.Equal(68.64, doc.TotaleImposta, 2)
        ' TotaleMerce is 100 + 200 of lines. It excludes the contribution that is counted in the
        ' 312 taxable.
        Assert.Equal(300.0, doc.TotaleMerce, 2)
        Assert.Equal(C.IdIVA22, doc.IdIVA1)
        Assert.Equal(312.0, doc.IVA1Imponibile, 2)
        Assert.Equal("Cassa ingegneri e architetti", doc.CassaPrevidenzialeNome)
        ' Stored as the fraction 0.04 for the file's AlCassa 4.00.
        Assert.Equal(0.04, doc.CassaPrevidenziale, 4)
        Assert.Equal(12.0, doc.CassaPrevidenzialeImporto, 2)
        Assert.Equal("IT60X0542811101000000123456", doc.BancaIBAN)

        ' the supplier is the file's seller, added as an active supplier
        Dim fornitore = doc.AnagraficheRowByFK_Anagrafiche_Documenti
        Assert.Equal("Studio Tecnico Verdi Srl", fornitore.RagioneSociale1)
        ' The supplier's VAT number is stored with its country prefix, unlike the file's IdCodice.
        Assert.Equal("IT01234567897", fornitore.PartitaIVA)
        Assert.True(fornitore.IsFornitore)

        ' The lines are ordered by Posizione, because the relation returns them in no guaranteed
        ' order.
        Dim righe = doc.GetRigheRowsByFK_Documenti_Righe().OrderBy(Function(r) r.Posizione).ToList()
        Assert.Equal({"Consulenza strutturale", "Progetto esecutivo"}, righe.Select(Function(r) r.Descrizione).ToArray())
        Assert.Equal({100.0, 200.0}, righe.Select(Function(r) r.ImportoNetto).ToArray())
        Assert.Equal("CONS", righe(0).CodiceArticolo)
        Dim scadenza = doc.GetScadenzeRows().Single()
        Assert.Equal(New Date(2024, 4, 14), scadenza.DataScadenza)
        Assert.Equal(380.64, scadenza.Importo, 2)
        Assert.Equal(CInt(Lanterex.Enums.Scadenze.Tipo.PagamentoFornitore), scadenza.TipoScadenza)
        ' The imported file is also copied to the suppliers' folder under its own name.
        Assert.True(IO.File.Exists(Path.Combine(LFE.PathFattureElettronicheFornitori(), venduta.XmlFileName)))
    End Sub

    ''' <summary>
    ''' A minimal supplier invoice addressed to the company's VAT number, with one line of 10 × 5.00
    ''' = 50.00, VAT 11.00 at 22% and a total of 61.00. Its document number F-88 is what the
    ''' download test looks for.
    ''' </summary>
    Private Const FatturaFornitore As String =
        "<?xml version=""1.0"" encoding=""utf-8""?><p:FatturaElettronica versione=""FPR12"" xmlns:p=""http://ivaservizi.agenziaentrate.gov.it/docs/xsd/fatture/v1.2"">" &
        "<FatturaElettronicaHeader><DatiTrasmissione><IdTrasmittente><IdPaese>IT</IdPaese><IdCodice>11111111115</IdCodice></IdTrasmittente><ProgressivoInvio>7</ProgressivoInvio>" &
        "<FormatoTrasmissione>FPR12</FormatoTrasmissione><CodiceDestinatario>0000000</CodiceDestinatario></DatiTrasmissione>" &
        "<CedentePrestatore><DatiAnagrafici><IdFiscaleIVA><IdPaese>IT</IdPaese><IdCodice>11111111115</IdCodice></IdFiscaleIVA><Anagrafica><Denominazione>Forniture Rossi Srl</Denominazione></Anagrafica>" &
        "<RegimeFiscale>RF01</RegimeFiscale></DatiAnagrafici><Sede><Indirizzo>Via Po</Indirizzo><NumeroCivico>3</NumeroCivico><CAP>10121</CAP><Comune>Torino</Comune><Provincia>TO</Provincia><Nazione>IT</Nazione></Sede></CedentePrestatore>" &
        "<CessionarioCommittente><DatiAnagrafici><IdFiscaleIVA><IdPaese>IT</IdPaese><IdCodice>01234567897</IdCodice></IdFiscaleIVA><Anagrafica><Denominazione>Studio Tecnico Verdi Srl</Denominazione></Anagrafica></DatiAnagrafici>" &
        "<Sede><Indirizzo>Via Roma 10</Indirizzo><CAP>40100</CAP><Comune>Bologna</Comune><Nazione>IT</Nazione></Sede></CessionarioCommittente></FatturaElettronicaHeader>" &
        "<FatturaElettronicaBody><DatiGenerali><DatiGeneraliDocumento><TipoDocumento>TD01</TipoDocumento><Divisa>EUR</Divisa><Data>2024-03-20</Data><Numero>F-88</Numero>" &
        "<ImportoTotaleDocumento>61.00</ImportoTotaleDocumento></DatiGeneraliDocumento></DatiGenerali><DatiBeniServizi>" &
        "<DettaglioLinee><NumeroLinea>1</NumeroLinea><Descrizione>Toner</Descrizione><Quantita>10.00</Quantita><PrezzoUnitario>5.00</PrezzoUnitario><PrezzoTotale>50.00</PrezzoTotale><AliquotaIVA>22.00</AliquotaIVA></DettaglioLinee>" &
        "<DatiRiepilogo><AliquotaIVA>22.00</AliquotaIVA><ImponibileImporto>50.00</ImponibileImporto><Imposta>11.00</Imposta><EsigibilitaIVA>I</EsigibilitaIVA></DatiRiepilogo></DatiBeniServizi>" &
        "</FatturaElettronicaBody></p:FatturaElettronica>"

    <Fact>
    Public Sub UploadSendsTheInvoiceAndDownloadBringsBackItsStateAndTheSuppliersInvoices()
        ' the company's key is enabled at the exchange service (the service is paid for)
        C.Sdi.EnableKey(Company.ApiKey)
        ' A fresh invoice, so its SDI status and identifier start out empty.
        Dim doc = C.NuovaFattura()

        ' Confirms the header, then reads the report window that the upload opens.
        Dim answers As New Dialogs(Dialogs.ConfirmHeader(), Dialogs.ReadReport())
        Using answers
            ' The Dialogs timer is a Windows Forms timer and needs a running message loop, so the
            ' job and the answers are handed to OnMessageLoop together.
            Company.OnMessageLoop(Sub() LFE.Upload(Docs(doc), -1), answers)
        End Using
        ' On acceptance the document gets the status and identifier, and the sent file is stored
        ' under "inviate" named by that identifier.
        Assert.Equal(CInt(SdiResultStatus.PresoInCarico), doc.StatoSdi)
        Dim identificativo = doc.IdentificativoSdi
        Assert.True(File.Exists(Path.Combine(C.SdiFolder, "inviate", identificativo & ".xml")))
        Assert.Contains(answers.Seen, Function(s) s.Contains("preso in carico") AndAlso s.Contains(identificativo))

        ' the service delivers the invoice and receives one from a supplier
        C.Sdi.AggiungiStato(identificativo, SdiResultStatus.Consegnato, "Fattura consegnata al destinatario.")
        ' The received file name uses the seller's VAT number and a five-digit form of the file's
        ' ProgressivoInvio 7.
        File.WriteAllText(Path.Combine(C.SdiFolder, "ricevute", "IT11111111115_00007.xml"), FatturaFornitore)

        ' A new Dialogs object is needed for each job, because the earlier object's steps have all
        ' been used.
        answers = New Dialogs(Dialogs.ReadReport())
        Using answers
            Company.OnMessageLoop(Sub() LFE.Download(), answers)
        End Using
        Assert.Contains(answers.Seen, Function(s) s.Contains(doc.Numero) AndAlso s.Contains("consegnato"))
        Assert.Contains("Scaricate 1 fatture", answers.Seen)
        Assert.Equal(CInt(SdiResultStatus.Consegnato), doc.StatoSdi)
        Assert.Contains("consegnata", doc.DescrizioneStatoSdi)
        Assert.False(doc.IsDataConsegnaSdiNull)
        ' The time of the last download is kept in the preferences.
        Assert.False(GenericTools.Preferenze().IsSdiUltimoDownloadNull)

        Dim ricevuta = C.Data.Documenti.Where(Function(d) d.RowState <> DataRowState.Deleted AndAlso d.Classe = 2 AndAlso Not d.IsNumeroParteTestoNull AndAlso d.NumeroParteTesto = "F-88").Single()
        ' The identifier of a received invoice comes from the ".sdi" file beside it, trimmed.
        Assert.Equal(File.ReadAllText(Path.Combine(C.SdiFolder, "ricevute", "IT11111111115_00007.xml.sdi")).Trim(), ricevuta.IdentificativoSdi)
        Assert.Equal(61.0, ricevuta.TotaleFattura, 2)
        Assert.Equal("Forniture Rossi Srl", ricevuta.AnagraficheRowByFK_Anagrafiche_Documenti.RagioneSociale1)

        ' a second download finds nothing new and imports nothing twice
        answers = New Dialogs(Dialogs.ReadReport())
        Using answers
            Company.OnMessageLoop(Sub() LFE.Download(), answers)
        End Using
        ' This filter omits Classe, so any copy of F-88 under any class would make Single fail.
        Assert.Single(C.Data.Documenti.Where(Function(d) d.RowState <> DataRowState.Deleted AndAlso Not d.IsNumeroParteTestoNull AndAlso d.NumeroParteTesto = "F-88"))
    End Sub

    <Fact>
    Public Sub UploadWithAKeyTheServiceHasNotEnabledIsRefusedAndLeavesTheDocumentUnsent()
        ' The preferences row is changed in place. The Finally block puts the fixture key back so
        ' the other tests in the collection still upload.
        Dim p = GenericTools.Preferenze()
        p.SdiApiKey = "chiave-mai-abilitata"
        Try
            Dim doc = C.NuovaFattura()
            ' The sent files are counted first, so the check below shows that no new file was
            ' added.
            Dim inviate = Directory.GetFiles(Path.Combine(C.SdiFolder, "inviate"), "*.xml").Length

            Dim answers As New Dialogs(Dialogs.ConfirmHeader(), Dialogs.ReadReport())
            Using answers
                Company.OnMessageLoop(Sub() LFE.Upload(Docs(doc), -1), answers)
            End Using

            ' The report shows the HTTP refusal, the activation key message and the service's own
            ' text.
            Assert.Contains(answers.Seen, Function(s) s.Contains("Risposta ricevuta: Forbidden"))
            Assert.Contains(answers.Seen, Function(s) s.Contains("Chiave di attivazione"))
            Assert.Contains(answers.Seen, Function(s) s.StartsWith("utente non abilitato"))
            ' A refused upload leaves both the status and the identifier unset.
            Assert.True(doc.IsStatoSdiNull)
            Assert.True(doc.IsIdentificativoSdiNull)
            Assert.Equal(inviate, Directory.GetFiles(Path.Combine(C.SdiFolder, "inviate"), "*.xml").Length)
        Finally
            p.SdiApiKey = Company.ApiKey
        End Try
    End Sub

    <Fact>
    Public Sub EsportaRefusesACustomerWithNeitherVatNumberNorTaxCode()
        ' The customer gets address data but neither a VAT number nor a tax code.
        Dim cliente = GenericTools.DataProvider.GetData(DataKeys.Anagrafiche).AddNew()
        cliente("RagioneSociale1") = "Cliente Senza Codici"
        cliente("IsPersonaGiuridica") = True
        cliente("IsCliente") = True
        cliente("Indirizzo") = "Via Verdi 1"
        cliente("CAP") = "20121"
        cliente("Località") = "Milano"
        cliente("IndicePA") = "0000000"
        cliente.EndEdit()
        GenericTools.DataProvider.UpdateCompany(DataKeys.Anagrafiche)
        Dim doc = C.NuovaFattura(CInt(cliente("Id")))

        ' The header dialog stays open, so ConfirmHeader records its error list and cancels.
        Dim answers = Esporta(doc)

        ' The recorded error list must contain this code.
        Assert.Contains(answers.Seen, Function(s) s.Contains("00417"))
        ' No file name and no log row are recorded, which is why Esporta skipped the desktop
        ' check.
        Assert.True(doc.IsXmlFileNameNull)
        Assert.Empty(C.Data.FattureElettroniche.Select("IdDocumento = " & doc.Id))
    End Sub

    <Fact>
    Public Sub UploadOfADocumentAlreadyExportedStopsWhenTheUserDoesNotConfirm()
        ' The key is enabled so that only the user's answer can stop the upload.
        C.Sdi.EnableKey(Company.ApiKey)
        Dim doc = C.NuovaFattura()
        ' Exporting first gives the document a file name, and the upload then asks whether to go
        ' on.
        Esporta(doc)
        Dim inviate = Directory.GetFiles(Path.Combine(C.SdiFolder, "inviate"), "*.xml").Length

        ' The single step answers No to the already-exported question. Any further dialog would be
        ' recorded as unexpected.
        Dim answers As New Dialogs(Dialogs.Answer("No"))
        Using answers
            Company.OnMessageLoop(Sub() LFE.Upload(Docs(doc), -1), answers)
        End Using

        Assert.Contains(answers.Seen, Function(s) s.Contains("è già stato esportato"))
        ' Declining leaves the status unset, and no file is added under "inviate".
        Assert.True(doc.IsStatoSdiNull)
        Assert.Equal(inviate, Directory.GetFiles(Path.Combine(C.SdiFolder, "inviate"), "*.xml").Length)
    End Sub

End Class
