Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CastellettoIVADataTable
        Inherits Global.System.Data.TypedTableBase(Of CastellettoIVARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCastellettoIVARow(ByVal parentRegistrazioniContabiliRowByFK_RegistrazioniContabili_CastellettoIVA As RegistrazioniContabiliRow, ByVal parentCausaliIVARowByFK_CausaliIVA_CastellettoIVA As CausaliIVARow, ByVal parentRegistriIVARowByFK_RegistriIVA_CastellettoIVA As RegistriIVARow, ByVal Imponibile As Double, ByVal Imposta As Double, ByVal Detraibile As Double, ByVal NonDetraibile As Double, ByVal Totale As Double, ByVal SegnoIVA As Short, ByVal DataRegistrazione As Date, ByVal DataDocumento As Date, ByVal NumeroDocumentoParteNumerica As Integer, ByVal NumeroDocumentoParteTesto As String, ByVal Protocollo As Integer, ByVal CausaleIVACodice As String, ByVal CausaleIVADescrizione As String, ByVal CausaleIVAAliquota As Double, ByVal IsCEE As Boolean, ByVal ImponibileSegnato As Double, ByVal ImpostaSegnata As Double, ByVal TotaleSegnato As Double, ByVal DetraibileSegnato As Double, ByVal NonDetraibileSegnato As Double, ByVal TimeStamp As Date, ByVal RegistroIVANome As String, ByVal RagioneSociale As String, ByVal IsCausaleIVASplitPayment As Boolean, ByVal DataCompetenza As Date) As CastellettoIVARow
            Dim rowCastellettoIVARow As CastellettoIVARow = CType(Me.NewRow,CastellettoIVARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Imponibile, Imposta, Detraibile, NonDetraibile, Totale, SegnoIVA, DataRegistrazione, DataDocumento, NumeroDocumentoParteNumerica, NumeroDocumentoParteTesto, Protocollo, CausaleIVACodice, CausaleIVADescrizione, CausaleIVAAliquota, IsCEE, ImponibileSegnato, ImpostaSegnata, TotaleSegnato, DetraibileSegnato, NonDetraibileSegnato, TimeStamp, RegistroIVANome, RagioneSociale, IsCausaleIVASplitPayment, DataCompetenza}
            If (Not (parentRegistrazioniContabiliRowByFK_RegistrazioniContabili_CastellettoIVA) Is Nothing) Then
                columnValuesArray(1) = parentRegistrazioniContabiliRowByFK_RegistrazioniContabili_CastellettoIVA(0)
            End If
            If (Not (parentCausaliIVARowByFK_CausaliIVA_CastellettoIVA) Is Nothing) Then
                columnValuesArray(2) = parentCausaliIVARowByFK_CausaliIVA_CastellettoIVA(0)
            End If
            If (Not (parentRegistriIVARowByFK_RegistriIVA_CastellettoIVA) Is Nothing) Then
                columnValuesArray(3) = parentRegistriIVARowByFK_RegistriIVA_CastellettoIVA(0)
            End If
            rowCastellettoIVARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCastellettoIVARow)
            Return rowCastellettoIVARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCastellettoIVARow(ByVal parentRegistrazioniContabiliRowByFK_RegistrazioniContabili_CastellettoIVA As RegistrazioniContabiliRow, ByVal parentCausaliIVARowByFK_CausaliIVA_CastellettoIVA As CausaliIVARow, ByVal parentRegistriIVARowByFK_RegistriIVA_CastellettoIVA As RegistriIVARow, ByVal Imponibile As Double, ByVal Imposta As Double, ByVal Detraibile As Double, ByVal NonDetraibile As Double, ByVal TimeStamp As Date) As CastellettoIVARow
            Dim rowCastellettoIVARow As CastellettoIVARow = CType(Me.NewRow,CastellettoIVARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Imponibile, Imposta, Detraibile, NonDetraibile, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, TimeStamp, Nothing, Nothing, Nothing, Nothing}
            If (Not (parentRegistrazioniContabiliRowByFK_RegistrazioniContabili_CastellettoIVA) Is Nothing) Then
                columnValuesArray(1) = parentRegistrazioniContabiliRowByFK_RegistrazioniContabili_CastellettoIVA(0)
            End If
            If (Not (parentCausaliIVARowByFK_CausaliIVA_CastellettoIVA) Is Nothing) Then
                columnValuesArray(2) = parentCausaliIVARowByFK_CausaliIVA_CastellettoIVA(0)
            End If
            If (Not (parentRegistriIVARowByFK_RegistriIVA_CastellettoIVA) Is Nothing) Then
                columnValuesArray(3) = parentRegistriIVARowByFK_RegistriIVA_CastellettoIVA(0)
            End If
            rowCastellettoIVARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCastellettoIVARow)
            Return rowCastellettoIVARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As CastellettoIVARow
            Return CType(Me.Rows.Find(New Object() {Id}),CastellettoIVARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CastellettoIVADataTable = CType(MyBase.Clone,CastellettoIVADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CastellettoIVADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdRegistrazioneContabile = MyBase.Columns("IdRegistrazioneContabile")
            Me.columnIdCausaleIVA = MyBase.Columns("IdCausaleIVA")
            Me.columnIdRegistroIVA = MyBase.Columns("IdRegistroIVA")
            Me.columnImponibile = MyBase.Columns("Imponibile")
            Me.columnImposta = MyBase.Columns("Imposta")
            Me.columnDetraibile = MyBase.Columns("Detraibile")
            Me.columnNonDetraibile = MyBase.Columns("NonDetraibile")
            Me.columnTotale = MyBase.Columns("Totale")
            Me.columnSegnoIVA = MyBase.Columns("SegnoIVA")
            Me.columnDataRegistrazione = MyBase.Columns("DataRegistrazione")
            Me.columnDataDocumento = MyBase.Columns("DataDocumento")
            Me.columnNumeroDocumentoParteNumerica = MyBase.Columns("NumeroDocumentoParteNumerica")
            Me.columnNumeroDocumentoParteTesto = MyBase.Columns("NumeroDocumentoParteTesto")
            Me.columnProtocollo = MyBase.Columns("Protocollo")
            Me.columnCausaleIVACodice = MyBase.Columns("CausaleIVACodice")
            Me.columnCausaleIVADescrizione = MyBase.Columns("CausaleIVADescrizione")
            Me.columnCausaleIVAAliquota = MyBase.Columns("CausaleIVAAliquota")
            Me.columnIsCEE = MyBase.Columns("IsCEE")
            Me.columnImponibileSegnato = MyBase.Columns("ImponibileSegnato")
            Me.columnImpostaSegnata = MyBase.Columns("ImpostaSegnata")
            Me.columnTotaleSegnato = MyBase.Columns("TotaleSegnato")
            Me.columnDetraibileSegnato = MyBase.Columns("DetraibileSegnato")
            Me.columnNonDetraibileSegnato = MyBase.Columns("NonDetraibileSegnato")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnRegistroIVANome = MyBase.Columns("RegistroIVANome")
            Me.columnRagioneSociale = MyBase.Columns("RagioneSociale")
            Me.columnIsCausaleIVASplitPayment = MyBase.Columns("IsCausaleIVASplitPayment")
            Me.columnDataCompetenza = MyBase.Columns("DataCompetenza")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdRegistrazioneContabile = New Global.System.Data.DataColumn("IdRegistrazioneContabile", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdRegistrazioneContabile)
            Me.columnIdCausaleIVA = New Global.System.Data.DataColumn("IdCausaleIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCausaleIVA)
            Me.columnIdRegistroIVA = New Global.System.Data.DataColumn("IdRegistroIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdRegistroIVA)
            Me.columnImponibile = New Global.System.Data.DataColumn("Imponibile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImponibile)
            Me.columnImposta = New Global.System.Data.DataColumn("Imposta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImposta)
            Me.columnDetraibile = New Global.System.Data.DataColumn("Detraibile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetraibile)
            Me.columnNonDetraibile = New Global.System.Data.DataColumn("NonDetraibile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonDetraibile)
            Me.columnTotale = New Global.System.Data.DataColumn("Totale", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotale)
            Me.columnSegnoIVA = New Global.System.Data.DataColumn("SegnoIVA", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSegnoIVA)
            Me.columnDataRegistrazione = New Global.System.Data.DataColumn("DataRegistrazione", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataRegistrazione)
            Me.columnDataDocumento = New Global.System.Data.DataColumn("DataDocumento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataDocumento)
            Me.columnNumeroDocumentoParteNumerica = New Global.System.Data.DataColumn("NumeroDocumentoParteNumerica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDocumentoParteNumerica)
            Me.columnNumeroDocumentoParteTesto = New Global.System.Data.DataColumn("NumeroDocumentoParteTesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDocumentoParteTesto)
            Me.columnProtocollo = New Global.System.Data.DataColumn("Protocollo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtocollo)
            Me.columnCausaleIVACodice = New Global.System.Data.DataColumn("CausaleIVACodice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausaleIVACodice)
            Me.columnCausaleIVADescrizione = New Global.System.Data.DataColumn("CausaleIVADescrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausaleIVADescrizione)
            Me.columnCausaleIVAAliquota = New Global.System.Data.DataColumn("CausaleIVAAliquota", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausaleIVAAliquota)
            Me.columnIsCEE = New Global.System.Data.DataColumn("IsCEE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCEE)
            Me.columnImponibileSegnato = New Global.System.Data.DataColumn("ImponibileSegnato", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImponibileSegnato)
            Me.columnImpostaSegnata = New Global.System.Data.DataColumn("ImpostaSegnata", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpostaSegnata)
            Me.columnTotaleSegnato = New Global.System.Data.DataColumn("TotaleSegnato", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleSegnato)
            Me.columnDetraibileSegnato = New Global.System.Data.DataColumn("DetraibileSegnato", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetraibileSegnato)
            Me.columnNonDetraibileSegnato = New Global.System.Data.DataColumn("NonDetraibileSegnato", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonDetraibileSegnato)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnRegistroIVANome = New Global.System.Data.DataColumn("RegistroIVANome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistroIVANome)
            Me.columnRagioneSociale = New Global.System.Data.DataColumn("RagioneSociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale)
            Me.columnIsCausaleIVASplitPayment = New Global.System.Data.DataColumn("IsCausaleIVASplitPayment", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCausaleIVASplitPayment)
            Me.columnDataCompetenza = New Global.System.Data.DataColumn("DataCompetenza", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCompetenza)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnImponibile.DefaultValue = CType(0R,Double)
            Me.columnImposta.DefaultValue = CType(0R,Double)
            Me.columnDetraibile.DefaultValue = CType(0R,Double)
            Me.columnNonDetraibile.DefaultValue = CType(0R,Double)
            Me.columnTotale.ReadOnly = true
            Me.columnSegnoIVA.ReadOnly = true
            Me.columnDataRegistrazione.ReadOnly = true
            Me.columnDataDocumento.ReadOnly = true
            Me.columnNumeroDocumentoParteNumerica.ReadOnly = true
            Me.columnNumeroDocumentoParteTesto.ReadOnly = true
            Me.columnProtocollo.ReadOnly = true
            Me.columnCausaleIVACodice.ReadOnly = true
            Me.columnCausaleIVADescrizione.ReadOnly = true
            Me.columnCausaleIVAAliquota.ReadOnly = true
            Me.columnIsCEE.ReadOnly = true
            Me.columnImponibileSegnato.ReadOnly = true
            Me.columnImpostaSegnata.ReadOnly = true
            Me.columnTotaleSegnato.ReadOnly = true
            Me.columnDetraibileSegnato.ReadOnly = true
            Me.columnNonDetraibileSegnato.ReadOnly = true
            Me.columnTimeStamp.ReadOnly = true
            Me.columnRegistroIVANome.ReadOnly = true
            Me.columnRagioneSociale.ReadOnly = true
            Me.columnIsCausaleIVASplitPayment.ReadOnly = true
            Me.columnDataCompetenza.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewCastellettoIVARow() As CastellettoIVARow
            Return CType(Me.NewRow,CastellettoIVARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CastellettoIVARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CastellettoIVARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitExpressions()
            Me.TotaleColumn.Expression = "Imponibile+Imposta"
            Me.SegnoIVAColumn.Expression = "Parent(FK_RegistrazioniContabili_CastellettoIVA).SegnoIVA"
            Me.DataRegistrazioneColumn.Expression = "Parent(FK_RegistrazioniContabili_CastellettoIVA).Data"
            Me.DataDocumentoColumn.Expression = "Parent(FK_RegistrazioniContabili_CastellettoIVA).DocumentoData"
            Me.NumeroDocumentoParteNumericaColumn.Expression = "Parent(FK_RegistrazioniContabili_CastellettoIVA).DocumentoNumeroParteNumerica"
            Me.NumeroDocumentoParteTestoColumn.Expression = "Parent(FK_RegistrazioniContabili_CastellettoIVA).DocumentoNumeroParteTesto"
            Me.ProtocolloColumn.Expression = "Parent(FK_RegistrazioniContabili_CastellettoIVA).Protocollo"
            Me.CausaleIVACodiceColumn.Expression = "Parent(FK_CausaliIVA_CastellettoIVA).Codice"
            Me.CausaleIVADescrizioneColumn.Expression = "Parent(FK_CausaliIVA_CastellettoIVA).Nome"
            Me.CausaleIVAAliquotaColumn.Expression = "Parent(FK_CausaliIVA_CastellettoIVA).Aliquota"
            Me.IsCEEColumn.Expression = "Parent(FK_RegistriIVA_CastellettoIVA).IsIntracomunitaria"
            Me.ImponibileSegnatoColumn.Expression = "SegnoIVA*Imponibile"
            Me.ImpostaSegnataColumn.Expression = "SegnoIVA*Imposta"
            Me.TotaleSegnatoColumn.Expression = "SegnoIVA*Totale"
            Me.DetraibileSegnatoColumn.Expression = "SegnoIVA*Detraibile"
            Me.NonDetraibileSegnatoColumn.Expression = "SegnoIVA*NonDetraibile"
            Me.RegistroIVANomeColumn.Expression = "parent(fk_registriiva_castellettoiva).nome"
            Me.RagioneSocialeColumn.Expression = "parent(fk_registrazionicontabili_castellettoiva).ragionesociale"
            Me.IsCausaleIVASplitPaymentColumn.Expression = "Parent(FK_CausaliIVA_CastellettoIVA).IsSplitPayment"
            Me.DataCompetenzaColumn.Expression = "Parent(FK_RegistrazioniContabili_CastellettoIVA).DataCompetenza"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CastellettoIVARowChanged(Me, New CastellettoIVARowChangeEvent(CType(e.Row,CastellettoIVARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CastellettoIVARowChanging(Me, New CastellettoIVARowChangeEvent(CType(e.Row,CastellettoIVARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CastellettoIVARowDeleted(Me, New CastellettoIVARowChangeEvent(CType(e.Row,CastellettoIVARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CastellettoIVARowDeleting(Me, New CastellettoIVARowChangeEvent(CType(e.Row,CastellettoIVARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveCastellettoIVARow(ByVal row As CastellettoIVARow)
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
            attribute2.FixedValue = "CastellettoIVADataTable"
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
    Partial Public Class CategorieMerceologicheDataTable
        Inherits Global.System.Data.TypedTableBase(Of CategorieMerceologicheRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnNome As Global.System.Data.DataColumn
        
        Private columnTimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CategorieMerceologiche"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CategorieMerceologicheRow
            Get
                Return CType(Me.Rows(index),CategorieMerceologicheRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CategorieMerceologicheRowChanging As CategorieMerceologicheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CategorieMerceologicheRowChanged As CategorieMerceologicheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CategorieMerceologicheRowDeleting As CategorieMerceologicheRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CategorieMerceologicheRowDeleted As CategorieMerceologicheRowChangeEventHandler
        
    End Class
    
End Class
