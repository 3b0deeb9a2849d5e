Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DettagliAccorpatiDistintaRiBaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DettagliAccorpatiDistintaRiBaRow)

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
        Public Function NewDettagliAccorpatiDistintaRiBaRow() As DettagliAccorpatiDistintaRiBaRow
            Return CType(Me.NewRow,DettagliAccorpatiDistintaRiBaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DettagliAccorpatiDistintaRiBaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DettagliAccorpatiDistintaRiBaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitExpressions()
            Me.NomeColumn.Expression = "parent(fk_modalitàpagamento_dettagliaccorpatidistintariba).nome"
            Me._Anagrafica_BancaABIColumn.Expression = "iif(isnull(iddocumento,0) = 0,parent(fk_anagrafiche_dettagliaccorpatidistintaria"& _ 
                "ba).Bancaabi,parent(fk_documenti_dettagliaccorpatidistintariba).Bancaabi)"
            Me._Anagrafica_BancaCCColumn.Expression = "iif(isnull(iddocumento,0) = 0,parent(fk_anagrafiche_dettagliaccorpatidistintaria"& _ 
                "ba).Bancacc,parent(fk_documenti_dettagliaccorpatidistintariba).Bancacc)"
            Me._Anagrafica_BancaCABColumn.Expression = "iif(isnull(iddocumento,0) = 0,parent(fk_anagrafiche_dettagliaccorpatidistintaria"& _ 
                "ba).Bancacab,parent(fk_documenti_dettagliaccorpatidistintariba).Bancacab)"
            Me._Anagrafica_BancaNomeColumn.Expression = "iif(isnull(iddocumento,0) = 0,parent(fk_anagrafiche_dettagliaccorpatidistintaria"& _ 
                "ba).Bancanome,parent(fk_documenti_dettagliaccorpatidistintariba).Bancanome)"
            Me._Anagrafica_CAPColumn.Expression = "parent(fk_anagrafiche_dettagliaccorpatidistintariba).cap"
            Me._Anagrafica_IndirizzoColumn.Expression = "parent(fk_anagrafiche_dettagliaccorpatidistintariba).indirizzo"
            Me._Anagrafica_LocalitàColumn.Expression = "parent(fk_anagrafiche_dettagliaccorpatidistintariba).località"
            Me._Anagrafica_ProvinciaColumn.Expression = "parent(fk_anagrafiche_dettagliaccorpatidistintariba).provincia"
            Me._Anagrafica_CodiceFiscaleColumn.Expression = "parent(fk_anagrafiche_dettagliaccorpatidistintariba).codicefiscale"
            Me._Anagrafica_PartitaIVAColumn.Expression = "parent(fk_anagrafiche_dettagliaccorpatidistintariba).partitaiva"
            Me._Anagrafica_RagioneSociale1Column.Expression = "parent(fk_anagrafiche_dettagliaccorpatidistintariba).ragionesociale1"
            Me._Anagrafica_RagioneSociale2Column.Expression = "parent(fk_anagrafiche_dettagliaccorpatidistintariba).ragionesociale2"
            Me._Anagrafica_ContoColumn.Expression = "parent(fk_anagrafiche_dettagliaccorpatidistintariba).contocliente"
            Me.ContoColumn.Expression = "parent(fk_anagrafiche_dettagliaccorpatidistintariba).contoclientenonesteso"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DettagliAccorpatiDistintaRiBaRowChanged(Me, New DettagliAccorpatiDistintaRiBaRowChangeEvent(CType(e.Row,DettagliAccorpatiDistintaRiBaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DettagliAccorpatiDistintaRiBaRowChanging(Me, New DettagliAccorpatiDistintaRiBaRowChangeEvent(CType(e.Row,DettagliAccorpatiDistintaRiBaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DettagliAccorpatiDistintaRiBaRowDeleted(Me, New DettagliAccorpatiDistintaRiBaRowChangeEvent(CType(e.Row,DettagliAccorpatiDistintaRiBaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DettagliAccorpatiDistintaRiBaRowDeleting(Me, New DettagliAccorpatiDistintaRiBaRowChangeEvent(CType(e.Row,DettagliAccorpatiDistintaRiBaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDettagliAccorpatiDistintaRiBaRow(ByVal row As DettagliAccorpatiDistintaRiBaRow)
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
            attribute2.FixedValue = "DettagliAccorpatiDistintaRiBaDataTable"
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
    Partial Public Class ArticoliDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArticoliRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnIdCategoria As Global.System.Data.DataColumn
        
        Private columnIdGruppo As Global.System.Data.DataColumn
        
        Private columnIdCausaleIVA As Global.System.Data.DataColumn
        
        Private columnIdTaglia As Global.System.Data.DataColumn
        
        Private columnIdMarca As Global.System.Data.DataColumn
        
        Private columnIdProduttore As Global.System.Data.DataColumn
        
        Private columnIdReparto As Global.System.Data.DataColumn
        
        Private columnIdContoVendita As Global.System.Data.DataColumn
        
        Private columnIdContoAcquisto As Global.System.Data.DataColumn
        
        Private columnCodice As Global.System.Data.DataColumn
        
        Private columnCodiceFornitore As Global.System.Data.DataColumn
        
        Private columnCodiceProduttore As Global.System.Data.DataColumn
        
        Private columnContesto As Global.System.Data.DataColumn
        
        Private columnGestione As Global.System.Data.DataColumn
        
        Private columnBarcode As Global.System.Data.DataColumn
        
        Private columnNome As Global.System.Data.DataColumn
        
        Private columnNomeBreve As Global.System.Data.DataColumn
        
        Private columnDataInserimento As Global.System.Data.DataColumn
        
        Private columnCostoUltimo As Global.System.Data.DataColumn
        
        Private columnCostoMedio As Global.System.Data.DataColumn
        
        Private columnPdf As Global.System.Data.DataColumn
        
        Private columnImmagine As Global.System.Data.DataColumn
        
        Private columnUMMovimenti As Global.System.Data.DataColumn
        
        Private columnUMInventario As Global.System.Data.DataColumn
        
        Private columnIsUMIntera As Global.System.Data.DataColumn
        
        Private columnUMFattoreConversione As Global.System.Data.DataColumn
        
        Private columnIsComposto As Global.System.Data.DataColumn
        
        Private columnIsInternet As Global.System.Data.DataColumn
        
        Private columnIsAttivo As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnNomeCategoria As Global.System.Data.DataColumn
        
        Private columnNomeGruppo As Global.System.Data.DataColumn
        
        Private columnNomeMarca As Global.System.Data.DataColumn
        
        Private columnNomeProduttore As Global.System.Data.DataColumn
        
        Private columnGiacenza As Global.System.Data.DataColumn
        
        Private columnDisponibili As Global.System.Data.DataColumn
        
        Private columnTimeStamp As Global.System.Data.DataColumn
        
        Private columnContoVendita As Global.System.Data.DataColumn
        
        Private columnContoAquisto As Global.System.Data.DataColumn
        
        Private columnImpegnati As Global.System.Data.DataColumn
        
        Private columnOrdinati As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ArticoliRowChanging As ArticoliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ArticoliRowChanged As ArticoliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ArticoliRowDeleting As ArticoliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ArticoliRowDeleted As ArticoliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "Articoli"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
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
        Public ReadOnly Property IdCategoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCategoria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdGruppoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdGruppo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdCausaleIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCausaleIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdTagliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdTaglia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdMarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdMarca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdProduttoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdProduttore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdRepartoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdReparto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdContoVenditaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdContoVendita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdContoAcquistoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdContoAcquisto
            End Get
        End Property
        
    End Class
    
End Class
