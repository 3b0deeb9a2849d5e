Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DettagliDistintaRiBaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DettagliDistintaRiBaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdDistinta = New Global.System.Data.DataColumn("IdDistinta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdDistinta)
            Me.columnIdAnagrafica = New Global.System.Data.DataColumn("IdAnagrafica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAnagrafica)
            Me.columnIdModalitàPagamento = New Global.System.Data.DataColumn("IdModalitàPagamento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModalitàPagamento)
            Me.columnIdDocumento = New Global.System.Data.DataColumn("IdDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdDocumento)
            Me.columnIntestazione = New Global.System.Data.DataColumn("Intestazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntestazione)
            Me.columnDataScadenza = New Global.System.Data.DataColumn("DataScadenza", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataScadenza)
            Me.columnImporto = New Global.System.Data.DataColumn("Importo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporto)
            Me.columnAccorpamento = New Global.System.Data.DataColumn("Accorpamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccorpamento)
            Me.columnDocumentoNumeroParteNumerica = New Global.System.Data.DataColumn("DocumentoNumeroParteNumerica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoNumeroParteNumerica)
            Me.columnDocumentoNumeroParteTesto = New Global.System.Data.DataColumn("DocumentoNumeroParteTesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoNumeroParteTesto)
            Me.columnDocumentoData = New Global.System.Data.DataColumn("DocumentoData", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoData)
            Me.columnDataPagamento = New Global.System.Data.DataColumn("DataPagamento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPagamento)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me._columnAnagrafica_BancaABI = New Global.System.Data.DataColumn("Anagrafica.BancaABI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAnagrafica_BancaABI.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAnagrafica_BancaABI")
            Me._columnAnagrafica_BancaABI.ExtendedProperties.Add("Generator_UserColumnName", "Anagrafica.BancaABI")
            MyBase.Columns.Add(Me._columnAnagrafica_BancaABI)
            Me._columnAnagrafica_BancaCC = New Global.System.Data.DataColumn("Anagrafica.BancaCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAnagrafica_BancaCC.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAnagrafica_BancaCC")
            Me._columnAnagrafica_BancaCC.ExtendedProperties.Add("Generator_UserColumnName", "Anagrafica.BancaCC")
            MyBase.Columns.Add(Me._columnAnagrafica_BancaCC)
            Me._columnAnagrafica_BancaCAB = New Global.System.Data.DataColumn("Anagrafica.BancaCAB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAnagrafica_BancaCAB.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAnagrafica_BancaCAB")
            Me._columnAnagrafica_BancaCAB.ExtendedProperties.Add("Generator_UserColumnName", "Anagrafica.BancaCAB")
            MyBase.Columns.Add(Me._columnAnagrafica_BancaCAB)
            Me._columnAnagrafica_BancaNome = New Global.System.Data.DataColumn("Anagrafica.BancaNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAnagrafica_BancaNome.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAnagrafica_BancaNome")
            Me._columnAnagrafica_BancaNome.ExtendedProperties.Add("Generator_UserColumnName", "Anagrafica.BancaNome")
            MyBase.Columns.Add(Me._columnAnagrafica_BancaNome)
            Me._columnAnagrafica_CAP = New Global.System.Data.DataColumn("Anagrafica.CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAnagrafica_CAP.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAnagrafica_CAP")
            Me._columnAnagrafica_CAP.ExtendedProperties.Add("Generator_UserColumnName", "Anagrafica.CAP")
            MyBase.Columns.Add(Me._columnAnagrafica_CAP)
            Me._columnAnagrafica_Indirizzo = New Global.System.Data.DataColumn("Anagrafica.Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAnagrafica_Indirizzo.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAnagrafica_Indirizzo")
            Me._columnAnagrafica_Indirizzo.ExtendedProperties.Add("Generator_UserColumnName", "Anagrafica.Indirizzo")
            MyBase.Columns.Add(Me._columnAnagrafica_Indirizzo)
            Me._columnAnagrafica_Località = New Global.System.Data.DataColumn("Anagrafica.Località", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAnagrafica_Località.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAnagrafica_Località")
            Me._columnAnagrafica_Località.ExtendedProperties.Add("Generator_UserColumnName", "Anagrafica.Località")
            MyBase.Columns.Add(Me._columnAnagrafica_Località)
            Me._columnAnagrafica_Provincia = New Global.System.Data.DataColumn("Anagrafica.Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAnagrafica_Provincia.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAnagrafica_Provincia")
            Me._columnAnagrafica_Provincia.ExtendedProperties.Add("Generator_UserColumnName", "Anagrafica.Provincia")
            MyBase.Columns.Add(Me._columnAnagrafica_Provincia)
            Me._columnAnagrafica_CodiceFiscale = New Global.System.Data.DataColumn("Anagrafica.CodiceFiscale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAnagrafica_CodiceFiscale.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAnagrafica_CodiceFiscale")
            Me._columnAnagrafica_CodiceFiscale.ExtendedProperties.Add("Generator_UserColumnName", "Anagrafica.CodiceFiscale")
            MyBase.Columns.Add(Me._columnAnagrafica_CodiceFiscale)
            Me._columnAnagrafica_PartitaIVA = New Global.System.Data.DataColumn("Anagrafica.PartitaIVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAnagrafica_PartitaIVA.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAnagrafica_PartitaIVA")
            Me._columnAnagrafica_PartitaIVA.ExtendedProperties.Add("Generator_UserColumnName", "Anagrafica.PartitaIVA")
            MyBase.Columns.Add(Me._columnAnagrafica_PartitaIVA)
            Me._columnAnagrafica_RagioneSociale1 = New Global.System.Data.DataColumn("Anagrafica.RagioneSociale1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAnagrafica_RagioneSociale1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAnagrafica_RagioneSociale1")
            Me._columnAnagrafica_RagioneSociale1.ExtendedProperties.Add("Generator_UserColumnName", "Anagrafica.RagioneSociale1")
            MyBase.Columns.Add(Me._columnAnagrafica_RagioneSociale1)
            Me._columnAnagrafica_RagioneSociale2 = New Global.System.Data.DataColumn("Anagrafica.RagioneSociale2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAnagrafica_RagioneSociale2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAnagrafica_RagioneSociale2")
            Me._columnAnagrafica_RagioneSociale2.ExtendedProperties.Add("Generator_UserColumnName", "Anagrafica.RagioneSociale2")
            MyBase.Columns.Add(Me._columnAnagrafica_RagioneSociale2)
            Me.columnDocumentoNumero = New Global.System.Data.DataColumn("DocumentoNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoNumero)
            Me.columnPartitaAnno = New Global.System.Data.DataColumn("PartitaAnno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartitaAnno)
            Me.columnPartitaNumero = New Global.System.Data.DataColumn("PartitaNumero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartitaNumero)
            Me._columnAnagrafica_Conto = New Global.System.Data.DataColumn("Anagrafica.Conto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAnagrafica_Conto.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAnagrafica_Conto")
            Me._columnAnagrafica_Conto.ExtendedProperties.Add("Generator_UserColumnName", "Anagrafica.Conto")
            MyBase.Columns.Add(Me._columnAnagrafica_Conto)
            Me.columnConto = New Global.System.Data.DataColumn("Conto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, false))
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnNome.ReadOnly = true
            Me._columnAnagrafica_BancaABI.ReadOnly = true
            Me._columnAnagrafica_BancaCC.ReadOnly = true
            Me._columnAnagrafica_BancaCAB.ReadOnly = true
            Me._columnAnagrafica_BancaNome.ReadOnly = true
            Me._columnAnagrafica_CAP.ReadOnly = true
            Me._columnAnagrafica_Indirizzo.ReadOnly = true
            Me._columnAnagrafica_Località.ReadOnly = true
            Me._columnAnagrafica_Provincia.ReadOnly = true
            Me._columnAnagrafica_CodiceFiscale.ReadOnly = true
            Me._columnAnagrafica_PartitaIVA.ReadOnly = true
            Me._columnAnagrafica_RagioneSociale1.ReadOnly = true
            Me._columnAnagrafica_RagioneSociale2.ReadOnly = true
            Me._columnAnagrafica_Conto.ReadOnly = true
            Me.columnConto.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDettagliDistintaRiBaRow() As DettagliDistintaRiBaRow
            Return CType(Me.NewRow,DettagliDistintaRiBaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DettagliDistintaRiBaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DettagliDistintaRiBaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitExpressions()
            Me.NomeColumn.Expression = "parent(fk_modalitàpagamento_dettaglidistintariba).nome"
            Me._Anagrafica_BancaABIColumn.Expression = "iif(isnull(iddocumento,0) = 0,parent(fk_anagrafiche_dettaglidistintariba).Bancaab"& _ 
                "i,parent(fk_documenti_dettaglidistintariba).Bancaabi)"
            Me._Anagrafica_BancaCCColumn.Expression = "iif(isnull(iddocumento,0) = 0,parent(fk_anagrafiche_dettaglidistintariba).Bancacc"& _ 
                ",parent(fk_documenti_dettaglidistintariba).Bancacc)"
            Me._Anagrafica_BancaCABColumn.Expression = "iif(isnull(iddocumento,0) = 0,parent(fk_anagrafiche_dettaglidistintariba).Bancacab"& _ 
                ",parent(fk_documenti_dettaglidistintariba).Bancacab)"
            Me._Anagrafica_BancaNomeColumn.Expression = "iif(isnull(iddocumento,0) = 0,parent(fk_anagrafiche_dettaglidistintariba).Bancanome"& _ 
                ",parent(fk_documenti_dettaglidistintariba).Bancanome)"
            Me._Anagrafica_CAPColumn.Expression = "parent(fk_anagrafiche_dettaglidistintariba).cap"
            Me._Anagrafica_IndirizzoColumn.Expression = "parent(fk_anagrafiche_dettaglidistintariba).indirizzo"
            Me._Anagrafica_LocalitàColumn.Expression = "parent(fk_anagrafiche_dettaglidistintariba).località"
            Me._Anagrafica_ProvinciaColumn.Expression = "parent(fk_anagrafiche_dettaglidistintariba).provincia"
            Me._Anagrafica_CodiceFiscaleColumn.Expression = "parent(fk_anagrafiche_dettaglidistintariba).codicefiscale"
            Me._Anagrafica_PartitaIVAColumn.Expression = "parent(fk_anagrafiche_dettaglidistintariba).partitaiva"
            Me._Anagrafica_RagioneSociale1Column.Expression = "parent(fk_anagrafiche_dettaglidistintariba).ragionesociale1"
            Me._Anagrafica_RagioneSociale2Column.Expression = "parent(fk_anagrafiche_dettaglidistintariba).ragionesociale2"
            Me._Anagrafica_ContoColumn.Expression = "parent(fk_anagrafiche_dettaglidistintariba).contocliente"
            Me.ContoColumn.Expression = "parent(fk_anagrafiche_dettaglidistintariba).contoclientenonesteso"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DettagliDistintaRiBaRowChangedEvent) Is Nothing) Then
                RaiseEvent DettagliDistintaRiBaRowChanged(Me, New DettagliDistintaRiBaRowChangeEvent(CType(e.Row,DettagliDistintaRiBaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DettagliDistintaRiBaRowChangingEvent) Is Nothing) Then
                RaiseEvent DettagliDistintaRiBaRowChanging(Me, New DettagliDistintaRiBaRowChangeEvent(CType(e.Row,DettagliDistintaRiBaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DettagliDistintaRiBaRowDeletedEvent) Is Nothing) Then
                RaiseEvent DettagliDistintaRiBaRowDeleted(Me, New DettagliDistintaRiBaRowChangeEvent(CType(e.Row,DettagliDistintaRiBaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DettagliDistintaRiBaRowDeletingEvent) Is Nothing) Then
                RaiseEvent DettagliDistintaRiBaRowDeleting(Me, New DettagliDistintaRiBaRowChangeEvent(CType(e.Row,DettagliDistintaRiBaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDettagliDistintaRiBaRow(ByVal row As DettagliDistintaRiBaRow)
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
            attribute2.FixedValue = "DettagliDistintaRiBaDataTable"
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
    Partial Public Class DettagliAccorpatiDistintaRiBaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DettagliAccorpatiDistintaRiBaRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnIdDistinta As Global.System.Data.DataColumn
        
        Private columnIdAnagrafica As Global.System.Data.DataColumn
        
        Private columnIdModalitàPagamento As Global.System.Data.DataColumn
        
        Private columnIdDocumento As Global.System.Data.DataColumn
        
        Private columnIntestazione As Global.System.Data.DataColumn
        
        Private columnDataScadenza As Global.System.Data.DataColumn
        
        Private columnImporto As Global.System.Data.DataColumn
        
        Private columnAccorpamento As Global.System.Data.DataColumn
        
        Private columnDocumentoNumeroParteNumerica As Global.System.Data.DataColumn
        
        Private columnDocumentoNumeroParteTesto As Global.System.Data.DataColumn
        
        Private columnDocumentoData As Global.System.Data.DataColumn
        
        Private columnDataPagamento As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnNome As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private _columnAnagrafica_BancaABI As Global.System.Data.DataColumn
        
        Private _columnAnagrafica_BancaCC As Global.System.Data.DataColumn
        
        Private _columnAnagrafica_BancaCAB As Global.System.Data.DataColumn
        
        Private _columnAnagrafica_BancaNome As Global.System.Data.DataColumn
        
        Private _columnAnagrafica_CAP As Global.System.Data.DataColumn
        
        Private _columnAnagrafica_Indirizzo As Global.System.Data.DataColumn
        
        Private _columnAnagrafica_Località As Global.System.Data.DataColumn
        
        Private _columnAnagrafica_Provincia As Global.System.Data.DataColumn
        
        Private _columnAnagrafica_CodiceFiscale As Global.System.Data.DataColumn
        
        Private _columnAnagrafica_PartitaIVA As Global.System.Data.DataColumn
        
        Private _columnAnagrafica_RagioneSociale1 As Global.System.Data.DataColumn
        
        Private _columnAnagrafica_RagioneSociale2 As Global.System.Data.DataColumn
        
        Private columnDocumentoNumero As Global.System.Data.DataColumn
        
        Private columnPartitaAnno As Global.System.Data.DataColumn
        
        Private columnPartitaNumero As Global.System.Data.DataColumn
        
        Private _columnAnagrafica_Conto As Global.System.Data.DataColumn
        
        Private columnConto As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "DettagliAccorpatiDistintaRiBa"
            Me.BeginInit
            Me.InitClass
            If initExpressions Then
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
        Public ReadOnly Property IdDistintaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdDistinta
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
        Public ReadOnly Property IdModalitàPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdModalitàPagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IntestazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntestazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataScadenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataScadenza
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccorpamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccorpamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentoNumeroParteNumericaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoNumeroParteNumerica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentoNumeroParteTestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoNumeroParteTesto
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DettagliAccorpatiDistintaRiBaRowChanging As DettagliAccorpatiDistintaRiBaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DettagliAccorpatiDistintaRiBaRowChanged As DettagliAccorpatiDistintaRiBaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DettagliAccorpatiDistintaRiBaRowDeleting As DettagliAccorpatiDistintaRiBaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DettagliAccorpatiDistintaRiBaRowDeleted As DettagliAccorpatiDistintaRiBaRowChangeEventHandler
        
    End Class
    
End Class
