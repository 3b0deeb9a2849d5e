Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DettagliInventarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of DettagliInventarioRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BarcodeArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarcodeArticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProduttoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduttore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodiceProduttoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceProduttore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodiceFornitoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceFornitore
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DettagliInventarioRow
            Get
                Return CType(Me.Rows(index),DettagliInventarioRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDettagliInventarioRow(ByVal row As DettagliInventarioRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDettagliInventarioRow( _
                    ByVal parentInventariRowByFK_Inventari_DettagliInventario As InventariRow,  _
                    ByVal parentArticoliRowByFK_Articoli_DettagliInventario As ArticoliRow,  _
                    ByVal Giacenza As Double,  _
                    ByVal Tag As String,  _
                    ByVal TagData As Date,  _
                    ByVal TagExtra As String,  _
                    ByVal Colore As String,  _
                    ByVal Valore As Double,  _
                    ByVal Tipo As Short,  _
                    ByVal IdMagazzino As Integer,  _
                    ByVal TimeStamp As Date,  _
                    ByVal CodiceArticolo As String,  _
                    ByVal NomeArticolo As String,  _
                    ByVal MarcaArticolo As String,  _
                    ByVal GruppoArticolo As String,  _
                    ByVal CategoriaArticolo As String,  _
                    ByVal BarcodeArticolo As String,  _
                    ByVal Produttore As String,  _
                    ByVal CodiceProduttore As String,  _
                    ByVal CodiceFornitore As String) As DettagliInventarioRow
            Dim rowDettagliInventarioRow As DettagliInventarioRow = CType(Me.NewRow,DettagliInventarioRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Giacenza, Tag, TagData, TagExtra, Colore, Valore, Tipo, IdMagazzino, TimeStamp, CodiceArticolo, NomeArticolo, MarcaArticolo, GruppoArticolo, CategoriaArticolo, BarcodeArticolo, Produttore, CodiceProduttore, CodiceFornitore}
            If (Not (parentInventariRowByFK_Inventari_DettagliInventario) Is Nothing) Then
                columnValuesArray(1) = parentInventariRowByFK_Inventari_DettagliInventario(0)
            End If
            If (Not (parentArticoliRowByFK_Articoli_DettagliInventario) Is Nothing) Then
                columnValuesArray(2) = parentArticoliRowByFK_Articoli_DettagliInventario(0)
            End If
            rowDettagliInventarioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDettagliInventarioRow)
            Return rowDettagliInventarioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDettagliInventarioRow( _
                    ByVal parentInventariRowByFK_Inventari_DettagliInventario As InventariRow,  _
                    ByVal parentArticoliRowByFK_Articoli_DettagliInventario As ArticoliRow,  _
                    ByVal Giacenza As Double,  _
                    ByVal Tag As String,  _
                    ByVal TagData As Date,  _
                    ByVal TagExtra As String,  _
                    ByVal Colore As String,  _
                    ByVal Valore As Double,  _
                    ByVal TimeStamp As Date) As DettagliInventarioRow
            Dim rowDettagliInventarioRow As DettagliInventarioRow = CType(Me.NewRow,DettagliInventarioRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Giacenza, Tag, TagData, TagExtra, Colore, Valore, Nothing, Nothing, TimeStamp, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}
            If (Not (parentInventariRowByFK_Inventari_DettagliInventario) Is Nothing) Then
                columnValuesArray(1) = parentInventariRowByFK_Inventari_DettagliInventario(0)
            End If
            If (Not (parentArticoliRowByFK_Articoli_DettagliInventario) Is Nothing) Then
                columnValuesArray(2) = parentArticoliRowByFK_Articoli_DettagliInventario(0)
            End If
            rowDettagliInventarioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDettagliInventarioRow)
            Return rowDettagliInventarioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As DettagliInventarioRow
            Return CType(Me.Rows.Find(New Object() {Id}),DettagliInventarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DettagliInventarioDataTable = CType(MyBase.Clone,DettagliInventarioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DettagliInventarioDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdInventario = MyBase.Columns("IdInventario")
            Me.columnIdArticolo = MyBase.Columns("IdArticolo")
            Me.columnGiacenza = MyBase.Columns("Giacenza")
            Me.columnTag = MyBase.Columns("Tag")
            Me.columnTagData = MyBase.Columns("TagData")
            Me.columnTagExtra = MyBase.Columns("TagExtra")
            Me.columnColore = MyBase.Columns("Colore")
            Me.columnValore = MyBase.Columns("Valore")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnIdMagazzino = MyBase.Columns("IdMagazzino")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnCodiceArticolo = MyBase.Columns("CodiceArticolo")
            Me.columnNomeArticolo = MyBase.Columns("NomeArticolo")
            Me.columnMarcaArticolo = MyBase.Columns("MarcaArticolo")
            Me.columnGruppoArticolo = MyBase.Columns("GruppoArticolo")
            Me.columnCategoriaArticolo = MyBase.Columns("CategoriaArticolo")
            Me.columnBarcodeArticolo = MyBase.Columns("BarcodeArticolo")
            Me.columnProduttore = MyBase.Columns("Produttore")
            Me.columnCodiceProduttore = MyBase.Columns("CodiceProduttore")
            Me.columnCodiceFornitore = MyBase.Columns("CodiceFornitore")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdInventario = New Global.System.Data.DataColumn("IdInventario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdInventario)
            Me.columnIdArticolo = New Global.System.Data.DataColumn("IdArticolo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdArticolo)
            Me.columnGiacenza = New Global.System.Data.DataColumn("Giacenza", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiacenza)
            Me.columnTag = New Global.System.Data.DataColumn("Tag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTag)
            Me.columnTagData = New Global.System.Data.DataColumn("TagData", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTagData)
            Me.columnTagExtra = New Global.System.Data.DataColumn("TagExtra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTagExtra)
            Me.columnColore = New Global.System.Data.DataColumn("Colore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColore)
            Me.columnValore = New Global.System.Data.DataColumn("Valore", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValore)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnIdMagazzino = New Global.System.Data.DataColumn("IdMagazzino", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdMagazzino)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnCodiceArticolo = New Global.System.Data.DataColumn("CodiceArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceArticolo)
            Me.columnNomeArticolo = New Global.System.Data.DataColumn("NomeArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeArticolo)
            Me.columnMarcaArticolo = New Global.System.Data.DataColumn("MarcaArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarcaArticolo)
            Me.columnGruppoArticolo = New Global.System.Data.DataColumn("GruppoArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGruppoArticolo)
            Me.columnCategoriaArticolo = New Global.System.Data.DataColumn("CategoriaArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoriaArticolo)
            Me.columnBarcodeArticolo = New Global.System.Data.DataColumn("BarcodeArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcodeArticolo)
            Me.columnProduttore = New Global.System.Data.DataColumn("Produttore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduttore)
            Me.columnCodiceProduttore = New Global.System.Data.DataColumn("CodiceProduttore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceProduttore)
            Me.columnCodiceFornitore = New Global.System.Data.DataColumn("CodiceFornitore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceFornitore)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnGiacenza.DefaultValue = CType(0,Double)
            Me.columnTag.MaxLength = 20
            Me.columnColore.MaxLength = 20
            Me.columnValore.DefaultValue = CType(0,Double)
            Me.columnTipo.ReadOnly = true
            Me.columnIdMagazzino.ReadOnly = true
            Me.columnTimeStamp.ReadOnly = true
            Me.columnCodiceArticolo.ReadOnly = true
            Me.columnNomeArticolo.ReadOnly = true
            Me.columnMarcaArticolo.ReadOnly = true
            Me.columnGruppoArticolo.ReadOnly = true
            Me.columnCategoriaArticolo.ReadOnly = true
            Me.columnBarcodeArticolo.ReadOnly = true
            Me.columnProduttore.ReadOnly = true
            Me.columnCodiceProduttore.ReadOnly = true
            Me.columnCodiceFornitore.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDettagliInventarioRow() As DettagliInventarioRow
            Return CType(Me.NewRow,DettagliInventarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DettagliInventarioRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DettagliInventarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitExpressions()
            Me.TipoColumn.Expression = "Parent(FK_Inventari_DettagliInventario).Tipo"
            Me.IdMagazzinoColumn.Expression = "Parent(FK_Inventari_DettagliInventario).IdMagazzino"
            Me.CodiceArticoloColumn.Expression = "Parent(FK_Articoli_DettagliInventario).Codice"
            Me.NomeArticoloColumn.Expression = "Parent(FK_Articoli_DettagliInventario).Nome"
            Me.MarcaArticoloColumn.Expression = "Parent(FK_Articoli_DettagliInventario).NomeMarca"
            Me.GruppoArticoloColumn.Expression = "Parent(FK_Articoli_DettagliInventario).NomeGruppo"
            Me.CategoriaArticoloColumn.Expression = "Parent(FK_Articoli_DettagliInventario).NomeCategoria"
            Me.BarcodeArticoloColumn.Expression = "Parent(FK_Articoli_DettagliInventario).Barcode"
            Me.ProduttoreColumn.Expression = "Parent(FK_Articoli_DettagliInventario).NomeProduttore"
            Me.CodiceProduttoreColumn.Expression = "Parent(FK_Articoli_DettagliInventario).CodiceProduttore"
            Me.CodiceFornitoreColumn.Expression = "Parent(FK_Articoli_DettagliInventario).CodiceFornitore"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DettagliInventarioRowChangedEvent) Is Nothing) Then
                RaiseEvent DettagliInventarioRowChanged(Me, New DettagliInventarioRowChangeEvent(CType(e.Row,DettagliInventarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DettagliInventarioRowChangingEvent) Is Nothing) Then
                RaiseEvent DettagliInventarioRowChanging(Me, New DettagliInventarioRowChangeEvent(CType(e.Row,DettagliInventarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DettagliInventarioRowDeletedEvent) Is Nothing) Then
                RaiseEvent DettagliInventarioRowDeleted(Me, New DettagliInventarioRowChangeEvent(CType(e.Row,DettagliInventarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DettagliInventarioRowDeletingEvent) Is Nothing) Then
                RaiseEvent DettagliInventarioRowDeleting(Me, New DettagliInventarioRowChangeEvent(CType(e.Row,DettagliInventarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDettagliInventarioRow(ByVal row As DettagliInventarioRow)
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
            attribute2.FixedValue = "DettagliInventarioDataTable"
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
    
End Class
