Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ContiDataTable
        Inherits Global.System.Data.TypedTableBase(Of ContiRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnIdCeePositivo As Global.System.Data.DataColumn
        
        Private columnIdCeeNegativo As Global.System.Data.DataColumn
        
        Private columnIdBanca As Global.System.Data.DataColumn
        
        Private columnSezione As Global.System.Data.DataColumn
        
        Private columnTipoConto As Global.System.Data.DataColumn
        
        Private columnConto As Global.System.Data.DataColumn
        
        Private columnSottoConto As Global.System.Data.DataColumn
        
        Private columnNome As Global.System.Data.DataColumn
        
        Private columnLivello As Global.System.Data.DataColumn
        
        Private columnNomeCEEPositivo As Global.System.Data.DataColumn
        
        Private columnNomeCEENegativo As Global.System.Data.DataColumn
        
        Private columnContoEsteso As Global.System.Data.DataColumn
        
        Private columnTimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "Conti"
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
        Public ReadOnly Property IdCeePositivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCeePositivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdCeeNegativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCeeNegativo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdBancaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdBanca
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
        Public ReadOnly Property TipoContoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoConto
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SottoContoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSottoConto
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
        Public ReadOnly Property LivelloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLivello
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeCEEPositivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeCEEPositivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeCEENegativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeCEENegativo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContoEstesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContoEsteso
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ContiRow
            Get
                Return CType(Me.Rows(index),ContiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ContiRowChanging As ContiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ContiRowChanged As ContiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ContiRowDeleting As ContiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ContiRowDeleted As ContiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddContiRow(ByVal row As ContiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddContiRow(ByVal parentBilancioCEERowByFK_BilancioCEEPositivo_Conti As BilancioCEERow, ByVal parentBilancioCEERowByFK_BilancioCEENegativo_Conti As BilancioCEERow, ByVal parentBancheRowByFK_Banche_Conti As BancheRow, ByVal Sezione As Integer, ByVal TipoConto As Integer, ByVal Conto As String, ByVal SottoConto As String, ByVal Nome As String, ByVal Livello As Short, ByVal NomeCEEPositivo As String, ByVal NomeCEENegativo As String, ByVal ContoEsteso As String, ByVal TimeStamp As Date) As ContiRow
            Dim rowContiRow As ContiRow = CType(Me.NewRow,ContiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Sezione, TipoConto, Conto, SottoConto, Nome, Livello, NomeCEEPositivo, NomeCEENegativo, ContoEsteso, TimeStamp}
            If (Not (parentBilancioCEERowByFK_BilancioCEEPositivo_Conti) Is Nothing) Then
                columnValuesArray(1) = parentBilancioCEERowByFK_BilancioCEEPositivo_Conti(0)
            End If
            If (Not (parentBilancioCEERowByFK_BilancioCEENegativo_Conti) Is Nothing) Then
                columnValuesArray(2) = parentBilancioCEERowByFK_BilancioCEENegativo_Conti(0)
            End If
            If (Not (parentBancheRowByFK_Banche_Conti) Is Nothing) Then
                columnValuesArray(3) = parentBancheRowByFK_Banche_Conti(0)
            End If
            rowContiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowContiRow)
            Return rowContiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddContiRow(ByVal parentBilancioCEERowByFK_BilancioCEEPositivo_Conti As BilancioCEERow, ByVal parentBilancioCEERowByFK_BilancioCEENegativo_Conti As BilancioCEERow, ByVal parentBancheRowByFK_Banche_Conti As BancheRow, ByVal Sezione As Integer, ByVal TipoConto As Integer, ByVal Conto As String, ByVal SottoConto As String, ByVal Nome As String, ByVal TimeStamp As Date) As ContiRow
            Dim rowContiRow As ContiRow = CType(Me.NewRow,ContiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Sezione, TipoConto, Conto, SottoConto, Nome, Nothing, Nothing, Nothing, Nothing, TimeStamp}
            If (Not (parentBilancioCEERowByFK_BilancioCEEPositivo_Conti) Is Nothing) Then
                columnValuesArray(1) = parentBilancioCEERowByFK_BilancioCEEPositivo_Conti(0)
            End If
            If (Not (parentBilancioCEERowByFK_BilancioCEENegativo_Conti) Is Nothing) Then
                columnValuesArray(2) = parentBilancioCEERowByFK_BilancioCEENegativo_Conti(0)
            End If
            If (Not (parentBancheRowByFK_Banche_Conti) Is Nothing) Then
                columnValuesArray(3) = parentBancheRowByFK_Banche_Conti(0)
            End If
            rowContiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowContiRow)
            Return rowContiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As ContiRow
            Return CType(Me.Rows.Find(New Object() {Id}),ContiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContiDataTable = CType(MyBase.Clone,ContiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdCeePositivo = MyBase.Columns("IdCeePositivo")
            Me.columnIdCeeNegativo = MyBase.Columns("IdCeeNegativo")
            Me.columnIdBanca = MyBase.Columns("IdBanca")
            Me.columnSezione = MyBase.Columns("Sezione")
            Me.columnTipoConto = MyBase.Columns("TipoConto")
            Me.columnConto = MyBase.Columns("Conto")
            Me.columnSottoConto = MyBase.Columns("SottoConto")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnLivello = MyBase.Columns("Livello")
            Me.columnNomeCEEPositivo = MyBase.Columns("NomeCEEPositivo")
            Me.columnNomeCEENegativo = MyBase.Columns("NomeCEENegativo")
            Me.columnContoEsteso = MyBase.Columns("ContoEsteso")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdCeePositivo = New Global.System.Data.DataColumn("IdCeePositivo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCeePositivo)
            Me.columnIdCeeNegativo = New Global.System.Data.DataColumn("IdCeeNegativo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCeeNegativo)
            Me.columnIdBanca = New Global.System.Data.DataColumn("IdBanca", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdBanca)
            Me.columnSezione = New Global.System.Data.DataColumn("Sezione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSezione)
            Me.columnTipoConto = New Global.System.Data.DataColumn("TipoConto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoConto)
            Me.columnConto = New Global.System.Data.DataColumn("Conto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConto)
            Me.columnSottoConto = New Global.System.Data.DataColumn("SottoConto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSottoConto)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnLivello = New Global.System.Data.DataColumn("Livello", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLivello)
            Me.columnNomeCEEPositivo = New Global.System.Data.DataColumn("NomeCEEPositivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeCEEPositivo)
            Me.columnNomeCEENegativo = New Global.System.Data.DataColumn("NomeCEENegativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeCEENegativo)
            Me.columnContoEsteso = New Global.System.Data.DataColumn("ContoEsteso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContoEsteso)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnConto}, false))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnTipoConto.DefaultValue = CType(1,Integer)
            Me.columnConto.AllowDBNull = false
            Me.columnConto.Unique = true
            Me.columnConto.MaxLength = 25
            Me.columnSottoConto.MaxLength = 5
            Me.columnNome.MaxLength = 80
            Me.columnLivello.ReadOnly = true
            Me.columnNomeCEEPositivo.ReadOnly = true
            Me.columnNomeCEENegativo.ReadOnly = true
            Me.columnContoEsteso.ReadOnly = true
            Me.columnTimeStamp.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewContiRow() As ContiRow
            Return CType(Me.NewRow,ContiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitExpressions()
            Me.LivelloColumn.Expression = "Len(conto)/5"
            Me.NomeCEEPositivoColumn.Expression = "Parent(FK_BilancioCeePositivo_Conti).ContoPadre"
            Me.NomeCEENegativoColumn.Expression = "Parent(FK_BilancioCeeNegativo_Conti).ContoPadre"
            Me.ContoEstesoColumn.Expression = "TRIM(SUBSTRING(Conto, 1, 5))+iif(TRIM(SUBSTRING(Conto, 6, 5))<>'','.'+TRIM(SUBSTRING(Co"& _ 
                "nto, 6, 5)), '')+iif(TRIM(SUBSTRING(Conto, 11, 5))<>'','.'+TRIM(SUBSTRING(Conto, "& _ 
                "11, 5)), '')+iif(TRIM(SUBSTRING(Conto, 16, 5))<>'','.'+TRIM(SUBSTRING(Conto, 16,"& _ 
                " 5)), '')+iif(TRIM(SUBSTRING(Conto, 21, 5))<>'','.'+TRIM(SUBSTRING(Conto, 21, 5)"& _ 
                "), '')"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ContiRowChangedEvent) Is Nothing) Then
                RaiseEvent ContiRowChanged(Me, New ContiRowChangeEvent(CType(e.Row,ContiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ContiRowChangingEvent) Is Nothing) Then
                RaiseEvent ContiRowChanging(Me, New ContiRowChangeEvent(CType(e.Row,ContiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ContiRowDeletedEvent) Is Nothing) Then
                RaiseEvent ContiRowDeleted(Me, New ContiRowChangeEvent(CType(e.Row,ContiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ContiRowDeletingEvent) Is Nothing) Then
                RaiseEvent ContiRowDeleting(Me, New ContiRowChangeEvent(CType(e.Row,ContiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveContiRow(ByVal row As ContiRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
