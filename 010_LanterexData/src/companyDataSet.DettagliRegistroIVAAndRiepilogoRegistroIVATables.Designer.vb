Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DettagliRegistroIVADataTable
        Inherits Global.System.Data.TypedTableBase(Of DettagliRegistroIVARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProgressivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgressivo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DettagliRegistroIVARow
            Get
                Return CType(Me.Rows(index),DettagliRegistroIVARow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DettagliRegistroIVARowChanging As DettagliRegistroIVARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DettagliRegistroIVARowChanged As DettagliRegistroIVARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DettagliRegistroIVARowDeleting As DettagliRegistroIVARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DettagliRegistroIVARowDeleted As DettagliRegistroIVARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDettagliRegistroIVARow(ByVal row As DettagliRegistroIVARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDettagliRegistroIVARow( _
                    ByVal parentRegistriIVA_ElaborazioneRowByFK_RegistriIVA_DettagliRegistroIVA As RegistriIVA_ElaborazioneRow,  _
                    ByVal IdCausaleIVA As Integer,  _
                    ByVal Imponibile As Double,  _
                    ByVal Imposta As Double,  _
                    ByVal Detraibile As Double,  _
                    ByVal NonDetraibile As Double,  _
                    ByVal Totale As Double,  _
                    ByVal SegnoIVA As Short,  _
                    ByVal DataRegistrazione As Date,  _
                    ByVal DataDocumento As Date,  _
                    ByVal NumeroDocumentoParteNumerica As Integer,  _
                    ByVal NumeroDocumentoParteTesto As String,  _
                    ByVal Protocollo As Integer,  _
                    ByVal CausaleIVACodice As String,  _
                    ByVal CausaleIVADescrizione As String,  _
                    ByVal CausaleIVAAliquota As Double,  _
                    ByVal IsCEE As Boolean,  _
                    ByVal ImponibileSegnato As Double,  _
                    ByVal ImpostaSegnata As Double,  _
                    ByVal TotaleSegnato As Double,  _
                    ByVal DetraibileSegnato As Double,  _
                    ByVal NonDetraibileSegnato As Double,  _
                    ByVal Progressivo As Integer) As DettagliRegistroIVARow
            Dim rowDettagliRegistroIVARow As DettagliRegistroIVARow = CType(Me.NewRow,DettagliRegistroIVARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, IdCausaleIVA, Imponibile, Imposta, Detraibile, NonDetraibile, Totale, SegnoIVA, DataRegistrazione, DataDocumento, NumeroDocumentoParteNumerica, NumeroDocumentoParteTesto, Protocollo, CausaleIVACodice, CausaleIVADescrizione, CausaleIVAAliquota, IsCEE, ImponibileSegnato, ImpostaSegnata, TotaleSegnato, DetraibileSegnato, NonDetraibileSegnato, Progressivo}
            If (Not (parentRegistriIVA_ElaborazioneRowByFK_RegistriIVA_DettagliRegistroIVA) Is Nothing) Then
                columnValuesArray(1) = parentRegistriIVA_ElaborazioneRowByFK_RegistriIVA_DettagliRegistroIVA(0)
            End If
            rowDettagliRegistroIVARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDettagliRegistroIVARow)
            Return rowDettagliRegistroIVARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As DettagliRegistroIVARow
            Return CType(Me.Rows.Find(New Object() {Id}),DettagliRegistroIVARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DettagliRegistroIVADataTable = CType(MyBase.Clone,DettagliRegistroIVADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DettagliRegistroIVADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdRegistroIVA = MyBase.Columns("IdRegistroIVA")
            Me.columnIdCausaleIVA = MyBase.Columns("IdCausaleIVA")
            Me.columnImponibile = MyBase.Columns("Imponibile")
            Me.columnImposta = MyBase.Columns("Imposta")
            Me.columnDetraibile = MyBase.Columns("Detraibile")
            Me.columnNonDetraibile = MyBase.Columns("NonDetraibile")
            Me.columnTotale = MyBase.Columns("Totale")
            Me.columnSegnoIVA = MyBase.Columns("SegnoIVA")
            Me.columnDataRegistrazione = MyBase.Columns("DataRegistrazione")
            Me.columnDataDocumento = MyBase.Columns("DataDocumento")
            Me.columnNumeroDocumentoParteNumerica = MyBase.Columns("NumeroDocumentoParteNumerica")
            Me.columnNumeroDocumentoParteTesto = MyBase.Columns("NumeroDocumentoParteTesto")
            Me.columnProtocollo = MyBase.Columns("Protocollo")
            Me.columnCausaleIVACodice = MyBase.Columns("CausaleIVACodice")
            Me.columnCausaleIVADescrizione = MyBase.Columns("CausaleIVADescrizione")
            Me.columnCausaleIVAAliquota = MyBase.Columns("CausaleIVAAliquota")
            Me.columnIsCEE = MyBase.Columns("IsCEE")
            Me.columnImponibileSegnato = MyBase.Columns("ImponibileSegnato")
            Me.columnImpostaSegnata = MyBase.Columns("ImpostaSegnata")
            Me.columnTotaleSegnato = MyBase.Columns("TotaleSegnato")
            Me.columnDetraibileSegnato = MyBase.Columns("DetraibileSegnato")
            Me.columnNonDetraibileSegnato = MyBase.Columns("NonDetraibileSegnato")
            Me.columnProgressivo = MyBase.Columns("Progressivo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdRegistroIVA = New Global.System.Data.DataColumn("IdRegistroIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdRegistroIVA)
            Me.columnIdCausaleIVA = New Global.System.Data.DataColumn("IdCausaleIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCausaleIVA)
            Me.columnImponibile = New Global.System.Data.DataColumn("Imponibile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImponibile)
            Me.columnImposta = New Global.System.Data.DataColumn("Imposta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImposta)
            Me.columnDetraibile = New Global.System.Data.DataColumn("Detraibile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetraibile)
            Me.columnNonDetraibile = New Global.System.Data.DataColumn("NonDetraibile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonDetraibile)
            Me.columnTotale = New Global.System.Data.DataColumn("Totale", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotale)
            Me.columnSegnoIVA = New Global.System.Data.DataColumn("SegnoIVA", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSegnoIVA)
            Me.columnDataRegistrazione = New Global.System.Data.DataColumn("DataRegistrazione", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataRegistrazione)
            Me.columnDataDocumento = New Global.System.Data.DataColumn("DataDocumento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataDocumento)
            Me.columnNumeroDocumentoParteNumerica = New Global.System.Data.DataColumn("NumeroDocumentoParteNumerica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDocumentoParteNumerica)
            Me.columnNumeroDocumentoParteTesto = New Global.System.Data.DataColumn("NumeroDocumentoParteTesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDocumentoParteTesto)
            Me.columnProtocollo = New Global.System.Data.DataColumn("Protocollo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtocollo)
            Me.columnCausaleIVACodice = New Global.System.Data.DataColumn("CausaleIVACodice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausaleIVACodice)
            Me.columnCausaleIVADescrizione = New Global.System.Data.DataColumn("CausaleIVADescrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausaleIVADescrizione)
            Me.columnCausaleIVAAliquota = New Global.System.Data.DataColumn("CausaleIVAAliquota", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausaleIVAAliquota)
            Me.columnIsCEE = New Global.System.Data.DataColumn("IsCEE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCEE)
            Me.columnImponibileSegnato = New Global.System.Data.DataColumn("ImponibileSegnato", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImponibileSegnato)
            Me.columnImpostaSegnata = New Global.System.Data.DataColumn("ImpostaSegnata", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpostaSegnata)
            Me.columnTotaleSegnato = New Global.System.Data.DataColumn("TotaleSegnato", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleSegnato)
            Me.columnDetraibileSegnato = New Global.System.Data.DataColumn("DetraibileSegnato", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetraibileSegnato)
            Me.columnNonDetraibileSegnato = New Global.System.Data.DataColumn("NonDetraibileSegnato", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonDetraibileSegnato)
            Me.columnProgressivo = New Global.System.Data.DataColumn("Progressivo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgressivo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDettagliRegistroIVARow() As DettagliRegistroIVARow
            Return CType(Me.NewRow,DettagliRegistroIVARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DettagliRegistroIVARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DettagliRegistroIVARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DettagliRegistroIVARowChangedEvent) Is Nothing) Then
                RaiseEvent DettagliRegistroIVARowChanged(Me, New DettagliRegistroIVARowChangeEvent(CType(e.Row,DettagliRegistroIVARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DettagliRegistroIVARowChangingEvent) Is Nothing) Then
                RaiseEvent DettagliRegistroIVARowChanging(Me, New DettagliRegistroIVARowChangeEvent(CType(e.Row,DettagliRegistroIVARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DettagliRegistroIVARowDeletedEvent) Is Nothing) Then
                RaiseEvent DettagliRegistroIVARowDeleted(Me, New DettagliRegistroIVARowChangeEvent(CType(e.Row,DettagliRegistroIVARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DettagliRegistroIVARowDeletingEvent) Is Nothing) Then
                RaiseEvent DettagliRegistroIVARowDeleting(Me, New DettagliRegistroIVARowChangeEvent(CType(e.Row,DettagliRegistroIVARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDettagliRegistroIVARow(ByVal row As DettagliRegistroIVARow)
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
            attribute2.FixedValue = "DettagliRegistroIVADataTable"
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
    Partial Public Class RiepilogoRegistroIVADataTable
        Inherits Global.System.Data.TypedTableBase(Of RiepilogoRegistroIVARow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnIdRegistroIVA As Global.System.Data.DataColumn
        
        Private columnIdCausaleIVA As Global.System.Data.DataColumn
        
        Private columnCausaleIVACodice As Global.System.Data.DataColumn
        
        Private columnCausaleIVADescrizione As Global.System.Data.DataColumn
        
        Private columnCausaleIVAAliquota As Global.System.Data.DataColumn
        
        Private columnIsCEE As Global.System.Data.DataColumn
        
        Private columnImponibile As Global.System.Data.DataColumn
        
        Private columnImposta As Global.System.Data.DataColumn
        
        Private columnDetraibile As Global.System.Data.DataColumn
        
        Private columnNonDetraibile As Global.System.Data.DataColumn
        
        Private columnTotale As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "RiepilogoRegistroIVA"
            Me.BeginInit
            Me.InitClass
            If initExpressions Then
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
        Public ReadOnly Property IdRegistroIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdRegistroIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdCausaleIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCausaleIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CausaleIVACodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCausaleIVACodice
            End Get
        End Property
        
    End Class
    
End Class
