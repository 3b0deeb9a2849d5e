Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RegistrazioniContabiliDataTable
        Inherits Global.System.Data.TypedTableBase(Of RegistrazioniContabiliRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnIdAnagrafica As Global.System.Data.DataColumn
        
        Private columnIdRegistroIVA As Global.System.Data.DataColumn
        
        Private columnIdPagamento As Global.System.Data.DataColumn
        
        Private columnIdDocumento As Global.System.Data.DataColumn
        
        Private columnTipoRegistrazione As Global.System.Data.DataColumn
        
        Private columnTipoOperazione As Global.System.Data.DataColumn
        
        Private columnSegnoIVA As Global.System.Data.DataColumn
        
        Private columnProtocollo As Global.System.Data.DataColumn
        
        Private columnDocumentoNumeroParteTesto As Global.System.Data.DataColumn
        
        Private columnDocumentoNumeroParteNumerica As Global.System.Data.DataColumn
        
        Private columnData As Global.System.Data.DataColumn
        
        Private columnDocumentoData As Global.System.Data.DataColumn
        
        Private columnNumeroRegistrazione As Global.System.Data.DataColumn
        
        Private columnNome As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnDocumentoNumero As Global.System.Data.DataColumn
        
        Private columnPagamentoDescrizione As Global.System.Data.DataColumn
        
        Private columnRegistroIVACodice As Global.System.Data.DataColumn
        
        Private columnRegistroIVANome As Global.System.Data.DataColumn
        
        Private columnTimeStamp As Global.System.Data.DataColumn
        
        Private columnRagioneSociale As Global.System.Data.DataColumn
        
        Private columnDataCompetenza As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdPagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoRegistrazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoRegistrazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoOperazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoOperazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SegnoIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSegnoIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProtocolloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtocollo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentoNumeroParteTestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoNumeroParteTesto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentoNumeroParteNumericaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoNumeroParteNumerica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentoDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroRegistrazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroRegistrazione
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
        Public ReadOnly Property DocumentoNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PagamentoDescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagamentoDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegistroIVACodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistroIVACodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegistroIVANomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistroIVANome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RagioneSocialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioneSociale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataCompetenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCompetenza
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RegistrazioniContabiliRow
            Get
                Return CType(Me.Rows(index),RegistrazioniContabiliRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RegistrazioniContabiliRowChanging As RegistrazioniContabiliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RegistrazioniContabiliRowChanged As RegistrazioniContabiliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RegistrazioniContabiliRowDeleting As RegistrazioniContabiliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RegistrazioniContabiliRowDeleted As RegistrazioniContabiliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddRegistrazioniContabiliRow(ByVal row As RegistrazioniContabiliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddRegistrazioniContabiliRow(ByVal parentAnagraficheRowByFK_Anagrafiche_RegistrazioniContabili As AnagraficheRow, ByVal parentRegistriIVARowByFK_RegistriIVA_RegistrazioniContabili As RegistriIVARow, ByVal parentPagamentiRowByFK_Pagamenti_RegistrazioniContabili As PagamentiRow, ByVal parentDocumentiRowByFK_Documenti_RegistrazioniContabili As DocumentiRow, ByVal TipoRegistrazione As Integer, ByVal TipoOperazione As Integer, ByVal SegnoIVA As Integer, ByVal Protocollo As Integer, ByVal DocumentoNumeroParteTesto As String, ByVal DocumentoNumeroParteNumerica As Integer, ByVal Data As Date, ByVal DocumentoData As Date, ByVal NumeroRegistrazione As Integer, ByVal Nome As String, ByVal Note As String, ByVal DocumentoNumero As String, ByVal PagamentoDescrizione As String, ByVal RegistroIVACodice As String, ByVal RegistroIVANome As String, ByVal TimeStamp As Date, ByVal RagioneSociale As String, ByVal DataCompetenza As Date) As RegistrazioniContabiliRow
            Dim rowRegistrazioniContabiliRow As RegistrazioniContabiliRow = CType(Me.NewRow,RegistrazioniContabiliRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, TipoRegistrazione, TipoOperazione, SegnoIVA, Protocollo, DocumentoNumeroParteTesto, DocumentoNumeroParteNumerica, Data, DocumentoData, NumeroRegistrazione, Nome, Note, DocumentoNumero, PagamentoDescrizione, RegistroIVACodice, RegistroIVANome, TimeStamp, RagioneSociale, DataCompetenza}
            If (Not (parentAnagraficheRowByFK_Anagrafiche_RegistrazioniContabili) Is Nothing) Then
                columnValuesArray(1) = parentAnagraficheRowByFK_Anagrafiche_RegistrazioniContabili(0)
            End If
            If (Not (parentRegistriIVARowByFK_RegistriIVA_RegistrazioniContabili) Is Nothing) Then
                columnValuesArray(2) = parentRegistriIVARowByFK_RegistriIVA_RegistrazioniContabili(0)
            End If
            If (Not (parentPagamentiRowByFK_Pagamenti_RegistrazioniContabili) Is Nothing) Then
                columnValuesArray(3) = parentPagamentiRowByFK_Pagamenti_RegistrazioniContabili(0)
            End If
            If (Not (parentDocumentiRowByFK_Documenti_RegistrazioniContabili) Is Nothing) Then
                columnValuesArray(4) = parentDocumentiRowByFK_Documenti_RegistrazioniContabili(0)
            End If
            rowRegistrazioniContabiliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRegistrazioniContabiliRow)
            Return rowRegistrazioniContabiliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddRegistrazioniContabiliRow(ByVal parentAnagraficheRowByFK_Anagrafiche_RegistrazioniContabili As AnagraficheRow, ByVal parentRegistriIVARowByFK_RegistriIVA_RegistrazioniContabili As RegistriIVARow, ByVal parentPagamentiRowByFK_Pagamenti_RegistrazioniContabili As PagamentiRow, ByVal parentDocumentiRowByFK_Documenti_RegistrazioniContabili As DocumentiRow, ByVal TipoRegistrazione As Integer, ByVal TipoOperazione As Integer, ByVal SegnoIVA As Integer, ByVal Protocollo As Integer, ByVal DocumentoNumeroParteTesto As String, ByVal DocumentoNumeroParteNumerica As Integer, ByVal Data As Date, ByVal DocumentoData As Date, ByVal NumeroRegistrazione As Integer, ByVal Nome As String, ByVal Note As String, ByVal TimeStamp As Date, ByVal DataCompetenza As Date) As RegistrazioniContabiliRow
            Dim rowRegistrazioniContabiliRow As RegistrazioniContabiliRow = CType(Me.NewRow,RegistrazioniContabiliRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, TipoRegistrazione, TipoOperazione, SegnoIVA, Protocollo, DocumentoNumeroParteTesto, DocumentoNumeroParteNumerica, Data, DocumentoData, NumeroRegistrazione, Nome, Note, Nothing, Nothing, Nothing, Nothing, TimeStamp, Nothing, DataCompetenza}
            If (Not (parentAnagraficheRowByFK_Anagrafiche_RegistrazioniContabili) Is Nothing) Then
                columnValuesArray(1) = parentAnagraficheRowByFK_Anagrafiche_RegistrazioniContabili(0)
            End If
            If (Not (parentRegistriIVARowByFK_RegistriIVA_RegistrazioniContabili) Is Nothing) Then
                columnValuesArray(2) = parentRegistriIVARowByFK_RegistriIVA_RegistrazioniContabili(0)
            End If
            If (Not (parentPagamentiRowByFK_Pagamenti_RegistrazioniContabili) Is Nothing) Then
                columnValuesArray(3) = parentPagamentiRowByFK_Pagamenti_RegistrazioniContabili(0)
            End If
            If (Not (parentDocumentiRowByFK_Documenti_RegistrazioniContabili) Is Nothing) Then
                columnValuesArray(4) = parentDocumentiRowByFK_Documenti_RegistrazioniContabili(0)
            End If
            rowRegistrazioniContabiliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRegistrazioniContabiliRow)
            Return rowRegistrazioniContabiliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As RegistrazioniContabiliRow
            Return CType(Me.Rows.Find(New Object() {Id}),RegistrazioniContabiliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RegistrazioniContabiliDataTable = CType(MyBase.Clone,RegistrazioniContabiliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RegistrazioniContabiliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdAnagrafica = MyBase.Columns("IdAnagrafica")
            Me.columnIdRegistroIVA = MyBase.Columns("IdRegistroIVA")
            Me.columnIdPagamento = MyBase.Columns("IdPagamento")
            Me.columnIdDocumento = MyBase.Columns("IdDocumento")
            Me.columnTipoRegistrazione = MyBase.Columns("TipoRegistrazione")
            Me.columnTipoOperazione = MyBase.Columns("TipoOperazione")
            Me.columnSegnoIVA = MyBase.Columns("SegnoIVA")
            Me.columnProtocollo = MyBase.Columns("Protocollo")
            Me.columnDocumentoNumeroParteTesto = MyBase.Columns("DocumentoNumeroParteTesto")
            Me.columnDocumentoNumeroParteNumerica = MyBase.Columns("DocumentoNumeroParteNumerica")
            Me.columnData = MyBase.Columns("Data")
            Me.columnDocumentoData = MyBase.Columns("DocumentoData")
            Me.columnNumeroRegistrazione = MyBase.Columns("NumeroRegistrazione")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnDocumentoNumero = MyBase.Columns("DocumentoNumero")
            Me.columnPagamentoDescrizione = MyBase.Columns("PagamentoDescrizione")
            Me.columnRegistroIVACodice = MyBase.Columns("RegistroIVACodice")
            Me.columnRegistroIVANome = MyBase.Columns("RegistroIVANome")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnRagioneSociale = MyBase.Columns("RagioneSociale")
            Me.columnDataCompetenza = MyBase.Columns("DataCompetenza")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdAnagrafica = New Global.System.Data.DataColumn("IdAnagrafica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAnagrafica)
            Me.columnIdRegistroIVA = New Global.System.Data.DataColumn("IdRegistroIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdRegistroIVA)
            Me.columnIdPagamento = New Global.System.Data.DataColumn("IdPagamento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPagamento)
            Me.columnIdDocumento = New Global.System.Data.DataColumn("IdDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdDocumento)
            Me.columnTipoRegistrazione = New Global.System.Data.DataColumn("TipoRegistrazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoRegistrazione)
            Me.columnTipoOperazione = New Global.System.Data.DataColumn("TipoOperazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoOperazione)
            Me.columnSegnoIVA = New Global.System.Data.DataColumn("SegnoIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSegnoIVA)
            Me.columnProtocollo = New Global.System.Data.DataColumn("Protocollo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtocollo)
            Me.columnDocumentoNumeroParteTesto = New Global.System.Data.DataColumn("DocumentoNumeroParteTesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoNumeroParteTesto)
            Me.columnDocumentoNumeroParteNumerica = New Global.System.Data.DataColumn("DocumentoNumeroParteNumerica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoNumeroParteNumerica)
            Me.columnData = New Global.System.Data.DataColumn("Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData)
            Me.columnDocumentoData = New Global.System.Data.DataColumn("DocumentoData", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoData)
            Me.columnNumeroRegistrazione = New Global.System.Data.DataColumn("NumeroRegistrazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroRegistrazione)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnDocumentoNumero = New Global.System.Data.DataColumn("DocumentoNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoNumero)
            Me.columnPagamentoDescrizione = New Global.System.Data.DataColumn("PagamentoDescrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagamentoDescrizione)
            Me.columnRegistroIVACodice = New Global.System.Data.DataColumn("RegistroIVACodice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistroIVACodice)
            Me.columnRegistroIVANome = New Global.System.Data.DataColumn("RegistroIVANome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistroIVANome)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnRagioneSociale = New Global.System.Data.DataColumn("RagioneSociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale)
            Me.columnDataCompetenza = New Global.System.Data.DataColumn("DataCompetenza", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCompetenza)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnTipoRegistrazione.DefaultValue = CType(3,Integer)
            Me.columnTipoOperazione.DefaultValue = CType(3,Integer)
            Me.columnSegnoIVA.DefaultValue = CType(1,Integer)
            Me.columnDocumentoNumeroParteTesto.MaxLength = 40
            Me.columnNome.MaxLength = 60
            Me.columnDocumentoNumero.ReadOnly = true
            Me.columnPagamentoDescrizione.ReadOnly = true
            Me.columnRegistroIVACodice.ReadOnly = true
            Me.columnRegistroIVANome.ReadOnly = true
            Me.columnTimeStamp.ReadOnly = true
            Me.columnRagioneSociale.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewRegistrazioniContabiliRow() As RegistrazioniContabiliRow
            Return CType(Me.NewRow,RegistrazioniContabiliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RegistrazioniContabiliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RegistrazioniContabiliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitExpressions()
            Me.DocumentoNumeroColumn.Expression = "iif( DocumentoNumeroParteTesto <> '', DocumentoNumeroParteNumerica + '/' + Docume"& _ 
                "ntoNumeroParteTesto,DocumentoNumeroParteNumerica)"
            Me.PagamentoDescrizioneColumn.Expression = "Parent(FK_Pagamenti_RegistrazioniContabili).Nome"
            Me.RegistroIVACodiceColumn.Expression = "Parent(FK_RegistriIVA_RegistrazioniContabili).Codice"
            Me.RegistroIVANomeColumn.Expression = "Parent(FK_RegistriIVA_RegistrazioniContabili).Nome"
            Me.RagioneSocialeColumn.Expression = "parent(fk_anagrafiche_registrazionicontabili).ragionesociale1"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RegistrazioniContabiliRowChangedEvent) Is Nothing) Then
                RaiseEvent RegistrazioniContabiliRowChanged(Me, New RegistrazioniContabiliRowChangeEvent(CType(e.Row,RegistrazioniContabiliRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
