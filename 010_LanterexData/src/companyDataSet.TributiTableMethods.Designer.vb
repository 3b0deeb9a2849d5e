Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TributiDataTable
        Inherits Global.System.Data.TypedTableBase(Of TributiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodiceRegioneEnteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceRegioneEnte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroImmobiliICIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroImmobiliICI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DetrazioneICIAbitazionePrincipaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetrazioneICIAbitazionePrincipale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodiceSedeINAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceSedeINAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PosizioneNumeroINAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosizioneNumeroINAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PosizioneccINAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosizioneccINAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroDiRiferimentoINAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroDiRiferimentoINAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CausaleINAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCausaleINAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodiceEntePREVIDENZAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceEntePREVIDENZA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodiceSedeEntePREVIDENZAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceSedeEntePREVIDENZA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CausaleContributoPREVIDENZAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCausaleContributoPREVIDENZA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodicePosizionePREVIDENZAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodicePosizionePREVIDENZA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TributiRow
            Get
                Return CType(Me.Rows(index),TributiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TributiRowChanging As TributiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TributiRowChanged As TributiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TributiRowDeleting As TributiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TributiRowDeleted As TributiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTributiRow(ByVal row As TributiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTributiRow( _
                    ByVal parentModelliF24RowByFK_ModelliF24_Tributi As ModelliF24Row,  _
                    ByVal Sezione As Integer,  _
                    ByVal IsRavvedimentoICI As Boolean,  _
                    ByVal IsVariazioneImmobileICI As Boolean,  _
                    ByVal IsAccontoICI As Boolean,  _
                    ByVal IsSaldoICI As Boolean,  _
                    ByVal CodiceTributo As String,  _
                    ByVal Rateazione As String,  _
                    ByVal AnnoDiRiferimento As String,  _
                    ByVal ImportoDebito As Double,  _
                    ByVal ImportoCredito As Double,  _
                    ByVal CodiceSedeINPS As String,  _
                    ByVal CausaleContributoINPS As String,  _
                    ByVal MatricolaINPS As String,  _
                    ByVal PeriodoDa As Date,  _
                    ByVal PeriodoA As Date,  _
                    ByVal CodiceRegioneEnte As String,  _
                    ByVal NumeroImmobiliICI As Integer,  _
                    ByVal DetrazioneICIAbitazionePrincipale As Double,  _
                    ByVal CodiceSedeINAIL As String,  _
                    ByVal PosizioneNumeroINAIL As String,  _
                    ByVal PosizioneccINAIL As String,  _
                    ByVal NumeroDiRiferimentoINAIL As String,  _
                    ByVal CausaleINAIL As String,  _
                    ByVal CodiceEntePREVIDENZA As String,  _
                    ByVal CodiceSedeEntePREVIDENZA As String,  _
                    ByVal CausaleContributoPREVIDENZA As String,  _
                    ByVal CodicePosizionePREVIDENZA As String,  _
                    ByVal TimeStamp As Date) As TributiRow
            Dim rowTributiRow As TributiRow = CType(Me.NewRow,TributiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Sezione, IsRavvedimentoICI, IsVariazioneImmobileICI, IsAccontoICI, IsSaldoICI, CodiceTributo, Rateazione, AnnoDiRiferimento, ImportoDebito, ImportoCredito, CodiceSedeINPS, CausaleContributoINPS, MatricolaINPS, PeriodoDa, PeriodoA, CodiceRegioneEnte, NumeroImmobiliICI, DetrazioneICIAbitazionePrincipale, CodiceSedeINAIL, PosizioneNumeroINAIL, PosizioneccINAIL, NumeroDiRiferimentoINAIL, CausaleINAIL, CodiceEntePREVIDENZA, CodiceSedeEntePREVIDENZA, CausaleContributoPREVIDENZA, CodicePosizionePREVIDENZA, TimeStamp}
            If (Not (parentModelliF24RowByFK_ModelliF24_Tributi) Is Nothing) Then
                columnValuesArray(1) = parentModelliF24RowByFK_ModelliF24_Tributi(0)
            End If
            rowTributiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTributiRow)
            Return rowTributiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As TributiRow
            Return CType(Me.Rows.Find(New Object() {Id}),TributiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TributiDataTable = CType(MyBase.Clone,TributiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TributiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdModello = MyBase.Columns("IdModello")
            Me.columnSezione = MyBase.Columns("Sezione")
            Me.columnIsRavvedimentoICI = MyBase.Columns("IsRavvedimentoICI")
            Me.columnIsVariazioneImmobileICI = MyBase.Columns("IsVariazioneImmobileICI")
            Me.columnIsAccontoICI = MyBase.Columns("IsAccontoICI")
            Me.columnIsSaldoICI = MyBase.Columns("IsSaldoICI")
            Me.columnCodiceTributo = MyBase.Columns("CodiceTributo")
            Me.columnRateazione = MyBase.Columns("Rateazione")
            Me.columnAnnoDiRiferimento = MyBase.Columns("AnnoDiRiferimento")
            Me.columnImportoDebito = MyBase.Columns("ImportoDebito")
            Me.columnImportoCredito = MyBase.Columns("ImportoCredito")
            Me.columnCodiceSedeINPS = MyBase.Columns("CodiceSedeINPS")
            Me.columnCausaleContributoINPS = MyBase.Columns("CausaleContributoINPS")
            Me.columnMatricolaINPS = MyBase.Columns("MatricolaINPS")
            Me.columnPeriodoDa = MyBase.Columns("PeriodoDa")
            Me.columnPeriodoA = MyBase.Columns("PeriodoA")
            Me.columnCodiceRegioneEnte = MyBase.Columns("CodiceRegioneEnte")
            Me.columnNumeroImmobiliICI = MyBase.Columns("NumeroImmobiliICI")
            Me.columnDetrazioneICIAbitazionePrincipale = MyBase.Columns("DetrazioneICIAbitazionePrincipale")
            Me.columnCodiceSedeINAIL = MyBase.Columns("CodiceSedeINAIL")
            Me.columnPosizioneNumeroINAIL = MyBase.Columns("PosizioneNumeroINAIL")
            Me.columnPosizioneccINAIL = MyBase.Columns("PosizioneccINAIL")
            Me.columnNumeroDiRiferimentoINAIL = MyBase.Columns("NumeroDiRiferimentoINAIL")
            Me.columnCausaleINAIL = MyBase.Columns("CausaleINAIL")
            Me.columnCodiceEntePREVIDENZA = MyBase.Columns("CodiceEntePREVIDENZA")
            Me.columnCodiceSedeEntePREVIDENZA = MyBase.Columns("CodiceSedeEntePREVIDENZA")
            Me.columnCausaleContributoPREVIDENZA = MyBase.Columns("CausaleContributoPREVIDENZA")
            Me.columnCodicePosizionePREVIDENZA = MyBase.Columns("CodicePosizionePREVIDENZA")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdModello = New Global.System.Data.DataColumn("IdModello", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModello)
            Me.columnSezione = New Global.System.Data.DataColumn("Sezione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSezione)
            Me.columnIsRavvedimentoICI = New Global.System.Data.DataColumn("IsRavvedimentoICI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRavvedimentoICI)
            Me.columnIsVariazioneImmobileICI = New Global.System.Data.DataColumn("IsVariazioneImmobileICI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsVariazioneImmobileICI)
            Me.columnIsAccontoICI = New Global.System.Data.DataColumn("IsAccontoICI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAccontoICI)
            Me.columnIsSaldoICI = New Global.System.Data.DataColumn("IsSaldoICI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSaldoICI)
            Me.columnCodiceTributo = New Global.System.Data.DataColumn("CodiceTributo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceTributo)
            Me.columnRateazione = New Global.System.Data.DataColumn("Rateazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateazione)
            Me.columnAnnoDiRiferimento = New Global.System.Data.DataColumn("AnnoDiRiferimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoDiRiferimento)
            Me.columnImportoDebito = New Global.System.Data.DataColumn("ImportoDebito", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoDebito)
            Me.columnImportoCredito = New Global.System.Data.DataColumn("ImportoCredito", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoCredito)
            Me.columnCodiceSedeINPS = New Global.System.Data.DataColumn("CodiceSedeINPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceSedeINPS)
            Me.columnCausaleContributoINPS = New Global.System.Data.DataColumn("CausaleContributoINPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausaleContributoINPS)
            Me.columnMatricolaINPS = New Global.System.Data.DataColumn("MatricolaINPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatricolaINPS)
            Me.columnPeriodoDa = New Global.System.Data.DataColumn("PeriodoDa", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodoDa)
            Me.columnPeriodoA = New Global.System.Data.DataColumn("PeriodoA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodoA)
            Me.columnCodiceRegioneEnte = New Global.System.Data.DataColumn("CodiceRegioneEnte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceRegioneEnte)
            Me.columnNumeroImmobiliICI = New Global.System.Data.DataColumn("NumeroImmobiliICI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroImmobiliICI)
            Me.columnDetrazioneICIAbitazionePrincipale = New Global.System.Data.DataColumn("DetrazioneICIAbitazionePrincipale", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetrazioneICIAbitazionePrincipale)
            Me.columnCodiceSedeINAIL = New Global.System.Data.DataColumn("CodiceSedeINAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceSedeINAIL)
            Me.columnPosizioneNumeroINAIL = New Global.System.Data.DataColumn("PosizioneNumeroINAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosizioneNumeroINAIL)
            Me.columnPosizioneccINAIL = New Global.System.Data.DataColumn("PosizioneccINAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosizioneccINAIL)
            Me.columnNumeroDiRiferimentoINAIL = New Global.System.Data.DataColumn("NumeroDiRiferimentoINAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDiRiferimentoINAIL)
            Me.columnCausaleINAIL = New Global.System.Data.DataColumn("CausaleINAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausaleINAIL)
            Me.columnCodiceEntePREVIDENZA = New Global.System.Data.DataColumn("CodiceEntePREVIDENZA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceEntePREVIDENZA)
            Me.columnCodiceSedeEntePREVIDENZA = New Global.System.Data.DataColumn("CodiceSedeEntePREVIDENZA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceSedeEntePREVIDENZA)
            Me.columnCausaleContributoPREVIDENZA = New Global.System.Data.DataColumn("CausaleContributoPREVIDENZA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausaleContributoPREVIDENZA)
            Me.columnCodicePosizionePREVIDENZA = New Global.System.Data.DataColumn("CodicePosizionePREVIDENZA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodicePosizionePREVIDENZA)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnIsRavvedimentoICI.DefaultValue = false
            Me.columnIsVariazioneImmobileICI.DefaultValue = false
            Me.columnIsAccontoICI.DefaultValue = false
            Me.columnIsSaldoICI.DefaultValue = false
            Me.columnImportoDebito.DefaultValue = CType(0,Double)
            Me.columnImportoCredito.DefaultValue = CType(0,Double)
            Me.columnDetrazioneICIAbitazionePrincipale.DefaultValue = CType(0,Double)
            Me.columnTimeStamp.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTributiRow() As TributiRow
            Return CType(Me.NewRow,TributiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TributiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TributiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TributiRowChangedEvent) Is Nothing) Then
                RaiseEvent TributiRowChanged(Me, New TributiRowChangeEvent(CType(e.Row,TributiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TributiRowChangingEvent) Is Nothing) Then
                RaiseEvent TributiRowChanging(Me, New TributiRowChangeEvent(CType(e.Row,TributiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TributiRowDeletedEvent) Is Nothing) Then
                RaiseEvent TributiRowDeleted(Me, New TributiRowChangeEvent(CType(e.Row,TributiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TributiRowDeletingEvent) Is Nothing) Then
                RaiseEvent TributiRowDeleting(Me, New TributiRowChangeEvent(CType(e.Row,TributiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTributiRow(ByVal row As TributiRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
