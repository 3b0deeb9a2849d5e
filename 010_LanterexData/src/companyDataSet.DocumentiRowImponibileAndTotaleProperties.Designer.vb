Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnasarcoImporto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.EnasarcoImportoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnasarcoImporto' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.EnasarcoImportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RitenutaAccontoSuImponibile() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.RitenutaAccontoSuImponibileColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RitenutaAccontoSuImponibile' in table 'Documenti' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.RitenutaAccontoSuImponibileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cambio() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.CambioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cambio' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.CambioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CassaPrevidenzialeNome() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.CassaPrevidenzialeNomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CassaPrevidenzialeNome' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.CassaPrevidenzialeNomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CassaPrevidenziale() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.CassaPrevidenzialeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CassaPrevidenziale' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.CassaPrevidenzialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pdf() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.PdfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pdf' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.PdfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ScontoPagamento() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.ScontoPagamentoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScontoPagamento' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.ScontoPagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA1Imponibile() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA1ImponibileColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1Imponibile' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA1ImponibileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA2Imponibile() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA2ImponibileColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2Imponibile' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA2ImponibileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA3Imponibile() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA3ImponibileColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3Imponibile' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA3ImponibileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA4Imponibile() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA4ImponibileColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4Imponibile' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA4ImponibileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA1ImponibileLordo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA1ImponibileLordoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1ImponibileLordo' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA1ImponibileLordoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA2ImponibileLordo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA2ImponibileLordoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2ImponibileLordo' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA2ImponibileLordoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA3ImponibileLordo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA3ImponibileLordoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3ImponibileLordo' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA3ImponibileLordoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA4ImponibileLordo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA4ImponibileLordoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4ImponibileLordo' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA4ImponibileLordoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA1Imposta() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA1ImpostaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1Imposta' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA1ImpostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA2Imposta() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA2ImpostaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2Imposta' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA2ImpostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA3Imposta() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA3ImpostaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3Imposta' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA3ImpostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA4Imposta() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA4ImpostaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4Imposta' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA4ImpostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RitenutaAccontoImporto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.RitenutaAccontoImportoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RitenutaAccontoImporto' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.RitenutaAccontoImportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CassaPrevidenzialeImporto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.CassaPrevidenzialeImportoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CassaPrevidenzialeImporto' in table 'Documenti' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.CassaPrevidenzialeImportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleSpese() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.TotaleSpeseColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleSpese' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.TotaleSpeseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleSpeseEsenti() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.TotaleSpeseEsentiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleSpeseEsenti' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.TotaleSpeseEsentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleSpeseNonEsenti() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.TotaleSpeseNonEsentiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleSpeseNonEsenti' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.TotaleSpeseNonEsentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleMerce() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.TotaleMerceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleMerce' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.TotaleMerceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleMerceScontata() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.TotaleMerceScontataColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleMerceScontata' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.TotaleMerceScontataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleImponibile() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.TotaleImponibileColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleImponibile' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.TotaleImponibileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleImposta() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.TotaleImpostaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleImposta' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.TotaleImpostaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleEsente() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.TotaleEsenteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleEsente' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.TotaleEsenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleFattura() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.TotaleFatturaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleFattura' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.TotaleFatturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NettoAPagare() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.NettoAPagareColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NettoAPagare' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.NettoAPagareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Numero() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.NumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.NumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Intestazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IntestazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Intestazione' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IntestazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA1Nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA1NomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1Nome' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA1NomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA2Nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA2NomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2Nome' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA2NomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA3Nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA3NomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3Nome' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA3NomeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
