Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnagraficheRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdValuta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.IdValutaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdValuta' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.IdValutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdIndirizzoPredefinito() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.IdIndirizzoPredefinitoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdIndirizzoPredefinito' in table 'Anagrafiche' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.IdIndirizzoPredefinitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAttivo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.IsAttivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAttivo' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.IsAttivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.IsClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCliente' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.IsClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsFornitore() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.IsFornitoreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsFornitore' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.IsFornitoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAgente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.IsAgenteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAgente' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.IsAgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsVettore() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.IsVettoreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsVettore' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.IsVettoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCapoArea() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.IsCapoAreaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCapoArea' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.IsCapoAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Codice() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.CodiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codice' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.CodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataInserimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.DataInserimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataInserimento' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.DataInserimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BancaNome() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.BancaNomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BancaNome' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.BancaNomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BancaABI() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.BancaABIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BancaABI' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.BancaABIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BancaCAB() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.BancaCABColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BancaCAB' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.BancaCABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BancaCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.BancaCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BancaCC' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.BancaCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BancaCIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.BancaCINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BancaCIN' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.BancaCINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BancaIBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.BancaIBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BancaIBAN' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.BancaIBANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CIN_EUR() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.CIN_EURColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIN_EUR' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.CIN_EURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CIN_Paese() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.CIN_PaeseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIN_Paese' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.CIN_PaeseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nominativo1Nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.Nominativo1NomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nominativo1Nome' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.Nominativo1NomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nominativo1Incarico() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.Nominativo1IncaricoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nominativo1Incarico' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.Nominativo1IncaricoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nominativo1Telefono1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.Nominativo1Telefono1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nominativo1Telefono1' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.Nominativo1Telefono1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nominativo1Telefono2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.Nominativo1Telefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nominativo1Telefono2' in table 'Anagrafiche' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.Nominativo1Telefono2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nominativo1Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.Nominativo1FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nominativo1Fax' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.Nominativo1FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nominativo1Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.Nominativo1EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nominativo1Email' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.Nominativo1EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nominativo1Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.Nominativo1NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nominativo1Note' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.Nominativo1NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nominativo2Nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.Nominativo2NomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nominativo2Nome' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.Nominativo2NomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nominativo2Incarico() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.Nominativo2IncaricoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nominativo2Incarico' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.Nominativo2IncaricoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nominativo2Telefono1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.Nominativo2Telefono1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nominativo2Telefono1' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.Nominativo2Telefono1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nominativo2Telefono2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.Nominativo2Telefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nominativo2Telefono2' in table 'Anagrafiche' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.Nominativo2Telefono2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nominativo2Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.Nominativo2FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nominativo2Fax' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.Nominativo2FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nominativo2Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.Nominativo2EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nominativo2Email' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.Nominativo2EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nominativo2Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.Nominativo2NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nominativo2Note' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.Nominativo2NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RagioneSociale1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.RagioneSociale1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RagioneSociale1' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.RagioneSociale1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RagioneSociale2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.RagioneSociale2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RagioneSociale2' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.RagioneSociale2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property http() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.httpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'http' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.httpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PartitaIVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafiche.PartitaIVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartitaIVA' in table 'Anagrafiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafiche.PartitaIVAColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
