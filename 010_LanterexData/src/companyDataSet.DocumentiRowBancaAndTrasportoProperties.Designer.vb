Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdIVA3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IdIVA3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdIVA3' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IdIVA3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdIVA4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IdIVA4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdIVA4' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IdIVA4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdTipoDocumento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IdTipoDocumentoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdTipoDocumento' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IdTipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsDestinazioneDiversa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IsDestinazioneDiversaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsDestinazioneDiversa' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IsDestinazioneDiversaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsIVAEsclusa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IsIVAEsclusaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsIVAEsclusa' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IsIVAEsclusaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsRitenutaIncludeCassaPrevidenziale() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IsRitenutaIncludeCassaPrevidenzialeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsRitenutaIncludeCassaPrevidenziale' in table 'Documenti' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IsRitenutaIncludeCassaPrevidenzialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Classe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.ClasseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Classe' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.ClasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Contatto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.ContattoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contatto' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.ContattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroParteTesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.NumeroParteTestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroParteTesto' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.NumeroParteTestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroParteNumerica() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.NumeroParteNumericaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroParteNumerica' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.NumeroParteNumericaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.DataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stato() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.StatoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stato' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.StatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataValidità() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.DataValiditàColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataValidità' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.DataValiditàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataInizioScadenze() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.DataInizioScadenzeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataInizioScadenze' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.DataInizioScadenzeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BancaNome() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.BancaNomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BancaNome' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.BancaNomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BancaABI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.BancaABIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BancaABI' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.BancaABIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BancaCAB() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.BancaCABColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BancaCAB' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.BancaCABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BancaCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.BancaCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BancaCC' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.BancaCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BancaCIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.BancaCINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BancaCIN' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.BancaCINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BancaCINEUR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.BancaCINEURColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BancaCINEUR' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.BancaCINEURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BancaCINPaese() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.BancaCINPaeseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BancaCINPaese' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.BancaCINPaeseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BancaIBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.BancaIBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BancaIBAN' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.BancaIBANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Colli() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.ColliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colli' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.ColliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Peso() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.PesoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Peso' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.PesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PesoUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.PesoUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PesoUM' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.PesoUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataTrasporto() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.DataTrasportoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataTrasporto' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.DataTrasportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OraTrasporto() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.OraTrasportoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OraTrasporto' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.OraTrasportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Porto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.PortoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porto' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.PortoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MezzoTrasporto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.MezzoTrasportoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MezzoTrasporto' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.MezzoTrasportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AspettoBeni() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.AspettoBeniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AspettoBeni' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.AspettoBeniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutistaNome() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.AutistaNomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutistaNome' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.AutistaNomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutistaPatente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.AutistaPatenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutistaPatente' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.AutistaPatenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutistaTarga() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.AutistaTargaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutistaTarga' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.AutistaTargaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sconto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.ScontoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sconto' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.ScontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ScontoIncondizionato() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.ScontoIncondizionatoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScontoIncondizionato' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.ScontoIncondizionatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Abbuono() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.AbbuonoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Abbuono' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.AbbuonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RitenutaAcconto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.RitenutaAccontoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RitenutaAcconto' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.RitenutaAccontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnasarcoPercentuale() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.EnasarcoPercentualeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnasarcoPercentuale' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.EnasarcoPercentualeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
