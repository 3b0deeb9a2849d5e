Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DettagliDistintaRiBaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Importo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa.ImportoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importo' in table 'DettagliDistintaRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa.ImportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Accorpamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa.AccorpamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Accorpamento' in table 'DettagliDistintaRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa.AccorpamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentoNumeroParteNumerica() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa.DocumentoNumeroParteNumericaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentoNumeroParteNumerica' in table 'DettagliDistintaR"& _ 
                            "iBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa.DocumentoNumeroParteNumericaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentoNumeroParteTesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa.DocumentoNumeroParteTestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentoNumeroParteTesto' in table 'DettagliDistintaRiBa'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa.DocumentoNumeroParteTestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentoData() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa.DocumentoDataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentoData' in table 'DettagliDistintaRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa.DocumentoDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataPagamento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa.DataPagamentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataPagamento' in table 'DettagliDistintaRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa.DataPagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descrizione' in table 'DettagliDistintaRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa.NomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nome' in table 'DettagliDistintaRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa.NomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'DettagliDistintaRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_BancaABI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa._Anagrafica_BancaABIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.BancaABI' in table 'DettagliDistintaRiBa' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa._Anagrafica_BancaABIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_BancaCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa._Anagrafica_BancaCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.BancaCC' in table 'DettagliDistintaRiBa' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa._Anagrafica_BancaCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_BancaCAB() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa._Anagrafica_BancaCABColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.BancaCAB' in table 'DettagliDistintaRiBa' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa._Anagrafica_BancaCABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_BancaNome() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa._Anagrafica_BancaNomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.BancaNome' in table 'DettagliDistintaRiBa' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa._Anagrafica_BancaNomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_CAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa._Anagrafica_CAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.CAP' in table 'DettagliDistintaRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa._Anagrafica_CAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_Indirizzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa._Anagrafica_IndirizzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.Indirizzo' in table 'DettagliDistintaRiBa' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa._Anagrafica_IndirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_Località() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa._Anagrafica_LocalitàColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.Località' in table 'DettagliDistintaRiBa' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa._Anagrafica_LocalitàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa._Anagrafica_ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.Provincia' in table 'DettagliDistintaRiBa' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa._Anagrafica_ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_CodiceFiscale() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa._Anagrafica_CodiceFiscaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.CodiceFiscale' in table 'DettagliDistintaRiBa' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa._Anagrafica_CodiceFiscaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_PartitaIVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa._Anagrafica_PartitaIVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.PartitaIVA' in table 'DettagliDistintaRiBa' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa._Anagrafica_PartitaIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_RagioneSociale1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa._Anagrafica_RagioneSociale1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.RagioneSociale1' in table 'DettagliDistintaRiBa"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa._Anagrafica_RagioneSociale1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_RagioneSociale2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa._Anagrafica_RagioneSociale2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.RagioneSociale2' in table 'DettagliDistintaRiBa"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa._Anagrafica_RagioneSociale2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentoNumero() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa.DocumentoNumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentoNumero' in table 'DettagliDistintaRiBa' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa.DocumentoNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PartitaAnno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa.PartitaAnnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartitaAnno' in table 'DettagliDistintaRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa.PartitaAnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PartitaNumero() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa.PartitaNumeroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartitaNumero' in table 'DettagliDistintaRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa.PartitaNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Anagrafica_Conto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa._Anagrafica_ContoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anagrafica.Conto' in table 'DettagliDistintaRiBa' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa._Anagrafica_ContoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Conto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDettagliDistintaRiBa.ContoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Conto' in table 'DettagliDistintaRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDettagliDistintaRiBa.ContoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistinteRiBaRow() As DistinteRiBaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_DistinteRiBa_DettagliDistintaRiBa")),DistinteRiBaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_DistinteRiBa_DettagliDistintaRiBa"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AnagraficheRow() As AnagraficheRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Anagrafiche_DettagliDistintaRiBa")),AnagraficheRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Anagrafiche_DettagliDistintaRiBa"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentiRow() As DocumentiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Documenti_DettagliDistintaRiBa")),DocumentiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Documenti_DettagliDistintaRiBa"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModalitàPagamentoRow() As ModalitàPagamentoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ModalitàPagamento_DettagliDistintaRiBa")),ModalitàPagamentoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ModalitàPagamento_DettagliDistintaRiBa"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdDistintaNull() As Boolean
            Return Me.IsNull(Me.tableDettagliDistintaRiBa.IdDistintaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdDistintaNull()
            Me(Me.tableDettagliDistintaRiBa.IdDistintaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdAnagraficaNull() As Boolean
            Return Me.IsNull(Me.tableDettagliDistintaRiBa.IdAnagraficaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdAnagraficaNull()
            Me(Me.tableDettagliDistintaRiBa.IdAnagraficaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdModalitàPagamentoNull() As Boolean
            Return Me.IsNull(Me.tableDettagliDistintaRiBa.IdModalitàPagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdModalitàPagamentoNull()
            Me(Me.tableDettagliDistintaRiBa.IdModalitàPagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdDocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDettagliDistintaRiBa.IdDocumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdDocumentoNull()
            Me(Me.tableDettagliDistintaRiBa.IdDocumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIntestazioneNull() As Boolean
            Return Me.IsNull(Me.tableDettagliDistintaRiBa.IntestazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIntestazioneNull()
            Me(Me.tableDettagliDistintaRiBa.IntestazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDataScadenzaNull() As Boolean
            Return Me.IsNull(Me.tableDettagliDistintaRiBa.DataScadenzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDataScadenzaNull()
            Me(Me.tableDettagliDistintaRiBa.DataScadenzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsImportoNull() As Boolean
            Return Me.IsNull(Me.tableDettagliDistintaRiBa.ImportoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetImportoNull()
            Me(Me.tableDettagliDistintaRiBa.ImportoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccorpamentoNull() As Boolean
            Return Me.IsNull(Me.tableDettagliDistintaRiBa.AccorpamentoColumn)
        End Function
        
    End Class
    
End Class
