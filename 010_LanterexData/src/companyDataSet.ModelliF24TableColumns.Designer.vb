Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ModelliF24DataTable
        Inherits Global.System.Data.TypedTableBase(Of ModelliF24Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ModelliF24RowChanging As ModelliF24RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ModelliF24RowChanged As ModelliF24RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ModelliF24RowDeleting As ModelliF24RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ModelliF24RowDeleted As ModelliF24RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CABVersamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCABVersamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AssegnoNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssegnoNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AssegnoABIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssegnoABI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AssegnoCABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssegnoCAB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AddebitoContoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddebitoConto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AddebitoABIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddebitoABI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AddebitoCABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddebitoCAB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DetrazionePrimaCasaICIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetrazionePrimaCasaICI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotaleDebitoErarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleDebitoErario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotaleCreditoErarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleCreditoErario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaldoErarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoErario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotaleDebitoINPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleDebitoINPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotaleCreditoINPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleCreditoINPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaldoINPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoINPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotaleDebitoRegioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleDebitoRegioni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotaleCreditoRegioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleCreditoRegioni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaldoRegioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoRegioni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotaleDebitoEntiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleDebitoEnti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotaleCreditoEntiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleCreditoEnti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaldoEntiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoEnti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotaleDebitoINAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleDebitoINAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotaleCreditoINAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleCreditoINAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaldoINAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoINAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotaleDebitoAltriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleDebitoAltri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotaleCreditoAltriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleCreditoAltri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaldoAltriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoAltri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotaleGeneraleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleGenerale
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ModelliF24Row
            Get
                Return CType(Me.Rows(index),ModelliF24Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddModelliF24Row(ByVal row As ModelliF24Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddModelliF24Row( _
                    ByVal TipoPagamento As Integer,  _
                    ByVal TipoAssegno As Integer,  _
                    ByVal IsVersamentoDaParteDiTerzi As Boolean,  _
                    ByVal Nome As String,  _
                    ByVal CodiceFiscale As String,  _
                    ByVal IsAnnoImpostaNonSolare As Boolean,  _
                    ByVal RagioneSociale As String,  _
                    ByVal DataNascita As Date,  _
                    ByVal Sesso As String,  _
                    ByVal ComuneNascita As String,  _
                    ByVal ProvinciaNascita As String,  _
                    ByVal ComuneDomicilio As String,  _
                    ByVal IndirizzoDomicilio As String,  _
                    ByVal ProvinciaDomicilio As String,  _
                    ByVal CodiceUfficio As String,  _
                    ByVal CodiceAtto As String,  _
                    ByVal DelegaSoggetto As String,  _
                    ByVal DelegaAgenzia As String,  _
                    ByVal DelegaProvincia As String,  _
                    ByVal DataVersamento As Date,  _
                    ByVal ABIVersamento As String,  _
                    ByVal CABVersamento As String,  _
                    ByVal AssegnoNumero As String,  _
                    ByVal AssegnoABI As String,  _
                    ByVal AssegnoCAB As String,  _
                    ByVal AddebitoConto As String,  _
                    ByVal AddebitoABI As String,  _
                    ByVal AddebitoCAB As String,  _
                    ByVal DetrazionePrimaCasaICI As Double,  _
                    ByVal TotaleDebitoErario As Double,  _
                    ByVal TotaleCreditoErario As Double,  _
                    ByVal SaldoErario As Double,  _
                    ByVal TotaleDebitoINPS As Double,  _
                    ByVal TotaleCreditoINPS As Double,  _
                    ByVal SaldoINPS As Double,  _
                    ByVal TotaleDebitoRegioni As Double,  _
                    ByVal TotaleCreditoRegioni As Double,  _
                    ByVal SaldoRegioni As Double,  _
                    ByVal TotaleDebitoEnti As Double,  _
                    ByVal TotaleCreditoEnti As Double,  _
                    ByVal SaldoEnti As Double,  _
                    ByVal TotaleDebitoINAIL As Double,  _
                    ByVal TotaleCreditoINAIL As Double,  _
                    ByVal SaldoINAIL As Double,  _
                    ByVal TotaleDebitoAltri As Double,  _
                    ByVal TotaleCreditoAltri As Double,  _
                    ByVal SaldoAltri As Double,  _
                    ByVal TotaleGenerale As Double,  _
                    ByVal TimeStamp As Date) As ModelliF24Row
            Dim rowModelliF24Row As ModelliF24Row = CType(Me.NewRow,ModelliF24Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, TipoPagamento, TipoAssegno, IsVersamentoDaParteDiTerzi, Nome, CodiceFiscale, IsAnnoImpostaNonSolare, RagioneSociale, DataNascita, Sesso, ComuneNascita, ProvinciaNascita, ComuneDomicilio, IndirizzoDomicilio, ProvinciaDomicilio, CodiceUfficio, CodiceAtto, DelegaSoggetto, DelegaAgenzia, DelegaProvincia, DataVersamento, ABIVersamento, CABVersamento, AssegnoNumero, AssegnoABI, AssegnoCAB, AddebitoConto, AddebitoABI, AddebitoCAB, DetrazionePrimaCasaICI, TotaleDebitoErario, TotaleCreditoErario, SaldoErario, TotaleDebitoINPS, TotaleCreditoINPS, SaldoINPS, TotaleDebitoRegioni, TotaleCreditoRegioni, SaldoRegioni, TotaleDebitoEnti, TotaleCreditoEnti, SaldoEnti, TotaleDebitoINAIL, TotaleCreditoINAIL, SaldoINAIL, TotaleDebitoAltri, TotaleCreditoAltri, SaldoAltri, TotaleGenerale, TimeStamp}
            rowModelliF24Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowModelliF24Row)
            Return rowModelliF24Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As ModelliF24Row
            Return CType(Me.Rows.Find(New Object() {Id}),ModelliF24Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ModelliF24DataTable = CType(MyBase.Clone,ModelliF24DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ModelliF24DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnTipoPagamento = MyBase.Columns("TipoPagamento")
            Me.columnTipoAssegno = MyBase.Columns("TipoAssegno")
            Me.columnIsVersamentoDaParteDiTerzi = MyBase.Columns("IsVersamentoDaParteDiTerzi")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnCodiceFiscale = MyBase.Columns("CodiceFiscale")
            Me.columnIsAnnoImpostaNonSolare = MyBase.Columns("IsAnnoImpostaNonSolare")
            Me.columnRagioneSociale = MyBase.Columns("RagioneSociale")
            Me.columnDataNascita = MyBase.Columns("DataNascita")
            Me.columnSesso = MyBase.Columns("Sesso")
            Me.columnComuneNascita = MyBase.Columns("ComuneNascita")
            Me.columnProvinciaNascita = MyBase.Columns("ProvinciaNascita")
            Me.columnComuneDomicilio = MyBase.Columns("ComuneDomicilio")
            Me.columnIndirizzoDomicilio = MyBase.Columns("IndirizzoDomicilio")
            Me.columnProvinciaDomicilio = MyBase.Columns("ProvinciaDomicilio")
            Me.columnCodiceUfficio = MyBase.Columns("CodiceUfficio")
            Me.columnCodiceAtto = MyBase.Columns("CodiceAtto")
            Me.columnDelegaSoggetto = MyBase.Columns("DelegaSoggetto")
            Me.columnDelegaAgenzia = MyBase.Columns("DelegaAgenzia")
            Me.columnDelegaProvincia = MyBase.Columns("DelegaProvincia")
            Me.columnDataVersamento = MyBase.Columns("DataVersamento")
            Me.columnABIVersamento = MyBase.Columns("ABIVersamento")
            Me.columnCABVersamento = MyBase.Columns("CABVersamento")
            Me.columnAssegnoNumero = MyBase.Columns("AssegnoNumero")
            Me.columnAssegnoABI = MyBase.Columns("AssegnoABI")
            Me.columnAssegnoCAB = MyBase.Columns("AssegnoCAB")
            Me.columnAddebitoConto = MyBase.Columns("AddebitoConto")
            Me.columnAddebitoABI = MyBase.Columns("AddebitoABI")
            Me.columnAddebitoCAB = MyBase.Columns("AddebitoCAB")
            Me.columnDetrazionePrimaCasaICI = MyBase.Columns("DetrazionePrimaCasaICI")
            Me.columnTotaleDebitoErario = MyBase.Columns("TotaleDebitoErario")
            Me.columnTotaleCreditoErario = MyBase.Columns("TotaleCreditoErario")
            Me.columnSaldoErario = MyBase.Columns("SaldoErario")
            Me.columnTotaleDebitoINPS = MyBase.Columns("TotaleDebitoINPS")
            Me.columnTotaleCreditoINPS = MyBase.Columns("TotaleCreditoINPS")
            Me.columnSaldoINPS = MyBase.Columns("SaldoINPS")
            Me.columnTotaleDebitoRegioni = MyBase.Columns("TotaleDebitoRegioni")
            Me.columnTotaleCreditoRegioni = MyBase.Columns("TotaleCreditoRegioni")
            Me.columnSaldoRegioni = MyBase.Columns("SaldoRegioni")
            Me.columnTotaleDebitoEnti = MyBase.Columns("TotaleDebitoEnti")
            Me.columnTotaleCreditoEnti = MyBase.Columns("TotaleCreditoEnti")
            Me.columnSaldoEnti = MyBase.Columns("SaldoEnti")
            Me.columnTotaleDebitoINAIL = MyBase.Columns("TotaleDebitoINAIL")
            Me.columnTotaleCreditoINAIL = MyBase.Columns("TotaleCreditoINAIL")
            Me.columnSaldoINAIL = MyBase.Columns("SaldoINAIL")
            Me.columnTotaleDebitoAltri = MyBase.Columns("TotaleDebitoAltri")
            Me.columnTotaleCreditoAltri = MyBase.Columns("TotaleCreditoAltri")
            Me.columnSaldoAltri = MyBase.Columns("SaldoAltri")
            Me.columnTotaleGenerale = MyBase.Columns("TotaleGenerale")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
        End Sub
        
    End Class
    
End Class
