' Provides typed row access to two tables of the companyDataSet, SchedeFornitori and
' SpeseDocumenti, on top of the untyped DataRow indexer. Each row reaches its columns through the
' typed table it belongs to, held in the tableSchedeFornitori or tableSpeseDocumenti field. For
' SpeseDocumentiRow, the constructor sets that field by casting Me.Table. Value getters cast the
' stored object and turn a failed cast on DBNull into a StrongTypingException, so nullable columns
' should be tested with IsNull before they are read. Parent-row properties look their DataRelation
' up by name in Table.ParentRelations, so those names must match the relations registered on the
' dataset.
Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SchedeFornitoriRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Gets and sets the Listini parent through the relation named FK_Listini_SchedeFornitori.
        ''' The relation is looked up by string on every call, so the compiler cannot catch a
        ''' mismatch after the relation is renamed in the schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ListiniRow() As ListiniRow
            Get
                ' GetParentRow returns Nothing when no parent row matches this row's key values,
                ' for example when the key columns hold DBNull. Callers must test for Nothing.
                ' CType only narrows the DataRow to ListiniRow.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Listini_SchedeFornitori")),ListiniRow)
            End Get
            Set
                ' SetParentRow copies the parent's key values into this row's child key columns.
                ' Passing Nothing sets those columns to DBNull, which detaches the row from any
                ' Listini parent.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Listini_SchedeFornitori"))
            End Set
        End Property
        
        ''' <summary>
        ''' Works like ListiniRow but uses FK_Pagamenti_SchedeFornitori. The returned object is the
        ''' actual row in the Pagamenti table, so editing it changes the parent shared by every
        ''' child row with the same key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PagamentiRow() As PagamentiRow
            Get
                ' The parent is resolved from the row's default version, which holds the proposed
                ' values while an edit is open. After the setter runs, this getter already returns
                ' the new parent.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Pagamenti_SchedeFornitori")),PagamentiRow)
            End Get
            Set
                ' Reassigning the parent writes this row's key columns. That raises the table's
                ' column-change events and moves an unchanged row to Modified.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Pagamenti_SchedeFornitori"))
            End Set
        End Property
        
        ''' <summary>
        ''' CausaliIVA is a parent of both SchedeFornitori and SpeseDocumenti, through two distinct
        ''' relations. This property must use FK_CausaliIVA_SchedeFornitori; naming the
        ''' SpeseDocumenti relation here would belong to another child table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CausaliIVARow() As CausaliIVARow
            Get
                ' The result is Nothing when the key columns match no CausaliIVA row.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CausaliIVA_SchedeFornitori")),CausaliIVARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CausaliIVA_SchedeFornitori"))
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True only when IdAnagrafica holds DBNull.Value; a stored 0 returns False. Test
        ''' this before any code converts the column to a number, because DBNull cannot be
        ''' converted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdAnagraficaNull() As Boolean
            ' IsNull reads the row's default version. On a deleted row there is no such version,
            ' and the call throws DeletedRowInaccessibleException instead of returning a value.
            Return Me.IsNull(Me.tableSchedeFornitori.IdAnagraficaColumn)
        End Function
        
        ''' <summary>
        ''' Clears IdAnagrafica by writing DBNull.Value through the row indexer. Whether that is
        ''' accepted depends on the column's AllowDBNull setting in the table schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdAnagraficaNull()
            ' Convert.DBNull is the same object as DBNull.Value. The assignment counts as an edit,
            ' so an Unchanged row becomes Modified and AcceptChanges or an update is needed to
            ' commit it.
            Me(Me.tableSchedeFornitori.IdAnagraficaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests only the IdPagamento column. Whether PagamentiRow finds a parent depends on the
        ''' key columns of FK_Pagamenti_SchedeFornitori.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdPagamentoNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.IdPagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdPagamentoNull()
            Me(Me.tableSchedeFornitori.IdPagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdListinoNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.IdListinoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdListinoNull()
            Me(Me.tableSchedeFornitori.IdListinoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdCapoAreaNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.IdCapoAreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdCapoAreaNull()
            Me(Me.tableSchedeFornitori.IdCapoAreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdCategoriaNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.IdCategoriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdCategoriaNull()
            Me(Me.tableSchedeFornitori.IdCategoriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFatturatoAnnoCorrenteNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.FatturatoAnnoCorrenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFatturatoAnnoCorrenteNull()
            Me(Me.tableSchedeFornitori.FatturatoAnnoCorrenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFattureAnnoCorrenteNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.FattureAnnoCorrenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFattureAnnoCorrenteNull()
            Me(Me.tableSchedeFornitori.FattureAnnoCorrenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInsolutiAnnoCorrenteNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.InsolutiAnnoCorrenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInsolutiAnnoCorrenteNull()
            Me(Me.tableSchedeFornitori.InsolutiAnnoCorrenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumeroInsolutiAnnoCorrenteNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.NumeroInsolutiAnnoCorrenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumeroInsolutiAnnoCorrenteNull()
            Me(Me.tableSchedeFornitori.NumeroInsolutiAnnoCorrenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFatturatoAnnoPrecedenteNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.FatturatoAnnoPrecedenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFatturatoAnnoPrecedenteNull()
            Me(Me.tableSchedeFornitori.FatturatoAnnoPrecedenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFattureAnnoPrecedenteNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.FattureAnnoPrecedenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFattureAnnoPrecedenteNull()
            Me(Me.tableSchedeFornitori.FattureAnnoPrecedenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInsolutiAnnoPrecedenteNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.InsolutiAnnoPrecedenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInsolutiAnnoPrecedenteNull()
            Me(Me.tableSchedeFornitori.InsolutiAnnoPrecedenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumeroInsolutiAnnoPrecedenteNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.NumeroInsolutiAnnoPrecedenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumeroInsolutiAnnoPrecedenteNull()
            Me(Me.tableSchedeFornitori.NumeroInsolutiAnnoPrecedenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUltimaFatturaNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.UltimaFatturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUltimaFatturaNull()
            Me(Me.tableSchedeFornitori.UltimaFatturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUltimoPagamentoNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.UltimoPagamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUltimoPagamentoNull()
            Me(Me.tableSchedeFornitori.UltimoPagamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUltimoInsolutoNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.UltimoInsolutoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUltimoInsolutoNull()
            Me(Me.tableSchedeFornitori.UltimoInsolutoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsContoNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.ContoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetContoNull()
            Me(Me.tableSchedeFornitori.ContoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIscrizioneRuoloNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.IscrizioneRuoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIscrizioneRuoloNull()
            Me(Me.tableSchedeFornitori.IscrizioneRuoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEnasarcoNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.EnasarcoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEnasarcoNull()
            Me(Me.tableSchedeFornitori.EnasarcoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRagioneSocialeNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.RagioneSocialeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRagioneSocialeNull()
            Me(Me.tableSchedeFornitori.RagioneSocialeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsContoEstesoNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.ContoEstesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetContoEstesoNull()
            Me(Me.tableSchedeFornitori.ContoEstesoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTimeStampNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.TimeStampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTimeStampNull()
            Me(Me.tableSchedeFornitori.TimeStampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCategoriaNomeNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.CategoriaNomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCategoriaNomeNull()
            Me(Me.tableSchedeFornitori.CategoriaNomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCapoAreaNomeNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.CapoAreaNomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCapoAreaNomeNull()
            Me(Me.tableSchedeFornitori.CapoAreaNomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsListinoNomeNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.ListinoNomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetListinoNomeNull()
            Me(Me.tableSchedeFornitori.ListinoNomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPagamentoNomeNull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.PagamentoNomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPagamentoNomeNull()
            Me(Me.tableSchedeFornitori.PagamentoNomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdCausaleIVANull() As Boolean
            Return Me.IsNull(Me.tableSchedeFornitori.IdCausaleIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdCausaleIVANull()
            Me(Me.tableSchedeFornitori.IdCausaleIVAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SpeseDocumentiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Rows are built by the table through a DataRowBuilder, which is why this constructor is
        ''' Friend and not called directly. MyBase.New has to run first because it attaches the row
        ''' to its table, and the cast on the next line reads that table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table once. Every accessor below reads its column objects from this
            ' field, and the cast fails if the row belongs to a table of another type.
            Me.tableSpeseDocumenti = CType(Me.Table,SpeseDocumentiDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the other value getters, this one has no Try. A DBNull in Id reaches the caller
        ''' as a plain InvalidCastException, not a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Id() As Integer
            Get
                ' Under Option Strict Off, CType converts the boxed stored value to Integer. That
                ' conversion succeeds for a stored Int32 and throws on DBNull.
                Return CType(Me(Me.tableSpeseDocumenti.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableSpeseDocumenti.IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns IdDocumento as Integer. If the column holds DBNull, the cast throws, and the
        ''' Catch turns that into a StrongTypingException naming the column and table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdDocumento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSpeseDocumenti.IdDocumentoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception, so the
                    ' stack of the failed cast stays available when debugging.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdDocumento' in table 'SpeseDocumenti' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes an Integer, so it cannot store DBNull. To clear the column,
                ' assign DBNull.Value through the inherited indexer with IdDocumentoColumn.
                Me(Me.tableSpeseDocumenti.IdDocumentoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern for IdSpesa: a stored Int32 is returned, and DBNull becomes a
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdSpesa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSpeseDocumenti.IdSpesaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdSpesa' in table 'SpeseDocumenti' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes IdSpesa only. SpeseRow resolves its parent through
                ' FK_Spese_SpeseDocumenti, from whatever key columns that relation uses.
                Me(Me.tableSpeseDocumenti.IdSpesaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern for IdCausaleIVA: reading a row where it is DBNull throws instead of
        ''' returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdCausaleIVA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSpeseDocumenti.IdCausaleIVAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdCausaleIVA' in table 'SpeseDocumenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeseDocumenti.IdCausaleIVAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns ImportoNetto as a Double. A stored 0.0 comes back as 0.0, while DBNull throws
        ''' StrongTypingException, so "no amount" and "zero amount" stay distinct.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImportoNetto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSpeseDocumenti.ImportoNettoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportoNetto' in table 'SpeseDocumenti' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Double is boxed into the column with no rounding applied here.
                Me(Me.tableSpeseDocumenti.ImportoNettoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A column accessor for the Boolean column IsPagamento, not a null test. A DBNull value
        ''' throws StrongTypingException rather than reading as False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsPagamento() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSpeseDocumenti.IsPagamentoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPagamento' in table 'SpeseDocumenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeseDocumenti.IsPagamentoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns TimeStamp as Date. DBNull throws StrongTypingException; there is no fallback to
        ''' a default date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TimeStamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSpeseDocumenti.TimeStampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeStamp' in table 'SpeseDocumenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeseDocumenti.TimeStampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns SpesaNome as String. DBNull throws StrongTypingException instead of coming back
        ''' as Nothing or an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpesaNome() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeseDocumenti.SpesaNomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpesaNome' in table 'SpeseDocumenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeseDocumenti.SpesaNomeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern for IVANome: a DBNull value throws rather than yielding Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVANome() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeseDocumenti.IVANomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVANome' in table 'SpeseDocumenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeseDocumenti.IVANomeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns IVAAliquota exactly as stored, with no scaling or rounding in this getter.
        ''' DBNull throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IVAAliquota() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSpeseDocumenti.IVAAliquotaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVAAliquota' in table 'SpeseDocumenti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeseDocumenti.IVAAliquotaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reaches CausaliIVA through FK_CausaliIVA_SpeseDocumenti. This is not the relation
        ''' SchedeFornitoriRow uses, although both lead to the same parent table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CausaliIVARow() As CausaliIVARow
            Get
                ' The result is Nothing when this row's key columns match no CausaliIVA row.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CausaliIVA_SpeseDocumenti")),CausaliIVARow)
            End Get
            Set
                ' Copies the parent's key into this row. Passing Nothing sets the key columns to
                ' DBNull.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CausaliIVA_SpeseDocumenti"))
            End Set
        End Property
        
        ''' <summary>
        ''' Reaches the Spese parent through FK_Spese_SpeseDocumenti, looked up by name on each
        ''' access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpeseRow() As SpeseRow
            Get
                ' GetParentRow returns Nothing when the key columns match no Spese row.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Spese_SpeseDocumenti")),SpeseRow)
            End Get
            Set
                ' Assigning a Spese row overwrites this row's key columns with the parent's key
                ' values, and the change counts as an edit of this row.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Spese_SpeseDocumenti"))
            End Set
        End Property
        
    End Class
    
End Class
