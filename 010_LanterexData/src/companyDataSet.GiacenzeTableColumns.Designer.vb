Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class GiacenzeDataTable
        Inherits Global.System.Data.TypedTableBase(Of GiacenzeRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnIdMagazzino As Global.System.Data.DataColumn
        
        Private columnIdArticolo As Global.System.Data.DataColumn
        
        Private columnGiacenza As Global.System.Data.DataColumn
        
        Private columnQuantitàImpegnata As Global.System.Data.DataColumn
        
        Private columnQuantitàOrdinata As Global.System.Data.DataColumn
        
        Private columnScortaMinima As Global.System.Data.DataColumn
        
        Private columnIsGestioneSottoscorta As Global.System.Data.DataColumn
        
        Private columnTagData As Global.System.Data.DataColumn
        
        Private columnTagExtra As Global.System.Data.DataColumn
        
        Private columnColore As Global.System.Data.DataColumn
        
        Private columnTag As Global.System.Data.DataColumn
        
        Private columnDataUltimoCarico As Global.System.Data.DataColumn
        
        Private columnDataUltimoScarico As Global.System.Data.DataColumn
        
        Private columnCaricoQuantità As Global.System.Data.DataColumn
        
        Private columnCaricoValore As Global.System.Data.DataColumn
        
        Private columnScaricoQuantità As Global.System.Data.DataColumn
        
        Private columnScaricoValore As Global.System.Data.DataColumn
        
        Private columnDisponibilità As Global.System.Data.DataColumn
        
        Private columnValoreAlCostoMedio As Global.System.Data.DataColumn
        
        Private columnValoreAlCostoUltimo As Global.System.Data.DataColumn
        
        Private columnNomeMagazzino As Global.System.Data.DataColumn
        
        Private columnTimeStamp As Global.System.Data.DataColumn
        
        Private columnNomeArticolo As Global.System.Data.DataColumn
        
        Private columnProduttore As Global.System.Data.DataColumn
        
        Private columnMarca As Global.System.Data.DataColumn
        
        Private columnGruppoMerceologico As Global.System.Data.DataColumn
        
        Private columnCategoriaMerceologica As Global.System.Data.DataColumn
        
        Private columnSottoscorta As Global.System.Data.DataColumn
        
        Private columnCodiceArticolo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            Me.New(False)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "Giacenze"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = True) Then
                Me.InitExpressions
            End If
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
        Public ReadOnly Property IdMagazzinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdMagazzino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdArticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GiacenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiacenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantitàImpegnataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantitàImpegnata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantitàOrdinataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantitàOrdinata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ScortaMinimaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScortaMinima
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsGestioneSottoscortaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsGestioneSottoscorta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TagDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TagExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagExtra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ColoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataUltimoCaricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataUltimoCarico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataUltimoScaricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataUltimoScarico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CaricoQuantitàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaricoQuantità
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CaricoValoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaricoValore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ScaricoQuantitàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScaricoQuantità
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ScaricoValoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScaricoValore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DisponibilitàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisponibilità
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValoreAlCostoMedioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValoreAlCostoMedio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValoreAlCostoUltimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValoreAlCostoUltimo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeMagazzinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeMagazzino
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
        Public ReadOnly Property NomeArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeArticolo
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
        Public ReadOnly Property GruppoMerceologicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGruppoMerceologico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CategoriaMerceologicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoriaMerceologica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SottoscortaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSottoscorta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodiceArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceArticolo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GiacenzeRow
            Get
                Return CType(Me.Rows(index),GiacenzeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event GiacenzeRowChanging As GiacenzeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event GiacenzeRowChanged As GiacenzeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event GiacenzeRowDeleting As GiacenzeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event GiacenzeRowDeleted As GiacenzeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddGiacenzeRow(ByVal row As GiacenzeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddGiacenzeRow( _
                    ByVal parentMagazziniRowByFK_Magazzini_Giacenze As MagazziniRow,  _
                    ByVal parentArticoliRowByFK_Articoli_Giacenze As ArticoliRow,  _
                    ByVal Giacenza As Double,  _
                    ByVal QuantitàImpegnata As Double,  _
                    ByVal QuantitàOrdinata As Double,  _
                    ByVal ScortaMinima As Double,  _
                    ByVal IsGestioneSottoscorta As Boolean,  _
                    ByVal TagData As Date,  _
                    ByVal TagExtra As String,  _
                    ByVal Colore As String,  _
                    ByVal Tag As String,  _
                    ByVal DataUltimoCarico As Date,  _
                    ByVal DataUltimoScarico As Date,  _
                    ByVal CaricoQuantità As Double,  _
                    ByVal CaricoValore As Double,  _
                    ByVal ScaricoQuantità As Double,  _
                    ByVal ScaricoValore As Double,  _
                    ByVal Disponibilità As Double,  _
                    ByVal ValoreAlCostoMedio As Double,  _
                    ByVal ValoreAlCostoUltimo As Double,  _
                    ByVal NomeMagazzino As String,  _
                    ByVal TimeStamp As Date,  _
                    ByVal NomeArticolo As String,  _
                    ByVal Produttore As String,  _
                    ByVal Marca As String,  _
                    ByVal GruppoMerceologico As String,  _
                    ByVal CategoriaMerceologica As String,  _
                    ByVal Sottoscorta As Boolean,  _
                    ByVal CodiceArticolo As String) As GiacenzeRow
            Dim rowGiacenzeRow As GiacenzeRow = CType(Me.NewRow,GiacenzeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Giacenza, QuantitàImpegnata, QuantitàOrdinata, ScortaMinima, IsGestioneSottoscorta, TagData, TagExtra, Colore, Tag, DataUltimoCarico, DataUltimoScarico, CaricoQuantità, CaricoValore, ScaricoQuantità, ScaricoValore, Disponibilità, ValoreAlCostoMedio, ValoreAlCostoUltimo, NomeMagazzino, TimeStamp, NomeArticolo, Produttore, Marca, GruppoMerceologico, CategoriaMerceologica, Sottoscorta, CodiceArticolo}
            If (Not (parentMagazziniRowByFK_Magazzini_Giacenze) Is Nothing) Then
                columnValuesArray(1) = parentMagazziniRowByFK_Magazzini_Giacenze(0)
            End If
            If (Not (parentArticoliRowByFK_Articoli_Giacenze) Is Nothing) Then
                columnValuesArray(2) = parentArticoliRowByFK_Articoli_Giacenze(0)
            End If
            rowGiacenzeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGiacenzeRow)
            Return rowGiacenzeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddGiacenzeRow( _
                    ByVal parentMagazziniRowByFK_Magazzini_Giacenze As MagazziniRow,  _
                    ByVal parentArticoliRowByFK_Articoli_Giacenze As ArticoliRow,  _
                    ByVal Giacenza As Double,  _
                    ByVal QuantitàImpegnata As Double,  _
                    ByVal QuantitàOrdinata As Double,  _
                    ByVal ScortaMinima As Double,  _
                    ByVal IsGestioneSottoscorta As Boolean,  _
                    ByVal TagData As Date,  _
                    ByVal TagExtra As String,  _
                    ByVal Colore As String,  _
                    ByVal Tag As String,  _
                    ByVal DataUltimoCarico As Date,  _
                    ByVal DataUltimoScarico As Date,  _
                    ByVal CaricoQuantità As Double,  _
                    ByVal CaricoValore As Double,  _
                    ByVal ScaricoQuantità As Double,  _
                    ByVal ScaricoValore As Double,  _
                    ByVal TimeStamp As Date) As GiacenzeRow
            Dim rowGiacenzeRow As GiacenzeRow = CType(Me.NewRow,GiacenzeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Giacenza, QuantitàImpegnata, QuantitàOrdinata, ScortaMinima, IsGestioneSottoscorta, TagData, TagExtra, Colore, Tag, DataUltimoCarico, DataUltimoScarico, CaricoQuantità, CaricoValore, ScaricoQuantità, ScaricoValore, Nothing, Nothing, Nothing, Nothing, TimeStamp, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}
            If (Not (parentMagazziniRowByFK_Magazzini_Giacenze) Is Nothing) Then
                columnValuesArray(1) = parentMagazziniRowByFK_Magazzini_Giacenze(0)
            End If
            If (Not (parentArticoliRowByFK_Articoli_Giacenze) Is Nothing) Then
                columnValuesArray(2) = parentArticoliRowByFK_Articoli_Giacenze(0)
            End If
            rowGiacenzeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGiacenzeRow)
            Return rowGiacenzeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As GiacenzeRow
            Return CType(Me.Rows.Find(New Object() {Id}),GiacenzeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GiacenzeDataTable = CType(MyBase.Clone,GiacenzeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GiacenzeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdMagazzino = MyBase.Columns("IdMagazzino")
            Me.columnIdArticolo = MyBase.Columns("IdArticolo")
            Me.columnGiacenza = MyBase.Columns("Giacenza")
            Me.columnQuantitàImpegnata = MyBase.Columns("QuantitàImpegnata")
            Me.columnQuantitàOrdinata = MyBase.Columns("QuantitàOrdinata")
            Me.columnScortaMinima = MyBase.Columns("ScortaMinima")
            Me.columnIsGestioneSottoscorta = MyBase.Columns("IsGestioneSottoscorta")
            Me.columnTagData = MyBase.Columns("TagData")
            Me.columnTagExtra = MyBase.Columns("TagExtra")
            Me.columnColore = MyBase.Columns("Colore")
            Me.columnTag = MyBase.Columns("Tag")
            Me.columnDataUltimoCarico = MyBase.Columns("DataUltimoCarico")
            Me.columnDataUltimoScarico = MyBase.Columns("DataUltimoScarico")
            Me.columnCaricoQuantità = MyBase.Columns("CaricoQuantità")
            Me.columnCaricoValore = MyBase.Columns("CaricoValore")
            Me.columnScaricoQuantità = MyBase.Columns("ScaricoQuantità")
            Me.columnScaricoValore = MyBase.Columns("ScaricoValore")
            Me.columnDisponibilità = MyBase.Columns("Disponibilità")
            Me.columnValoreAlCostoMedio = MyBase.Columns("ValoreAlCostoMedio")
            Me.columnValoreAlCostoUltimo = MyBase.Columns("ValoreAlCostoUltimo")
            Me.columnNomeMagazzino = MyBase.Columns("NomeMagazzino")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnNomeArticolo = MyBase.Columns("NomeArticolo")
            Me.columnProduttore = MyBase.Columns("Produttore")
            Me.columnMarca = MyBase.Columns("Marca")
            Me.columnGruppoMerceologico = MyBase.Columns("GruppoMerceologico")
            Me.columnCategoriaMerceologica = MyBase.Columns("CategoriaMerceologica")
            Me.columnSottoscorta = MyBase.Columns("Sottoscorta")
            Me.columnCodiceArticolo = MyBase.Columns("CodiceArticolo")
        End Sub
        
    End Class
    
End Class
