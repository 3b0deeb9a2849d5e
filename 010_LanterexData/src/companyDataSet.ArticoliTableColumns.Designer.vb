Option Strict Off
Option Explicit On

Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArticoliDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArticoliRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodiceFornitoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceFornitore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodiceProduttoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceProduttore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContesto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GestioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarcode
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
        Public ReadOnly Property NomeBreveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeBreve
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataInserimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataInserimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostoUltimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostoUltimo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostoMedioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostoMedio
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
        Public ReadOnly Property ImmagineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImmagine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UMMovimentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUMMovimenti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UMInventarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUMInventario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsUMInteraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsUMIntera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UMFattoreConversioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUMFattoreConversione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsCompostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsComposto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsInternetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsInternet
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
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeCategoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeCategoria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeGruppoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeGruppo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeMarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeMarca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeProduttoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeProduttore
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
        Public ReadOnly Property DisponibiliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisponibili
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
        Public ReadOnly Property ContoVenditaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContoVendita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContoAquistoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContoAquisto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImpegnatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpegnati
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrdinatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrdinati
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArticoliRow
            Get
                Return CType(Me.Rows(index),ArticoliRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddArticoliRow(ByVal row As ArticoliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddArticoliRow(ByVal parentCategorieMerceologicheRowByFK_CategorieMerceologiche_Articoli As CategorieMerceologicheRow, ByVal parentGruppiMerceologiciRowByFK_GruppiMerceologici_Articoli As GruppiMerceologiciRow, ByVal parentCausaliIVARowByFK_CausaliIVA_Articoli As CausaliIVARow, ByVal parentTaglieRowByFK_Taglie_Articoli As TaglieRow, ByVal parentMarcheRowByFK_Marche_Articoli As MarcheRow, ByVal parentProduttoriRowByFK_Produttori_Articoli As ProduttoriRow, ByVal parentRepartiRowByFK_Reparti_Articoli As RepartiRow, ByVal parentContiRowByFK_Conti_ArticoliVendita As ContiRow, ByVal parentContiRowByFK_Conti_ArticoliAcquisto As ContiRow, ByVal Codice As String, ByVal CodiceFornitore As String, ByVal CodiceProduttore As String, ByVal Contesto As Integer, ByVal Gestione As Integer, ByVal Barcode As String, ByVal Nome As String, ByVal NomeBreve As String, ByVal DataInserimento As Date, ByVal CostoUltimo As Double, ByVal CostoMedio As Double, ByVal Pdf As String, ByVal Immagine As String, ByVal UMMovimenti As String, ByVal UMInventario As String, ByVal IsUMIntera As Boolean, ByVal UMFattoreConversione As Double, ByVal IsComposto As Boolean, ByVal IsInternet As Boolean, ByVal IsAttivo As Boolean, ByVal Note As String, ByVal NomeCategoria As String, ByVal NomeGruppo As String, ByVal NomeMarca As String, ByVal NomeProduttore As String, ByVal Giacenza As Double, ByVal Disponibili As Double, ByVal TimeStamp As Date, ByVal ContoVendita As String, ByVal ContoAquisto As String, ByVal Impegnati As Double, ByVal Ordinati As Double) As ArticoliRow
            Dim rowArticoliRow As ArticoliRow = CType(Me.NewRow,ArticoliRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Codice, CodiceFornitore, CodiceProduttore, Contesto, Gestione, Barcode, Nome, NomeBreve, DataInserimento, CostoUltimo, CostoMedio, Pdf, Immagine, UMMovimenti, UMInventario, IsUMIntera, UMFattoreConversione, IsComposto, IsInternet, IsAttivo, Note, NomeCategoria, NomeGruppo, NomeMarca, NomeProduttore, Giacenza, Disponibili, TimeStamp, ContoVendita, ContoAquisto, Impegnati, Ordinati}
            If (Not (parentCategorieMerceologicheRowByFK_CategorieMerceologiche_Articoli) Is Nothing) Then
                columnValuesArray(1) = parentCategorieMerceologicheRowByFK_CategorieMerceologiche_Articoli(0)
            End If
            If (Not (parentGruppiMerceologiciRowByFK_GruppiMerceologici_Articoli) Is Nothing) Then
                columnValuesArray(2) = parentGruppiMerceologiciRowByFK_GruppiMerceologici_Articoli(0)
            End If
            If (Not (parentCausaliIVARowByFK_CausaliIVA_Articoli) Is Nothing) Then
                columnValuesArray(3) = parentCausaliIVARowByFK_CausaliIVA_Articoli(0)
            End If
            If (Not (parentTaglieRowByFK_Taglie_Articoli) Is Nothing) Then
                columnValuesArray(4) = parentTaglieRowByFK_Taglie_Articoli(0)
            End If
            If (Not (parentMarcheRowByFK_Marche_Articoli) Is Nothing) Then
                columnValuesArray(5) = parentMarcheRowByFK_Marche_Articoli(0)
            End If
            If (Not (parentProduttoriRowByFK_Produttori_Articoli) Is Nothing) Then
                columnValuesArray(6) = parentProduttoriRowByFK_Produttori_Articoli(0)
            End If
            If (Not (parentRepartiRowByFK_Reparti_Articoli) Is Nothing) Then
                columnValuesArray(7) = parentRepartiRowByFK_Reparti_Articoli(0)
            End If
            If (Not (parentContiRowByFK_Conti_ArticoliVendita) Is Nothing) Then
                columnValuesArray(8) = parentContiRowByFK_Conti_ArticoliVendita(6)
            End If
            If (Not (parentContiRowByFK_Conti_ArticoliAcquisto) Is Nothing) Then
                columnValuesArray(9) = parentContiRowByFK_Conti_ArticoliAcquisto(6)
            End If
            rowArticoliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArticoliRow)
            Return rowArticoliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddArticoliRow(ByVal parentCategorieMerceologicheRowByFK_CategorieMerceologiche_Articoli As CategorieMerceologicheRow, ByVal parentGruppiMerceologiciRowByFK_GruppiMerceologici_Articoli As GruppiMerceologiciRow, ByVal parentCausaliIVARowByFK_CausaliIVA_Articoli As CausaliIVARow, ByVal parentTaglieRowByFK_Taglie_Articoli As TaglieRow, ByVal parentMarcheRowByFK_Marche_Articoli As MarcheRow, ByVal parentProduttoriRowByFK_Produttori_Articoli As ProduttoriRow, ByVal parentRepartiRowByFK_Reparti_Articoli As RepartiRow, ByVal parentContiRowByFK_Conti_ArticoliVendita As ContiRow, ByVal parentContiRowByFK_Conti_ArticoliAcquisto As ContiRow, ByVal Codice As String, ByVal CodiceFornitore As String, ByVal CodiceProduttore As String, ByVal Contesto As Integer, ByVal Gestione As Integer, ByVal Barcode As String, ByVal Nome As String, ByVal NomeBreve As String, ByVal DataInserimento As Date, ByVal CostoUltimo As Double, ByVal CostoMedio As Double, ByVal Pdf As String, ByVal Immagine As String, ByVal UMMovimenti As String, ByVal UMInventario As String, ByVal IsUMIntera As Boolean, ByVal UMFattoreConversione As Double, ByVal IsComposto As Boolean, ByVal IsInternet As Boolean, ByVal IsAttivo As Boolean, ByVal Note As String, ByVal TimeStamp As Date) As ArticoliRow
            Dim rowArticoliRow As ArticoliRow = CType(Me.NewRow,ArticoliRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Codice, CodiceFornitore, CodiceProduttore, Contesto, Gestione, Barcode, Nome, NomeBreve, DataInserimento, CostoUltimo, CostoMedio, Pdf, Immagine, UMMovimenti, UMInventario, IsUMIntera, UMFattoreConversione, IsComposto, IsInternet, IsAttivo, Note, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, TimeStamp, Nothing, Nothing, Nothing, Nothing}
            If (Not (parentCategorieMerceologicheRowByFK_CategorieMerceologiche_Articoli) Is Nothing) Then
                columnValuesArray(1) = parentCategorieMerceologicheRowByFK_CategorieMerceologiche_Articoli(0)
            End If
            If (Not (parentGruppiMerceologiciRowByFK_GruppiMerceologici_Articoli) Is Nothing) Then
                columnValuesArray(2) = parentGruppiMerceologiciRowByFK_GruppiMerceologici_Articoli(0)
            End If
            If (Not (parentCausaliIVARowByFK_CausaliIVA_Articoli) Is Nothing) Then
                columnValuesArray(3) = parentCausaliIVARowByFK_CausaliIVA_Articoli(0)
            End If
            If (Not (parentTaglieRowByFK_Taglie_Articoli) Is Nothing) Then
                columnValuesArray(4) = parentTaglieRowByFK_Taglie_Articoli(0)
            End If
            If (Not (parentMarcheRowByFK_Marche_Articoli) Is Nothing) Then
                columnValuesArray(5) = parentMarcheRowByFK_Marche_Articoli(0)
            End If
            If (Not (parentProduttoriRowByFK_Produttori_Articoli) Is Nothing) Then
                columnValuesArray(6) = parentProduttoriRowByFK_Produttori_Articoli(0)
            End If
            If (Not (parentRepartiRowByFK_Reparti_Articoli) Is Nothing) Then
                columnValuesArray(7) = parentRepartiRowByFK_Reparti_Articoli(0)
            End If
            If (Not (parentContiRowByFK_Conti_ArticoliVendita) Is Nothing) Then
                columnValuesArray(8) = parentContiRowByFK_Conti_ArticoliVendita(6)
            End If
            If (Not (parentContiRowByFK_Conti_ArticoliAcquisto) Is Nothing) Then
                columnValuesArray(9) = parentContiRowByFK_Conti_ArticoliAcquisto(6)
            End If
            rowArticoliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArticoliRow)
            Return rowArticoliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As ArticoliRow
            Return CType(Me.Rows.Find(New Object() {Id}),ArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArticoliDataTable = CType(MyBase.Clone,ArticoliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArticoliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdCategoria = MyBase.Columns("IdCategoria")
            Me.columnIdGruppo = MyBase.Columns("IdGruppo")
            Me.columnIdCausaleIVA = MyBase.Columns("IdCausaleIVA")
            Me.columnIdTaglia = MyBase.Columns("IdTaglia")
            Me.columnIdMarca = MyBase.Columns("IdMarca")
            Me.columnIdProduttore = MyBase.Columns("IdProduttore")
            Me.columnIdReparto = MyBase.Columns("IdReparto")
            Me.columnIdContoVendita = MyBase.Columns("IdContoVendita")
            Me.columnIdContoAcquisto = MyBase.Columns("IdContoAcquisto")
            Me.columnCodice = MyBase.Columns("Codice")
            Me.columnCodiceFornitore = MyBase.Columns("CodiceFornitore")
            Me.columnCodiceProduttore = MyBase.Columns("CodiceProduttore")
            Me.columnContesto = MyBase.Columns("Contesto")
            Me.columnGestione = MyBase.Columns("Gestione")
            Me.columnBarcode = MyBase.Columns("Barcode")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnNomeBreve = MyBase.Columns("NomeBreve")
            Me.columnDataInserimento = MyBase.Columns("DataInserimento")
            Me.columnCostoUltimo = MyBase.Columns("CostoUltimo")
            Me.columnCostoMedio = MyBase.Columns("CostoMedio")
            Me.columnPdf = MyBase.Columns("Pdf")
            Me.columnImmagine = MyBase.Columns("Immagine")
            Me.columnUMMovimenti = MyBase.Columns("UMMovimenti")
            Me.columnUMInventario = MyBase.Columns("UMInventario")
            Me.columnIsUMIntera = MyBase.Columns("IsUMIntera")
            Me.columnUMFattoreConversione = MyBase.Columns("UMFattoreConversione")
            Me.columnIsComposto = MyBase.Columns("IsComposto")
            Me.columnIsInternet = MyBase.Columns("IsInternet")
            Me.columnIsAttivo = MyBase.Columns("IsAttivo")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnNomeCategoria = MyBase.Columns("NomeCategoria")
            Me.columnNomeGruppo = MyBase.Columns("NomeGruppo")
            Me.columnNomeMarca = MyBase.Columns("NomeMarca")
            Me.columnNomeProduttore = MyBase.Columns("NomeProduttore")
            Me.columnGiacenza = MyBase.Columns("Giacenza")
            Me.columnDisponibili = MyBase.Columns("Disponibili")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnContoVendita = MyBase.Columns("ContoVendita")
            Me.columnContoAquisto = MyBase.Columns("ContoAquisto")
            Me.columnImpegnati = MyBase.Columns("Impegnati")
            Me.columnOrdinati = MyBase.Columns("Ordinati")
        End Sub
        
    End Class
    
End Class
