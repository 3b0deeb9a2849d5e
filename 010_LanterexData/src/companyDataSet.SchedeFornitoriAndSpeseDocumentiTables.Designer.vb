Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SchedeFornitoriDataTable
        Inherits Global.System.Data.TypedTableBase(Of SchedeFornitoriRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnIdAnagrafica As Global.System.Data.DataColumn
        
        Private columnIdPagamento As Global.System.Data.DataColumn
        
        Private columnIdListino As Global.System.Data.DataColumn
        
        Private columnIdCapoArea As Global.System.Data.DataColumn
        
        Private columnIdCategoria As Global.System.Data.DataColumn
        
        Private columnFatturatoAnnoCorrente As Global.System.Data.DataColumn
        
        Private columnFattureAnnoCorrente As Global.System.Data.DataColumn
        
        Private columnInsolutiAnnoCorrente As Global.System.Data.DataColumn
        
        Private columnNumeroInsolutiAnnoCorrente As Global.System.Data.DataColumn
        
        Private columnFatturatoAnnoPrecedente As Global.System.Data.DataColumn
        
        Private columnFattureAnnoPrecedente As Global.System.Data.DataColumn
        
        Private columnInsolutiAnnoPrecedente As Global.System.Data.DataColumn
        
        Private columnNumeroInsolutiAnnoPrecedente As Global.System.Data.DataColumn
        
        Private columnUltimaFattura As Global.System.Data.DataColumn
        
        Private columnUltimoPagamento As Global.System.Data.DataColumn
        
        Private columnUltimoInsoluto As Global.System.Data.DataColumn
        
        Private columnConto As Global.System.Data.DataColumn
        
        Private columnIscrizioneRuolo As Global.System.Data.DataColumn
        
        Private columnEnasarco As Global.System.Data.DataColumn
        
        Private columnRagioneSociale As Global.System.Data.DataColumn
        
        Private columnContoEsteso As Global.System.Data.DataColumn
        
        Private columnTimeStamp As Global.System.Data.DataColumn
        
        Private columnCategoriaNome As Global.System.Data.DataColumn
        
        Private columnCapoAreaNome As Global.System.Data.DataColumn
        
        Private columnListinoNome As Global.System.Data.DataColumn
        
        Private columnPagamentoNome As Global.System.Data.DataColumn
        
        Private columnIdCausaleIVA As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SchedeFornitoriRowChanging As SchedeFornitoriRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SchedeFornitoriRowChanged As SchedeFornitoriRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SchedeFornitoriRowDeleting As SchedeFornitoriRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SchedeFornitoriRowDeleted As SchedeFornitoriRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSchedeFornitoriRow(ByVal parentAnagraficheRowByFK_Anagrafiche_SchedeFornitori As AnagraficheRow, ByVal parentPagamentiRowByFK_Pagamenti_SchedeFornitori As PagamentiRow, ByVal parentListiniRowByFK_Listini_SchedeFornitori As ListiniRow, ByVal parentAnagraficheRowByFK_Anagrafiche_SchedeFornitori1 As AnagraficheRow, ByVal parentCategorieAnagraficheRowByFK_CategorieAnagrafiche_SchedeFornitori As CategorieAnagraficheRow, ByVal FatturatoAnnoCorrente As Double, ByVal FattureAnnoCorrente As Integer, ByVal InsolutiAnnoCorrente As Double, ByVal NumeroInsolutiAnnoCorrente As Integer, ByVal FatturatoAnnoPrecedente As Double, ByVal FattureAnnoPrecedente As Integer, ByVal InsolutiAnnoPrecedente As Double, ByVal NumeroInsolutiAnnoPrecedente As Integer, ByVal UltimaFattura As Date, ByVal UltimoPagamento As Date, ByVal UltimoInsoluto As Date, ByVal Conto As String, ByVal IscrizioneRuolo As String, ByVal Enasarco As String, ByVal TimeStamp As Date, ByVal parentCausaliIVARowByFK_CausaliIVA_SchedeFornitori As CausaliIVARow) As SchedeFornitoriRow
            Dim rowSchedeFornitoriRow As SchedeFornitoriRow = CType(Me.NewRow,SchedeFornitoriRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, FatturatoAnnoCorrente, FattureAnnoCorrente, InsolutiAnnoCorrente, NumeroInsolutiAnnoCorrente, FatturatoAnnoPrecedente, FattureAnnoPrecedente, InsolutiAnnoPrecedente, NumeroInsolutiAnnoPrecedente, UltimaFattura, UltimoPagamento, UltimoInsoluto, Conto, IscrizioneRuolo, Enasarco, Nothing, Nothing, TimeStamp, Nothing, Nothing, Nothing, Nothing, Nothing}
            If (Not (parentAnagraficheRowByFK_Anagrafiche_SchedeFornitori) Is Nothing) Then
                columnValuesArray(1) = parentAnagraficheRowByFK_Anagrafiche_SchedeFornitori(0)
            End If
            If (Not (parentPagamentiRowByFK_Pagamenti_SchedeFornitori) Is Nothing) Then
                columnValuesArray(2) = parentPagamentiRowByFK_Pagamenti_SchedeFornitori(0)
            End If
            If (Not (parentListiniRowByFK_Listini_SchedeFornitori) Is Nothing) Then
                columnValuesArray(3) = parentListiniRowByFK_Listini_SchedeFornitori(0)
            End If
            If (Not (parentAnagraficheRowByFK_Anagrafiche_SchedeFornitori1) Is Nothing) Then
                columnValuesArray(4) = parentAnagraficheRowByFK_Anagrafiche_SchedeFornitori1(0)
            End If
            If (Not (parentCategorieAnagraficheRowByFK_CategorieAnagrafiche_SchedeFornitori) Is Nothing) Then
                columnValuesArray(5) = parentCategorieAnagraficheRowByFK_CategorieAnagrafiche_SchedeFornitori(0)
            End If
            If (Not (parentCausaliIVARowByFK_CausaliIVA_SchedeFornitori) Is Nothing) Then
                columnValuesArray(27) = parentCausaliIVARowByFK_CausaliIVA_SchedeFornitori(0)
            End If
            rowSchedeFornitoriRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSchedeFornitoriRow)
            Return rowSchedeFornitoriRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As SchedeFornitoriRow
            Return CType(Me.Rows.Find(New Object() {Id}),SchedeFornitoriRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SchedeFornitoriDataTable = CType(MyBase.Clone,SchedeFornitoriDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SchedeFornitoriDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdAnagrafica = MyBase.Columns("IdAnagrafica")
            Me.columnIdPagamento = MyBase.Columns("IdPagamento")
            Me.columnIdListino = MyBase.Columns("IdListino")
            Me.columnIdCapoArea = MyBase.Columns("IdCapoArea")
            Me.columnIdCategoria = MyBase.Columns("IdCategoria")
            Me.columnFatturatoAnnoCorrente = MyBase.Columns("FatturatoAnnoCorrente")
            Me.columnFattureAnnoCorrente = MyBase.Columns("FattureAnnoCorrente")
            Me.columnInsolutiAnnoCorrente = MyBase.Columns("InsolutiAnnoCorrente")
            Me.columnNumeroInsolutiAnnoCorrente = MyBase.Columns("NumeroInsolutiAnnoCorrente")
            Me.columnFatturatoAnnoPrecedente = MyBase.Columns("FatturatoAnnoPrecedente")
            Me.columnFattureAnnoPrecedente = MyBase.Columns("FattureAnnoPrecedente")
            Me.columnInsolutiAnnoPrecedente = MyBase.Columns("InsolutiAnnoPrecedente")
            Me.columnNumeroInsolutiAnnoPrecedente = MyBase.Columns("NumeroInsolutiAnnoPrecedente")
            Me.columnUltimaFattura = MyBase.Columns("UltimaFattura")
            Me.columnUltimoPagamento = MyBase.Columns("UltimoPagamento")
            Me.columnUltimoInsoluto = MyBase.Columns("UltimoInsoluto")
            Me.columnConto = MyBase.Columns("Conto")
            Me.columnIscrizioneRuolo = MyBase.Columns("IscrizioneRuolo")
            Me.columnEnasarco = MyBase.Columns("Enasarco")
            Me.columnRagioneSociale = MyBase.Columns("RagioneSociale")
            Me.columnContoEsteso = MyBase.Columns("ContoEsteso")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnCategoriaNome = MyBase.Columns("CategoriaNome")
            Me.columnCapoAreaNome = MyBase.Columns("CapoAreaNome")
            Me.columnListinoNome = MyBase.Columns("ListinoNome")
            Me.columnPagamentoNome = MyBase.Columns("PagamentoNome")
            Me.columnIdCausaleIVA = MyBase.Columns("IdCausaleIVA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdAnagrafica = New Global.System.Data.DataColumn("IdAnagrafica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAnagrafica)
            Me.columnIdPagamento = New Global.System.Data.DataColumn("IdPagamento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPagamento)
            Me.columnIdListino = New Global.System.Data.DataColumn("IdListino", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdListino)
            Me.columnIdCapoArea = New Global.System.Data.DataColumn("IdCapoArea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCapoArea)
            Me.columnIdCategoria = New Global.System.Data.DataColumn("IdCategoria", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCategoria)
            Me.columnFatturatoAnnoCorrente = New Global.System.Data.DataColumn("FatturatoAnnoCorrente", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatturatoAnnoCorrente)
            Me.columnFattureAnnoCorrente = New Global.System.Data.DataColumn("FattureAnnoCorrente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFattureAnnoCorrente)
            Me.columnInsolutiAnnoCorrente = New Global.System.Data.DataColumn("InsolutiAnnoCorrente", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsolutiAnnoCorrente)
            Me.columnNumeroInsolutiAnnoCorrente = New Global.System.Data.DataColumn("NumeroInsolutiAnnoCorrente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroInsolutiAnnoCorrente)
            Me.columnFatturatoAnnoPrecedente = New Global.System.Data.DataColumn("FatturatoAnnoPrecedente", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatturatoAnnoPrecedente)
            Me.columnFattureAnnoPrecedente = New Global.System.Data.DataColumn("FattureAnnoPrecedente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFattureAnnoPrecedente)
            Me.columnInsolutiAnnoPrecedente = New Global.System.Data.DataColumn("InsolutiAnnoPrecedente", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsolutiAnnoPrecedente)
            Me.columnNumeroInsolutiAnnoPrecedente = New Global.System.Data.DataColumn("NumeroInsolutiAnnoPrecedente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroInsolutiAnnoPrecedente)
            Me.columnUltimaFattura = New Global.System.Data.DataColumn("UltimaFattura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUltimaFattura)
            Me.columnUltimoPagamento = New Global.System.Data.DataColumn("UltimoPagamento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUltimoPagamento)
            Me.columnUltimoInsoluto = New Global.System.Data.DataColumn("UltimoInsoluto", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUltimoInsoluto)
            Me.columnConto = New Global.System.Data.DataColumn("Conto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConto)
            Me.columnIscrizioneRuolo = New Global.System.Data.DataColumn("IscrizioneRuolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIscrizioneRuolo)
            Me.columnEnasarco = New Global.System.Data.DataColumn("Enasarco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnasarco)
            Me.columnRagioneSociale = New Global.System.Data.DataColumn("RagioneSociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale)
            Me.columnContoEsteso = New Global.System.Data.DataColumn("ContoEsteso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContoEsteso)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnCategoriaNome = New Global.System.Data.DataColumn("CategoriaNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoriaNome)
            Me.columnCapoAreaNome = New Global.System.Data.DataColumn("CapoAreaNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapoAreaNome)
            Me.columnListinoNome = New Global.System.Data.DataColumn("ListinoNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListinoNome)
            Me.columnPagamentoNome = New Global.System.Data.DataColumn("PagamentoNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagamentoNome)
            Me.columnIdCausaleIVA = New Global.System.Data.DataColumn("IdCausaleIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCausaleIVA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnFatturatoAnnoCorrente.DefaultValue = CType(0,Double)
            Me.columnFattureAnnoCorrente.DefaultValue = CType(0,Integer)
            Me.columnInsolutiAnnoCorrente.DefaultValue = CType(0,Double)
            Me.columnNumeroInsolutiAnnoCorrente.DefaultValue = CType(0,Integer)
            Me.columnFatturatoAnnoPrecedente.DefaultValue = CType(0,Double)
            Me.columnFattureAnnoPrecedente.DefaultValue = CType(0,Integer)
            Me.columnInsolutiAnnoPrecedente.DefaultValue = CType(0,Double)
            Me.columnNumeroInsolutiAnnoPrecedente.DefaultValue = CType(0,Integer)
            Me.columnConto.MaxLength = 25
            Me.columnIscrizioneRuolo.MaxLength = 12
            Me.columnEnasarco.MaxLength = 12
            Me.columnRagioneSociale.ReadOnly = true
            Me.columnContoEsteso.ReadOnly = true
            Me.columnTimeStamp.ReadOnly = true
            Me.columnCategoriaNome.ReadOnly = true
            Me.columnCapoAreaNome.ReadOnly = true
            Me.columnListinoNome.ReadOnly = true
            Me.columnPagamentoNome.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSchedeFornitoriRow() As SchedeFornitoriRow
            Return CType(Me.NewRow,SchedeFornitoriRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SchedeFornitoriRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SchedeFornitoriRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitExpressions()
            Me.RagioneSocialeColumn.Expression = "Parent(FK_Anagrafiche_SchedeFornitori).RagioneSociale1"
            Me.ContoEstesoColumn.Expression = "TRIM(SUBSTRING(Conto, 1, 5))+iif(TRIM(SUBSTRING(Conto, 6, 5))<>'','.'+TRIM(SUBSTR"& _ 
                "ING(Conto, 6, 5)), '')+iif(TRIM(SUBSTRING(Conto, 11, 5))<>'','.'+TRIM(SUBSTRING(Cont"& _ 
                "o, 11, 5)), '')+iif(TRIM(SUBSTRING(Conto, 16, 5))<>'','.'+TRIM(SUBSTRING(Conto, 16, "& _ 
                "5)), '')+iif(TRIM(SUBSTRING(Conto, 21, 5))<>'','.'+TRIM(SUBSTRING(Conto, 21, 5))"& _ 
                ", '')"
            Me.CategoriaNomeColumn.Expression = "parent(fk_categorieanagrafiche_schedefornitori).nome"
            Me.CapoAreaNomeColumn.Expression = "parent(fk_anagrafiche_schedefornitori1).ragionesociale1"
            Me.ListinoNomeColumn.Expression = "parent(fk_listini_schedefornitori).nome"
            Me.PagamentoNomeColumn.Expression = "parent(fk_pagamenti_schedefornitori).nome"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SchedeFornitoriRowChangedEvent) Is Nothing) Then
                RaiseEvent SchedeFornitoriRowChanged(Me, New SchedeFornitoriRowChangeEvent(CType(e.Row,SchedeFornitoriRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SchedeFornitoriRowChangingEvent) Is Nothing) Then
                RaiseEvent SchedeFornitoriRowChanging(Me, New SchedeFornitoriRowChangeEvent(CType(e.Row,SchedeFornitoriRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SchedeFornitoriRowDeletedEvent) Is Nothing) Then
                RaiseEvent SchedeFornitoriRowDeleted(Me, New SchedeFornitoriRowChangeEvent(CType(e.Row,SchedeFornitoriRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SchedeFornitoriRowDeletingEvent) Is Nothing) Then
                RaiseEvent SchedeFornitoriRowDeleting(Me, New SchedeFornitoriRowChangeEvent(CType(e.Row,SchedeFornitoriRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSchedeFornitoriRow(ByVal row As SchedeFornitoriRow)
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
            attribute2.FixedValue = "SchedeFornitoriDataTable"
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
    Partial Public Class SpeseDocumentiDataTable
        Inherits Global.System.Data.TypedTableBase(Of SpeseDocumentiRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnIdDocumento As Global.System.Data.DataColumn
        
        Private columnIdSpesa As Global.System.Data.DataColumn
        
        Private columnIdCausaleIVA As Global.System.Data.DataColumn
        
        Private columnImportoNetto As Global.System.Data.DataColumn
        
        Private columnIsPagamento As Global.System.Data.DataColumn
        
        Private columnTimeStamp As Global.System.Data.DataColumn
        
        Private columnSpesaNome As Global.System.Data.DataColumn
        
        Private columnIVANome As Global.System.Data.DataColumn
        
        Private columnIVAAliquota As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyClass.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "SpeseDocumenti"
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
        Public ReadOnly Property IdDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdSpesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdSpesa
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
        Public ReadOnly Property ImportoNettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoNetto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPagamento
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
        Public ReadOnly Property SpesaNomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpesaNome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IVANomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVANome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IVAAliquotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVAAliquota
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SpeseDocumentiRow
            Get
                Return CType(Me.Rows(index),SpeseDocumentiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SpeseDocumentiRowChanging As SpeseDocumentiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SpeseDocumentiRowChanged As SpeseDocumentiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SpeseDocumentiRowDeleting As SpeseDocumentiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SpeseDocumentiRowDeleted As SpeseDocumentiRowChangeEventHandler
        
    End Class
    
End Class
