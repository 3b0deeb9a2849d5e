Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GiornaleMagazzinoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tag() As String
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.TagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tag' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.TagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Colore() As String
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.ColoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colore' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.ColoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TagExtra() As String
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.TagExtraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TagExtra' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.TagExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TagData() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.TagDataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TagData' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.TagDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TimeStamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.TimeStampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeStamp' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeCausale() As String
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.NomeCausaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomeCausale' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.NomeCausaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataMovimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.DataMovimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataMovimento' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.DataMovimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoCausale() As String
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.TipoCausaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoCausale' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.TipoCausaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCarico() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.IsCaricoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCarico' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.IsCaricoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RagioneSociale() As String
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.RagioneSocialeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RagioneSociale' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.RagioneSocialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Località() As String
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.LocalitàColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Località' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.LocalitàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provincia' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MagazzinoNome() As String
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.MagazzinoNomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MagazzinoNome' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.MagazzinoNomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataDocumento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.DataDocumentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataDocumento' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.DataDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroDocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.NumeroDocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroDocumento' in table 'GiornaleMagazzino' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.NumeroDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodiceArticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.CodiceArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodiceArticolo' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.CodiceArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeArticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.NomeArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomeArticolo' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.NomeArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarcaArticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.MarcaArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarcaArticolo' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.MarcaArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GruppoArticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.GruppoArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GruppoArticolo' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.GruppoArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CategoriaArticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.CategoriaArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CategoriaArticolo' in table 'GiornaleMagazzino' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.CategoriaArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BarcodeArticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.BarcodeArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BarcodeArticolo' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.BarcodeArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Produttore() As String
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.ProduttoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Produttore' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.ProduttoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodiceProduttore() As String
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.CodiceProduttoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodiceProduttore' in table 'GiornaleMagazzino' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.CodiceProduttoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodiceFornitore() As String
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.CodiceFornitoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodiceFornitore' in table 'GiornaleMagazzino' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.CodiceFornitoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdReparto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.IdRepartoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdReparto' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.IdRepartoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Scontrino() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.ScontrinoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scontrino' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.ScontrinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AliquotaIVA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.AliquotaIVAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AliquotaIVA' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.AliquotaIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImportoIvato() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.ImportoIvatoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportoIvato' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.ImportoIvatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableGiornaleMagazzino.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'GiornaleMagazzino' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGiornaleMagazzino.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ArticoliRow() As ArticoliRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Articoli_GiornaleMagazzino")),ArticoliRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Articoli_GiornaleMagazzino"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ListiniRow() As ListiniRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Listini_GiornaleMagazzino")),ListiniRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Listini_GiornaleMagazzino"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaglieRow() As TaglieRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Taglie_GiornaleMagazzino")),TaglieRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Taglie_GiornaleMagazzino"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CausaliIVARow() As CausaliIVARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CausaliIVA_GiornaleMagazzino")),CausaliIVARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CausaliIVA_GiornaleMagazzino"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MovimentiRow() As MovimentiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Movimenti_GiornaleMagazzino")),MovimentiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Movimenti_GiornaleMagazzino"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MagazziniRow() As MagazziniRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Magazzini_GiornaleMagazzino")),MagazziniRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Magazzini_GiornaleMagazzino"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ListiniArticoliRow() As ListiniArticoliRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ListiniArticoli_GiornaleMagazzino")),ListiniArticoliRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ListiniArticoli_GiornaleMagazzino"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RepartiRow() As RepartiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Reparti_GiornaleMagazzino")),RepartiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Reparti_GiornaleMagazzino"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdMovimentoNull() As Boolean
            Return Me.IsNull(Me.tableGiornaleMagazzino.IdMovimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdMovimentoNull()
            Me(Me.tableGiornaleMagazzino.IdMovimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdArticoloNull() As Boolean
            Return Me.IsNull(Me.tableGiornaleMagazzino.IdArticoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdArticoloNull()
            Me(Me.tableGiornaleMagazzino.IdArticoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdListinoNull() As Boolean
            Return Me.IsNull(Me.tableGiornaleMagazzino.IdListinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdListinoNull()
            Me(Me.tableGiornaleMagazzino.IdListinoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
