Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RigheStatisticheRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdTipoDocumento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.IdTipoDocumentoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdTipoDocumento' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.IdTipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Agente() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.AgenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Agente' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.AgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IndirizzoAgente() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.IndirizzoAgenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndirizzoAgente' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.IndirizzoAgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalitàAgente() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.LocalitàAgenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalitàAgente' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.LocalitàAgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CAPAgente() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.CAPAgenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAPAgente' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.CAPAgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProvinciaAgente() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.ProvinciaAgenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvinciaAgente' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.ProvinciaAgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AreaAgente() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.AreaAgenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AreaAgente' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.AreaAgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCapoArea() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.IsCapoAreaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCapoArea' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.IsCapoAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IndirizzoCapoArea() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.IndirizzoCapoAreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndirizzoCapoArea' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.IndirizzoCapoAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CAPCapoArea() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.CAPCapoAreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAPCapoArea' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.CAPCapoAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProvinciaCapoArea() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.ProvinciaCapoAreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvinciaCapoArea' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.ProvinciaCapoAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AreaCapoArea() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.AreaCapoAreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AreaCapoArea' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.AreaCapoAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Codicearticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.CodicearticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codicearticolo' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.CodicearticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescrizioneArticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.DescrizioneArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescrizioneArticolo' in table 'RigheStatistiche' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.DescrizioneArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitàMisura() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.UnitàMisuraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitàMisura' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.UnitàMisuraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Magazzino() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.MagazzinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Magazzino' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.MagazzinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Produttore() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.ProduttoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Produttore' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.ProduttoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Marca() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.MarcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Marca' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.MarcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CategoriaArticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.CategoriaArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CategoriaArticolo' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.CategoriaArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GruppoArticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.GruppoArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GruppoArticolo' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.GruppoArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ArticoloTag() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.ArticoloTagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArticoloTag' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.ArticoloTagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ArticoloColore() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.ArticoloColoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArticoloColore' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.ArticoloColoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ArticoloTagData() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.ArticoloTagDataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArticoloTagData' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.ArticoloTagDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ArticoloTagExtra() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.ArticoloTagExtraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArticoloTagExtra' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.ArticoloTagExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroDocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.NumeroDocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroDocumento' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.NumeroDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentoStato() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.DocumentoStatoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentoStato' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.DocumentoStatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentoClasse() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.DocumentoClasseColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentoClasse' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.DocumentoClasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RagioneSociale() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.RagioneSocialeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RagioneSociale' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.RagioneSocialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provincia' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Località() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.LocalitàColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Località' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.LocalitàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.TelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.CAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAP' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.CAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AreaGeografica() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.AreaGeograficaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AreaGeografica' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.AreaGeograficaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.NazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nazione' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.NazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CategoriaAnagrafica() As String
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.CategoriaAnagraficaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CategoriaAnagrafica' in table 'RigheStatistiche' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.CategoriaAnagraficaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataDocumento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRigheStatistiche.DataDocumentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataDocumento' in table 'RigheStatistiche' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRigheStatistiche.DataDocumentoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
