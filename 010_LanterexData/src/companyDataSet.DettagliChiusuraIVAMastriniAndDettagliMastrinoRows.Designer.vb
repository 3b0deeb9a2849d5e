Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class DettagliChiusuraIVARow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcquistiNonDetraibileNull()
            Me(Me.tableDettagliChiusuraIVA.AcquistiNonDetraibileColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcquistiImpostaNull() As Boolean
            Return Me.IsNull(Me.tableDettagliChiusuraIVA.AcquistiImpostaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcquistiImpostaNull()
            Me(Me.tableDettagliChiusuraIVA.AcquistiImpostaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsVenditeRegistroNull() As Boolean
            Return Me.IsNull(Me.tableDettagliChiusuraIVA.VenditeRegistroColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetVenditeRegistroNull()
            Me(Me.tableDettagliChiusuraIVA.VenditeRegistroColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsVenditeDetraibileNull() As Boolean
            Return Me.IsNull(Me.tableDettagliChiusuraIVA.VenditeDetraibileColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetVenditeDetraibileNull()
            Me(Me.tableDettagliChiusuraIVA.VenditeDetraibileColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsVenditeNonDetraibileNull() As Boolean
            Return Me.IsNull(Me.tableDettagliChiusuraIVA.VenditeNonDetraibileColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetVenditeNonDetraibileNull()
            Me(Me.tableDettagliChiusuraIVA.VenditeNonDetraibileColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsVenditeImpostaNull() As Boolean
            Return Me.IsNull(Me.tableDettagliChiusuraIVA.VenditeImpostaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetVenditeImpostaNull()
            Me(Me.tableDettagliChiusuraIVA.VenditeImpostaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsVenditeSplitPaymentNull() As Boolean
            Return Me.IsNull(Me.tableDettagliChiusuraIVA.VenditeSplitPaymentColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetVenditeSplitPaymentNull()
            Me(Me.tableDettagliChiusuraIVA.VenditeSplitPaymentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MastriniRow
        Inherits Global.System.Data.DataRow

        Private tableMastrini As MastriniDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMastrini = CType(Me.Table, MastriniDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableMastrini.IdColumn), Integer)
            End Get
            Set(value As Integer)
                Me(Me.tableMastrini.IdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Conto() As String
            Get
                Try
                    Return CType(Me(Me.tableMastrini.ContoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Conto' in table 'Mastrini' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableMastrini.ContoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Dal() As Date
            Get
                Try
                    Return CType(Me(Me.tableMastrini.DalColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dal' in table 'Mastrini' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableMastrini.DalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Al() As Date
            Get
                Try
                    Return CType(Me(Me.tableMastrini.AlColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Al' in table 'Mastrini' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableMastrini.AlColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Nome() As String
            Get
                Try
                    Return CType(Me(Me.tableMastrini.NomeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nome' in table 'Mastrini' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableMastrini.NomeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ContoEsteso() As String
            Get
                Try
                    Return CType(Me(Me.tableMastrini.ContoEstesoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContoEsteso' in table 'Mastrini' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableMastrini.ContoEstesoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Saldo() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableMastrini.SaldoColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Saldo' in table 'Mastrini' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableMastrini.SaldoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsContoNull() As Boolean
            Return Me.IsNull(Me.tableMastrini.ContoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetContoNull()
            Me(Me.tableMastrini.ContoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsDalNull() As Boolean
            Return Me.IsNull(Me.tableMastrini.DalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetDalNull()
            Me(Me.tableMastrini.DalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAlNull() As Boolean
            Return Me.IsNull(Me.tableMastrini.AlColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAlNull()
            Me(Me.tableMastrini.AlColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsNomeNull() As Boolean
            Return Me.IsNull(Me.tableMastrini.NomeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetNomeNull()
            Me(Me.tableMastrini.NomeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsContoEstesoNull() As Boolean
            Return Me.IsNull(Me.tableMastrini.ContoEstesoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetContoEstesoNull()
            Me(Me.tableMastrini.ContoEstesoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsSaldoNull() As Boolean
            Return Me.IsNull(Me.tableMastrini.SaldoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetSaldoNull()
            Me(Me.tableMastrini.SaldoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function GetDettagliMastrinoRows() As DettagliMastrinoRow()
            If (Me.Table.ChildRelations("FK_Mastrini_DettagliMastrino") Is Nothing) Then
                Return New DettagliMastrinoRow() {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Mastrini_DettagliMastrino")), DettagliMastrinoRow())
            End If
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DettagliMastrinoRow
        Inherits Global.System.Data.DataRow

        Private tableDettagliMastrino As DettagliMastrinoDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDettagliMastrino = CType(Me.Table, DettagliMastrinoDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableDettagliMastrino.IdColumn), Integer)
            End Get
            Set(value As Integer)
                Me(Me.tableDettagliMastrino.IdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property IdMastrino() As Integer
            Get
                Try
                    Return CType(Me(Me.tableDettagliMastrino.IdMastrinoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdMastrino' in table 'DettagliMastrino' is DBNull.", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableDettagliMastrino.IdMastrinoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property DataRegistrazione() As Date
            Get
                Try
                    Return CType(Me(Me.tableDettagliMastrino.DataRegistrazioneColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataRegistrazione' in table 'DettagliMastrino' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableDettagliMastrino.DataRegistrazioneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property DocumentoData() As Date
            Get
                Try
                    Return CType(Me(Me.tableDettagliMastrino.DocumentoDataColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentoData' in table 'DettagliMastrino' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableDettagliMastrino.DocumentoDataColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property DocumentoNumero() As String
            Get
                Try
                    Return CType(Me(Me.tableDettagliMastrino.DocumentoNumeroColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentoNumero' in table 'DettagliMastrino' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDettagliMastrino.DocumentoNumeroColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Protocollo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableDettagliMastrino.ProtocolloColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Protocollo' in table 'DettagliMastrino' is DBNull.", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableDettagliMastrino.ProtocolloColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Partita() As String
            Get
                Try
                    Return CType(Me(Me.tableDettagliMastrino.PartitaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Partita' in table 'DettagliMastrino' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDettagliMastrino.PartitaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Dare() As Double
            Get
                Try
                    Return CType(Me(Me.tableDettagliMastrino.DareColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dare' in table 'DettagliMastrino' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tableDettagliMastrino.DareColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Avere() As Double
            Get
                Try
                    Return CType(Me(Me.tableDettagliMastrino.AvereColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Avere' in table 'DettagliMastrino' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tableDettagliMastrino.AvereColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Saldo() As Double
            Get
                Try
                    Return CType(Me(Me.tableDettagliMastrino.SaldoColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Saldo' in table 'DettagliMastrino' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tableDettagliMastrino.SaldoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RegistrazioneNome() As String
            Get
                Try
                    Return CType(Me(Me.tableDettagliMastrino.RegistrazioneNomeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegistrazioneNome' in table 'DettagliMastrino' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDettagliMastrino.RegistrazioneNomeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Note() As String
            Get
                Try
                    Return CType(Me(Me.tableDettagliMastrino.NoteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'DettagliMastrino' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableDettagliMastrino.NoteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property MastriniRow() As MastriniRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Mastrini_DettagliMastrino")), MastriniRow)
            End Get
            Set(value As MastriniRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Mastrini_DettagliMastrino"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsIdMastrinoNull() As Boolean
            Return Me.IsNull(Me.tableDettagliMastrino.IdMastrinoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetIdMastrinoNull()
            Me(Me.tableDettagliMastrino.IdMastrinoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsDataRegistrazioneNull() As Boolean
            Return Me.IsNull(Me.tableDettagliMastrino.DataRegistrazioneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetDataRegistrazioneNull()
            Me(Me.tableDettagliMastrino.DataRegistrazioneColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsDocumentoDataNull() As Boolean
            Return Me.IsNull(Me.tableDettagliMastrino.DocumentoDataColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetDocumentoDataNull()
            Me(Me.tableDettagliMastrino.DocumentoDataColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsDocumentoNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDettagliMastrino.DocumentoNumeroColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetDocumentoNumeroNull()
            Me(Me.tableDettagliMastrino.DocumentoNumeroColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsProtocolloNull() As Boolean
            Return Me.IsNull(Me.tableDettagliMastrino.ProtocolloColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetProtocolloNull()
            Me(Me.tableDettagliMastrino.ProtocolloColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsPartitaNull() As Boolean
            Return Me.IsNull(Me.tableDettagliMastrino.PartitaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetPartitaNull()
            Me(Me.tableDettagliMastrino.PartitaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsDareNull() As Boolean
            Return Me.IsNull(Me.tableDettagliMastrino.DareColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetDareNull()
            Me(Me.tableDettagliMastrino.DareColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAvereNull() As Boolean
            Return Me.IsNull(Me.tableDettagliMastrino.AvereColumn)
        End Function

    End Class

End Class
