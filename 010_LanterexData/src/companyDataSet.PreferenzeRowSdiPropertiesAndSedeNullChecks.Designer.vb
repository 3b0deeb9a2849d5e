Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PreferenzeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AnnoContabile() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.AnnoContabileColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnnoContabile' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.AnnoContabileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RicordaPosizione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.RicordaPosizioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RicordaPosizione' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.RicordaPosizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UM() As String
            Get
                If Me.IsUMNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePreferenze.UMColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePreferenze.UMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NotificaNews() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.NotificaNewsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotificaNews' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.NotificaNewsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OttimizzaEmissioneOrdini() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.OttimizzaEmissioneOrdiniColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OttimizzaEmissioneOrdini' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.OttimizzaEmissioneOrdiniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoRefetch() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.AutoRefetchColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoRefetch' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.AutoRefetchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LiquidazioneIVA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.LiquidazioneIVAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LiquidazioneIVA' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.LiquidazioneIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdCausaleIncasso() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdCausaleIncassoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdCausaleIncasso' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdCausaleIncassoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdCausalePagamento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.IdCausalePagamentoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdCausalePagamento' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.IdCausalePagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroDocumentoConAnno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.NumeroDocumentoConAnnoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroDocumentoConAnno' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.NumeroDocumentoConAnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CambioStatoDDT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.CambioStatoDDTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CambioStatoDDT' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.CambioStatoDDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CausalePagamentoRitenuta() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.CausalePagamentoRitenutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CausalePagamentoRitenuta' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.CausalePagamentoRitenutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SdiApiKey() As String
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.SdiApiKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SdiApiKey' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.SdiApiKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SdiUltimoDownload() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.SdiUltimoDownloadColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SdiUltimoDownload' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.SdiUltimoDownloadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SdiExportAsPdf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.SdiExportAsPdfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SdiExportAsPdf' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.SdiExportAsPdfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SdiAbbinaArticoli() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePreferenze.SdiAbbinaArticoliColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SdiAbbinaArticoli' in table 'Preferenze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePreferenze.SdiAbbinaArticoliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodiceDestinatario() As String
            Get
                If Me.IsCodiceDestinatarioNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePreferenze.CodiceDestinatarioColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePreferenze.CodiceDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pec() As String
            Get
                If Me.IsPecNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePreferenze.PecColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePreferenze.PecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModalitàPagamentoRow() As ModalitàPagamentoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ModalitàPagamento_Preferenze")),ModalitàPagamentoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ModalitàPagamento_Preferenze"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ListiniRow() As ListiniRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Listini_Preferenze")),ListiniRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Listini_Preferenze"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MagazziniRow() As MagazziniRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Magazzini_Preferenze")),MagazziniRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Magazzini_Preferenze"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CausaliMagazzinoRow() As CausaliMagazzinoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CausaliMagazzino_Preferenze")),CausaliMagazzinoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CausaliMagazzino_Preferenze"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CausaliIVARow() As CausaliIVARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CausaliIVA_Preferenze")),CausaliIVARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CausaliIVA_Preferenze"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRagioneSociale1Null() As Boolean
            Return Me.IsNull(Me.tablePreferenze.RagioneSociale1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRagioneSociale1Null()
            Me(Me.tablePreferenze.RagioneSociale1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRagioneSociale2Null() As Boolean
            Return Me.IsNull(Me.tablePreferenze.RagioneSociale2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRagioneSociale2Null()
            Me(Me.tablePreferenze.RagioneSociale2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSedeLegaleIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tablePreferenze.SedeLegaleIndirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSedeLegaleIndirizzoNull()
            Me(Me.tablePreferenze.SedeLegaleIndirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSedeLegaleLocalitàNull() As Boolean
            Return Me.IsNull(Me.tablePreferenze.SedeLegaleLocalitàColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSedeLegaleLocalitàNull()
            Me(Me.tablePreferenze.SedeLegaleLocalitàColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSedeLegaleCAPNull() As Boolean
            Return Me.IsNull(Me.tablePreferenze.SedeLegaleCAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSedeLegaleCAPNull()
            Me(Me.tablePreferenze.SedeLegaleCAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSedeLegaleProvinciaNull() As Boolean
            Return Me.IsNull(Me.tablePreferenze.SedeLegaleProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSedeLegaleProvinciaNull()
            Me(Me.tablePreferenze.SedeLegaleProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSedeLegaleTelefono1Null() As Boolean
            Return Me.IsNull(Me.tablePreferenze.SedeLegaleTelefono1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSedeLegaleTelefono1Null()
            Me(Me.tablePreferenze.SedeLegaleTelefono1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSedeLegaleTelefono2Null() As Boolean
            Return Me.IsNull(Me.tablePreferenze.SedeLegaleTelefono2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSedeLegaleTelefono2Null()
            Me(Me.tablePreferenze.SedeLegaleTelefono2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSedeLegaleFaxNull() As Boolean
            Return Me.IsNull(Me.tablePreferenze.SedeLegaleFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSedeLegaleFaxNull()
            Me(Me.tablePreferenze.SedeLegaleFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSedeOperativaIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tablePreferenze.SedeOperativaIndirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSedeOperativaIndirizzoNull()
            Me(Me.tablePreferenze.SedeOperativaIndirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSedeOperativaLocalitàNull() As Boolean
            Return Me.IsNull(Me.tablePreferenze.SedeOperativaLocalitàColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSedeOperativaLocalitàNull()
            Me(Me.tablePreferenze.SedeOperativaLocalitàColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSedeOperativaCAPNull() As Boolean
            Return Me.IsNull(Me.tablePreferenze.SedeOperativaCAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSedeOperativaCAPNull()
            Me(Me.tablePreferenze.SedeOperativaCAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSedeOperativaProvinciaNull() As Boolean
            Return Me.IsNull(Me.tablePreferenze.SedeOperativaProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSedeOperativaProvinciaNull()
            Me(Me.tablePreferenze.SedeOperativaProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSedeOperativaTelefono1Null() As Boolean
            Return Me.IsNull(Me.tablePreferenze.SedeOperativaTelefono1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSedeOperativaTelefono1Null()
            Me(Me.tablePreferenze.SedeOperativaTelefono1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSedeOperativaTelefono2Null() As Boolean
            Return Me.IsNull(Me.tablePreferenze.SedeOperativaTelefono2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSedeOperativaTelefono2Null()
            Me(Me.tablePreferenze.SedeOperativaTelefono2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSedeOperativaFaxNull() As Boolean
            Return Me.IsNull(Me.tablePreferenze.SedeOperativaFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSedeOperativaFaxNull()
            Me(Me.tablePreferenze.SedeOperativaFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSedeAltraIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tablePreferenze.SedeAltraIndirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSedeAltraIndirizzoNull()
            Me(Me.tablePreferenze.SedeAltraIndirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSedeAltraLocalitàNull() As Boolean
            Return Me.IsNull(Me.tablePreferenze.SedeAltraLocalitàColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSedeAltraLocalitàNull()
            Me(Me.tablePreferenze.SedeAltraLocalitàColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSedeAltraCAPNull() As Boolean
            Return Me.IsNull(Me.tablePreferenze.SedeAltraCAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSedeAltraCAPNull()
            Me(Me.tablePreferenze.SedeAltraCAPColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
