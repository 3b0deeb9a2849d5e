Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DettagliAccorpatiDistintaRiBaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DettagliAccorpatiDistintaRiBaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentoDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataPagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _Anagrafica_BancaABIColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAnagrafica_BancaABI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _Anagrafica_BancaCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAnagrafica_BancaCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _Anagrafica_BancaCABColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAnagrafica_BancaCAB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _Anagrafica_BancaNomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAnagrafica_BancaNome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _Anagrafica_CAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAnagrafica_CAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _Anagrafica_IndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAnagrafica_Indirizzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _Anagrafica_LocalitàColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAnagrafica_Località
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _Anagrafica_ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAnagrafica_Provincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _Anagrafica_CodiceFiscaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAnagrafica_CodiceFiscale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _Anagrafica_PartitaIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAnagrafica_PartitaIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _Anagrafica_RagioneSociale1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnAnagrafica_RagioneSociale1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _Anagrafica_RagioneSociale2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnAnagrafica_RagioneSociale2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentoNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PartitaAnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartitaAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PartitaNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartitaNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _Anagrafica_ContoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnAnagrafica_Conto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DettagliAccorpatiDistintaRiBaRow
            Get
                Return CType(Me.Rows(index),DettagliAccorpatiDistintaRiBaRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDettagliAccorpatiDistintaRiBaRow(ByVal row As DettagliAccorpatiDistintaRiBaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDettagliAccorpatiDistintaRiBaRow( _
                    ByVal Id As Integer,  _
                    ByVal parentDistinteRiBaRowByFK_DistinteRiBa_DettagliAccorpatiDistintaRiBa As DistinteRiBaRow,  _
                    ByVal parentAnagraficheRowByFK_Anagrafiche_DettagliAccorpatiDistintaRiBa As AnagraficheRow,  _
                    ByVal parentModalitàPagamentoRowByFK_ModalitàPagamento_DettagliAccorpatiDistintaRiBa As ModalitàPagamentoRow,  _
                    ByVal parentDocumentiRowByFK_Documenti_DettagliAccorpatiDistintaRiBa As DocumentiRow,  _
                    ByVal Intestazione As String,  _
                    ByVal DataScadenza As Date,  _
                    ByVal Importo As Double,  _
                    ByVal Accorpamento As String,  _
                    ByVal DocumentoNumeroParteNumerica As Integer,  _
                    ByVal DocumentoNumeroParteTesto As String,  _
                    ByVal DocumentoData As Date,  _
                    ByVal DataPagamento As Date,  _
                    ByVal Descrizione As String,  _
                    ByVal Nome As String,  _
                    ByVal Note As String,  _
                    ByVal _Anagrafica_BancaABI As String,  _
                    ByVal _Anagrafica_BancaCC As String,  _
                    ByVal _Anagrafica_BancaCAB As String,  _
                    ByVal _Anagrafica_BancaNome As String,  _
                    ByVal _Anagrafica_CAP As String,  _
                    ByVal _Anagrafica_Indirizzo As String,  _
                    ByVal _Anagrafica_Località As String,  _
                    ByVal _Anagrafica_Provincia As String,  _
                    ByVal _Anagrafica_CodiceFiscale As String,  _
                    ByVal _Anagrafica_PartitaIVA As String,  _
                    ByVal _Anagrafica_RagioneSociale1 As String,  _
                    ByVal _Anagrafica_RagioneSociale2 As String,  _
                    ByVal DocumentoNumero As String,  _
                    ByVal PartitaAnno As Integer,  _
                    ByVal PartitaNumero As Integer,  _
                    ByVal _Anagrafica_Conto As String,  _
                    ByVal Conto As String) As DettagliAccorpatiDistintaRiBaRow
            Dim rowDettagliAccorpatiDistintaRiBaRow As DettagliAccorpatiDistintaRiBaRow = CType(Me.NewRow,DettagliAccorpatiDistintaRiBaRow)
            Dim columnValuesArray() As Object = New Object() {Id, Nothing, Nothing, Nothing, Nothing, Intestazione, DataScadenza, Importo, Accorpamento, DocumentoNumeroParteNumerica, DocumentoNumeroParteTesto, DocumentoData, DataPagamento, Descrizione, Nome, Note, _Anagrafica_BancaABI, _Anagrafica_BancaCC, _Anagrafica_BancaCAB, _Anagrafica_BancaNome, _Anagrafica_CAP, _Anagrafica_Indirizzo, _Anagrafica_Località, _Anagrafica_Provincia, _Anagrafica_CodiceFiscale, _Anagrafica_PartitaIVA, _Anagrafica_RagioneSociale1, _Anagrafica_RagioneSociale2, DocumentoNumero, PartitaAnno, PartitaNumero, _Anagrafica_Conto, Conto}
            If (Not (parentDistinteRiBaRowByFK_DistinteRiBa_DettagliAccorpatiDistintaRiBa) Is Nothing) Then
                columnValuesArray(1) = parentDistinteRiBaRowByFK_DistinteRiBa_DettagliAccorpatiDistintaRiBa(0)
            End If
            If (Not (parentAnagraficheRowByFK_Anagrafiche_DettagliAccorpatiDistintaRiBa) Is Nothing) Then
                columnValuesArray(2) = parentAnagraficheRowByFK_Anagrafiche_DettagliAccorpatiDistintaRiBa(0)
            End If
            If (Not (parentModalitàPagamentoRowByFK_ModalitàPagamento_DettagliAccorpatiDistintaRiBa) Is Nothing) Then
                columnValuesArray(3) = parentModalitàPagamentoRowByFK_ModalitàPagamento_DettagliAccorpatiDistintaRiBa(0)
            End If
            If (Not (parentDocumentiRowByFK_Documenti_DettagliAccorpatiDistintaRiBa) Is Nothing) Then
                columnValuesArray(4) = parentDocumentiRowByFK_Documenti_DettagliAccorpatiDistintaRiBa(0)
            End If
            rowDettagliAccorpatiDistintaRiBaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDettagliAccorpatiDistintaRiBaRow)
            Return rowDettagliAccorpatiDistintaRiBaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDettagliAccorpatiDistintaRiBaRow( _
                    ByVal Id As Integer,  _
                    ByVal parentDistinteRiBaRowByFK_DistinteRiBa_DettagliAccorpatiDistintaRiBa As DistinteRiBaRow,  _
                    ByVal parentAnagraficheRowByFK_Anagrafiche_DettagliAccorpatiDistintaRiBa As AnagraficheRow,  _
                    ByVal parentModalitàPagamentoRowByFK_ModalitàPagamento_DettagliAccorpatiDistintaRiBa As ModalitàPagamentoRow,  _
                    ByVal parentDocumentiRowByFK_Documenti_DettagliAccorpatiDistintaRiBa As DocumentiRow,  _
                    ByVal Intestazione As String,  _
                    ByVal DataScadenza As Date,  _
                    ByVal Importo As Double,  _
                    ByVal Accorpamento As String,  _
                    ByVal DocumentoNumeroParteNumerica As Integer,  _
                    ByVal DocumentoNumeroParteTesto As String,  _
                    ByVal DocumentoData As Date,  _
                    ByVal DataPagamento As Date,  _
                    ByVal Descrizione As String,  _
                    ByVal Note As String,  _
                    ByVal DocumentoNumero As String,  _
                    ByVal PartitaAnno As Integer,  _
                    ByVal PartitaNumero As Integer) As DettagliAccorpatiDistintaRiBaRow
            Dim rowDettagliAccorpatiDistintaRiBaRow As DettagliAccorpatiDistintaRiBaRow = CType(Me.NewRow,DettagliAccorpatiDistintaRiBaRow)
            Dim columnValuesArray() As Object = New Object() {Id, Nothing, Nothing, Nothing, Nothing, Intestazione, DataScadenza, Importo, Accorpamento, DocumentoNumeroParteNumerica, DocumentoNumeroParteTesto, DocumentoData, DataPagamento, Descrizione, Nothing, Note, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, DocumentoNumero, PartitaAnno, PartitaNumero, Nothing, Nothing}
            If (Not (parentDistinteRiBaRowByFK_DistinteRiBa_DettagliAccorpatiDistintaRiBa) Is Nothing) Then
                columnValuesArray(1) = parentDistinteRiBaRowByFK_DistinteRiBa_DettagliAccorpatiDistintaRiBa(0)
            End If
            If (Not (parentAnagraficheRowByFK_Anagrafiche_DettagliAccorpatiDistintaRiBa) Is Nothing) Then
                columnValuesArray(2) = parentAnagraficheRowByFK_Anagrafiche_DettagliAccorpatiDistintaRiBa(0)
            End If
            If (Not (parentModalitàPagamentoRowByFK_ModalitàPagamento_DettagliAccorpatiDistintaRiBa) Is Nothing) Then
                columnValuesArray(3) = parentModalitàPagamentoRowByFK_ModalitàPagamento_DettagliAccorpatiDistintaRiBa(0)
            End If
            If (Not (parentDocumentiRowByFK_Documenti_DettagliAccorpatiDistintaRiBa) Is Nothing) Then
                columnValuesArray(4) = parentDocumentiRowByFK_Documenti_DettagliAccorpatiDistintaRiBa(0)
            End If
            rowDettagliAccorpatiDistintaRiBaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDettagliAccorpatiDistintaRiBaRow)
            Return rowDettagliAccorpatiDistintaRiBaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DettagliAccorpatiDistintaRiBaDataTable = CType(MyBase.Clone,DettagliAccorpatiDistintaRiBaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DettagliAccorpatiDistintaRiBaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdDistinta = MyBase.Columns("IdDistinta")
            Me.columnIdAnagrafica = MyBase.Columns("IdAnagrafica")
            Me.columnIdModalitàPagamento = MyBase.Columns("IdModalitàPagamento")
            Me.columnIdDocumento = MyBase.Columns("IdDocumento")
            Me.columnIntestazione = MyBase.Columns("Intestazione")
            Me.columnDataScadenza = MyBase.Columns("DataScadenza")
            Me.columnImporto = MyBase.Columns("Importo")
            Me.columnAccorpamento = MyBase.Columns("Accorpamento")
            Me.columnDocumentoNumeroParteNumerica = MyBase.Columns("DocumentoNumeroParteNumerica")
            Me.columnDocumentoNumeroParteTesto = MyBase.Columns("DocumentoNumeroParteTesto")
            Me.columnDocumentoData = MyBase.Columns("DocumentoData")
            Me.columnDataPagamento = MyBase.Columns("DataPagamento")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnNote = MyBase.Columns("Note")
            Me._columnAnagrafica_BancaABI = MyBase.Columns("Anagrafica.BancaABI")
            Me._columnAnagrafica_BancaCC = MyBase.Columns("Anagrafica.BancaCC")
            Me._columnAnagrafica_BancaCAB = MyBase.Columns("Anagrafica.BancaCAB")
            Me._columnAnagrafica_BancaNome = MyBase.Columns("Anagrafica.BancaNome")
            Me._columnAnagrafica_CAP = MyBase.Columns("Anagrafica.CAP")
            Me._columnAnagrafica_Indirizzo = MyBase.Columns("Anagrafica.Indirizzo")
            Me._columnAnagrafica_Località = MyBase.Columns("Anagrafica.Località")
            Me._columnAnagrafica_Provincia = MyBase.Columns("Anagrafica.Provincia")
            Me._columnAnagrafica_CodiceFiscale = MyBase.Columns("Anagrafica.CodiceFiscale")
            Me._columnAnagrafica_PartitaIVA = MyBase.Columns("Anagrafica.PartitaIVA")
            Me._columnAnagrafica_RagioneSociale1 = MyBase.Columns("Anagrafica.RagioneSociale1")
            Me._columnAnagrafica_RagioneSociale2 = MyBase.Columns("Anagrafica.RagioneSociale2")
            Me.columnDocumentoNumero = MyBase.Columns("DocumentoNumero")
            Me.columnPartitaAnno = MyBase.Columns("PartitaAnno")
            Me.columnPartitaNumero = MyBase.Columns("PartitaNumero")
            Me._columnAnagrafica_Conto = MyBase.Columns("Anagrafica.Conto")
            Me.columnConto = MyBase.Columns("Conto")
        End Sub
        
    End Class
    
End Class
