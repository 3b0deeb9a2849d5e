Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BilanciRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableBilanci.TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTipoNull()
            Me(Me.tableBilanci.TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFinoAlNull() As Boolean
            Return Me.IsNull(Me.tableBilanci.FinoAlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFinoAlNull()
            Me(Me.tableBilanci.FinoAlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDettaglioNull() As Boolean
            Return Me.IsNull(Me.tableBilanci.DettaglioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDettaglioNull()
            Me(Me.tableBilanci.DettaglioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetDettagliBilancioRows() As DettagliBilancioRow()
            If (Me.Table.ChildRelations("FK_Bilanci_DettagliBilancio") Is Nothing) Then
                Return New DettagliBilancioRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Bilanci_DettagliBilancio")),DettagliBilancioRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DettagliBilancioRow
        Inherits Global.System.Data.DataRow
        
        Private tableDettagliBilancio As DettagliBilancioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDettagliBilancio = CType(Me.Table,DettagliBilancioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdBilancio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDettagliBilancio.IdBilancioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdBilancio' in table 'DettagliBilancio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliBilancio.IdBilancioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Conto1() As String
            Get
                If Me.IsConto1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDettagliBilancio.Conto1Column),String)
                End If
            End Get
            Set
                Me(Me.tableDettagliBilancio.Conto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Importo1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDettagliBilancio.Importo1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importo1' in table 'DettagliBilancio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliBilancio.Importo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Conto2() As String
            Get
                If Me.IsConto2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableDettagliBilancio.Conto2Column),String)
                End If
            End Get
            Set
                Me(Me.tableDettagliBilancio.Conto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Importo2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDettagliBilancio.Importo2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importo2' in table 'DettagliBilancio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliBilancio.Importo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BilanciRow() As BilanciRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Bilanci_DettagliBilancio")),BilanciRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Bilanci_DettagliBilancio"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdBilancioNull() As Boolean
            Return Me.IsNull(Me.tableDettagliBilancio.IdBilancioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdBilancioNull()
            Me(Me.tableDettagliBilancio.IdBilancioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsConto1Null() As Boolean
            Return Me.IsNull(Me.tableDettagliBilancio.Conto1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetConto1Null()
            Me(Me.tableDettagliBilancio.Conto1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsImporto1Null() As Boolean
            Return Me.IsNull(Me.tableDettagliBilancio.Importo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetImporto1Null()
            Me(Me.tableDettagliBilancio.Importo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsConto2Null() As Boolean
            Return Me.IsNull(Me.tableDettagliBilancio.Conto2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetConto2Null()
            Me(Me.tableDettagliBilancio.Conto2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsImporto2Null() As Boolean
            Return Me.IsNull(Me.tableDettagliBilancio.Importo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetImporto2Null()
            Me(Me.tableDettagliBilancio.Importo2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ChiusuraIVARow
        Inherits Global.System.Data.DataRow
        
        Private tableChiusuraIVA As ChiusuraIVADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableChiusuraIVA = CType(Me.Table,ChiusuraIVADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableChiusuraIVA.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableChiusuraIVA.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Periodo() As String
            Get
                Try 
                    Return CType(Me(Me.tableChiusuraIVA.PeriodoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Periodo' in table 'ChiusuraIVA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChiusuraIVA.PeriodoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCredito() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChiusuraIVA.IsCreditoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCredito' in table 'ChiusuraIVA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChiusuraIVA.IsCreditoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Importo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableChiusuraIVA.ImportoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importo' in table 'ChiusuraIVA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChiusuraIVA.ImportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPeriodoNull() As Boolean
            Return Me.IsNull(Me.tableChiusuraIVA.PeriodoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPeriodoNull()
            Me(Me.tableChiusuraIVA.PeriodoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsCreditoNull() As Boolean
            Return Me.IsNull(Me.tableChiusuraIVA.IsCreditoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsCreditoNull()
            Me(Me.tableChiusuraIVA.IsCreditoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsImportoNull() As Boolean
            Return Me.IsNull(Me.tableChiusuraIVA.ImportoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetImportoNull()
            Me(Me.tableChiusuraIVA.ImportoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetDettagliChiusuraIVARows() As DettagliChiusuraIVARow()
            If (Me.Table.ChildRelations("FK_ChiusuraIVA_DettagliChiusuraIVA") Is Nothing) Then
                Return New DettagliChiusuraIVARow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ChiusuraIVA_DettagliChiusuraIVA")),DettagliChiusuraIVARow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DettagliChiusuraIVARow
        Inherits Global.System.Data.DataRow
        
        Private tableDettagliChiusuraIVA As DettagliChiusuraIVADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDettagliChiusuraIVA = CType(Me.Table,DettagliChiusuraIVADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdChiusuraIVA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDettagliChiusuraIVA.IdChiusuraIVAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdChiusuraIVA' in table 'DettagliChiusuraIVA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliChiusuraIVA.IdChiusuraIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Livello() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDettagliChiusuraIVA.LivelloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Livello' in table 'DettagliChiusuraIVA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliChiusuraIVA.LivelloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcquistiRegistro() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliChiusuraIVA.AcquistiRegistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcquistiRegistro' in table 'DettagliChiusuraIVA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliChiusuraIVA.AcquistiRegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcquistiDetraibile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDettagliChiusuraIVA.AcquistiDetraibileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcquistiDetraibile' in table 'DettagliChiusuraIVA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliChiusuraIVA.AcquistiDetraibileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcquistiNonDetraibile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDettagliChiusuraIVA.AcquistiNonDetraibileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcquistiNonDetraibile' in table 'DettagliChiusuraIVA' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliChiusuraIVA.AcquistiNonDetraibileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcquistiImposta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDettagliChiusuraIVA.AcquistiImpostaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcquistiImposta' in table 'DettagliChiusuraIVA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliChiusuraIVA.AcquistiImpostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VenditeRegistro() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliChiusuraIVA.VenditeRegistroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenditeRegistro' in table 'DettagliChiusuraIVA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliChiusuraIVA.VenditeRegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VenditeDetraibile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDettagliChiusuraIVA.VenditeDetraibileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenditeDetraibile' in table 'DettagliChiusuraIVA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliChiusuraIVA.VenditeDetraibileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VenditeNonDetraibile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDettagliChiusuraIVA.VenditeNonDetraibileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenditeNonDetraibile' in table 'DettagliChiusuraIVA' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliChiusuraIVA.VenditeNonDetraibileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VenditeImposta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDettagliChiusuraIVA.VenditeImpostaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenditeImposta' in table 'DettagliChiusuraIVA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliChiusuraIVA.VenditeImpostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VenditeSplitPayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDettagliChiusuraIVA.VenditeSplitPaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenditeSplitPayment' in table 'DettagliChiusuraIVA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliChiusuraIVA.VenditeSplitPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ChiusuraIVARow() As ChiusuraIVARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ChiusuraIVA_DettagliChiusuraIVA")),ChiusuraIVARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ChiusuraIVA_DettagliChiusuraIVA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdChiusuraIVANull() As Boolean
            Return Me.IsNull(Me.tableDettagliChiusuraIVA.IdChiusuraIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdChiusuraIVANull()
            Me(Me.tableDettagliChiusuraIVA.IdChiusuraIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLivelloNull() As Boolean
            Return Me.IsNull(Me.tableDettagliChiusuraIVA.LivelloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLivelloNull()
            Me(Me.tableDettagliChiusuraIVA.LivelloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcquistiRegistroNull() As Boolean
            Return Me.IsNull(Me.tableDettagliChiusuraIVA.AcquistiRegistroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcquistiRegistroNull()
            Me(Me.tableDettagliChiusuraIVA.AcquistiRegistroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcquistiDetraibileNull() As Boolean
            Return Me.IsNull(Me.tableDettagliChiusuraIVA.AcquistiDetraibileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcquistiDetraibileNull()
            Me(Me.tableDettagliChiusuraIVA.AcquistiDetraibileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcquistiNonDetraibileNull() As Boolean
            Return Me.IsNull(Me.tableDettagliChiusuraIVA.AcquistiNonDetraibileColumn)
        End Function
        
    End Class
    
End Class
