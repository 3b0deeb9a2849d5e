Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SchedeClientiDataTable
        Inherits Global.System.Data.TypedTableBase(Of SchedeClientiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SchedeClientiRowDeletedEvent) Is Nothing) Then
                RaiseEvent SchedeClientiRowDeleted(Me, New SchedeClientiRowChangeEvent(CType(e.Row,SchedeClientiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SchedeClientiRowDeletingEvent) Is Nothing) Then
                RaiseEvent SchedeClientiRowDeleting(Me, New SchedeClientiRowChangeEvent(CType(e.Row,SchedeClientiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSchedeClientiRow(ByVal row As SchedeClientiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As companyDataSet = New companyDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SchedeClientiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PrimaNotaDataTable
        Inherits Global.System.Data.TypedTableBase(Of PrimaNotaRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnIdRisorsa As Global.System.Data.DataColumn
        
        Private columnIdModalitaPagamento As Global.System.Data.DataColumn
        
        Private columnIdAnagrafica As Global.System.Data.DataColumn
        
        Private columnIdDocumento As Global.System.Data.DataColumn
        
        Private columnIdScadenza As Global.System.Data.DataColumn
        
        Private columnIdGiroconto As Global.System.Data.DataColumn
        
        Private columnSoggetto As Global.System.Data.DataColumn
        
        Private columnTipoPrimaNota As Global.System.Data.DataColumn
        
        Private columnDocumentoNumero As Global.System.Data.DataColumn
        
        Private columnDocumentoNumeroTesto As Global.System.Data.DataColumn
        
        Private columnDocumentoData As Global.System.Data.DataColumn
        
        Private columnRifPagamento As Global.System.Data.DataColumn
        
        Private columnData As Global.System.Data.DataColumn
        
        Private columnImportoEntrata As Global.System.Data.DataColumn
        
        Private columnImportoUscita As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnTimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            Me.New(False)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "PrimaNota"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdRisorsaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdRisorsa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdModalitaPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdModalitaPagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdAnagraficaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAnagrafica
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
        Public ReadOnly Property IdScadenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdScadenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdGirocontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdGiroconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SoggettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoggetto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoPrimaNotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoPrimaNota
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
        Public ReadOnly Property DocumentoNumeroTestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoNumeroTesto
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
        Public ReadOnly Property RifPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRifPagamento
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
        Public ReadOnly Property ImportoEntrataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoEntrata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImportoUscitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoUscita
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
        Public ReadOnly Property TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStamp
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PrimaNotaRow
            Get
                Return CType(Me.Rows(index),PrimaNotaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PrimaNotaRowChanging As PrimaNotaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PrimaNotaRowChanged As PrimaNotaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PrimaNotaRowDeleting As PrimaNotaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PrimaNotaRowDeleted As PrimaNotaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddPrimaNotaRow(ByVal row As PrimaNotaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddPrimaNotaRow( _
                    ByVal parentBancheRowByFK_Banche_PrimaNota As BancheRow,  _
                    ByVal parentModalitàPagamentoRowByFK_ModalitàPagamento_PrimaNota As ModalitàPagamentoRow,  _
                    ByVal parentAnagraficheRowByFK_Anagrafiche_PrimaNota As AnagraficheRow,  _
                    ByVal parentDocumentiRowByFK_Documenti_PrimaNota As DocumentiRow,  _
                    ByVal parentScadenzeRowByFK_Scadenze_PrimaNota As ScadenzeRow,  _
                    ByVal parentPrimaNotaRowByFK_PrimaNota_PrimaNota As PrimaNotaRow,  _
                    ByVal Soggetto As String,  _
                    ByVal TipoPrimaNota As Integer,  _
                    ByVal DocumentoNumero As Integer,  _
                    ByVal DocumentoNumeroTesto As String,  _
                    ByVal DocumentoData As Date,  _
                    ByVal RifPagamento As String,  _
                    ByVal Data As Date,  _
                    ByVal ImportoEntrata As Double,  _
                    ByVal ImportoUscita As Double,  _
                    ByVal Note As String,  _
                    ByVal TimeStamp As Date) As PrimaNotaRow
            Dim rowPrimaNotaRow As PrimaNotaRow = CType(Me.NewRow,PrimaNotaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Soggetto, TipoPrimaNota, DocumentoNumero, DocumentoNumeroTesto, DocumentoData, RifPagamento, Data, ImportoEntrata, ImportoUscita, Note, TimeStamp}
            If (Not (parentBancheRowByFK_Banche_PrimaNota) Is Nothing) Then
                columnValuesArray(1) = parentBancheRowByFK_Banche_PrimaNota(0)
            End If
            If (Not (parentModalitàPagamentoRowByFK_ModalitàPagamento_PrimaNota) Is Nothing) Then
                columnValuesArray(2) = parentModalitàPagamentoRowByFK_ModalitàPagamento_PrimaNota(0)
            End If
            If (Not (parentAnagraficheRowByFK_Anagrafiche_PrimaNota) Is Nothing) Then
                columnValuesArray(3) = parentAnagraficheRowByFK_Anagrafiche_PrimaNota(0)
            End If
            If (Not (parentDocumentiRowByFK_Documenti_PrimaNota) Is Nothing) Then
                columnValuesArray(4) = parentDocumentiRowByFK_Documenti_PrimaNota(0)
            End If
            If (Not (parentScadenzeRowByFK_Scadenze_PrimaNota) Is Nothing) Then
                columnValuesArray(5) = parentScadenzeRowByFK_Scadenze_PrimaNota(0)
            End If
            If (Not (parentPrimaNotaRowByFK_PrimaNota_PrimaNota) Is Nothing) Then
                columnValuesArray(6) = parentPrimaNotaRowByFK_PrimaNota_PrimaNota(0)
            End If
            rowPrimaNotaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPrimaNotaRow)
            Return rowPrimaNotaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddPrimaNotaRow( _
                    ByVal parentBancheRowByFK_Banche_PrimaNota As BancheRow,  _
                    ByVal parentModalitàPagamentoRowByFK_ModalitàPagamento_PrimaNota As ModalitàPagamentoRow,  _
                    ByVal parentAnagraficheRowByFK_Anagrafiche_PrimaNota As AnagraficheRow,  _
                    ByVal parentDocumentiRowByFK_Documenti_PrimaNota As DocumentiRow,  _
                    ByVal parentScadenzeRowByFK_Scadenze_PrimaNota As ScadenzeRow,  _
                    ByVal parentPrimaNotaRowByFK_PrimaNota_PrimaNota As PrimaNotaRow,  _
                    ByVal TipoPrimaNota As Integer,  _
                    ByVal DocumentoNumero As Integer,  _
                    ByVal DocumentoNumeroTesto As String,  _
                    ByVal DocumentoData As Date,  _
                    ByVal RifPagamento As String,  _
                    ByVal Data As Date,  _
                    ByVal ImportoEntrata As Double,  _
                    ByVal ImportoUscita As Double,  _
                    ByVal Note As String,  _
                    ByVal TimeStamp As Date) As PrimaNotaRow
            Dim rowPrimaNotaRow As PrimaNotaRow = CType(Me.NewRow,PrimaNotaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, TipoPrimaNota, DocumentoNumero, DocumentoNumeroTesto, DocumentoData, RifPagamento, Data, ImportoEntrata, ImportoUscita, Note, TimeStamp}
            If (Not (parentBancheRowByFK_Banche_PrimaNota) Is Nothing) Then
                columnValuesArray(1) = parentBancheRowByFK_Banche_PrimaNota(0)
            End If
            If (Not (parentModalitàPagamentoRowByFK_ModalitàPagamento_PrimaNota) Is Nothing) Then
                columnValuesArray(2) = parentModalitàPagamentoRowByFK_ModalitàPagamento_PrimaNota(0)
            End If
            If (Not (parentAnagraficheRowByFK_Anagrafiche_PrimaNota) Is Nothing) Then
                columnValuesArray(3) = parentAnagraficheRowByFK_Anagrafiche_PrimaNota(0)
            End If
            If (Not (parentDocumentiRowByFK_Documenti_PrimaNota) Is Nothing) Then
                columnValuesArray(4) = parentDocumentiRowByFK_Documenti_PrimaNota(0)
            End If
            If (Not (parentScadenzeRowByFK_Scadenze_PrimaNota) Is Nothing) Then
                columnValuesArray(5) = parentScadenzeRowByFK_Scadenze_PrimaNota(0)
            End If
            If (Not (parentPrimaNotaRowByFK_PrimaNota_PrimaNota) Is Nothing) Then
                columnValuesArray(6) = parentPrimaNotaRowByFK_PrimaNota_PrimaNota(0)
            End If
            rowPrimaNotaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPrimaNotaRow)
            Return rowPrimaNotaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As PrimaNotaRow
            Return CType(Me.Rows.Find(New Object() {Id}),PrimaNotaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PrimaNotaDataTable = CType(MyBase.Clone,PrimaNotaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PrimaNotaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdRisorsa = MyBase.Columns("IdRisorsa")
            Me.columnIdModalitaPagamento = MyBase.Columns("IdModalitaPagamento")
            Me.columnIdAnagrafica = MyBase.Columns("IdAnagrafica")
            Me.columnIdDocumento = MyBase.Columns("IdDocumento")
            Me.columnIdScadenza = MyBase.Columns("IdScadenza")
            Me.columnIdGiroconto = MyBase.Columns("IdGiroconto")
            Me.columnSoggetto = MyBase.Columns("Soggetto")
            Me.columnTipoPrimaNota = MyBase.Columns("TipoPrimaNota")
            Me.columnDocumentoNumero = MyBase.Columns("DocumentoNumero")
            Me.columnDocumentoNumeroTesto = MyBase.Columns("DocumentoNumeroTesto")
            Me.columnDocumentoData = MyBase.Columns("DocumentoData")
            Me.columnRifPagamento = MyBase.Columns("RifPagamento")
            Me.columnData = MyBase.Columns("Data")
            Me.columnImportoEntrata = MyBase.Columns("ImportoEntrata")
            Me.columnImportoUscita = MyBase.Columns("ImportoUscita")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
        End Sub
        
    End Class
    
End Class
