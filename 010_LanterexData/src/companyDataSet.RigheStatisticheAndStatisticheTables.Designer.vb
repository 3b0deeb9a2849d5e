Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RigheStatisticheDataTable
        Inherits Global.System.Data.TypedTableBase(Of RigheStatisticheRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitExpressions()
            Me.IdDocumentoColumn.Expression = "Parent(FK_Righe_RigheStatistiche).IdDocumento"
            Me.IdAgenteColumn.Expression = "Parent(FK_Documenti_RigheStatistiche).IdAgente"
            Me.IdAnagraficaColumn.Expression = "Parent(FK_Documenti_RigheStatistiche).IdAnagrafica"
            Me.IdAreaGeograficaColumn.Expression = "Parent(FKAnagrafiche_RigheStatistiche).IdAreaGeografica"
            Me.IdAgenteAreaGeograficaColumn.Expression = "Parent(FK_Agenti_RigheStatistiche).IdAreaGeografica"
            Me.IdMagazzinoColumn.Expression = "Parent(FK_Righe_RigheStatistiche).IdMagazzino"
            Me.IdPrestazioneColumn.Expression = "Parent(FK_Righe_RigheStatistiche).IdPrestazione"
            Me.IdArticoloColumn.Expression = "Parent(FK_Righe_RigheStatistiche).IdArticolo"
            Me.IdDocumentoCategoriaColumn.Expression = "Parent(FKAnagrafiche_RigheStatistiche).IdCategoria"
            Me.IdCapoAreaColumn.Expression = "parent(fk_agenti_righestatistiche).IdCapoArea"
            Me.IdDocumentoNazioneColumn.Expression = "Parent(FKAnagrafiche_RigheStatistiche).IdNazione"
            Me.IdTipoDocumentoColumn.Expression = "Parent(FK_Documenti_RigheStatistiche).IdTipoDocumento"
            Me.AgenteColumn.Expression = "Parent(FK_Agenti_RigheStatistiche).RagioneSociale1"
            Me.IndirizzoAgenteColumn.Expression = "Parent(FK_Agenti_RigheStatistiche).Indirizzo"
            Me.LocalitàAgenteColumn.Expression = "Parent(FK_Agenti_RigheStatistiche).Località"
            Me.CAPAgenteColumn.Expression = "Parent(FK_Agenti_RigheStatistiche).CAP"
            Me.ProvinciaAgenteColumn.Expression = "Parent(FK_Agenti_RigheStatistiche).Provincia"
            Me.AreaAgenteColumn.Expression = "Parent(FK_AgentiAreeGeografiche_RigheStatistiche).Nome"
            Me.IsCapoAreaColumn.Expression = "iif(parent(fk_agenti_righestatistiche).IsCapoArea = true, true, false)"
            Me.IndirizzoCapoAreaColumn.Expression = "parent(FK_CapoArea_RigheStatistiche).indirizzo"
            Me.CAPCapoAreaColumn.Expression = "parent(FK_CapoArea_RigheStatistiche).cap"
            Me.ProvinciaCapoAreaColumn.Expression = "parent(FK_CapoArea_RigheStatistiche).provincia"
            Me.AreaCapoAreaColumn.Expression = "parent(FK_CapiAreaArea_RigheStatistiche).nome"
            Me.CodicearticoloColumn.Expression = "Parent(FK_Righe_RigheStatistiche).CodiceArticolo"
            Me.DescrizioneArticoloColumn.Expression = "Parent(FK_Righe_RigheStatistiche).Descrizione"
            Me.UnitàMisuraColumn.Expression = "Parent(FK_Righe_RigheStatistiche).UnitàMisura"
            Me.MagazzinoColumn.Expression = "Parent(FK_Magazzini_RigheStatistiche).Nome"
            Me.ProduttoreColumn.Expression = "Parent(FK_Articoli_RigheStatistiche).NomeProduttore"
            Me.MarcaColumn.Expression = "Parent(FK_Articoli_RigheStatistiche).NomeMarca"
            Me.CategoriaArticoloColumn.Expression = "iif(isnull(Parent(FK_Articoli_RigheStatistiche).NomeCategoria, '') <>'', Paren"& _ 
                "t(FK_Articoli_RigheStatistiche).NomeCategoria, Parent(FK_Prestazioni_RigheStatis"& _ 
                "tiche).NomeCategoria)"
            Me.GruppoArticoloColumn.Expression = "iif(isnull(Parent(FK_Articoli_RigheStatistiche).NomeGruppo, '') <>'', Parent(F"& _ 
                "K_Articoli_RigheStatistiche).NomeGruppo, Parent(FK_Prestazioni_RigheStatistiche)"& _ 
                ".NomeGruppo)"
            Me.ArticoloTagColumn.Expression = "Parent(FK_Righe_RigheStatistiche).Tag"
            Me.ArticoloColoreColumn.Expression = "Parent(FK_Righe_RigheStatistiche).Colore"
            Me.ArticoloTagDataColumn.Expression = "Parent(FK_Righe_RigheStatistiche).TagData"
            Me.ArticoloTagExtraColumn.Expression = "Parent(FK_Righe_RigheStatistiche).TagExtra"
            Me.NumeroDocumentoColumn.Expression = "Parent(FK_Documenti_RigheStatistiche).Numero"
            Me.DocumentoStatoColumn.Expression = "Parent(FK_Documenti_RigheStatistiche).Stato"
            Me.DocumentoClasseColumn.Expression = "Parent(FK_Documenti_RigheStatistiche).Classe"
            Me.RagioneSocialeColumn.Expression = "Parent(FKAnagrafiche_RigheStatistiche).RagioneSociale1"
            Me.ProvinciaColumn.Expression = "Parent(FKAnagrafiche_RigheStatistiche).Provincia"
            Me.LocalitàColumn.Expression = "Parent(FKAnagrafiche_RigheStatistiche).Località"
            Me.TelefonoColumn.Expression = "Parent(FKAnagrafiche_RigheStatistiche).telefono1"
            Me.EmailColumn.Expression = "Parent(FKAnagrafiche_RigheStatistiche).email"
            Me.CAPColumn.Expression = "Parent(FKAnagrafiche_RigheStatistiche).CAP"
            Me.AreaGeograficaColumn.Expression = "Parent(FK_AreeGeografiche_RigheStatistiche).Nome"
            Me.NazioneColumn.Expression = "Parent(FK_Nazioni_RigheStatistiche).Nome"
            Me.CategoriaAnagraficaColumn.Expression = "Parent(FK_CategorieAnagrafiche_RigheStatistiche).nome"
            Me.DataDocumentoColumn.Expression = "Parent(FK_Documenti_RigheStatistiche).Data"
            Me.QuantitàColumn.Expression = "parent(fk_righe_righestatistiche).quantità"
            Me.QuantitàEvasaColumn.Expression = "parent(fk_righe_righestatistiche).quantitàevasa"
            Me.PrezzoNettoColumn.Expression = "(prezzo-(prezzo*Parent(FK_Documenti_RigheStatistiche).Sconto))-iif(Parent(FK_Doc"& _ 
                "umenti_RigheStatistiche).ScontoPagamento <>0,(prezzo*Parent(FK_Documenti_RigheSt"& _ 
                "atistiche).ScontoPagamento),0)"
            Me.ImportoNettoColumn.Expression = "(importo-(importo*Parent(FK_Documenti_RigheStatistiche).Sconto))-iif(Parent(FK_D"& _ 
                "ocumenti_RigheStatistiche).ScontoPagamento <>0,(importo*Parent(FK_Documenti_Righ"& _ 
                "eStatistiche).ScontoPagamento),0)"
            Me.SegnoColumn.Expression = "parent(fk_righe_righestatistiche).segno"
            Me.ProvvigioneColumn.Expression = "parent(fk_righe_righestatistiche).provvigione"
            Me.ProvvigioneCapoColumn.Expression = "parent(fk_righe_righestatistiche).provvigionecapo"
            Me.IndirizzoColumn.Expression = "Parent(FKAnagrafiche_RigheStatistiche).Indirizzo"
            Me.ImportoProvvigioneColumn.Expression = "importonetto*provvigione"
            Me.ImportoProvvigioneCapoColumn.Expression = "importonetto*provvigionecapo"
            Me.ImportoEvasoColumn.Expression = "prezzonetto*quantitàevasa"
            Me.ImportoNonEvasoColumn.Expression = "importonetto-importoevaso"
            Me.QuantitàNonEvasaColumn.Expression = "quantità-quantitàevasa"
            Me.IsPagatoColumn.Expression = "parent(FK_righe_RigheStatistiche).IsPagato"
            Me.PrezzoColumn.Expression = "iif(idtipodocumento = 7 or idtipodocumento = 16, parent(fk_righe_righestatistiche)."& _ 
                "prezzonetto*-1, parent(fk_righe_righestatistiche).prezzonetto)"
            Me.ImportoColumn.Expression = "iif(idtipodocumento = 7 or idtipodocumento = 16, parent(fk_righe_righestatistiche)."& _ 
                "importonetto*-1, parent(fk_righe_righestatistiche).importonetto)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RigheStatisticheRowChangedEvent) Is Nothing) Then
                RaiseEvent RigheStatisticheRowChanged(Me, New RigheStatisticheRowChangeEvent(CType(e.Row,RigheStatisticheRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RigheStatisticheRowChangingEvent) Is Nothing) Then
                RaiseEvent RigheStatisticheRowChanging(Me, New RigheStatisticheRowChangeEvent(CType(e.Row,RigheStatisticheRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RigheStatisticheRowDeletedEvent) Is Nothing) Then
                RaiseEvent RigheStatisticheRowDeleted(Me, New RigheStatisticheRowChangeEvent(CType(e.Row,RigheStatisticheRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RigheStatisticheRowDeletingEvent) Is Nothing) Then
                RaiseEvent RigheStatisticheRowDeleting(Me, New RigheStatisticheRowChangeEvent(CType(e.Row,RigheStatisticheRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveRigheStatisticheRow(ByVal row As RigheStatisticheRow)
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
            attribute2.FixedValue = "RigheStatisticheDataTable"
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
    Partial Public Class StatisticheDataTable
        Inherits Global.System.Data.TypedTableBase(Of StatisticheRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnTipoStatistica As Global.System.Data.DataColumn
        
        Private columnNome As Global.System.Data.DataColumn
        
        Private columnLayouts As Global.System.Data.DataColumn
        
        Private columnColonna1 As Global.System.Data.DataColumn
        
        Private columnColonna2 As Global.System.Data.DataColumn
        
        Private columnColonna3 As Global.System.Data.DataColumn
        
        Private columnGruppo1 As Global.System.Data.DataColumn
        
        Private columnGruppo2 As Global.System.Data.DataColumn
        
        Private columnGruppo3 As Global.System.Data.DataColumn
        
        Private columnLayoutsElaborazione As Global.System.Data.DataColumn
        
        Private columnTimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Statistiche"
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
        Public ReadOnly Property TipoStatisticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoStatistica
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
        Public ReadOnly Property LayoutsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLayouts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Colonna1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColonna1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Colonna2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColonna2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Colonna3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColonna3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Gruppo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGruppo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Gruppo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGruppo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Gruppo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGruppo3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LayoutsElaborazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLayoutsElaborazione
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As StatisticheRow
            Get
                Return CType(Me.Rows(index),StatisticheRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event StatisticheRowChanging As StatisticheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event StatisticheRowChanged As StatisticheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event StatisticheRowDeleting As StatisticheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event StatisticheRowDeleted As StatisticheRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddStatisticheRow(ByVal row As StatisticheRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddStatisticheRow(ByVal TipoStatistica As Integer, ByVal Nome As String, ByVal Layouts As String, ByVal Colonna1 As String, ByVal Colonna2 As String, ByVal Colonna3 As String, ByVal Gruppo1 As String, ByVal Gruppo2 As String, ByVal Gruppo3 As String, ByVal LayoutsElaborazione As String, ByVal TimeStamp As Date) As StatisticheRow
            Dim rowStatisticheRow As StatisticheRow = CType(Me.NewRow,StatisticheRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TipoStatistica, Nome, Layouts, Colonna1, Colonna2, Colonna3, Gruppo1, Gruppo2, Gruppo3, LayoutsElaborazione, TimeStamp}
            rowStatisticheRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStatisticheRow)
            Return rowStatisticheRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As StatisticheRow
            Return CType(Me.Rows.Find(New Object() {Id}),StatisticheRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StatisticheDataTable = CType(MyBase.Clone,StatisticheDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StatisticheDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnTipoStatistica = MyBase.Columns("TipoStatistica")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnLayouts = MyBase.Columns("Layouts")
            Me.columnColonna1 = MyBase.Columns("Colonna1")
            Me.columnColonna2 = MyBase.Columns("Colonna2")
            Me.columnColonna3 = MyBase.Columns("Colonna3")
            Me.columnGruppo1 = MyBase.Columns("Gruppo1")
            Me.columnGruppo2 = MyBase.Columns("Gruppo2")
            Me.columnGruppo3 = MyBase.Columns("Gruppo3")
            Me.columnLayoutsElaborazione = MyBase.Columns("LayoutsElaborazione")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
        End Sub
        
    End Class
    
End Class
