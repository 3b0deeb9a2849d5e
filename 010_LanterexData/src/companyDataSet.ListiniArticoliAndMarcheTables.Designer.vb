Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ListiniArticoliDataTable
        Inherits Global.System.Data.TypedTableBase(Of ListiniArticoliRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddListiniArticoliRow(ByVal parentArticoliRowByFK_Articoli_ListiniArticoli As ArticoliRow, ByVal parentPrestazioniRowByFK_Prestazioni_ListiniArticoli As PrestazioniRow, ByVal parentListiniRowByFK_Listini_ListiniArticoli As ListiniRow, ByVal Prezzo As Double, ByVal Sconto1 As Double, ByVal Sconto2 As Double, ByVal Sconto3 As Double, ByVal Sconto4 As Double, ByVal PrezzoNetto As Double, ByVal Ricarico As Double, ByVal Provvigione As Double, ByVal ProvvigioneCapo As Double, ByVal Nome As String, ByVal Codice As String, ByVal Barcode As String, ByVal CodiceFornitore As String, ByVal CodiceProduttore As String, ByVal CostoMedio As Double, ByVal CostoUltimo As Double, ByVal UMMovimenti As String, ByVal Produttore As String, ByVal Marca As String, ByVal Categoria As String, ByVal Gruppo As String, ByVal TimeStamp As Date, ByVal RicaricoListino As Double, ByVal CalcoloPrezzo As Integer, ByVal PrezzoCalcolato As Double, ByVal PrezzoScontato1 As Double, ByVal PrezzoScontato2 As Double, ByVal PrezzoScontato3 As Double, ByVal IsIVAInclusa As Boolean, ByVal TipoListino As Integer, ByVal NomeListino As String) As ListiniArticoliRow
            Dim rowListiniArticoliRow As ListiniArticoliRow = CType(Me.NewRow,ListiniArticoliRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Prezzo, Sconto1, Sconto2, Sconto3, Sconto4, PrezzoNetto, Ricarico, Provvigione, ProvvigioneCapo, Nome, Codice, Barcode, CodiceFornitore, CodiceProduttore, CostoMedio, CostoUltimo, UMMovimenti, Produttore, Marca, Categoria, Gruppo, TimeStamp, RicaricoListino, CalcoloPrezzo, PrezzoCalcolato, PrezzoScontato1, PrezzoScontato2, PrezzoScontato3, IsIVAInclusa, TipoListino, NomeListino}
            If (Not (parentArticoliRowByFK_Articoli_ListiniArticoli) Is Nothing) Then
                columnValuesArray(1) = parentArticoliRowByFK_Articoli_ListiniArticoli(0)
            End If
            If (Not (parentPrestazioniRowByFK_Prestazioni_ListiniArticoli) Is Nothing) Then
                columnValuesArray(2) = parentPrestazioniRowByFK_Prestazioni_ListiniArticoli(0)
            End If
            If (Not (parentListiniRowByFK_Listini_ListiniArticoli) Is Nothing) Then
                columnValuesArray(3) = parentListiniRowByFK_Listini_ListiniArticoli(0)
            End If
            rowListiniArticoliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListiniArticoliRow)
            Return rowListiniArticoliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddListiniArticoliRow(ByVal parentArticoliRowByFK_Articoli_ListiniArticoli As ArticoliRow, ByVal parentPrestazioniRowByFK_Prestazioni_ListiniArticoli As PrestazioniRow, ByVal parentListiniRowByFK_Listini_ListiniArticoli As ListiniRow, ByVal Prezzo As Double, ByVal Sconto1 As Double, ByVal Sconto2 As Double, ByVal Sconto3 As Double, ByVal Sconto4 As Double, ByVal Ricarico As Double, ByVal Provvigione As Double, ByVal ProvvigioneCapo As Double, ByVal TimeStamp As Date) As ListiniArticoliRow
            Dim rowListiniArticoliRow As ListiniArticoliRow = CType(Me.NewRow,ListiniArticoliRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Prezzo, Sconto1, Sconto2, Sconto3, Sconto4, Nothing, Ricarico, Provvigione, ProvvigioneCapo, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, TimeStamp, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}
            If (Not (parentArticoliRowByFK_Articoli_ListiniArticoli) Is Nothing) Then
                columnValuesArray(1) = parentArticoliRowByFK_Articoli_ListiniArticoli(0)
            End If
            If (Not (parentPrestazioniRowByFK_Prestazioni_ListiniArticoli) Is Nothing) Then
                columnValuesArray(2) = parentPrestazioniRowByFK_Prestazioni_ListiniArticoli(0)
            End If
            If (Not (parentListiniRowByFK_Listini_ListiniArticoli) Is Nothing) Then
                columnValuesArray(3) = parentListiniRowByFK_Listini_ListiniArticoli(0)
            End If
            rowListiniArticoliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListiniArticoliRow)
            Return rowListiniArticoliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As ListiniArticoliRow
            Return CType(Me.Rows.Find(New Object() {Id}),ListiniArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListiniArticoliDataTable = CType(MyBase.Clone,ListiniArticoliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListiniArticoliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdArticolo = MyBase.Columns("IdArticolo")
            Me.columnIdPrestazione = MyBase.Columns("IdPrestazione")
            Me.columnIdListino = MyBase.Columns("IdListino")
            Me.columnPrezzo = MyBase.Columns("Prezzo")
            Me.columnSconto1 = MyBase.Columns("Sconto1")
            Me.columnSconto2 = MyBase.Columns("Sconto2")
            Me.columnSconto3 = MyBase.Columns("Sconto3")
            Me.columnSconto4 = MyBase.Columns("Sconto4")
            Me.columnPrezzoNetto = MyBase.Columns("PrezzoNetto")
            Me.columnRicarico = MyBase.Columns("Ricarico")
            Me.columnProvvigione = MyBase.Columns("Provvigione")
            Me.columnProvvigioneCapo = MyBase.Columns("ProvvigioneCapo")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnCodice = MyBase.Columns("Codice")
            Me.columnBarcode = MyBase.Columns("Barcode")
            Me.columnCodiceFornitore = MyBase.Columns("CodiceFornitore")
            Me.columnCodiceProduttore = MyBase.Columns("CodiceProduttore")
            Me.columnCostoMedio = MyBase.Columns("CostoMedio")
            Me.columnCostoUltimo = MyBase.Columns("CostoUltimo")
            Me.columnUMMovimenti = MyBase.Columns("UMMovimenti")
            Me.columnProduttore = MyBase.Columns("Produttore")
            Me.columnMarca = MyBase.Columns("Marca")
            Me.columnCategoria = MyBase.Columns("Categoria")
            Me.columnGruppo = MyBase.Columns("Gruppo")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnRicaricoListino = MyBase.Columns("RicaricoListino")
            Me.columnCalcoloPrezzo = MyBase.Columns("CalcoloPrezzo")
            Me.columnPrezzoCalcolato = MyBase.Columns("PrezzoCalcolato")
            Me.columnPrezzoScontato1 = MyBase.Columns("PrezzoScontato1")
            Me.columnPrezzoScontato2 = MyBase.Columns("PrezzoScontato2")
            Me.columnPrezzoScontato3 = MyBase.Columns("PrezzoScontato3")
            Me.columnIsIVAInclusa = MyBase.Columns("IsIVAInclusa")
            Me.columnTipoListino = MyBase.Columns("TipoListino")
            Me.columnNomeListino = MyBase.Columns("NomeListino")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdArticolo = New Global.System.Data.DataColumn("IdArticolo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdArticolo)
            Me.columnIdPrestazione = New Global.System.Data.DataColumn("IdPrestazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPrestazione)
            Me.columnIdListino = New Global.System.Data.DataColumn("IdListino", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdListino)
            Me.columnPrezzo = New Global.System.Data.DataColumn("Prezzo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzo)
            Me.columnSconto1 = New Global.System.Data.DataColumn("Sconto1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto1)
            Me.columnSconto2 = New Global.System.Data.DataColumn("Sconto2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto2)
            Me.columnSconto3 = New Global.System.Data.DataColumn("Sconto3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto3)
            Me.columnSconto4 = New Global.System.Data.DataColumn("Sconto4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto4)
            Me.columnPrezzoNetto = New Global.System.Data.DataColumn("PrezzoNetto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzoNetto)
            Me.columnRicarico = New Global.System.Data.DataColumn("Ricarico", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRicarico)
            Me.columnProvvigione = New Global.System.Data.DataColumn("Provvigione", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvigione)
            Me.columnProvvigioneCapo = New Global.System.Data.DataColumn("ProvvigioneCapo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvigioneCapo)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnCodice = New Global.System.Data.DataColumn("Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice)
            Me.columnBarcode = New Global.System.Data.DataColumn("Barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcode)
            Me.columnCodiceFornitore = New Global.System.Data.DataColumn("CodiceFornitore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceFornitore)
            Me.columnCodiceProduttore = New Global.System.Data.DataColumn("CodiceProduttore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceProduttore)
            Me.columnCostoMedio = New Global.System.Data.DataColumn("CostoMedio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostoMedio)
            Me.columnCostoUltimo = New Global.System.Data.DataColumn("CostoUltimo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostoUltimo)
            Me.columnUMMovimenti = New Global.System.Data.DataColumn("UMMovimenti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUMMovimenti)
            Me.columnProduttore = New Global.System.Data.DataColumn("Produttore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduttore)
            Me.columnMarca = New Global.System.Data.DataColumn("Marca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarca)
            Me.columnCategoria = New Global.System.Data.DataColumn("Categoria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoria)
            Me.columnGruppo = New Global.System.Data.DataColumn("Gruppo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGruppo)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnRicaricoListino = New Global.System.Data.DataColumn("RicaricoListino", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRicaricoListino)
            Me.columnCalcoloPrezzo = New Global.System.Data.DataColumn("CalcoloPrezzo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcoloPrezzo)
            Me.columnPrezzoCalcolato = New Global.System.Data.DataColumn("PrezzoCalcolato", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzoCalcolato)
            Me.columnPrezzoScontato1 = New Global.System.Data.DataColumn("PrezzoScontato1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzoScontato1)
            Me.columnPrezzoScontato2 = New Global.System.Data.DataColumn("PrezzoScontato2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzoScontato2)
            Me.columnPrezzoScontato3 = New Global.System.Data.DataColumn("PrezzoScontato3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzoScontato3)
            Me.columnIsIVAInclusa = New Global.System.Data.DataColumn("IsIVAInclusa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIVAInclusa)
            Me.columnTipoListino = New Global.System.Data.DataColumn("TipoListino", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoListino)
            Me.columnNomeListino = New Global.System.Data.DataColumn("NomeListino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeListino)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnPrezzo.DefaultValue = CType(0,Double)
            Me.columnSconto1.DefaultValue = CType(0,Double)
            Me.columnSconto2.DefaultValue = CType(0,Double)
            Me.columnSconto3.DefaultValue = CType(0,Double)
            Me.columnSconto4.DefaultValue = CType(0,Double)
            Me.columnPrezzoNetto.ReadOnly = true
            Me.columnPrezzoNetto.DefaultValue = CType(0,Double)
            Me.columnRicarico.DefaultValue = CType(0,Double)
            Me.columnProvvigione.DefaultValue = CType(0,Double)
            Me.columnProvvigioneCapo.DefaultValue = CType(0,Double)
            Me.columnNome.ReadOnly = true
            Me.columnCodice.ReadOnly = true
            Me.columnBarcode.ReadOnly = true
            Me.columnCodiceFornitore.ReadOnly = true
            Me.columnCodiceProduttore.ReadOnly = true
            Me.columnCostoMedio.ReadOnly = true
            Me.columnCostoUltimo.ReadOnly = true
            Me.columnUMMovimenti.ReadOnly = true
            Me.columnProduttore.ReadOnly = true
            Me.columnMarca.ReadOnly = true
            Me.columnCategoria.ReadOnly = true
            Me.columnGruppo.ReadOnly = true
            Me.columnTimeStamp.ReadOnly = true
            Me.columnRicaricoListino.ReadOnly = true
            Me.columnCalcoloPrezzo.ReadOnly = true
            Me.columnPrezzoCalcolato.ReadOnly = true
            Me.columnPrezzoScontato1.ReadOnly = true
            Me.columnPrezzoScontato2.ReadOnly = true
            Me.columnPrezzoScontato3.ReadOnly = true
            Me.columnIsIVAInclusa.ReadOnly = true
            Me.columnTipoListino.ReadOnly = true
            Me.columnNomeListino.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewListiniArticoliRow() As ListiniArticoliRow
            Return CType(Me.NewRow,ListiniArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListiniArticoliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListiniArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitExpressions()
            Me.PrezzoNettoColumn.Expression = "PrezzoScontato3-(PrezzoScontato3*Sconto4)"
            Me.NomeColumn.Expression = "iif(isnull(IdPrestazione,0)=0,Parent(FK_Articoli_ListiniArticoli).Nome,Parent(FK_" & _ 
                "Prestazioni_ListiniArticoli).Nome)"
            Me.CodiceColumn.Expression = "iif(isnull(IdPrestazione,0)=0,Parent(FK_Articoli_ListiniArticoli).Codice,Parent(FK" & _ 
                "_Prestazioni_ListiniArticoli).Codice)"
            Me.BarcodeColumn.Expression = "iif(isnull(IdPrestazione,0)=0,Parent(FK_Articoli_ListiniArticoli).Barcode,Parent(" & _ 
                "FK_Prestazioni_ListiniArticoli).Barcode)"
            Me.CodiceFornitoreColumn.Expression = "Parent(FK_Articoli_ListiniArticoli).CodiceFornitore"
            Me.CodiceProduttoreColumn.Expression = "Parent(FK_Articoli_ListiniArticoli).CodiceProduttore"
            Me.CostoMedioColumn.Expression = "Parent(FK_Articoli_ListiniArticoli).CostoMedio"
            Me.CostoUltimoColumn.Expression = "Parent(FK_Articoli_ListiniArticoli).CostoUltimo"
            Me.UMMovimentiColumn.Expression = "Parent(FK_Articoli_ListiniArticoli).UMMovimenti"
            Me.ProduttoreColumn.Expression = "Parent(FK_Articoli_ListiniArticoli).NomeProduttore"
            Me.MarcaColumn.Expression = "Parent(FK_Articoli_ListiniArticoli).NomeMarca"
            Me.CategoriaColumn.Expression = "iif(isnull(IdPrestazione,0)=0,Parent(FK_Articoli_ListiniArticoli).NomeCategoria,P"& _ 
                "arent(FK_Prestazioni_ListiniArticoli).NomeCategoria)"
            Me.GruppoColumn.Expression = "iif(isnull(IdPrestazione,0)=0,Parent(FK_Articoli_ListiniArticoli).NomeGruppo,Paren"& _ 
                "t(FK_Prestazioni_ListiniArticoli).NomeGruppo)"
            Me.RicaricoListinoColumn.Expression = "Parent(FK_Listini_ListiniArticoli).Ricarico"
            Me.CalcoloPrezzoColumn.Expression = "Parent(FK_Listini_ListiniArticoli).CalcoloPrezzo"
            Me.PrezzoCalcolatoColumn.Expression = "iif(calcoloprezzo = 1, prezzo, iif(calcoloprezzo = 2, costoultimo+costoultimo*ric"& _ 
                "aricolistino, iif(calcoloprezzo = 3, costoultimo+costoultimo*ricarico, iif(calcol"& _ 
                "oprezzo = 4, costomedio+costomedio*ricaricolistino, iif(calcoloprezzo = 5, costo"& _ 
                "medio+costomedio*ricarico,0)))))"
            Me.PrezzoScontato1Column.Expression = "PrezzoCalcolato-(PrezzoCalcolato*Sconto1)"
            Me.PrezzoScontato2Column.Expression = "PrezzoScontato1-(PrezzoScontato1*Sconto2)"
            Me.PrezzoScontato3Column.Expression = "PrezzoScontato2-(PrezzoScontato2*Sconto3)"
            Me.IsIVAInclusaColumn.Expression = "Parent(FK_Listini_ListiniArticoli).IsIVAInclusa"
            Me.TipoListinoColumn.Expression = "Parent(FK_Listini_ListiniArticoli).TipoListino"
            Me.NomeListinoColumn.Expression = "Parent(FK_Listini_ListiniArticoli).Nome"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ListiniArticoliRowChangedEvent) Is Nothing) Then
                RaiseEvent ListiniArticoliRowChanged(Me, New ListiniArticoliRowChangeEvent(CType(e.Row,ListiniArticoliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ListiniArticoliRowChangingEvent) Is Nothing) Then
                RaiseEvent ListiniArticoliRowChanging(Me, New ListiniArticoliRowChangeEvent(CType(e.Row,ListiniArticoliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ListiniArticoliRowDeletedEvent) Is Nothing) Then
                RaiseEvent ListiniArticoliRowDeleted(Me, New ListiniArticoliRowChangeEvent(CType(e.Row,ListiniArticoliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ListiniArticoliRowDeletingEvent) Is Nothing) Then
                RaiseEvent ListiniArticoliRowDeleting(Me, New ListiniArticoliRowChangeEvent(CType(e.Row,ListiniArticoliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveListiniArticoliRow(ByVal row As ListiniArticoliRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As companyDataSet = New companyDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ListiniArticoliDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MarcheDataTable
        Inherits Global.System.Data.TypedTableBase(Of MarcheRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnNome As Global.System.Data.DataColumn
        
        Private columnTimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Marche"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStamp
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MarcheRowChanging As MarcheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MarcheRowChanged As MarcheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MarcheRowDeleting As MarcheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MarcheRowDeleted As MarcheRowChangeEventHandler
        
    End Class
    
End Class
