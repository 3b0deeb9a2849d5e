Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DistinteRiBaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DistinteRiBaRow)
        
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
            attribute2.FixedValue = "DistinteRiBaDataTable"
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
    Partial Public Class DocumentiDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocumentiRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnIdAnagrafica As Global.System.Data.DataColumn
        
        Private columnIdCausaleDocumento As Global.System.Data.DataColumn
        
        Private columnIdAgente As Global.System.Data.DataColumn
        
        Private columnIdPagamento As Global.System.Data.DataColumn
        
        Private columnIdVettore As Global.System.Data.DataColumn
        
        Private columnIdIVACassaPrevidenziale As Global.System.Data.DataColumn
        
        Private columnIdDestinazione As Global.System.Data.DataColumn
        
        Private columnIdModello As Global.System.Data.DataColumn
        
        Private columnIdValuta As Global.System.Data.DataColumn
        
        Private columnIdCausaleMagazzino As Global.System.Data.DataColumn
        
        Private columnIdIVA1 As Global.System.Data.DataColumn
        
        Private columnIdIVA2 As Global.System.Data.DataColumn
        
        Private columnIdIVA3 As Global.System.Data.DataColumn
        
        Private columnIdIVA4 As Global.System.Data.DataColumn
        
        Private columnIdTipoDocumento As Global.System.Data.DataColumn
        
        Private columnIsDestinazioneDiversa As Global.System.Data.DataColumn
        
        Private columnIsIVAEsclusa As Global.System.Data.DataColumn
        
        Private columnIsRitenutaIncludeCassaPrevidenziale As Global.System.Data.DataColumn
        
        Private columnClasse As Global.System.Data.DataColumn
        
        Private columnContatto As Global.System.Data.DataColumn
        
        Private columnNumeroParteTesto As Global.System.Data.DataColumn
        
        Private columnNumeroParteNumerica As Global.System.Data.DataColumn
        
        Private columnData As Global.System.Data.DataColumn
        
        Private columnStato As Global.System.Data.DataColumn
        
        Private columnDataValidità As Global.System.Data.DataColumn
        
        Private columnDataInizioScadenze As Global.System.Data.DataColumn
        
        Private columnBancaNome As Global.System.Data.DataColumn
        
        Private columnBancaABI As Global.System.Data.DataColumn
        
        Private columnBancaCAB As Global.System.Data.DataColumn
        
        Private columnBancaCC As Global.System.Data.DataColumn
        
        Private columnBancaCIN As Global.System.Data.DataColumn
        
        Private columnBancaCINEUR As Global.System.Data.DataColumn
        
        Private columnBancaCINPaese As Global.System.Data.DataColumn
        
        Private columnBancaIBAN As Global.System.Data.DataColumn
        
        Private columnColli As Global.System.Data.DataColumn
        
        Private columnPeso As Global.System.Data.DataColumn
        
        Private columnPesoUM As Global.System.Data.DataColumn
        
        Private columnDataTrasporto As Global.System.Data.DataColumn
        
        Private columnOraTrasporto As Global.System.Data.DataColumn
        
        Private columnPorto As Global.System.Data.DataColumn
        
        Private columnMezzoTrasporto As Global.System.Data.DataColumn
        
        Private columnAspettoBeni As Global.System.Data.DataColumn
        
        Private columnAutistaNome As Global.System.Data.DataColumn
        
        Private columnAutistaPatente As Global.System.Data.DataColumn
        
        Private columnAutistaTarga As Global.System.Data.DataColumn
        
        Private columnSconto As Global.System.Data.DataColumn
        
        Private columnScontoIncondizionato As Global.System.Data.DataColumn
        
        Private columnAbbuono As Global.System.Data.DataColumn
        
        Private columnRitenutaAcconto As Global.System.Data.DataColumn
        
        Private columnEnasarcoPercentuale As Global.System.Data.DataColumn
        
        Private columnEnasarcoImporto As Global.System.Data.DataColumn
        
        Private columnRitenutaAccontoSuImponibile As Global.System.Data.DataColumn
        
        Private columnCambio As Global.System.Data.DataColumn
        
        Private columnCassaPrevidenzialeNome As Global.System.Data.DataColumn
        
        Private columnCassaPrevidenziale As Global.System.Data.DataColumn
        
        Private columnPdf As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnScontoPagamento As Global.System.Data.DataColumn
        
        Private columnIVA1Imponibile As Global.System.Data.DataColumn
        
        Private columnIVA2Imponibile As Global.System.Data.DataColumn
        
        Private columnIVA3Imponibile As Global.System.Data.DataColumn
        
        Private columnIVA4Imponibile As Global.System.Data.DataColumn
        
        Private columnIVA1ImponibileLordo As Global.System.Data.DataColumn
        
        Private columnIVA2ImponibileLordo As Global.System.Data.DataColumn
        
        Private columnIVA3ImponibileLordo As Global.System.Data.DataColumn
        
        Private columnIVA4ImponibileLordo As Global.System.Data.DataColumn
        
        Private columnIVA1Imposta As Global.System.Data.DataColumn
        
        Private columnIVA2Imposta As Global.System.Data.DataColumn
        
        Private columnIVA3Imposta As Global.System.Data.DataColumn
        
        Private columnIVA4Imposta As Global.System.Data.DataColumn
        
        Private columnRitenutaAccontoImporto As Global.System.Data.DataColumn
        
        Private columnCassaPrevidenzialeImporto As Global.System.Data.DataColumn
        
        Private columnTotaleSpese As Global.System.Data.DataColumn
        
        Private columnTotaleSpeseEsenti As Global.System.Data.DataColumn
        
        Private columnTotaleSpeseNonEsenti As Global.System.Data.DataColumn
        
        Private columnTotaleMerce As Global.System.Data.DataColumn
        
        Private columnTotaleMerceScontata As Global.System.Data.DataColumn
        
        Private columnTotaleImponibile As Global.System.Data.DataColumn
        
        Private columnTotaleImposta As Global.System.Data.DataColumn
        
        Private columnTotaleEsente As Global.System.Data.DataColumn
        
        Private columnTotaleFattura As Global.System.Data.DataColumn
        
        Private columnNettoAPagare As Global.System.Data.DataColumn
        
        Private columnNumero As Global.System.Data.DataColumn
        
        Private columnIntestazione As Global.System.Data.DataColumn
        
        Private columnIVA1Nome As Global.System.Data.DataColumn
        
        Private columnIVA2Nome As Global.System.Data.DataColumn
        
        Private columnIVA3Nome As Global.System.Data.DataColumn
        
        Private columnIVA4Nome As Global.System.Data.DataColumn
        
        Private columnIVA1Codice As Global.System.Data.DataColumn
        
        Private columnIVA2Codice As Global.System.Data.DataColumn
        
        Private columnIVA3Codice As Global.System.Data.DataColumn
        
        Private columnIVA4Codice As Global.System.Data.DataColumn
        
        Private columnIVA1Aliquota As Global.System.Data.DataColumn
        
        Private columnIVA2Aliquota As Global.System.Data.DataColumn
        
        Private columnIVA3Aliquota As Global.System.Data.DataColumn
        
        Private columnIVA4Aliquota As Global.System.Data.DataColumn
        
        Private columnIVA1Indeducibilità As Global.System.Data.DataColumn
        
        Private columnIVA2Indeducibilità As Global.System.Data.DataColumn
        
        Private columnIVA3Indeducibilità As Global.System.Data.DataColumn
        
        Private columnIVA4Indeducibilità As Global.System.Data.DataColumn
        
        Private columnIVA1NonImponibile As Global.System.Data.DataColumn
        
        Private columnIVA2NonImponibile As Global.System.Data.DataColumn
        
        Private columnIVA3NonImponibile As Global.System.Data.DataColumn
        
        Private columnIVA4NonImponibile As Global.System.Data.DataColumn
        
        Private columnIsPagato As Global.System.Data.DataColumn
        
        Private columnTimeStamp As Global.System.Data.DataColumn
        
        Private columnQuantitàDaEvadere As Global.System.Data.DataColumn
        
        Private columnQuantità As Global.System.Data.DataColumn
        
        Private columnCausaleMagazzinoNome As Global.System.Data.DataColumn
        
        Private columnRagioneSociale As Global.System.Data.DataColumn
        
        Private columnCategoriaCliente As Global.System.Data.DataColumn
        
        Private columnCategoriaFornitore As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnCodiceCommessaConvenzionePA As Global.System.Data.DataColumn
        
        Private columnCodiceCUP As Global.System.Data.DataColumn
        
        Private columnCodiceCIG As Global.System.Data.DataColumn
        
        Private columnNumeroOrdinePA As Global.System.Data.DataColumn
        
        Private columnTotaleSplitPayment As Global.System.Data.DataColumn
        
        Private columnIdentificativoSdi As Global.System.Data.DataColumn
        
        Private columnStatoSdi As Global.System.Data.DataColumn
        
        Private columnDescrizioneStatoSdi As Global.System.Data.DataColumn
        
        Private columnDataConsegnaSdi As Global.System.Data.DataColumn
        
        Private columnBollo As Global.System.Data.DataColumn
        
        Private columnXmlFileName As Global.System.Data.DataColumn
        
        Private columnBancaBIC As Global.System.Data.DataColumn
        
        Private columnRiferimentoAmministrazione As Global.System.Data.DataColumn
        
        Private columnBonusFiscalePercentuale As Global.System.Data.DataColumn
        
        Private columnBonusFiscaleCausale As Global.System.Data.DataColumn
        
        Private columnBonusFiscaleImporto As Global.System.Data.DataColumn
        
        Private columnDataOrdinePA As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DocumentiRowChanging As DocumentiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DocumentiRowChanged As DocumentiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DocumentiRowDeleting As DocumentiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DocumentiRowDeleted As DocumentiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            Me.New(False)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "Documenti"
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
        Public ReadOnly Property IdAnagraficaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAnagrafica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdCausaleDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCausaleDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdAgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAgente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdPagamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdVettoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdVettore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdIVACassaPrevidenzialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdIVACassaPrevidenziale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdDestinazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdDestinazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdModelloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdModello
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdValuta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdCausaleMagazzinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCausaleMagazzino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdIVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdIVA1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdIVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdIVA2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdIVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdIVA3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdIVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdIVA4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdTipoDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdTipoDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsDestinazioneDiversaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDestinazioneDiversa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsIVAEsclusaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsIVAEsclusa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsRitenutaIncludeCassaPrevidenzialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRitenutaIncludeCassaPrevidenziale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClasse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContattoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroParteTestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroParteTesto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroParteNumericaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroParteNumerica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataValiditàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataValidità
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataInizioScadenzeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataInizioScadenze
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BancaNomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancaNome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BancaABIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancaABI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BancaCABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancaCAB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BancaCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancaCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BancaCINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancaCIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BancaCINEURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancaCINEUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BancaCINPaeseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancaCINPaese
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BancaIBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancaIBAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ColliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PesoUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPesoUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataTrasportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataTrasporto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OraTrasportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOraTrasporto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PortoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MezzoTrasportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMezzoTrasporto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AspettoBeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAspettoBeni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AutistaNomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutistaNome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AutistaPatenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutistaPatente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AutistaTargaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutistaTarga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ScontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ScontoIncondizionatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScontoIncondizionato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AbbuonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbbuono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RitenutaAccontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitenutaAcconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EnasarcoPercentualeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnasarcoPercentuale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EnasarcoImportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnasarcoImporto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RitenutaAccontoSuImponibileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitenutaAccontoSuImponibile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCambio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CassaPrevidenzialeNomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCassaPrevidenzialeNome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CassaPrevidenzialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCassaPrevidenziale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PdfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPdf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
    End Class
    
End Class
