Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class RigheStatisticheDataTable
        Inherits Global.System.Data.TypedTableBase(Of RigheStatisticheRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddRigheStatisticheRow(ByVal parentRigheRowByFK_Righe_RigheStatistiche As RigheRow, ByVal parentDocumentiRowByFK_Documenti_RigheStatistiche As DocumentiRow, ByVal parentAnagraficheRowByFK_Agenti_RigheStatistiche As AnagraficheRow, ByVal parentAnagraficheRowByFKAnagrafiche_RigheStatistiche As AnagraficheRow, ByVal parentAreeGeograficheRowByFK_AreeGeografiche_RigheStatistiche As AreeGeograficheRow, ByVal parentAreeGeograficheRowByFK_AgentiAreeGeografiche_RigheStatistiche As AreeGeograficheRow, ByVal parentMagazziniRowByFK_Magazzini_RigheStatistiche As MagazziniRow, ByVal parentPrestazioniRowByFK_Prestazioni_RigheStatistiche As PrestazioniRow, ByVal parentArticoliRowByFK_Articoli_RigheStatistiche As ArticoliRow, ByVal parentCategorieAnagraficheRowByFK_CategorieAnagrafiche_RigheStatistiche As CategorieAnagraficheRow, ByVal parentAreeGeograficheRowByFK_CapiAreaArea_RigheStatistiche As AreeGeograficheRow, ByVal parentAnagraficheRowByFK_CapoArea_RigheStatistiche As AnagraficheRow, ByVal parentNazioniRowByFK_Nazioni_RigheStatistiche As NazioniRow, ByVal parentTipiDocumentoRowByFK_TipiDocumento_RigheStatistiche As TipiDocumentoRow) As RigheStatisticheRow
            Dim rowRigheStatisticheRow As RigheStatisticheRow = CType(Me.NewRow,RigheStatisticheRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As RigheStatisticheRow
            Return CType(Me.Rows.Find(New Object() {Id}),RigheStatisticheRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RigheStatisticheDataTable = CType(MyBase.Clone,RigheStatisticheDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RigheStatisticheDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdRiga = MyBase.Columns("IdRiga")
            Me.columnIdDocumento = MyBase.Columns("IdDocumento")
            Me.columnIdAgente = MyBase.Columns("IdAgente")
            Me.columnIdAnagrafica = MyBase.Columns("IdAnagrafica")
            Me.columnIdAreaGeografica = MyBase.Columns("IdAreaGeografica")
            Me.columnIdAgenteAreaGeografica = MyBase.Columns("IdAgenteAreaGeografica")
            Me.columnIdMagazzino = MyBase.Columns("IdMagazzino")
            Me.columnIdPrestazione = MyBase.Columns("IdPrestazione")
            Me.columnIdArticolo = MyBase.Columns("IdArticolo")
            Me.columnIdDocumentoCategoria = MyBase.Columns("IdDocumentoCategoria")
            Me.columnIdCapoAreaAreaGeografica = MyBase.Columns("IdCapoAreaAreaGeografica")
            Me.columnIdCapoArea = MyBase.Columns("IdCapoArea")
            Me.columnIdDocumentoNazione = MyBase.Columns("IdDocumentoNazione")
            Me.columnIdTipoDocumento = MyBase.Columns("IdTipoDocumento")
            Me.columnAgente = MyBase.Columns("Agente")
            Me.columnIndirizzoAgente = MyBase.Columns("IndirizzoAgente")
            Me.columnLocalitàAgente = MyBase.Columns("LocalitàAgente")
            Me.columnCAPAgente = MyBase.Columns("CAPAgente")
            Me.columnProvinciaAgente = MyBase.Columns("ProvinciaAgente")
            Me.columnAreaAgente = MyBase.Columns("AreaAgente")
            Me.columnIsCapoArea = MyBase.Columns("IsCapoArea")
            Me.columnIndirizzoCapoArea = MyBase.Columns("IndirizzoCapoArea")
            Me.columnCAPCapoArea = MyBase.Columns("CAPCapoArea")
            Me.columnProvinciaCapoArea = MyBase.Columns("ProvinciaCapoArea")
            Me.columnAreaCapoArea = MyBase.Columns("AreaCapoArea")
            Me.columnCodicearticolo = MyBase.Columns("Codicearticolo")
            Me.columnDescrizioneArticolo = MyBase.Columns("DescrizioneArticolo")
            Me.columnUnitàMisura = MyBase.Columns("UnitàMisura")
            Me.columnMagazzino = MyBase.Columns("Magazzino")
            Me.columnProduttore = MyBase.Columns("Produttore")
            Me.columnMarca = MyBase.Columns("Marca")
            Me.columnCategoriaArticolo = MyBase.Columns("CategoriaArticolo")
            Me.columnGruppoArticolo = MyBase.Columns("GruppoArticolo")
            Me.columnArticoloTag = MyBase.Columns("ArticoloTag")
            Me.columnArticoloColore = MyBase.Columns("ArticoloColore")
            Me.columnArticoloTagData = MyBase.Columns("ArticoloTagData")
            Me.columnArticoloTagExtra = MyBase.Columns("ArticoloTagExtra")
            Me.columnNumeroDocumento = MyBase.Columns("NumeroDocumento")
            Me.columnDocumentoStato = MyBase.Columns("DocumentoStato")
            Me.columnDocumentoClasse = MyBase.Columns("DocumentoClasse")
            Me.columnRagioneSociale = MyBase.Columns("RagioneSociale")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnLocalità = MyBase.Columns("Località")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnAreaGeografica = MyBase.Columns("AreaGeografica")
            Me.columnNazione = MyBase.Columns("Nazione")
            Me.columnCategoriaAnagrafica = MyBase.Columns("CategoriaAnagrafica")
            Me.columnDataDocumento = MyBase.Columns("DataDocumento")
            Me.columnQuantità = MyBase.Columns("Quantità")
            Me.columnQuantitàEvasa = MyBase.Columns("QuantitàEvasa")
            Me.columnPrezzoNetto = MyBase.Columns("PrezzoNetto")
            Me.columnImportoNetto = MyBase.Columns("ImportoNetto")
            Me.columnSegno = MyBase.Columns("Segno")
            Me.columnProvvigione = MyBase.Columns("Provvigione")
            Me.columnProvvigioneCapo = MyBase.Columns("ProvvigioneCapo")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnImportoProvvigione = MyBase.Columns("ImportoProvvigione")
            Me.columnImportoProvvigioneCapo = MyBase.Columns("ImportoProvvigioneCapo")
            Me.columnImportoEvaso = MyBase.Columns("ImportoEvaso")
            Me.columnImportoNonEvaso = MyBase.Columns("ImportoNonEvaso")
            Me.columnQuantitàNonEvasa = MyBase.Columns("QuantitàNonEvasa")
            Me.columnIsPagato = MyBase.Columns("IsPagato")
            Me.columnPrezzo = MyBase.Columns("Prezzo")
            Me.columnImporto = MyBase.Columns("Importo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdRiga = New Global.System.Data.DataColumn("IdRiga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdRiga)
            Me.columnIdDocumento = New Global.System.Data.DataColumn("IdDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdDocumento)
            Me.columnIdAgente = New Global.System.Data.DataColumn("IdAgente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAgente)
            Me.columnIdAnagrafica = New Global.System.Data.DataColumn("IdAnagrafica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAnagrafica)
            Me.columnIdAreaGeografica = New Global.System.Data.DataColumn("IdAreaGeografica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAreaGeografica)
            Me.columnIdAgenteAreaGeografica = New Global.System.Data.DataColumn("IdAgenteAreaGeografica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAgenteAreaGeografica)
            Me.columnIdMagazzino = New Global.System.Data.DataColumn("IdMagazzino", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdMagazzino)
            Me.columnIdPrestazione = New Global.System.Data.DataColumn("IdPrestazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPrestazione)
            Me.columnIdArticolo = New Global.System.Data.DataColumn("IdArticolo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdArticolo)
            Me.columnIdDocumentoCategoria = New Global.System.Data.DataColumn("IdDocumentoCategoria", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdDocumentoCategoria)
            Me.columnIdCapoAreaAreaGeografica = New Global.System.Data.DataColumn("IdCapoAreaAreaGeografica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCapoAreaAreaGeografica)
            Me.columnIdCapoArea = New Global.System.Data.DataColumn("IdCapoArea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCapoArea)
            Me.columnIdDocumentoNazione = New Global.System.Data.DataColumn("IdDocumentoNazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdDocumentoNazione)
            Me.columnIdTipoDocumento = New Global.System.Data.DataColumn("IdTipoDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdTipoDocumento)
            Me.columnAgente = New Global.System.Data.DataColumn("Agente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgente)
            Me.columnIndirizzoAgente = New Global.System.Data.DataColumn("IndirizzoAgente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzoAgente)
            Me.columnLocalitàAgente = New Global.System.Data.DataColumn("LocalitàAgente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalitàAgente)
            Me.columnCAPAgente = New Global.System.Data.DataColumn("CAPAgente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAPAgente)
            Me.columnProvinciaAgente = New Global.System.Data.DataColumn("ProvinciaAgente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvinciaAgente)
            Me.columnAreaAgente = New Global.System.Data.DataColumn("AreaAgente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAreaAgente)
            Me.columnIsCapoArea = New Global.System.Data.DataColumn("IsCapoArea", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCapoArea)
            Me.columnIndirizzoCapoArea = New Global.System.Data.DataColumn("IndirizzoCapoArea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzoCapoArea)
            Me.columnCAPCapoArea = New Global.System.Data.DataColumn("CAPCapoArea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAPCapoArea)
            Me.columnProvinciaCapoArea = New Global.System.Data.DataColumn("ProvinciaCapoArea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvinciaCapoArea)
            Me.columnAreaCapoArea = New Global.System.Data.DataColumn("AreaCapoArea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAreaCapoArea)
            Me.columnCodicearticolo = New Global.System.Data.DataColumn("Codicearticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodicearticolo)
            Me.columnDescrizioneArticolo = New Global.System.Data.DataColumn("DescrizioneArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneArticolo)
            Me.columnUnitàMisura = New Global.System.Data.DataColumn("UnitàMisura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitàMisura)
            Me.columnMagazzino = New Global.System.Data.DataColumn("Magazzino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMagazzino)
            Me.columnProduttore = New Global.System.Data.DataColumn("Produttore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduttore)
            Me.columnMarca = New Global.System.Data.DataColumn("Marca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarca)
            Me.columnCategoriaArticolo = New Global.System.Data.DataColumn("CategoriaArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoriaArticolo)
            Me.columnGruppoArticolo = New Global.System.Data.DataColumn("GruppoArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGruppoArticolo)
            Me.columnArticoloTag = New Global.System.Data.DataColumn("ArticoloTag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticoloTag)
            Me.columnArticoloColore = New Global.System.Data.DataColumn("ArticoloColore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticoloColore)
            Me.columnArticoloTagData = New Global.System.Data.DataColumn("ArticoloTagData", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticoloTagData)
            Me.columnArticoloTagExtra = New Global.System.Data.DataColumn("ArticoloTagExtra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticoloTagExtra)
            Me.columnNumeroDocumento = New Global.System.Data.DataColumn("NumeroDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDocumento)
            Me.columnDocumentoStato = New Global.System.Data.DataColumn("DocumentoStato", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoStato)
            Me.columnDocumentoClasse = New Global.System.Data.DataColumn("DocumentoClasse", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoClasse)
            Me.columnRagioneSociale = New Global.System.Data.DataColumn("RagioneSociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnLocalità = New Global.System.Data.DataColumn("Località", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalità)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnCAP = New Global.System.Data.DataColumn("CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP)
            Me.columnAreaGeografica = New Global.System.Data.DataColumn("AreaGeografica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAreaGeografica)
            Me.columnNazione = New Global.System.Data.DataColumn("Nazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazione)
            Me.columnCategoriaAnagrafica = New Global.System.Data.DataColumn("CategoriaAnagrafica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoriaAnagrafica)
            Me.columnDataDocumento = New Global.System.Data.DataColumn("DataDocumento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataDocumento)
            Me.columnQuantità = New Global.System.Data.DataColumn("Quantità", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantità)
            Me.columnQuantitàEvasa = New Global.System.Data.DataColumn("QuantitàEvasa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantitàEvasa)
            Me.columnPrezzoNetto = New Global.System.Data.DataColumn("PrezzoNetto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzoNetto)
            Me.columnImportoNetto = New Global.System.Data.DataColumn("ImportoNetto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoNetto)
            Me.columnSegno = New Global.System.Data.DataColumn("Segno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSegno)
            Me.columnProvvigione = New Global.System.Data.DataColumn("Provvigione", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvigione)
            Me.columnProvvigioneCapo = New Global.System.Data.DataColumn("ProvvigioneCapo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvigioneCapo)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnImportoProvvigione = New Global.System.Data.DataColumn("ImportoProvvigione", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoProvvigione)
            Me.columnImportoProvvigioneCapo = New Global.System.Data.DataColumn("ImportoProvvigioneCapo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoProvvigioneCapo)
            Me.columnImportoEvaso = New Global.System.Data.DataColumn("ImportoEvaso", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoEvaso)
            Me.columnImportoNonEvaso = New Global.System.Data.DataColumn("ImportoNonEvaso", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoNonEvaso)
            Me.columnQuantitàNonEvasa = New Global.System.Data.DataColumn("QuantitàNonEvasa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantitàNonEvasa)
            Me.columnIsPagato = New Global.System.Data.DataColumn("IsPagato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPagato)
            Me.columnPrezzo = New Global.System.Data.DataColumn("Prezzo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzo)
            Me.columnImporto = New Global.System.Data.DataColumn("Importo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnIdDocumento.ReadOnly = true
            Me.columnIdAgente.ReadOnly = true
            Me.columnIdAnagrafica.ReadOnly = true
            Me.columnIdAreaGeografica.ReadOnly = true
            Me.columnIdAgenteAreaGeografica.ReadOnly = true
            Me.columnIdMagazzino.ReadOnly = true
            Me.columnIdPrestazione.ReadOnly = true
            Me.columnIdArticolo.ReadOnly = true
            Me.columnIdDocumentoCategoria.ReadOnly = true
            Me.columnIdCapoArea.ReadOnly = true
            Me.columnIdDocumentoNazione.ReadOnly = true
            Me.columnIdTipoDocumento.ReadOnly = true
            Me.columnAgente.ReadOnly = true
            Me.columnIndirizzoAgente.ReadOnly = true
            Me.columnLocalitàAgente.ReadOnly = true
            Me.columnCAPAgente.ReadOnly = true
            Me.columnProvinciaAgente.ReadOnly = true
            Me.columnAreaAgente.ReadOnly = true
            Me.columnIsCapoArea.ReadOnly = true
            Me.columnIndirizzoCapoArea.ReadOnly = true
            Me.columnCAPCapoArea.ReadOnly = true
            Me.columnProvinciaCapoArea.ReadOnly = true
            Me.columnAreaCapoArea.ReadOnly = true
            Me.columnCodicearticolo.ReadOnly = true
            Me.columnDescrizioneArticolo.ReadOnly = true
            Me.columnUnitàMisura.ReadOnly = true
            Me.columnMagazzino.ReadOnly = true
            Me.columnProduttore.ReadOnly = true
            Me.columnMarca.ReadOnly = true
            Me.columnCategoriaArticolo.ReadOnly = true
            Me.columnGruppoArticolo.ReadOnly = true
            Me.columnArticoloTag.ReadOnly = true
            Me.columnArticoloColore.ReadOnly = true
            Me.columnArticoloTagData.ReadOnly = true
            Me.columnArticoloTagExtra.ReadOnly = true
            Me.columnNumeroDocumento.ReadOnly = true
            Me.columnDocumentoStato.ReadOnly = true
            Me.columnDocumentoClasse.ReadOnly = true
            Me.columnRagioneSociale.ReadOnly = true
            Me.columnProvincia.ReadOnly = true
            Me.columnLocalità.ReadOnly = true
            Me.columnTelefono.ReadOnly = true
            Me.columnEmail.ReadOnly = true
            Me.columnCAP.ReadOnly = true
            Me.columnAreaGeografica.ReadOnly = true
            Me.columnNazione.ReadOnly = true
            Me.columnCategoriaAnagrafica.ReadOnly = true
            Me.columnDataDocumento.ReadOnly = true
            Me.columnQuantità.ReadOnly = true
            Me.columnQuantitàEvasa.ReadOnly = true
            Me.columnPrezzoNetto.ReadOnly = true
            Me.columnImportoNetto.ReadOnly = true
            Me.columnSegno.ReadOnly = true
            Me.columnProvvigione.ReadOnly = true
            Me.columnProvvigioneCapo.ReadOnly = true
            Me.columnIndirizzo.ReadOnly = true
            Me.columnImportoProvvigione.ReadOnly = true
            Me.columnImportoProvvigioneCapo.ReadOnly = true
            Me.columnImportoEvaso.ReadOnly = true
            Me.columnImportoNonEvaso.ReadOnly = true
            Me.columnQuantitàNonEvasa.ReadOnly = true
            Me.columnIsPagato.ReadOnly = true
            Me.columnPrezzo.ReadOnly = true
            Me.columnImporto.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewRigheStatisticheRow() As RigheStatisticheRow
            Return CType(Me.NewRow,RigheStatisticheRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RigheStatisticheRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RigheStatisticheRow)
        End Function
        
    End Class
    
End Class
