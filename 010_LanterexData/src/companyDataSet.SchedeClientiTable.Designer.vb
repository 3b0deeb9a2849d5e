Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SchedeClientiDataTable
        Inherits Global.System.Data.TypedTableBase(Of SchedeClientiRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnIdAnagrafica As Global.System.Data.DataColumn
        
        Private columnIdAgente As Global.System.Data.DataColumn
        
        Private columnIdPagamento As Global.System.Data.DataColumn
        
        Private columnIdListino As Global.System.Data.DataColumn
        
        Private columnIdCategoria As Global.System.Data.DataColumn
        
        Private columnFido As Global.System.Data.DataColumn
        
        Private columnSconto As Global.System.Data.DataColumn
        
        Private columnFatturatoAnnoCorrente As Global.System.Data.DataColumn
        
        Private columnFattureAnnoCorrente As Global.System.Data.DataColumn
        
        Private columnInsolutiAnnoCorrente As Global.System.Data.DataColumn
        
        Private columnNumeroInsolutiAnnoCorrente As Global.System.Data.DataColumn
        
        Private columnFatturatoAnnoPrecedente As Global.System.Data.DataColumn
        
        Private columnFattureAnnoPrecedente As Global.System.Data.DataColumn
        
        Private columnInsolutiAnnoPrecedente As Global.System.Data.DataColumn
        
        Private columnNumeroInsolutiAnnoPrecedente As Global.System.Data.DataColumn
        
        Private columnUltimaFattura As Global.System.Data.DataColumn
        
        Private columnUltimoPagamento As Global.System.Data.DataColumn
        
        Private columnUltimoInsoluto As Global.System.Data.DataColumn
        
        Private columnConto As Global.System.Data.DataColumn
        
        Private columnRagioneSociale As Global.System.Data.DataColumn
        
        Private columnContoEsteso As Global.System.Data.DataColumn
        
        Private columnTimeStamp As Global.System.Data.DataColumn
        
        Private columnCategoriaNome As Global.System.Data.DataColumn
        
        Private columnAgenteNome As Global.System.Data.DataColumn
        
        Private columnPagamentoNome As Global.System.Data.DataColumn
        
        Private columnListinoNome As Global.System.Data.DataColumn
        
        Private columnIdCausaleIVA As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SchedeClientiRowChanging As SchedeClientiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SchedeClientiRowChanged As SchedeClientiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SchedeClientiRowDeleting As SchedeClientiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SchedeClientiRowDeleted As SchedeClientiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AgenteNomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgenteNome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PagamentoNomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagamentoNome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ListinoNomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListinoNome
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SchedeClientiRow
            Get
                Return CType(Me.Rows(index),SchedeClientiRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSchedeClientiRow(ByVal row As SchedeClientiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSchedeClientiRow( _
                    ByVal parentAnagraficheRowByFK_Anagrafiche_SchedeClienti As AnagraficheRow,  _
                    ByVal parentAnagraficheRowByFK_Anagrafiche_SchedeClienti1 As AnagraficheRow,  _
                    ByVal parentPagamentiRowByFK_Pagamenti_SchedeClienti As PagamentiRow,  _
                    ByVal parentListiniRowByFK_Listini_SchedeClienti As ListiniRow,  _
                    ByVal parentCategorieAnagraficheRowByFK_CategorieAnagrafiche_SchedeClienti As CategorieAnagraficheRow,  _
                    ByVal Fido As Double,  _
                    ByVal Sconto As Double,  _
                    ByVal FatturatoAnnoCorrente As Double,  _
                    ByVal FattureAnnoCorrente As Integer,  _
                    ByVal InsolutiAnnoCorrente As Double,  _
                    ByVal NumeroInsolutiAnnoCorrente As Integer,  _
                    ByVal FatturatoAnnoPrecedente As Double,  _
                    ByVal FattureAnnoPrecedente As Integer,  _
                    ByVal InsolutiAnnoPrecedente As Double,  _
                    ByVal NumeroInsolutiAnnoPrecedente As Integer,  _
                    ByVal UltimaFattura As Date,  _
                    ByVal UltimoPagamento As Date,  _
                    ByVal UltimoInsoluto As Date,  _
                    ByVal Conto As String,  _
                    ByVal RagioneSociale As String,  _
                    ByVal ContoEsteso As String,  _
                    ByVal TimeStamp As Date,  _
                    ByVal CategoriaNome As String,  _
                    ByVal AgenteNome As String,  _
                    ByVal PagamentoNome As String,  _
                    ByVal ListinoNome As String,  _
                    ByVal parentCausaliIVARowByFK_CausaliIVA_SchedeClienti As CausaliIVARow) As SchedeClientiRow
            Dim rowSchedeClientiRow As SchedeClientiRow = CType(Me.NewRow,SchedeClientiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Fido, Sconto, FatturatoAnnoCorrente, FattureAnnoCorrente, InsolutiAnnoCorrente, NumeroInsolutiAnnoCorrente, FatturatoAnnoPrecedente, FattureAnnoPrecedente, InsolutiAnnoPrecedente, NumeroInsolutiAnnoPrecedente, UltimaFattura, UltimoPagamento, UltimoInsoluto, Conto, RagioneSociale, ContoEsteso, TimeStamp, CategoriaNome, AgenteNome, PagamentoNome, ListinoNome, Nothing}
            If (Not (parentAnagraficheRowByFK_Anagrafiche_SchedeClienti) Is Nothing) Then
                columnValuesArray(1) = parentAnagraficheRowByFK_Anagrafiche_SchedeClienti(0)
            End If
            If (Not (parentAnagraficheRowByFK_Anagrafiche_SchedeClienti1) Is Nothing) Then
                columnValuesArray(2) = parentAnagraficheRowByFK_Anagrafiche_SchedeClienti1(0)
            End If
            If (Not (parentPagamentiRowByFK_Pagamenti_SchedeClienti) Is Nothing) Then
                columnValuesArray(3) = parentPagamentiRowByFK_Pagamenti_SchedeClienti(0)
            End If
            If (Not (parentListiniRowByFK_Listini_SchedeClienti) Is Nothing) Then
                columnValuesArray(4) = parentListiniRowByFK_Listini_SchedeClienti(0)
            End If
            If (Not (parentCategorieAnagraficheRowByFK_CategorieAnagrafiche_SchedeClienti) Is Nothing) Then
                columnValuesArray(5) = parentCategorieAnagraficheRowByFK_CategorieAnagrafiche_SchedeClienti(0)
            End If
            If (Not (parentCausaliIVARowByFK_CausaliIVA_SchedeClienti) Is Nothing) Then
                columnValuesArray(27) = parentCausaliIVARowByFK_CausaliIVA_SchedeClienti(0)
            End If
            rowSchedeClientiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSchedeClientiRow)
            Return rowSchedeClientiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSchedeClientiRow( _
                    ByVal parentAnagraficheRowByFK_Anagrafiche_SchedeClienti As AnagraficheRow,  _
                    ByVal parentAnagraficheRowByFK_Anagrafiche_SchedeClienti1 As AnagraficheRow,  _
                    ByVal parentPagamentiRowByFK_Pagamenti_SchedeClienti As PagamentiRow,  _
                    ByVal parentListiniRowByFK_Listini_SchedeClienti As ListiniRow,  _
                    ByVal parentCategorieAnagraficheRowByFK_CategorieAnagrafiche_SchedeClienti As CategorieAnagraficheRow,  _
                    ByVal Fido As Double,  _
                    ByVal Sconto As Double,  _
                    ByVal FatturatoAnnoCorrente As Double,  _
                    ByVal FattureAnnoCorrente As Integer,  _
                    ByVal InsolutiAnnoCorrente As Double,  _
                    ByVal NumeroInsolutiAnnoCorrente As Integer,  _
                    ByVal FatturatoAnnoPrecedente As Double,  _
                    ByVal FattureAnnoPrecedente As Integer,  _
                    ByVal InsolutiAnnoPrecedente As Double,  _
                    ByVal NumeroInsolutiAnnoPrecedente As Integer,  _
                    ByVal UltimaFattura As Date,  _
                    ByVal UltimoPagamento As Date,  _
                    ByVal UltimoInsoluto As Date,  _
                    ByVal Conto As String,  _
                    ByVal TimeStamp As Date,  _
                    ByVal parentCausaliIVARowByFK_CausaliIVA_SchedeClienti As CausaliIVARow) As SchedeClientiRow
            Dim rowSchedeClientiRow As SchedeClientiRow = CType(Me.NewRow,SchedeClientiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Fido, Sconto, FatturatoAnnoCorrente, FattureAnnoCorrente, InsolutiAnnoCorrente, NumeroInsolutiAnnoCorrente, FatturatoAnnoPrecedente, FattureAnnoPrecedente, InsolutiAnnoPrecedente, NumeroInsolutiAnnoPrecedente, UltimaFattura, UltimoPagamento, UltimoInsoluto, Conto, Nothing, Nothing, TimeStamp, Nothing, Nothing, Nothing, Nothing, Nothing}
            If (Not (parentAnagraficheRowByFK_Anagrafiche_SchedeClienti) Is Nothing) Then
                columnValuesArray(1) = parentAnagraficheRowByFK_Anagrafiche_SchedeClienti(0)
            End If
            If (Not (parentAnagraficheRowByFK_Anagrafiche_SchedeClienti1) Is Nothing) Then
                columnValuesArray(2) = parentAnagraficheRowByFK_Anagrafiche_SchedeClienti1(0)
            End If
            If (Not (parentPagamentiRowByFK_Pagamenti_SchedeClienti) Is Nothing) Then
                columnValuesArray(3) = parentPagamentiRowByFK_Pagamenti_SchedeClienti(0)
            End If
            If (Not (parentListiniRowByFK_Listini_SchedeClienti) Is Nothing) Then
                columnValuesArray(4) = parentListiniRowByFK_Listini_SchedeClienti(0)
            End If
            If (Not (parentCategorieAnagraficheRowByFK_CategorieAnagrafiche_SchedeClienti) Is Nothing) Then
                columnValuesArray(5) = parentCategorieAnagraficheRowByFK_CategorieAnagrafiche_SchedeClienti(0)
            End If
            If (Not (parentCausaliIVARowByFK_CausaliIVA_SchedeClienti) Is Nothing) Then
                columnValuesArray(27) = parentCausaliIVARowByFK_CausaliIVA_SchedeClienti(0)
            End If
            rowSchedeClientiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSchedeClientiRow)
            Return rowSchedeClientiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As SchedeClientiRow
            Return CType(Me.Rows.Find(New Object() {Id}),SchedeClientiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SchedeClientiDataTable = CType(MyBase.Clone,SchedeClientiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SchedeClientiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdAnagrafica = MyBase.Columns("IdAnagrafica")
            Me.columnIdAgente = MyBase.Columns("IdAgente")
            Me.columnIdPagamento = MyBase.Columns("IdPagamento")
            Me.columnIdListino = MyBase.Columns("IdListino")
            Me.columnIdCategoria = MyBase.Columns("IdCategoria")
            Me.columnFido = MyBase.Columns("Fido")
            Me.columnSconto = MyBase.Columns("Sconto")
            Me.columnFatturatoAnnoCorrente = MyBase.Columns("FatturatoAnnoCorrente")
            Me.columnFattureAnnoCorrente = MyBase.Columns("FattureAnnoCorrente")
            Me.columnInsolutiAnnoCorrente = MyBase.Columns("InsolutiAnnoCorrente")
            Me.columnNumeroInsolutiAnnoCorrente = MyBase.Columns("NumeroInsolutiAnnoCorrente")
            Me.columnFatturatoAnnoPrecedente = MyBase.Columns("FatturatoAnnoPrecedente")
            Me.columnFattureAnnoPrecedente = MyBase.Columns("FattureAnnoPrecedente")
            Me.columnInsolutiAnnoPrecedente = MyBase.Columns("InsolutiAnnoPrecedente")
            Me.columnNumeroInsolutiAnnoPrecedente = MyBase.Columns("NumeroInsolutiAnnoPrecedente")
            Me.columnUltimaFattura = MyBase.Columns("UltimaFattura")
            Me.columnUltimoPagamento = MyBase.Columns("UltimoPagamento")
            Me.columnUltimoInsoluto = MyBase.Columns("UltimoInsoluto")
            Me.columnConto = MyBase.Columns("Conto")
            Me.columnRagioneSociale = MyBase.Columns("RagioneSociale")
            Me.columnContoEsteso = MyBase.Columns("ContoEsteso")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnCategoriaNome = MyBase.Columns("CategoriaNome")
            Me.columnAgenteNome = MyBase.Columns("AgenteNome")
            Me.columnPagamentoNome = MyBase.Columns("PagamentoNome")
            Me.columnListinoNome = MyBase.Columns("ListinoNome")
            Me.columnIdCausaleIVA = MyBase.Columns("IdCausaleIVA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdAnagrafica = New Global.System.Data.DataColumn("IdAnagrafica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAnagrafica)
            Me.columnIdAgente = New Global.System.Data.DataColumn("IdAgente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAgente)
            Me.columnIdPagamento = New Global.System.Data.DataColumn("IdPagamento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPagamento)
            Me.columnIdListino = New Global.System.Data.DataColumn("IdListino", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdListino)
            Me.columnIdCategoria = New Global.System.Data.DataColumn("IdCategoria", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCategoria)
            Me.columnFido = New Global.System.Data.DataColumn("Fido", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFido)
            Me.columnSconto = New Global.System.Data.DataColumn("Sconto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto)
            Me.columnFatturatoAnnoCorrente = New Global.System.Data.DataColumn("FatturatoAnnoCorrente", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatturatoAnnoCorrente)
            Me.columnFattureAnnoCorrente = New Global.System.Data.DataColumn("FattureAnnoCorrente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFattureAnnoCorrente)
            Me.columnInsolutiAnnoCorrente = New Global.System.Data.DataColumn("InsolutiAnnoCorrente", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsolutiAnnoCorrente)
            Me.columnNumeroInsolutiAnnoCorrente = New Global.System.Data.DataColumn("NumeroInsolutiAnnoCorrente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroInsolutiAnnoCorrente)
            Me.columnFatturatoAnnoPrecedente = New Global.System.Data.DataColumn("FatturatoAnnoPrecedente", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatturatoAnnoPrecedente)
            Me.columnFattureAnnoPrecedente = New Global.System.Data.DataColumn("FattureAnnoPrecedente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFattureAnnoPrecedente)
            Me.columnInsolutiAnnoPrecedente = New Global.System.Data.DataColumn("InsolutiAnnoPrecedente", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsolutiAnnoPrecedente)
            Me.columnNumeroInsolutiAnnoPrecedente = New Global.System.Data.DataColumn("NumeroInsolutiAnnoPrecedente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroInsolutiAnnoPrecedente)
            Me.columnUltimaFattura = New Global.System.Data.DataColumn("UltimaFattura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUltimaFattura)
            Me.columnUltimoPagamento = New Global.System.Data.DataColumn("UltimoPagamento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUltimoPagamento)
            Me.columnUltimoInsoluto = New Global.System.Data.DataColumn("UltimoInsoluto", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUltimoInsoluto)
            Me.columnConto = New Global.System.Data.DataColumn("Conto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConto)
            Me.columnRagioneSociale = New Global.System.Data.DataColumn("RagioneSociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale)
            Me.columnContoEsteso = New Global.System.Data.DataColumn("ContoEsteso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContoEsteso)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnCategoriaNome = New Global.System.Data.DataColumn("CategoriaNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoriaNome)
            Me.columnAgenteNome = New Global.System.Data.DataColumn("AgenteNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgenteNome)
            Me.columnPagamentoNome = New Global.System.Data.DataColumn("PagamentoNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagamentoNome)
            Me.columnListinoNome = New Global.System.Data.DataColumn("ListinoNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListinoNome)
            Me.columnIdCausaleIVA = New Global.System.Data.DataColumn("IdCausaleIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCausaleIVA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnFido.DefaultValue = CType(0R,Double)
            Me.columnSconto.DefaultValue = CType(0R,Double)
            Me.columnFatturatoAnnoCorrente.DefaultValue = CType(0R,Double)
            Me.columnFattureAnnoCorrente.DefaultValue = CType(0,Integer)
            Me.columnInsolutiAnnoCorrente.DefaultValue = CType(0R,Double)
            Me.columnNumeroInsolutiAnnoCorrente.DefaultValue = CType(0,Integer)
            Me.columnFatturatoAnnoPrecedente.DefaultValue = CType(0R,Double)
            Me.columnFattureAnnoPrecedente.DefaultValue = CType(0,Integer)
            Me.columnInsolutiAnnoPrecedente.DefaultValue = CType(0R,Double)
            Me.columnNumeroInsolutiAnnoPrecedente.DefaultValue = CType(0,Integer)
            Me.columnConto.MaxLength = 25
            Me.columnRagioneSociale.ReadOnly = true
            Me.columnContoEsteso.ReadOnly = true
            Me.columnTimeStamp.ReadOnly = true
            Me.columnCategoriaNome.ReadOnly = true
            Me.columnAgenteNome.ReadOnly = true
            Me.columnPagamentoNome.ReadOnly = true
            Me.columnListinoNome.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSchedeClientiRow() As SchedeClientiRow
            Return CType(Me.NewRow,SchedeClientiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SchedeClientiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SchedeClientiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitExpressions()
            Me.RagioneSocialeColumn.Expression = "Parent(FK_Anagrafiche_SchedeClienti).RagioneSociale1"
            Me.ContoEstesoColumn.Expression = "TRIM(SUBSTRING(Conto, 1, 5))+iif(TRIM(SUBSTRING(Conto, 6, 5))<>'','.'+TRIM(SUBSTRING(Conto,"& _ 
                " 6, 5)), '')+iif(TRIM(SUBSTRING(Conto, 11, 5))<>'','.'+TRIM(SUBSTRING(Conto, 11, "& _ 
                "5)), '')+iif(TRIM(SUBSTRING(Conto, 16, 5))<>'','.'+TRIM(SUBSTRING(Conto, 16, 5)),"& _ 
                " '')+iif(TRIM(SUBSTRING(Conto, 21, 5))<>'','.'+TRIM(SUBSTRING(Conto, 21, 5)), '')"
            Me.CategoriaNomeColumn.Expression = "Parent(FK_CategorieAnagrafiche_SchedeClienti).Nome"
            Me.AgenteNomeColumn.Expression = "parent(fk_anagrafiche_schedeclienti1).ragionesociale1"
            Me.PagamentoNomeColumn.Expression = "parent(fk_pagamenti_schedeclienti).nome"
            Me.ListinoNomeColumn.Expression = "parent(fk_listini_schedeclienti).nome"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SchedeClientiRowChangedEvent) Is Nothing) Then
                RaiseEvent SchedeClientiRowChanged(Me, New SchedeClientiRowChangeEvent(CType(e.Row,SchedeClientiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SchedeClientiRowChangingEvent) Is Nothing) Then
                RaiseEvent SchedeClientiRowChanging(Me, New SchedeClientiRowChangeEvent(CType(e.Row,SchedeClientiRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
