Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ModelliContabiliDataTable
        Inherits Global.System.Data.TypedTableBase(Of ModelliContabiliRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnIdRegistroIVA As Global.System.Data.DataColumn
        
        Private columnTipoOperazione As Global.System.Data.DataColumn
        
        Private columnTipoRegistrazione As Global.System.Data.DataColumn
        
        Private columnIsAttivo As Global.System.Data.DataColumn
        
        Private columnCodice As Global.System.Data.DataColumn
        
        Private columnNome As Global.System.Data.DataColumn
        
        Private columnSegnoIVA As Global.System.Data.DataColumn
        
        Private columnAzionePartita As Global.System.Data.DataColumn
        
        Private columnTimeStamp As Global.System.Data.DataColumn
        
        Private columnRegistroIVANome As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ModelliContabiliRowDeleting As ModelliContabiliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ModelliContabiliRowDeleted As ModelliContabiliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddModelliContabiliRow(ByVal row As ModelliContabiliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddModelliContabiliRow(ByVal parentRegistriIVARowByFK_RegistriIVA_ModelliContabili As RegistriIVARow, ByVal TipoOperazione As Integer, ByVal TipoRegistrazione As Integer, ByVal IsAttivo As Boolean, ByVal Codice As String, ByVal Nome As String, ByVal SegnoIVA As Integer, ByVal AzionePartita As Integer, ByVal TimeStamp As Date, ByVal RegistroIVANome As String) As ModelliContabiliRow
            Dim rowModelliContabiliRow As ModelliContabiliRow = CType(Me.NewRow,ModelliContabiliRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, TipoOperazione, TipoRegistrazione, IsAttivo, Codice, Nome, SegnoIVA, AzionePartita, TimeStamp, RegistroIVANome}
            If (parentRegistriIVARowByFK_RegistriIVA_ModelliContabili Is Nothing)  _
                        = false Then
                columnValuesArray(1) = parentRegistriIVARowByFK_RegistriIVA_ModelliContabili(0)
            End If
            rowModelliContabiliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowModelliContabiliRow)
            Return rowModelliContabiliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddModelliContabiliRow(ByVal parentRegistriIVARowByFK_RegistriIVA_ModelliContabili As RegistriIVARow, ByVal TipoOperazione As Integer, ByVal TipoRegistrazione As Integer, ByVal IsAttivo As Boolean, ByVal Codice As String, ByVal Nome As String, ByVal SegnoIVA As Integer, ByVal AzionePartita As Integer, ByVal TimeStamp As Date) As ModelliContabiliRow
            Dim rowModelliContabiliRow As ModelliContabiliRow = CType(Me.NewRow,ModelliContabiliRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, TipoOperazione, TipoRegistrazione, IsAttivo, Codice, Nome, SegnoIVA, AzionePartita, TimeStamp, Nothing}
            If (parentRegistriIVARowByFK_RegistriIVA_ModelliContabili Is Nothing)  _
                        = false Then
                columnValuesArray(1) = parentRegistriIVARowByFK_RegistriIVA_ModelliContabili(0)
            End If
            rowModelliContabiliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowModelliContabiliRow)
            Return rowModelliContabiliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As ModelliContabiliRow
            Return CType(Me.Rows.Find(New Object() {Id}),ModelliContabiliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ModelliContabiliDataTable = CType(MyBase.Clone,ModelliContabiliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ModelliContabiliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdRegistroIVA = MyBase.Columns("IdRegistroIVA")
            Me.columnTipoOperazione = MyBase.Columns("TipoOperazione")
            Me.columnTipoRegistrazione = MyBase.Columns("TipoRegistrazione")
            Me.columnIsAttivo = MyBase.Columns("IsAttivo")
            Me.columnCodice = MyBase.Columns("Codice")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnSegnoIVA = MyBase.Columns("SegnoIVA")
            Me.columnAzionePartita = MyBase.Columns("AzionePartita")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnRegistroIVANome = MyBase.Columns("RegistroIVANome")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdRegistroIVA = New Global.System.Data.DataColumn("IdRegistroIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdRegistroIVA)
            Me.columnTipoOperazione = New Global.System.Data.DataColumn("TipoOperazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoOperazione)
            Me.columnTipoRegistrazione = New Global.System.Data.DataColumn("TipoRegistrazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoRegistrazione)
            Me.columnIsAttivo = New Global.System.Data.DataColumn("IsAttivo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAttivo)
            Me.columnCodice = New Global.System.Data.DataColumn("Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnSegnoIVA = New Global.System.Data.DataColumn("SegnoIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSegnoIVA)
            Me.columnAzionePartita = New Global.System.Data.DataColumn("AzionePartita", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAzionePartita)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnRegistroIVANome = New Global.System.Data.DataColumn("RegistroIVANome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistroIVANome)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnTipoOperazione.DefaultValue = CType(3,Integer)
            Me.columnTipoRegistrazione.DefaultValue = CType(3,Integer)
            Me.columnIsAttivo.DefaultValue = CType(true,Boolean)
            Me.columnCodice.MaxLength = 10
            Me.columnNome.MaxLength = 50
            Me.columnSegnoIVA.DefaultValue = CType(1,Integer)
            Me.columnAzionePartita.DefaultValue = CType(3,Integer)
            Me.columnTimeStamp.ReadOnly = true
            Me.columnRegistroIVANome.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewModelliContabiliRow() As ModelliContabiliRow
            Return CType(Me.NewRow,ModelliContabiliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ModelliContabiliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ModelliContabiliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitExpressions()
            Me.RegistroIVANomeColumn.Expression = "parent(fk_registriiva_modellicontabili).nome"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ModelliContabiliRowChangedEvent) Is Nothing) Then
                RaiseEvent ModelliContabiliRowChanged(Me, New ModelliContabiliRowChangeEvent(CType(e.Row,ModelliContabiliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ModelliContabiliRowChangingEvent) Is Nothing) Then
                RaiseEvent ModelliContabiliRowChanging(Me, New ModelliContabiliRowChangeEvent(CType(e.Row,ModelliContabiliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ModelliContabiliRowDeletedEvent) Is Nothing) Then
                RaiseEvent ModelliContabiliRowDeleted(Me, New ModelliContabiliRowChangeEvent(CType(e.Row,ModelliContabiliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ModelliContabiliRowDeletingEvent) Is Nothing) Then
                RaiseEvent ModelliContabiliRowDeleting(Me, New ModelliContabiliRowChangeEvent(CType(e.Row,ModelliContabiliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveModelliContabiliRow(ByVal row As ModelliContabiliRow)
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
            attribute2.FixedValue = "ModelliContabiliDataTable"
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
    Partial Public Class ModelliF24DataTable
        Inherits Global.System.Data.TypedTableBase(Of ModelliF24Row)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnTipoPagamento As Global.System.Data.DataColumn
        
        Private columnTipoAssegno As Global.System.Data.DataColumn
        
        Private columnIsVersamentoDaParteDiTerzi As Global.System.Data.DataColumn
        
        Private columnNome As Global.System.Data.DataColumn
        
        Private columnCodiceFiscale As Global.System.Data.DataColumn
        
        Private columnIsAnnoImpostaNonSolare As Global.System.Data.DataColumn
        
        Private columnRagioneSociale As Global.System.Data.DataColumn
        
        Private columnDataNascita As Global.System.Data.DataColumn
        
        Private columnSesso As Global.System.Data.DataColumn
        
        Private columnComuneNascita As Global.System.Data.DataColumn
        
        Private columnProvinciaNascita As Global.System.Data.DataColumn
        
        Private columnComuneDomicilio As Global.System.Data.DataColumn
        
        Private columnIndirizzoDomicilio As Global.System.Data.DataColumn
        
        Private columnProvinciaDomicilio As Global.System.Data.DataColumn
        
        Private columnCodiceUfficio As Global.System.Data.DataColumn
        
        Private columnCodiceAtto As Global.System.Data.DataColumn
        
        Private columnDelegaSoggetto As Global.System.Data.DataColumn
        
        Private columnDelegaAgenzia As Global.System.Data.DataColumn
        
        Private columnDelegaProvincia As Global.System.Data.DataColumn
        
        Private columnDataVersamento As Global.System.Data.DataColumn
        
        Private columnABIVersamento As Global.System.Data.DataColumn
        
        Private columnCABVersamento As Global.System.Data.DataColumn
        
        Private columnAssegnoNumero As Global.System.Data.DataColumn
        
        Private columnAssegnoABI As Global.System.Data.DataColumn
        
        Private columnAssegnoCAB As Global.System.Data.DataColumn
        
        Private columnAddebitoConto As Global.System.Data.DataColumn
        
        Private columnAddebitoABI As Global.System.Data.DataColumn
        
        Private columnAddebitoCAB As Global.System.Data.DataColumn
        
        Private columnDetrazionePrimaCasaICI As Global.System.Data.DataColumn
        
        Private columnTotaleDebitoErario As Global.System.Data.DataColumn
        
        Private columnTotaleCreditoErario As Global.System.Data.DataColumn
        
        Private columnSaldoErario As Global.System.Data.DataColumn
        
        Private columnTotaleDebitoINPS As Global.System.Data.DataColumn
        
        Private columnTotaleCreditoINPS As Global.System.Data.DataColumn
        
        Private columnSaldoINPS As Global.System.Data.DataColumn
        
        Private columnTotaleDebitoRegioni As Global.System.Data.DataColumn
        
        Private columnTotaleCreditoRegioni As Global.System.Data.DataColumn
        
        Private columnSaldoRegioni As Global.System.Data.DataColumn
        
        Private columnTotaleDebitoEnti As Global.System.Data.DataColumn
        
        Private columnTotaleCreditoEnti As Global.System.Data.DataColumn
        
        Private columnSaldoEnti As Global.System.Data.DataColumn
        
        Private columnTotaleDebitoINAIL As Global.System.Data.DataColumn
        
        Private columnTotaleCreditoINAIL As Global.System.Data.DataColumn
        
        Private columnSaldoINAIL As Global.System.Data.DataColumn
        
        Private columnTotaleDebitoAltri As Global.System.Data.DataColumn
        
        Private columnTotaleCreditoAltri As Global.System.Data.DataColumn
        
        Private columnSaldoAltri As Global.System.Data.DataColumn
        
        Private columnTotaleGenerale As Global.System.Data.DataColumn
        
        Private columnTimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ModelliF24"
            Me.BeginInit
            Me.InitClass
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
        Public ReadOnly Property TipoPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoPagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoAssegnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoAssegno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsVersamentoDaParteDiTerziColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsVersamentoDaParteDiTerzi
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
        Public ReadOnly Property CodiceFiscaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceFiscale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAnnoImpostaNonSolareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAnnoImpostaNonSolare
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
        Public ReadOnly Property DataNascitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataNascita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SessoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSesso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComuneNascitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComuneNascita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProvinciaNascitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvinciaNascita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComuneDomicilioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComuneDomicilio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IndirizzoDomicilioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzoDomicilio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProvinciaDomicilioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvinciaDomicilio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodiceUfficioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceUfficio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodiceAttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceAtto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DelegaSoggettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelegaSoggetto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DelegaAgenziaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelegaAgenzia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DelegaProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelegaProvincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataVersamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataVersamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ABIVersamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnABIVersamento
            End Get
        End Property
        
    End Class
    
End Class
