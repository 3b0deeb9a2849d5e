Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class GiornaleMagazzinoDataTable
        Inherits Global.System.Data.TypedTableBase(Of GiornaleMagazzinoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitExpressions()
            Me.ImportoColumn.Expression = "Quantità*Prezzo"
            Me.NomeCausaleColumn.Expression = "parent(fk_movimenti_giornalemagazzino).nomecausale"
            Me.DataMovimentoColumn.Expression = "parent(fk_movimenti_giornalemagazzino).data"
            Me.TipoCausaleColumn.Expression = "parent(fk_movimenti_giornalemagazzino).tipocausale"
            Me.IsCaricoColumn.Expression = "parent(fk_movimenti_giornalemagazzino).iscarico"
            Me.RagioneSocialeColumn.Expression = "parent(fk_movimenti_giornalemagazzino).ragionesociale"
            Me.LocalitàColumn.Expression = "parent(fk_movimenti_giornalemagazzino).località"
            Me.ProvinciaColumn.Expression = "parent(fk_movimenti_giornalemagazzino).provincia"
            Me.MagazzinoNomeColumn.Expression = "parent(FK_Magazzini_GiornaleMagazzino).nome"
            Me.DataDocumentoColumn.Expression = "parent(fk_movimenti_giornalemagazzino).DataDocumento"
            Me.NumeroDocumentoColumn.Expression = "parent(fk_movimenti_giornalemagazzino).NumeroDoc"
            Me.CodiceArticoloColumn.Expression = "Parent(FK_Articoli_GiornaleMagazzino).Codice"
            Me.NomeArticoloColumn.Expression = "Parent(FK_Articoli_GiornaleMagazzino).Nome"
            Me.MarcaArticoloColumn.Expression = "Parent(FK_Articoli_GiornaleMagazzino).NomeMarca"
            Me.GruppoArticoloColumn.Expression = "Parent(FK_Articoli_GiornaleMagazzino).NomeGruppo"
            Me.CategoriaArticoloColumn.Expression = "Parent(FK_Articoli_GiornaleMagazzino).NomeCategoria"
            Me.BarcodeArticoloColumn.Expression = "Parent(FK_Articoli_GiornaleMagazzino).Barcode"
            Me.ProduttoreColumn.Expression = "Parent(FK_Articoli_GiornaleMagazzino).NomeProduttore"
            Me.CodiceProduttoreColumn.Expression = "Parent(FK_Articoli_GiornaleMagazzino).CodiceProduttore"
            Me.CodiceFornitoreColumn.Expression = "Parent(FK_Articoli_GiornaleMagazzino).CodiceFornitore"
            Me.ScontrinoColumn.Expression = "Parent(FK_Movimenti_GiornaleMagazzino).Scontrino"
            Me.AliquotaIVAColumn.Expression = "Parent(FK_CausaliIVA_GiornaleMagazzino).Aliquota"
            Me.ImportoIvatoColumn.Expression = "Quantità * PrezzoIvato"
            Me.NoteColumn.Expression = "Parent(FK_Movimenti_GiornaleMagazzino).Note"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GiornaleMagazzinoRowChangedEvent) Is Nothing) Then
                RaiseEvent GiornaleMagazzinoRowChanged(Me, New GiornaleMagazzinoRowChangeEvent(CType(e.Row,GiornaleMagazzinoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GiornaleMagazzinoRowChangingEvent) Is Nothing) Then
                RaiseEvent GiornaleMagazzinoRowChanging(Me, New GiornaleMagazzinoRowChangeEvent(CType(e.Row,GiornaleMagazzinoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GiornaleMagazzinoRowDeletedEvent) Is Nothing) Then
                RaiseEvent GiornaleMagazzinoRowDeleted(Me, New GiornaleMagazzinoRowChangeEvent(CType(e.Row,GiornaleMagazzinoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GiornaleMagazzinoRowDeletingEvent) Is Nothing) Then
                RaiseEvent GiornaleMagazzinoRowDeleting(Me, New GiornaleMagazzinoRowChangeEvent(CType(e.Row,GiornaleMagazzinoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveGiornaleMagazzinoRow(ByVal row As GiornaleMagazzinoRow)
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
            attribute2.FixedValue = "GiornaleMagazzinoDataTable"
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
    Partial Public Class IndirizziDataTable
        Inherits Global.System.Data.TypedTableBase(Of IndirizziRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnIdAnagrafica As Global.System.Data.DataColumn
        
        Private columnRagioneSociale1 As Global.System.Data.DataColumn
        
        Private columnRagioneSociale2 As Global.System.Data.DataColumn
        
        Private columnIndirizzo As Global.System.Data.DataColumn
        
        Private columnLocalità As Global.System.Data.DataColumn
        
        Private columnCAP As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnTelefono1 As Global.System.Data.DataColumn
        
        Private columnTelefono2 As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnContatto1Nome As Global.System.Data.DataColumn
        
        Private columnContatto1Incarico As Global.System.Data.DataColumn
        
        Private columnContatto1Telefono1 As Global.System.Data.DataColumn
        
        Private columnContatto1Telefono2 As Global.System.Data.DataColumn
        
        Private columnContatto1Fax As Global.System.Data.DataColumn
        
        Private columnContatto1EMail As Global.System.Data.DataColumn
        
        Private columnContatto1Note As Global.System.Data.DataColumn
        
        Private columnContatto2Nome As Global.System.Data.DataColumn
        
        Private columnContatto2Incarico As Global.System.Data.DataColumn
        
        Private columnContatto2Telefono1 As Global.System.Data.DataColumn
        
        Private columnContatto2Telefono2 As Global.System.Data.DataColumn
        
        Private columnContatto2Fax As Global.System.Data.DataColumn
        
        Private columnContatto2EMail As Global.System.Data.DataColumn
        
        Private columnContatto2Note As Global.System.Data.DataColumn
        
        Private columnIsAttivo As Global.System.Data.DataColumn
        
        Private columnTimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Indirizzi"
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
        Public ReadOnly Property IdAnagraficaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAnagrafica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RagioneSociale1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioneSociale1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RagioneSociale2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioneSociale2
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
        Public ReadOnly Property LocalitàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalità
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
        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Telefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Telefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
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
        Public ReadOnly Property Contatto1NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatto1Nome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Contatto1IncaricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatto1Incarico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Contatto1Telefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatto1Telefono1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Contatto1Telefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatto1Telefono2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Contatto1FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatto1Fax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Contatto1EMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatto1EMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Contatto1NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatto1Note
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Contatto2NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatto2Nome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Contatto2IncaricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatto2Incarico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Contatto2Telefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatto2Telefono1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Contatto2Telefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatto2Telefono2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Contatto2FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatto2Fax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Contatto2EMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatto2EMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Contatto2NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatto2Note
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAttivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAttivo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As IndirizziRow
            Get
                Return CType(Me.Rows(index),IndirizziRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event IndirizziRowChanging As IndirizziRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event IndirizziRowChanged As IndirizziRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event IndirizziRowDeleting As IndirizziRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event IndirizziRowDeleted As IndirizziRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddIndirizziRow(ByVal row As IndirizziRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddIndirizziRow(ByVal parentAnagraficheRowByFK_Anagrafiche_Indirizzi As AnagraficheRow, ByVal RagioneSociale1 As String, ByVal RagioneSociale2 As String, ByVal Indirizzo As String, ByVal Località As String, ByVal CAP As String, ByVal Provincia As String, ByVal Telefono1 As String, ByVal Telefono2 As String, ByVal Fax As String, ByVal Email As String, ByVal Contatto1Nome As String, ByVal Contatto1Incarico As String, ByVal Contatto1Telefono1 As String, ByVal Contatto1Telefono2 As String, ByVal Contatto1Fax As String, ByVal Contatto1EMail As String, ByVal Contatto1Note As String, ByVal Contatto2Nome As String, ByVal Contatto2Incarico As String, ByVal Contatto2Telefono1 As String, ByVal Contatto2Telefono2 As String, ByVal Contatto2Fax As String, ByVal Contatto2EMail As String, ByVal Contatto2Note As String, ByVal IsAttivo As Boolean, ByVal TimeStamp As Date) As IndirizziRow
            Dim rowIndirizziRow As IndirizziRow = CType(Me.NewRow,IndirizziRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, RagioneSociale1, RagioneSociale2, Indirizzo, Località, CAP, Provincia, Telefono1, Telefono2, Fax, Email, Contatto1Nome, Contatto1Incarico, Contatto1Telefono1, Contatto1Telefono2, Contatto1Fax, Contatto1EMail, Contatto1Note, Contatto2Nome, Contatto2Incarico, Contatto2Telefono1, Contatto2Telefono2, Contatto2Fax, Contatto2EMail, Contatto2Note, IsAttivo, TimeStamp}
            If (Not (parentAnagraficheRowByFK_Anagrafiche_Indirizzi) Is Nothing) Then
                columnValuesArray(1) = parentAnagraficheRowByFK_Anagrafiche_Indirizzi(0)
            End If
            rowIndirizziRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIndirizziRow)
            Return rowIndirizziRow
        End Function
    End Class
    
End Class
