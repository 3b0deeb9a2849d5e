Imports System.Threading
Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Tools

''' <summary>
''' A data folder made by the program's maintenance with one company, active in the program
''' (GenericTools.DataProvider), holding what an invoice needs: the company's data, a customer, a
''' payment with its method, the 22% VAT cause and the invoice document type. The exchange
''' service replacement listens on the address of the program's setting, over its own folder.
''' </summary>
Public Class Company
    Implements IDisposable

    ''' <summary>
    ''' This value is written to the company's SdiApiKey preference. It is public so tests can use
    ''' the same key.
    ''' </summary>
    Public Const ApiKey As String = "chiave-di-prova-0001"
    ''' <summary>
    ''' The loopback address the SdiServer below listens on.
    ''' </summary>
    Public Const SdiAddress As String = "http://127.0.0.1:8732/"

    Public ReadOnly Folder As String
    Public ReadOnly SdiFolder As String
    Public ReadOnly Sdi As SdiServer.SdiServer
    Public ReadOnly IdCliente As Integer
    Public ReadOnly IdPagamento As Integer
    Public ReadOnly IdIVA22 As Integer
    ''' <summary>
    ''' NuovaFattura increments this before using it, so invoices are numbered 101, 102 and so on,
    ''' each unique within the fixture.
    ''' </summary>
    Private mNumero As Integer = 100

    Public Sub New()
        ' NewDataFolder returns Connection.DatabasePath after enabling the connection, and
        ' everything below uses that path.
        Folder = NewDataFolder()
        Dim id As Integer
        Using dp As New DataProvider(Folder)
            AnsweringDialogs(Sub() dp.DoMaintenance(Nothing))
            ' Maintenance must build the databases before NewCompany can add the company. Both run
            ' on one provider, which is disposed before the company is opened.
            id = dp.NewCompany("Studio Tecnico Verdi Srl")
        End Using
        ' This provider is not disposed here. It stays as the program's global
        ' GenericTools.DataProvider until Dispose clears it, and Data and NuovaFattura read
        ' through it.
        Dim provider As New DataProvider(Folder, id)
        GenericTools.DataProvider = provider

        ' Preferenze(0) is edited in place. UpdateCompany below saves it together with the other
        ' tables.
        Dim p = provider.CompanyDataSet.Preferenze(0)
        p.RagioneSociale1 = "Studio Tecnico Verdi Srl"
        p.IsPersonaGiuridica = True
        p.PartitaIVA = "01234567897"
        p.CodiceFiscale = "01234567897"
        p.SedeLegaleIndirizzo = "Via Roma 10"
        p.SedeLegaleCAP = "40100"
        p.SedeLegaleLocalità = "Bologna"
        p.SedeLegaleProvincia = "BO"
        p.Email = "info@studioverdi.example"
        p.REA = "BO-123456"
        p.SIA = "A1B2C"
        p.LiquidazioneIVA = 1
        p.SdiExportAsPdf = False
        p.SdiApiKey = ApiKey

        ' the document types of the invoices issued and of the ones received
        For Each t In {Lanterex.Enums.Documenti.Tipo.FatturaAccompagnatoria, Lanterex.Enums.Documenti.Tipo.FatturaAccompagnatoriaFornitore,
                       Lanterex.Enums.Documenti.Tipo.FatturaDifferitaFornitore, Lanterex.Enums.Documenti.Tipo.FatturaProfessionistaFornitore}
            ' Types that already exist are skipped so a duplicate Id is never added. The check
            ' uses Table.Select, so a filter on the view cannot hide a row that is already there.
            If provider.GetData(DataKeys.TipiDocumento).Table.Select("Id = " & CInt(t)).Length > 0 Then Continue For
            Dim tipo = provider.GetData(DataKeys.TipiDocumento).AddNew()
            tipo("Id") = CInt(t)
            tipo("Nome") = t.ToString()
            tipo.EndEdit()
        Next

        Dim iva = provider.GetData(DataKeys.CausaliIVA).AddNew()
        iva("Codice") = "22"
        iva("Nome") = "IVA 22%"
        ' The rate is stored as a fraction: 0.22 for 22%.
        iva("Aliquota") = 0.22
        iva("IsSplitPayment") = False
        iva("IsIntracomunitaria") = False
        iva("IsNonImponibile") = False
        iva.EndEdit()
        ' The Id is read after EndEdit, once the row is committed to its table.
        IdIVA22 = CInt(iva("Id"))

        Dim modalita = provider.GetData(DataKeys.ModalitàPagamento).AddNew()
        modalita("Nome") = "Bonifico"
        ' MP05 is the bank-transfer payment code of the Italian e-invoice format.
        modalita("CodicePagamentoPA") = "MP05"
        modalita("IsRiBa") = False
        modalita.EndEdit()

        Dim pagamento = provider.GetData(DataKeys.Pagamenti).AddNew()
        pagamento("Nome") = "Bonifico 30 gg"
        ' The payment points at the method just added.
        pagamento("IdModalitàPagamento") = modalita("Id")
        pagamento("Rate") = 1
        pagamento.EndEdit()
        IdPagamento = CInt(pagamento("Id"))

        ' The nation row gives the customer an IdNazione to point at.
        Dim nazione = provider.GetData(DataKeys.Nazioni).AddNew()
        nazione("Nome") = "ITALIA"
        nazione.EndEdit()

        Dim cliente = provider.GetData(DataKeys.Anagrafiche).AddNew()
        cliente("RagioneSociale1") = "Costruzioni Bianchi Spa"
        cliente("IsPersonaGiuridica") = True
        cliente("IsCliente") = True
        cliente("IsAttivo") = True
        cliente("PartitaIVA") = "09876543217"
        cliente("CodiceFiscale") = "09876543217"
        cliente("Indirizzo") = "Via Emilia 5"
        cliente("CAP") = "41121"
        cliente("Località") = "Modena"
        cliente("Provincia") = "MO"
        cliente("IdNazione") = nazione("Id")
        cliente("IndicePA") = "KRRH6B9"
        cliente("BancaABI") = "03069"
        cliente("BancaCAB") = "12345"
        cliente("BancaCC") = "000000012345"
        cliente("BancaNome") = "Banca del Cliente"
        cliente.EndEdit()
        IdCliente = CInt(cliente("Id"))

        ' A single save covers every table touched above. Each table referenced by another appears
        ' before the table that points to it.
        provider.UpdateCompany(New DataKeys() {DataKeys.Preferenze, DataKeys.TipiDocumento, DataKeys.CausaliIVA, DataKeys.ModalitàPagamento,
                                               DataKeys.Pagamenti, DataKeys.Nazioni, DataKeys.Anagrafiche})

        ' the company's e-invoice template: fixed header data and the last send counter
        Directory.CreateDirectory(Lanterex.Tools.FatturaElettronica.FatturaElettronica.PathFattureElettronicheClienti())
        ' The folder is created first because WriteAllText does not create directories.
        ' ProgressivoInvio 41 is the last send counter, so the next send continues from it.
        File.WriteAllText(Path.Combine(Lanterex.Tools.FatturaElettronica.FatturaElettronica.PathFattureElettronicheClienti(), "template.xml"),
            "<?xml version=""1.0"" encoding=""utf-8""?><p:FatturaElettronica versione=""FPR12"" xmlns:p=""http://ivaservizi.agenziaentrate.gov.it/docs/xsd/fatture/v1.2"">" &
            "<FatturaElettronicaHeader><DatiTrasmissione><IdTrasmittente><IdPaese>IT</IdPaese></IdTrasmittente><ProgressivoInvio>41</ProgressivoInvio></DatiTrasmissione>" &
            "<CedentePrestatore><DatiAnagrafici><RegimeFiscale>RF01</RegimeFiscale></DatiAnagrafici><Sede><NumeroCivico>10</NumeroCivico><Nazione>IT</Nazione></Sede></CedentePrestatore>" &
            "</FatturaElettronicaHeader></p:FatturaElettronica>")

        ' The server's folder lives inside the data folder, so Dispose removes it along with the
        ' rest.
        SdiFolder = Path.Combine(Folder, "sdi")
        Sdi = New SdiServer.SdiServer(SdiAddress, SdiFolder)
        Sdi.Start()
    End Sub

    Public ReadOnly Property Data As companyDataSet
        Get
            Return GenericTools.DataProvider.CompanyDataSet
        End Get
    End Property

    ''' <summary>
    ''' A new issued invoice to the customer (or another party), saved: two lines, 2 x 50.00 and
    ''' 1 x 200.00 at 22%, the engineers' pension fund (TC04) at 4% = 12.00 taxed at 22%, so
    ''' taxable 312.00, VAT 68.64, total 380.64, one due date.
    ''' </summary>
    Public Function NuovaFattura(Optional idAnagrafica As Integer = 0, Optional dataDocumento As Date = Nothing) As companyDataSet.DocumentiRow
        ' Nothing on a Date is its minimum value, so leaving the argument out gives a fixed
        ' default date.
        If dataDocumento = Nothing Then dataDocumento = New Date(2024, 3, 15)
        Dim dp = GenericTools.DataProvider
        ' The number is incremented before use, so the first invoice is 101.
        mNumero += 1
        Dim d = dp.GetData(DataKeys.Documenti).AddNew()
        ' Zero means the fixture's own customer.
        d("IdAnagrafica") = If(idAnagrafica = 0, IdCliente, idAnagrafica)
        d("IdTipoDocumento") = CInt(Lanterex.Enums.Documenti.Tipo.FatturaAccompagnatoria)
        d("Classe") = CInt(Lanterex.Enums.Documenti.Classe.Vendite)
        d("Stato") = CInt(Lanterex.Enums.Documenti.Stato.Emesso)
        d("NumeroParteNumerica") = mNumero
        d("Data") = dataDocumento
        d("IdPagamento") = IdPagamento
        d("IdIVA1") = IdIVA22
        ' These figures are fixed to match the lines. Goods are 2 × 50 + 1 × 200 = 300; the fund
        ' adds 4% of 300 = 12; taxable is 312; VAT at 22% is 68.64; the total is 380.64.
        d("IVA1Imponibile") = 312.0
        d("IVA1ImponibileLordo") = 312.0
        d("IVA1Imposta") = 68.64
        d("CassaPrevidenzialeNome") = "Cassa ingegneri e architetti"
        d("CassaPrevidenziale") = 0.04
        d("CassaPrevidenzialeImporto") = 12.0
        d("IdIVACassaPrevidenziale") = IdIVA22
        d("TotaleMerce") = 300.0
        d("TotaleMerceScontata") = 300.0
        d("TotaleImponibile") = 312.0
        d("TotaleImposta") = 68.64
        d("TotaleFattura") = 380.64
        d("NettoAPagare") = 380.64
        d("BancaIBAN") = "IT60X0542811101000000123456"
        d.EndEdit()
        ' The Id is read after EndEdit and links the lines and the due date to this document.
        Dim id = CInt(d("Id"))

        Riga(id, 1, "Consulenza strutturale", "CONS", 2, 50)
        Riga(id, 2, "Progetto esecutivo", "PROG", 1, 200)

        ' There is one due date, for the whole 380.64, due 30 days after the document date.
        Dim s = dp.GetData(DataKeys.Scadenze).AddNew()
        s("IdDocumento") = id
        s("IdAnagrafica") = d("IdAnagrafica")
        s("TipoScadenza") = CInt(Lanterex.Enums.Scadenze.Tipo.IncassoCliente)
        s("DocumentoNumeroParteNumerica") = mNumero
        s("DocumentoData") = dataDocumento
        s("DataScadenza") = dataDocumento.AddDays(30)
        s("Importo") = 380.64
        s.EndEdit()

        ' The document is listed before its lines and due date, the two tables that point to it.
        dp.UpdateCompany(New DataKeys() {DataKeys.Documenti, DataKeys.Righe, DataKeys.Scadenze})
        ' The typed row is returned from the same dataset through FindById.
        Return Data.Documenti.FindById(id)
    End Function

    Private Sub Riga(idDocumento As Integer, posizione As Integer, descrizione As String, codice As String, quantita As Double, prezzo As Double)
        Dim r = GenericTools.DataProvider.GetData(DataKeys.Righe).AddNew()
        r("IdDocumento") = idDocumento
        r("Posizione") = posizione
        r("Descrizione") = descrizione
        r("CodiceArticolo") = codice
        r("Quantità") = quantita
        r("Prezzo") = prezzo
        r("PrezzoNetto") = prezzo
        ' 2 × 50 = 100 and 1 × 200 = 200, together the 300 of goods set on the document.
        r("ImportoNetto") = quantita * prezzo
        r("IdCausaleIVA") = IdIVA22
        r("IsRitenuta") = False
        r.EndEdit()
    End Sub

    ''' <summary>Runs a job of the program on the message loop: async jobs resume there.</summary>
    Public Shared Sub OnMessageLoop(job As Action, answers As Dialogs)
        ' The current context is saved and restored in Finally, so later code on this thread keeps
        ' the context it had.
        Dim previous = SynchronizationContext.Current
        ' With a WindowsFormsSynchronizationContext, awaits inside the job resume by posting to
        ' the message loop. Those continuations run only while the loop is pumped.
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Try
            job()
            ' Messages are pumped until the Dialogs object reports Done, so posted continuations
            ' and the dialogs it answers get to run.
            Dialogs.PumpUntil(Function() answers.Done)
        Finally
            SynchronizationContext.SetSynchronizationContext(previous)
        End Try
    End Sub

    ''' <summary>
    ''' The order here is: stop the server, clear the program's global provider, then delete the
    ''' folder, which also holds the server's folder.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Sdi.Dispose()
        GenericTools.DataProvider = Nothing
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
    End Sub

    ''' <summary>Points the program at a new empty folder and enables it, as the start-up does.</summary>
    Private Shared Function NewDataFolder() As String
        Dim programFolder = Path.GetDirectoryName(GetType(DataProvider).Assembly.Location)
        Dim folder = Path.Combine(Path.GetTempPath(), "lanterex-fe-" & Guid.NewGuid().ToString("N"))
        File.WriteAllText(Path.Combine(programFolder, "DataConnection.xml"),
                          "<?xml version=""1.0""?><DataConnection><DataPath>" & folder & "</DataPath></DataConnection>")
        Dim conn As New Connection()
        conn.EnableConnection()
        ' The path the enabled Connection reports is returned, not the string written into the
        ' XML.
        Return Connection.DatabasePath
    End Function

    ''' <summary>Closes the maintenance's message boxes, as a user pressing OK.</summary>
    Private Shared Sub AnsweringDialogs(action As Action)
        ' A Forms timer ticks on this thread, and it keeps ticking inside the modal loop of a
        ' message box, so the box can be closed while the action is blocked waiting for it.
        Using timer As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                           If f.Modal Then f.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
            timer.Stop()
        End Using
    End Sub
End Class

''' <summary>
''' One Company is shared by every test class in the "Company" collection, and those tests run
''' serially because they share the global GenericTools.DataProvider, the DataConnection.xml file
''' and the server's port.
''' </summary>
<CollectionDefinition("Company", DisableParallelization:=True)>
Public Class CompanyCollection
    Implements ICollectionFixture(Of Company)
End Class
