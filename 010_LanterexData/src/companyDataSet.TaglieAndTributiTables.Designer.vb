Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TaglieDataTable
        Inherits Global.System.Data.TypedTableBase(Of TaglieRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TaglieRowChanging As TaglieRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TaglieRowChanged As TaglieRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TaglieRowDeleting As TaglieRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TaglieRowDeleted As TaglieRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTaglieRow(ByVal row As TaglieRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTaglieRow( _
                    ByVal Nome As String,  _
                    ByVal Taglia1 As String,  _
                    ByVal Taglia2 As String,  _
                    ByVal Taglia3 As String,  _
                    ByVal Taglia4 As String,  _
                    ByVal Taglia5 As String,  _
                    ByVal Taglia6 As String,  _
                    ByVal Taglia7 As String,  _
                    ByVal Taglia8 As String,  _
                    ByVal Taglia9 As String,  _
                    ByVal Taglia10 As String,  _
                    ByVal Taglia11 As String,  _
                    ByVal Taglia12 As String,  _
                    ByVal Taglia13 As String,  _
                    ByVal Taglia14 As String,  _
                    ByVal Taglia15 As String,  _
                    ByVal Taglia16 As String,  _
                    ByVal TimeStamp As Date) As TaglieRow
            Dim rowTaglieRow As TaglieRow = CType(Me.NewRow,TaglieRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nome, Taglia1, Taglia2, Taglia3, Taglia4, Taglia5, Taglia6, Taglia7, Taglia8, Taglia9, Taglia10, Taglia11, Taglia12, Taglia13, Taglia14, Taglia15, Taglia16, TimeStamp}
            rowTaglieRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTaglieRow)
            Return rowTaglieRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As TaglieRow
            Return CType(Me.Rows.Find(New Object() {Id}),TaglieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TaglieDataTable = CType(MyBase.Clone,TaglieDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TaglieDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnTaglia1 = MyBase.Columns("Taglia1")
            Me.columnTaglia2 = MyBase.Columns("Taglia2")
            Me.columnTaglia3 = MyBase.Columns("Taglia3")
            Me.columnTaglia4 = MyBase.Columns("Taglia4")
            Me.columnTaglia5 = MyBase.Columns("Taglia5")
            Me.columnTaglia6 = MyBase.Columns("Taglia6")
            Me.columnTaglia7 = MyBase.Columns("Taglia7")
            Me.columnTaglia8 = MyBase.Columns("Taglia8")
            Me.columnTaglia9 = MyBase.Columns("Taglia9")
            Me.columnTaglia10 = MyBase.Columns("Taglia10")
            Me.columnTaglia11 = MyBase.Columns("Taglia11")
            Me.columnTaglia12 = MyBase.Columns("Taglia12")
            Me.columnTaglia13 = MyBase.Columns("Taglia13")
            Me.columnTaglia14 = MyBase.Columns("Taglia14")
            Me.columnTaglia15 = MyBase.Columns("Taglia15")
            Me.columnTaglia16 = MyBase.Columns("Taglia16")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnTaglia1 = New Global.System.Data.DataColumn("Taglia1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia1)
            Me.columnTaglia2 = New Global.System.Data.DataColumn("Taglia2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia2)
            Me.columnTaglia3 = New Global.System.Data.DataColumn("Taglia3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia3)
            Me.columnTaglia4 = New Global.System.Data.DataColumn("Taglia4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia4)
            Me.columnTaglia5 = New Global.System.Data.DataColumn("Taglia5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia5)
            Me.columnTaglia6 = New Global.System.Data.DataColumn("Taglia6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia6)
            Me.columnTaglia7 = New Global.System.Data.DataColumn("Taglia7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia7)
            Me.columnTaglia8 = New Global.System.Data.DataColumn("Taglia8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia8)
            Me.columnTaglia9 = New Global.System.Data.DataColumn("Taglia9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia9)
            Me.columnTaglia10 = New Global.System.Data.DataColumn("Taglia10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia10)
            Me.columnTaglia11 = New Global.System.Data.DataColumn("Taglia11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia11)
            Me.columnTaglia12 = New Global.System.Data.DataColumn("Taglia12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia12)
            Me.columnTaglia13 = New Global.System.Data.DataColumn("Taglia13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia13)
            Me.columnTaglia14 = New Global.System.Data.DataColumn("Taglia14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia14)
            Me.columnTaglia15 = New Global.System.Data.DataColumn("Taglia15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia15)
            Me.columnTaglia16 = New Global.System.Data.DataColumn("Taglia16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaglia16)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnNome.MaxLength = 40
            Me.columnTaglia1.MaxLength = 5
            Me.columnTaglia2.MaxLength = 5
            Me.columnTaglia3.MaxLength = 5
            Me.columnTaglia4.MaxLength = 5
            Me.columnTaglia5.MaxLength = 5
            Me.columnTaglia6.MaxLength = 5
            Me.columnTaglia7.MaxLength = 5
            Me.columnTaglia8.MaxLength = 5
            Me.columnTaglia9.MaxLength = 5
            Me.columnTaglia10.MaxLength = 5
            Me.columnTaglia11.MaxLength = 5
            Me.columnTaglia12.MaxLength = 5
            Me.columnTaglia13.MaxLength = 5
            Me.columnTaglia14.MaxLength = 5
            Me.columnTaglia15.MaxLength = 5
            Me.columnTaglia16.MaxLength = 5
            Me.columnTimeStamp.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTaglieRow() As TaglieRow
            Return CType(Me.NewRow,TaglieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TaglieRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TaglieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TaglieRowChangedEvent) Is Nothing) Then
                RaiseEvent TaglieRowChanged(Me, New TaglieRowChangeEvent(CType(e.Row,TaglieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TaglieRowChangingEvent) Is Nothing) Then
                RaiseEvent TaglieRowChanging(Me, New TaglieRowChangeEvent(CType(e.Row,TaglieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TaglieRowDeletedEvent) Is Nothing) Then
                RaiseEvent TaglieRowDeleted(Me, New TaglieRowChangeEvent(CType(e.Row,TaglieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TaglieRowDeletingEvent) Is Nothing) Then
                RaiseEvent TaglieRowDeleting(Me, New TaglieRowChangeEvent(CType(e.Row,TaglieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTaglieRow(ByVal row As TaglieRow)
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
            attribute2.FixedValue = "TaglieDataTable"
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
    Partial Public Class TributiDataTable
        Inherits Global.System.Data.TypedTableBase(Of TributiRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnIdModello As Global.System.Data.DataColumn
        
        Private columnSezione As Global.System.Data.DataColumn
        
        Private columnIsRavvedimentoICI As Global.System.Data.DataColumn
        
        Private columnIsVariazioneImmobileICI As Global.System.Data.DataColumn
        
        Private columnIsAccontoICI As Global.System.Data.DataColumn
        
        Private columnIsSaldoICI As Global.System.Data.DataColumn
        
        Private columnCodiceTributo As Global.System.Data.DataColumn
        
        Private columnRateazione As Global.System.Data.DataColumn
        
        Private columnAnnoDiRiferimento As Global.System.Data.DataColumn
        
        Private columnImportoDebito As Global.System.Data.DataColumn
        
        Private columnImportoCredito As Global.System.Data.DataColumn
        
        Private columnCodiceSedeINPS As Global.System.Data.DataColumn
        
        Private columnCausaleContributoINPS As Global.System.Data.DataColumn
        
        Private columnMatricolaINPS As Global.System.Data.DataColumn
        
        Private columnPeriodoDa As Global.System.Data.DataColumn
        
        Private columnPeriodoA As Global.System.Data.DataColumn
        
        Private columnCodiceRegioneEnte As Global.System.Data.DataColumn
        
        Private columnNumeroImmobiliICI As Global.System.Data.DataColumn
        
        Private columnDetrazioneICIAbitazionePrincipale As Global.System.Data.DataColumn
        
        Private columnCodiceSedeINAIL As Global.System.Data.DataColumn
        
        Private columnPosizioneNumeroINAIL As Global.System.Data.DataColumn
        
        Private columnPosizioneccINAIL As Global.System.Data.DataColumn
        
        Private columnNumeroDiRiferimentoINAIL As Global.System.Data.DataColumn
        
        Private columnCausaleINAIL As Global.System.Data.DataColumn
        
        Private columnCodiceEntePREVIDENZA As Global.System.Data.DataColumn
        
        Private columnCodiceSedeEntePREVIDENZA As Global.System.Data.DataColumn
        
        Private columnCausaleContributoPREVIDENZA As Global.System.Data.DataColumn
        
        Private columnCodicePosizionePREVIDENZA As Global.System.Data.DataColumn
        
        Private columnTimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tributi"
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
        Public ReadOnly Property IdModelloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdModello
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SezioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSezione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsRavvedimentoICIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRavvedimentoICI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsVariazioneImmobileICIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsVariazioneImmobileICI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAccontoICIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAccontoICI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsSaldoICIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSaldoICI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodiceTributoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceTributo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RateazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AnnoDiRiferimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnoDiRiferimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImportoDebitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoDebito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImportoCreditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoCredito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodiceSedeINPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceSedeINPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CausaleContributoINPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCausaleContributoINPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MatricolaINPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatricolaINPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PeriodoDaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodoDa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PeriodoAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodoA
            End Get
        End Property
        
    End Class
    
End Class
