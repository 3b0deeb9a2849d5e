Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ContiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTimeStampNull()
            Me(Me.tableConti.TimeStampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetArticoliRowsByFK_Conti_ArticoliVendita() As ArticoliRow()
            If (Me.Table.ChildRelations("FK_Conti_ArticoliVendita") Is Nothing) Then
                Return New ArticoliRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Conti_ArticoliVendita")),ArticoliRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetArticoliRowsByFK_Conti_ArticoliAcquisto() As ArticoliRow()
            If (Me.Table.ChildRelations("FK_Conti_ArticoliAcquisto") Is Nothing) Then
                Return New ArticoliRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Conti_ArticoliAcquisto")),ArticoliRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetModelliContabiliDettagliRows() As ModelliCOntabiliDettagliRow()
            If (Me.Table.ChildRelations("FK_Conti_ModelliContabiliDettagli") Is Nothing) Then
                Return New ModelliCOntabiliDettagliRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Conti_ModelliContabiliDettagli")),ModelliCOntabiliDettagliRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DistinteRiBaRow
        Inherits Global.System.Data.DataRow
        
        Private tableDistinteRiBa As DistinteRiBaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDistinteRiBa = CType(Me.Table,DistinteRiBaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableDistinteRiBa.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableDistinteRiBa.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdBanca() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDistinteRiBa.IdBancaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdBanca' in table 'DistinteRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistinteRiBa.IdBancaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAccorpata() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDistinteRiBa.IsAccorpataColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAccorpata' in table 'DistinteRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistinteRiBa.IsAccorpataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsContabilità() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDistinteRiBa.IsContabilitàColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsContabilità' in table 'DistinteRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistinteRiBa.IsContabilitàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatoDistinta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDistinteRiBa.StatoDistintaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatoDistinta' in table 'DistinteRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistinteRiBa.StatoDistintaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataPresentazione() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDistinteRiBa.DataPresentazioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataPresentazione' in table 'DistinteRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistinteRiBa.DataPresentazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroDisposizioni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDistinteRiBa.NumeroDisposizioniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroDisposizioni' in table 'DistinteRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistinteRiBa.NumeroDisposizioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaleDistinta() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDistinteRiBa.TotaleDistintaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotaleDistinta' in table 'DistinteRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistinteRiBa.TotaleDistintaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeBanca() As String
            Get
                Try 
                    Return CType(Me(Me.tableDistinteRiBa.NomeBancaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomeBanca' in table 'DistinteRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistinteRiBa.NomeBancaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TimeStamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDistinteRiBa.TimeStampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeStamp' in table 'DistinteRiBa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDistinteRiBa.TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BancheRow() As BancheRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Banche_DistinteRiBa")),BancheRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Banche_DistinteRiBa"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdBancaNull() As Boolean
            Return Me.IsNull(Me.tableDistinteRiBa.IdBancaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdBancaNull()
            Me(Me.tableDistinteRiBa.IdBancaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsAccorpataNull() As Boolean
            Return Me.IsNull(Me.tableDistinteRiBa.IsAccorpataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsAccorpataNull()
            Me(Me.tableDistinteRiBa.IsAccorpataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsContabilitàNull() As Boolean
            Return Me.IsNull(Me.tableDistinteRiBa.IsContabilitàColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsContabilitàNull()
            Me(Me.tableDistinteRiBa.IsContabilitàColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStatoDistintaNull() As Boolean
            Return Me.IsNull(Me.tableDistinteRiBa.StatoDistintaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStatoDistintaNull()
            Me(Me.tableDistinteRiBa.StatoDistintaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDataPresentazioneNull() As Boolean
            Return Me.IsNull(Me.tableDistinteRiBa.DataPresentazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDataPresentazioneNull()
            Me(Me.tableDistinteRiBa.DataPresentazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumeroDisposizioniNull() As Boolean
            Return Me.IsNull(Me.tableDistinteRiBa.NumeroDisposizioniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumeroDisposizioniNull()
            Me(Me.tableDistinteRiBa.NumeroDisposizioniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotaleDistintaNull() As Boolean
            Return Me.IsNull(Me.tableDistinteRiBa.TotaleDistintaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotaleDistintaNull()
            Me(Me.tableDistinteRiBa.TotaleDistintaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNomeBancaNull() As Boolean
            Return Me.IsNull(Me.tableDistinteRiBa.NomeBancaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNomeBancaNull()
            Me(Me.tableDistinteRiBa.NomeBancaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTimeStampNull() As Boolean
            Return Me.IsNull(Me.tableDistinteRiBa.TimeStampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTimeStampNull()
            Me(Me.tableDistinteRiBa.TimeStampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetScadenzeRows() As ScadenzeRow()
            If (Me.Table.ChildRelations("FK_DistinteRiBa_Scadenze") Is Nothing) Then
                Return New ScadenzeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_DistinteRiBa_Scadenze")),ScadenzeRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetDettagliDistintaRiBaRows() As DettagliDistintaRiBaRow()
            If (Me.Table.ChildRelations("FK_DistinteRiBa_DettagliDistintaRiBa") Is Nothing) Then
                Return New DettagliDistintaRiBaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_DistinteRiBa_DettagliDistintaRiBa")),DettagliDistintaRiBaRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetDettagliAccorpatiDistintaRiBaRows() As DettagliAccorpatiDistintaRiBaRow()
            If (Me.Table.ChildRelations("FK_DistinteRiBa_DettagliAccorpatiDistintaRiBa") Is Nothing) Then
                Return New DettagliAccorpatiDistintaRiBaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_DistinteRiBa_DettagliAccorpatiDistintaRiBa")),DettagliAccorpatiDistintaRiBaRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DocumentiRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocumenti As DocumentiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocumenti = CType(Me.Table,DocumentiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableDocumenti.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableDocumenti.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdAnagrafica() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IdAnagraficaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdAnagrafica' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IdAnagraficaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdCausaleDocumento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IdCausaleDocumentoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdCausaleDocumento' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IdCausaleDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdAgente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IdAgenteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdAgente' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IdAgenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdPagamento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IdPagamentoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdPagamento' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IdPagamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdVettore() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IdVettoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdVettore' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IdVettoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdIVACassaPrevidenziale() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IdIVACassaPrevidenzialeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdIVACassaPrevidenziale' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IdIVACassaPrevidenzialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdDestinazione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IdDestinazioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdDestinazione' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IdDestinazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdModello() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IdModelloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdModello' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IdModelloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdValuta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IdValutaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdValuta' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IdValutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdCausaleMagazzino() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IdCausaleMagazzinoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdCausaleMagazzino' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IdCausaleMagazzinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdIVA1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IdIVA1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdIVA1' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IdIVA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdIVA2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocumenti.IdIVA2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdIVA2' in table 'Documenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumenti.IdIVA2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
