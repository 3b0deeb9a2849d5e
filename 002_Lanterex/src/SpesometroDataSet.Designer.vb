Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("SpesometroDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class SpesometroDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableHeader As HeaderDataTable
    
    Private tableAttive As AttiveDataTable
    
    Private tablePassive As PassiveDataTable
    
    Private tableVariazioniEmesse As VariazioniEmesseDataTable
    
    Private tableVariazioniRicevute As VariazioniRicevuteDataTable
    
    Private tableSenzaFattura As SenzaFatturaDataTable
    
    Private tableNonResidentiAttive As NonResidentiAttiveDataTable
    
    Private tableNonResidentiPassive As NonResidentiPassiveDataTable
    
    Private tableTurismo As TurismoDataTable
    
    Private tableNoteVariazioneNR As NoteVariazioneNRDataTable
    
    Private tableOperazioniNR As OperazioniNRDataTable
    
    Private tableNoteVariazione As NoteVariazioneDataTable
    
    Private tableOperazioniPG As OperazioniPGDataTable
    
    Private tableOperazioniPF As OperazioniPFDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Header")) Is Nothing) Then
                MyBase.Tables.Add(New HeaderDataTable(ds.Tables("Header")))
            End If
            If (Not (ds.Tables("Attive")) Is Nothing) Then
                MyBase.Tables.Add(New AttiveDataTable(ds.Tables("Attive")))
            End If
            If (Not (ds.Tables("Passive")) Is Nothing) Then
                MyBase.Tables.Add(New PassiveDataTable(ds.Tables("Passive")))
            End If
            If (Not (ds.Tables("VariazioniEmesse")) Is Nothing) Then
                MyBase.Tables.Add(New VariazioniEmesseDataTable(ds.Tables("VariazioniEmesse")))
            End If
            If (Not (ds.Tables("VariazioniRicevute")) Is Nothing) Then
                MyBase.Tables.Add(New VariazioniRicevuteDataTable(ds.Tables("VariazioniRicevute")))
            End If
            If (Not (ds.Tables("SenzaFattura")) Is Nothing) Then
                MyBase.Tables.Add(New SenzaFatturaDataTable(ds.Tables("SenzaFattura")))
            End If
            If (Not (ds.Tables("NonResidentiAttive")) Is Nothing) Then
                MyBase.Tables.Add(New NonResidentiAttiveDataTable(ds.Tables("NonResidentiAttive")))
            End If
            If (Not (ds.Tables("NonResidentiPassive")) Is Nothing) Then
                MyBase.Tables.Add(New NonResidentiPassiveDataTable(ds.Tables("NonResidentiPassive")))
            End If
            If (Not (ds.Tables("Turismo")) Is Nothing) Then
                MyBase.Tables.Add(New TurismoDataTable(ds.Tables("Turismo")))
            End If
            If (Not (ds.Tables("NoteVariazioneNR")) Is Nothing) Then
                MyBase.Tables.Add(New NoteVariazioneNRDataTable(ds.Tables("NoteVariazioneNR")))
            End If
            If (Not (ds.Tables("OperazioniNR")) Is Nothing) Then
                MyBase.Tables.Add(New OperazioniNRDataTable(ds.Tables("OperazioniNR")))
            End If
            If (Not (ds.Tables("NoteVariazione")) Is Nothing) Then
                MyBase.Tables.Add(New NoteVariazioneDataTable(ds.Tables("NoteVariazione")))
            End If
            If (Not (ds.Tables("OperazioniPG")) Is Nothing) Then
                MyBase.Tables.Add(New OperazioniPGDataTable(ds.Tables("OperazioniPG")))
            End If
            If (Not (ds.Tables("OperazioniPF")) Is Nothing) Then
                MyBase.Tables.Add(New OperazioniPFDataTable(ds.Tables("OperazioniPF")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Header() As HeaderDataTable
        Get
            Return Me.tableHeader
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Attive() As AttiveDataTable
        Get
            Return Me.tableAttive
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Passive() As PassiveDataTable
        Get
            Return Me.tablePassive
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VariazioniEmesse() As VariazioniEmesseDataTable
        Get
            Return Me.tableVariazioniEmesse
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VariazioniRicevute() As VariazioniRicevuteDataTable
        Get
            Return Me.tableVariazioniRicevute
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SenzaFattura() As SenzaFatturaDataTable
        Get
            Return Me.tableSenzaFattura
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NonResidentiAttive() As NonResidentiAttiveDataTable
        Get
            Return Me.tableNonResidentiAttive
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NonResidentiPassive() As NonResidentiPassiveDataTable
        Get
            Return Me.tableNonResidentiPassive
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Turismo() As TurismoDataTable
        Get
            Return Me.tableTurismo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NoteVariazioneNR() As NoteVariazioneNRDataTable
        Get
            Return Me.tableNoteVariazioneNR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OperazioniNR() As OperazioniNRDataTable
        Get
            Return Me.tableOperazioniNR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NoteVariazione() As NoteVariazioneDataTable
        Get
            Return Me.tableNoteVariazione
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OperazioniPG() As OperazioniPGDataTable
        Get
            Return Me.tableOperazioniPG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OperazioniPF() As OperazioniPFDataTable
        Get
            Return Me.tableOperazioniPF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As SpesometroDataSet = CType(MyBase.Clone,SpesometroDataSet)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Header")) Is Nothing) Then
                MyBase.Tables.Add(New HeaderDataTable(ds.Tables("Header")))
            End If
            If (Not (ds.Tables("Attive")) Is Nothing) Then
                MyBase.Tables.Add(New AttiveDataTable(ds.Tables("Attive")))
            End If
            If (Not (ds.Tables("Passive")) Is Nothing) Then
                MyBase.Tables.Add(New PassiveDataTable(ds.Tables("Passive")))
            End If
            If (Not (ds.Tables("VariazioniEmesse")) Is Nothing) Then
                MyBase.Tables.Add(New VariazioniEmesseDataTable(ds.Tables("VariazioniEmesse")))
            End If
            If (Not (ds.Tables("VariazioniRicevute")) Is Nothing) Then
                MyBase.Tables.Add(New VariazioniRicevuteDataTable(ds.Tables("VariazioniRicevute")))
            End If
            If (Not (ds.Tables("SenzaFattura")) Is Nothing) Then
                MyBase.Tables.Add(New SenzaFatturaDataTable(ds.Tables("SenzaFattura")))
            End If
            If (Not (ds.Tables("NonResidentiAttive")) Is Nothing) Then
                MyBase.Tables.Add(New NonResidentiAttiveDataTable(ds.Tables("NonResidentiAttive")))
            End If
            If (Not (ds.Tables("NonResidentiPassive")) Is Nothing) Then
                MyBase.Tables.Add(New NonResidentiPassiveDataTable(ds.Tables("NonResidentiPassive")))
            End If
            If (Not (ds.Tables("Turismo")) Is Nothing) Then
                MyBase.Tables.Add(New TurismoDataTable(ds.Tables("Turismo")))
            End If
            If (Not (ds.Tables("NoteVariazioneNR")) Is Nothing) Then
                MyBase.Tables.Add(New NoteVariazioneNRDataTable(ds.Tables("NoteVariazioneNR")))
            End If
            If (Not (ds.Tables("OperazioniNR")) Is Nothing) Then
                MyBase.Tables.Add(New OperazioniNRDataTable(ds.Tables("OperazioniNR")))
            End If
            If (Not (ds.Tables("NoteVariazione")) Is Nothing) Then
                MyBase.Tables.Add(New NoteVariazioneDataTable(ds.Tables("NoteVariazione")))
            End If
            If (Not (ds.Tables("OperazioniPG")) Is Nothing) Then
                MyBase.Tables.Add(New OperazioniPGDataTable(ds.Tables("OperazioniPG")))
            End If
            If (Not (ds.Tables("OperazioniPF")) Is Nothing) Then
                MyBase.Tables.Add(New OperazioniPFDataTable(ds.Tables("OperazioniPF")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableHeader = CType(MyBase.Tables("Header"),HeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHeader) Is Nothing) Then
                Me.tableHeader.InitVars
            End If
        End If
        Me.tableAttive = CType(MyBase.Tables("Attive"),AttiveDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAttive) Is Nothing) Then
                Me.tableAttive.InitVars
            End If
        End If
        Me.tablePassive = CType(MyBase.Tables("Passive"),PassiveDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePassive) Is Nothing) Then
                Me.tablePassive.InitVars
            End If
        End If
        Me.tableVariazioniEmesse = CType(MyBase.Tables("VariazioniEmesse"),VariazioniEmesseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVariazioniEmesse) Is Nothing) Then
                Me.tableVariazioniEmesse.InitVars
            End If
        End If
        Me.tableVariazioniRicevute = CType(MyBase.Tables("VariazioniRicevute"),VariazioniRicevuteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVariazioniRicevute) Is Nothing) Then
                Me.tableVariazioniRicevute.InitVars
            End If
        End If
        Me.tableSenzaFattura = CType(MyBase.Tables("SenzaFattura"),SenzaFatturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSenzaFattura) Is Nothing) Then
                Me.tableSenzaFattura.InitVars
            End If
        End If
        Me.tableNonResidentiAttive = CType(MyBase.Tables("NonResidentiAttive"),NonResidentiAttiveDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNonResidentiAttive) Is Nothing) Then
                Me.tableNonResidentiAttive.InitVars
            End If
        End If
        Me.tableNonResidentiPassive = CType(MyBase.Tables("NonResidentiPassive"),NonResidentiPassiveDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNonResidentiPassive) Is Nothing) Then
                Me.tableNonResidentiPassive.InitVars
            End If
        End If
        Me.tableTurismo = CType(MyBase.Tables("Turismo"),TurismoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTurismo) Is Nothing) Then
                Me.tableTurismo.InitVars
            End If
        End If
        Me.tableNoteVariazioneNR = CType(MyBase.Tables("NoteVariazioneNR"),NoteVariazioneNRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNoteVariazioneNR) Is Nothing) Then
                Me.tableNoteVariazioneNR.InitVars
            End If
        End If
        Me.tableOperazioniNR = CType(MyBase.Tables("OperazioniNR"),OperazioniNRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOperazioniNR) Is Nothing) Then
                Me.tableOperazioniNR.InitVars
            End If
        End If
        Me.tableNoteVariazione = CType(MyBase.Tables("NoteVariazione"),NoteVariazioneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNoteVariazione) Is Nothing) Then
                Me.tableNoteVariazione.InitVars
            End If
        End If
        Me.tableOperazioniPG = CType(MyBase.Tables("OperazioniPG"),OperazioniPGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOperazioniPG) Is Nothing) Then
                Me.tableOperazioniPG.InitVars
            End If
        End If
        Me.tableOperazioniPF = CType(MyBase.Tables("OperazioniPF"),OperazioniPFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOperazioniPF) Is Nothing) Then
                Me.tableOperazioniPF.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "SpesometroDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SpesometroDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableHeader = New HeaderDataTable()
        MyBase.Tables.Add(Me.tableHeader)
        Me.tableAttive = New AttiveDataTable()
        MyBase.Tables.Add(Me.tableAttive)
        Me.tablePassive = New PassiveDataTable()
        MyBase.Tables.Add(Me.tablePassive)
        Me.tableVariazioniEmesse = New VariazioniEmesseDataTable()
        MyBase.Tables.Add(Me.tableVariazioniEmesse)
        Me.tableVariazioniRicevute = New VariazioniRicevuteDataTable()
        MyBase.Tables.Add(Me.tableVariazioniRicevute)
        Me.tableSenzaFattura = New SenzaFatturaDataTable()
        MyBase.Tables.Add(Me.tableSenzaFattura)
        Me.tableNonResidentiAttive = New NonResidentiAttiveDataTable()
        MyBase.Tables.Add(Me.tableNonResidentiAttive)
        Me.tableNonResidentiPassive = New NonResidentiPassiveDataTable()
        MyBase.Tables.Add(Me.tableNonResidentiPassive)
        Me.tableTurismo = New TurismoDataTable()
        MyBase.Tables.Add(Me.tableTurismo)
        Me.tableNoteVariazioneNR = New NoteVariazioneNRDataTable()
        MyBase.Tables.Add(Me.tableNoteVariazioneNR)
        Me.tableOperazioniNR = New OperazioniNRDataTable(false)
        MyBase.Tables.Add(Me.tableOperazioniNR)
        Me.tableNoteVariazione = New NoteVariazioneDataTable()
        MyBase.Tables.Add(Me.tableNoteVariazione)
        Me.tableOperazioniPG = New OperazioniPGDataTable()
        MyBase.Tables.Add(Me.tableOperazioniPG)
        Me.tableOperazioniPF = New OperazioniPFDataTable()
        MyBase.Tables.Add(Me.tableOperazioniPF)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeHeader() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAttive() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePassive() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVariazioniEmesse() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVariazioniRicevute() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSenzaFattura() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNonResidentiAttive() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNonResidentiPassive() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTurismo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNoteVariazioneNR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOperazioniNR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNoteVariazione() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOperazioniPG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOperazioniPF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
