Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnagraficheDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnagraficheRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAnagraficheRow(ByVal parentNazioniRowByFK_Nazioni_Anagrafiche As NazioniRow, ByVal parentAreeGeograficheRowByFK_AreeGeografiche_Anagrafiche As AreeGeograficheRow, ByVal parentModelliRowByFK_Modelli_Anagrafiche As ModelliRow, ByVal parentValuteRowByFK_Valute_Anagrafiche As ValuteRow, ByVal parentIndirizziRowByFK_Indirizzi_Anagrafiche As IndirizziRow, ByVal IsAttivo As Boolean, ByVal IsCliente As Boolean, ByVal IsFornitore As Boolean, ByVal IsAgente As Boolean, ByVal IsVettore As Boolean, ByVal IsCapoArea As Boolean, ByVal Codice As String, ByVal DataInserimento As Date, ByVal BancaNome As String, ByVal BancaABI As String, ByVal BancaCAB As String, ByVal BancaCC As String, ByVal BancaCIN As String, ByVal BancaIBAN As String, ByVal CIN_EUR As String, ByVal CIN_Paese As String, ByVal Nominativo1Nome As String, ByVal Nominativo1Incarico As String, ByVal Nominativo1Telefono1 As String, ByVal Nominativo1Telefono2 As String, ByVal Nominativo1Fax As String, ByVal Nominativo1Email As String, ByVal Nominativo1Note As String, ByVal Nominativo2Nome As String, ByVal Nominativo2Incarico As String, ByVal Nominativo2Telefono1 As String, ByVal Nominativo2Telefono2 As String, ByVal Nominativo2Fax As String, ByVal Nominativo2Email As String, ByVal Nominativo2Note As String, ByVal RagioneSociale1 As String, ByVal RagioneSociale2 As String, ByVal Email As String, ByVal http As String, ByVal PartitaIVA As String, ByVal CodiceFiscale As String, ByVal IsPersonaGiuridica As Boolean, ByVal Indirizzo As String, ByVal Località As String, ByVal CAP As String, ByVal Provincia As String, ByVal Telefono1 As String, ByVal Telefono2 As String, ByVal Fax As String, ByVal Immagine As String, ByVal Username As String, ByVal Password As String, ByVal NoteImportanti As String, ByVal Note As String, ByVal IdPagamentoCliente As Integer, ByVal IdAgente As Integer, ByVal IdListinoCliente As Integer, ByVal IdCategoria As Integer, ByVal IdCapoArea As String, ByVal TimeStamp As Date, ByVal ContoCliente As String, ByVal ContoFornitore As String, ByVal CategoriaCliente As String, ByVal CategoriaFornitore As String, ByVal AgenteNome As String, ByVal CapoAreaNome As String, ByVal ContoClienteNonEsteso As String, ByVal ContoFornitoreNonEsteso As String, ByVal IdPagamentoFornitore As Integer, ByVal IdListinoFornitore As Integer, ByVal ScontoCliente As Double, ByVal IsElencoClientiFornitori As Boolean, ByVal Pec As String, ByVal IndicePA As String, ByVal BancaBIC As String, ByVal DichiarazioneIntento As String, ByVal RiferimentoAmministrazione As String) As AnagraficheRow
            Dim rowAnagraficheRow As AnagraficheRow = CType(Me.NewRow,AnagraficheRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, IsAttivo, IsCliente, IsFornitore, IsAgente, IsVettore, IsCapoArea, Codice, DataInserimento, BancaNome, BancaABI, BancaCAB, BancaCC, BancaCIN, BancaIBAN, CIN_EUR, CIN_Paese, Nominativo1Nome, Nominativo1Incarico, Nominativo1Telefono1, Nominativo1Telefono2, Nominativo1Fax, Nominativo1Email, Nominativo1Note, Nominativo2Nome, Nominativo2Incarico, Nominativo2Telefono1, Nominativo2Telefono2, Nominativo2Fax, Nominativo2Email, Nominativo2Note, RagioneSociale1, RagioneSociale2, Email, http, PartitaIVA, CodiceFiscale, IsPersonaGiuridica, Indirizzo, Località, CAP, Provincia, Telefono1, Telefono2, Fax, Immagine, Username, Password, NoteImportanti, Note, IdPagamentoCliente, IdAgente, IdListinoCliente, IdCategoria, IdCapoArea, TimeStamp, ContoCliente, ContoFornitore, CategoriaCliente, CategoriaFornitore, AgenteNome, CapoAreaNome, ContoClienteNonEsteso, ContoFornitoreNonEsteso, IdPagamentoFornitore, IdListinoFornitore, ScontoCliente, IsElencoClientiFornitori, Pec, IndicePA, BancaBIC, DichiarazioneIntento, RiferimentoAmministrazione}
            If (Not (parentNazioniRowByFK_Nazioni_Anagrafiche) Is Nothing) Then
                columnValuesArray(1) = parentNazioniRowByFK_Nazioni_Anagrafiche(0)
            End If
            If (Not (parentAreeGeograficheRowByFK_AreeGeografiche_Anagrafiche) Is Nothing) Then
                columnValuesArray(2) = parentAreeGeograficheRowByFK_AreeGeografiche_Anagrafiche(0)
            End If
            If (Not (parentModelliRowByFK_Modelli_Anagrafiche) Is Nothing) Then
                columnValuesArray(3) = parentModelliRowByFK_Modelli_Anagrafiche(0)
            End If
            If (Not (parentValuteRowByFK_Valute_Anagrafiche) Is Nothing) Then
                columnValuesArray(4) = parentValuteRowByFK_Valute_Anagrafiche(0)
            End If
            If (Not (parentIndirizziRowByFK_Indirizzi_Anagrafiche) Is Nothing) Then
                columnValuesArray(5) = parentIndirizziRowByFK_Indirizzi_Anagrafiche(0)
            End If
            rowAnagraficheRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnagraficheRow)
            Return rowAnagraficheRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAnagraficheRow(ByVal parentNazioniRowByFK_Nazioni_Anagrafiche As NazioniRow, ByVal parentAreeGeograficheRowByFK_AreeGeografiche_Anagrafiche As AreeGeograficheRow, ByVal parentModelliRowByFK_Modelli_Anagrafiche As ModelliRow, ByVal parentValuteRowByFK_Valute_Anagrafiche As ValuteRow, ByVal parentIndirizziRowByFK_Indirizzi_Anagrafiche As IndirizziRow, ByVal IsAttivo As Boolean, ByVal IsCliente As Boolean, ByVal IsFornitore As Boolean, ByVal IsAgente As Boolean, ByVal IsVettore As Boolean, ByVal IsCapoArea As Boolean, ByVal Codice As String, ByVal DataInserimento As Date, ByVal BancaNome As String, ByVal BancaABI As String, ByVal BancaCAB As String, ByVal BancaCC As String, ByVal BancaCIN As String, ByVal BancaIBAN As String, ByVal CIN_EUR As String, ByVal CIN_Paese As String, ByVal Nominativo1Nome As String, ByVal Nominativo1Incarico As String, ByVal Nominativo1Telefono1 As String, ByVal Nominativo1Telefono2 As String, ByVal Nominativo1Fax As String, ByVal Nominativo1Email As String, ByVal Nominativo1Note As String, ByVal Nominativo2Nome As String, ByVal Nominativo2Incarico As String, ByVal Nominativo2Telefono1 As String, ByVal Nominativo2Telefono2 As String, ByVal Nominativo2Fax As String, ByVal Nominativo2Email As String, ByVal Nominativo2Note As String, ByVal RagioneSociale1 As String, ByVal RagioneSociale2 As String, ByVal Email As String, ByVal http As String, ByVal PartitaIVA As String, ByVal CodiceFiscale As String, ByVal IsPersonaGiuridica As Boolean, ByVal Indirizzo As String, ByVal Località As String, ByVal CAP As String, ByVal Provincia As String, ByVal Telefono1 As String, ByVal Telefono2 As String, ByVal Fax As String, ByVal Immagine As String, ByVal Username As String, ByVal Password As String, ByVal NoteImportanti As String, ByVal Note As String, ByVal TimeStamp As Date, ByVal IsElencoClientiFornitori As Boolean, ByVal Pec As String, ByVal IndicePA As String, ByVal BancaBIC As String, ByVal DichiarazioneIntento As String, ByVal RiferimentoAmministrazione As String) As AnagraficheRow
            Dim rowAnagraficheRow As AnagraficheRow = CType(Me.NewRow,AnagraficheRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, IsAttivo, IsCliente, IsFornitore, IsAgente, IsVettore, IsCapoArea, Codice, DataInserimento, BancaNome, BancaABI, BancaCAB, BancaCC, BancaCIN, BancaIBAN, CIN_EUR, CIN_Paese, Nominativo1Nome, Nominativo1Incarico, Nominativo1Telefono1, Nominativo1Telefono2, Nominativo1Fax, Nominativo1Email, Nominativo1Note, Nominativo2Nome, Nominativo2Incarico, Nominativo2Telefono1, Nominativo2Telefono2, Nominativo2Fax, Nominativo2Email, Nominativo2Note, RagioneSociale1, RagioneSociale2, Email, http, PartitaIVA, CodiceFiscale, IsPersonaGiuridica, Indirizzo, Località, CAP, Provincia, Telefono1, Telefono2, Fax, Immagine, Username, Password, NoteImportanti, Note, Nothing, Nothing, Nothing, Nothing, Nothing, TimeStamp, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, IsElencoClientiFornitori, Pec, IndicePA, BancaBIC, DichiarazioneIntento, RiferimentoAmministrazione}
            If (Not (parentNazioniRowByFK_Nazioni_Anagrafiche) Is Nothing) Then
                columnValuesArray(1) = parentNazioniRowByFK_Nazioni_Anagrafiche(0)
            End If
            If (Not (parentAreeGeograficheRowByFK_AreeGeografiche_Anagrafiche) Is Nothing) Then
                columnValuesArray(2) = parentAreeGeograficheRowByFK_AreeGeografiche_Anagrafiche(0)
            End If
            If (Not (parentModelliRowByFK_Modelli_Anagrafiche) Is Nothing) Then
                columnValuesArray(3) = parentModelliRowByFK_Modelli_Anagrafiche(0)
            End If
            If (Not (parentValuteRowByFK_Valute_Anagrafiche) Is Nothing) Then
                columnValuesArray(4) = parentValuteRowByFK_Valute_Anagrafiche(0)
            End If
            If (Not (parentIndirizziRowByFK_Indirizzi_Anagrafiche) Is Nothing) Then
                columnValuesArray(5) = parentIndirizziRowByFK_Indirizzi_Anagrafiche(0)
            End If
            rowAnagraficheRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnagraficheRow)
            Return rowAnagraficheRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As AnagraficheRow
            Return CType(Me.Rows.Find(New Object() {Id}),AnagraficheRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AnagraficheDataTable = CType(MyBase.Clone,AnagraficheDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AnagraficheDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdNazione = MyBase.Columns("IdNazione")
            Me.columnIdAreaGeografica = MyBase.Columns("IdAreaGeografica")
            Me.columnIdModello = MyBase.Columns("IdModello")
            Me.columnIdValuta = MyBase.Columns("IdValuta")
            Me.columnIdIndirizzoPredefinito = MyBase.Columns("IdIndirizzoPredefinito")
            Me.columnIsAttivo = MyBase.Columns("IsAttivo")
            Me.columnIsCliente = MyBase.Columns("IsCliente")
            Me.columnIsFornitore = MyBase.Columns("IsFornitore")
            Me.columnIsAgente = MyBase.Columns("IsAgente")
            Me.columnIsVettore = MyBase.Columns("IsVettore")
            Me.columnIsCapoArea = MyBase.Columns("IsCapoArea")
            Me.columnCodice = MyBase.Columns("Codice")
            Me.columnDataInserimento = MyBase.Columns("DataInserimento")
            Me.columnBancaNome = MyBase.Columns("BancaNome")
            Me.columnBancaABI = MyBase.Columns("BancaABI")
            Me.columnBancaCAB = MyBase.Columns("BancaCAB")
            Me.columnBancaCC = MyBase.Columns("BancaCC")
            Me.columnBancaCIN = MyBase.Columns("BancaCIN")
            Me.columnBancaIBAN = MyBase.Columns("BancaIBAN")
            Me.columnCIN_EUR = MyBase.Columns("CIN_EUR")
            Me.columnCIN_Paese = MyBase.Columns("CIN_Paese")
            Me.columnNominativo1Nome = MyBase.Columns("Nominativo1Nome")
            Me.columnNominativo1Incarico = MyBase.Columns("Nominativo1Incarico")
            Me.columnNominativo1Telefono1 = MyBase.Columns("Nominativo1Telefono1")
            Me.columnNominativo1Telefono2 = MyBase.Columns("Nominativo1Telefono2")
            Me.columnNominativo1Fax = MyBase.Columns("Nominativo1Fax")
            Me.columnNominativo1Email = MyBase.Columns("Nominativo1Email")
            Me.columnNominativo1Note = MyBase.Columns("Nominativo1Note")
            Me.columnNominativo2Nome = MyBase.Columns("Nominativo2Nome")
            Me.columnNominativo2Incarico = MyBase.Columns("Nominativo2Incarico")
            Me.columnNominativo2Telefono1 = MyBase.Columns("Nominativo2Telefono1")
            Me.columnNominativo2Telefono2 = MyBase.Columns("Nominativo2Telefono2")
            Me.columnNominativo2Fax = MyBase.Columns("Nominativo2Fax")
            Me.columnNominativo2Email = MyBase.Columns("Nominativo2Email")
            Me.columnNominativo2Note = MyBase.Columns("Nominativo2Note")
            Me.columnRagioneSociale1 = MyBase.Columns("RagioneSociale1")
            Me.columnRagioneSociale2 = MyBase.Columns("RagioneSociale2")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnhttp = MyBase.Columns("http")
            Me.columnPartitaIVA = MyBase.Columns("PartitaIVA")
            Me.columnCodiceFiscale = MyBase.Columns("CodiceFiscale")
            Me.columnIsPersonaGiuridica = MyBase.Columns("IsPersonaGiuridica")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnLocalità = MyBase.Columns("Località")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnTelefono1 = MyBase.Columns("Telefono1")
            Me.columnTelefono2 = MyBase.Columns("Telefono2")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnImmagine = MyBase.Columns("Immagine")
            Me.columnUsername = MyBase.Columns("Username")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnNoteImportanti = MyBase.Columns("NoteImportanti")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnIdPagamentoCliente = MyBase.Columns("IdPagamentoCliente")
            Me.columnIdAgente = MyBase.Columns("IdAgente")
            Me.columnIdListinoCliente = MyBase.Columns("IdListinoCliente")
            Me.columnIdCategoria = MyBase.Columns("IdCategoria")
            Me.columnIdCapoArea = MyBase.Columns("IdCapoArea")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnContoCliente = MyBase.Columns("ContoCliente")
            Me.columnContoFornitore = MyBase.Columns("ContoFornitore")
            Me.columnCategoriaCliente = MyBase.Columns("CategoriaCliente")
            Me.columnCategoriaFornitore = MyBase.Columns("CategoriaFornitore")
            Me.columnAgenteNome = MyBase.Columns("AgenteNome")
            Me.columnCapoAreaNome = MyBase.Columns("CapoAreaNome")
            Me.columnContoClienteNonEsteso = MyBase.Columns("ContoClienteNonEsteso")
            Me.columnContoFornitoreNonEsteso = MyBase.Columns("ContoFornitoreNonEsteso")
            Me.columnIdPagamentoFornitore = MyBase.Columns("IdPagamentoFornitore")
            Me.columnIdListinoFornitore = MyBase.Columns("IdListinoFornitore")
            Me.columnScontoCliente = MyBase.Columns("ScontoCliente")
            Me.columnIsElencoClientiFornitori = MyBase.Columns("IsElencoClientiFornitori")
            Me.columnPec = MyBase.Columns("Pec")
            Me.columnIndicePA = MyBase.Columns("IndicePA")
            Me.columnBancaBIC = MyBase.Columns("BancaBIC")
            Me.columnDichiarazioneIntento = MyBase.Columns("DichiarazioneIntento")
            Me.columnRiferimentoAmministrazione = MyBase.Columns("RiferimentoAmministrazione")
        End Sub
        
    End Class
    
End Class
