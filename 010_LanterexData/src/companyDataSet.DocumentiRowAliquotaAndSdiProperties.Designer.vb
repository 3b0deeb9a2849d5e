Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA4Nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA4NomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4Nome' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA4NomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA1Codice() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA1CodiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1Codice' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA1CodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA2Codice() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA2CodiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2Codice' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA2CodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA3Codice() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA3CodiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3Codice' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA3CodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA4Codice() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA4CodiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4Codice' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA4CodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA1Aliquota() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA1AliquotaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1Aliquota' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA1AliquotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA2Aliquota() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA2AliquotaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2Aliquota' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA2AliquotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA3Aliquota() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA3AliquotaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3Aliquota' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA3AliquotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA4Aliquota() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA4AliquotaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4Aliquota' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA4AliquotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA1Indeducibilità() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA1IndeducibilitàColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1Indeducibilità' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA1IndeducibilitàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA2Indeducibilità() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA2IndeducibilitàColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2Indeducibilità' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA2IndeducibilitàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA3Indeducibilità() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA3IndeducibilitàColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3Indeducibilità' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA3IndeducibilitàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA4Indeducibilità() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA4IndeducibilitàColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4Indeducibilità' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA4IndeducibilitàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA1NonImponibile() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA1NonImponibileColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1NonImponibile' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA1NonImponibileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA2NonImponibile() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA2NonImponibileColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2NonImponibile' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA2NonImponibileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA3NonImponibile() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA3NonImponibileColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3NonImponibile' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA3NonImponibileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVA4NonImponibile() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IVA4NonImponibileColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4NonImponibile' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IVA4NonImponibileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsPagato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IsPagatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPagato' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IsPagatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TimeStamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.TimeStampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeStamp' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantitàDaEvadere() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.QuantitàDaEvadereColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QuantitàDaEvadere' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.QuantitàDaEvadereColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantità() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.QuantitàColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantità' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.QuantitàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CausaleMagazzinoNome() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.CausaleMagazzinoNomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CausaleMagazzinoNome' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.CausaleMagazzinoNomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RagioneSociale() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.RagioneSocialeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RagioneSociale' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.RagioneSocialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CategoriaCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.CategoriaClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CategoriaCliente' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.CategoriaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CategoriaFornitore() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.CategoriaFornitoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CategoriaFornitore' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.CategoriaFornitoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodiceCommessaConvenzionePA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.CodiceCommessaConvenzionePAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodiceCommessaConvenzionePA' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.CodiceCommessaConvenzionePAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodiceCUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.CodiceCUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodiceCUP' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.CodiceCUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodiceCIG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.CodiceCIGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodiceCIG' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.CodiceCIGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroOrdinePA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.NumeroOrdinePAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroOrdinePA' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.NumeroOrdinePAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleSplitPayment() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.TotaleSplitPaymentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleSplitPayment' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.TotaleSplitPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdentificativoSdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IdentificativoSdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdentificativoSdi' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IdentificativoSdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatoSdi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.StatoSdiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatoSdi' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.StatoSdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescrizioneStatoSdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.DescrizioneStatoSdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescrizioneStatoSdi' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.DescrizioneStatoSdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataConsegnaSdi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.DataConsegnaSdiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataConsegnaSdi' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.DataConsegnaSdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Bollo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.BolloColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bollo' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.BolloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property XmlFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.XmlFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'XmlFileName' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.XmlFileNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
