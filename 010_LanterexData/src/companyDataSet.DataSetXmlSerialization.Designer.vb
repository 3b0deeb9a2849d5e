Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("BilancioInterno")) Is Nothing) Then
                MyBase.Tables.Add(New BilancioInternoDataTable(ds.Tables("BilancioInterno")))
            End If
            If (Not (ds.Tables("Nazioni")) Is Nothing) Then
                MyBase.Tables.Add(New NazioniDataTable(ds.Tables("Nazioni")))
            End If
            If (Not (ds.Tables("Anagrafiche")) Is Nothing) Then
                MyBase.Tables.Add(New AnagraficheDataTable(ds.Tables("Anagrafiche")))
            End If
            If (Not (ds.Tables("AreeGeografiche")) Is Nothing) Then
                MyBase.Tables.Add(New AreeGeograficheDataTable(ds.Tables("AreeGeografiche")))
            End If
            If (Not (ds.Tables("Assegni")) Is Nothing) Then
                MyBase.Tables.Add(New AssegniDataTable(ds.Tables("Assegni")))
            End If
            If (Not (ds.Tables("Barcodes")) Is Nothing) Then
                MyBase.Tables.Add(New BarcodesDataTable(ds.Tables("Barcodes")))
            End If
            If (Not (ds.Tables("CastellettoIVA")) Is Nothing) Then
                MyBase.Tables.Add(New CastellettoIVADataTable(ds.Tables("CastellettoIVA")))
            End If
            If (Not (ds.Tables("CategorieMerceologiche")) Is Nothing) Then
                MyBase.Tables.Add(New CategorieMerceologicheDataTable(ds.Tables("CategorieMerceologiche")))
            End If
            If (Not (ds.Tables("CausaliDocumenti")) Is Nothing) Then
                MyBase.Tables.Add(New CausaliDocumentiDataTable(ds.Tables("CausaliDocumenti")))
            End If
            If (Not (ds.Tables("Colori")) Is Nothing) Then
                MyBase.Tables.Add(New ColoriDataTable(ds.Tables("Colori")))
            End If
            If (Not (ds.Tables("Conti")) Is Nothing) Then
                MyBase.Tables.Add(New ContiDataTable(ds.Tables("Conti")))
            End If
            If (Not (ds.Tables("DistinteRiBa")) Is Nothing) Then
                MyBase.Tables.Add(New DistinteRiBaDataTable(ds.Tables("DistinteRiBa")))
            End If
            If (Not (ds.Tables("Documenti")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentiDataTable(ds.Tables("Documenti")))
            End If
            If (Not (ds.Tables("GiornaleMagazzino")) Is Nothing) Then
                MyBase.Tables.Add(New GiornaleMagazzinoDataTable(ds.Tables("GiornaleMagazzino")))
            End If
            If (Not (ds.Tables("Indirizzi")) Is Nothing) Then
                MyBase.Tables.Add(New IndirizziDataTable(ds.Tables("Indirizzi")))
            End If
            If (Not (ds.Tables("Inventari")) Is Nothing) Then
                MyBase.Tables.Add(New InventariDataTable(ds.Tables("Inventari")))
            End If
            If (Not (ds.Tables("Listini")) Is Nothing) Then
                MyBase.Tables.Add(New ListiniDataTable(ds.Tables("Listini")))
            End If
            If (Not (ds.Tables("ListiniArticoli")) Is Nothing) Then
                MyBase.Tables.Add(New ListiniArticoliDataTable(ds.Tables("ListiniArticoli")))
            End If
            If (Not (ds.Tables("Marche")) Is Nothing) Then
                MyBase.Tables.Add(New MarcheDataTable(ds.Tables("Marche")))
            End If
            If (Not (ds.Tables("Modelli")) Is Nothing) Then
                MyBase.Tables.Add(New ModelliDataTable(ds.Tables("Modelli")))
            End If
            If (Not (ds.Tables("ModelliContabiliDettagli")) Is Nothing) Then
                MyBase.Tables.Add(New ModelliCOntabiliDettagliDataTable(ds.Tables("ModelliContabiliDettagli")))
            End If
            If (Not (ds.Tables("Movimenti")) Is Nothing) Then
                MyBase.Tables.Add(New MovimentiDataTable(ds.Tables("Movimenti")))
            End If
            If (Not (ds.Tables("Preferenze")) Is Nothing) Then
                MyBase.Tables.Add(New PreferenzeDataTable(ds.Tables("Preferenze")))
            End If
            If (Not (ds.Tables("Produttori")) Is Nothing) Then
                MyBase.Tables.Add(New ProduttoriDataTable(ds.Tables("Produttori")))
            End If
            If (Not (ds.Tables("RegistrazioniContabiliDettagli")) Is Nothing) Then
                MyBase.Tables.Add(New RegistrazioniContabiliDettagliDataTable(ds.Tables("RegistrazioniContabiliDettagli")))
            End If
            If (Not (ds.Tables("Reparti")) Is Nothing) Then
                MyBase.Tables.Add(New RepartiDataTable(ds.Tables("Reparti")))
            End If
            If (Not (ds.Tables("Scadenze")) Is Nothing) Then
                MyBase.Tables.Add(New ScadenzeDataTable(ds.Tables("Scadenze")))
            End If
            If (Not (ds.Tables("SchedeFornitori")) Is Nothing) Then
                MyBase.Tables.Add(New SchedeFornitoriDataTable(ds.Tables("SchedeFornitori")))
            End If
            If (Not (ds.Tables("SpeseDocumenti")) Is Nothing) Then
                MyBase.Tables.Add(New SpeseDocumentiDataTable(ds.Tables("SpeseDocumenti")))
            End If
            If (Not (ds.Tables("TipiDocumento")) Is Nothing) Then
                MyBase.Tables.Add(New TipiDocumentoDataTable(ds.Tables("TipiDocumento")))
            End If
            If (Not (ds.Tables("Valute")) Is Nothing) Then
                MyBase.Tables.Add(New ValuteDataTable(ds.Tables("Valute")))
            End If
            If (Not (ds.Tables("Banche")) Is Nothing) Then
                MyBase.Tables.Add(New BancheDataTable(ds.Tables("Banche")))
            End If
            If (Not (ds.Tables("BilancioCEE")) Is Nothing) Then
                MyBase.Tables.Add(New BilancioCEEDataTable(ds.Tables("BilancioCEE")))
            End If
            If (Not (ds.Tables("CausaliContabili")) Is Nothing) Then
                MyBase.Tables.Add(New CausaliContabiliDataTable(ds.Tables("CausaliContabili")))
            End If
            If (Not (ds.Tables("CausaliMagazzino")) Is Nothing) Then
                MyBase.Tables.Add(New CausaliMagazzinoDataTable(ds.Tables("CausaliMagazzino")))
            End If
            If (Not (ds.Tables("CausaliIVA")) Is Nothing) Then
                MyBase.Tables.Add(New CausaliIVADataTable(ds.Tables("CausaliIVA")))
            End If
            If (Not (ds.Tables("Componenti")) Is Nothing) Then
                MyBase.Tables.Add(New ComponentiDataTable(ds.Tables("Componenti")))
            End If
            If (Not (ds.Tables("CategorieAnagrafiche")) Is Nothing) Then
                MyBase.Tables.Add(New CategorieAnagraficheDataTable(ds.Tables("CategorieAnagrafiche")))
            End If
            If (Not (ds.Tables("DettagliInventario")) Is Nothing) Then
                MyBase.Tables.Add(New DettagliInventarioDataTable(ds.Tables("DettagliInventario")))
            End If
            If (Not (ds.Tables("Giacenze")) Is Nothing) Then
                MyBase.Tables.Add(New GiacenzeDataTable(ds.Tables("Giacenze")))
            End If
            If (Not (ds.Tables("GruppiMerceologici")) Is Nothing) Then
                MyBase.Tables.Add(New GruppiMerceologiciDataTable(ds.Tables("GruppiMerceologici")))
            End If
            If (Not (ds.Tables("ListiniAgenti")) Is Nothing) Then
                MyBase.Tables.Add(New ListiniAgentiDataTable(ds.Tables("ListiniAgenti")))
            End If
            If (Not (ds.Tables("ModalitàPagamento")) Is Nothing) Then
                MyBase.Tables.Add(New ModalitàPagamentoDataTable(ds.Tables("ModalitàPagamento")))
            End If
            If (Not (ds.Tables("Magazzini")) Is Nothing) Then
                MyBase.Tables.Add(New MagazziniDataTable(ds.Tables("Magazzini")))
            End If
            If (Not (ds.Tables("ModelliContabili")) Is Nothing) Then
                MyBase.Tables.Add(New ModelliContabiliDataTable(ds.Tables("ModelliContabili")))
            End If
            If (Not (ds.Tables("ModelliF24")) Is Nothing) Then
                MyBase.Tables.Add(New ModelliF24DataTable(ds.Tables("ModelliF24")))
            End If
            If (Not (ds.Tables("Prestazioni")) Is Nothing) Then
                MyBase.Tables.Add(New PrestazioniDataTable(ds.Tables("Prestazioni")))
            End If
            If (Not (ds.Tables("Pagamenti")) Is Nothing) Then
                MyBase.Tables.Add(New PagamentiDataTable(ds.Tables("Pagamenti")))
            End If
            If (Not (ds.Tables("RegistrazioniContabili")) Is Nothing) Then
                MyBase.Tables.Add(New RegistrazioniContabiliDataTable(ds.Tables("RegistrazioniContabili")))
            End If
            If (Not (ds.Tables("RegistriIVA")) Is Nothing) Then
                MyBase.Tables.Add(New RegistriIVADataTable(ds.Tables("RegistriIVA")))
            End If
            If (Not (ds.Tables("Spese")) Is Nothing) Then
                MyBase.Tables.Add(New SpeseDataTable(ds.Tables("Spese")))
            End If
            If (Not (ds.Tables("Taglie")) Is Nothing) Then
                MyBase.Tables.Add(New TaglieDataTable(ds.Tables("Taglie")))
            End If
            If (Not (ds.Tables("Tributi")) Is Nothing) Then
                MyBase.Tables.Add(New TributiDataTable(ds.Tables("Tributi")))
            End If
            If (Not (ds.Tables("Viste")) Is Nothing) Then
                MyBase.Tables.Add(New VisteDataTable(ds.Tables("Viste")))
            End If
            If (Not (ds.Tables("Stampe")) Is Nothing) Then
                MyBase.Tables.Add(New StampeDataTable(ds.Tables("Stampe")))
            End If
            If (Not (ds.Tables("Partite")) Is Nothing) Then
                MyBase.Tables.Add(New PartiteDataTable(ds.Tables("Partite")))
            End If
            If (Not (ds.Tables("Righe")) Is Nothing) Then
                MyBase.Tables.Add(New RigheDataTable(ds.Tables("Righe")))
            End If
            If (Not (ds.Tables("RigheStatistiche")) Is Nothing) Then
                MyBase.Tables.Add(New RigheStatisticheDataTable(ds.Tables("RigheStatistiche")))
            End If
            If (Not (ds.Tables("Statistiche")) Is Nothing) Then
                MyBase.Tables.Add(New StatisticheDataTable(ds.Tables("Statistiche")))
            End If
            If (Not (ds.Tables("Accessi")) Is Nothing) Then
                MyBase.Tables.Add(New AccessiDataTable(ds.Tables("Accessi")))
            End If
            If (Not (ds.Tables("Bilanci")) Is Nothing) Then
                MyBase.Tables.Add(New BilanciDataTable(ds.Tables("Bilanci")))
            End If
            If (Not (ds.Tables("DettagliBilancio")) Is Nothing) Then
                MyBase.Tables.Add(New DettagliBilancioDataTable(ds.Tables("DettagliBilancio")))
            End If
            If (Not (ds.Tables("ChiusuraIVA")) Is Nothing) Then
                MyBase.Tables.Add(New ChiusuraIVADataTable(ds.Tables("ChiusuraIVA")))
            End If
            If (Not (ds.Tables("DettagliChiusuraIVA")) Is Nothing) Then
                MyBase.Tables.Add(New DettagliChiusuraIVADataTable(ds.Tables("DettagliChiusuraIVA")))
            End If
            If (Not (ds.Tables("Mastrini")) Is Nothing) Then
                MyBase.Tables.Add(New MastriniDataTable(ds.Tables("Mastrini")))
            End If
            If (Not (ds.Tables("DettagliMastrino")) Is Nothing) Then
                MyBase.Tables.Add(New DettagliMastrinoDataTable(ds.Tables("DettagliMastrino")))
            End If
            If (Not (ds.Tables("ControMastrini")) Is Nothing) Then
                MyBase.Tables.Add(New ControMastriniDataTable(ds.Tables("ControMastrini")))
            End If
            If (Not (ds.Tables("DettagliRegistroIVA")) Is Nothing) Then
                MyBase.Tables.Add(New DettagliRegistroIVADataTable(ds.Tables("DettagliRegistroIVA")))
            End If
            If (Not (ds.Tables("RiepilogoRegistroIVA")) Is Nothing) Then
                MyBase.Tables.Add(New RiepilogoRegistroIVADataTable(ds.Tables("RiepilogoRegistroIVA")))
            End If
            If (Not (ds.Tables("RegistriIVA_Elaborazione")) Is Nothing) Then
                MyBase.Tables.Add(New RegistriIVA_ElaborazioneDataTable(ds.Tables("RegistriIVA_Elaborazione")))
            End If
            If (Not (ds.Tables("DettagliDistintaRiBa")) Is Nothing) Then
                MyBase.Tables.Add(New DettagliDistintaRiBaDataTable(ds.Tables("DettagliDistintaRiBa")))
            End If
            If (Not (ds.Tables("DettagliAccorpatiDistintaRiBa")) Is Nothing) Then
                MyBase.Tables.Add(New DettagliAccorpatiDistintaRiBaDataTable(ds.Tables("DettagliAccorpatiDistintaRiBa")))
            End If
            If (Not (ds.Tables("Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New ArticoliDataTable(ds.Tables("Articoli")))
            End If
            If (Not (ds.Tables("SchedeClienti")) Is Nothing) Then
                MyBase.Tables.Add(New SchedeClientiDataTable(ds.Tables("SchedeClienti")))
            End If
            If (Not (ds.Tables("PrimaNota")) Is Nothing) Then
                MyBase.Tables.Add(New PrimaNotaDataTable(ds.Tables("PrimaNota")))
            End If
            If (Not (ds.Tables("FattureElettroniche")) Is Nothing) Then
                MyBase.Tables.Add(New FattureElettronicheDataTable(ds.Tables("FattureElettroniche")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
End Class
