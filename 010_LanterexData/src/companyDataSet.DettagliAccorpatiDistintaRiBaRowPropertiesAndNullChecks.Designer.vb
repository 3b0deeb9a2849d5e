Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DettagliAccorpatiDistintaRiBaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliAccorpatiDistintaRiBa.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descrizione' in table 'DettagliAccorpatiDistintaRiBa' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliAccorpatiDistintaRiBa.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliAccorpatiDistintaRiBa.NomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nome' in table 'DettagliAccorpatiDistintaRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliAccorpatiDistintaRiBa.NomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliAccorpatiDistintaRiBa.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'DettagliAccorpatiDistintaRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliAccorpatiDistintaRiBa.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_BancaABI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_BancaABIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.BancaABI' in table 'DettagliAccorpatiDistintaRi"& _ 
                            "Ba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_BancaABIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_BancaCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_BancaCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.BancaCC' in table 'DettagliAccorpatiDistintaRiBa"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_BancaCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_BancaCAB() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_BancaCABColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.BancaCAB' in table 'DettagliAccorpatiDistintaRiBa"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_BancaCABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_BancaNome() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_BancaNomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.BancaNome' in table 'DettagliAccorpatiDistintaRiB"& _ 
                            "a' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_BancaNomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_CAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_CAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.CAP' in table 'DettagliAccorpatiDistintaRiBa' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_CAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_Indirizzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_IndirizzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.Indirizzo' in table 'DettagliAccorpatiDistintaRiB"& _ 
                            "a' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_IndirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_Località() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_LocalitàColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.Località' in table 'DettagliAccorpatiDistintaRiB"& _ 
                            "a' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_LocalitàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.Provincia' in table 'DettagliAccorpatiDistintaRi"& _ 
                            "Ba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_CodiceFiscale() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_CodiceFiscaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.CodiceFiscale' in table 'DettagliAccorpatiDistinta"& _ 
                            "RiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_CodiceFiscaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_PartitaIVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_PartitaIVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.PartitaIVA' in table 'DettagliAccorpatiDistintaRi"& _ 
                            "Ba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_PartitaIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_RagioneSociale1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_RagioneSociale1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.RagioneSociale1' in table 'DettagliAccorpatiDisti"& _ 
                            "ntaRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_RagioneSociale1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_RagioneSociale2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_RagioneSociale2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.RagioneSociale2' in table 'DettagliAccorpatiDisti"& _ 
                            "ntaRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_RagioneSociale2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentoNumero() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliAccorpatiDistintaRiBa.DocumentoNumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentoNumero' in table 'DettagliAccorpatiDistintaRiBa' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliAccorpatiDistintaRiBa.DocumentoNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PartitaAnno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDettagliAccorpatiDistintaRiBa.PartitaAnnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartitaAnno' in table 'DettagliAccorpatiDistintaRiBa' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliAccorpatiDistintaRiBa.PartitaAnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PartitaNumero() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDettagliAccorpatiDistintaRiBa.PartitaNumeroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartitaNumero' in table 'DettagliAccorpatiDistintaRiBa' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliAccorpatiDistintaRiBa.PartitaNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_Conto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_ContoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.Conto' in table 'DettagliAccorpatiDistintaRiBa' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliAccorpatiDistintaRiBa._Anagrafica_ContoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Conto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliAccorpatiDistintaRiBa.ContoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Conto' in table 'DettagliAccorpatiDistintaRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliAccorpatiDistintaRiBa.ContoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistinteRiBaRow() As DistinteRiBaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_DistinteRiBa_DettagliAccorpatiDistintaRiBa")),DistinteRiBaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_DistinteRiBa_DettagliAccorpatiDistintaRiBa"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AnagraficheRow() As AnagraficheRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Anagrafiche_DettagliAccorpatiDistintaRiBa")),AnagraficheRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Anagrafiche_DettagliAccorpatiDistintaRiBa"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentiRow() As DocumentiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Documenti_DettagliAccorpatiDistintaRiBa")),DocumentiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Documenti_DettagliAccorpatiDistintaRiBa"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModalitàPagamentoRow() As ModalitàPagamentoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ModalitàPagamento_DettagliAccorpatiDistintaRiBa")),ModalitàPagamentoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ModalitàPagamento_DettagliAccorpatiDistintaRiBa"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdDistintaNull() As Boolean
            Return Me.IsNull(Me.tableDettagliAccorpatiDistintaRiBa.IdDistintaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdDistintaNull()
            Me(Me.tableDettagliAccorpatiDistintaRiBa.IdDistintaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdAnagraficaNull() As Boolean
            Return Me.IsNull(Me.tableDettagliAccorpatiDistintaRiBa.IdAnagraficaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdAnagraficaNull()
            Me(Me.tableDettagliAccorpatiDistintaRiBa.IdAnagraficaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdModalitàPagamentoNull() As Boolean
            Return Me.IsNull(Me.tableDettagliAccorpatiDistintaRiBa.IdModalitàPagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdModalitàPagamentoNull()
            Me(Me.tableDettagliAccorpatiDistintaRiBa.IdModalitàPagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdDocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDettagliAccorpatiDistintaRiBa.IdDocumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdDocumentoNull()
            Me(Me.tableDettagliAccorpatiDistintaRiBa.IdDocumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIntestazioneNull() As Boolean
            Return Me.IsNull(Me.tableDettagliAccorpatiDistintaRiBa.IntestazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIntestazioneNull()
            Me(Me.tableDettagliAccorpatiDistintaRiBa.IntestazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDataScadenzaNull() As Boolean
            Return Me.IsNull(Me.tableDettagliAccorpatiDistintaRiBa.DataScadenzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDataScadenzaNull()
            Me(Me.tableDettagliAccorpatiDistintaRiBa.DataScadenzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsImportoNull() As Boolean
            Return Me.IsNull(Me.tableDettagliAccorpatiDistintaRiBa.ImportoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetImportoNull()
            Me(Me.tableDettagliAccorpatiDistintaRiBa.ImportoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccorpamentoNull() As Boolean
            Return Me.IsNull(Me.tableDettagliAccorpatiDistintaRiBa.AccorpamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccorpamentoNull()
            Me(Me.tableDettagliAccorpatiDistintaRiBa.AccorpamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentoNumeroParteNumericaNull() As Boolean
            Return Me.IsNull(Me.tableDettagliAccorpatiDistintaRiBa.DocumentoNumeroParteNumericaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentoNumeroParteNumericaNull()
            Me(Me.tableDettagliAccorpatiDistintaRiBa.DocumentoNumeroParteNumericaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentoNumeroParteTestoNull() As Boolean
            Return Me.IsNull(Me.tableDettagliAccorpatiDistintaRiBa.DocumentoNumeroParteTestoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentoNumeroParteTestoNull()
            Me(Me.tableDettagliAccorpatiDistintaRiBa.DocumentoNumeroParteTestoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentoDataNull() As Boolean
            Return Me.IsNull(Me.tableDettagliAccorpatiDistintaRiBa.DocumentoDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentoDataNull()
            Me(Me.tableDettagliAccorpatiDistintaRiBa.DocumentoDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDataPagamentoNull() As Boolean
            Return Me.IsNull(Me.tableDettagliAccorpatiDistintaRiBa.DataPagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDataPagamentoNull()
            Me(Me.tableDettagliAccorpatiDistintaRiBa.DataPagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableDettagliAccorpatiDistintaRiBa.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableDettagliAccorpatiDistintaRiBa.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
