Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RigheStatisticheDataTable
        Inherits Global.System.Data.TypedTableBase(Of RigheStatisticheRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AreaAgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAreaAgente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsCapoAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCapoArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IndirizzoCapoAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzoCapoArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CAPCapoAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAPCapoArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProvinciaCapoAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvinciaCapoArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AreaCapoAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAreaCapoArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodicearticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodicearticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescrizioneArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneArticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitàMisuraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitàMisura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MagazzinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMagazzino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProduttoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduttore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CategoriaArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoriaArticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GruppoArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGruppoArticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArticoloTagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticoloTag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArticoloColoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticoloColore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArticoloTagDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticoloTagData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArticoloTagExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticoloTagExtra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentoStatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoStato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentoClasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoClasse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RagioneSocialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioneSociale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalitàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalità
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AreaGeograficaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAreaGeografica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CategoriaAnagraficaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoriaAnagrafica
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
        Public ReadOnly Property QuantitàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantità
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantitàEvasaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantitàEvasa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrezzoNettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzoNetto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImportoNettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoNetto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SegnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSegno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProvvigioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvvigione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProvvigioneCapoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvvigioneCapo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImportoProvvigioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoProvvigione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImportoProvvigioneCapoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoProvvigioneCapo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImportoEvasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoEvaso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImportoNonEvasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoNonEvaso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantitàNonEvasaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantitàNonEvasa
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
        Public ReadOnly Property PrezzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporto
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RigheStatisticheRow
            Get
                Return CType(Me.Rows(index),RigheStatisticheRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddRigheStatisticheRow(ByVal row As RigheStatisticheRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddRigheStatisticheRow(ByVal parentRigheRowByFK_Righe_RigheStatistiche As RigheRow, ByVal parentDocumentiRowByFK_Documenti_RigheStatistiche As DocumentiRow, ByVal parentAnagraficheRowByFK_Agenti_RigheStatistiche As AnagraficheRow, ByVal parentAnagraficheRowByFKAnagrafiche_RigheStatistiche As AnagraficheRow, ByVal parentAreeGeograficheRowByFK_AreeGeografiche_RigheStatistiche As AreeGeograficheRow, ByVal parentAreeGeograficheRowByFK_AgentiAreeGeografiche_RigheStatistiche As AreeGeograficheRow, ByVal parentMagazziniRowByFK_Magazzini_RigheStatistiche As MagazziniRow, ByVal parentPrestazioniRowByFK_Prestazioni_RigheStatistiche As PrestazioniRow, ByVal parentArticoliRowByFK_Articoli_RigheStatistiche As ArticoliRow, ByVal parentCategorieAnagraficheRowByFK_CategorieAnagrafiche_RigheStatistiche As CategorieAnagraficheRow, ByVal parentAreeGeograficheRowByFK_CapiAreaArea_RigheStatistiche As AreeGeograficheRow, ByVal parentAnagraficheRowByFK_CapoArea_RigheStatistiche As AnagraficheRow, ByVal parentNazioniRowByFK_Nazioni_RigheStatistiche As NazioniRow, ByVal parentTipiDocumentoRowByFK_TipiDocumento_RigheStatistiche As TipiDocumentoRow, ByVal Agente As String, ByVal IndirizzoAgente As String, ByVal LocalitàAgente As String, ByVal CAPAgente As String, ByVal ProvinciaAgente As String, ByVal AreaAgente As String, ByVal IsCapoArea As Boolean, ByVal IndirizzoCapoArea As String, ByVal CAPCapoArea As String, ByVal ProvinciaCapoArea As String, ByVal AreaCapoArea As String, ByVal Codicearticolo As String, ByVal DescrizioneArticolo As String, ByVal UnitàMisura As String, ByVal Magazzino As String, ByVal Produttore As String, ByVal Marca As String, ByVal CategoriaArticolo As String, ByVal GruppoArticolo As String, ByVal ArticoloTag As String, ByVal ArticoloColore As String, ByVal ArticoloTagData As Date, ByVal ArticoloTagExtra As String, ByVal NumeroDocumento As String, ByVal DocumentoStato As Short, ByVal DocumentoClasse As Short, ByVal RagioneSociale As String, ByVal Provincia As String, ByVal Località As String, ByVal Telefono As String, ByVal Email As String, ByVal CAP As String, ByVal AreaGeografica As String, ByVal Nazione As String, ByVal CategoriaAnagrafica As String, ByVal DataDocumento As Date, ByVal Quantità As Double, ByVal QuantitàEvasa As Double, ByVal PrezzoNetto As Double, ByVal ImportoNetto As Double, ByVal Segno As Integer, ByVal Provvigione As Double, ByVal ProvvigioneCapo As Double, ByVal Indirizzo As String, ByVal ImportoProvvigione As Double, ByVal ImportoProvvigioneCapo As Double, ByVal ImportoEvaso As Double, ByVal ImportoNonEvaso As Double, ByVal QuantitàNonEvasa As Double, ByVal IsPagato As Boolean, ByVal Prezzo As Double, ByVal Importo As Double) As RigheStatisticheRow
            Dim rowRigheStatisticheRow As RigheStatisticheRow = CType(Me.NewRow,RigheStatisticheRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Agente, IndirizzoAgente, LocalitàAgente, CAPAgente, ProvinciaAgente, AreaAgente, IsCapoArea, IndirizzoCapoArea, CAPCapoArea, ProvinciaCapoArea, AreaCapoArea, Codicearticolo, DescrizioneArticolo, UnitàMisura, Magazzino, Produttore, Marca, CategoriaArticolo, GruppoArticolo, ArticoloTag, ArticoloColore, ArticoloTagData, ArticoloTagExtra, NumeroDocumento, DocumentoStato, DocumentoClasse, RagioneSociale, Provincia, Località, Telefono, Email, CAP, AreaGeografica, Nazione, CategoriaAnagrafica, DataDocumento, Quantità, QuantitàEvasa, PrezzoNetto, ImportoNetto, Segno, Provvigione, ProvvigioneCapo, Indirizzo, ImportoProvvigione, ImportoProvvigioneCapo, ImportoEvaso, ImportoNonEvaso, QuantitàNonEvasa, IsPagato, Prezzo, Importo}
            If (Not (parentRigheRowByFK_Righe_RigheStatistiche) Is Nothing) Then
                columnValuesArray(1) = parentRigheRowByFK_Righe_RigheStatistiche(0)
            End If
            If (Not (parentDocumentiRowByFK_Documenti_RigheStatistiche) Is Nothing) Then
                columnValuesArray(2) = parentDocumentiRowByFK_Documenti_RigheStatistiche(0)
            End If
            If (Not (parentAnagraficheRowByFK_Agenti_RigheStatistiche) Is Nothing) Then
                columnValuesArray(3) = parentAnagraficheRowByFK_Agenti_RigheStatistiche(0)
            End If
            If (Not (parentAnagraficheRowByFKAnagrafiche_RigheStatistiche) Is Nothing) Then
                columnValuesArray(4) = parentAnagraficheRowByFKAnagrafiche_RigheStatistiche(0)
            End If
            If (Not (parentAreeGeograficheRowByFK_AreeGeografiche_RigheStatistiche) Is Nothing) Then
                columnValuesArray(5) = parentAreeGeograficheRowByFK_AreeGeografiche_RigheStatistiche(0)
            End If
            If (Not (parentAreeGeograficheRowByFK_AgentiAreeGeografiche_RigheStatistiche) Is Nothing) Then
                columnValuesArray(6) = parentAreeGeograficheRowByFK_AgentiAreeGeografiche_RigheStatistiche(0)
            End If
            If (Not (parentMagazziniRowByFK_Magazzini_RigheStatistiche) Is Nothing) Then
                columnValuesArray(7) = parentMagazziniRowByFK_Magazzini_RigheStatistiche(0)
            End If
            If (Not (parentPrestazioniRowByFK_Prestazioni_RigheStatistiche) Is Nothing) Then
                columnValuesArray(8) = parentPrestazioniRowByFK_Prestazioni_RigheStatistiche(0)
            End If
            If (Not (parentArticoliRowByFK_Articoli_RigheStatistiche) Is Nothing) Then
                columnValuesArray(9) = parentArticoliRowByFK_Articoli_RigheStatistiche(0)
            End If
            If (Not (parentCategorieAnagraficheRowByFK_CategorieAnagrafiche_RigheStatistiche) Is Nothing) Then
                columnValuesArray(10) = parentCategorieAnagraficheRowByFK_CategorieAnagrafiche_RigheStatistiche(0)
            End If
            If (Not (parentAreeGeograficheRowByFK_CapiAreaArea_RigheStatistiche) Is Nothing) Then
                columnValuesArray(11) = parentAreeGeograficheRowByFK_CapiAreaArea_RigheStatistiche(0)
            End If
            If (Not (parentAnagraficheRowByFK_CapoArea_RigheStatistiche) Is Nothing) Then
                columnValuesArray(12) = parentAnagraficheRowByFK_CapoArea_RigheStatistiche(0)
            End If
            If (Not (parentNazioniRowByFK_Nazioni_RigheStatistiche) Is Nothing) Then
                columnValuesArray(13) = parentNazioniRowByFK_Nazioni_RigheStatistiche(0)
            End If
            If (Not (parentTipiDocumentoRowByFK_TipiDocumento_RigheStatistiche) Is Nothing) Then
                columnValuesArray(14) = parentTipiDocumentoRowByFK_TipiDocumento_RigheStatistiche(0)
            End If
            rowRigheStatisticheRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRigheStatisticheRow)
            Return rowRigheStatisticheRow
        End Function
        
    End Class
    
End Class
