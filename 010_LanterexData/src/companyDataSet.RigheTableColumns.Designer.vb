Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RigheDataTable
        Inherits Global.System.Data.TypedTableBase(Of RigheRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArticoloContoAcquistoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticoloContoAcquisto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClasseDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClasseDocumento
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
        Public ReadOnly Property QuantitàDaEvadereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantitàDaEvadere
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPagatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPagato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ScontiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconti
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RigheRow
            Get
                Return CType(Me.Rows(index),RigheRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RigheRowChanging As RigheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RigheRowChanged As RigheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RigheRowDeleting As RigheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RigheRowDeleted As RigheRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddRigheRow(ByVal row As RigheRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddRigheRow(ByVal parentDocumentiRowByFK_Documenti_Righe As DocumentiRow, ByVal parentArticoliRowByFK_Articoli_Righe As ArticoliRow, ByVal parentPrestazioniRowByFK_Prestazioni_Righe As PrestazioniRow, ByVal parentMagazziniRowByFK_Magazzini_Righe As MagazziniRow, ByVal parentCausaliIVARowByFK_CausaliIVA_Righe As CausaliIVARow, ByVal parentListiniRowByFK_Listini_Righe As ListiniRow, ByVal parentListiniArticoliRowByFK_ListiniArticoli_Righe As ListiniArticoliRow, ByVal parentDocumentiRowByFK_Documenti_Righe1 As DocumentiRow, ByVal parentRigheRowByFK_RigheOrdine_Righe As RigheRow, ByVal parentTaglieRowByFK_Taglie_Righe As TaglieRow, ByVal IsRitenuta As Boolean, ByVal Segno As Integer, ByVal CodiceArticolo As String, ByVal Descrizione As String, ByVal UnitàMisura As String, ByVal Quantità As Double, ByVal QuantitàEvasa As Double, ByVal Sconto1 As Double, ByVal Sconto2 As Double, ByVal Sconto3 As Double, ByVal Sconto4 As Double, ByVal ScontoIncondizionato As Double, ByVal Provvigione As Double, ByVal ProvvigioneCapo As Double, ByVal Prezzo As Double, ByVal PrezzoIvato As Double, ByVal Tag As String, ByVal Colore As String, ByVal TagExtra As String, ByVal TagData As Date, ByVal PrezzoNetto As Double, ByVal ImportoNetto As Double, ByVal ArticoloContoVendita As String, ByVal ArticoloContoAcquisto As String, ByVal DataDocumento As Date, ByVal TipoDocumento As Integer, ByVal ClasseDocumento As String, ByVal TimeStamp As Date, ByVal QuantitàDaEvadere As Double, ByVal Stato As Short, ByVal IsPagato As Boolean, ByVal Sconti As String) As RigheRow
            Dim rowRigheRow As RigheRow = CType(Me.NewRow,RigheRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, IsRitenuta, Nothing, Segno, CodiceArticolo, Descrizione, UnitàMisura, Quantità, QuantitàEvasa, Sconto1, Sconto2, Sconto3, Sconto4, ScontoIncondizionato, Provvigione, ProvvigioneCapo, Prezzo, PrezzoIvato, Tag, Colore, TagExtra, TagData, PrezzoNetto, ImportoNetto, ArticoloContoVendita, ArticoloContoAcquisto, DataDocumento, TipoDocumento, ClasseDocumento, TimeStamp, QuantitàDaEvadere, Stato, IsPagato, Sconti}
            If (Not (parentDocumentiRowByFK_Documenti_Righe) Is Nothing) Then
                columnValuesArray(1) = parentDocumentiRowByFK_Documenti_Righe(0)
            End If
            If (Not (parentArticoliRowByFK_Articoli_Righe) Is Nothing) Then
                columnValuesArray(2) = parentArticoliRowByFK_Articoli_Righe(0)
            End If
            If (Not (parentPrestazioniRowByFK_Prestazioni_Righe) Is Nothing) Then
                columnValuesArray(3) = parentPrestazioniRowByFK_Prestazioni_Righe(0)
            End If
            If (Not (parentMagazziniRowByFK_Magazzini_Righe) Is Nothing) Then
                columnValuesArray(4) = parentMagazziniRowByFK_Magazzini_Righe(0)
            End If
            If (Not (parentCausaliIVARowByFK_CausaliIVA_Righe) Is Nothing) Then
                columnValuesArray(5) = parentCausaliIVARowByFK_CausaliIVA_Righe(0)
            End If
            If (Not (parentListiniRowByFK_Listini_Righe) Is Nothing) Then
                columnValuesArray(6) = parentListiniRowByFK_Listini_Righe(0)
            End If
            If (Not (parentListiniArticoliRowByFK_ListiniArticoli_Righe) Is Nothing) Then
                columnValuesArray(7) = parentListiniArticoliRowByFK_ListiniArticoli_Righe(0)
            End If
            If (Not (parentDocumentiRowByFK_Documenti_Righe1) Is Nothing) Then
                columnValuesArray(8) = parentDocumentiRowByFK_Documenti_Righe1(0)
            End If
            If (Not (parentRigheRowByFK_RigheOrdine_Righe) Is Nothing) Then
                columnValuesArray(9) = parentRigheRowByFK_RigheOrdine_Righe(0)
            End If
            If (Not (parentTaglieRowByFK_Taglie_Righe) Is Nothing) Then
                columnValuesArray(10) = parentTaglieRowByFK_Taglie_Righe(0)
            End If
            rowRigheRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRigheRow)
            Return rowRigheRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddRigheRow(ByVal parentDocumentiRowByFK_Documenti_Righe As DocumentiRow, ByVal parentArticoliRowByFK_Articoli_Righe As ArticoliRow, ByVal parentPrestazioniRowByFK_Prestazioni_Righe As PrestazioniRow, ByVal parentMagazziniRowByFK_Magazzini_Righe As MagazziniRow, ByVal parentCausaliIVARowByFK_CausaliIVA_Righe As CausaliIVARow, ByVal parentListiniRowByFK_Listini_Righe As ListiniRow, ByVal parentListiniArticoliRowByFK_ListiniArticoli_Righe As ListiniArticoliRow, ByVal parentDocumentiRowByFK_Documenti_Righe1 As DocumentiRow, ByVal parentRigheRowByFK_RigheOrdine_Righe As RigheRow, ByVal parentTaglieRowByFK_Taglie_Righe As TaglieRow, ByVal IsRitenuta As Boolean, ByVal Segno As Integer, ByVal CodiceArticolo As String, ByVal Descrizione As String, ByVal UnitàMisura As String, ByVal Quantità As Double, ByVal QuantitàEvasa As Double, ByVal Sconto1 As Double, ByVal Sconto2 As Double, ByVal Sconto3 As Double, ByVal Sconto4 As Double, ByVal ScontoIncondizionato As Double, ByVal Provvigione As Double, ByVal ProvvigioneCapo As Double, ByVal Prezzo As Double, ByVal PrezzoIvato As Double, ByVal Tag As String, ByVal Colore As String, ByVal TagExtra As String, ByVal TagData As Date, ByVal PrezzoNetto As Double, ByVal ImportoNetto As Double, ByVal TimeStamp As Date) As RigheRow
            Dim rowRigheRow As RigheRow = CType(Me.NewRow,RigheRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, IsRitenuta, Nothing, Segno, CodiceArticolo, Descrizione, UnitàMisura, Quantità, QuantitàEvasa, Sconto1, Sconto2, Sconto3, Sconto4, ScontoIncondizionato, Provvigione, ProvvigioneCapo, Prezzo, PrezzoIvato, Tag, Colore, TagExtra, TagData, PrezzoNetto, ImportoNetto, Nothing, Nothing, Nothing, Nothing, Nothing, TimeStamp, Nothing, Nothing, Nothing, Nothing}
            If (Not (parentDocumentiRowByFK_Documenti_Righe) Is Nothing) Then
                columnValuesArray(1) = parentDocumentiRowByFK_Documenti_Righe(0)
            End If
            If (Not (parentArticoliRowByFK_Articoli_Righe) Is Nothing) Then
                columnValuesArray(2) = parentArticoliRowByFK_Articoli_Righe(0)
            End If
            If (Not (parentPrestazioniRowByFK_Prestazioni_Righe) Is Nothing) Then
                columnValuesArray(3) = parentPrestazioniRowByFK_Prestazioni_Righe(0)
            End If
            If (Not (parentMagazziniRowByFK_Magazzini_Righe) Is Nothing) Then
                columnValuesArray(4) = parentMagazziniRowByFK_Magazzini_Righe(0)
            End If
            If (Not (parentCausaliIVARowByFK_CausaliIVA_Righe) Is Nothing) Then
                columnValuesArray(5) = parentCausaliIVARowByFK_CausaliIVA_Righe(0)
            End If
            If (Not (parentListiniRowByFK_Listini_Righe) Is Nothing) Then
                columnValuesArray(6) = parentListiniRowByFK_Listini_Righe(0)
            End If
            If (Not (parentListiniArticoliRowByFK_ListiniArticoli_Righe) Is Nothing) Then
                columnValuesArray(7) = parentListiniArticoliRowByFK_ListiniArticoli_Righe(0)
            End If
            If (Not (parentDocumentiRowByFK_Documenti_Righe1) Is Nothing) Then
                columnValuesArray(8) = parentDocumentiRowByFK_Documenti_Righe1(0)
            End If
            If (Not (parentRigheRowByFK_RigheOrdine_Righe) Is Nothing) Then
                columnValuesArray(9) = parentRigheRowByFK_RigheOrdine_Righe(0)
            End If
            If (Not (parentTaglieRowByFK_Taglie_Righe) Is Nothing) Then
                columnValuesArray(10) = parentTaglieRowByFK_Taglie_Righe(0)
            End If
            rowRigheRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRigheRow)
            Return rowRigheRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As RigheRow
            Return CType(Me.Rows.Find(New Object() {Id}),RigheRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RigheDataTable = CType(MyBase.Clone,RigheDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RigheDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdDocumento = MyBase.Columns("IdDocumento")
            Me.columnIdArticolo = MyBase.Columns("IdArticolo")
            Me.columnIdPrestazione = MyBase.Columns("IdPrestazione")
            Me.columnIdMagazzino = MyBase.Columns("IdMagazzino")
            Me.columnIdCausaleIVA = MyBase.Columns("IdCausaleIVA")
            Me.columnIdListino = MyBase.Columns("IdListino")
            Me.columnIdListinoArticolo = MyBase.Columns("IdListinoArticolo")
            Me.columnIdOrdine = MyBase.Columns("IdOrdine")
            Me.columnIdRigaOrdine = MyBase.Columns("IdRigaOrdine")
            Me.columnIdTaglia = MyBase.Columns("IdTaglia")
            Me.columnIsRitenuta = MyBase.Columns("IsRitenuta")
            Me.columnPosizione = MyBase.Columns("Posizione")
            Me.columnSegno = MyBase.Columns("Segno")
            Me.columnCodiceArticolo = MyBase.Columns("CodiceArticolo")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnUnitàMisura = MyBase.Columns("UnitàMisura")
            Me.columnQuantità = MyBase.Columns("Quantità")
            Me.columnQuantitàEvasa = MyBase.Columns("QuantitàEvasa")
            Me.columnSconto1 = MyBase.Columns("Sconto1")
            Me.columnSconto2 = MyBase.Columns("Sconto2")
            Me.columnSconto3 = MyBase.Columns("Sconto3")
            Me.columnSconto4 = MyBase.Columns("Sconto4")
            Me.columnScontoIncondizionato = MyBase.Columns("ScontoIncondizionato")
            Me.columnProvvigione = MyBase.Columns("Provvigione")
            Me.columnProvvigioneCapo = MyBase.Columns("ProvvigioneCapo")
            Me.columnPrezzo = MyBase.Columns("Prezzo")
            Me.columnPrezzoIvato = MyBase.Columns("PrezzoIvato")
            Me.columnTag = MyBase.Columns("Tag")
            Me.columnColore = MyBase.Columns("Colore")
            Me.columnTagExtra = MyBase.Columns("TagExtra")
            Me.columnTagData = MyBase.Columns("TagData")
            Me.columnPrezzoNetto = MyBase.Columns("PrezzoNetto")
            Me.columnImportoNetto = MyBase.Columns("ImportoNetto")
            Me.columnArticoloContoVendita = MyBase.Columns("ArticoloContoVendita")
            Me.columnArticoloContoAcquisto = MyBase.Columns("ArticoloContoAcquisto")
            Me.columnDataDocumento = MyBase.Columns("DataDocumento")
            Me.columnTipoDocumento = MyBase.Columns("TipoDocumento")
            Me.columnClasseDocumento = MyBase.Columns("ClasseDocumento")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnQuantitàDaEvadere = MyBase.Columns("QuantitàDaEvadere")
            Me.columnStato = MyBase.Columns("Stato")
            Me.columnIsPagato = MyBase.Columns("IsPagato")
            Me.columnSconti = MyBase.Columns("Sconti")
        End Sub
        
    End Class
    
End Class
