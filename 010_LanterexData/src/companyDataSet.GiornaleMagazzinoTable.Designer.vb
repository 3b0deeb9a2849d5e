Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class GiornaleMagazzinoDataTable
        Inherits Global.System.Data.TypedTableBase(Of GiornaleMagazzinoRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnIdMovimento As Global.System.Data.DataColumn
        
        Private columnIdArticolo As Global.System.Data.DataColumn
        
        Private columnIdListino As Global.System.Data.DataColumn
        
        Private columnIdMagazzino As Global.System.Data.DataColumn
        
        Private columnIdListinoArticolo As Global.System.Data.DataColumn
        
        Private columnIdCausaleIVA As Global.System.Data.DataColumn
        
        Private columnIdTaglia As Global.System.Data.DataColumn
        
        Private columnQuantità As Global.System.Data.DataColumn
        
        Private columnPrezzo As Global.System.Data.DataColumn
        
        Private columnPrezzoIvato As Global.System.Data.DataColumn
        
        Private columnImporto As Global.System.Data.DataColumn
        
        Private columnTag As Global.System.Data.DataColumn
        
        Private columnColore As Global.System.Data.DataColumn
        
        Private columnTagExtra As Global.System.Data.DataColumn
        
        Private columnTagData As Global.System.Data.DataColumn
        
        Private columnTimeStamp As Global.System.Data.DataColumn
        
        Private columnNomeCausale As Global.System.Data.DataColumn
        
        Private columnDataMovimento As Global.System.Data.DataColumn
        
        Private columnTipoCausale As Global.System.Data.DataColumn
        
        Private columnIsCarico As Global.System.Data.DataColumn
        
        Private columnRagioneSociale As Global.System.Data.DataColumn
        
        Private columnLocalità As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnMagazzinoNome As Global.System.Data.DataColumn
        
        Private columnDataDocumento As Global.System.Data.DataColumn
        
        Private columnNumeroDocumento As Global.System.Data.DataColumn
        
        Private columnCodiceArticolo As Global.System.Data.DataColumn
        
        Private columnNomeArticolo As Global.System.Data.DataColumn
        
        Private columnMarcaArticolo As Global.System.Data.DataColumn
        
        Private columnGruppoArticolo As Global.System.Data.DataColumn
        
        Private columnCategoriaArticolo As Global.System.Data.DataColumn
        
        Private columnBarcodeArticolo As Global.System.Data.DataColumn
        
        Private columnProduttore As Global.System.Data.DataColumn
        
        Private columnCodiceProduttore As Global.System.Data.DataColumn
        
        Private columnCodiceFornitore As Global.System.Data.DataColumn
        
        Private columnIdReparto As Global.System.Data.DataColumn
        
        Private columnScontrino As Global.System.Data.DataColumn
        
        Private columnAliquotaIVA As Global.System.Data.DataColumn
        
        Private columnImportoIvato As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event GiornaleMagazzinoRowChanged As GiornaleMagazzinoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event GiornaleMagazzinoRowDeleting As GiornaleMagazzinoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event GiornaleMagazzinoRowDeleted As GiornaleMagazzinoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddGiornaleMagazzinoRow(ByVal row As GiornaleMagazzinoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddGiornaleMagazzinoRow(ByVal parentMovimentiRowByFK_Movimenti_GiornaleMagazzino As MovimentiRow, ByVal parentArticoliRowByFK_Articoli_GiornaleMagazzino As ArticoliRow, ByVal parentListiniRowByFK_Listini_GiornaleMagazzino As ListiniRow, ByVal parentMagazziniRowByFK_Magazzini_GiornaleMagazzino As MagazziniRow, ByVal parentListiniArticoliRowByFK_ListiniArticoli_GiornaleMagazzino As ListiniArticoliRow, ByVal parentCausaliIVARowByFK_CausaliIVA_GiornaleMagazzino As CausaliIVARow, ByVal parentTaglieRowByFK_Taglie_GiornaleMagazzino As TaglieRow, ByVal Quantità As Double, ByVal Prezzo As Double, ByVal PrezzoIvato As Double, ByVal Importo As Double, ByVal Tag As String, ByVal Colore As String, ByVal TagExtra As String, ByVal TagData As Date, ByVal TimeStamp As Date, ByVal NomeCausale As String, ByVal DataMovimento As Date, ByVal TipoCausale As String, ByVal IsCarico As Boolean, ByVal RagioneSociale As String, ByVal Località As String, ByVal Provincia As String, ByVal MagazzinoNome As String, ByVal DataDocumento As Date, ByVal NumeroDocumento As String, ByVal CodiceArticolo As String, ByVal NomeArticolo As String, ByVal MarcaArticolo As String, ByVal GruppoArticolo As String, ByVal CategoriaArticolo As String, ByVal BarcodeArticolo As String, ByVal Produttore As String, ByVal CodiceProduttore As String, ByVal CodiceFornitore As String, ByVal parentRepartiRowByFK_Reparti_GiornaleMagazzino As RepartiRow, ByVal Scontrino As Boolean, ByVal AliquotaIVA As Double, ByVal ImportoIvato As Double, ByVal Note As String) As GiornaleMagazzinoRow
            Dim rowGiornaleMagazzinoRow As GiornaleMagazzinoRow = CType(Me.NewRow,GiornaleMagazzinoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Quantità, Prezzo, PrezzoIvato, Importo, Tag, Colore, TagExtra, TagData, TimeStamp, NomeCausale, DataMovimento, TipoCausale, IsCarico, RagioneSociale, Località, Provincia, MagazzinoNome, DataDocumento, NumeroDocumento, CodiceArticolo, NomeArticolo, MarcaArticolo, GruppoArticolo, CategoriaArticolo, BarcodeArticolo, Produttore, CodiceProduttore, CodiceFornitore, Nothing, Scontrino, AliquotaIVA, ImportoIvato, Note}
            If (Not (parentMovimentiRowByFK_Movimenti_GiornaleMagazzino) Is Nothing) Then
                columnValuesArray(1) = parentMovimentiRowByFK_Movimenti_GiornaleMagazzino(0)
            End If
            If (Not (parentArticoliRowByFK_Articoli_GiornaleMagazzino) Is Nothing) Then
                columnValuesArray(2) = parentArticoliRowByFK_Articoli_GiornaleMagazzino(0)
            End If
            If (Not (parentListiniRowByFK_Listini_GiornaleMagazzino) Is Nothing) Then
                columnValuesArray(3) = parentListiniRowByFK_Listini_GiornaleMagazzino(0)
            End If
            If (Not (parentMagazziniRowByFK_Magazzini_GiornaleMagazzino) Is Nothing) Then
                columnValuesArray(4) = parentMagazziniRowByFK_Magazzini_GiornaleMagazzino(0)
            End If
            If (Not (parentListiniArticoliRowByFK_ListiniArticoli_GiornaleMagazzino) Is Nothing) Then
                columnValuesArray(5) = parentListiniArticoliRowByFK_ListiniArticoli_GiornaleMagazzino(0)
            End If
            If (Not (parentCausaliIVARowByFK_CausaliIVA_GiornaleMagazzino) Is Nothing) Then
                columnValuesArray(6) = parentCausaliIVARowByFK_CausaliIVA_GiornaleMagazzino(0)
            End If
            If (Not (parentTaglieRowByFK_Taglie_GiornaleMagazzino) Is Nothing) Then
                columnValuesArray(7) = parentTaglieRowByFK_Taglie_GiornaleMagazzino(0)
            End If
            If (Not (parentRepartiRowByFK_Reparti_GiornaleMagazzino) Is Nothing) Then
                columnValuesArray(36) = parentRepartiRowByFK_Reparti_GiornaleMagazzino(0)
            End If
            rowGiornaleMagazzinoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGiornaleMagazzinoRow)
            Return rowGiornaleMagazzinoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddGiornaleMagazzinoRow(ByVal parentMovimentiRowByFK_Movimenti_GiornaleMagazzino As MovimentiRow, ByVal parentArticoliRowByFK_Articoli_GiornaleMagazzino As ArticoliRow, ByVal parentListiniRowByFK_Listini_GiornaleMagazzino As ListiniRow, ByVal parentMagazziniRowByFK_Magazzini_GiornaleMagazzino As MagazziniRow, ByVal parentListiniArticoliRowByFK_ListiniArticoli_GiornaleMagazzino As ListiniArticoliRow, ByVal parentCausaliIVARowByFK_CausaliIVA_GiornaleMagazzino As CausaliIVARow, ByVal parentTaglieRowByFK_Taglie_GiornaleMagazzino As TaglieRow, ByVal Quantità As Double, ByVal Prezzo As Double, ByVal PrezzoIvato As Double, ByVal Tag As String, ByVal Colore As String, ByVal TagExtra As String, ByVal TagData As Date, ByVal TimeStamp As Date, ByVal parentRepartiRowByFK_Reparti_GiornaleMagazzino As RepartiRow) As GiornaleMagazzinoRow
            Dim rowGiornaleMagazzinoRow As GiornaleMagazzinoRow = CType(Me.NewRow,GiornaleMagazzinoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Quantità, Prezzo, PrezzoIvato, Nothing, Tag, Colore, TagExtra, TagData, TimeStamp, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}
            If (Not (parentMovimentiRowByFK_Movimenti_GiornaleMagazzino) Is Nothing) Then
                columnValuesArray(1) = parentMovimentiRowByFK_Movimenti_GiornaleMagazzino(0)
            End If
            If (Not (parentArticoliRowByFK_Articoli_GiornaleMagazzino) Is Nothing) Then
                columnValuesArray(2) = parentArticoliRowByFK_Articoli_GiornaleMagazzino(0)
            End If
            If (Not (parentListiniRowByFK_Listini_GiornaleMagazzino) Is Nothing) Then
                columnValuesArray(3) = parentListiniRowByFK_Listini_GiornaleMagazzino(0)
            End If
            If (Not (parentMagazziniRowByFK_Magazzini_GiornaleMagazzino) Is Nothing) Then
                columnValuesArray(4) = parentMagazziniRowByFK_Magazzini_GiornaleMagazzino(0)
            End If
            If (Not (parentListiniArticoliRowByFK_ListiniArticoli_GiornaleMagazzino) Is Nothing) Then
                columnValuesArray(5) = parentListiniArticoliRowByFK_ListiniArticoli_GiornaleMagazzino(0)
            End If
            If (Not (parentCausaliIVARowByFK_CausaliIVA_GiornaleMagazzino) Is Nothing) Then
                columnValuesArray(6) = parentCausaliIVARowByFK_CausaliIVA_GiornaleMagazzino(0)
            End If
            If (Not (parentTaglieRowByFK_Taglie_GiornaleMagazzino) Is Nothing) Then
                columnValuesArray(7) = parentTaglieRowByFK_Taglie_GiornaleMagazzino(0)
            End If
            If (Not (parentRepartiRowByFK_Reparti_GiornaleMagazzino) Is Nothing) Then
                columnValuesArray(36) = parentRepartiRowByFK_Reparti_GiornaleMagazzino(0)
            End If
            rowGiornaleMagazzinoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGiornaleMagazzinoRow)
            Return rowGiornaleMagazzinoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As GiornaleMagazzinoRow
            Return CType(Me.Rows.Find(New Object() {Id}),GiornaleMagazzinoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GiornaleMagazzinoDataTable = CType(MyBase.Clone,GiornaleMagazzinoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GiornaleMagazzinoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdMovimento = MyBase.Columns("IdMovimento")
            Me.columnIdArticolo = MyBase.Columns("IdArticolo")
            Me.columnIdListino = MyBase.Columns("IdListino")
            Me.columnIdMagazzino = MyBase.Columns("IdMagazzino")
            Me.columnIdListinoArticolo = MyBase.Columns("IdListinoArticolo")
            Me.columnIdCausaleIVA = MyBase.Columns("IdCausaleIVA")
            Me.columnIdTaglia = MyBase.Columns("IdTaglia")
            Me.columnQuantità = MyBase.Columns("Quantità")
            Me.columnPrezzo = MyBase.Columns("Prezzo")
            Me.columnPrezzoIvato = MyBase.Columns("PrezzoIvato")
            Me.columnImporto = MyBase.Columns("Importo")
            Me.columnTag = MyBase.Columns("Tag")
            Me.columnColore = MyBase.Columns("Colore")
            Me.columnTagExtra = MyBase.Columns("TagExtra")
            Me.columnTagData = MyBase.Columns("TagData")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnNomeCausale = MyBase.Columns("NomeCausale")
            Me.columnDataMovimento = MyBase.Columns("DataMovimento")
            Me.columnTipoCausale = MyBase.Columns("TipoCausale")
            Me.columnIsCarico = MyBase.Columns("IsCarico")
            Me.columnRagioneSociale = MyBase.Columns("RagioneSociale")
            Me.columnLocalità = MyBase.Columns("Località")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnMagazzinoNome = MyBase.Columns("MagazzinoNome")
            Me.columnDataDocumento = MyBase.Columns("DataDocumento")
            Me.columnNumeroDocumento = MyBase.Columns("NumeroDocumento")
            Me.columnCodiceArticolo = MyBase.Columns("CodiceArticolo")
            Me.columnNomeArticolo = MyBase.Columns("NomeArticolo")
            Me.columnMarcaArticolo = MyBase.Columns("MarcaArticolo")
            Me.columnGruppoArticolo = MyBase.Columns("GruppoArticolo")
            Me.columnCategoriaArticolo = MyBase.Columns("CategoriaArticolo")
            Me.columnBarcodeArticolo = MyBase.Columns("BarcodeArticolo")
            Me.columnProduttore = MyBase.Columns("Produttore")
            Me.columnCodiceProduttore = MyBase.Columns("CodiceProduttore")
            Me.columnCodiceFornitore = MyBase.Columns("CodiceFornitore")
            Me.columnIdReparto = MyBase.Columns("IdReparto")
            Me.columnScontrino = MyBase.Columns("Scontrino")
            Me.columnAliquotaIVA = MyBase.Columns("AliquotaIVA")
            Me.columnImportoIvato = MyBase.Columns("ImportoIvato")
            Me.columnNote = MyBase.Columns("Note")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdMovimento = New Global.System.Data.DataColumn("IdMovimento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdMovimento)
            Me.columnIdArticolo = New Global.System.Data.DataColumn("IdArticolo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdArticolo)
            Me.columnIdListino = New Global.System.Data.DataColumn("IdListino", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdListino)
            Me.columnIdMagazzino = New Global.System.Data.DataColumn("IdMagazzino", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdMagazzino)
            Me.columnIdListinoArticolo = New Global.System.Data.DataColumn("IdListinoArticolo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdListinoArticolo)
            Me.columnIdCausaleIVA = New Global.System.Data.DataColumn("IdCausaleIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCausaleIVA)
            Me.columnIdTaglia = New Global.System.Data.DataColumn("IdTaglia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdTaglia)
            Me.columnQuantità = New Global.System.Data.DataColumn("Quantità", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantità)
            Me.columnPrezzo = New Global.System.Data.DataColumn("Prezzo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzo)
            Me.columnPrezzoIvato = New Global.System.Data.DataColumn("PrezzoIvato", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzoIvato)
            Me.columnImporto = New Global.System.Data.DataColumn("Importo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporto)
            Me.columnTag = New Global.System.Data.DataColumn("Tag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTag)
            Me.columnColore = New Global.System.Data.DataColumn("Colore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColore)
            Me.columnTagExtra = New Global.System.Data.DataColumn("TagExtra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTagExtra)
            Me.columnTagData = New Global.System.Data.DataColumn("TagData", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTagData)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnNomeCausale = New Global.System.Data.DataColumn("NomeCausale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeCausale)
            Me.columnDataMovimento = New Global.System.Data.DataColumn("DataMovimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataMovimento)
            Me.columnTipoCausale = New Global.System.Data.DataColumn("TipoCausale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCausale)
            Me.columnIsCarico = New Global.System.Data.DataColumn("IsCarico", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCarico)
            Me.columnRagioneSociale = New Global.System.Data.DataColumn("RagioneSociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale)
            Me.columnLocalità = New Global.System.Data.DataColumn("Località", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalità)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnMagazzinoNome = New Global.System.Data.DataColumn("MagazzinoNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMagazzinoNome)
            Me.columnDataDocumento = New Global.System.Data.DataColumn("DataDocumento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataDocumento)
            Me.columnNumeroDocumento = New Global.System.Data.DataColumn("NumeroDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDocumento)
            Me.columnCodiceArticolo = New Global.System.Data.DataColumn("CodiceArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceArticolo)
            Me.columnNomeArticolo = New Global.System.Data.DataColumn("NomeArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeArticolo)
            Me.columnMarcaArticolo = New Global.System.Data.DataColumn("MarcaArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarcaArticolo)
            Me.columnGruppoArticolo = New Global.System.Data.DataColumn("GruppoArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGruppoArticolo)
            Me.columnCategoriaArticolo = New Global.System.Data.DataColumn("CategoriaArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoriaArticolo)
            Me.columnBarcodeArticolo = New Global.System.Data.DataColumn("BarcodeArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcodeArticolo)
            Me.columnProduttore = New Global.System.Data.DataColumn("Produttore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduttore)
            Me.columnCodiceProduttore = New Global.System.Data.DataColumn("CodiceProduttore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceProduttore)
            Me.columnCodiceFornitore = New Global.System.Data.DataColumn("CodiceFornitore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceFornitore)
            Me.columnIdReparto = New Global.System.Data.DataColumn("IdReparto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdReparto)
            Me.columnScontrino = New Global.System.Data.DataColumn("Scontrino", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScontrino)
            Me.columnAliquotaIVA = New Global.System.Data.DataColumn("AliquotaIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAliquotaIVA)
            Me.columnImportoIvato = New Global.System.Data.DataColumn("ImportoIvato", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoIvato)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnQuantità.DefaultValue = CType(0,Double)
            Me.columnPrezzo.DefaultValue = CType(0,Double)
            Me.columnPrezzoIvato.DefaultValue = CType(0,Double)
            Me.columnImporto.ReadOnly = true
            Me.columnTag.MaxLength = 20
            Me.columnColore.MaxLength = 20
            Me.columnTimeStamp.ReadOnly = true
            Me.columnNomeCausale.ReadOnly = true
            Me.columnDataMovimento.ReadOnly = true
            Me.columnTipoCausale.ReadOnly = true
            Me.columnIsCarico.ReadOnly = true
            Me.columnRagioneSociale.ReadOnly = true
            Me.columnLocalità.ReadOnly = true
            Me.columnProvincia.ReadOnly = true
            Me.columnMagazzinoNome.ReadOnly = true
            Me.columnDataDocumento.ReadOnly = true
            Me.columnNumeroDocumento.ReadOnly = true
            Me.columnCodiceArticolo.ReadOnly = true
            Me.columnNomeArticolo.ReadOnly = true
            Me.columnMarcaArticolo.ReadOnly = true
            Me.columnGruppoArticolo.ReadOnly = true
            Me.columnCategoriaArticolo.ReadOnly = true
            Me.columnBarcodeArticolo.ReadOnly = true
            Me.columnProduttore.ReadOnly = true
            Me.columnCodiceProduttore.ReadOnly = true
            Me.columnCodiceFornitore.ReadOnly = true
            Me.columnScontrino.ReadOnly = true
            Me.columnAliquotaIVA.ReadOnly = true
            Me.columnImportoIvato.ReadOnly = true
            Me.columnNote.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewGiornaleMagazzinoRow() As GiornaleMagazzinoRow
            Return CType(Me.NewRow,GiornaleMagazzinoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GiornaleMagazzinoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GiornaleMagazzinoRow)
        End Function
        
    End Class
    
End Class
