Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ModelliF24Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DelegaProvincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.DelegaProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DelegaProvincia' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.DelegaProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataVersamento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.DataVersamentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataVersamento' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.DataVersamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ABIVersamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.ABIVersamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ABIVersamento' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.ABIVersamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CABVersamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.CABVersamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CABVersamento' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.CABVersamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AssegnoNumero() As String
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.AssegnoNumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssegnoNumero' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.AssegnoNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AssegnoABI() As String
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.AssegnoABIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssegnoABI' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.AssegnoABIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AssegnoCAB() As String
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.AssegnoCABColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssegnoCAB' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.AssegnoCABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AddebitoConto() As String
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.AddebitoContoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddebitoConto' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.AddebitoContoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AddebitoABI() As String
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.AddebitoABIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddebitoABI' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.AddebitoABIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AddebitoCAB() As String
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.AddebitoCABColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddebitoCAB' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.AddebitoCABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DetrazionePrimaCasaICI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.DetrazionePrimaCasaICIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetrazionePrimaCasaICI' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.DetrazionePrimaCasaICIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleDebitoErario() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.TotaleDebitoErarioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleDebitoErario' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.TotaleDebitoErarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleCreditoErario() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.TotaleCreditoErarioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleCreditoErario' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.TotaleCreditoErarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaldoErario() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.SaldoErarioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaldoErario' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.SaldoErarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleDebitoINPS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.TotaleDebitoINPSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleDebitoINPS' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.TotaleDebitoINPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleCreditoINPS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.TotaleCreditoINPSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleCreditoINPS' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.TotaleCreditoINPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaldoINPS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.SaldoINPSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaldoINPS' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.SaldoINPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleDebitoRegioni() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.TotaleDebitoRegioniColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleDebitoRegioni' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.TotaleDebitoRegioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleCreditoRegioni() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.TotaleCreditoRegioniColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleCreditoRegioni' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.TotaleCreditoRegioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaldoRegioni() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.SaldoRegioniColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaldoRegioni' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.SaldoRegioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleDebitoEnti() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.TotaleDebitoEntiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleDebitoEnti' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.TotaleDebitoEntiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleCreditoEnti() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.TotaleCreditoEntiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleCreditoEnti' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.TotaleCreditoEntiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaldoEnti() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.SaldoEntiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaldoEnti' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.SaldoEntiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleDebitoINAIL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.TotaleDebitoINAILColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleDebitoINAIL' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.TotaleDebitoINAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleCreditoINAIL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.TotaleCreditoINAILColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleCreditoINAIL' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.TotaleCreditoINAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaldoINAIL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.SaldoINAILColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaldoINAIL' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.SaldoINAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleDebitoAltri() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.TotaleDebitoAltriColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleDebitoAltri' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.TotaleDebitoAltriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleCreditoAltri() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.TotaleCreditoAltriColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleCreditoAltri' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.TotaleCreditoAltriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaldoAltri() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.SaldoAltriColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaldoAltri' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.SaldoAltriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleGenerale() As Double
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.TotaleGeneraleColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleGenerale' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.TotaleGeneraleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TimeStamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableModelliF24.TimeStampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeStamp' in table 'ModelliF24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModelliF24.TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTipoPagamentoNull() As Boolean
            Return Me.IsNull(Me.tableModelliF24.TipoPagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTipoPagamentoNull()
            Me(Me.tableModelliF24.TipoPagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTipoAssegnoNull() As Boolean
            Return Me.IsNull(Me.tableModelliF24.TipoAssegnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTipoAssegnoNull()
            Me(Me.tableModelliF24.TipoAssegnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsVersamentoDaParteDiTerziNull() As Boolean
            Return Me.IsNull(Me.tableModelliF24.IsVersamentoDaParteDiTerziColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsVersamentoDaParteDiTerziNull()
            Me(Me.tableModelliF24.IsVersamentoDaParteDiTerziColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNomeNull() As Boolean
            Return Me.IsNull(Me.tableModelliF24.NomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNomeNull()
            Me(Me.tableModelliF24.NomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodiceFiscaleNull() As Boolean
            Return Me.IsNull(Me.tableModelliF24.CodiceFiscaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodiceFiscaleNull()
            Me(Me.tableModelliF24.CodiceFiscaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsAnnoImpostaNonSolareNull() As Boolean
            Return Me.IsNull(Me.tableModelliF24.IsAnnoImpostaNonSolareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsAnnoImpostaNonSolareNull()
            Me(Me.tableModelliF24.IsAnnoImpostaNonSolareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRagioneSocialeNull() As Boolean
            Return Me.IsNull(Me.tableModelliF24.RagioneSocialeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRagioneSocialeNull()
            Me(Me.tableModelliF24.RagioneSocialeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDataNascitaNull() As Boolean
            Return Me.IsNull(Me.tableModelliF24.DataNascitaColumn)
        End Function
        
    End Class
    
End Class
