Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RegistrazioniContabiliDettagliDataTable
        Inherits Global.System.Data.TypedTableBase(Of RegistrazioniContabiliDettagliRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnIdRegistrazione As Global.System.Data.DataColumn
        
        Private columnIdScadenza As Global.System.Data.DataColumn
        
        Private columnIdCausaleContabile As Global.System.Data.DataColumn
        
        Private columnCodiceConto As Global.System.Data.DataColumn
        
        Private columnConto As Global.System.Data.DataColumn
        
        Private columnNomeConto As Global.System.Data.DataColumn
        
        Private columnTipoConto As Global.System.Data.DataColumn
        
        Private columnSezioneConto As Global.System.Data.DataColumn
        
        Private columnPartitaAnno As Global.System.Data.DataColumn
        
        Private columnPartitaNumero As Global.System.Data.DataColumn
        
        Private columnDare As Global.System.Data.DataColumn
        
        Private columnAvere As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnNomeCausaleContabile As Global.System.Data.DataColumn
        
        Private columnCodiceCausaleContabile As Global.System.Data.DataColumn
        
        Private columnProtocollo As Global.System.Data.DataColumn
        
        Private columnDocumentoNumero As Global.System.Data.DataColumn
        
        Private columnDocumentoData As Global.System.Data.DataColumn
        
        Private columnDataRegistrazione As Global.System.Data.DataColumn
        
        Private columnRegistroIVACodice As Global.System.Data.DataColumn
        
        Private columnRegistroIVANome As Global.System.Data.DataColumn
        
        Private columnTipoOperazione As Global.System.Data.DataColumn
        
        Private columnPartita As Global.System.Data.DataColumn
        
        Private columnProgressivoGiornale As Global.System.Data.DataColumn
        
        Private columnTimeStamp As Global.System.Data.DataColumn
        
        Private columnRegistrazioneNome As Global.System.Data.DataColumn
        
        Private columnIdEmissione As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeContoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeConto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoContoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoConto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SezioneContoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSezioneConto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PartitaAnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartitaAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PartitaNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartitaNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AvereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvere
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeCausaleContabileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeCausaleContabile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodiceCausaleContabileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceCausaleContabile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProtocolloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtocollo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentoNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentoDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataRegistrazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataRegistrazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegistroIVACodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistroIVACodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegistroIVANomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistroIVANome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoOperazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoOperazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PartitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProgressivoGiornaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgressivoGiornale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegistrazioneNomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistrazioneNome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdEmissioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdEmissione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RegistrazioniContabiliDettagliRow
            Get
                Return CType(Me.Rows(index),RegistrazioniContabiliDettagliRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RegistrazioniContabiliDettagliRowChanging As RegistrazioniContabiliDettagliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RegistrazioniContabiliDettagliRowChanged As RegistrazioniContabiliDettagliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RegistrazioniContabiliDettagliRowDeleting As RegistrazioniContabiliDettagliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RegistrazioniContabiliDettagliRowDeleted As RegistrazioniContabiliDettagliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddRegistrazioniContabiliDettagliRow(ByVal row As RegistrazioniContabiliDettagliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddRegistrazioniContabiliDettagliRow( _
                    ByVal parentRegistrazioniContabiliRowByFK_RegistrazioniContabili_RegistrazioniContabiliDettagli As RegistrazioniContabiliRow,  _
                    ByVal parentScadenzeRowByFK_Scadenze_RegistrazioniContabiliDettagli As ScadenzeRow,  _
                    ByVal parentCausaliContabiliRowByFK_CausaliContabili_RegistrazioniContabiliDettagli As CausaliContabiliRow,  _
                    ByVal CodiceConto As String,  _
                    ByVal Conto As String,  _
                    ByVal NomeConto As String,  _
                    ByVal TipoConto As Integer,  _
                    ByVal SezioneConto As Integer,  _
                    ByVal PartitaAnno As Integer,  _
                    ByVal PartitaNumero As Integer,  _
                    ByVal Dare As Double,  _
                    ByVal Avere As Double,  _
                    ByVal Note As String,  _
                    ByVal NomeCausaleContabile As String,  _
                    ByVal CodiceCausaleContabile As String,  _
                    ByVal Protocollo As Integer,  _
                    ByVal DocumentoNumero As String,  _
                    ByVal DocumentoData As Date,  _
                    ByVal DataRegistrazione As Date,  _
                    ByVal RegistroIVACodice As String,  _
                    ByVal RegistroIVANome As String,  _
                    ByVal TipoOperazione As Short,  _
                    ByVal parentPartiteRowByFK_Partite_RegistrazioniContabiliDettagli As PartiteRow,  _
                    ByVal ProgressivoGiornale As Integer,  _
                    ByVal TimeStamp As Date,  _
                    ByVal RegistrazioneNome As String,  _
                    ByVal parentRegistrazioniContabiliRowByFK_RegistrazioniContabiliEmissione_RegistrazioniContabiliDettagli As RegistrazioniContabiliRow) As RegistrazioniContabiliDettagliRow
            Dim rowRegistrazioniContabiliDettagliRow As RegistrazioniContabiliDettagliRow = CType(Me.NewRow,RegistrazioniContabiliDettagliRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, CodiceConto, Conto, NomeConto, TipoConto, SezioneConto, PartitaAnno, PartitaNumero, Dare, Avere, Note, NomeCausaleContabile, CodiceCausaleContabile, Protocollo, DocumentoNumero, DocumentoData, DataRegistrazione, RegistroIVACodice, RegistroIVANome, TipoOperazione, Nothing, ProgressivoGiornale, TimeStamp, RegistrazioneNome, Nothing}
            If (Not (parentRegistrazioniContabiliRowByFK_RegistrazioniContabili_RegistrazioniContabiliDettagli) Is Nothing) Then
                columnValuesArray(1) = parentRegistrazioniContabiliRowByFK_RegistrazioniContabili_RegistrazioniContabiliDettagli(0)
            End If
            If (Not (parentScadenzeRowByFK_Scadenze_RegistrazioniContabiliDettagli) Is Nothing) Then
                columnValuesArray(2) = parentScadenzeRowByFK_Scadenze_RegistrazioniContabiliDettagli(0)
            End If
            If (Not (parentCausaliContabiliRowByFK_CausaliContabili_RegistrazioniContabiliDettagli) Is Nothing) Then
                columnValuesArray(3) = parentCausaliContabiliRowByFK_CausaliContabili_RegistrazioniContabiliDettagli(0)
            End If
            If (Not (parentPartiteRowByFK_Partite_RegistrazioniContabiliDettagli) Is Nothing) Then
                columnValuesArray(23) = parentPartiteRowByFK_Partite_RegistrazioniContabiliDettagli(3)
            End If
            If (Not (parentRegistrazioniContabiliRowByFK_RegistrazioniContabiliEmissione_RegistrazioniContabiliDettagli) Is Nothing) Then
                columnValuesArray(27) = parentRegistrazioniContabiliRowByFK_RegistrazioniContabiliEmissione_RegistrazioniContabiliDettagli(0)
            End If
            rowRegistrazioniContabiliDettagliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRegistrazioniContabiliDettagliRow)
            Return rowRegistrazioniContabiliDettagliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddRegistrazioniContabiliDettagliRow(ByVal parentRegistrazioniContabiliRowByFK_RegistrazioniContabili_RegistrazioniContabiliDettagli As RegistrazioniContabiliRow, ByVal parentScadenzeRowByFK_Scadenze_RegistrazioniContabiliDettagli As ScadenzeRow, ByVal parentCausaliContabiliRowByFK_CausaliContabili_RegistrazioniContabiliDettagli As CausaliContabiliRow, ByVal CodiceConto As String, ByVal Conto As String, ByVal NomeConto As String, ByVal TipoConto As Integer, ByVal SezioneConto As Integer, ByVal PartitaAnno As Integer, ByVal PartitaNumero As Integer, ByVal Dare As Double, ByVal Avere As Double, ByVal Note As String, ByVal parentPartiteRowByFK_Partite_RegistrazioniContabiliDettagli As PartiteRow, ByVal ProgressivoGiornale As Integer, ByVal TimeStamp As Date, ByVal parentRegistrazioniContabiliRowByFK_RegistrazioniContabiliEmissione_RegistrazioniContabiliDettagli As RegistrazioniContabiliRow) As RegistrazioniContabiliDettagliRow
            Dim rowRegistrazioniContabiliDettagliRow As RegistrazioniContabiliDettagliRow = CType(Me.NewRow,RegistrazioniContabiliDettagliRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, CodiceConto, Conto, NomeConto, TipoConto, SezioneConto, PartitaAnno, PartitaNumero, Dare, Avere, Note, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, ProgressivoGiornale, TimeStamp, Nothing, Nothing}
            If (Not (parentRegistrazioniContabiliRowByFK_RegistrazioniContabili_RegistrazioniContabiliDettagli) Is Nothing) Then
                columnValuesArray(1) = parentRegistrazioniContabiliRowByFK_RegistrazioniContabili_RegistrazioniContabiliDettagli(0)
            End If
            If (Not (parentScadenzeRowByFK_Scadenze_RegistrazioniContabiliDettagli) Is Nothing) Then
                columnValuesArray(2) = parentScadenzeRowByFK_Scadenze_RegistrazioniContabiliDettagli(0)
            End If
            If (Not (parentCausaliContabiliRowByFK_CausaliContabili_RegistrazioniContabiliDettagli) Is Nothing) Then
                columnValuesArray(3) = parentCausaliContabiliRowByFK_CausaliContabili_RegistrazioniContabiliDettagli(0)
            End If
            If (Not (parentPartiteRowByFK_Partite_RegistrazioniContabiliDettagli) Is Nothing) Then
                columnValuesArray(23) = parentPartiteRowByFK_Partite_RegistrazioniContabiliDettagli(3)
            End If
            If (Not (parentRegistrazioniContabiliRowByFK_RegistrazioniContabiliEmissione_RegistrazioniContabiliDettagli) Is Nothing) Then
                columnValuesArray(27) = parentRegistrazioniContabiliRowByFK_RegistrazioniContabiliEmissione_RegistrazioniContabiliDettagli(0)
            End If
            rowRegistrazioniContabiliDettagliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRegistrazioniContabiliDettagliRow)
            Return rowRegistrazioniContabiliDettagliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As RegistrazioniContabiliDettagliRow
            Return CType(Me.Rows.Find(New Object() {Id}),RegistrazioniContabiliDettagliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RegistrazioniContabiliDettagliDataTable = CType(MyBase.Clone,RegistrazioniContabiliDettagliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RegistrazioniContabiliDettagliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdRegistrazione = MyBase.Columns("IdRegistrazione")
            Me.columnIdScadenza = MyBase.Columns("IdScadenza")
            Me.columnIdCausaleContabile = MyBase.Columns("IdCausaleContabile")
            Me.columnCodiceConto = MyBase.Columns("CodiceConto")
            Me.columnConto = MyBase.Columns("Conto")
            Me.columnNomeConto = MyBase.Columns("NomeConto")
            Me.columnTipoConto = MyBase.Columns("TipoConto")
            Me.columnSezioneConto = MyBase.Columns("SezioneConto")
            Me.columnPartitaAnno = MyBase.Columns("PartitaAnno")
            Me.columnPartitaNumero = MyBase.Columns("PartitaNumero")
            Me.columnDare = MyBase.Columns("Dare")
            Me.columnAvere = MyBase.Columns("Avere")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnNomeCausaleContabile = MyBase.Columns("NomeCausaleContabile")
            Me.columnCodiceCausaleContabile = MyBase.Columns("CodiceCausaleContabile")
            Me.columnProtocollo = MyBase.Columns("Protocollo")
            Me.columnDocumentoNumero = MyBase.Columns("DocumentoNumero")
            Me.columnDocumentoData = MyBase.Columns("DocumentoData")
            Me.columnDataRegistrazione = MyBase.Columns("DataRegistrazione")
            Me.columnRegistroIVACodice = MyBase.Columns("RegistroIVACodice")
            Me.columnRegistroIVANome = MyBase.Columns("RegistroIVANome")
            Me.columnTipoOperazione = MyBase.Columns("TipoOperazione")
            Me.columnPartita = MyBase.Columns("Partita")
            Me.columnProgressivoGiornale = MyBase.Columns("ProgressivoGiornale")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnRegistrazioneNome = MyBase.Columns("RegistrazioneNome")
            Me.columnIdEmissione = MyBase.Columns("IdEmissione")
        End Sub
        
    End Class
    
End Class
