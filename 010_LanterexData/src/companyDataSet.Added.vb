' Members of the typed company dataset that its pieces (companyDataSet*.vb) use but none of them holds:
' the row-change delegates, the dataset's table fields, constructor, InitClass with the tables and their
' relations, and the table members missing from some pieces (ScadenzeDataTable among them).
Partial Public Class companyDataSet
    Inherits Global.System.Data.DataSet

    Public Delegate Sub BilancioInternoRowChangeEventHandler(ByVal sender As Object, ByVal e As BilancioInternoRowChangeEvent)
    Public Delegate Sub NazioniRowChangeEventHandler(ByVal sender As Object, ByVal e As NazioniRowChangeEvent)
    Public Delegate Sub AnagraficheRowChangeEventHandler(ByVal sender As Object, ByVal e As AnagraficheRowChangeEvent)
    Public Delegate Sub AreeGeograficheRowChangeEventHandler(ByVal sender As Object, ByVal e As AreeGeograficheRowChangeEvent)
    Public Delegate Sub AssegniRowChangeEventHandler(ByVal sender As Object, ByVal e As AssegniRowChangeEvent)
    Public Delegate Sub BarcodesRowChangeEventHandler(ByVal sender As Object, ByVal e As BarcodesRowChangeEvent)
    Public Delegate Sub CastellettoIVARowChangeEventHandler(ByVal sender As Object, ByVal e As CastellettoIVARowChangeEvent)
    Public Delegate Sub CategorieMerceologicheRowChangeEventHandler(ByVal sender As Object, ByVal e As CategorieMerceologicheRowChangeEvent)
    Public Delegate Sub CausaliDocumentiRowChangeEventHandler(ByVal sender As Object, ByVal e As CausaliDocumentiRowChangeEvent)
    Public Delegate Sub ColoriRowChangeEventHandler(ByVal sender As Object, ByVal e As ColoriRowChangeEvent)
    Public Delegate Sub ContiRowChangeEventHandler(ByVal sender As Object, ByVal e As ContiRowChangeEvent)
    Public Delegate Sub DistinteRiBaRowChangeEventHandler(ByVal sender As Object, ByVal e As DistinteRiBaRowChangeEvent)
    Public Delegate Sub DocumentiRowChangeEventHandler(ByVal sender As Object, ByVal e As DocumentiRowChangeEvent)
    Public Delegate Sub GiornaleMagazzinoRowChangeEventHandler(ByVal sender As Object, ByVal e As GiornaleMagazzinoRowChangeEvent)
    Public Delegate Sub IndirizziRowChangeEventHandler(ByVal sender As Object, ByVal e As IndirizziRowChangeEvent)
    Public Delegate Sub InventariRowChangeEventHandler(ByVal sender As Object, ByVal e As InventariRowChangeEvent)
    Public Delegate Sub ListiniRowChangeEventHandler(ByVal sender As Object, ByVal e As ListiniRowChangeEvent)
    Public Delegate Sub ListiniArticoliRowChangeEventHandler(ByVal sender As Object, ByVal e As ListiniArticoliRowChangeEvent)
    Public Delegate Sub MarcheRowChangeEventHandler(ByVal sender As Object, ByVal e As MarcheRowChangeEvent)
    Public Delegate Sub ModelliRowChangeEventHandler(ByVal sender As Object, ByVal e As ModelliRowChangeEvent)
    Public Delegate Sub ModelliCOntabiliDettagliRowChangeEventHandler(ByVal sender As Object, ByVal e As ModelliCOntabiliDettagliRowChangeEvent)
    Public Delegate Sub MovimentiRowChangeEventHandler(ByVal sender As Object, ByVal e As MovimentiRowChangeEvent)
    Public Delegate Sub PreferenzeRowChangeEventHandler(ByVal sender As Object, ByVal e As PreferenzeRowChangeEvent)
    Public Delegate Sub ProduttoriRowChangeEventHandler(ByVal sender As Object, ByVal e As ProduttoriRowChangeEvent)
    Public Delegate Sub RegistrazioniContabiliDettagliRowChangeEventHandler(ByVal sender As Object, ByVal e As RegistrazioniContabiliDettagliRowChangeEvent)
    Public Delegate Sub RepartiRowChangeEventHandler(ByVal sender As Object, ByVal e As RepartiRowChangeEvent)
    Public Delegate Sub ScadenzeRowChangeEventHandler(ByVal sender As Object, ByVal e As ScadenzeRowChangeEvent)
    Public Delegate Sub SchedeFornitoriRowChangeEventHandler(ByVal sender As Object, ByVal e As SchedeFornitoriRowChangeEvent)
    Public Delegate Sub SpeseDocumentiRowChangeEventHandler(ByVal sender As Object, ByVal e As SpeseDocumentiRowChangeEvent)
    Public Delegate Sub TipiDocumentoRowChangeEventHandler(ByVal sender As Object, ByVal e As TipiDocumentoRowChangeEvent)
    Public Delegate Sub ValuteRowChangeEventHandler(ByVal sender As Object, ByVal e As ValuteRowChangeEvent)
    Public Delegate Sub BancheRowChangeEventHandler(ByVal sender As Object, ByVal e As BancheRowChangeEvent)
    Public Delegate Sub BilancioCEERowChangeEventHandler(ByVal sender As Object, ByVal e As BilancioCEERowChangeEvent)
    Public Delegate Sub CausaliContabiliRowChangeEventHandler(ByVal sender As Object, ByVal e As CausaliContabiliRowChangeEvent)
    Public Delegate Sub CausaliMagazzinoRowChangeEventHandler(ByVal sender As Object, ByVal e As CausaliMagazzinoRowChangeEvent)
    Public Delegate Sub CausaliIVARowChangeEventHandler(ByVal sender As Object, ByVal e As CausaliIVARowChangeEvent)
    Public Delegate Sub ComponentiRowChangeEventHandler(ByVal sender As Object, ByVal e As ComponentiRowChangeEvent)
    Public Delegate Sub CategorieAnagraficheRowChangeEventHandler(ByVal sender As Object, ByVal e As CategorieAnagraficheRowChangeEvent)
    Public Delegate Sub DettagliInventarioRowChangeEventHandler(ByVal sender As Object, ByVal e As DettagliInventarioRowChangeEvent)
    Public Delegate Sub GiacenzeRowChangeEventHandler(ByVal sender As Object, ByVal e As GiacenzeRowChangeEvent)
    Public Delegate Sub GruppiMerceologiciRowChangeEventHandler(ByVal sender As Object, ByVal e As GruppiMerceologiciRowChangeEvent)
    Public Delegate Sub ListiniAgentiRowChangeEventHandler(ByVal sender As Object, ByVal e As ListiniAgentiRowChangeEvent)
    Public Delegate Sub ModalitàPagamentoRowChangeEventHandler(ByVal sender As Object, ByVal e As ModalitàPagamentoRowChangeEvent)
    Public Delegate Sub MagazziniRowChangeEventHandler(ByVal sender As Object, ByVal e As MagazziniRowChangeEvent)
    Public Delegate Sub ModelliContabiliRowChangeEventHandler(ByVal sender As Object, ByVal e As ModelliContabiliRowChangeEvent)
    Public Delegate Sub ModelliF24RowChangeEventHandler(ByVal sender As Object, ByVal e As ModelliF24RowChangeEvent)
    Public Delegate Sub PrestazioniRowChangeEventHandler(ByVal sender As Object, ByVal e As PrestazioniRowChangeEvent)
    Public Delegate Sub PagamentiRowChangeEventHandler(ByVal sender As Object, ByVal e As PagamentiRowChangeEvent)
    Public Delegate Sub RegistrazioniContabiliRowChangeEventHandler(ByVal sender As Object, ByVal e As RegistrazioniContabiliRowChangeEvent)
    Public Delegate Sub RegistriIVARowChangeEventHandler(ByVal sender As Object, ByVal e As RegistriIVARowChangeEvent)
    Public Delegate Sub SpeseRowChangeEventHandler(ByVal sender As Object, ByVal e As SpeseRowChangeEvent)
    Public Delegate Sub TaglieRowChangeEventHandler(ByVal sender As Object, ByVal e As TaglieRowChangeEvent)
    Public Delegate Sub TributiRowChangeEventHandler(ByVal sender As Object, ByVal e As TributiRowChangeEvent)
    Public Delegate Sub VisteRowChangeEventHandler(ByVal sender As Object, ByVal e As VisteRowChangeEvent)
    Public Delegate Sub StampeRowChangeEventHandler(ByVal sender As Object, ByVal e As StampeRowChangeEvent)
    Public Delegate Sub PartiteRowChangeEventHandler(ByVal sender As Object, ByVal e As PartiteRowChangeEvent)
    Public Delegate Sub RigheRowChangeEventHandler(ByVal sender As Object, ByVal e As RigheRowChangeEvent)
    Public Delegate Sub RigheStatisticheRowChangeEventHandler(ByVal sender As Object, ByVal e As RigheStatisticheRowChangeEvent)
    Public Delegate Sub StatisticheRowChangeEventHandler(ByVal sender As Object, ByVal e As StatisticheRowChangeEvent)
    Public Delegate Sub AccessiRowChangeEventHandler(ByVal sender As Object, ByVal e As AccessiRowChangeEvent)
    Public Delegate Sub BilanciRowChangeEventHandler(ByVal sender As Object, ByVal e As BilanciRowChangeEvent)
    Public Delegate Sub DettagliBilancioRowChangeEventHandler(ByVal sender As Object, ByVal e As DettagliBilancioRowChangeEvent)
    Public Delegate Sub ChiusuraIVARowChangeEventHandler(ByVal sender As Object, ByVal e As ChiusuraIVARowChangeEvent)
    Public Delegate Sub DettagliChiusuraIVARowChangeEventHandler(ByVal sender As Object, ByVal e As DettagliChiusuraIVARowChangeEvent)
    Public Delegate Sub MastriniRowChangeEventHandler(ByVal sender As Object, ByVal e As MastriniRowChangeEvent)
    Public Delegate Sub DettagliMastrinoRowChangeEventHandler(ByVal sender As Object, ByVal e As DettagliMastrinoRowChangeEvent)
    Public Delegate Sub ControMastriniRowChangeEventHandler(ByVal sender As Object, ByVal e As ControMastriniRowChangeEvent)
    Public Delegate Sub DettagliRegistroIVARowChangeEventHandler(ByVal sender As Object, ByVal e As DettagliRegistroIVARowChangeEvent)
    Public Delegate Sub RiepilogoRegistroIVARowChangeEventHandler(ByVal sender As Object, ByVal e As RiepilogoRegistroIVARowChangeEvent)
    Public Delegate Sub RegistriIVA_ElaborazioneRowChangeEventHandler(ByVal sender As Object, ByVal e As RegistriIVA_ElaborazioneRowChangeEvent)
    Public Delegate Sub DettagliDistintaRiBaRowChangeEventHandler(ByVal sender As Object, ByVal e As DettagliDistintaRiBaRowChangeEvent)
    Public Delegate Sub DettagliAccorpatiDistintaRiBaRowChangeEventHandler(ByVal sender As Object, ByVal e As DettagliAccorpatiDistintaRiBaRowChangeEvent)
    Public Delegate Sub ArticoliRowChangeEventHandler(ByVal sender As Object, ByVal e As ArticoliRowChangeEvent)
    Public Delegate Sub SchedeClientiRowChangeEventHandler(ByVal sender As Object, ByVal e As SchedeClientiRowChangeEvent)
    Public Delegate Sub PrimaNotaRowChangeEventHandler(ByVal sender As Object, ByVal e As PrimaNotaRowChangeEvent)
    Public Delegate Sub FattureElettronicheRowChangeEventHandler(ByVal sender As Object, ByVal e As FattureElettronicheRowChangeEvent)

    Private tableBilancioInterno As BilancioInternoDataTable
    Private tableNazioni As NazioniDataTable
    Private tableAnagrafiche As AnagraficheDataTable
    Private tableAreeGeografiche As AreeGeograficheDataTable
    Private tableAssegni As AssegniDataTable
    Private tableBarcodes As BarcodesDataTable
    Private tableCastellettoIVA As CastellettoIVADataTable
    Private tableCategorieMerceologiche As CategorieMerceologicheDataTable
    Private tableCausaliDocumenti As CausaliDocumentiDataTable
    Private tableColori As ColoriDataTable
    Private tableConti As ContiDataTable
    Private tableDistinteRiBa As DistinteRiBaDataTable
    Private tableDocumenti As DocumentiDataTable
    Private tableGiornaleMagazzino As GiornaleMagazzinoDataTable
    Private tableIndirizzi As IndirizziDataTable
    Private tableInventari As InventariDataTable
    Private tableListini As ListiniDataTable
    Private tableListiniArticoli As ListiniArticoliDataTable
    Private tableMarche As MarcheDataTable
    Private tableModelli As ModelliDataTable
    Private tableModelliCOntabiliDettagli As ModelliCOntabiliDettagliDataTable
    Private tableMovimenti As MovimentiDataTable
    Private tablePreferenze As PreferenzeDataTable
    Private tableProduttori As ProduttoriDataTable
    Private tableRegistrazioniContabiliDettagli As RegistrazioniContabiliDettagliDataTable
    Private tableReparti As RepartiDataTable
    Private tableScadenze As ScadenzeDataTable
    Private tableSchedeFornitori As SchedeFornitoriDataTable
    Private tableSpeseDocumenti As SpeseDocumentiDataTable
    Private tableTipiDocumento As TipiDocumentoDataTable
    Private tableValute As ValuteDataTable
    Private tableBanche As BancheDataTable
    Private tableBilancioCEE As BilancioCEEDataTable
    Private tableCausaliContabili As CausaliContabiliDataTable
    Private tableCausaliMagazzino As CausaliMagazzinoDataTable
    Private tableCausaliIVA As CausaliIVADataTable
    Private tableComponenti As ComponentiDataTable
    Private tableCategorieAnagrafiche As CategorieAnagraficheDataTable
    Private tableDettagliInventario As DettagliInventarioDataTable
    Private tableGiacenze As GiacenzeDataTable
    Private tableGruppiMerceologici As GruppiMerceologiciDataTable
    Private tableListiniAgenti As ListiniAgentiDataTable
    Private tableModalitàPagamento As ModalitàPagamentoDataTable
    Private tableMagazzini As MagazziniDataTable
    Private tableModelliContabili As ModelliContabiliDataTable
    Private tableModelliF24 As ModelliF24DataTable
    Private tablePrestazioni As PrestazioniDataTable
    Private tablePagamenti As PagamentiDataTable
    Private tableRegistrazioniContabili As RegistrazioniContabiliDataTable
    Private tableRegistriIVA As RegistriIVADataTable
    Private tableSpese As SpeseDataTable
    Private tableTaglie As TaglieDataTable
    Private tableTributi As TributiDataTable
    Private tableViste As VisteDataTable
    Private tableStampe As StampeDataTable
    Private tablePartite As PartiteDataTable
    Private tableRighe As RigheDataTable
    Private tableRigheStatistiche As RigheStatisticheDataTable
    Private tableStatistiche As StatisticheDataTable
    Private tableAccessi As AccessiDataTable
    Private tableBilanci As BilanciDataTable
    Private tableDettagliBilancio As DettagliBilancioDataTable
    Private tableChiusuraIVA As ChiusuraIVADataTable
    Private tableDettagliChiusuraIVA As DettagliChiusuraIVADataTable
    Private tableMastrini As MastriniDataTable
    Private tableDettagliMastrino As DettagliMastrinoDataTable
    Private tableControMastrini As ControMastriniDataTable
    Private tableDettagliRegistroIVA As DettagliRegistroIVADataTable
    Private tableRiepilogoRegistroIVA As RiepilogoRegistroIVADataTable
    Private tableRegistriIVA_Elaborazione As RegistriIVA_ElaborazioneDataTable
    Private tableDettagliDistintaRiBa As DettagliDistintaRiBaDataTable
    Private tableDettagliAccorpatiDistintaRiBa As DettagliAccorpatiDistintaRiBaDataTable
    Private tableArticoli As ArticoliDataTable
    Private tableSchedeClienti As SchedeClientiDataTable
    Private tablePrimaNota As PrimaNotaDataTable
    Private tableFattureElettroniche As FattureElettronicheDataTable
    Private relationFK_RegistrazioniContabili_CastellettoIVA As Global.System.Data.DataRelation
    Private relationFK_CausaliIVA_CastellettoIVA As Global.System.Data.DataRelation
    Private relationFK_RegistriIVA_CastellettoIVA As Global.System.Data.DataRelation
    Private relationFK_Articoli_Colori As Global.System.Data.DataRelation
    Private relationFK_BilancioCEEPositivo_Conti As Global.System.Data.DataRelation
    Private relationFK_BilancioCEENegativo_Conti As Global.System.Data.DataRelation
    Private relationFK_Banche_Conti As Global.System.Data.DataRelation
    Private relationFK_Banche_DistinteRiBa As Global.System.Data.DataRelation
    Private relationFK_Movimenti_GiornaleMagazzino As Global.System.Data.DataRelation
    Private relationFK_Articoli_GiornaleMagazzino As Global.System.Data.DataRelation
    Private relationFK_Listini_GiornaleMagazzino As Global.System.Data.DataRelation
    Private relationFK_Magazzini_GiornaleMagazzino As Global.System.Data.DataRelation
    Private relationFK_ListiniArticoli_GiornaleMagazzino As Global.System.Data.DataRelation
    Private relationFK_CausaliIVA_GiornaleMagazzino As Global.System.Data.DataRelation
    Private relationFK_Taglie_GiornaleMagazzino As Global.System.Data.DataRelation
    Private relationFK_Reparti_GiornaleMagazzino As Global.System.Data.DataRelation
    Private relationFK_Anagrafiche_Indirizzi As Global.System.Data.DataRelation
    Private relationFK_Magazzini_Inventari As Global.System.Data.DataRelation
    Private relationFK_Anagrafiche_Listini As Global.System.Data.DataRelation
    Private relationFK_Valute_Listini As Global.System.Data.DataRelation
    Private relationFK_Articoli_ListiniArticoli As Global.System.Data.DataRelation
    Private relationFK_Prestazioni_ListiniArticoli As Global.System.Data.DataRelation
    Private relationFK_Listini_ListiniArticoli As Global.System.Data.DataRelation
    Private relationFK_ModelliContabili_ModelliContabiliDettagli As Global.System.Data.DataRelation
    Private relationFK_CausaliContabili_ModelliContabiliDettagli As Global.System.Data.DataRelation
    Private relationFK_Conti_ModelliContabiliDettagli As Global.System.Data.DataRelation
    Private relationFK_RegistrazioniContabili_RegistrazioniContabiliDettagli As Global.System.Data.DataRelation
    Private relationFK_Scadenze_RegistrazioniContabiliDettagli As Global.System.Data.DataRelation
    Private relationFK_CausaliContabili_RegistrazioniContabiliDettagli As Global.System.Data.DataRelation
    Private relationFK_Partite_RegistrazioniContabiliDettagli As Global.System.Data.DataRelation
    Private relationFK_RegistrazioniContabiliEmissione_RegistrazioniContabiliDettagli As Global.System.Data.DataRelation
    Private relationFK_CausaliIVA_Reparti As Global.System.Data.DataRelation
    Private relationFK_Anagrafiche_SchedeFornitori As Global.System.Data.DataRelation
    Private relationFK_Pagamenti_SchedeFornitori As Global.System.Data.DataRelation
    Private relationFK_Listini_SchedeFornitori As Global.System.Data.DataRelation
    Private relationFK_Anagrafiche_SchedeFornitori1 As Global.System.Data.DataRelation
    Private relationFK_CategorieAnagrafiche_SchedeFornitori As Global.System.Data.DataRelation
    Private relationFK_CausaliIVA_SchedeFornitori As Global.System.Data.DataRelation
    Private relationFK_Documenti_SpeseDocumenti As Global.System.Data.DataRelation
    Private relationFK_Spese_SpeseDocumenti As Global.System.Data.DataRelation
    Private relationFK_CausaliIVA_SpeseDocumenti As Global.System.Data.DataRelation
    Private relationFK_BilancioCEE_BilancioCEE As Global.System.Data.DataRelation
    Private relationFK_Articoli_Componenti As Global.System.Data.DataRelation
    Private relationFK_Componenti_Componenti As Global.System.Data.DataRelation
    Private relationFK_Bilancio_Bilancio As Global.System.Data.DataRelation
    Private relationFK_Inventari_DettagliInventario As Global.System.Data.DataRelation
    Private relationFK_Articoli_DettagliInventario As Global.System.Data.DataRelation
    Private relationFK_Magazzini_Giacenze As Global.System.Data.DataRelation
    Private relationFK_Articoli_Giacenze As Global.System.Data.DataRelation
    Private relationFK_Anagrafiche_ListiniAgenti As Global.System.Data.DataRelation
    Private relationFK_ListiniArticoli_ListiniAgenti As Global.System.Data.DataRelation
    Private relationFK_RegistriIVA_ModelliContabili As Global.System.Data.DataRelation
    Private relationFK_CategorieMerceologiche_Prestazioni As Global.System.Data.DataRelation
    Private relationFK_GruppiMerceologici_Prestazioni As Global.System.Data.DataRelation
    Private relationFK_CausaliIVA_Prestazioni As Global.System.Data.DataRelation
    Private relationFK_Anagrafiche_RegistrazioniContabili As Global.System.Data.DataRelation
    Private relationFK_RegistriIVA_RegistrazioniContabili As Global.System.Data.DataRelation
    Private relationFK_Pagamenti_RegistrazioniContabili As Global.System.Data.DataRelation
    Private relationFK_Documenti_RegistrazioniContabili As Global.System.Data.DataRelation
    Private relationFK_CausaliIVA_Spese As Global.System.Data.DataRelation
    Private relationFK_ModelliF24_Tributi As Global.System.Data.DataRelation
    Private relationFK_Documenti_Righe As Global.System.Data.DataRelation
    Private relationFK_Articoli_Righe As Global.System.Data.DataRelation
    Private relationFK_Prestazioni_Righe As Global.System.Data.DataRelation
    Private relationFK_Magazzini_Righe As Global.System.Data.DataRelation
    Private relationFK_CausaliIVA_Righe As Global.System.Data.DataRelation
    Private relationFK_Listini_Righe As Global.System.Data.DataRelation
    Private relationFK_ListiniArticoli_Righe As Global.System.Data.DataRelation
    Private relationFK_Documenti_Righe1 As Global.System.Data.DataRelation
    Private relationFK_RigheOrdine_Righe As Global.System.Data.DataRelation
    Private relationFK_Taglie_Righe As Global.System.Data.DataRelation
    Private relationFK_Nazioni_Anagrafiche As Global.System.Data.DataRelation
    Private relationFK_AreeGeografiche_Anagrafiche As Global.System.Data.DataRelation
    Private relationFK_Modelli_Anagrafiche As Global.System.Data.DataRelation
    Private relationFK_Valute_Anagrafiche As Global.System.Data.DataRelation
    Private relationFK_Indirizzi_Anagrafiche As Global.System.Data.DataRelation
    Private relationFK_Righe_RigheStatistiche As Global.System.Data.DataRelation
    Private relationFK_Documenti_RigheStatistiche As Global.System.Data.DataRelation
    Private relationFK_Agenti_RigheStatistiche As Global.System.Data.DataRelation
    Private relationFKAnagrafiche_RigheStatistiche As Global.System.Data.DataRelation
    Private relationFK_AreeGeografiche_RigheStatistiche As Global.System.Data.DataRelation
    Private relationFK_AgentiAreeGeografiche_RigheStatistiche As Global.System.Data.DataRelation
    Private relationFK_Magazzini_RigheStatistiche As Global.System.Data.DataRelation
    Private relationFK_Prestazioni_RigheStatistiche As Global.System.Data.DataRelation
    Private relationFK_Articoli_RigheStatistiche As Global.System.Data.DataRelation
    Private relationFK_CategorieAnagrafiche_RigheStatistiche As Global.System.Data.DataRelation
    Private relationFK_CapiAreaArea_RigheStatistiche As Global.System.Data.DataRelation
    Private relationFK_CapoArea_RigheStatistiche As Global.System.Data.DataRelation
    Private relationFK_Nazioni_RigheStatistiche As Global.System.Data.DataRelation
    Private relationFK_TipiDocumento_RigheStatistiche As Global.System.Data.DataRelation
    Private relationFK_Bilanci_DettagliBilancio As Global.System.Data.DataRelation
    Private relationFK_ChiusuraIVA_DettagliChiusuraIVA As Global.System.Data.DataRelation
    Private relationFK_Mastrini_DettagliMastrino As Global.System.Data.DataRelation
    Private relationFK_DettagliMastrino_ControMastrini As Global.System.Data.DataRelation
    Private relationFK_RegistriIVA_DettagliRegistroIVA As Global.System.Data.DataRelation
    Private relationFK_RegistriIVA_RiepilogoRegistroIVA As Global.System.Data.DataRelation
    Private relationFK_DistinteRiBa_DettagliDistintaRiBa As Global.System.Data.DataRelation
    Private relationFK_Anagrafiche_DettagliDistintaRiBa As Global.System.Data.DataRelation
    Private relationFK_ModalitàPagamento_DettagliDistintaRiBa As Global.System.Data.DataRelation
    Private relationFK_Documenti_DettagliDistintaRiBa As Global.System.Data.DataRelation
    Private relationFK_DistinteRiBa_DettagliAccorpatiDistintaRiBa As Global.System.Data.DataRelation
    Private relationFK_Anagrafiche_DettagliAccorpatiDistintaRiBa As Global.System.Data.DataRelation
    Private relationFK_ModalitàPagamento_DettagliAccorpatiDistintaRiBa As Global.System.Data.DataRelation
    Private relationFK_Documenti_DettagliAccorpatiDistintaRiBa As Global.System.Data.DataRelation
    Private relationFK_CategorieMerceologiche_Articoli As Global.System.Data.DataRelation
    Private relationFK_GruppiMerceologici_Articoli As Global.System.Data.DataRelation
    Private relationFK_CausaliIVA_Articoli As Global.System.Data.DataRelation
    Private relationFK_Taglie_Articoli As Global.System.Data.DataRelation
    Private relationFK_Marche_Articoli As Global.System.Data.DataRelation
    Private relationFK_Produttori_Articoli As Global.System.Data.DataRelation
    Private relationFK_Reparti_Articoli As Global.System.Data.DataRelation
    Private relationFK_Conti_ArticoliVendita As Global.System.Data.DataRelation
    Private relationFK_Conti_ArticoliAcquisto As Global.System.Data.DataRelation
    Private relationFK_Anagrafiche_SchedeClienti As Global.System.Data.DataRelation
    Private relationFK_Anagrafiche_SchedeClienti1 As Global.System.Data.DataRelation
    Private relationFK_Pagamenti_SchedeClienti As Global.System.Data.DataRelation
    Private relationFK_Listini_SchedeClienti As Global.System.Data.DataRelation
    Private relationFK_CategorieAnagrafiche_SchedeClienti As Global.System.Data.DataRelation
    Private relationFK_CausaliIVA_SchedeClienti As Global.System.Data.DataRelation
    Private relationFK_Banche_PrimaNota As Global.System.Data.DataRelation
    Private relationFK_ModalitàPagamento_PrimaNota As Global.System.Data.DataRelation
    Private relationFK_Anagrafiche_PrimaNota As Global.System.Data.DataRelation
    Private relationFK_Documenti_PrimaNota As Global.System.Data.DataRelation
    Private relationFK_Scadenze_PrimaNota As Global.System.Data.DataRelation
    Private relationFK_PrimaNota_PrimaNota As Global.System.Data.DataRelation
    Private relationFK_Banche_Assegni As Global.System.Data.DataRelation
    Private relationFK_Documenti_Movimenti As Global.System.Data.DataRelation
    Private relationFK_Anagrafiche_Movimenti As Global.System.Data.DataRelation
    Private relationFK_CausaliMagazzino_Movimenti As Global.System.Data.DataRelation
    Private relationFK_ModalitàPagamento_Preferenze As Global.System.Data.DataRelation
    Private relationFK_Listini_Preferenze As Global.System.Data.DataRelation
    Private relationFK_Magazzini_Preferenze As Global.System.Data.DataRelation
    Private relationFK_CausaliMagazzino_Preferenze As Global.System.Data.DataRelation
    Private relationFK_CausaliIVA_Preferenze As Global.System.Data.DataRelation
    Private relationFK_Documenti_Scadenze As Global.System.Data.DataRelation
    Private relationFK_DistinteRiBa_Scadenze As Global.System.Data.DataRelation
    Private relationFK_ModalitàPagamento_Scadenze As Global.System.Data.DataRelation
    Private relationFK_RegistrazioniContabili_Scadenze As Global.System.Data.DataRelation
    Private relationFK_Anagrafiche_Scadenze As Global.System.Data.DataRelation
    Private relationFK_Partite_Scadenze As Global.System.Data.DataRelation
    Private relationFK_Banche_Pagamenti As Global.System.Data.DataRelation
    Private relationFK_Spese_Pagamenti As Global.System.Data.DataRelation
    Private relationFK_Modelli_Pagamenti As Global.System.Data.DataRelation
    Private relationFK_ModalitàPagamento_Pagamenti As Global.System.Data.DataRelation
    Private relationFK_CausaliIVA_IVACassaPrevidenziale As Global.System.Data.DataRelation
    Private relationFK_CausaliIVA_Documenti4 As Global.System.Data.DataRelation
    Private relationFK_CausaliIVA_Documenti3 As Global.System.Data.DataRelation
    Private relationFK_CausaliIVA_Documenti2 As Global.System.Data.DataRelation
    Private relationFK_CausaliIVA_Documenti1 As Global.System.Data.DataRelation
    Private relationFK_CausaliMagazzino_Documenti As Global.System.Data.DataRelation
    Private relationFK_Valute_Documenti As Global.System.Data.DataRelation
    Private relationFK_Modelli_Documenti As Global.System.Data.DataRelation
    Private relationFK_Indirizzi_Documenti As Global.System.Data.DataRelation
    Private relationFK_Anagrafiche_Documenti2 As Global.System.Data.DataRelation
    Private relationFK_Pagamenti_Documenti As Global.System.Data.DataRelation
    Private relationFK_Anagrafiche_Documenti1 As Global.System.Data.DataRelation
    Private relationFK_CausaliDocumenti_Documenti As Global.System.Data.DataRelation
    Private relationFK_Anagrafiche_Documenti As Global.System.Data.DataRelation
    Private relationFK_TipiDocumento_Documenti As Global.System.Data.DataRelation
    Private relationFK_Documenti_FattureElettroniche As Global.System.Data.DataRelation
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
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

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property SchedeFornitori() As SchedeFornitoriDataTable
        Get
            Return Me.tableSchedeFornitori
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property SpeseDocumenti() As SpeseDocumentiDataTable
        Get
            Return Me.tableSpeseDocumenti
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property TipiDocumento() As TipiDocumentoDataTable
        Get
            Return Me.tableTipiDocumento
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Valute() As ValuteDataTable
        Get
            Return Me.tableValute
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Banche() As BancheDataTable
        Get
            Return Me.tableBanche
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property BilancioCEE() As BilancioCEEDataTable
        Get
            Return Me.tableBilancioCEE
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property CausaliContabili() As CausaliContabiliDataTable
        Get
            Return Me.tableCausaliContabili
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property CausaliMagazzino() As CausaliMagazzinoDataTable
        Get
            Return Me.tableCausaliMagazzino
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property CausaliIVA() As CausaliIVADataTable
        Get
            Return Me.tableCausaliIVA
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Componenti() As ComponentiDataTable
        Get
            Return Me.tableComponenti
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property CategorieAnagrafiche() As CategorieAnagraficheDataTable
        Get
            Return Me.tableCategorieAnagrafiche
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property DettagliInventario() As DettagliInventarioDataTable
        Get
            Return Me.tableDettagliInventario
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Giacenze() As GiacenzeDataTable
        Get
            Return Me.tableGiacenze
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property GruppiMerceologici() As GruppiMerceologiciDataTable
        Get
            Return Me.tableGruppiMerceologici
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property ListiniAgenti() As ListiniAgentiDataTable
        Get
            Return Me.tableListiniAgenti
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property ModalitàPagamento() As ModalitàPagamentoDataTable
        Get
            Return Me.tableModalitàPagamento
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Magazzini() As MagazziniDataTable
        Get
            Return Me.tableMagazzini
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property ModelliContabili() As ModelliContabiliDataTable
        Get
            Return Me.tableModelliContabili
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property ModelliF24() As ModelliF24DataTable
        Get
            Return Me.tableModelliF24
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Prestazioni() As PrestazioniDataTable
        Get
            Return Me.tablePrestazioni
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Pagamenti() As PagamentiDataTable
        Get
            Return Me.tablePagamenti
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property RegistrazioniContabili() As RegistrazioniContabiliDataTable
        Get
            Return Me.tableRegistrazioniContabili
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property RegistriIVA() As RegistriIVADataTable
        Get
            Return Me.tableRegistriIVA
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Spese() As SpeseDataTable
        Get
            Return Me.tableSpese
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Taglie() As TaglieDataTable
        Get
            Return Me.tableTaglie
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Tributi() As TributiDataTable
        Get
            Return Me.tableTributi
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Viste() As VisteDataTable
        Get
            Return Me.tableViste
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Stampe() As StampeDataTable
        Get
            Return Me.tableStampe
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Partite() As PartiteDataTable
        Get
            Return Me.tablePartite
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Righe() As RigheDataTable
        Get
            Return Me.tableRighe
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property RigheStatistiche() As RigheStatisticheDataTable
        Get
            Return Me.tableRigheStatistiche
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Statistiche() As StatisticheDataTable
        Get
            Return Me.tableStatistiche
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Accessi() As AccessiDataTable
        Get
            Return Me.tableAccessi
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Bilanci() As BilanciDataTable
        Get
            Return Me.tableBilanci
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property DettagliBilancio() As DettagliBilancioDataTable
        Get
            Return Me.tableDettagliBilancio
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property ChiusuraIVA() As ChiusuraIVADataTable
        Get
            Return Me.tableChiusuraIVA
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property DettagliChiusuraIVA() As DettagliChiusuraIVADataTable
        Get
            Return Me.tableDettagliChiusuraIVA
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Mastrini() As MastriniDataTable
        Get
            Return Me.tableMastrini
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property DettagliMastrino() As DettagliMastrinoDataTable
        Get
            Return Me.tableDettagliMastrino
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property ControMastrini() As ControMastriniDataTable
        Get
            Return Me.tableControMastrini
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property DettagliRegistroIVA() As DettagliRegistroIVADataTable
        Get
            Return Me.tableDettagliRegistroIVA
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property RiepilogoRegistroIVA() As RiepilogoRegistroIVADataTable
        Get
            Return Me.tableRiepilogoRegistroIVA
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property RegistriIVA_Elaborazione() As RegistriIVA_ElaborazioneDataTable
        Get
            Return Me.tableRegistriIVA_Elaborazione
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property DettagliDistintaRiBa() As DettagliDistintaRiBaDataTable
        Get
            Return Me.tableDettagliDistintaRiBa
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property DettagliAccorpatiDistintaRiBa() As DettagliAccorpatiDistintaRiBaDataTable
        Get
            Return Me.tableDettagliAccorpatiDistintaRiBa
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Articoli() As ArticoliDataTable
        Get
            Return Me.tableArticoli
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property SchedeClienti() As SchedeClientiDataTable
        Get
            Return Me.tableSchedeClienti
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property PrimaNota() As PrimaNotaDataTable
        Get
            Return Me.tablePrimaNota
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property FattureElettroniche() As FattureElettronicheDataTable
        Get
            Return Me.tableFattureElettroniche
        End Get
    End Property

    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As companyDataSet = CType(MyBase.Clone,companyDataSet)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBilancioInterno = CType(MyBase.Tables("BilancioInterno"),BilancioInternoDataTable)
        If (initTable = true) AndAlso (Not (Me.tableBilancioInterno) Is Nothing) Then
            Me.tableBilancioInterno.InitVars
        End If
        Me.tableNazioni = CType(MyBase.Tables("Nazioni"),NazioniDataTable)
        If (initTable = true) AndAlso (Not (Me.tableNazioni) Is Nothing) Then
            Me.tableNazioni.InitVars
        End If
        Me.tableAnagrafiche = CType(MyBase.Tables("Anagrafiche"),AnagraficheDataTable)
        If (initTable = true) AndAlso (Not (Me.tableAnagrafiche) Is Nothing) Then
            Me.tableAnagrafiche.InitVars
        End If
        Me.tableAreeGeografiche = CType(MyBase.Tables("AreeGeografiche"),AreeGeograficheDataTable)
        If (initTable = true) AndAlso (Not (Me.tableAreeGeografiche) Is Nothing) Then
            Me.tableAreeGeografiche.InitVars
        End If
        Me.tableAssegni = CType(MyBase.Tables("Assegni"),AssegniDataTable)
        If (initTable = true) AndAlso (Not (Me.tableAssegni) Is Nothing) Then
            Me.tableAssegni.InitVars
        End If
        Me.tableBarcodes = CType(MyBase.Tables("Barcodes"),BarcodesDataTable)
        If (initTable = true) AndAlso (Not (Me.tableBarcodes) Is Nothing) Then
            Me.tableBarcodes.InitVars
        End If
        Me.tableCastellettoIVA = CType(MyBase.Tables("CastellettoIVA"),CastellettoIVADataTable)
        If (initTable = true) AndAlso (Not (Me.tableCastellettoIVA) Is Nothing) Then
            Me.tableCastellettoIVA.InitVars
        End If
        Me.tableCategorieMerceologiche = CType(MyBase.Tables("CategorieMerceologiche"),CategorieMerceologicheDataTable)
        If (initTable = true) AndAlso (Not (Me.tableCategorieMerceologiche) Is Nothing) Then
            Me.tableCategorieMerceologiche.InitVars
        End If
        Me.tableCausaliDocumenti = CType(MyBase.Tables("CausaliDocumenti"),CausaliDocumentiDataTable)
        If (initTable = true) AndAlso (Not (Me.tableCausaliDocumenti) Is Nothing) Then
            Me.tableCausaliDocumenti.InitVars
        End If
        Me.tableColori = CType(MyBase.Tables("Colori"),ColoriDataTable)
        If (initTable = true) AndAlso (Not (Me.tableColori) Is Nothing) Then
            Me.tableColori.InitVars
        End If
        Me.tableConti = CType(MyBase.Tables("Conti"),ContiDataTable)
        If (initTable = true) AndAlso (Not (Me.tableConti) Is Nothing) Then
            Me.tableConti.InitVars
        End If
        Me.tableDistinteRiBa = CType(MyBase.Tables("DistinteRiBa"),DistinteRiBaDataTable)
        If (initTable = true) AndAlso (Not (Me.tableDistinteRiBa) Is Nothing) Then
            Me.tableDistinteRiBa.InitVars
        End If
        Me.tableDocumenti = CType(MyBase.Tables("Documenti"),DocumentiDataTable)
        If (initTable = true) AndAlso (Not (Me.tableDocumenti) Is Nothing) Then
            Me.tableDocumenti.InitVars
        End If
        Me.tableGiornaleMagazzino = CType(MyBase.Tables("GiornaleMagazzino"),GiornaleMagazzinoDataTable)
        If (initTable = true) AndAlso (Not (Me.tableGiornaleMagazzino) Is Nothing) Then
            Me.tableGiornaleMagazzino.InitVars
        End If
        Me.tableIndirizzi = CType(MyBase.Tables("Indirizzi"),IndirizziDataTable)
        If (initTable = true) AndAlso (Not (Me.tableIndirizzi) Is Nothing) Then
            Me.tableIndirizzi.InitVars
        End If
        Me.tableInventari = CType(MyBase.Tables("Inventari"),InventariDataTable)
        If (initTable = true) AndAlso (Not (Me.tableInventari) Is Nothing) Then
            Me.tableInventari.InitVars
        End If
        Me.tableListini = CType(MyBase.Tables("Listini"),ListiniDataTable)
        If (initTable = true) AndAlso (Not (Me.tableListini) Is Nothing) Then
            Me.tableListini.InitVars
        End If
        Me.tableListiniArticoli = CType(MyBase.Tables("ListiniArticoli"),ListiniArticoliDataTable)
        If (initTable = true) AndAlso (Not (Me.tableListiniArticoli) Is Nothing) Then
            Me.tableListiniArticoli.InitVars
        End If
        Me.tableMarche = CType(MyBase.Tables("Marche"),MarcheDataTable)
        If (initTable = true) AndAlso (Not (Me.tableMarche) Is Nothing) Then
            Me.tableMarche.InitVars
        End If
        Me.tableModelli = CType(MyBase.Tables("Modelli"),ModelliDataTable)
        If (initTable = true) AndAlso (Not (Me.tableModelli) Is Nothing) Then
            Me.tableModelli.InitVars
        End If
        Me.tableModelliCOntabiliDettagli = CType(MyBase.Tables("ModelliContabiliDettagli"),ModelliCOntabiliDettagliDataTable)
        If (initTable = true) AndAlso (Not (Me.tableModelliCOntabiliDettagli) Is Nothing) Then
            Me.tableModelliCOntabiliDettagli.InitVars
        End If
        Me.tableMovimenti = CType(MyBase.Tables("Movimenti"),MovimentiDataTable)
        If (initTable = true) AndAlso (Not (Me.tableMovimenti) Is Nothing) Then
            Me.tableMovimenti.InitVars
        End If
        Me.tablePreferenze = CType(MyBase.Tables("Preferenze"),PreferenzeDataTable)
        If (initTable = true) AndAlso (Not (Me.tablePreferenze) Is Nothing) Then
            Me.tablePreferenze.InitVars
        End If
        Me.tableProduttori = CType(MyBase.Tables("Produttori"),ProduttoriDataTable)
        If (initTable = true) AndAlso (Not (Me.tableProduttori) Is Nothing) Then
            Me.tableProduttori.InitVars
        End If
        Me.tableRegistrazioniContabiliDettagli = CType(MyBase.Tables("RegistrazioniContabiliDettagli"),RegistrazioniContabiliDettagliDataTable)
        If (initTable = true) AndAlso (Not (Me.tableRegistrazioniContabiliDettagli) Is Nothing) Then
            Me.tableRegistrazioniContabiliDettagli.InitVars
        End If
        Me.tableReparti = CType(MyBase.Tables("Reparti"),RepartiDataTable)
        If (initTable = true) AndAlso (Not (Me.tableReparti) Is Nothing) Then
            Me.tableReparti.InitVars
        End If
        Me.tableScadenze = CType(MyBase.Tables("Scadenze"),ScadenzeDataTable)
        If (initTable = true) AndAlso (Not (Me.tableScadenze) Is Nothing) Then
            Me.tableScadenze.InitVars
        End If
        Me.tableSchedeFornitori = CType(MyBase.Tables("SchedeFornitori"),SchedeFornitoriDataTable)
        If (initTable = true) AndAlso (Not (Me.tableSchedeFornitori) Is Nothing) Then
            Me.tableSchedeFornitori.InitVars
        End If
        Me.tableSpeseDocumenti = CType(MyBase.Tables("SpeseDocumenti"),SpeseDocumentiDataTable)
        If (initTable = true) AndAlso (Not (Me.tableSpeseDocumenti) Is Nothing) Then
            Me.tableSpeseDocumenti.InitVars
        End If
        Me.tableTipiDocumento = CType(MyBase.Tables("TipiDocumento"),TipiDocumentoDataTable)
        If (initTable = true) AndAlso (Not (Me.tableTipiDocumento) Is Nothing) Then
            Me.tableTipiDocumento.InitVars
        End If
        Me.tableValute = CType(MyBase.Tables("Valute"),ValuteDataTable)
        If (initTable = true) AndAlso (Not (Me.tableValute) Is Nothing) Then
            Me.tableValute.InitVars
        End If
        Me.tableBanche = CType(MyBase.Tables("Banche"),BancheDataTable)
        If (initTable = true) AndAlso (Not (Me.tableBanche) Is Nothing) Then
            Me.tableBanche.InitVars
        End If
        Me.tableBilancioCEE = CType(MyBase.Tables("BilancioCEE"),BilancioCEEDataTable)
        If (initTable = true) AndAlso (Not (Me.tableBilancioCEE) Is Nothing) Then
            Me.tableBilancioCEE.InitVars
        End If
        Me.tableCausaliContabili = CType(MyBase.Tables("CausaliContabili"),CausaliContabiliDataTable)
        If (initTable = true) AndAlso (Not (Me.tableCausaliContabili) Is Nothing) Then
            Me.tableCausaliContabili.InitVars
        End If
        Me.tableCausaliMagazzino = CType(MyBase.Tables("CausaliMagazzino"),CausaliMagazzinoDataTable)
        If (initTable = true) AndAlso (Not (Me.tableCausaliMagazzino) Is Nothing) Then
            Me.tableCausaliMagazzino.InitVars
        End If
        Me.tableCausaliIVA = CType(MyBase.Tables("CausaliIVA"),CausaliIVADataTable)
        If (initTable = true) AndAlso (Not (Me.tableCausaliIVA) Is Nothing) Then
            Me.tableCausaliIVA.InitVars
        End If
        Me.tableComponenti = CType(MyBase.Tables("Componenti"),ComponentiDataTable)
        If (initTable = true) AndAlso (Not (Me.tableComponenti) Is Nothing) Then
            Me.tableComponenti.InitVars
        End If
        Me.tableCategorieAnagrafiche = CType(MyBase.Tables("CategorieAnagrafiche"),CategorieAnagraficheDataTable)
        If (initTable = true) AndAlso (Not (Me.tableCategorieAnagrafiche) Is Nothing) Then
            Me.tableCategorieAnagrafiche.InitVars
        End If
        Me.tableDettagliInventario = CType(MyBase.Tables("DettagliInventario"),DettagliInventarioDataTable)
        If (initTable = true) AndAlso (Not (Me.tableDettagliInventario) Is Nothing) Then
            Me.tableDettagliInventario.InitVars
        End If
        Me.tableGiacenze = CType(MyBase.Tables("Giacenze"),GiacenzeDataTable)
        If (initTable = true) AndAlso (Not (Me.tableGiacenze) Is Nothing) Then
            Me.tableGiacenze.InitVars
        End If
        Me.tableGruppiMerceologici = CType(MyBase.Tables("GruppiMerceologici"),GruppiMerceologiciDataTable)
        If (initTable = true) AndAlso (Not (Me.tableGruppiMerceologici) Is Nothing) Then
            Me.tableGruppiMerceologici.InitVars
        End If
        Me.tableListiniAgenti = CType(MyBase.Tables("ListiniAgenti"),ListiniAgentiDataTable)
        If (initTable = true) AndAlso (Not (Me.tableListiniAgenti) Is Nothing) Then
            Me.tableListiniAgenti.InitVars
        End If
        Me.tableModalitàPagamento = CType(MyBase.Tables("ModalitàPagamento"),ModalitàPagamentoDataTable)
        If (initTable = true) AndAlso (Not (Me.tableModalitàPagamento) Is Nothing) Then
            Me.tableModalitàPagamento.InitVars
        End If
        Me.tableMagazzini = CType(MyBase.Tables("Magazzini"),MagazziniDataTable)
        If (initTable = true) AndAlso (Not (Me.tableMagazzini) Is Nothing) Then
            Me.tableMagazzini.InitVars
        End If
        Me.tableModelliContabili = CType(MyBase.Tables("ModelliContabili"),ModelliContabiliDataTable)
        If (initTable = true) AndAlso (Not (Me.tableModelliContabili) Is Nothing) Then
            Me.tableModelliContabili.InitVars
        End If
        Me.tableModelliF24 = CType(MyBase.Tables("ModelliF24"),ModelliF24DataTable)
        If (initTable = true) AndAlso (Not (Me.tableModelliF24) Is Nothing) Then
            Me.tableModelliF24.InitVars
        End If
        Me.tablePrestazioni = CType(MyBase.Tables("Prestazioni"),PrestazioniDataTable)
        If (initTable = true) AndAlso (Not (Me.tablePrestazioni) Is Nothing) Then
            Me.tablePrestazioni.InitVars
        End If
        Me.tablePagamenti = CType(MyBase.Tables("Pagamenti"),PagamentiDataTable)
        If (initTable = true) AndAlso (Not (Me.tablePagamenti) Is Nothing) Then
            Me.tablePagamenti.InitVars
        End If
        Me.tableRegistrazioniContabili = CType(MyBase.Tables("RegistrazioniContabili"),RegistrazioniContabiliDataTable)
        If (initTable = true) AndAlso (Not (Me.tableRegistrazioniContabili) Is Nothing) Then
            Me.tableRegistrazioniContabili.InitVars
        End If
        Me.tableRegistriIVA = CType(MyBase.Tables("RegistriIVA"),RegistriIVADataTable)
        If (initTable = true) AndAlso (Not (Me.tableRegistriIVA) Is Nothing) Then
            Me.tableRegistriIVA.InitVars
        End If
        Me.tableSpese = CType(MyBase.Tables("Spese"),SpeseDataTable)
        If (initTable = true) AndAlso (Not (Me.tableSpese) Is Nothing) Then
            Me.tableSpese.InitVars
        End If
        Me.tableTaglie = CType(MyBase.Tables("Taglie"),TaglieDataTable)
        If (initTable = true) AndAlso (Not (Me.tableTaglie) Is Nothing) Then
            Me.tableTaglie.InitVars
        End If
        Me.tableTributi = CType(MyBase.Tables("Tributi"),TributiDataTable)
        If (initTable = true) AndAlso (Not (Me.tableTributi) Is Nothing) Then
            Me.tableTributi.InitVars
        End If
        Me.tableViste = CType(MyBase.Tables("Viste"),VisteDataTable)
        If (initTable = true) AndAlso (Not (Me.tableViste) Is Nothing) Then
            Me.tableViste.InitVars
        End If
        Me.tableStampe = CType(MyBase.Tables("Stampe"),StampeDataTable)
        If (initTable = true) AndAlso (Not (Me.tableStampe) Is Nothing) Then
            Me.tableStampe.InitVars
        End If
        Me.tablePartite = CType(MyBase.Tables("Partite"),PartiteDataTable)
        If (initTable = true) AndAlso (Not (Me.tablePartite) Is Nothing) Then
            Me.tablePartite.InitVars
        End If
        Me.tableRighe = CType(MyBase.Tables("Righe"),RigheDataTable)
        If (initTable = true) AndAlso (Not (Me.tableRighe) Is Nothing) Then
            Me.tableRighe.InitVars
        End If
        Me.tableRigheStatistiche = CType(MyBase.Tables("RigheStatistiche"),RigheStatisticheDataTable)
        If (initTable = true) AndAlso (Not (Me.tableRigheStatistiche) Is Nothing) Then
            Me.tableRigheStatistiche.InitVars
        End If
        Me.tableStatistiche = CType(MyBase.Tables("Statistiche"),StatisticheDataTable)
        If (initTable = true) AndAlso (Not (Me.tableStatistiche) Is Nothing) Then
            Me.tableStatistiche.InitVars
        End If
        Me.tableAccessi = CType(MyBase.Tables("Accessi"),AccessiDataTable)
        If (initTable = true) AndAlso (Not (Me.tableAccessi) Is Nothing) Then
            Me.tableAccessi.InitVars
        End If
        Me.tableBilanci = CType(MyBase.Tables("Bilanci"),BilanciDataTable)
        If (initTable = true) AndAlso (Not (Me.tableBilanci) Is Nothing) Then
            Me.tableBilanci.InitVars
        End If
        Me.tableDettagliBilancio = CType(MyBase.Tables("DettagliBilancio"),DettagliBilancioDataTable)
        If (initTable = true) AndAlso (Not (Me.tableDettagliBilancio) Is Nothing) Then
            Me.tableDettagliBilancio.InitVars
        End If
        Me.tableChiusuraIVA = CType(MyBase.Tables("ChiusuraIVA"),ChiusuraIVADataTable)
        If (initTable = true) AndAlso (Not (Me.tableChiusuraIVA) Is Nothing) Then
            Me.tableChiusuraIVA.InitVars
        End If
        Me.tableDettagliChiusuraIVA = CType(MyBase.Tables("DettagliChiusuraIVA"),DettagliChiusuraIVADataTable)
        If (initTable = true) AndAlso (Not (Me.tableDettagliChiusuraIVA) Is Nothing) Then
            Me.tableDettagliChiusuraIVA.InitVars
        End If
        Me.tableMastrini = CType(MyBase.Tables("Mastrini"),MastriniDataTable)
        If (initTable = true) AndAlso (Not (Me.tableMastrini) Is Nothing) Then
            Me.tableMastrini.InitVars
        End If
        Me.tableDettagliMastrino = CType(MyBase.Tables("DettagliMastrino"),DettagliMastrinoDataTable)
        If (initTable = true) AndAlso (Not (Me.tableDettagliMastrino) Is Nothing) Then
            Me.tableDettagliMastrino.InitVars
        End If
        Me.tableControMastrini = CType(MyBase.Tables("ControMastrini"),ControMastriniDataTable)
        If (initTable = true) AndAlso (Not (Me.tableControMastrini) Is Nothing) Then
            Me.tableControMastrini.InitVars
        End If
        Me.tableDettagliRegistroIVA = CType(MyBase.Tables("DettagliRegistroIVA"),DettagliRegistroIVADataTable)
        If (initTable = true) AndAlso (Not (Me.tableDettagliRegistroIVA) Is Nothing) Then
            Me.tableDettagliRegistroIVA.InitVars
        End If
        Me.tableRiepilogoRegistroIVA = CType(MyBase.Tables("RiepilogoRegistroIVA"),RiepilogoRegistroIVADataTable)
        If (initTable = true) AndAlso (Not (Me.tableRiepilogoRegistroIVA) Is Nothing) Then
            Me.tableRiepilogoRegistroIVA.InitVars
        End If
        Me.tableRegistriIVA_Elaborazione = CType(MyBase.Tables("RegistriIVA_Elaborazione"),RegistriIVA_ElaborazioneDataTable)
        If (initTable = true) AndAlso (Not (Me.tableRegistriIVA_Elaborazione) Is Nothing) Then
            Me.tableRegistriIVA_Elaborazione.InitVars
        End If
        Me.tableDettagliDistintaRiBa = CType(MyBase.Tables("DettagliDistintaRiBa"),DettagliDistintaRiBaDataTable)
        If (initTable = true) AndAlso (Not (Me.tableDettagliDistintaRiBa) Is Nothing) Then
            Me.tableDettagliDistintaRiBa.InitVars
        End If
        Me.tableDettagliAccorpatiDistintaRiBa = CType(MyBase.Tables("DettagliAccorpatiDistintaRiBa"),DettagliAccorpatiDistintaRiBaDataTable)
        If (initTable = true) AndAlso (Not (Me.tableDettagliAccorpatiDistintaRiBa) Is Nothing) Then
            Me.tableDettagliAccorpatiDistintaRiBa.InitVars
        End If
        Me.tableArticoli = CType(MyBase.Tables("Articoli"),ArticoliDataTable)
        If (initTable = true) AndAlso (Not (Me.tableArticoli) Is Nothing) Then
            Me.tableArticoli.InitVars
        End If
        Me.tableSchedeClienti = CType(MyBase.Tables("SchedeClienti"),SchedeClientiDataTable)
        If (initTable = true) AndAlso (Not (Me.tableSchedeClienti) Is Nothing) Then
            Me.tableSchedeClienti.InitVars
        End If
        Me.tablePrimaNota = CType(MyBase.Tables("PrimaNota"),PrimaNotaDataTable)
        If (initTable = true) AndAlso (Not (Me.tablePrimaNota) Is Nothing) Then
            Me.tablePrimaNota.InitVars
        End If
        Me.tableFattureElettroniche = CType(MyBase.Tables("FattureElettroniche"),FattureElettronicheDataTable)
        If (initTable = true) AndAlso (Not (Me.tableFattureElettroniche) Is Nothing) Then
            Me.tableFattureElettroniche.InitVars
        End If
        Me.relationFK_RegistrazioniContabili_CastellettoIVA = Me.Relations("FK_RegistrazioniContabili_CastellettoIVA")
        Me.relationFK_CausaliIVA_CastellettoIVA = Me.Relations("FK_CausaliIVA_CastellettoIVA")
        Me.relationFK_RegistriIVA_CastellettoIVA = Me.Relations("FK_RegistriIVA_CastellettoIVA")
        Me.relationFK_Articoli_Colori = Me.Relations("FK_Articoli_Colori")
        Me.relationFK_BilancioCEEPositivo_Conti = Me.Relations("FK_BilancioCEEPositivo_Conti")
        Me.relationFK_BilancioCEENegativo_Conti = Me.Relations("FK_BilancioCEENegativo_Conti")
        Me.relationFK_Banche_Conti = Me.Relations("FK_Banche_Conti")
        Me.relationFK_Banche_DistinteRiBa = Me.Relations("FK_Banche_DistinteRiBa")
        Me.relationFK_Movimenti_GiornaleMagazzino = Me.Relations("FK_Movimenti_GiornaleMagazzino")
        Me.relationFK_Articoli_GiornaleMagazzino = Me.Relations("FK_Articoli_GiornaleMagazzino")
        Me.relationFK_Listini_GiornaleMagazzino = Me.Relations("FK_Listini_GiornaleMagazzino")
        Me.relationFK_Magazzini_GiornaleMagazzino = Me.Relations("FK_Magazzini_GiornaleMagazzino")
        Me.relationFK_ListiniArticoli_GiornaleMagazzino = Me.Relations("FK_ListiniArticoli_GiornaleMagazzino")
        Me.relationFK_CausaliIVA_GiornaleMagazzino = Me.Relations("FK_CausaliIVA_GiornaleMagazzino")
        Me.relationFK_Taglie_GiornaleMagazzino = Me.Relations("FK_Taglie_GiornaleMagazzino")
        Me.relationFK_Reparti_GiornaleMagazzino = Me.Relations("FK_Reparti_GiornaleMagazzino")
        Me.relationFK_Anagrafiche_Indirizzi = Me.Relations("FK_Anagrafiche_Indirizzi")
        Me.relationFK_Magazzini_Inventari = Me.Relations("FK_Magazzini_Inventari")
        Me.relationFK_Anagrafiche_Listini = Me.Relations("FK_Anagrafiche_Listini")
        Me.relationFK_Valute_Listini = Me.Relations("FK_Valute_Listini")
        Me.relationFK_Articoli_ListiniArticoli = Me.Relations("FK_Articoli_ListiniArticoli")
        Me.relationFK_Prestazioni_ListiniArticoli = Me.Relations("FK_Prestazioni_ListiniArticoli")
        Me.relationFK_Listini_ListiniArticoli = Me.Relations("FK_Listini_ListiniArticoli")
        Me.relationFK_ModelliContabili_ModelliContabiliDettagli = Me.Relations("FK_ModelliContabili_ModelliContabiliDettagli")
        Me.relationFK_CausaliContabili_ModelliContabiliDettagli = Me.Relations("FK_CausaliContabili_ModelliContabiliDettagli")
        Me.relationFK_Conti_ModelliContabiliDettagli = Me.Relations("FK_Conti_ModelliContabiliDettagli")
        Me.relationFK_RegistrazioniContabili_RegistrazioniContabiliDettagli = Me.Relations("FK_RegistrazioniContabili_RegistrazioniContabiliDettagli")
        Me.relationFK_Scadenze_RegistrazioniContabiliDettagli = Me.Relations("FK_Scadenze_RegistrazioniContabiliDettagli")
        Me.relationFK_CausaliContabili_RegistrazioniContabiliDettagli = Me.Relations("FK_CausaliContabili_RegistrazioniContabiliDettagli")
        Me.relationFK_Partite_RegistrazioniContabiliDettagli = Me.Relations("FK_Partite_RegistrazioniContabiliDettagli")
        Me.relationFK_RegistrazioniContabiliEmissione_RegistrazioniContabiliDettagli = Me.Relations("FK_RegistrazioniContabiliEmissione_RegistrazioniContabiliDettagli")
        Me.relationFK_CausaliIVA_Reparti = Me.Relations("FK_CausaliIVA_Reparti")
        Me.relationFK_Anagrafiche_SchedeFornitori = Me.Relations("FK_Anagrafiche_SchedeFornitori")
        Me.relationFK_Pagamenti_SchedeFornitori = Me.Relations("FK_Pagamenti_SchedeFornitori")
        Me.relationFK_Listini_SchedeFornitori = Me.Relations("FK_Listini_SchedeFornitori")
        Me.relationFK_Anagrafiche_SchedeFornitori1 = Me.Relations("FK_Anagrafiche_SchedeFornitori1")
        Me.relationFK_CategorieAnagrafiche_SchedeFornitori = Me.Relations("FK_CategorieAnagrafiche_SchedeFornitori")
        Me.relationFK_CausaliIVA_SchedeFornitori = Me.Relations("FK_CausaliIVA_SchedeFornitori")
        Me.relationFK_Documenti_SpeseDocumenti = Me.Relations("FK_Documenti_SpeseDocumenti")
        Me.relationFK_Spese_SpeseDocumenti = Me.Relations("FK_Spese_SpeseDocumenti")
        Me.relationFK_CausaliIVA_SpeseDocumenti = Me.Relations("FK_CausaliIVA_SpeseDocumenti")
        Me.relationFK_BilancioCEE_BilancioCEE = Me.Relations("FK_BilancioCEE_BilancioCEE")
        Me.relationFK_Articoli_Componenti = Me.Relations("FK_Articoli_Componenti")
        Me.relationFK_Componenti_Componenti = Me.Relations("FK_Componenti_Componenti")
        Me.relationFK_Bilancio_Bilancio = Me.Relations("FK_Bilancio_Bilancio")
        Me.relationFK_Inventari_DettagliInventario = Me.Relations("FK_Inventari_DettagliInventario")
        Me.relationFK_Articoli_DettagliInventario = Me.Relations("FK_Articoli_DettagliInventario")
        Me.relationFK_Magazzini_Giacenze = Me.Relations("FK_Magazzini_Giacenze")
        Me.relationFK_Articoli_Giacenze = Me.Relations("FK_Articoli_Giacenze")
        Me.relationFK_Anagrafiche_ListiniAgenti = Me.Relations("FK_Anagrafiche_ListiniAgenti")
        Me.relationFK_ListiniArticoli_ListiniAgenti = Me.Relations("FK_ListiniArticoli_ListiniAgenti")
        Me.relationFK_RegistriIVA_ModelliContabili = Me.Relations("FK_RegistriIVA_ModelliContabili")
        Me.relationFK_CategorieMerceologiche_Prestazioni = Me.Relations("FK_CategorieMerceologiche_Prestazioni")
        Me.relationFK_GruppiMerceologici_Prestazioni = Me.Relations("FK_GruppiMerceologici_Prestazioni")
        Me.relationFK_CausaliIVA_Prestazioni = Me.Relations("FK_CausaliIVA_Prestazioni")
        Me.relationFK_Anagrafiche_RegistrazioniContabili = Me.Relations("FK_Anagrafiche_RegistrazioniContabili")
        Me.relationFK_RegistriIVA_RegistrazioniContabili = Me.Relations("FK_RegistriIVA_RegistrazioniContabili")
        Me.relationFK_Pagamenti_RegistrazioniContabili = Me.Relations("FK_Pagamenti_RegistrazioniContabili")
        Me.relationFK_Documenti_RegistrazioniContabili = Me.Relations("FK_Documenti_RegistrazioniContabili")
        Me.relationFK_CausaliIVA_Spese = Me.Relations("FK_CausaliIVA_Spese")
        Me.relationFK_ModelliF24_Tributi = Me.Relations("FK_ModelliF24_Tributi")
        Me.relationFK_Documenti_Righe = Me.Relations("FK_Documenti_Righe")
        Me.relationFK_Articoli_Righe = Me.Relations("FK_Articoli_Righe")
        Me.relationFK_Prestazioni_Righe = Me.Relations("FK_Prestazioni_Righe")
        Me.relationFK_Magazzini_Righe = Me.Relations("FK_Magazzini_Righe")
        Me.relationFK_CausaliIVA_Righe = Me.Relations("FK_CausaliIVA_Righe")
        Me.relationFK_Listini_Righe = Me.Relations("FK_Listini_Righe")
        Me.relationFK_ListiniArticoli_Righe = Me.Relations("FK_ListiniArticoli_Righe")
        Me.relationFK_Documenti_Righe1 = Me.Relations("FK_Documenti_Righe1")
        Me.relationFK_RigheOrdine_Righe = Me.Relations("FK_RigheOrdine_Righe")
        Me.relationFK_Taglie_Righe = Me.Relations("FK_Taglie_Righe")
        Me.relationFK_Nazioni_Anagrafiche = Me.Relations("FK_Nazioni_Anagrafiche")
        Me.relationFK_AreeGeografiche_Anagrafiche = Me.Relations("FK_AreeGeografiche_Anagrafiche")
        Me.relationFK_Modelli_Anagrafiche = Me.Relations("FK_Modelli_Anagrafiche")
        Me.relationFK_Valute_Anagrafiche = Me.Relations("FK_Valute_Anagrafiche")
        Me.relationFK_Indirizzi_Anagrafiche = Me.Relations("FK_Indirizzi_Anagrafiche")
        Me.relationFK_Righe_RigheStatistiche = Me.Relations("FK_Righe_RigheStatistiche")
        Me.relationFK_Documenti_RigheStatistiche = Me.Relations("FK_Documenti_RigheStatistiche")
        Me.relationFK_Agenti_RigheStatistiche = Me.Relations("FK_Agenti_RigheStatistiche")
        Me.relationFKAnagrafiche_RigheStatistiche = Me.Relations("FKAnagrafiche_RigheStatistiche")
        Me.relationFK_AreeGeografiche_RigheStatistiche = Me.Relations("FK_AreeGeografiche_RigheStatistiche")
        Me.relationFK_AgentiAreeGeografiche_RigheStatistiche = Me.Relations("FK_AgentiAreeGeografiche_RigheStatistiche")
        Me.relationFK_Magazzini_RigheStatistiche = Me.Relations("FK_Magazzini_RigheStatistiche")
        Me.relationFK_Prestazioni_RigheStatistiche = Me.Relations("FK_Prestazioni_RigheStatistiche")
        Me.relationFK_Articoli_RigheStatistiche = Me.Relations("FK_Articoli_RigheStatistiche")
        Me.relationFK_CategorieAnagrafiche_RigheStatistiche = Me.Relations("FK_CategorieAnagrafiche_RigheStatistiche")
        Me.relationFK_CapiAreaArea_RigheStatistiche = Me.Relations("FK_CapiAreaArea_RigheStatistiche")
        Me.relationFK_CapoArea_RigheStatistiche = Me.Relations("FK_CapoArea_RigheStatistiche")
        Me.relationFK_Nazioni_RigheStatistiche = Me.Relations("FK_Nazioni_RigheStatistiche")
        Me.relationFK_TipiDocumento_RigheStatistiche = Me.Relations("FK_TipiDocumento_RigheStatistiche")
        Me.relationFK_Bilanci_DettagliBilancio = Me.Relations("FK_Bilanci_DettagliBilancio")
        Me.relationFK_ChiusuraIVA_DettagliChiusuraIVA = Me.Relations("FK_ChiusuraIVA_DettagliChiusuraIVA")
        Me.relationFK_Mastrini_DettagliMastrino = Me.Relations("FK_Mastrini_DettagliMastrino")
        Me.relationFK_DettagliMastrino_ControMastrini = Me.Relations("FK_DettagliMastrino_ControMastrini")
        Me.relationFK_RegistriIVA_DettagliRegistroIVA = Me.Relations("FK_RegistriIVA_DettagliRegistroIVA")
        Me.relationFK_RegistriIVA_RiepilogoRegistroIVA = Me.Relations("FK_RegistriIVA_RiepilogoRegistroIVA")
        Me.relationFK_DistinteRiBa_DettagliDistintaRiBa = Me.Relations("FK_DistinteRiBa_DettagliDistintaRiBa")
        Me.relationFK_Anagrafiche_DettagliDistintaRiBa = Me.Relations("FK_Anagrafiche_DettagliDistintaRiBa")
        Me.relationFK_ModalitàPagamento_DettagliDistintaRiBa = Me.Relations("FK_ModalitàPagamento_DettagliDistintaRiBa")
        Me.relationFK_Documenti_DettagliDistintaRiBa = Me.Relations("FK_Documenti_DettagliDistintaRiBa")
        Me.relationFK_DistinteRiBa_DettagliAccorpatiDistintaRiBa = Me.Relations("FK_DistinteRiBa_DettagliAccorpatiDistintaRiBa")
        Me.relationFK_Anagrafiche_DettagliAccorpatiDistintaRiBa = Me.Relations("FK_Anagrafiche_DettagliAccorpatiDistintaRiBa")
        Me.relationFK_ModalitàPagamento_DettagliAccorpatiDistintaRiBa = Me.Relations("FK_ModalitàPagamento_DettagliAccorpatiDistintaRiBa")
        Me.relationFK_Documenti_DettagliAccorpatiDistintaRiBa = Me.Relations("FK_Documenti_DettagliAccorpatiDistintaRiBa")
        Me.relationFK_CategorieMerceologiche_Articoli = Me.Relations("FK_CategorieMerceologiche_Articoli")
        Me.relationFK_GruppiMerceologici_Articoli = Me.Relations("FK_GruppiMerceologici_Articoli")
        Me.relationFK_CausaliIVA_Articoli = Me.Relations("FK_CausaliIVA_Articoli")
        Me.relationFK_Taglie_Articoli = Me.Relations("FK_Taglie_Articoli")
        Me.relationFK_Marche_Articoli = Me.Relations("FK_Marche_Articoli")
        Me.relationFK_Produttori_Articoli = Me.Relations("FK_Produttori_Articoli")
        Me.relationFK_Reparti_Articoli = Me.Relations("FK_Reparti_Articoli")
        Me.relationFK_Conti_ArticoliVendita = Me.Relations("FK_Conti_ArticoliVendita")
        Me.relationFK_Conti_ArticoliAcquisto = Me.Relations("FK_Conti_ArticoliAcquisto")
        Me.relationFK_Anagrafiche_SchedeClienti = Me.Relations("FK_Anagrafiche_SchedeClienti")
        Me.relationFK_Anagrafiche_SchedeClienti1 = Me.Relations("FK_Anagrafiche_SchedeClienti1")
        Me.relationFK_Pagamenti_SchedeClienti = Me.Relations("FK_Pagamenti_SchedeClienti")
        Me.relationFK_Listini_SchedeClienti = Me.Relations("FK_Listini_SchedeClienti")
        Me.relationFK_CategorieAnagrafiche_SchedeClienti = Me.Relations("FK_CategorieAnagrafiche_SchedeClienti")
        Me.relationFK_CausaliIVA_SchedeClienti = Me.Relations("FK_CausaliIVA_SchedeClienti")
        Me.relationFK_Banche_PrimaNota = Me.Relations("FK_Banche_PrimaNota")
        Me.relationFK_ModalitàPagamento_PrimaNota = Me.Relations("FK_ModalitàPagamento_PrimaNota")
        Me.relationFK_Anagrafiche_PrimaNota = Me.Relations("FK_Anagrafiche_PrimaNota")
        Me.relationFK_Documenti_PrimaNota = Me.Relations("FK_Documenti_PrimaNota")
        Me.relationFK_Scadenze_PrimaNota = Me.Relations("FK_Scadenze_PrimaNota")
        Me.relationFK_PrimaNota_PrimaNota = Me.Relations("FK_PrimaNota_PrimaNota")
        Me.relationFK_Banche_Assegni = Me.Relations("FK_Banche_Assegni")
        Me.relationFK_Documenti_Movimenti = Me.Relations("FK_Documenti_Movimenti")
        Me.relationFK_Anagrafiche_Movimenti = Me.Relations("FK_Anagrafiche_Movimenti")
        Me.relationFK_CausaliMagazzino_Movimenti = Me.Relations("FK_CausaliMagazzino_Movimenti")
        Me.relationFK_ModalitàPagamento_Preferenze = Me.Relations("FK_ModalitàPagamento_Preferenze")
        Me.relationFK_Listini_Preferenze = Me.Relations("FK_Listini_Preferenze")
        Me.relationFK_Magazzini_Preferenze = Me.Relations("FK_Magazzini_Preferenze")
        Me.relationFK_CausaliMagazzino_Preferenze = Me.Relations("FK_CausaliMagazzino_Preferenze")
        Me.relationFK_CausaliIVA_Preferenze = Me.Relations("FK_CausaliIVA_Preferenze")
        Me.relationFK_Documenti_Scadenze = Me.Relations("FK_Documenti_Scadenze")
        Me.relationFK_DistinteRiBa_Scadenze = Me.Relations("FK_DistinteRiBa_Scadenze")
        Me.relationFK_ModalitàPagamento_Scadenze = Me.Relations("FK_ModalitàPagamento_Scadenze")
        Me.relationFK_RegistrazioniContabili_Scadenze = Me.Relations("FK_RegistrazioniContabili_Scadenze")
        Me.relationFK_Anagrafiche_Scadenze = Me.Relations("FK_Anagrafiche_Scadenze")
        Me.relationFK_Partite_Scadenze = Me.Relations("FK_Partite_Scadenze")
        Me.relationFK_Banche_Pagamenti = Me.Relations("FK_Banche_Pagamenti")
        Me.relationFK_Spese_Pagamenti = Me.Relations("FK_Spese_Pagamenti")
        Me.relationFK_Modelli_Pagamenti = Me.Relations("FK_Modelli_Pagamenti")
        Me.relationFK_ModalitàPagamento_Pagamenti = Me.Relations("FK_ModalitàPagamento_Pagamenti")
        Me.relationFK_CausaliIVA_IVACassaPrevidenziale = Me.Relations("FK_CausaliIVA_IVACassaPrevidenziale")
        Me.relationFK_CausaliIVA_Documenti4 = Me.Relations("FK_CausaliIVA_Documenti4")
        Me.relationFK_CausaliIVA_Documenti3 = Me.Relations("FK_CausaliIVA_Documenti3")
        Me.relationFK_CausaliIVA_Documenti2 = Me.Relations("FK_CausaliIVA_Documenti2")
        Me.relationFK_CausaliIVA_Documenti1 = Me.Relations("FK_CausaliIVA_Documenti1")
        Me.relationFK_CausaliMagazzino_Documenti = Me.Relations("FK_CausaliMagazzino_Documenti")
        Me.relationFK_Valute_Documenti = Me.Relations("FK_Valute_Documenti")
        Me.relationFK_Modelli_Documenti = Me.Relations("FK_Modelli_Documenti")
        Me.relationFK_Indirizzi_Documenti = Me.Relations("FK_Indirizzi_Documenti")
        Me.relationFK_Anagrafiche_Documenti2 = Me.Relations("FK_Anagrafiche_Documenti2")
        Me.relationFK_Pagamenti_Documenti = Me.Relations("FK_Pagamenti_Documenti")
        Me.relationFK_Anagrafiche_Documenti1 = Me.Relations("FK_Anagrafiche_Documenti1")
        Me.relationFK_CausaliDocumenti_Documenti = Me.Relations("FK_CausaliDocumenti_Documenti")
        Me.relationFK_Anagrafiche_Documenti = Me.Relations("FK_Anagrafiche_Documenti")
        Me.relationFK_TipiDocumento_Documenti = Me.Relations("FK_TipiDocumento_Documenti")
        Me.relationFK_Documenti_FattureElettroniche = Me.Relations("FK_Documenti_FattureElettroniche")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub InitClass()
        Me.DataSetName = "companyDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/companyDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBilancioInterno = New BilancioInternoDataTable(false)
        MyBase.Tables.Add(Me.tableBilancioInterno)
        Me.tableNazioni = New NazioniDataTable()
        MyBase.Tables.Add(Me.tableNazioni)
        Me.tableAnagrafiche = New AnagraficheDataTable(false)
        MyBase.Tables.Add(Me.tableAnagrafiche)
        Me.tableAreeGeografiche = New AreeGeograficheDataTable()
        MyBase.Tables.Add(Me.tableAreeGeografiche)
        Me.tableAssegni = New AssegniDataTable(false)
        MyBase.Tables.Add(Me.tableAssegni)
        Me.tableBarcodes = New BarcodesDataTable()
        MyBase.Tables.Add(Me.tableBarcodes)
        Me.tableCastellettoIVA = New CastellettoIVADataTable(false)
        MyBase.Tables.Add(Me.tableCastellettoIVA)
        Me.tableCategorieMerceologiche = New CategorieMerceologicheDataTable()
        MyBase.Tables.Add(Me.tableCategorieMerceologiche)
        Me.tableCausaliDocumenti = New CausaliDocumentiDataTable()
        MyBase.Tables.Add(Me.tableCausaliDocumenti)
        ' Journal reasons have no typed table: a plain one with the schema's columns.
        Dim tableCausaliPrimaNota As New Global.System.Data.DataTable("CausaliPrimaNota")
        Dim columnCausalePrimaNotaId As Global.System.Data.DataColumn = tableCausaliPrimaNota.Columns.Add("Id", GetType(Integer))
        columnCausalePrimaNotaId.AutoIncrement = True
        columnCausalePrimaNotaId.AutoIncrementSeed = 1
        tableCausaliPrimaNota.PrimaryKey = New Global.System.Data.DataColumn() {columnCausalePrimaNotaId}
        tableCausaliPrimaNota.Columns.Add("Nome", GetType(String)).MaxLength = 40
        tableCausaliPrimaNota.Columns.Add("TimeStamp", GetType(Date)).ReadOnly = True
        MyBase.Tables.Add(tableCausaliPrimaNota)
        Me.tableColori = New ColoriDataTable()
        MyBase.Tables.Add(Me.tableColori)
        Me.tableConti = New ContiDataTable(false)
        MyBase.Tables.Add(Me.tableConti)
        Me.tableDistinteRiBa = New DistinteRiBaDataTable(false)
        MyBase.Tables.Add(Me.tableDistinteRiBa)
        Me.tableDocumenti = New DocumentiDataTable(false)
        MyBase.Tables.Add(Me.tableDocumenti)
        Me.tableGiornaleMagazzino = New GiornaleMagazzinoDataTable()
        MyBase.Tables.Add(Me.tableGiornaleMagazzino)
        Me.tableIndirizzi = New IndirizziDataTable()
        MyBase.Tables.Add(Me.tableIndirizzi)
        Me.tableInventari = New InventariDataTable()
        MyBase.Tables.Add(Me.tableInventari)
        Me.tableListini = New ListiniDataTable()
        MyBase.Tables.Add(Me.tableListini)
        Me.tableListiniArticoli = New ListiniArticoliDataTable(false)
        MyBase.Tables.Add(Me.tableListiniArticoli)
        Me.tableMarche = New MarcheDataTable()
        MyBase.Tables.Add(Me.tableMarche)
        Me.tableModelli = New ModelliDataTable()
        MyBase.Tables.Add(Me.tableModelli)
        Me.tableModelliCOntabiliDettagli = New ModelliCOntabiliDettagliDataTable(false)
        MyBase.Tables.Add(Me.tableModelliCOntabiliDettagli)
        Me.tableMovimenti = New MovimentiDataTable(false)
        MyBase.Tables.Add(Me.tableMovimenti)
        Me.tablePreferenze = New PreferenzeDataTable()
        MyBase.Tables.Add(Me.tablePreferenze)
        Me.tableProduttori = New ProduttoriDataTable()
        MyBase.Tables.Add(Me.tableProduttori)
        Me.tableRegistrazioniContabiliDettagli = New RegistrazioniContabiliDettagliDataTable(false)
        MyBase.Tables.Add(Me.tableRegistrazioniContabiliDettagli)
        Me.tableReparti = New RepartiDataTable()
        MyBase.Tables.Add(Me.tableReparti)
        Me.tableScadenze = New ScadenzeDataTable()
        MyBase.Tables.Add(Me.tableScadenze)
        Me.tableSchedeFornitori = New SchedeFornitoriDataTable()
        MyBase.Tables.Add(Me.tableSchedeFornitori)
        Me.tableSpeseDocumenti = New SpeseDocumentiDataTable(false)
        MyBase.Tables.Add(Me.tableSpeseDocumenti)
        Me.tableTipiDocumento = New TipiDocumentoDataTable()
        MyBase.Tables.Add(Me.tableTipiDocumento)
        Me.tableValute = New ValuteDataTable()
        MyBase.Tables.Add(Me.tableValute)
        Me.tableBanche = New BancheDataTable(false)
        MyBase.Tables.Add(Me.tableBanche)
        Me.tableBilancioCEE = New BilancioCEEDataTable(false)
        MyBase.Tables.Add(Me.tableBilancioCEE)
        Me.tableCausaliContabili = New CausaliContabiliDataTable()
        MyBase.Tables.Add(Me.tableCausaliContabili)
        Me.tableCausaliMagazzino = New CausaliMagazzinoDataTable()
        MyBase.Tables.Add(Me.tableCausaliMagazzino)
        Me.tableCausaliIVA = New CausaliIVADataTable()
        MyBase.Tables.Add(Me.tableCausaliIVA)
        Me.tableComponenti = New ComponentiDataTable(false)
        MyBase.Tables.Add(Me.tableComponenti)
        Me.tableCategorieAnagrafiche = New CategorieAnagraficheDataTable()
        MyBase.Tables.Add(Me.tableCategorieAnagrafiche)
        Me.tableDettagliInventario = New DettagliInventarioDataTable(false)
        MyBase.Tables.Add(Me.tableDettagliInventario)
        Me.tableGiacenze = New GiacenzeDataTable(false)
        MyBase.Tables.Add(Me.tableGiacenze)
        Me.tableGruppiMerceologici = New GruppiMerceologiciDataTable()
        MyBase.Tables.Add(Me.tableGruppiMerceologici)
        Me.tableListiniAgenti = New ListiniAgentiDataTable()
        MyBase.Tables.Add(Me.tableListiniAgenti)
        Me.tableModalitàPagamento = New ModalitàPagamentoDataTable()
        MyBase.Tables.Add(Me.tableModalitàPagamento)
        Me.tableMagazzini = New MagazziniDataTable()
        MyBase.Tables.Add(Me.tableMagazzini)
        Me.tableModelliContabili = New ModelliContabiliDataTable()
        MyBase.Tables.Add(Me.tableModelliContabili)
        Me.tableModelliF24 = New ModelliF24DataTable()
        MyBase.Tables.Add(Me.tableModelliF24)
        Me.tablePrestazioni = New PrestazioniDataTable(false)
        MyBase.Tables.Add(Me.tablePrestazioni)
        Me.tablePagamenti = New PagamentiDataTable(false)
        MyBase.Tables.Add(Me.tablePagamenti)
        Me.tableRegistrazioniContabili = New RegistrazioniContabiliDataTable()
        MyBase.Tables.Add(Me.tableRegistrazioniContabili)
        Me.tableRegistriIVA = New RegistriIVADataTable()
        MyBase.Tables.Add(Me.tableRegistriIVA)
        Me.tableSpese = New SpeseDataTable()
        MyBase.Tables.Add(Me.tableSpese)
        Me.tableTaglie = New TaglieDataTable()
        MyBase.Tables.Add(Me.tableTaglie)
        Me.tableTributi = New TributiDataTable()
        MyBase.Tables.Add(Me.tableTributi)
        Me.tableViste = New VisteDataTable()
        MyBase.Tables.Add(Me.tableViste)
        Me.tableStampe = New StampeDataTable()
        MyBase.Tables.Add(Me.tableStampe)
        Me.tablePartite = New PartiteDataTable(false)
        MyBase.Tables.Add(Me.tablePartite)
        Me.tableRighe = New RigheDataTable(false)
        MyBase.Tables.Add(Me.tableRighe)
        Me.tableRigheStatistiche = New RigheStatisticheDataTable(false)
        MyBase.Tables.Add(Me.tableRigheStatistiche)
        Me.tableStatistiche = New StatisticheDataTable()
        MyBase.Tables.Add(Me.tableStatistiche)
        Me.tableAccessi = New AccessiDataTable()
        MyBase.Tables.Add(Me.tableAccessi)
        Me.tableBilanci = New BilanciDataTable()
        MyBase.Tables.Add(Me.tableBilanci)
        Me.tableDettagliBilancio = New DettagliBilancioDataTable()
        MyBase.Tables.Add(Me.tableDettagliBilancio)
        Me.tableChiusuraIVA = New ChiusuraIVADataTable()
        MyBase.Tables.Add(Me.tableChiusuraIVA)
        Me.tableDettagliChiusuraIVA = New DettagliChiusuraIVADataTable()
        MyBase.Tables.Add(Me.tableDettagliChiusuraIVA)
        Me.tableMastrini = New MastriniDataTable()
        MyBase.Tables.Add(Me.tableMastrini)
        Me.tableDettagliMastrino = New DettagliMastrinoDataTable()
        MyBase.Tables.Add(Me.tableDettagliMastrino)
        Me.tableControMastrini = New ControMastriniDataTable()
        MyBase.Tables.Add(Me.tableControMastrini)
        Me.tableDettagliRegistroIVA = New DettagliRegistroIVADataTable()
        MyBase.Tables.Add(Me.tableDettagliRegistroIVA)
        Me.tableRiepilogoRegistroIVA = New RiepilogoRegistroIVADataTable(false)
        MyBase.Tables.Add(Me.tableRiepilogoRegistroIVA)
        Me.tableRegistriIVA_Elaborazione = New RegistriIVA_ElaborazioneDataTable()
        MyBase.Tables.Add(Me.tableRegistriIVA_Elaborazione)
        Me.tableDettagliDistintaRiBa = New DettagliDistintaRiBaDataTable(false)
        MyBase.Tables.Add(Me.tableDettagliDistintaRiBa)
        Me.tableDettagliAccorpatiDistintaRiBa = New DettagliAccorpatiDistintaRiBaDataTable(false)
        MyBase.Tables.Add(Me.tableDettagliAccorpatiDistintaRiBa)
        Me.tableArticoli = New ArticoliDataTable(false)
        MyBase.Tables.Add(Me.tableArticoli)
        Me.tableSchedeClienti = New SchedeClientiDataTable()
        MyBase.Tables.Add(Me.tableSchedeClienti)
        Me.tablePrimaNota = New PrimaNotaDataTable(false)
        MyBase.Tables.Add(Me.tablePrimaNota)
        Me.tableFattureElettroniche = New FattureElettronicheDataTable()
        MyBase.Tables.Add(Me.tableFattureElettroniche)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_RegistrazioniContabili_CastellettoIVA", New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabili.IdColumn}, New Global.System.Data.DataColumn() {Me.tableCastellettoIVA.IdRegistrazioneContabileColumn})
        Me.tableCastellettoIVA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_RegistrazioniContabili_CastellettoIVA = New Global.System.Data.DataRelation("FK_RegistrazioniContabili_CastellettoIVA", New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabili.IdColumn}, New Global.System.Data.DataColumn() {Me.tableCastellettoIVA.IdRegistrazioneContabileColumn}, false)
        Me.Relations.Add(Me.relationFK_RegistrazioniContabili_CastellettoIVA)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliIVA_CastellettoIVA", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableCastellettoIVA.IdCausaleIVAColumn})
        Me.tableCastellettoIVA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliIVA_CastellettoIVA = New Global.System.Data.DataRelation("FK_CausaliIVA_CastellettoIVA", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableCastellettoIVA.IdCausaleIVAColumn}, false)
        Me.Relations.Add(Me.relationFK_CausaliIVA_CastellettoIVA)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_RegistriIVA_CastellettoIVA", New Global.System.Data.DataColumn() {Me.tableRegistriIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableCastellettoIVA.IdRegistroIVAColumn})
        Me.tableCastellettoIVA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_RegistriIVA_CastellettoIVA = New Global.System.Data.DataRelation("FK_RegistriIVA_CastellettoIVA", New Global.System.Data.DataColumn() {Me.tableRegistriIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableCastellettoIVA.IdRegistroIVAColumn}, false)
        Me.Relations.Add(Me.relationFK_RegistriIVA_CastellettoIVA)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Articoli_Colori", New Global.System.Data.DataColumn() {Me.tableArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableColori.IdArticoloColumn})
        Me.tableColori.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Articoli_Colori = New Global.System.Data.DataRelation("FK_Articoli_Colori", New Global.System.Data.DataColumn() {Me.tableArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableColori.IdArticoloColumn}, false)
        Me.Relations.Add(Me.relationFK_Articoli_Colori)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_BilancioCEEPositivo_Conti", New Global.System.Data.DataColumn() {Me.tableBilancioCEE.IdColumn}, New Global.System.Data.DataColumn() {Me.tableConti.IdCeePositivoColumn})
        Me.tableConti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_BilancioCEEPositivo_Conti = New Global.System.Data.DataRelation("FK_BilancioCEEPositivo_Conti", New Global.System.Data.DataColumn() {Me.tableBilancioCEE.IdColumn}, New Global.System.Data.DataColumn() {Me.tableConti.IdCeePositivoColumn}, false)
        Me.Relations.Add(Me.relationFK_BilancioCEEPositivo_Conti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_BilancioCEENegativo_Conti", New Global.System.Data.DataColumn() {Me.tableBilancioCEE.IdColumn}, New Global.System.Data.DataColumn() {Me.tableConti.IdCeeNegativoColumn})
        Me.tableConti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_BilancioCEENegativo_Conti = New Global.System.Data.DataRelation("FK_BilancioCEENegativo_Conti", New Global.System.Data.DataColumn() {Me.tableBilancioCEE.IdColumn}, New Global.System.Data.DataColumn() {Me.tableConti.IdCeeNegativoColumn}, false)
        Me.Relations.Add(Me.relationFK_BilancioCEENegativo_Conti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Banche_Conti", New Global.System.Data.DataColumn() {Me.tableBanche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableConti.IdBancaColumn})
        Me.tableConti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Banche_Conti = New Global.System.Data.DataRelation("FK_Banche_Conti", New Global.System.Data.DataColumn() {Me.tableBanche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableConti.IdBancaColumn}, false)
        Me.Relations.Add(Me.relationFK_Banche_Conti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Banche_DistinteRiBa", New Global.System.Data.DataColumn() {Me.tableBanche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDistinteRiBa.IdBancaColumn})
        Me.tableDistinteRiBa.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Banche_DistinteRiBa = New Global.System.Data.DataRelation("FK_Banche_DistinteRiBa", New Global.System.Data.DataColumn() {Me.tableBanche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDistinteRiBa.IdBancaColumn}, false)
        Me.Relations.Add(Me.relationFK_Banche_DistinteRiBa)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Movimenti_GiornaleMagazzino", New Global.System.Data.DataColumn() {Me.tableMovimenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableGiornaleMagazzino.IdMovimentoColumn})
        Me.tableGiornaleMagazzino.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Movimenti_GiornaleMagazzino = New Global.System.Data.DataRelation("FK_Movimenti_GiornaleMagazzino", New Global.System.Data.DataColumn() {Me.tableMovimenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableGiornaleMagazzino.IdMovimentoColumn}, false)
        Me.Relations.Add(Me.relationFK_Movimenti_GiornaleMagazzino)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Articoli_GiornaleMagazzino", New Global.System.Data.DataColumn() {Me.tableArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableGiornaleMagazzino.IdArticoloColumn})
        Me.tableGiornaleMagazzino.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Articoli_GiornaleMagazzino = New Global.System.Data.DataRelation("FK_Articoli_GiornaleMagazzino", New Global.System.Data.DataColumn() {Me.tableArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableGiornaleMagazzino.IdArticoloColumn}, false)
        Me.Relations.Add(Me.relationFK_Articoli_GiornaleMagazzino)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Listini_GiornaleMagazzino", New Global.System.Data.DataColumn() {Me.tableListini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableGiornaleMagazzino.IdListinoColumn})
        Me.tableGiornaleMagazzino.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Listini_GiornaleMagazzino = New Global.System.Data.DataRelation("FK_Listini_GiornaleMagazzino", New Global.System.Data.DataColumn() {Me.tableListini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableGiornaleMagazzino.IdListinoColumn}, false)
        Me.Relations.Add(Me.relationFK_Listini_GiornaleMagazzino)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Magazzini_GiornaleMagazzino", New Global.System.Data.DataColumn() {Me.tableMagazzini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableGiornaleMagazzino.IdMagazzinoColumn})
        Me.tableGiornaleMagazzino.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Magazzini_GiornaleMagazzino = New Global.System.Data.DataRelation("FK_Magazzini_GiornaleMagazzino", New Global.System.Data.DataColumn() {Me.tableMagazzini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableGiornaleMagazzino.IdMagazzinoColumn}, false)
        Me.Relations.Add(Me.relationFK_Magazzini_GiornaleMagazzino)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_ListiniArticoli_GiornaleMagazzino", New Global.System.Data.DataColumn() {Me.tableListiniArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableGiornaleMagazzino.IdListinoArticoloColumn})
        Me.tableGiornaleMagazzino.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_ListiniArticoli_GiornaleMagazzino = New Global.System.Data.DataRelation("FK_ListiniArticoli_GiornaleMagazzino", New Global.System.Data.DataColumn() {Me.tableListiniArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableGiornaleMagazzino.IdListinoArticoloColumn}, false)
        Me.Relations.Add(Me.relationFK_ListiniArticoli_GiornaleMagazzino)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliIVA_GiornaleMagazzino", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableGiornaleMagazzino.IdCausaleIVAColumn})
        Me.tableGiornaleMagazzino.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliIVA_GiornaleMagazzino = New Global.System.Data.DataRelation("FK_CausaliIVA_GiornaleMagazzino", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableGiornaleMagazzino.IdCausaleIVAColumn}, false)
        Me.Relations.Add(Me.relationFK_CausaliIVA_GiornaleMagazzino)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Taglie_GiornaleMagazzino", New Global.System.Data.DataColumn() {Me.tableTaglie.IdColumn}, New Global.System.Data.DataColumn() {Me.tableGiornaleMagazzino.IdTagliaColumn})
        Me.tableGiornaleMagazzino.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Taglie_GiornaleMagazzino = New Global.System.Data.DataRelation("FK_Taglie_GiornaleMagazzino", New Global.System.Data.DataColumn() {Me.tableTaglie.IdColumn}, New Global.System.Data.DataColumn() {Me.tableGiornaleMagazzino.IdTagliaColumn}, false)
        Me.Relations.Add(Me.relationFK_Taglie_GiornaleMagazzino)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Reparti_GiornaleMagazzino", New Global.System.Data.DataColumn() {Me.tableReparti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableGiornaleMagazzino.IdRepartoColumn})
        Me.tableGiornaleMagazzino.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Reparti_GiornaleMagazzino = New Global.System.Data.DataRelation("FK_Reparti_GiornaleMagazzino", New Global.System.Data.DataColumn() {Me.tableReparti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableGiornaleMagazzino.IdRepartoColumn}, false)
        Me.Relations.Add(Me.relationFK_Reparti_GiornaleMagazzino)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Anagrafiche_Indirizzi", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableIndirizzi.IdAnagraficaColumn})
        Me.tableIndirizzi.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Anagrafiche_Indirizzi = New Global.System.Data.DataRelation("FK_Anagrafiche_Indirizzi", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableIndirizzi.IdAnagraficaColumn}, false)
        Me.Relations.Add(Me.relationFK_Anagrafiche_Indirizzi)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Magazzini_Inventari", New Global.System.Data.DataColumn() {Me.tableMagazzini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableInventari.IdMagazzinoColumn})
        Me.tableInventari.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Magazzini_Inventari = New Global.System.Data.DataRelation("FK_Magazzini_Inventari", New Global.System.Data.DataColumn() {Me.tableMagazzini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableInventari.IdMagazzinoColumn}, false)
        Me.Relations.Add(Me.relationFK_Magazzini_Inventari)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Anagrafiche_Listini", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableListini.IdFornitoreColumn})
        Me.tableListini.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Anagrafiche_Listini = New Global.System.Data.DataRelation("FK_Anagrafiche_Listini", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableListini.IdFornitoreColumn}, false)
        Me.Relations.Add(Me.relationFK_Anagrafiche_Listini)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Valute_Listini", New Global.System.Data.DataColumn() {Me.tableValute.IdColumn}, New Global.System.Data.DataColumn() {Me.tableListini.IdValutaColumn})
        Me.tableListini.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Valute_Listini = New Global.System.Data.DataRelation("FK_Valute_Listini", New Global.System.Data.DataColumn() {Me.tableValute.IdColumn}, New Global.System.Data.DataColumn() {Me.tableListini.IdValutaColumn}, false)
        Me.Relations.Add(Me.relationFK_Valute_Listini)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Articoli_ListiniArticoli", New Global.System.Data.DataColumn() {Me.tableArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableListiniArticoli.IdArticoloColumn})
        Me.tableListiniArticoli.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Articoli_ListiniArticoli = New Global.System.Data.DataRelation("FK_Articoli_ListiniArticoli", New Global.System.Data.DataColumn() {Me.tableArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableListiniArticoli.IdArticoloColumn}, false)
        Me.Relations.Add(Me.relationFK_Articoli_ListiniArticoli)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Prestazioni_ListiniArticoli", New Global.System.Data.DataColumn() {Me.tablePrestazioni.IdColumn}, New Global.System.Data.DataColumn() {Me.tableListiniArticoli.IdPrestazioneColumn})
        Me.tableListiniArticoli.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Prestazioni_ListiniArticoli = New Global.System.Data.DataRelation("FK_Prestazioni_ListiniArticoli", New Global.System.Data.DataColumn() {Me.tablePrestazioni.IdColumn}, New Global.System.Data.DataColumn() {Me.tableListiniArticoli.IdPrestazioneColumn}, false)
        Me.Relations.Add(Me.relationFK_Prestazioni_ListiniArticoli)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Listini_ListiniArticoli", New Global.System.Data.DataColumn() {Me.tableListini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableListiniArticoli.IdListinoColumn})
        Me.tableListiniArticoli.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Listini_ListiniArticoli = New Global.System.Data.DataRelation("FK_Listini_ListiniArticoli", New Global.System.Data.DataColumn() {Me.tableListini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableListiniArticoli.IdListinoColumn}, false)
        Me.Relations.Add(Me.relationFK_Listini_ListiniArticoli)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_ModelliContabili_ModelliContabiliDettagli", New Global.System.Data.DataColumn() {Me.tableModelliContabili.IdColumn}, New Global.System.Data.DataColumn() {Me.tableModelliCOntabiliDettagli.IdModelloColumn})
        Me.tableModelliCOntabiliDettagli.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_ModelliContabili_ModelliContabiliDettagli = New Global.System.Data.DataRelation("FK_ModelliContabili_ModelliContabiliDettagli", New Global.System.Data.DataColumn() {Me.tableModelliContabili.IdColumn}, New Global.System.Data.DataColumn() {Me.tableModelliCOntabiliDettagli.IdModelloColumn}, false)
        Me.Relations.Add(Me.relationFK_ModelliContabili_ModelliContabiliDettagli)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliContabili_ModelliContabiliDettagli", New Global.System.Data.DataColumn() {Me.tableCausaliContabili.IdColumn}, New Global.System.Data.DataColumn() {Me.tableModelliCOntabiliDettagli.IdCausaleContabileColumn})
        Me.tableModelliCOntabiliDettagli.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliContabili_ModelliContabiliDettagli = New Global.System.Data.DataRelation("FK_CausaliContabili_ModelliContabiliDettagli", New Global.System.Data.DataColumn() {Me.tableCausaliContabili.IdColumn}, New Global.System.Data.DataColumn() {Me.tableModelliCOntabiliDettagli.IdCausaleContabileColumn}, false)
        Me.Relations.Add(Me.relationFK_CausaliContabili_ModelliContabiliDettagli)
        Me.relationFK_Conti_ModelliContabiliDettagli = New Global.System.Data.DataRelation("FK_Conti_ModelliContabiliDettagli", New Global.System.Data.DataColumn() {Me.tableConti.ContoColumn}, New Global.System.Data.DataColumn() {Me.tableModelliCOntabiliDettagli.ContoColumn}, false)
        Me.Relations.Add(Me.relationFK_Conti_ModelliContabiliDettagli)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_RegistrazioniContabili_RegistrazioniContabiliDettagli", New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabili.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabiliDettagli.IdRegistrazioneColumn})
        Me.tableRegistrazioniContabiliDettagli.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_RegistrazioniContabili_RegistrazioniContabiliDettagli = New Global.System.Data.DataRelation("FK_RegistrazioniContabili_RegistrazioniContabiliDettagli", New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabili.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabiliDettagli.IdRegistrazioneColumn}, false)
        Me.Relations.Add(Me.relationFK_RegistrazioniContabili_RegistrazioniContabiliDettagli)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Scadenze_RegistrazioniContabiliDettagli", New Global.System.Data.DataColumn() {Me.tableScadenze.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabiliDettagli.IdScadenzaColumn})
        Me.tableRegistrazioniContabiliDettagli.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.SetNull
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Scadenze_RegistrazioniContabiliDettagli = New Global.System.Data.DataRelation("FK_Scadenze_RegistrazioniContabiliDettagli", New Global.System.Data.DataColumn() {Me.tableScadenze.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabiliDettagli.IdScadenzaColumn}, false)
        Me.Relations.Add(Me.relationFK_Scadenze_RegistrazioniContabiliDettagli)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliContabili_RegistrazioniContabiliDettagli", New Global.System.Data.DataColumn() {Me.tableCausaliContabili.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabiliDettagli.IdCausaleContabileColumn})
        Me.tableRegistrazioniContabiliDettagli.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliContabili_RegistrazioniContabiliDettagli = New Global.System.Data.DataRelation("FK_CausaliContabili_RegistrazioniContabiliDettagli", New Global.System.Data.DataColumn() {Me.tableCausaliContabili.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabiliDettagli.IdCausaleContabileColumn}, false)
        Me.Relations.Add(Me.relationFK_CausaliContabili_RegistrazioniContabiliDettagli)
        Me.relationFK_Partite_RegistrazioniContabiliDettagli = New Global.System.Data.DataRelation("FK_Partite_RegistrazioniContabiliDettagli", New Global.System.Data.DataColumn() {Me.tablePartite.PartitaColumn}, New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabiliDettagli.PartitaColumn}, false)
        Me.Relations.Add(Me.relationFK_Partite_RegistrazioniContabiliDettagli)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_RegistrazioniContabiliEmissione_RegistrazioniContabiliDettagli", New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabili.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabiliDettagli.IdEmissioneColumn})
        Me.tableRegistrazioniContabiliDettagli.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_RegistrazioniContabiliEmissione_RegistrazioniContabiliDettagli = New Global.System.Data.DataRelation("FK_RegistrazioniContabiliEmissione_RegistrazioniContabiliDettagli", New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabili.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabiliDettagli.IdEmissioneColumn}, false)
        Me.Relations.Add(Me.relationFK_RegistrazioniContabiliEmissione_RegistrazioniContabiliDettagli)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliIVA_Reparti", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableReparti.IdCausaleIVAColumn})
        Me.tableReparti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliIVA_Reparti = New Global.System.Data.DataRelation("FK_CausaliIVA_Reparti", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableReparti.IdCausaleIVAColumn}, false)
        Me.Relations.Add(Me.relationFK_CausaliIVA_Reparti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Anagrafiche_SchedeFornitori", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeFornitori.IdAnagraficaColumn})
        Me.tableSchedeFornitori.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Anagrafiche_SchedeFornitori = New Global.System.Data.DataRelation("FK_Anagrafiche_SchedeFornitori", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeFornitori.IdAnagraficaColumn}, false)
        Me.Relations.Add(Me.relationFK_Anagrafiche_SchedeFornitori)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Pagamenti_SchedeFornitori", New Global.System.Data.DataColumn() {Me.tablePagamenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeFornitori.IdPagamentoColumn})
        Me.tableSchedeFornitori.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Pagamenti_SchedeFornitori = New Global.System.Data.DataRelation("FK_Pagamenti_SchedeFornitori", New Global.System.Data.DataColumn() {Me.tablePagamenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeFornitori.IdPagamentoColumn}, false)
        Me.Relations.Add(Me.relationFK_Pagamenti_SchedeFornitori)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Listini_SchedeFornitori", New Global.System.Data.DataColumn() {Me.tableListini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeFornitori.IdListinoColumn})
        Me.tableSchedeFornitori.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Listini_SchedeFornitori = New Global.System.Data.DataRelation("FK_Listini_SchedeFornitori", New Global.System.Data.DataColumn() {Me.tableListini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeFornitori.IdListinoColumn}, false)
        Me.Relations.Add(Me.relationFK_Listini_SchedeFornitori)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Anagrafiche_SchedeFornitori1", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeFornitori.IdCapoAreaColumn})
        Me.tableSchedeFornitori.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Anagrafiche_SchedeFornitori1 = New Global.System.Data.DataRelation("FK_Anagrafiche_SchedeFornitori1", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeFornitori.IdCapoAreaColumn}, false)
        Me.Relations.Add(Me.relationFK_Anagrafiche_SchedeFornitori1)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CategorieAnagrafiche_SchedeFornitori", New Global.System.Data.DataColumn() {Me.tableCategorieAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeFornitori.IdCategoriaColumn})
        Me.tableSchedeFornitori.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CategorieAnagrafiche_SchedeFornitori = New Global.System.Data.DataRelation("FK_CategorieAnagrafiche_SchedeFornitori", New Global.System.Data.DataColumn() {Me.tableCategorieAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeFornitori.IdCategoriaColumn}, false)
        Me.Relations.Add(Me.relationFK_CategorieAnagrafiche_SchedeFornitori)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliIVA_SchedeFornitori", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeFornitori.IdCausaleIVAColumn})
        Me.tableSchedeFornitori.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliIVA_SchedeFornitori = New Global.System.Data.DataRelation("FK_CausaliIVA_SchedeFornitori", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeFornitori.IdCausaleIVAColumn}, false)
        Me.Relations.Add(Me.relationFK_CausaliIVA_SchedeFornitori)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Documenti_SpeseDocumenti", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSpeseDocumenti.IdDocumentoColumn})
        Me.tableSpeseDocumenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Documenti_SpeseDocumenti = New Global.System.Data.DataRelation("FK_Documenti_SpeseDocumenti", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSpeseDocumenti.IdDocumentoColumn}, false)
        Me.Relations.Add(Me.relationFK_Documenti_SpeseDocumenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Spese_SpeseDocumenti", New Global.System.Data.DataColumn() {Me.tableSpese.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSpeseDocumenti.IdSpesaColumn})
        Me.tableSpeseDocumenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Spese_SpeseDocumenti = New Global.System.Data.DataRelation("FK_Spese_SpeseDocumenti", New Global.System.Data.DataColumn() {Me.tableSpese.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSpeseDocumenti.IdSpesaColumn}, false)
        Me.Relations.Add(Me.relationFK_Spese_SpeseDocumenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliIVA_SpeseDocumenti", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSpeseDocumenti.IdCausaleIVAColumn})
        Me.tableSpeseDocumenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliIVA_SpeseDocumenti = New Global.System.Data.DataRelation("FK_CausaliIVA_SpeseDocumenti", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSpeseDocumenti.IdCausaleIVAColumn}, false)
        Me.Relations.Add(Me.relationFK_CausaliIVA_SpeseDocumenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_BilancioCEE_BilancioCEE", New Global.System.Data.DataColumn() {Me.tableBilancioCEE.IdColumn}, New Global.System.Data.DataColumn() {Me.tableBilancioCEE.IdPadreColumn})
        Me.tableBilancioCEE.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_BilancioCEE_BilancioCEE = New Global.System.Data.DataRelation("FK_BilancioCEE_BilancioCEE", New Global.System.Data.DataColumn() {Me.tableBilancioCEE.IdColumn}, New Global.System.Data.DataColumn() {Me.tableBilancioCEE.IdPadreColumn}, false)
        Me.Relations.Add(Me.relationFK_BilancioCEE_BilancioCEE)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Articoli_Componenti", New Global.System.Data.DataColumn() {Me.tableArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableComponenti.IdCompostoColumn})
        Me.tableComponenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Articoli_Componenti = New Global.System.Data.DataRelation("FK_Articoli_Componenti", New Global.System.Data.DataColumn() {Me.tableArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableComponenti.IdCompostoColumn}, false)
        Me.Relations.Add(Me.relationFK_Articoli_Componenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Componenti_Componenti", New Global.System.Data.DataColumn() {Me.tableArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableComponenti.IdComponenteColumn})
        Me.tableComponenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Componenti_Componenti = New Global.System.Data.DataRelation("FK_Componenti_Componenti", New Global.System.Data.DataColumn() {Me.tableArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableComponenti.IdComponenteColumn}, false)
        Me.Relations.Add(Me.relationFK_Componenti_Componenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Bilancio_Bilancio", New Global.System.Data.DataColumn() {Me.tableBilancioInterno.IdColumn}, New Global.System.Data.DataColumn() {Me.tableBilancioInterno.IdPadreColumn})
        Me.tableBilancioInterno.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Bilancio_Bilancio = New Global.System.Data.DataRelation("FK_Bilancio_Bilancio", New Global.System.Data.DataColumn() {Me.tableBilancioInterno.IdColumn}, New Global.System.Data.DataColumn() {Me.tableBilancioInterno.IdPadreColumn}, false)
        Me.Relations.Add(Me.relationFK_Bilancio_Bilancio)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Inventari_DettagliInventario", New Global.System.Data.DataColumn() {Me.tableInventari.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliInventario.IdInventarioColumn})
        Me.tableDettagliInventario.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Inventari_DettagliInventario = New Global.System.Data.DataRelation("FK_Inventari_DettagliInventario", New Global.System.Data.DataColumn() {Me.tableInventari.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliInventario.IdInventarioColumn}, false)
        Me.Relations.Add(Me.relationFK_Inventari_DettagliInventario)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Articoli_DettagliInventario", New Global.System.Data.DataColumn() {Me.tableArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliInventario.IdArticoloColumn})
        Me.tableDettagliInventario.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Articoli_DettagliInventario = New Global.System.Data.DataRelation("FK_Articoli_DettagliInventario", New Global.System.Data.DataColumn() {Me.tableArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliInventario.IdArticoloColumn}, false)
        Me.Relations.Add(Me.relationFK_Articoli_DettagliInventario)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Magazzini_Giacenze", New Global.System.Data.DataColumn() {Me.tableMagazzini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableGiacenze.IdMagazzinoColumn})
        Me.tableGiacenze.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Magazzini_Giacenze = New Global.System.Data.DataRelation("FK_Magazzini_Giacenze", New Global.System.Data.DataColumn() {Me.tableMagazzini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableGiacenze.IdMagazzinoColumn}, false)
        Me.Relations.Add(Me.relationFK_Magazzini_Giacenze)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Articoli_Giacenze", New Global.System.Data.DataColumn() {Me.tableArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableGiacenze.IdArticoloColumn})
        Me.tableGiacenze.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Articoli_Giacenze = New Global.System.Data.DataRelation("FK_Articoli_Giacenze", New Global.System.Data.DataColumn() {Me.tableArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableGiacenze.IdArticoloColumn}, false)
        Me.Relations.Add(Me.relationFK_Articoli_Giacenze)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Anagrafiche_ListiniAgenti", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableListiniAgenti.IdAgenteColumn})
        Me.tableListiniAgenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Anagrafiche_ListiniAgenti = New Global.System.Data.DataRelation("FK_Anagrafiche_ListiniAgenti", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableListiniAgenti.IdAgenteColumn}, false)
        Me.Relations.Add(Me.relationFK_Anagrafiche_ListiniAgenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_ListiniArticoli_ListiniAgenti", New Global.System.Data.DataColumn() {Me.tableListiniArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableListiniAgenti.IdListinoArticoloColumn})
        Me.tableListiniAgenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_ListiniArticoli_ListiniAgenti = New Global.System.Data.DataRelation("FK_ListiniArticoli_ListiniAgenti", New Global.System.Data.DataColumn() {Me.tableListiniArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableListiniAgenti.IdListinoArticoloColumn}, false)
        Me.Relations.Add(Me.relationFK_ListiniArticoli_ListiniAgenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_RegistriIVA_ModelliContabili", New Global.System.Data.DataColumn() {Me.tableRegistriIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableModelliContabili.IdRegistroIVAColumn})
        Me.tableModelliContabili.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_RegistriIVA_ModelliContabili = New Global.System.Data.DataRelation("FK_RegistriIVA_ModelliContabili", New Global.System.Data.DataColumn() {Me.tableRegistriIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableModelliContabili.IdRegistroIVAColumn}, false)
        Me.Relations.Add(Me.relationFK_RegistriIVA_ModelliContabili)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CategorieMerceologiche_Prestazioni", New Global.System.Data.DataColumn() {Me.tableCategorieMerceologiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePrestazioni.IdCategoriaColumn})
        Me.tablePrestazioni.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CategorieMerceologiche_Prestazioni = New Global.System.Data.DataRelation("FK_CategorieMerceologiche_Prestazioni", New Global.System.Data.DataColumn() {Me.tableCategorieMerceologiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePrestazioni.IdCategoriaColumn}, false)
        Me.Relations.Add(Me.relationFK_CategorieMerceologiche_Prestazioni)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_GruppiMerceologici_Prestazioni", New Global.System.Data.DataColumn() {Me.tableGruppiMerceologici.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePrestazioni.IdGruppoColumn})
        Me.tablePrestazioni.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_GruppiMerceologici_Prestazioni = New Global.System.Data.DataRelation("FK_GruppiMerceologici_Prestazioni", New Global.System.Data.DataColumn() {Me.tableGruppiMerceologici.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePrestazioni.IdGruppoColumn}, false)
        Me.Relations.Add(Me.relationFK_GruppiMerceologici_Prestazioni)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliIVA_Prestazioni", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePrestazioni.IdCausaleIVAColumn})
        Me.tablePrestazioni.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliIVA_Prestazioni = New Global.System.Data.DataRelation("FK_CausaliIVA_Prestazioni", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePrestazioni.IdCausaleIVAColumn}, false)
        Me.Relations.Add(Me.relationFK_CausaliIVA_Prestazioni)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Anagrafiche_RegistrazioniContabili", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabili.IdAnagraficaColumn})
        Me.tableRegistrazioniContabili.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Anagrafiche_RegistrazioniContabili = New Global.System.Data.DataRelation("FK_Anagrafiche_RegistrazioniContabili", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabili.IdAnagraficaColumn}, false)
        Me.Relations.Add(Me.relationFK_Anagrafiche_RegistrazioniContabili)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_RegistriIVA_RegistrazioniContabili", New Global.System.Data.DataColumn() {Me.tableRegistriIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabili.IdRegistroIVAColumn})
        Me.tableRegistrazioniContabili.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_RegistriIVA_RegistrazioniContabili = New Global.System.Data.DataRelation("FK_RegistriIVA_RegistrazioniContabili", New Global.System.Data.DataColumn() {Me.tableRegistriIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabili.IdRegistroIVAColumn}, false)
        Me.Relations.Add(Me.relationFK_RegistriIVA_RegistrazioniContabili)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Pagamenti_RegistrazioniContabili", New Global.System.Data.DataColumn() {Me.tablePagamenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabili.IdPagamentoColumn})
        Me.tableRegistrazioniContabili.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Pagamenti_RegistrazioniContabili = New Global.System.Data.DataRelation("FK_Pagamenti_RegistrazioniContabili", New Global.System.Data.DataColumn() {Me.tablePagamenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabili.IdPagamentoColumn}, false)
        Me.Relations.Add(Me.relationFK_Pagamenti_RegistrazioniContabili)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Documenti_RegistrazioniContabili", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabili.IdDocumentoColumn})
        Me.tableRegistrazioniContabili.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.SetNull
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Documenti_RegistrazioniContabili = New Global.System.Data.DataRelation("FK_Documenti_RegistrazioniContabili", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabili.IdDocumentoColumn}, false)
        Me.Relations.Add(Me.relationFK_Documenti_RegistrazioniContabili)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliIVA_Spese", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSpese.IdCausaleIVAColumn})
        Me.tableSpese.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliIVA_Spese = New Global.System.Data.DataRelation("FK_CausaliIVA_Spese", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSpese.IdCausaleIVAColumn}, false)
        Me.Relations.Add(Me.relationFK_CausaliIVA_Spese)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_ModelliF24_Tributi", New Global.System.Data.DataColumn() {Me.tableModelliF24.IdColumn}, New Global.System.Data.DataColumn() {Me.tableTributi.IdModelloColumn})
        Me.tableTributi.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_ModelliF24_Tributi = New Global.System.Data.DataRelation("FK_ModelliF24_Tributi", New Global.System.Data.DataColumn() {Me.tableModelliF24.IdColumn}, New Global.System.Data.DataColumn() {Me.tableTributi.IdModelloColumn}, false)
        Me.Relations.Add(Me.relationFK_ModelliF24_Tributi)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Documenti_Righe", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRighe.IdDocumentoColumn})
        Me.tableRighe.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Documenti_Righe = New Global.System.Data.DataRelation("FK_Documenti_Righe", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRighe.IdDocumentoColumn}, false)
        Me.Relations.Add(Me.relationFK_Documenti_Righe)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Articoli_Righe", New Global.System.Data.DataColumn() {Me.tableArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRighe.IdArticoloColumn})
        Me.tableRighe.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Articoli_Righe = New Global.System.Data.DataRelation("FK_Articoli_Righe", New Global.System.Data.DataColumn() {Me.tableArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRighe.IdArticoloColumn}, false)
        Me.Relations.Add(Me.relationFK_Articoli_Righe)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Prestazioni_Righe", New Global.System.Data.DataColumn() {Me.tablePrestazioni.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRighe.IdPrestazioneColumn})
        Me.tableRighe.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Prestazioni_Righe = New Global.System.Data.DataRelation("FK_Prestazioni_Righe", New Global.System.Data.DataColumn() {Me.tablePrestazioni.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRighe.IdPrestazioneColumn}, false)
        Me.Relations.Add(Me.relationFK_Prestazioni_Righe)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Magazzini_Righe", New Global.System.Data.DataColumn() {Me.tableMagazzini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRighe.IdMagazzinoColumn})
        Me.tableRighe.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Magazzini_Righe = New Global.System.Data.DataRelation("FK_Magazzini_Righe", New Global.System.Data.DataColumn() {Me.tableMagazzini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRighe.IdMagazzinoColumn}, false)
        Me.Relations.Add(Me.relationFK_Magazzini_Righe)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliIVA_Righe", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRighe.IdCausaleIVAColumn})
        Me.tableRighe.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliIVA_Righe = New Global.System.Data.DataRelation("FK_CausaliIVA_Righe", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRighe.IdCausaleIVAColumn}, false)
        Me.Relations.Add(Me.relationFK_CausaliIVA_Righe)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Listini_Righe", New Global.System.Data.DataColumn() {Me.tableListini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRighe.IdListinoColumn})
        Me.tableRighe.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Listini_Righe = New Global.System.Data.DataRelation("FK_Listini_Righe", New Global.System.Data.DataColumn() {Me.tableListini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRighe.IdListinoColumn}, false)
        Me.Relations.Add(Me.relationFK_Listini_Righe)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_ListiniArticoli_Righe", New Global.System.Data.DataColumn() {Me.tableListiniArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRighe.IdListinoArticoloColumn})
        Me.tableRighe.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_ListiniArticoli_Righe = New Global.System.Data.DataRelation("FK_ListiniArticoli_Righe", New Global.System.Data.DataColumn() {Me.tableListiniArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRighe.IdListinoArticoloColumn}, false)
        Me.Relations.Add(Me.relationFK_ListiniArticoli_Righe)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Documenti_Righe1", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRighe.IdOrdineColumn})
        Me.tableRighe.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Documenti_Righe1 = New Global.System.Data.DataRelation("FK_Documenti_Righe1", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRighe.IdOrdineColumn}, false)
        Me.Relations.Add(Me.relationFK_Documenti_Righe1)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_RigheOrdine_Righe", New Global.System.Data.DataColumn() {Me.tableRighe.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRighe.IdRigaOrdineColumn})
        Me.tableRighe.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_RigheOrdine_Righe = New Global.System.Data.DataRelation("FK_RigheOrdine_Righe", New Global.System.Data.DataColumn() {Me.tableRighe.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRighe.IdRigaOrdineColumn}, false)
        Me.Relations.Add(Me.relationFK_RigheOrdine_Righe)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Taglie_Righe", New Global.System.Data.DataColumn() {Me.tableTaglie.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRighe.IdTagliaColumn})
        Me.tableRighe.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Taglie_Righe = New Global.System.Data.DataRelation("FK_Taglie_Righe", New Global.System.Data.DataColumn() {Me.tableTaglie.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRighe.IdTagliaColumn}, false)
        Me.Relations.Add(Me.relationFK_Taglie_Righe)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Nazioni_Anagrafiche", New Global.System.Data.DataColumn() {Me.tableNazioni.IdColumn}, New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdNazioneColumn})
        Me.tableAnagrafiche.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Nazioni_Anagrafiche = New Global.System.Data.DataRelation("FK_Nazioni_Anagrafiche", New Global.System.Data.DataColumn() {Me.tableNazioni.IdColumn}, New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdNazioneColumn}, false)
        Me.Relations.Add(Me.relationFK_Nazioni_Anagrafiche)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_AreeGeografiche_Anagrafiche", New Global.System.Data.DataColumn() {Me.tableAreeGeografiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdAreaGeograficaColumn})
        Me.tableAnagrafiche.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_AreeGeografiche_Anagrafiche = New Global.System.Data.DataRelation("FK_AreeGeografiche_Anagrafiche", New Global.System.Data.DataColumn() {Me.tableAreeGeografiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdAreaGeograficaColumn}, false)
        Me.Relations.Add(Me.relationFK_AreeGeografiche_Anagrafiche)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Modelli_Anagrafiche", New Global.System.Data.DataColumn() {Me.tableModelli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdModelloColumn})
        Me.tableAnagrafiche.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Modelli_Anagrafiche = New Global.System.Data.DataRelation("FK_Modelli_Anagrafiche", New Global.System.Data.DataColumn() {Me.tableModelli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdModelloColumn}, false)
        Me.Relations.Add(Me.relationFK_Modelli_Anagrafiche)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Valute_Anagrafiche", New Global.System.Data.DataColumn() {Me.tableValute.IdColumn}, New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdValutaColumn})
        Me.tableAnagrafiche.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Valute_Anagrafiche = New Global.System.Data.DataRelation("FK_Valute_Anagrafiche", New Global.System.Data.DataColumn() {Me.tableValute.IdColumn}, New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdValutaColumn}, false)
        Me.Relations.Add(Me.relationFK_Valute_Anagrafiche)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Indirizzi_Anagrafiche", New Global.System.Data.DataColumn() {Me.tableIndirizzi.IdColumn}, New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdIndirizzoPredefinitoColumn})
        Me.tableAnagrafiche.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Indirizzi_Anagrafiche = New Global.System.Data.DataRelation("FK_Indirizzi_Anagrafiche", New Global.System.Data.DataColumn() {Me.tableIndirizzi.IdColumn}, New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdIndirizzoPredefinitoColumn}, false)
        Me.Relations.Add(Me.relationFK_Indirizzi_Anagrafiche)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Righe_RigheStatistiche", New Global.System.Data.DataColumn() {Me.tableRighe.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRigheStatistiche.IdRigaColumn})
        Me.tableRigheStatistiche.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Righe_RigheStatistiche = New Global.System.Data.DataRelation("FK_Righe_RigheStatistiche", New Global.System.Data.DataColumn() {Me.tableRighe.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRigheStatistiche.IdRigaColumn}, false)
        Me.Relations.Add(Me.relationFK_Righe_RigheStatistiche)
        Me.relationFK_Documenti_RigheStatistiche = New Global.System.Data.DataRelation("FK_Documenti_RigheStatistiche", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRigheStatistiche.IdDocumentoColumn}, false)
        Me.Relations.Add(Me.relationFK_Documenti_RigheStatistiche)
        Me.relationFK_Agenti_RigheStatistiche = New Global.System.Data.DataRelation("FK_Agenti_RigheStatistiche", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRigheStatistiche.IdAgenteColumn}, false)
        Me.Relations.Add(Me.relationFK_Agenti_RigheStatistiche)
        Me.relationFKAnagrafiche_RigheStatistiche = New Global.System.Data.DataRelation("FKAnagrafiche_RigheStatistiche", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRigheStatistiche.IdAnagraficaColumn}, false)
        Me.Relations.Add(Me.relationFKAnagrafiche_RigheStatistiche)
        Me.relationFK_AreeGeografiche_RigheStatistiche = New Global.System.Data.DataRelation("FK_AreeGeografiche_RigheStatistiche", New Global.System.Data.DataColumn() {Me.tableAreeGeografiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRigheStatistiche.IdAreaGeograficaColumn}, false)
        Me.Relations.Add(Me.relationFK_AreeGeografiche_RigheStatistiche)
        Me.relationFK_AgentiAreeGeografiche_RigheStatistiche = New Global.System.Data.DataRelation("FK_AgentiAreeGeografiche_RigheStatistiche", New Global.System.Data.DataColumn() {Me.tableAreeGeografiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRigheStatistiche.IdAgenteAreaGeograficaColumn}, false)
        Me.Relations.Add(Me.relationFK_AgentiAreeGeografiche_RigheStatistiche)
        Me.relationFK_Magazzini_RigheStatistiche = New Global.System.Data.DataRelation("FK_Magazzini_RigheStatistiche", New Global.System.Data.DataColumn() {Me.tableMagazzini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRigheStatistiche.IdMagazzinoColumn}, false)
        Me.Relations.Add(Me.relationFK_Magazzini_RigheStatistiche)
        Me.relationFK_Prestazioni_RigheStatistiche = New Global.System.Data.DataRelation("FK_Prestazioni_RigheStatistiche", New Global.System.Data.DataColumn() {Me.tablePrestazioni.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRigheStatistiche.IdPrestazioneColumn}, false)
        Me.Relations.Add(Me.relationFK_Prestazioni_RigheStatistiche)
        Me.relationFK_Articoli_RigheStatistiche = New Global.System.Data.DataRelation("FK_Articoli_RigheStatistiche", New Global.System.Data.DataColumn() {Me.tableArticoli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRigheStatistiche.IdArticoloColumn}, false)
        Me.Relations.Add(Me.relationFK_Articoli_RigheStatistiche)
        Me.relationFK_CategorieAnagrafiche_RigheStatistiche = New Global.System.Data.DataRelation("FK_CategorieAnagrafiche_RigheStatistiche", New Global.System.Data.DataColumn() {Me.tableCategorieAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRigheStatistiche.IdDocumentoCategoriaColumn}, false)
        Me.Relations.Add(Me.relationFK_CategorieAnagrafiche_RigheStatistiche)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CapiAreaArea_RigheStatistiche", New Global.System.Data.DataColumn() {Me.tableAreeGeografiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRigheStatistiche.IdCapoAreaAreaGeograficaColumn})
        Me.tableRigheStatistiche.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CapiAreaArea_RigheStatistiche = New Global.System.Data.DataRelation("FK_CapiAreaArea_RigheStatistiche", New Global.System.Data.DataColumn() {Me.tableAreeGeografiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRigheStatistiche.IdCapoAreaAreaGeograficaColumn}, false)
        Me.Relations.Add(Me.relationFK_CapiAreaArea_RigheStatistiche)
        Me.relationFK_CapoArea_RigheStatistiche = New Global.System.Data.DataRelation("FK_CapoArea_RigheStatistiche", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRigheStatistiche.IdCapoAreaColumn}, false)
        Me.Relations.Add(Me.relationFK_CapoArea_RigheStatistiche)
        Me.relationFK_Nazioni_RigheStatistiche = New Global.System.Data.DataRelation("FK_Nazioni_RigheStatistiche", New Global.System.Data.DataColumn() {Me.tableNazioni.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRigheStatistiche.IdDocumentoNazioneColumn}, false)
        Me.Relations.Add(Me.relationFK_Nazioni_RigheStatistiche)
        Me.relationFK_TipiDocumento_RigheStatistiche = New Global.System.Data.DataRelation("FK_TipiDocumento_RigheStatistiche", New Global.System.Data.DataColumn() {Me.tableTipiDocumento.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRigheStatistiche.IdTipoDocumentoColumn}, false)
        Me.Relations.Add(Me.relationFK_TipiDocumento_RigheStatistiche)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Bilanci_DettagliBilancio", New Global.System.Data.DataColumn() {Me.tableBilanci.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliBilancio.IdBilancioColumn})
        Me.tableDettagliBilancio.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Bilanci_DettagliBilancio = New Global.System.Data.DataRelation("FK_Bilanci_DettagliBilancio", New Global.System.Data.DataColumn() {Me.tableBilanci.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliBilancio.IdBilancioColumn}, false)
        Me.Relations.Add(Me.relationFK_Bilanci_DettagliBilancio)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_ChiusuraIVA_DettagliChiusuraIVA", New Global.System.Data.DataColumn() {Me.tableChiusuraIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliChiusuraIVA.IdChiusuraIVAColumn})
        Me.tableDettagliChiusuraIVA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_ChiusuraIVA_DettagliChiusuraIVA = New Global.System.Data.DataRelation("FK_ChiusuraIVA_DettagliChiusuraIVA", New Global.System.Data.DataColumn() {Me.tableChiusuraIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliChiusuraIVA.IdChiusuraIVAColumn}, false)
        Me.Relations.Add(Me.relationFK_ChiusuraIVA_DettagliChiusuraIVA)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Mastrini_DettagliMastrino", New Global.System.Data.DataColumn() {Me.tableMastrini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliMastrino.IdMastrinoColumn})
        Me.tableDettagliMastrino.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Mastrini_DettagliMastrino = New Global.System.Data.DataRelation("FK_Mastrini_DettagliMastrino", New Global.System.Data.DataColumn() {Me.tableMastrini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliMastrino.IdMastrinoColumn}, false)
        Me.Relations.Add(Me.relationFK_Mastrini_DettagliMastrino)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_DettagliMastrino_ControMastrini", New Global.System.Data.DataColumn() {Me.tableDettagliMastrino.IdColumn}, New Global.System.Data.DataColumn() {Me.tableControMastrini.IdDettaglioMastrinoColumn})
        Me.tableControMastrini.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_DettagliMastrino_ControMastrini = New Global.System.Data.DataRelation("FK_DettagliMastrino_ControMastrini", New Global.System.Data.DataColumn() {Me.tableDettagliMastrino.IdColumn}, New Global.System.Data.DataColumn() {Me.tableControMastrini.IdDettaglioMastrinoColumn}, false)
        Me.Relations.Add(Me.relationFK_DettagliMastrino_ControMastrini)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_RegistriIVA_DettagliRegistroIVA", New Global.System.Data.DataColumn() {Me.tableRegistriIVA_Elaborazione.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliRegistroIVA.IdRegistroIVAColumn})
        Me.tableDettagliRegistroIVA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_RegistriIVA_DettagliRegistroIVA = New Global.System.Data.DataRelation("FK_RegistriIVA_DettagliRegistroIVA", New Global.System.Data.DataColumn() {Me.tableRegistriIVA_Elaborazione.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliRegistroIVA.IdRegistroIVAColumn}, false)
        Me.Relations.Add(Me.relationFK_RegistriIVA_DettagliRegistroIVA)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_RegistriIVA_RiepilogoRegistroIVA", New Global.System.Data.DataColumn() {Me.tableRegistriIVA_Elaborazione.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRiepilogoRegistroIVA.IdRegistroIVAColumn})
        Me.tableRiepilogoRegistroIVA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_RegistriIVA_RiepilogoRegistroIVA = New Global.System.Data.DataRelation("FK_RegistriIVA_RiepilogoRegistroIVA", New Global.System.Data.DataColumn() {Me.tableRegistriIVA_Elaborazione.IdColumn}, New Global.System.Data.DataColumn() {Me.tableRiepilogoRegistroIVA.IdRegistroIVAColumn}, false)
        Me.Relations.Add(Me.relationFK_RegistriIVA_RiepilogoRegistroIVA)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_DistinteRiBa_DettagliDistintaRiBa", New Global.System.Data.DataColumn() {Me.tableDistinteRiBa.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliDistintaRiBa.IdDistintaColumn})
        Me.tableDettagliDistintaRiBa.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_DistinteRiBa_DettagliDistintaRiBa = New Global.System.Data.DataRelation("FK_DistinteRiBa_DettagliDistintaRiBa", New Global.System.Data.DataColumn() {Me.tableDistinteRiBa.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliDistintaRiBa.IdDistintaColumn}, false)
        Me.Relations.Add(Me.relationFK_DistinteRiBa_DettagliDistintaRiBa)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Anagrafiche_DettagliDistintaRiBa", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliDistintaRiBa.IdAnagraficaColumn})
        Me.tableDettagliDistintaRiBa.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Anagrafiche_DettagliDistintaRiBa = New Global.System.Data.DataRelation("FK_Anagrafiche_DettagliDistintaRiBa", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliDistintaRiBa.IdAnagraficaColumn}, false)
        Me.Relations.Add(Me.relationFK_Anagrafiche_DettagliDistintaRiBa)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_ModalitàPagamento_DettagliDistintaRiBa", New Global.System.Data.DataColumn() {Me.tableModalitàPagamento.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliDistintaRiBa.IdModalitàPagamentoColumn})
        Me.tableDettagliDistintaRiBa.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_ModalitàPagamento_DettagliDistintaRiBa = New Global.System.Data.DataRelation("FK_ModalitàPagamento_DettagliDistintaRiBa", New Global.System.Data.DataColumn() {Me.tableModalitàPagamento.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliDistintaRiBa.IdModalitàPagamentoColumn}, false)
        Me.Relations.Add(Me.relationFK_ModalitàPagamento_DettagliDistintaRiBa)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Documenti_DettagliDistintaRiBa", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliDistintaRiBa.IdDocumentoColumn})
        Me.tableDettagliDistintaRiBa.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Documenti_DettagliDistintaRiBa = New Global.System.Data.DataRelation("FK_Documenti_DettagliDistintaRiBa", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliDistintaRiBa.IdDocumentoColumn}, false)
        Me.Relations.Add(Me.relationFK_Documenti_DettagliDistintaRiBa)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_DistinteRiBa_DettagliAccorpatiDistintaRiBa", New Global.System.Data.DataColumn() {Me.tableDistinteRiBa.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliAccorpatiDistintaRiBa.IdDistintaColumn})
        Me.tableDettagliAccorpatiDistintaRiBa.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_DistinteRiBa_DettagliAccorpatiDistintaRiBa = New Global.System.Data.DataRelation("FK_DistinteRiBa_DettagliAccorpatiDistintaRiBa", New Global.System.Data.DataColumn() {Me.tableDistinteRiBa.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliAccorpatiDistintaRiBa.IdDistintaColumn}, false)
        Me.Relations.Add(Me.relationFK_DistinteRiBa_DettagliAccorpatiDistintaRiBa)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Anagrafiche_DettagliAccorpatiDistintaRiBa", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliAccorpatiDistintaRiBa.IdAnagraficaColumn})
        Me.tableDettagliAccorpatiDistintaRiBa.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Anagrafiche_DettagliAccorpatiDistintaRiBa = New Global.System.Data.DataRelation("FK_Anagrafiche_DettagliAccorpatiDistintaRiBa", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliAccorpatiDistintaRiBa.IdAnagraficaColumn}, false)
        Me.Relations.Add(Me.relationFK_Anagrafiche_DettagliAccorpatiDistintaRiBa)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_ModalitàPagamento_DettagliAccorpatiDistintaRiBa", New Global.System.Data.DataColumn() {Me.tableModalitàPagamento.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliAccorpatiDistintaRiBa.IdModalitàPagamentoColumn})
        Me.tableDettagliAccorpatiDistintaRiBa.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_ModalitàPagamento_DettagliAccorpatiDistintaRiBa = New Global.System.Data.DataRelation("FK_ModalitàPagamento_DettagliAccorpatiDistintaRiBa", New Global.System.Data.DataColumn() {Me.tableModalitàPagamento.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliAccorpatiDistintaRiBa.IdModalitàPagamentoColumn}, false)
        Me.Relations.Add(Me.relationFK_ModalitàPagamento_DettagliAccorpatiDistintaRiBa)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Documenti_DettagliAccorpatiDistintaRiBa", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliAccorpatiDistintaRiBa.IdDocumentoColumn})
        Me.tableDettagliAccorpatiDistintaRiBa.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Documenti_DettagliAccorpatiDistintaRiBa = New Global.System.Data.DataRelation("FK_Documenti_DettagliAccorpatiDistintaRiBa", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDettagliAccorpatiDistintaRiBa.IdDocumentoColumn}, false)
        Me.Relations.Add(Me.relationFK_Documenti_DettagliAccorpatiDistintaRiBa)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CategorieMerceologiche_Articoli", New Global.System.Data.DataColumn() {Me.tableCategorieMerceologiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli.IdCategoriaColumn})
        Me.tableArticoli.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CategorieMerceologiche_Articoli = New Global.System.Data.DataRelation("FK_CategorieMerceologiche_Articoli", New Global.System.Data.DataColumn() {Me.tableCategorieMerceologiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli.IdCategoriaColumn}, false)
        Me.Relations.Add(Me.relationFK_CategorieMerceologiche_Articoli)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_GruppiMerceologici_Articoli", New Global.System.Data.DataColumn() {Me.tableGruppiMerceologici.IdColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli.IdGruppoColumn})
        Me.tableArticoli.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_GruppiMerceologici_Articoli = New Global.System.Data.DataRelation("FK_GruppiMerceologici_Articoli", New Global.System.Data.DataColumn() {Me.tableGruppiMerceologici.IdColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli.IdGruppoColumn}, false)
        Me.Relations.Add(Me.relationFK_GruppiMerceologici_Articoli)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliIVA_Articoli", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli.IdCausaleIVAColumn})
        Me.tableArticoli.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliIVA_Articoli = New Global.System.Data.DataRelation("FK_CausaliIVA_Articoli", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli.IdCausaleIVAColumn}, false)
        Me.Relations.Add(Me.relationFK_CausaliIVA_Articoli)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Taglie_Articoli", New Global.System.Data.DataColumn() {Me.tableTaglie.IdColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli.IdTagliaColumn})
        Me.tableArticoli.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Taglie_Articoli = New Global.System.Data.DataRelation("FK_Taglie_Articoli", New Global.System.Data.DataColumn() {Me.tableTaglie.IdColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli.IdTagliaColumn}, false)
        Me.Relations.Add(Me.relationFK_Taglie_Articoli)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Marche_Articoli", New Global.System.Data.DataColumn() {Me.tableMarche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli.IdMarcaColumn})
        Me.tableArticoli.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Marche_Articoli = New Global.System.Data.DataRelation("FK_Marche_Articoli", New Global.System.Data.DataColumn() {Me.tableMarche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli.IdMarcaColumn}, false)
        Me.Relations.Add(Me.relationFK_Marche_Articoli)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Produttori_Articoli", New Global.System.Data.DataColumn() {Me.tableProduttori.IdColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli.IdProduttoreColumn})
        Me.tableArticoli.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Produttori_Articoli = New Global.System.Data.DataRelation("FK_Produttori_Articoli", New Global.System.Data.DataColumn() {Me.tableProduttori.IdColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli.IdProduttoreColumn}, false)
        Me.Relations.Add(Me.relationFK_Produttori_Articoli)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Reparti_Articoli", New Global.System.Data.DataColumn() {Me.tableReparti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli.IdRepartoColumn})
        Me.tableArticoli.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Reparti_Articoli = New Global.System.Data.DataRelation("FK_Reparti_Articoli", New Global.System.Data.DataColumn() {Me.tableReparti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli.IdRepartoColumn}, false)
        Me.Relations.Add(Me.relationFK_Reparti_Articoli)
        Me.relationFK_Conti_ArticoliVendita = New Global.System.Data.DataRelation("FK_Conti_ArticoliVendita", New Global.System.Data.DataColumn() {Me.tableConti.ContoColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli.IdContoVenditaColumn}, false)
        Me.Relations.Add(Me.relationFK_Conti_ArticoliVendita)
        Me.relationFK_Conti_ArticoliAcquisto = New Global.System.Data.DataRelation("FK_Conti_ArticoliAcquisto", New Global.System.Data.DataColumn() {Me.tableConti.ContoColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli.IdContoAcquistoColumn}, false)
        Me.Relations.Add(Me.relationFK_Conti_ArticoliAcquisto)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Anagrafiche_SchedeClienti", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeClienti.IdAnagraficaColumn})
        Me.tableSchedeClienti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Anagrafiche_SchedeClienti = New Global.System.Data.DataRelation("FK_Anagrafiche_SchedeClienti", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeClienti.IdAnagraficaColumn}, false)
        Me.Relations.Add(Me.relationFK_Anagrafiche_SchedeClienti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Anagrafiche_SchedeClienti1", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeClienti.IdAgenteColumn})
        Me.tableSchedeClienti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Anagrafiche_SchedeClienti1 = New Global.System.Data.DataRelation("FK_Anagrafiche_SchedeClienti1", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeClienti.IdAgenteColumn}, false)
        Me.Relations.Add(Me.relationFK_Anagrafiche_SchedeClienti1)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Pagamenti_SchedeClienti", New Global.System.Data.DataColumn() {Me.tablePagamenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeClienti.IdPagamentoColumn})
        Me.tableSchedeClienti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Pagamenti_SchedeClienti = New Global.System.Data.DataRelation("FK_Pagamenti_SchedeClienti", New Global.System.Data.DataColumn() {Me.tablePagamenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeClienti.IdPagamentoColumn}, false)
        Me.Relations.Add(Me.relationFK_Pagamenti_SchedeClienti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Listini_SchedeClienti", New Global.System.Data.DataColumn() {Me.tableListini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeClienti.IdListinoColumn})
        Me.tableSchedeClienti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Listini_SchedeClienti = New Global.System.Data.DataRelation("FK_Listini_SchedeClienti", New Global.System.Data.DataColumn() {Me.tableListini.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeClienti.IdListinoColumn}, false)
        Me.Relations.Add(Me.relationFK_Listini_SchedeClienti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CategorieAnagrafiche_SchedeClienti", New Global.System.Data.DataColumn() {Me.tableCategorieAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeClienti.IdCategoriaColumn})
        Me.tableSchedeClienti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CategorieAnagrafiche_SchedeClienti = New Global.System.Data.DataRelation("FK_CategorieAnagrafiche_SchedeClienti", New Global.System.Data.DataColumn() {Me.tableCategorieAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeClienti.IdCategoriaColumn}, false)
        Me.Relations.Add(Me.relationFK_CategorieAnagrafiche_SchedeClienti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliIVA_SchedeClienti", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeClienti.IdCausaleIVAColumn})
        Me.tableSchedeClienti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliIVA_SchedeClienti = New Global.System.Data.DataRelation("FK_CausaliIVA_SchedeClienti", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedeClienti.IdCausaleIVAColumn}, false)
        Me.Relations.Add(Me.relationFK_CausaliIVA_SchedeClienti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Banche_PrimaNota", New Global.System.Data.DataColumn() {Me.tableBanche.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePrimaNota.IdRisorsaColumn})
        Me.tablePrimaNota.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Banche_PrimaNota = New Global.System.Data.DataRelation("FK_Banche_PrimaNota", New Global.System.Data.DataColumn() {Me.tableBanche.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePrimaNota.IdRisorsaColumn}, false)
        Me.Relations.Add(Me.relationFK_Banche_PrimaNota)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_ModalitàPagamento_PrimaNota", New Global.System.Data.DataColumn() {Me.tableModalitàPagamento.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePrimaNota.IdModalitaPagamentoColumn})
        Me.tablePrimaNota.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_ModalitàPagamento_PrimaNota = New Global.System.Data.DataRelation("FK_ModalitàPagamento_PrimaNota", New Global.System.Data.DataColumn() {Me.tableModalitàPagamento.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePrimaNota.IdModalitaPagamentoColumn}, false)
        Me.Relations.Add(Me.relationFK_ModalitàPagamento_PrimaNota)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Anagrafiche_PrimaNota", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePrimaNota.IdAnagraficaColumn})
        Me.tablePrimaNota.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Anagrafiche_PrimaNota = New Global.System.Data.DataRelation("FK_Anagrafiche_PrimaNota", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePrimaNota.IdAnagraficaColumn}, false)
        Me.Relations.Add(Me.relationFK_Anagrafiche_PrimaNota)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Documenti_PrimaNota", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePrimaNota.IdDocumentoColumn})
        Me.tablePrimaNota.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Documenti_PrimaNota = New Global.System.Data.DataRelation("FK_Documenti_PrimaNota", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePrimaNota.IdDocumentoColumn}, false)
        Me.Relations.Add(Me.relationFK_Documenti_PrimaNota)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Scadenze_PrimaNota", New Global.System.Data.DataColumn() {Me.tableScadenze.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePrimaNota.IdScadenzaColumn})
        Me.tablePrimaNota.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Scadenze_PrimaNota = New Global.System.Data.DataRelation("FK_Scadenze_PrimaNota", New Global.System.Data.DataColumn() {Me.tableScadenze.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePrimaNota.IdScadenzaColumn}, false)
        Me.Relations.Add(Me.relationFK_Scadenze_PrimaNota)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_PrimaNota_PrimaNota", New Global.System.Data.DataColumn() {Me.tablePrimaNota.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePrimaNota.IdGirocontoColumn})
        Me.tablePrimaNota.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_PrimaNota_PrimaNota = New Global.System.Data.DataRelation("FK_PrimaNota_PrimaNota", New Global.System.Data.DataColumn() {Me.tablePrimaNota.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePrimaNota.IdGirocontoColumn}, false)
        Me.Relations.Add(Me.relationFK_PrimaNota_PrimaNota)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Banche_Assegni", New Global.System.Data.DataColumn() {Me.tableBanche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableAssegni.IdBancaColumn})
        Me.tableAssegni.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Banche_Assegni = New Global.System.Data.DataRelation("FK_Banche_Assegni", New Global.System.Data.DataColumn() {Me.tableBanche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableAssegni.IdBancaColumn}, false)
        Me.Relations.Add(Me.relationFK_Banche_Assegni)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Documenti_Movimenti", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableMovimenti.IdDocumentoColumn})
        Me.tableMovimenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.SetNull
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Documenti_Movimenti = New Global.System.Data.DataRelation("FK_Documenti_Movimenti", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableMovimenti.IdDocumentoColumn}, false)
        Me.Relations.Add(Me.relationFK_Documenti_Movimenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Anagrafiche_Movimenti", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableMovimenti.IdAnagraficaColumn})
        Me.tableMovimenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Anagrafiche_Movimenti = New Global.System.Data.DataRelation("FK_Anagrafiche_Movimenti", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableMovimenti.IdAnagraficaColumn}, false)
        Me.Relations.Add(Me.relationFK_Anagrafiche_Movimenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliMagazzino_Movimenti", New Global.System.Data.DataColumn() {Me.tableCausaliMagazzino.IdColumn}, New Global.System.Data.DataColumn() {Me.tableMovimenti.IdCausaleMagazzinoColumn})
        Me.tableMovimenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliMagazzino_Movimenti = New Global.System.Data.DataRelation("FK_CausaliMagazzino_Movimenti", New Global.System.Data.DataColumn() {Me.tableCausaliMagazzino.IdColumn}, New Global.System.Data.DataColumn() {Me.tableMovimenti.IdCausaleMagazzinoColumn}, false)
        Me.Relations.Add(Me.relationFK_CausaliMagazzino_Movimenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_ModalitàPagamento_Preferenze", New Global.System.Data.DataColumn() {Me.tableModalitàPagamento.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePreferenze.IdModalitaPagamentoMerciColumn})
        Me.tablePreferenze.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_ModalitàPagamento_Preferenze = New Global.System.Data.DataRelation("FK_ModalitàPagamento_Preferenze", New Global.System.Data.DataColumn() {Me.tableModalitàPagamento.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePreferenze.IdModalitaPagamentoMerciColumn}, false)
        Me.Relations.Add(Me.relationFK_ModalitàPagamento_Preferenze)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Listini_Preferenze", New Global.System.Data.DataColumn() {Me.tableListini.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePreferenze.IdListinoMerciColumn})
        Me.tablePreferenze.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Listini_Preferenze = New Global.System.Data.DataRelation("FK_Listini_Preferenze", New Global.System.Data.DataColumn() {Me.tableListini.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePreferenze.IdListinoMerciColumn}, false)
        Me.Relations.Add(Me.relationFK_Listini_Preferenze)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Magazzini_Preferenze", New Global.System.Data.DataColumn() {Me.tableMagazzini.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePreferenze.IdMagazzinoMerciColumn})
        Me.tablePreferenze.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Magazzini_Preferenze = New Global.System.Data.DataRelation("FK_Magazzini_Preferenze", New Global.System.Data.DataColumn() {Me.tableMagazzini.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePreferenze.IdMagazzinoMerciColumn}, false)
        Me.Relations.Add(Me.relationFK_Magazzini_Preferenze)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliMagazzino_Preferenze", New Global.System.Data.DataColumn() {Me.tableCausaliMagazzino.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePreferenze.IdCausaleMagazzinoMerciColumn})
        Me.tablePreferenze.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliMagazzino_Preferenze = New Global.System.Data.DataRelation("FK_CausaliMagazzino_Preferenze", New Global.System.Data.DataColumn() {Me.tableCausaliMagazzino.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePreferenze.IdCausaleMagazzinoMerciColumn}, false)
        Me.Relations.Add(Me.relationFK_CausaliMagazzino_Preferenze)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliIVA_Preferenze", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePreferenze.IdIVADocumentiColumn})
        Me.tablePreferenze.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliIVA_Preferenze = New Global.System.Data.DataRelation("FK_CausaliIVA_Preferenze", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePreferenze.IdIVADocumentiColumn}, false)
        Me.Relations.Add(Me.relationFK_CausaliIVA_Preferenze)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Documenti_Scadenze", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableScadenze.IdDocumentoColumn})
        Me.tableScadenze.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.SetNull
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Documenti_Scadenze = New Global.System.Data.DataRelation("FK_Documenti_Scadenze", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableScadenze.IdDocumentoColumn}, false)
        Me.Relations.Add(Me.relationFK_Documenti_Scadenze)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_DistinteRiBa_Scadenze", New Global.System.Data.DataColumn() {Me.tableDistinteRiBa.IdColumn}, New Global.System.Data.DataColumn() {Me.tableScadenze.IdDistintaColumn})
        Me.tableScadenze.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.SetNull
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_DistinteRiBa_Scadenze = New Global.System.Data.DataRelation("FK_DistinteRiBa_Scadenze", New Global.System.Data.DataColumn() {Me.tableDistinteRiBa.IdColumn}, New Global.System.Data.DataColumn() {Me.tableScadenze.IdDistintaColumn}, false)
        Me.Relations.Add(Me.relationFK_DistinteRiBa_Scadenze)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_ModalitàPagamento_Scadenze", New Global.System.Data.DataColumn() {Me.tableModalitàPagamento.IdColumn}, New Global.System.Data.DataColumn() {Me.tableScadenze.IdModalitàPagamentoColumn})
        Me.tableScadenze.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_ModalitàPagamento_Scadenze = New Global.System.Data.DataRelation("FK_ModalitàPagamento_Scadenze", New Global.System.Data.DataColumn() {Me.tableModalitàPagamento.IdColumn}, New Global.System.Data.DataColumn() {Me.tableScadenze.IdModalitàPagamentoColumn}, false)
        Me.Relations.Add(Me.relationFK_ModalitàPagamento_Scadenze)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_RegistrazioniContabili_Scadenze", New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabili.IdColumn}, New Global.System.Data.DataColumn() {Me.tableScadenze.IdRegistrazioneContabileColumn})
        Me.tableScadenze.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.SetNull
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_RegistrazioniContabili_Scadenze = New Global.System.Data.DataRelation("FK_RegistrazioniContabili_Scadenze", New Global.System.Data.DataColumn() {Me.tableRegistrazioniContabili.IdColumn}, New Global.System.Data.DataColumn() {Me.tableScadenze.IdRegistrazioneContabileColumn}, false)
        Me.Relations.Add(Me.relationFK_RegistrazioniContabili_Scadenze)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Anagrafiche_Scadenze", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableScadenze.IdAnagraficaColumn})
        Me.tableScadenze.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Anagrafiche_Scadenze = New Global.System.Data.DataRelation("FK_Anagrafiche_Scadenze", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableScadenze.IdAnagraficaColumn}, false)
        Me.Relations.Add(Me.relationFK_Anagrafiche_Scadenze)
        Me.relationFK_Partite_Scadenze = New Global.System.Data.DataRelation("FK_Partite_Scadenze", New Global.System.Data.DataColumn() {Me.tablePartite.PartitaColumn}, New Global.System.Data.DataColumn() {Me.tableScadenze.PartitaColumn}, false)
        Me.Relations.Add(Me.relationFK_Partite_Scadenze)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Banche_Pagamenti", New Global.System.Data.DataColumn() {Me.tableBanche.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePagamenti.IdBancaColumn})
        Me.tablePagamenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Banche_Pagamenti = New Global.System.Data.DataRelation("FK_Banche_Pagamenti", New Global.System.Data.DataColumn() {Me.tableBanche.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePagamenti.IdBancaColumn}, false)
        Me.Relations.Add(Me.relationFK_Banche_Pagamenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Spese_Pagamenti", New Global.System.Data.DataColumn() {Me.tableSpese.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePagamenti.IdSpesaColumn})
        Me.tablePagamenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Spese_Pagamenti = New Global.System.Data.DataRelation("FK_Spese_Pagamenti", New Global.System.Data.DataColumn() {Me.tableSpese.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePagamenti.IdSpesaColumn}, false)
        Me.Relations.Add(Me.relationFK_Spese_Pagamenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Modelli_Pagamenti", New Global.System.Data.DataColumn() {Me.tableModelli.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePagamenti.IdModelloColumn})
        Me.tablePagamenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Modelli_Pagamenti = New Global.System.Data.DataRelation("FK_Modelli_Pagamenti", New Global.System.Data.DataColumn() {Me.tableModelli.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePagamenti.IdModelloColumn}, false)
        Me.Relations.Add(Me.relationFK_Modelli_Pagamenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_ModalitàPagamento_Pagamenti", New Global.System.Data.DataColumn() {Me.tableModalitàPagamento.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePagamenti.IdModalitàPagamentoColumn})
        Me.tablePagamenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_ModalitàPagamento_Pagamenti = New Global.System.Data.DataRelation("FK_ModalitàPagamento_Pagamenti", New Global.System.Data.DataColumn() {Me.tableModalitàPagamento.IdColumn}, New Global.System.Data.DataColumn() {Me.tablePagamenti.IdModalitàPagamentoColumn}, false)
        Me.Relations.Add(Me.relationFK_ModalitàPagamento_Pagamenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliIVA_IVACassaPrevidenziale", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdIVACassaPrevidenzialeColumn})
        Me.tableDocumenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliIVA_IVACassaPrevidenziale = New Global.System.Data.DataRelation("FK_CausaliIVA_IVACassaPrevidenziale", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdIVACassaPrevidenzialeColumn}, false)
        Me.Relations.Add(Me.relationFK_CausaliIVA_IVACassaPrevidenziale)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliIVA_Documenti4", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdIVA4Column})
        Me.tableDocumenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliIVA_Documenti4 = New Global.System.Data.DataRelation("FK_CausaliIVA_Documenti4", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdIVA4Column}, false)
        Me.Relations.Add(Me.relationFK_CausaliIVA_Documenti4)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliIVA_Documenti3", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdIVA3Column})
        Me.tableDocumenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliIVA_Documenti3 = New Global.System.Data.DataRelation("FK_CausaliIVA_Documenti3", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdIVA3Column}, false)
        Me.Relations.Add(Me.relationFK_CausaliIVA_Documenti3)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliIVA_Documenti2", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdIVA2Column})
        Me.tableDocumenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliIVA_Documenti2 = New Global.System.Data.DataRelation("FK_CausaliIVA_Documenti2", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdIVA2Column}, false)
        Me.Relations.Add(Me.relationFK_CausaliIVA_Documenti2)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliIVA_Documenti1", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdIVA1Column})
        Me.tableDocumenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliIVA_Documenti1 = New Global.System.Data.DataRelation("FK_CausaliIVA_Documenti1", New Global.System.Data.DataColumn() {Me.tableCausaliIVA.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdIVA1Column}, false)
        Me.Relations.Add(Me.relationFK_CausaliIVA_Documenti1)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliMagazzino_Documenti", New Global.System.Data.DataColumn() {Me.tableCausaliMagazzino.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdCausaleMagazzinoColumn})
        Me.tableDocumenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliMagazzino_Documenti = New Global.System.Data.DataRelation("FK_CausaliMagazzino_Documenti", New Global.System.Data.DataColumn() {Me.tableCausaliMagazzino.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdCausaleMagazzinoColumn}, false)
        Me.Relations.Add(Me.relationFK_CausaliMagazzino_Documenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Valute_Documenti", New Global.System.Data.DataColumn() {Me.tableValute.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdValutaColumn})
        Me.tableDocumenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Valute_Documenti = New Global.System.Data.DataRelation("FK_Valute_Documenti", New Global.System.Data.DataColumn() {Me.tableValute.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdValutaColumn}, false)
        Me.Relations.Add(Me.relationFK_Valute_Documenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Modelli_Documenti", New Global.System.Data.DataColumn() {Me.tableModelli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdModelloColumn})
        Me.tableDocumenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Modelli_Documenti = New Global.System.Data.DataRelation("FK_Modelli_Documenti", New Global.System.Data.DataColumn() {Me.tableModelli.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdModelloColumn}, false)
        Me.Relations.Add(Me.relationFK_Modelli_Documenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Indirizzi_Documenti", New Global.System.Data.DataColumn() {Me.tableIndirizzi.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdDestinazioneColumn})
        Me.tableDocumenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Indirizzi_Documenti = New Global.System.Data.DataRelation("FK_Indirizzi_Documenti", New Global.System.Data.DataColumn() {Me.tableIndirizzi.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdDestinazioneColumn}, false)
        Me.Relations.Add(Me.relationFK_Indirizzi_Documenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Anagrafiche_Documenti2", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdVettoreColumn})
        Me.tableDocumenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Anagrafiche_Documenti2 = New Global.System.Data.DataRelation("FK_Anagrafiche_Documenti2", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdVettoreColumn}, false)
        Me.Relations.Add(Me.relationFK_Anagrafiche_Documenti2)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Pagamenti_Documenti", New Global.System.Data.DataColumn() {Me.tablePagamenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdPagamentoColumn})
        Me.tableDocumenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Pagamenti_Documenti = New Global.System.Data.DataRelation("FK_Pagamenti_Documenti", New Global.System.Data.DataColumn() {Me.tablePagamenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdPagamentoColumn}, false)
        Me.Relations.Add(Me.relationFK_Pagamenti_Documenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Anagrafiche_Documenti1", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdAgenteColumn})
        Me.tableDocumenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Anagrafiche_Documenti1 = New Global.System.Data.DataRelation("FK_Anagrafiche_Documenti1", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdAgenteColumn}, false)
        Me.Relations.Add(Me.relationFK_Anagrafiche_Documenti1)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CausaliDocumenti_Documenti", New Global.System.Data.DataColumn() {Me.tableCausaliDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdCausaleDocumentoColumn})
        Me.tableDocumenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_CausaliDocumenti_Documenti = New Global.System.Data.DataRelation("FK_CausaliDocumenti_Documenti", New Global.System.Data.DataColumn() {Me.tableCausaliDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdCausaleDocumentoColumn}, false)
        Me.Relations.Add(Me.relationFK_CausaliDocumenti_Documenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Anagrafiche_Documenti", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdAnagraficaColumn})
        Me.tableDocumenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Anagrafiche_Documenti = New Global.System.Data.DataRelation("FK_Anagrafiche_Documenti", New Global.System.Data.DataColumn() {Me.tableAnagrafiche.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdAnagraficaColumn}, false)
        Me.Relations.Add(Me.relationFK_Anagrafiche_Documenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TipiDocumento_Documenti", New Global.System.Data.DataColumn() {Me.tableTipiDocumento.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdTipoDocumentoColumn})
        Me.tableDocumenti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_TipiDocumento_Documenti = New Global.System.Data.DataRelation("FK_TipiDocumento_Documenti", New Global.System.Data.DataColumn() {Me.tableTipiDocumento.IdColumn}, New Global.System.Data.DataColumn() {Me.tableDocumenti.IdTipoDocumentoColumn}, false)
        Me.Relations.Add(Me.relationFK_TipiDocumento_Documenti)
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Documenti_FattureElettroniche", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableFattureElettroniche.IdDocumentoColumn})
        Me.tableFattureElettroniche.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Documenti_FattureElettroniche = New Global.System.Data.DataRelation("FK_Documenti_FattureElettroniche", New Global.System.Data.DataColumn() {Me.tableDocumenti.IdColumn}, New Global.System.Data.DataColumn() {Me.tableFattureElettroniche.IdDocumentoColumn}, false)
        Me.Relations.Add(Me.relationFK_Documenti_FattureElettroniche)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As companyDataSet = New companyDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        xs.Add(ds.GetSchemaSerializable)
        Return type
    End Function
End Class

Partial Public Class companyDataSet

    Partial Public Class DocumentiDataTable
        Public Function FindById(ByVal Id As Integer) As DocumentiRow
            Return CType(Me.Rows.Find(New Object() {Id}),DocumentiRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocumentiDataTable = CType(MyBase.Clone,DocumentiDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocumentiDataTable()
        End Function

        Private Sub InitExpressions()
            Me.NumeroColumn.Expression = "iif(NumeroParteTesto <> '', iif(NumeroParteNumerica<>0, NumeroParteNumerica + '/' + NumeroParteTesto,NumeroParteTesto)" &
            Me.IntestazioneColumn.Expression = "Numero + ' - ' + Parent(FK_Anagrafiche_Documenti).RagioneSociale1"
            Me.IVA1NomeColumn.Expression = "Parent(FK_CausaliIVA_Documenti1).Nome"
            Me.IVA2NomeColumn.Expression = "Parent(FK_CausaliIVA_Documenti2).Nome"
            Me.IVA3NomeColumn.Expression = "Parent(FK_CausaliIVA_Documenti3).Nome"
            Me.IVA4NomeColumn.Expression = "Parent(FK_CausaliIVA_Documenti4).Nome"
            Me.IVA1CodiceColumn.Expression = "Parent(FK_CausaliIVA_Documenti1).Codice"
            Me.IVA2CodiceColumn.Expression = "Parent(FK_CausaliIVA_Documenti2).Codice"
            Me.IVA3CodiceColumn.Expression = "Parent(FK_CausaliIVA_Documenti3).Codice"
            Me.IVA4CodiceColumn.Expression = "Parent(FK_CausaliIVA_Documenti4).Codice"
            Me.IVA1AliquotaColumn.Expression = "Parent(FK_CausaliIVA_Documenti1).Aliquota"
            Me.IVA2AliquotaColumn.Expression = "Parent(FK_CausaliIVA_Documenti2).Aliquota"
            Me.IVA3AliquotaColumn.Expression = "Parent(FK_CausaliIVA_Documenti3).Aliquota"
            Me.IVA4AliquotaColumn.Expression = "Parent(FK_CausaliIVA_Documenti4).Aliquota"
            Me.IVA1IndeducibilitàColumn.Expression = "Parent(FK_CausaliIVA_Documenti1).Indeducibilità"
            Me.IVA2IndeducibilitàColumn.Expression = "Parent(FK_CausaliIVA_Documenti2).Indeducibilità"
            Me.IVA3IndeducibilitàColumn.Expression = "Parent(FK_CausaliIVA_Documenti3).Indeducibilità"
            Me.IVA4IndeducibilitàColumn.Expression = "Parent(FK_CausaliIVA_Documenti4).Indeducibilità"
            Me.IVA1NonImponibileColumn.Expression = "Parent(FK_CausaliIVA_Documenti1).IsNonImponibile"
            Me.IVA2NonImponibileColumn.Expression = "Parent(FK_CausaliIVA_Documenti2).IsNonImponibile"
            Me.IVA3NonImponibileColumn.Expression = "Parent(FK_CausaliIVA_Documenti3).IsNonImponibile"
            Me.IVA4NonImponibileColumn.Expression = "Parent(FK_CausaliIVA_Documenti4).IsNonImponibile"
            Me.IsPagatoColumn.Expression = "iif(max(child(fk_documenti_scadenze).ispagatamanualmente) = 1 and min(child(fk_document"& _
            Me.QuantitàDaEvadereColumn.Expression = "sum(child(FK_Documenti_Righe).QuantitàDaEvadere)"
            Me.QuantitàColumn.Expression = "sum(child(FK_Documenti_Righe).Quantità)"
            Me.CausaleMagazzinoNomeColumn.Expression = "parent(fk_causalimagazzino_documenti).nome"
            Me.RagioneSocialeColumn.Expression = "parent(fk_anagrafiche_documenti).ragionesociale1"
            Me.CategoriaClienteColumn.Expression = "parent(fk_anagrafiche_documenti).categoriacliente"
            Me.CategoriaFornitoreColumn.Expression = "parent(fk_anagrafiche_documenti).categoriafornitore"
            Me.EmailColumn.Expression = "parent(fk_anagrafiche_documenti).Email"
        End Sub

        Public Function NewDocumentiRow() As DocumentiRow
            Return CType(Me.NewRow,DocumentiRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocumentiRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocumentiRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DocumentiRowChanged(Me, New DocumentiRowChangeEvent(CType(e.Row,DocumentiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DocumentiRowChanging(Me, New DocumentiRowChangeEvent(CType(e.Row,DocumentiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DocumentiRowDeleted(Me, New DocumentiRowChangeEvent(CType(e.Row,DocumentiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DocumentiRowDeleting(Me, New DocumentiRowChangeEvent(CType(e.Row,DocumentiRow), e.Action))
        End Sub

        Public Sub RemoveDocumentiRow(ByVal row As DocumentiRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class GiornaleMagazzinoDataTable
        Public Event GiornaleMagazzinoRowChanging As GiornaleMagazzinoRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "GiornaleMagazzino"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property IdMovimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdMovimento
            End Get
        End Property

        Public ReadOnly Property IdArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdArticolo
            End Get
        End Property

        Public ReadOnly Property IdListinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdListino
            End Get
        End Property

        Public ReadOnly Property IdMagazzinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdMagazzino
            End Get
        End Property

        Public ReadOnly Property IdListinoArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdListinoArticolo
            End Get
        End Property

        Public ReadOnly Property IdCausaleIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCausaleIVA
            End Get
        End Property

        Public ReadOnly Property IdTagliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdTaglia
            End Get
        End Property

        Public ReadOnly Property QuantitàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantità
            End Get
        End Property

        Public ReadOnly Property PrezzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo
            End Get
        End Property

        Public ReadOnly Property PrezzoIvatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzoIvato
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporto
            End Get
        End Property

        Public ReadOnly Property TagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTag
            End Get
        End Property

        Public ReadOnly Property ColoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColore
            End Get
        End Property

        Public ReadOnly Property TagExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagExtra
            End Get
        End Property

        Public ReadOnly Property TagDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagData
            End Get
        End Property

        Public ReadOnly Property TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStamp
            End Get
        End Property

        Public ReadOnly Property NomeCausaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeCausale
            End Get
        End Property

        Public ReadOnly Property DataMovimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataMovimento
            End Get
        End Property

        Public ReadOnly Property TipoCausaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCausale
            End Get
        End Property

        Public ReadOnly Property IsCaricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCarico
            End Get
        End Property

        Public ReadOnly Property RagioneSocialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioneSociale
            End Get
        End Property

        Public ReadOnly Property LocalitàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalità
            End Get
        End Property

        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property

        Public ReadOnly Property MagazzinoNomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMagazzinoNome
            End Get
        End Property

        Public ReadOnly Property DataDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataDocumento
            End Get
        End Property

        Public ReadOnly Property NumeroDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroDocumento
            End Get
        End Property

        Public ReadOnly Property CodiceArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceArticolo
            End Get
        End Property

        Public ReadOnly Property NomeArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeArticolo
            End Get
        End Property

        Public ReadOnly Property MarcaArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarcaArticolo
            End Get
        End Property

        Public ReadOnly Property GruppoArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGruppoArticolo
            End Get
        End Property

        Public ReadOnly Property CategoriaArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoriaArticolo
            End Get
        End Property

        Public ReadOnly Property BarcodeArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarcodeArticolo
            End Get
        End Property

        Public ReadOnly Property ProduttoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduttore
            End Get
        End Property

        Public ReadOnly Property CodiceProduttoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceProduttore
            End Get
        End Property

        Public ReadOnly Property CodiceFornitoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceFornitore
            End Get
        End Property

        Public ReadOnly Property IdRepartoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdReparto
            End Get
        End Property

        Public ReadOnly Property ScontrinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScontrino
            End Get
        End Property

        Public ReadOnly Property AliquotaIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAliquotaIVA
            End Get
        End Property

        Public ReadOnly Property ImportoIvatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoIvato
            End Get
        End Property

        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As GiornaleMagazzinoRow
            Get
                Return CType(Me.Rows(index),GiornaleMagazzinoRow)
            End Get
        End Property
    End Class

    Partial Public Class MovimentiDataTable
        Public Overloads Sub AddMovimentiRow(ByVal row As MovimentiRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindById(ByVal Id As Integer) As MovimentiRow
            Return CType(Me.Rows.Find(New Object() {Id}),MovimentiRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MovimentiDataTable = CType(MyBase.Clone,MovimentiDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MovimentiDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdCausaleMagazzino = MyBase.Columns("IdCausaleMagazzino")
            Me.columnIdAnagrafica = MyBase.Columns("IdAnagrafica")
            Me.columnIdDocumento = MyBase.Columns("IdDocumento")
            Me.columnIsIvaEsclusa = MyBase.Columns("IsIvaEsclusa")
            Me.columnData = MyBase.Columns("Data")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnNumeroDoc = MyBase.Columns("NumeroDoc")
            Me.columnDataDocumento = MyBase.Columns("DataDocumento")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnTipoCausale = MyBase.Columns("TipoCausale")
            Me.columnIsCarico = MyBase.Columns("IsCarico")
            Me.columnNomeCausale = MyBase.Columns("NomeCausale")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnRagioneSociale = MyBase.Columns("RagioneSociale")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnLocalità = MyBase.Columns("Località")
            Me.columnScontrino = MyBase.Columns("Scontrino")
            Me.columnIdModalitaPagamento = MyBase.Columns("IdModalitaPagamento")
            Me.columnImportoVersato = MyBase.Columns("ImportoVersato")
            Me.columnSconto = MyBase.Columns("Sconto")
            Me.columnTotaleMerceIvato = MyBase.Columns("TotaleMerceIvato")
            Me.columnResto = MyBase.Columns("Resto")
            Me.columnTotaleNettoIvato = MyBase.Columns("TotaleNettoIvato")
        End Sub

        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdCausaleMagazzino = New Global.System.Data.DataColumn("IdCausaleMagazzino", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCausaleMagazzino)
            Me.columnIdAnagrafica = New Global.System.Data.DataColumn("IdAnagrafica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAnagrafica)
            Me.columnIdDocumento = New Global.System.Data.DataColumn("IdDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdDocumento)
            Me.columnIsIvaEsclusa = New Global.System.Data.DataColumn("IsIvaEsclusa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIvaEsclusa)
            Me.columnData = New Global.System.Data.DataColumn("Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnNumeroDoc = New Global.System.Data.DataColumn("NumeroDoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDoc)
            Me.columnDataDocumento = New Global.System.Data.DataColumn("DataDocumento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataDocumento)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnTipoCausale = New Global.System.Data.DataColumn("TipoCausale", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCausale)
            Me.columnIsCarico = New Global.System.Data.DataColumn("IsCarico", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCarico)
            Me.columnNomeCausale = New Global.System.Data.DataColumn("NomeCausale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeCausale)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnRagioneSociale = New Global.System.Data.DataColumn("RagioneSociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnLocalità = New Global.System.Data.DataColumn("Località", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalità)
            Me.columnScontrino = New Global.System.Data.DataColumn("Scontrino", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScontrino)
            Me.columnIdModalitaPagamento = New Global.System.Data.DataColumn("IdModalitaPagamento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModalitaPagamento)
            Me.columnImportoVersato = New Global.System.Data.DataColumn("ImportoVersato", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoVersato)
            Me.columnSconto = New Global.System.Data.DataColumn("Sconto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto)
            Me.columnTotaleMerceIvato = New Global.System.Data.DataColumn("TotaleMerceIvato", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleMerceIvato)
            Me.columnResto = New Global.System.Data.DataColumn("Resto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResto)
            Me.columnTotaleNettoIvato = New Global.System.Data.DataColumn("TotaleNettoIvato", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleNettoIvato)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnTipoCausale.ReadOnly = true
            Me.columnIsCarico.ReadOnly = true
            Me.columnNomeCausale.ReadOnly = true
            Me.columnTimeStamp.ReadOnly = true
            Me.columnRagioneSociale.ReadOnly = true
            Me.columnProvincia.ReadOnly = true
            Me.columnLocalità.ReadOnly = true
            Me.columnTotaleMerceIvato.ReadOnly = true
            Me.columnResto.ReadOnly = true
            Me.columnTotaleNettoIvato.ReadOnly = true
        End Sub

        Private Sub InitExpressions()
            Me.TipoCausaleColumn.Expression = "Parent(FK_CausaliMagazzino_Movimenti).Tipo"
            Me.IsCaricoColumn.Expression = "Parent(FK_CausaliMagazzino_Movimenti).IsCarico"
            Me.NomeCausaleColumn.Expression = "Parent(FK_CausaliMagazzino_Movimenti).Nome"
            Me.RagioneSocialeColumn.Expression = "parent(fk_anagrafiche_movimenti).ragionesociale1"
            Me.ProvinciaColumn.Expression = "parent(fk_anagrafiche_movimenti).provincia"
            Me.LocalitàColumn.Expression = "parent(fk_anagrafiche_movimenti).località"
            Me.TotaleMerceIvatoColumn.Expression = "Sum(Child(FK_Movimenti_GiornaleMagazzino).ImportoIvato)"
            Me.RestoColumn.Expression = "iif(ImportoVersato-TotaleNettoIvato > 0,ImportoVersato-TotaleNettoIvato, 0)"
            Me.TotaleNettoIvatoColumn.Expression = "TotaleMerceIvato-(TotaleMerceIvato*Sconto)"
        End Sub

        Public Function NewMovimentiRow() As MovimentiRow
            Return CType(Me.NewRow,MovimentiRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MovimentiRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MovimentiRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MovimentiRowChanged(Me, New MovimentiRowChangeEvent(CType(e.Row,MovimentiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MovimentiRowChanging(Me, New MovimentiRowChangeEvent(CType(e.Row,MovimentiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MovimentiRowDeleted(Me, New MovimentiRowChangeEvent(CType(e.Row,MovimentiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MovimentiRowDeleting(Me, New MovimentiRowChangeEvent(CType(e.Row,MovimentiRow), e.Action))
        End Sub

        Public Sub RemoveMovimentiRow(ByVal row As MovimentiRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PreferenzeDataTable
        Private columnId As Global.System.Data.DataColumn

        Private columnRagioneSociale1 As Global.System.Data.DataColumn

        Private columnRagioneSociale2 As Global.System.Data.DataColumn

        Private columnSedeLegaleIndirizzo As Global.System.Data.DataColumn

        Private columnSedeLegaleLocalità As Global.System.Data.DataColumn

        Private columnSedeLegaleCAP As Global.System.Data.DataColumn

        Private columnSedeLegaleProvincia As Global.System.Data.DataColumn

        Private columnSedeLegaleTelefono1 As Global.System.Data.DataColumn

        Private columnSedeLegaleTelefono2 As Global.System.Data.DataColumn

        Private columnSedeLegaleFax As Global.System.Data.DataColumn

        Private columnSedeOperativaIndirizzo As Global.System.Data.DataColumn

        Private columnSedeOperativaLocalità As Global.System.Data.DataColumn

        Private columnSedeOperativaCAP As Global.System.Data.DataColumn

        Private columnSedeOperativaProvincia As Global.System.Data.DataColumn

        Private columnSedeOperativaTelefono1 As Global.System.Data.DataColumn

        Private columnSedeOperativaTelefono2 As Global.System.Data.DataColumn

        Private columnSedeOperativaFax As Global.System.Data.DataColumn

        Private columnSedeAltraIndirizzo As Global.System.Data.DataColumn

        Private columnSedeAltraLocalità As Global.System.Data.DataColumn

        Private columnSedeAltraCAP As Global.System.Data.DataColumn

        Private columnSedeAltraProvincia As Global.System.Data.DataColumn

        Private columnSedeAltraTelefono1 As Global.System.Data.DataColumn

        Private columnSedeAltraTelefono2 As Global.System.Data.DataColumn

        Private columnSedeAltraFax As Global.System.Data.DataColumn

        Private columnPartitaIVA As Global.System.Data.DataColumn

        Private columnRegistroImprese As Global.System.Data.DataColumn

        Private columnCodiceFiscale As Global.System.Data.DataColumn

        Private columnSIA As Global.System.Data.DataColumn

        Private columnREA As Global.System.Data.DataColumn

        Private columnIsPersonaGiuridica As Global.System.Data.DataColumn

        Private columnDataNascita As Global.System.Data.DataColumn

        Private columnLocalitàNascita As Global.System.Data.DataColumn

        Private columnProvinciaNascita As Global.System.Data.DataColumn

        Private columnSesso As Global.System.Data.DataColumn

        Private columnAttività As Global.System.Data.DataColumn

        Private columnAutoProduzione As Global.System.Data.DataColumn

        Private columnBarcode As Global.System.Data.DataColumn

        Private columnIsIvaEsclusa As Global.System.Data.DataColumn

        Private columnPassword As Global.System.Data.DataColumn

        Private columnDecimali As Global.System.Data.DataColumn

        Private columnBilancioCEE As Global.System.Data.DataColumn

        Private columnCreditoIVAAnnoPrecedente As Global.System.Data.DataColumn

        Private columnUltimaChiusuraIVA As Global.System.Data.DataColumn

        Private columnPeriodoIVA As Global.System.Data.DataColumn

        Private columnPortaECR As Global.System.Data.DataColumn

        Private columnIdModelloVenditeFattAcconto As Global.System.Data.DataColumn

        Private columnIdModelloVenditeFattDifferite As Global.System.Data.DataColumn

        Private columnIdModelloVenditeFattProfessionisti As Global.System.Data.DataColumn

        Private columnIdModelloVenditeFattRicevuteFiscali As Global.System.Data.DataColumn

        Private columnIdModelloVenditeNoteCredito As Global.System.Data.DataColumn

        Private columnIdModelloVenditeNoteDebito As Global.System.Data.DataColumn

        Private columnIdModelloVenditeFattAccompagnatorie As Global.System.Data.DataColumn

        Private columnIdModelloAcquistiNoteDebito As Global.System.Data.DataColumn

        Private columnIdModelloAcquistiNoteCredito As Global.System.Data.DataColumn

        Private columnIdModelloAcquistiFattAccompagnatorie As Global.System.Data.DataColumn

        Private columnIdModelloAcquistiFattDifferite As Global.System.Data.DataColumn

        Private columnIdModelloAcquistiFattAcconto As Global.System.Data.DataColumn

        Private columnIdModelloAcquistiFattProfessionisti As Global.System.Data.DataColumn

        Private columnIdCausaleDistinteRiBa As Global.System.Data.DataColumn

        Private columnIdCausaleScadenzeClienti As Global.System.Data.DataColumn

        Private columnIdCausaleScadenzeFornitori As Global.System.Data.DataColumn

        Private columnIdCausaleProduzioneComponenti As Global.System.Data.DataColumn

        Private columnIdCausaleProduzioneComposti As Global.System.Data.DataColumn

        Private columnIdCausaleMagazzinoVendita As Global.System.Data.DataColumn

        Private columnIdCausaleMagazzinoAcquisto As Global.System.Data.DataColumn

        Private columnVenditeCampo1 As Global.System.Data.DataColumn

        Private columnVenditeCampo2 As Global.System.Data.DataColumn

        Private columnVenditeCampo3 As Global.System.Data.DataColumn

        Private columnVenditeCampo4 As Global.System.Data.DataColumn

        Private columnAcquistiCampo1 As Global.System.Data.DataColumn

        Private columnAcquistiCampo2 As Global.System.Data.DataColumn

        Private columnAcquistiCampo3 As Global.System.Data.DataColumn

        Private columnAcquistiCampo4 As Global.System.Data.DataColumn

        Private columnGiorniDataSpeciale1 As Global.System.Data.DataColumn

        Private columnGiorniDataSpeciale2 As Global.System.Data.DataColumn

        Private columnDataSpeciale1 As Global.System.Data.DataColumn

        Private columnDataSpeciale2 As Global.System.Data.DataColumn

        Private columnIsPagatoManuale As Global.System.Data.DataColumn

        Private columnTimeStamp As Global.System.Data.DataColumn

        Private columnEditRegistrazioneOnEmissione As Global.System.Data.DataColumn

        Private columnIdCausaleMagazzinoMerci As Global.System.Data.DataColumn

        Private columnIdMagazzinoMerci As Global.System.Data.DataColumn

        Private columnIdListinoMerci As Global.System.Data.DataColumn

        Private columnIdModalitaPagamentoMerci As Global.System.Data.DataColumn

        Private columnIdIVADocumenti As Global.System.Data.DataColumn

        Private columnIdMagazzinoDocumenti As Global.System.Data.DataColumn

        Private columnIdListinoDocumenti As Global.System.Data.DataColumn

        Private columnEmailBody As Global.System.Data.DataColumn

        Private columnEmailAutoSend As Global.System.Data.DataColumn

        Private columnEmail As Global.System.Data.DataColumn

        Private columnhttp As Global.System.Data.DataColumn

        Private columnAnnoContabile As Global.System.Data.DataColumn

        Private columnRicordaPosizione As Global.System.Data.DataColumn

        Private columnUM As Global.System.Data.DataColumn

        Private columnNotificaNews As Global.System.Data.DataColumn

        Private columnOttimizzaEmissioneOrdini As Global.System.Data.DataColumn

        Private columnAutoRefetch As Global.System.Data.DataColumn

        Private columnLiquidazioneIVA As Global.System.Data.DataColumn

        Private columnIdCausaleIncasso As Global.System.Data.DataColumn

        Private columnIdCausalePagamento As Global.System.Data.DataColumn

        Private columnNumeroDocumentoConAnno As Global.System.Data.DataColumn

        Private columnCambioStatoDDT As Global.System.Data.DataColumn

        Private columnCausalePagamentoRitenuta As Global.System.Data.DataColumn

        Private columnSdiApiKey As Global.System.Data.DataColumn

        Private columnSdiUltimoDownload As Global.System.Data.DataColumn

        Private columnSdiExportAsPdf As Global.System.Data.DataColumn

        Private columnSdiAbbinaArticoli As Global.System.Data.DataColumn

        Private columnCodiceDestinatario As Global.System.Data.DataColumn

        Private columnPec As Global.System.Data.DataColumn

        Public Event PreferenzeRowChanging As PreferenzeRowChangeEventHandler

        Public Event PreferenzeRowChanged As PreferenzeRowChangeEventHandler

        Public Event PreferenzeRowDeleting As PreferenzeRowChangeEventHandler

        Public Event PreferenzeRowDeleted As PreferenzeRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "Preferenze"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property RagioneSociale1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioneSociale1
            End Get
        End Property

        Public ReadOnly Property RagioneSociale2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioneSociale2
            End Get
        End Property

        Public ReadOnly Property SedeLegaleIndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeLegaleIndirizzo
            End Get
        End Property

        Public ReadOnly Property SedeLegaleLocalitàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeLegaleLocalità
            End Get
        End Property

        Public ReadOnly Property SedeLegaleCAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeLegaleCAP
            End Get
        End Property

        Public ReadOnly Property SedeLegaleProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeLegaleProvincia
            End Get
        End Property

        Public ReadOnly Property SedeLegaleTelefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeLegaleTelefono1
            End Get
        End Property

        Public ReadOnly Property SedeLegaleTelefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeLegaleTelefono2
            End Get
        End Property

        Public ReadOnly Property SedeLegaleFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeLegaleFax
            End Get
        End Property

        Public ReadOnly Property SedeOperativaIndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeOperativaIndirizzo
            End Get
        End Property

        Public ReadOnly Property SedeOperativaLocalitàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeOperativaLocalità
            End Get
        End Property

        Public ReadOnly Property SedeOperativaCAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeOperativaCAP
            End Get
        End Property

        Public ReadOnly Property SedeOperativaProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeOperativaProvincia
            End Get
        End Property

        Public ReadOnly Property SedeOperativaTelefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeOperativaTelefono1
            End Get
        End Property

        Public ReadOnly Property SedeOperativaTelefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeOperativaTelefono2
            End Get
        End Property

        Public ReadOnly Property SedeOperativaFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeOperativaFax
            End Get
        End Property

        Public ReadOnly Property SedeAltraIndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeAltraIndirizzo
            End Get
        End Property

        Public ReadOnly Property SedeAltraLocalitàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeAltraLocalità
            End Get
        End Property

        Public ReadOnly Property SedeAltraCAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeAltraCAP
            End Get
        End Property

        Public ReadOnly Property SedeAltraProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeAltraProvincia
            End Get
        End Property

        Public ReadOnly Property SedeAltraTelefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeAltraTelefono1
            End Get
        End Property

        Public ReadOnly Property SedeAltraTelefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeAltraTelefono2
            End Get
        End Property

        Public ReadOnly Property SedeAltraFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSedeAltraFax
            End Get
        End Property

        Public ReadOnly Property PartitaIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartitaIVA
            End Get
        End Property

        Public ReadOnly Property RegistroImpreseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistroImprese
            End Get
        End Property

        Public ReadOnly Property CodiceFiscaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceFiscale
            End Get
        End Property

        Public ReadOnly Property SIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIA
            End Get
        End Property

        Public ReadOnly Property REAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREA
            End Get
        End Property

        Public ReadOnly Property IsPersonaGiuridicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPersonaGiuridica
            End Get
        End Property

        Public ReadOnly Property DataNascitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataNascita
            End Get
        End Property

        Public ReadOnly Property LocalitàNascitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalitàNascita
            End Get
        End Property

        Public ReadOnly Property ProvinciaNascitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvinciaNascita
            End Get
        End Property

        Public ReadOnly Property SessoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSesso
            End Get
        End Property

        Public ReadOnly Property AttivitàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttività
            End Get
        End Property

        Public ReadOnly Property AutoProduzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoProduzione
            End Get
        End Property

        Public ReadOnly Property BarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarcode
            End Get
        End Property

        Public ReadOnly Property IsIvaEsclusaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsIvaEsclusa
            End Get
        End Property

        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property

        Public ReadOnly Property DecimaliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDecimali
            End Get
        End Property

        Public ReadOnly Property BilancioCEEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBilancioCEE
            End Get
        End Property

        Public ReadOnly Property CreditoIVAAnnoPrecedenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditoIVAAnnoPrecedente
            End Get
        End Property

        Public ReadOnly Property UltimaChiusuraIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUltimaChiusuraIVA
            End Get
        End Property

        Public ReadOnly Property PeriodoIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodoIVA
            End Get
        End Property

        Public ReadOnly Property PortaECRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortaECR
            End Get
        End Property

        Public ReadOnly Property IdModelloVenditeFattAccontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdModelloVenditeFattAcconto
            End Get
        End Property

        Public ReadOnly Property IdModelloVenditeFattDifferiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdModelloVenditeFattDifferite
            End Get
        End Property

        Public ReadOnly Property IdModelloVenditeFattProfessionistiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdModelloVenditeFattProfessionisti
            End Get
        End Property

        Public ReadOnly Property IdModelloVenditeFattRicevuteFiscaliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdModelloVenditeFattRicevuteFiscali
            End Get
        End Property

        Public ReadOnly Property IdModelloVenditeNoteCreditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdModelloVenditeNoteCredito
            End Get
        End Property

        Public ReadOnly Property IdModelloVenditeNoteDebitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdModelloVenditeNoteDebito
            End Get
        End Property

        Public ReadOnly Property IdModelloVenditeFattAccompagnatorieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdModelloVenditeFattAccompagnatorie
            End Get
        End Property

        Public ReadOnly Property IdModelloAcquistiNoteDebitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdModelloAcquistiNoteDebito
            End Get
        End Property

        Public ReadOnly Property IdModelloAcquistiNoteCreditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdModelloAcquistiNoteCredito
            End Get
        End Property

        Public ReadOnly Property IdModelloAcquistiFattAccompagnatorieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdModelloAcquistiFattAccompagnatorie
            End Get
        End Property

        Public ReadOnly Property IdModelloAcquistiFattDifferiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdModelloAcquistiFattDifferite
            End Get
        End Property

        Public ReadOnly Property IdModelloAcquistiFattAccontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdModelloAcquistiFattAcconto
            End Get
        End Property

        Public ReadOnly Property IdModelloAcquistiFattProfessionistiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdModelloAcquistiFattProfessionisti
            End Get
        End Property

        Public ReadOnly Property IdCausaleDistinteRiBaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCausaleDistinteRiBa
            End Get
        End Property

        Public ReadOnly Property IdCausaleScadenzeClientiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCausaleScadenzeClienti
            End Get
        End Property

        Public ReadOnly Property IdCausaleScadenzeFornitoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCausaleScadenzeFornitori
            End Get
        End Property

        Public ReadOnly Property IdCausaleProduzioneComponentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCausaleProduzioneComponenti
            End Get
        End Property

        Public ReadOnly Property IdCausaleProduzioneCompostiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCausaleProduzioneComposti
            End Get
        End Property

        Public ReadOnly Property IdCausaleMagazzinoVenditaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCausaleMagazzinoVendita
            End Get
        End Property

        Public ReadOnly Property IdCausaleMagazzinoAcquistoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCausaleMagazzinoAcquisto
            End Get
        End Property

        Public ReadOnly Property VenditeCampo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenditeCampo1
            End Get
        End Property

        Public ReadOnly Property VenditeCampo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenditeCampo2
            End Get
        End Property

        Public ReadOnly Property VenditeCampo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenditeCampo3
            End Get
        End Property

        Public ReadOnly Property VenditeCampo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenditeCampo4
            End Get
        End Property

        Public ReadOnly Property AcquistiCampo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcquistiCampo1
            End Get
        End Property

        Public ReadOnly Property AcquistiCampo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcquistiCampo2
            End Get
        End Property

        Public ReadOnly Property AcquistiCampo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcquistiCampo3
            End Get
        End Property

        Public ReadOnly Property AcquistiCampo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcquistiCampo4
            End Get
        End Property

        Public ReadOnly Property GiorniDataSpeciale1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiorniDataSpeciale1
            End Get
        End Property

        Public ReadOnly Property GiorniDataSpeciale2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiorniDataSpeciale2
            End Get
        End Property

        Public ReadOnly Property DataSpeciale1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataSpeciale1
            End Get
        End Property

        Public ReadOnly Property DataSpeciale2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataSpeciale2
            End Get
        End Property

        Public ReadOnly Property IsPagatoManualeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPagatoManuale
            End Get
        End Property

        Public ReadOnly Property TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStamp
            End Get
        End Property

        Public ReadOnly Property EditRegistrazioneOnEmissioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditRegistrazioneOnEmissione
            End Get
        End Property

        Public ReadOnly Property IdCausaleMagazzinoMerciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCausaleMagazzinoMerci
            End Get
        End Property

        Public ReadOnly Property IdMagazzinoMerciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdMagazzinoMerci
            End Get
        End Property

        Public ReadOnly Property IdListinoMerciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdListinoMerci
            End Get
        End Property

        Public ReadOnly Property IdModalitaPagamentoMerciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdModalitaPagamentoMerci
            End Get
        End Property

        Public ReadOnly Property IdIVADocumentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdIVADocumenti
            End Get
        End Property

        Public ReadOnly Property IdMagazzinoDocumentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdMagazzinoDocumenti
            End Get
        End Property

        Public ReadOnly Property IdListinoDocumentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdListinoDocumenti
            End Get
        End Property

        Public ReadOnly Property EmailBodyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailBody
            End Get
        End Property

        Public ReadOnly Property EmailAutoSendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailAutoSend
            End Get
        End Property

        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        Public ReadOnly Property httpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhttp
            End Get
        End Property

        Public ReadOnly Property AnnoContabileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnoContabile
            End Get
        End Property

        Public ReadOnly Property RicordaPosizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRicordaPosizione
            End Get
        End Property

        Public ReadOnly Property UMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUM
            End Get
        End Property

        Public ReadOnly Property NotificaNewsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotificaNews
            End Get
        End Property

        Public ReadOnly Property OttimizzaEmissioneOrdiniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOttimizzaEmissioneOrdini
            End Get
        End Property

        Public ReadOnly Property AutoRefetchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoRefetch
            End Get
        End Property

        Public ReadOnly Property LiquidazioneIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLiquidazioneIVA
            End Get
        End Property

        Public ReadOnly Property IdCausaleIncassoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCausaleIncasso
            End Get
        End Property

        Public ReadOnly Property IdCausalePagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCausalePagamento
            End Get
        End Property

        Public ReadOnly Property NumeroDocumentoConAnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroDocumentoConAnno
            End Get
        End Property

        Public ReadOnly Property CambioStatoDDTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCambioStatoDDT
            End Get
        End Property

        Public ReadOnly Property CausalePagamentoRitenutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCausalePagamentoRitenuta
            End Get
        End Property

        Public ReadOnly Property SdiApiKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSdiApiKey
            End Get
        End Property

        Public ReadOnly Property SdiUltimoDownloadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSdiUltimoDownload
            End Get
        End Property

        Public ReadOnly Property SdiExportAsPdfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSdiExportAsPdf
            End Get
        End Property

        Public ReadOnly Property SdiAbbinaArticoliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSdiAbbinaArticoli
            End Get
        End Property

        Public ReadOnly Property CodiceDestinatarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceDestinatario
            End Get
        End Property

        Public ReadOnly Property PecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPec
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PreferenzeRow
            Get
                Return CType(Me.Rows(index),PreferenzeRow)
            End Get
        End Property

        Public Overloads Sub AddPreferenzeRow(ByVal row As PreferenzeRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindById(ByVal Id As Integer) As PreferenzeRow
            Return CType(Me.Rows.Find(New Object() {Id}),PreferenzeRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PreferenzeDataTable = CType(MyBase.Clone,PreferenzeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PreferenzeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnRagioneSociale1 = MyBase.Columns("RagioneSociale1")
            Me.columnRagioneSociale2 = MyBase.Columns("RagioneSociale2")
            Me.columnSedeLegaleIndirizzo = MyBase.Columns("SedeLegaleIndirizzo")
            Me.columnSedeLegaleLocalità = MyBase.Columns("SedeLegaleLocalità")
            Me.columnSedeLegaleCAP = MyBase.Columns("SedeLegaleCAP")
            Me.columnSedeLegaleProvincia = MyBase.Columns("SedeLegaleProvincia")
            Me.columnSedeLegaleTelefono1 = MyBase.Columns("SedeLegaleTelefono1")
            Me.columnSedeLegaleTelefono2 = MyBase.Columns("SedeLegaleTelefono2")
            Me.columnSedeLegaleFax = MyBase.Columns("SedeLegaleFax")
            Me.columnSedeOperativaIndirizzo = MyBase.Columns("SedeOperativaIndirizzo")
            Me.columnSedeOperativaLocalità = MyBase.Columns("SedeOperativaLocalità")
            Me.columnSedeOperativaCAP = MyBase.Columns("SedeOperativaCAP")
            Me.columnSedeOperativaProvincia = MyBase.Columns("SedeOperativaProvincia")
            Me.columnSedeOperativaTelefono1 = MyBase.Columns("SedeOperativaTelefono1")
            Me.columnSedeOperativaTelefono2 = MyBase.Columns("SedeOperativaTelefono2")
            Me.columnSedeOperativaFax = MyBase.Columns("SedeOperativaFax")
            Me.columnSedeAltraIndirizzo = MyBase.Columns("SedeAltraIndirizzo")
            Me.columnSedeAltraLocalità = MyBase.Columns("SedeAltraLocalità")
            Me.columnSedeAltraCAP = MyBase.Columns("SedeAltraCAP")
            Me.columnSedeAltraProvincia = MyBase.Columns("SedeAltraProvincia")
            Me.columnSedeAltraTelefono1 = MyBase.Columns("SedeAltraTelefono1")
            Me.columnSedeAltraTelefono2 = MyBase.Columns("SedeAltraTelefono2")
            Me.columnSedeAltraFax = MyBase.Columns("SedeAltraFax")
            Me.columnPartitaIVA = MyBase.Columns("PartitaIVA")
            Me.columnRegistroImprese = MyBase.Columns("RegistroImprese")
            Me.columnCodiceFiscale = MyBase.Columns("CodiceFiscale")
            Me.columnSIA = MyBase.Columns("SIA")
            Me.columnREA = MyBase.Columns("REA")
            Me.columnIsPersonaGiuridica = MyBase.Columns("IsPersonaGiuridica")
            Me.columnDataNascita = MyBase.Columns("DataNascita")
            Me.columnLocalitàNascita = MyBase.Columns("LocalitàNascita")
            Me.columnProvinciaNascita = MyBase.Columns("ProvinciaNascita")
            Me.columnSesso = MyBase.Columns("Sesso")
            Me.columnAttività = MyBase.Columns("Attività")
            Me.columnAutoProduzione = MyBase.Columns("AutoProduzione")
            Me.columnBarcode = MyBase.Columns("Barcode")
            Me.columnIsIvaEsclusa = MyBase.Columns("IsIvaEsclusa")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnDecimali = MyBase.Columns("Decimali")
            Me.columnBilancioCEE = MyBase.Columns("BilancioCEE")
            Me.columnCreditoIVAAnnoPrecedente = MyBase.Columns("CreditoIVAAnnoPrecedente")
            Me.columnUltimaChiusuraIVA = MyBase.Columns("UltimaChiusuraIVA")
            Me.columnPeriodoIVA = MyBase.Columns("PeriodoIVA")
            Me.columnPortaECR = MyBase.Columns("PortaECR")
            Me.columnIdModelloVenditeFattAcconto = MyBase.Columns("IdModelloVenditeFattAcconto")
            Me.columnIdModelloVenditeFattDifferite = MyBase.Columns("IdModelloVenditeFattDifferite")
            Me.columnIdModelloVenditeFattProfessionisti = MyBase.Columns("IdModelloVenditeFattProfessionisti")
            Me.columnIdModelloVenditeFattRicevuteFiscali = MyBase.Columns("IdModelloVenditeFattRicevuteFiscali")
            Me.columnIdModelloVenditeNoteCredito = MyBase.Columns("IdModelloVenditeNoteCredito")
            Me.columnIdModelloVenditeNoteDebito = MyBase.Columns("IdModelloVenditeNoteDebito")
            Me.columnIdModelloVenditeFattAccompagnatorie = MyBase.Columns("IdModelloVenditeFattAccompagnatorie")
            Me.columnIdModelloAcquistiNoteDebito = MyBase.Columns("IdModelloAcquistiNoteDebito")
            Me.columnIdModelloAcquistiNoteCredito = MyBase.Columns("IdModelloAcquistiNoteCredito")
            Me.columnIdModelloAcquistiFattAccompagnatorie = MyBase.Columns("IdModelloAcquistiFattAccompagnatorie")
            Me.columnIdModelloAcquistiFattDifferite = MyBase.Columns("IdModelloAcquistiFattDifferite")
            Me.columnIdModelloAcquistiFattAcconto = MyBase.Columns("IdModelloAcquistiFattAcconto")
            Me.columnIdModelloAcquistiFattProfessionisti = MyBase.Columns("IdModelloAcquistiFattProfessionisti")
            Me.columnIdCausaleDistinteRiBa = MyBase.Columns("IdCausaleDistinteRiBa")
            Me.columnIdCausaleScadenzeClienti = MyBase.Columns("IdCausaleScadenzeClienti")
            Me.columnIdCausaleScadenzeFornitori = MyBase.Columns("IdCausaleScadenzeFornitori")
            Me.columnIdCausaleProduzioneComponenti = MyBase.Columns("IdCausaleProduzioneComponenti")
            Me.columnIdCausaleProduzioneComposti = MyBase.Columns("IdCausaleProduzioneComposti")
            Me.columnIdCausaleMagazzinoVendita = MyBase.Columns("IdCausaleMagazzinoVendita")
            Me.columnIdCausaleMagazzinoAcquisto = MyBase.Columns("IdCausaleMagazzinoAcquisto")
            Me.columnVenditeCampo1 = MyBase.Columns("VenditeCampo1")
            Me.columnVenditeCampo2 = MyBase.Columns("VenditeCampo2")
            Me.columnVenditeCampo3 = MyBase.Columns("VenditeCampo3")
            Me.columnVenditeCampo4 = MyBase.Columns("VenditeCampo4")
            Me.columnAcquistiCampo1 = MyBase.Columns("AcquistiCampo1")
            Me.columnAcquistiCampo2 = MyBase.Columns("AcquistiCampo2")
            Me.columnAcquistiCampo3 = MyBase.Columns("AcquistiCampo3")
            Me.columnAcquistiCampo4 = MyBase.Columns("AcquistiCampo4")
            Me.columnGiorniDataSpeciale1 = MyBase.Columns("GiorniDataSpeciale1")
            Me.columnGiorniDataSpeciale2 = MyBase.Columns("GiorniDataSpeciale2")
            Me.columnDataSpeciale1 = MyBase.Columns("DataSpeciale1")
            Me.columnDataSpeciale2 = MyBase.Columns("DataSpeciale2")
            Me.columnIsPagatoManuale = MyBase.Columns("IsPagatoManuale")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnEditRegistrazioneOnEmissione = MyBase.Columns("EditRegistrazioneOnEmissione")
            Me.columnIdCausaleMagazzinoMerci = MyBase.Columns("IdCausaleMagazzinoMerci")
            Me.columnIdMagazzinoMerci = MyBase.Columns("IdMagazzinoMerci")
            Me.columnIdListinoMerci = MyBase.Columns("IdListinoMerci")
            Me.columnIdModalitaPagamentoMerci = MyBase.Columns("IdModalitaPagamentoMerci")
            Me.columnIdIVADocumenti = MyBase.Columns("IdIVADocumenti")
            Me.columnIdMagazzinoDocumenti = MyBase.Columns("IdMagazzinoDocumenti")
            Me.columnIdListinoDocumenti = MyBase.Columns("IdListinoDocumenti")
            Me.columnEmailBody = MyBase.Columns("EmailBody")
            Me.columnEmailAutoSend = MyBase.Columns("EmailAutoSend")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnhttp = MyBase.Columns("http")
            Me.columnAnnoContabile = MyBase.Columns("AnnoContabile")
            Me.columnRicordaPosizione = MyBase.Columns("RicordaPosizione")
            Me.columnUM = MyBase.Columns("UM")
            Me.columnNotificaNews = MyBase.Columns("NotificaNews")
            Me.columnOttimizzaEmissioneOrdini = MyBase.Columns("OttimizzaEmissioneOrdini")
            Me.columnAutoRefetch = MyBase.Columns("AutoRefetch")
            Me.columnLiquidazioneIVA = MyBase.Columns("LiquidazioneIVA")
            Me.columnIdCausaleIncasso = MyBase.Columns("IdCausaleIncasso")
            Me.columnIdCausalePagamento = MyBase.Columns("IdCausalePagamento")
            Me.columnNumeroDocumentoConAnno = MyBase.Columns("NumeroDocumentoConAnno")
            Me.columnCambioStatoDDT = MyBase.Columns("CambioStatoDDT")
            Me.columnCausalePagamentoRitenuta = MyBase.Columns("CausalePagamentoRitenuta")
            Me.columnSdiApiKey = MyBase.Columns("SdiApiKey")
            Me.columnSdiUltimoDownload = MyBase.Columns("SdiUltimoDownload")
            Me.columnSdiExportAsPdf = MyBase.Columns("SdiExportAsPdf")
            Me.columnSdiAbbinaArticoli = MyBase.Columns("SdiAbbinaArticoli")
            Me.columnCodiceDestinatario = MyBase.Columns("CodiceDestinatario")
            Me.columnPec = MyBase.Columns("Pec")
        End Sub
    End Class

    Partial Public Class RepartiDataTable
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdCausaleIVA = New Global.System.Data.DataColumn("IdCausaleIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCausaleIVA)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnPrezzo = New Global.System.Data.DataColumn("Prezzo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzo)
            Me.columnSconto = New Global.System.Data.DataColumn("Sconto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnTimeStamp.ReadOnly = true
        End Sub

        Public Function NewRepartiRow() As RepartiRow
            Return CType(Me.NewRow,RepartiRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RepartiRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RepartiRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RepartiRowChanged(Me, New RepartiRowChangeEvent(CType(e.Row,RepartiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RepartiRowChanging(Me, New RepartiRowChangeEvent(CType(e.Row,RepartiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RepartiRowDeleted(Me, New RepartiRowChangeEvent(CType(e.Row,RepartiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RepartiRowDeleting(Me, New RepartiRowChangeEvent(CType(e.Row,RepartiRow), e.Action))
        End Sub

        Public Sub RemoveRepartiRow(ByVal row As RepartiRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ScadenzeDataTable
        Inherits Global.System.Data.TypedTableBase(Of ScadenzeRow)
        Private columnId As Global.System.Data.DataColumn

        Private columnIdAnagrafica As Global.System.Data.DataColumn

        Private columnIdDocumento As Global.System.Data.DataColumn

        Private columnIdRegistrazioneContabile As Global.System.Data.DataColumn

        Private columnIdModalitàPagamento As Global.System.Data.DataColumn

        Private columnIdDistinta As Global.System.Data.DataColumn

        Private columnIsPagataManualmente As Global.System.Data.DataColumn

        Private columnTipoScadenza As Global.System.Data.DataColumn

        Private columnDocumentoData As Global.System.Data.DataColumn

        Private columnDocumentoNumeroParteNumerica As Global.System.Data.DataColumn

        Private columnDocumentoNumeroParteTesto As Global.System.Data.DataColumn

        Private columnDataScadenza As Global.System.Data.DataColumn

        Private columnDataPagamento As Global.System.Data.DataColumn

        Private columnImporto As Global.System.Data.DataColumn

        Private columnPartitaAnno As Global.System.Data.DataColumn

        Private columnPartitaNumero As Global.System.Data.DataColumn

        Private columnNote As Global.System.Data.DataColumn

        Private columnIntestazione As Global.System.Data.DataColumn

        Private columnIsPagata As Global.System.Data.DataColumn

        Private columnIsRiBa As Global.System.Data.DataColumn

        Private columnBancaAnagrafica As Global.System.Data.DataColumn

        Private columnAccorpamento As Global.System.Data.DataColumn

        Private columnTipoDocumento As Global.System.Data.DataColumn

        Private columnBancaPresentazione As Global.System.Data.DataColumn

        Private columnImportoPagato As Global.System.Data.DataColumn

        Private columnImportoDaPagare As Global.System.Data.DataColumn

        Private columnPartita As Global.System.Data.DataColumn

        Private columnTimeStamp As Global.System.Data.DataColumn

        Private columnDocumentoNumero As Global.System.Data.DataColumn

        Private columnBancaCC As Global.System.Data.DataColumn

        Private columnBancaNome As Global.System.Data.DataColumn

        Private columnBancaABI As Global.System.Data.DataColumn

        Private columnBancaCAB As Global.System.Data.DataColumn

        Private columnBancaIBAN As Global.System.Data.DataColumn

        Private columnDescrizione As Global.System.Data.DataColumn

        Private columnCollegamento As Global.System.Data.DataColumn

        Private columnContoCliente As Global.System.Data.DataColumn

        Private columnContoFornitore As Global.System.Data.DataColumn

        Private columnIdAgente As Global.System.Data.DataColumn

        Public Event ScadenzeRowChanging As ScadenzeRowChangeEventHandler

        Public Event ScadenzeRowChanged As ScadenzeRowChangeEventHandler

        Public Event ScadenzeRowDeleting As ScadenzeRowChangeEventHandler

        Public Event ScadenzeRowDeleted As ScadenzeRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "Scadenze"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property IdAnagraficaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAnagrafica
            End Get
        End Property

        Public ReadOnly Property IdDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdDocumento
            End Get
        End Property

        Public ReadOnly Property IdRegistrazioneContabileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdRegistrazioneContabile
            End Get
        End Property

        Public ReadOnly Property IdModalitàPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdModalitàPagamento
            End Get
        End Property

        Public ReadOnly Property IdDistintaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdDistinta
            End Get
        End Property

        Public ReadOnly Property IsPagataManualmenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPagataManualmente
            End Get
        End Property

        Public ReadOnly Property TipoScadenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoScadenza
            End Get
        End Property

        Public ReadOnly Property DocumentoDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoData
            End Get
        End Property

        Public ReadOnly Property DocumentoNumeroParteNumericaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoNumeroParteNumerica
            End Get
        End Property

        Public ReadOnly Property DocumentoNumeroParteTestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoNumeroParteTesto
            End Get
        End Property

        Public ReadOnly Property DataScadenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataScadenza
            End Get
        End Property

        Public ReadOnly Property DataPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataPagamento
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporto
            End Get
        End Property

        Public ReadOnly Property PartitaAnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartitaAnno
            End Get
        End Property

        Public ReadOnly Property PartitaNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartitaNumero
            End Get
        End Property

        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property

        Public ReadOnly Property IntestazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntestazione
            End Get
        End Property

        Public ReadOnly Property IsPagataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPagata
            End Get
        End Property

        Public ReadOnly Property IsRiBaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRiBa
            End Get
        End Property

        Public ReadOnly Property BancaAnagraficaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancaAnagrafica
            End Get
        End Property

        Public ReadOnly Property AccorpamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccorpamento
            End Get
        End Property

        Public ReadOnly Property TipoDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento
            End Get
        End Property

        Public ReadOnly Property BancaPresentazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancaPresentazione
            End Get
        End Property

        Public ReadOnly Property ImportoPagatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoPagato
            End Get
        End Property

        Public ReadOnly Property ImportoDaPagareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoDaPagare
            End Get
        End Property

        Public ReadOnly Property PartitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartita
            End Get
        End Property

        Public ReadOnly Property TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStamp
            End Get
        End Property

        Public ReadOnly Property DocumentoNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoNumero
            End Get
        End Property

        Public ReadOnly Property BancaCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancaCC
            End Get
        End Property

        Public ReadOnly Property BancaNomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancaNome
            End Get
        End Property

        Public ReadOnly Property BancaABIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancaABI
            End Get
        End Property

        Public ReadOnly Property BancaCABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancaCAB
            End Get
        End Property

        Public ReadOnly Property BancaIBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancaIBAN
            End Get
        End Property

        Public ReadOnly Property DescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione
            End Get
        End Property

        Public ReadOnly Property CollegamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCollegamento
            End Get
        End Property

        Public ReadOnly Property ContoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContoCliente
            End Get
        End Property

        Public ReadOnly Property ContoFornitoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContoFornitore
            End Get
        End Property

        Public ReadOnly Property IdAgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAgente
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ScadenzeRow
            Get
                Return CType(Me.Rows(index),ScadenzeRow)
            End Get
        End Property

        Public Overloads Sub AddScadenzeRow(ByVal row As ScadenzeRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindById(ByVal Id As Integer) As ScadenzeRow
            Return CType(Me.Rows.Find(New Object() {Id}),ScadenzeRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ScadenzeDataTable = CType(MyBase.Clone,ScadenzeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ScadenzeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdAnagrafica = MyBase.Columns("IdAnagrafica")
            Me.columnIdDocumento = MyBase.Columns("IdDocumento")
            Me.columnIdRegistrazioneContabile = MyBase.Columns("IdRegistrazioneContabile")
            Me.columnIdModalitàPagamento = MyBase.Columns("IdModalitàPagamento")
            Me.columnIdDistinta = MyBase.Columns("IdDistinta")
            Me.columnIsPagataManualmente = MyBase.Columns("IsPagataManualmente")
            Me.columnTipoScadenza = MyBase.Columns("TipoScadenza")
            Me.columnDocumentoData = MyBase.Columns("DocumentoData")
            Me.columnDocumentoNumeroParteNumerica = MyBase.Columns("DocumentoNumeroParteNumerica")
            Me.columnDocumentoNumeroParteTesto = MyBase.Columns("DocumentoNumeroParteTesto")
            Me.columnDataScadenza = MyBase.Columns("DataScadenza")
            Me.columnDataPagamento = MyBase.Columns("DataPagamento")
            Me.columnImporto = MyBase.Columns("Importo")
            Me.columnPartitaAnno = MyBase.Columns("PartitaAnno")
            Me.columnPartitaNumero = MyBase.Columns("PartitaNumero")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnIntestazione = MyBase.Columns("Intestazione")
            Me.columnIsPagata = MyBase.Columns("IsPagata")
            Me.columnIsRiBa = MyBase.Columns("IsRiBa")
            Me.columnBancaAnagrafica = MyBase.Columns("BancaAnagrafica")
            Me.columnAccorpamento = MyBase.Columns("Accorpamento")
            Me.columnTipoDocumento = MyBase.Columns("TipoDocumento")
            Me.columnBancaPresentazione = MyBase.Columns("BancaPresentazione")
            Me.columnImportoPagato = MyBase.Columns("ImportoPagato")
            Me.columnImportoDaPagare = MyBase.Columns("ImportoDaPagare")
            Me.columnPartita = MyBase.Columns("Partita")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnDocumentoNumero = MyBase.Columns("DocumentoNumero")
            Me.columnBancaCC = MyBase.Columns("BancaCC")
            Me.columnBancaNome = MyBase.Columns("BancaNome")
            Me.columnBancaABI = MyBase.Columns("BancaABI")
            Me.columnBancaCAB = MyBase.Columns("BancaCAB")
            Me.columnBancaIBAN = MyBase.Columns("BancaIBAN")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnCollegamento = MyBase.Columns("Collegamento")
            Me.columnContoCliente = MyBase.Columns("ContoCliente")
            Me.columnContoFornitore = MyBase.Columns("ContoFornitore")
            Me.columnIdAgente = MyBase.Columns("IdAgente")
        End Sub

        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdAnagrafica = New Global.System.Data.DataColumn("IdAnagrafica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAnagrafica)
            Me.columnIdDocumento = New Global.System.Data.DataColumn("IdDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdDocumento)
            Me.columnIdRegistrazioneContabile = New Global.System.Data.DataColumn("IdRegistrazioneContabile", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdRegistrazioneContabile)
            Me.columnIdModalitàPagamento = New Global.System.Data.DataColumn("IdModalitàPagamento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModalitàPagamento)
            Me.columnIdDistinta = New Global.System.Data.DataColumn("IdDistinta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdDistinta)
            Me.columnIsPagataManualmente = New Global.System.Data.DataColumn("IsPagataManualmente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPagataManualmente)
            Me.columnTipoScadenza = New Global.System.Data.DataColumn("TipoScadenza", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoScadenza)
            Me.columnDocumentoData = New Global.System.Data.DataColumn("DocumentoData", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoData)
            Me.columnDocumentoNumeroParteNumerica = New Global.System.Data.DataColumn("DocumentoNumeroParteNumerica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoNumeroParteNumerica)
            Me.columnDocumentoNumeroParteTesto = New Global.System.Data.DataColumn("DocumentoNumeroParteTesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoNumeroParteTesto)
            Me.columnDataScadenza = New Global.System.Data.DataColumn("DataScadenza", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataScadenza)
            Me.columnDataPagamento = New Global.System.Data.DataColumn("DataPagamento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPagamento)
            Me.columnImporto = New Global.System.Data.DataColumn("Importo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporto)
            Me.columnPartitaAnno = New Global.System.Data.DataColumn("PartitaAnno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartitaAnno)
            Me.columnPartitaNumero = New Global.System.Data.DataColumn("PartitaNumero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartitaNumero)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnIntestazione = New Global.System.Data.DataColumn("Intestazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntestazione)
            Me.columnIsPagata = New Global.System.Data.DataColumn("IsPagata", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPagata)
            Me.columnIsRiBa = New Global.System.Data.DataColumn("IsRiBa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRiBa)
            Me.columnBancaAnagrafica = New Global.System.Data.DataColumn("BancaAnagrafica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancaAnagrafica)
            Me.columnAccorpamento = New Global.System.Data.DataColumn("Accorpamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccorpamento)
            Me.columnTipoDocumento = New Global.System.Data.DataColumn("TipoDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumento)
            Me.columnBancaPresentazione = New Global.System.Data.DataColumn("BancaPresentazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancaPresentazione)
            Me.columnImportoPagato = New Global.System.Data.DataColumn("ImportoPagato", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoPagato)
            Me.columnImportoDaPagare = New Global.System.Data.DataColumn("ImportoDaPagare", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoDaPagare)
            Me.columnPartita = New Global.System.Data.DataColumn("Partita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartita)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnDocumentoNumero = New Global.System.Data.DataColumn("DocumentoNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoNumero)
            Me.columnBancaCC = New Global.System.Data.DataColumn("BancaCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancaCC)
            Me.columnBancaNome = New Global.System.Data.DataColumn("BancaNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancaNome)
            Me.columnBancaABI = New Global.System.Data.DataColumn("BancaABI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancaABI)
            Me.columnBancaCAB = New Global.System.Data.DataColumn("BancaCAB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancaCAB)
            Me.columnBancaIBAN = New Global.System.Data.DataColumn("BancaIBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancaIBAN)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnCollegamento = New Global.System.Data.DataColumn("Collegamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollegamento)
            Me.columnContoCliente = New Global.System.Data.DataColumn("ContoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContoCliente)
            Me.columnContoFornitore = New Global.System.Data.DataColumn("ContoFornitore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContoFornitore)
            Me.columnIdAgente = New Global.System.Data.DataColumn("IdAgente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAgente)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnIntestazione.ReadOnly = true
            Me.columnIsPagata.ReadOnly = true
            Me.columnIsRiBa.ReadOnly = true
            Me.columnBancaAnagrafica.ReadOnly = true
            Me.columnAccorpamento.ReadOnly = true
            Me.columnTipoDocumento.ReadOnly = true
            Me.columnBancaPresentazione.ReadOnly = true
            Me.columnImportoPagato.ReadOnly = true
            Me.columnImportoDaPagare.ReadOnly = true
            Me.columnPartita.ReadOnly = true
            Me.columnTimeStamp.ReadOnly = true
            Me.columnDocumentoNumero.ReadOnly = true
            Me.columnBancaCC.ReadOnly = true
            Me.columnBancaNome.ReadOnly = true
            Me.columnBancaABI.ReadOnly = true
            Me.columnBancaCAB.ReadOnly = true
            Me.columnBancaIBAN.ReadOnly = true
            Me.columnCollegamento.ReadOnly = true
            Me.columnContoCliente.ReadOnly = true
            Me.columnContoFornitore.ReadOnly = true
            Me.columnIdAgente.ReadOnly = true
        End Sub

        Public Function NewScadenzeRow() As ScadenzeRow
            Return CType(Me.NewRow,ScadenzeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ScadenzeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ScadenzeRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ScadenzeRowChanged(Me, New ScadenzeRowChangeEvent(CType(e.Row,ScadenzeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ScadenzeRowChanging(Me, New ScadenzeRowChangeEvent(CType(e.Row,ScadenzeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ScadenzeRowDeleted(Me, New ScadenzeRowChangeEvent(CType(e.Row,ScadenzeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ScadenzeRowDeleting(Me, New ScadenzeRowChangeEvent(CType(e.Row,ScadenzeRow), e.Action))
        End Sub

        Public Sub RemoveScadenzeRow(ByVal row As ScadenzeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SchedeFornitoriDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "SchedeFornitori"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property IdAnagraficaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAnagrafica
            End Get
        End Property

        Public ReadOnly Property IdPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdPagamento
            End Get
        End Property

        Public ReadOnly Property IdListinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdListino
            End Get
        End Property

        Public ReadOnly Property IdCapoAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCapoArea
            End Get
        End Property

        Public ReadOnly Property IdCategoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCategoria
            End Get
        End Property

        Public ReadOnly Property FatturatoAnnoCorrenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatturatoAnnoCorrente
            End Get
        End Property

        Public ReadOnly Property FattureAnnoCorrenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFattureAnnoCorrente
            End Get
        End Property

        Public ReadOnly Property InsolutiAnnoCorrenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsolutiAnnoCorrente
            End Get
        End Property

        Public ReadOnly Property NumeroInsolutiAnnoCorrenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroInsolutiAnnoCorrente
            End Get
        End Property

        Public ReadOnly Property FatturatoAnnoPrecedenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatturatoAnnoPrecedente
            End Get
        End Property

        Public ReadOnly Property FattureAnnoPrecedenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFattureAnnoPrecedente
            End Get
        End Property

        Public ReadOnly Property InsolutiAnnoPrecedenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsolutiAnnoPrecedente
            End Get
        End Property

        Public ReadOnly Property NumeroInsolutiAnnoPrecedenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroInsolutiAnnoPrecedente
            End Get
        End Property

        Public ReadOnly Property UltimaFatturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUltimaFattura
            End Get
        End Property

        Public ReadOnly Property UltimoPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUltimoPagamento
            End Get
        End Property

        Public ReadOnly Property UltimoInsolutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUltimoInsoluto
            End Get
        End Property

        Public ReadOnly Property ContoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConto
            End Get
        End Property

        Public ReadOnly Property IscrizioneRuoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIscrizioneRuolo
            End Get
        End Property

        Public ReadOnly Property EnasarcoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnasarco
            End Get
        End Property

        Public ReadOnly Property RagioneSocialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioneSociale
            End Get
        End Property

        Public ReadOnly Property ContoEstesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContoEsteso
            End Get
        End Property

        Public ReadOnly Property TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStamp
            End Get
        End Property

        Public ReadOnly Property CategoriaNomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoriaNome
            End Get
        End Property

        Public ReadOnly Property CapoAreaNomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapoAreaNome
            End Get
        End Property

        Public ReadOnly Property ListinoNomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListinoNome
            End Get
        End Property

        Public ReadOnly Property PagamentoNomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagamentoNome
            End Get
        End Property

        Public ReadOnly Property IdCausaleIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCausaleIVA
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SchedeFornitoriRow
            Get
                Return CType(Me.Rows(index),SchedeFornitoriRow)
            End Get
        End Property

        Public Overloads Sub AddSchedeFornitoriRow(ByVal row As SchedeFornitoriRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class CausaliContabiliDataTable
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnCodice = MyBase.Columns("Codice")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnIsContabile = MyBase.Columns("IsContabile")
            Me.columnIsVendita = MyBase.Columns("IsVendita")
            Me.columnIsAcquisto = MyBase.Columns("IsAcquisto")
            Me.columnIsCorrispettivi = MyBase.Columns("IsCorrispettivi")
            Me.columnIsSospensioneVendite = MyBase.Columns("IsSospensioneVendite")
            Me.columnIsSospensioneAcquisti = MyBase.Columns("IsSospensioneAcquisti")
            Me.columnIsPagamentoInSospensione = MyBase.Columns("IsPagamentoInSospensione")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
        End Sub

        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnCodice = New Global.System.Data.DataColumn("Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnIsContabile = New Global.System.Data.DataColumn("IsContabile", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsContabile)
            Me.columnIsVendita = New Global.System.Data.DataColumn("IsVendita", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsVendita)
            Me.columnIsAcquisto = New Global.System.Data.DataColumn("IsAcquisto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAcquisto)
            Me.columnIsCorrispettivi = New Global.System.Data.DataColumn("IsCorrispettivi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCorrispettivi)
            Me.columnIsSospensioneVendite = New Global.System.Data.DataColumn("IsSospensioneVendite", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSospensioneVendite)
            Me.columnIsSospensioneAcquisti = New Global.System.Data.DataColumn("IsSospensioneAcquisti", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSospensioneAcquisti)
            Me.columnIsPagamentoInSospensione = New Global.System.Data.DataColumn("IsPagamentoInSospensione", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPagamentoInSospensione)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnTimeStamp.ReadOnly = true
        End Sub

        Public Function NewCausaliContabiliRow() As CausaliContabiliRow
            Return CType(Me.NewRow,CausaliContabiliRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CausaliContabiliRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CausaliContabiliRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CausaliContabiliRowChanged(Me, New CausaliContabiliRowChangeEvent(CType(e.Row,CausaliContabiliRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CausaliContabiliRowChanging(Me, New CausaliContabiliRowChangeEvent(CType(e.Row,CausaliContabiliRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CausaliContabiliRowDeleted(Me, New CausaliContabiliRowChangeEvent(CType(e.Row,CausaliContabiliRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CausaliContabiliRowDeleting(Me, New CausaliContabiliRowChangeEvent(CType(e.Row,CausaliContabiliRow), e.Action))
        End Sub

        Public Sub RemoveCausaliContabiliRow(ByVal row As CausaliContabiliRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CausaliMagazzinoDataTable
        Private columnId As Global.System.Data.DataColumn

        Private columnIsCarico As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnCodice As Global.System.Data.DataColumn

        Private columnNome As Global.System.Data.DataColumn

        Private columnTimeStamp As Global.System.Data.DataColumn

        Public Event CausaliMagazzinoRowChanging As CausaliMagazzinoRowChangeEventHandler

        Public Event CausaliMagazzinoRowChanged As CausaliMagazzinoRowChangeEventHandler

        Public Event CausaliMagazzinoRowDeleting As CausaliMagazzinoRowChangeEventHandler

        Public Event CausaliMagazzinoRowDeleted As CausaliMagazzinoRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "CausaliMagazzino"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property IsCaricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCarico
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property CodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice
            End Get
        End Property

        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome
            End Get
        End Property

        Public ReadOnly Property TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStamp
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As CausaliMagazzinoRow
            Get
                Return CType(Me.Rows(index),CausaliMagazzinoRow)
            End Get
        End Property

        Public Overloads Sub AddCausaliMagazzinoRow(ByVal row As CausaliMagazzinoRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindById(ByVal Id As Integer) As CausaliMagazzinoRow
            Return CType(Me.Rows.Find(New Object() {Id}),CausaliMagazzinoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CausaliMagazzinoDataTable = CType(MyBase.Clone,CausaliMagazzinoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CausaliMagazzinoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIsCarico = MyBase.Columns("IsCarico")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnCodice = MyBase.Columns("Codice")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
        End Sub

        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIsCarico = New Global.System.Data.DataColumn("IsCarico", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCarico)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnCodice = New Global.System.Data.DataColumn("Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnTimeStamp.ReadOnly = true
        End Sub

        Public Function NewCausaliMagazzinoRow() As CausaliMagazzinoRow
            Return CType(Me.NewRow,CausaliMagazzinoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CausaliMagazzinoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CausaliMagazzinoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CausaliMagazzinoRowChanged(Me, New CausaliMagazzinoRowChangeEvent(CType(e.Row,CausaliMagazzinoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CausaliMagazzinoRowChanging(Me, New CausaliMagazzinoRowChangeEvent(CType(e.Row,CausaliMagazzinoRow), e.Action))
        End Sub
    End Class

    Partial Public Class MagazziniDataTable
        Public ReadOnly Property CAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAP
            End Get
        End Property

        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property

        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property

        Public ReadOnly Property TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStamp
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As MagazziniRow
            Get
                Return CType(Me.Rows(index),MagazziniRow)
            End Get
        End Property

        Public Overloads Sub AddMagazziniRow(ByVal row As MagazziniRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindById(ByVal Id As Integer) As MagazziniRow
            Return CType(Me.Rows.Find(New Object() {Id}),MagazziniRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MagazziniDataTable = CType(MyBase.Clone,MagazziniDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MagazziniDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnLocalità = MyBase.Columns("Località")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
        End Sub

        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnLocalità = New Global.System.Data.DataColumn("Località", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalità)
            Me.columnCAP = New Global.System.Data.DataColumn("CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnTimeStamp.ReadOnly = true
        End Sub

        Public Function NewMagazziniRow() As MagazziniRow
            Return CType(Me.NewRow,MagazziniRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MagazziniRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MagazziniRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MagazziniRowChanged(Me, New MagazziniRowChangeEvent(CType(e.Row,MagazziniRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MagazziniRowChanging(Me, New MagazziniRowChangeEvent(CType(e.Row,MagazziniRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MagazziniRowDeleted(Me, New MagazziniRowChangeEvent(CType(e.Row,MagazziniRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MagazziniRowDeleting(Me, New MagazziniRowChangeEvent(CType(e.Row,MagazziniRow), e.Action))
        End Sub

        Public Sub RemoveMagazziniRow(ByVal row As MagazziniRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ModelliContabiliDataTable
        Public Event ModelliContabiliRowChanging As ModelliContabiliRowChangeEventHandler

        Public Event ModelliContabiliRowChanged As ModelliContabiliRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "ModelliContabili"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property IdRegistroIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdRegistroIVA
            End Get
        End Property

        Public ReadOnly Property TipoOperazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoOperazione
            End Get
        End Property

        Public ReadOnly Property TipoRegistrazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoRegistrazione
            End Get
        End Property

        Public ReadOnly Property IsAttivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAttivo
            End Get
        End Property

        Public ReadOnly Property CodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice
            End Get
        End Property

        Public ReadOnly Property NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNome
            End Get
        End Property

        Public ReadOnly Property SegnoIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSegnoIVA
            End Get
        End Property

        Public ReadOnly Property AzionePartitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAzionePartita
            End Get
        End Property

        Public ReadOnly Property TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStamp
            End Get
        End Property

        Public ReadOnly Property RegistroIVANomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistroIVANome
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ModelliContabiliRow
            Get
                Return CType(Me.Rows(index),ModelliContabiliRow)
            End Get
        End Property
    End Class

    Partial Public Class PagamentiDataTable
        Public Event PagamentiRowChanging As PagamentiRowChangeEventHandler

        Public Event PagamentiRowChanged As PagamentiRowChangeEventHandler

        Public Event PagamentiRowDeleting As PagamentiRowChangeEventHandler

        Public Event PagamentiRowDeleted As PagamentiRowChangeEventHandler

        Public Overloads Sub AddPagamentiRow(ByVal row As PagamentiRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindById(ByVal Id As Integer) As PagamentiRow
            Return CType(Me.Rows.Find(New Object() {Id}),PagamentiRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PagamentiDataTable = CType(MyBase.Clone,PagamentiDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PagamentiDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdModalitàPagamento = MyBase.Columns("IdModalitàPagamento")
            Me.columnIdModello = MyBase.Columns("IdModello")
            Me.columnIdSpesa = MyBase.Columns("IdSpesa")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnTipoPrimaRata = MyBase.Columns("TipoPrimaRata")
            Me.columnSconto = MyBase.Columns("Sconto")
            Me.columnInizioScadenze = MyBase.Columns("InizioScadenze")
            Me.columnPeriodoPrimaRata = MyBase.Columns("PeriodoPrimaRata")
            Me.columnPeriodicità = MyBase.Columns("Periodicità")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnIsInternet = MyBase.Columns("IsInternet")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnModalitàPagamento = MyBase.Columns("ModalitàPagamento")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnIdBanca = MyBase.Columns("IdBanca")
            Me.columnFineMese = MyBase.Columns("FineMese")
            Me.columnGiorniExtra = MyBase.Columns("GiorniExtra")
            Me.columnGiorniEsatti = MyBase.Columns("GiorniEsatti")
        End Sub

        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdModalitàPagamento = New Global.System.Data.DataColumn("IdModalitàPagamento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModalitàPagamento)
            Me.columnIdModello = New Global.System.Data.DataColumn("IdModello", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModello)
            Me.columnIdSpesa = New Global.System.Data.DataColumn("IdSpesa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdSpesa)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnTipoPrimaRata = New Global.System.Data.DataColumn("TipoPrimaRata", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPrimaRata)
            Me.columnSconto = New Global.System.Data.DataColumn("Sconto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto)
            Me.columnInizioScadenze = New Global.System.Data.DataColumn("InizioScadenze", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInizioScadenze)
            Me.columnPeriodoPrimaRata = New Global.System.Data.DataColumn("PeriodoPrimaRata", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodoPrimaRata)
            Me.columnPeriodicità = New Global.System.Data.DataColumn("Periodicità", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodicità)
            Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnIsInternet = New Global.System.Data.DataColumn("IsInternet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsInternet)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnModalitàPagamento = New Global.System.Data.DataColumn("ModalitàPagamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModalitàPagamento)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnIdBanca = New Global.System.Data.DataColumn("IdBanca", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdBanca)
            Me.columnFineMese = New Global.System.Data.DataColumn("FineMese", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFineMese)
            Me.columnGiorniExtra = New Global.System.Data.DataColumn("GiorniExtra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniExtra)
            Me.columnGiorniEsatti = New Global.System.Data.DataColumn("GiorniEsatti", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniEsatti)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnModalitàPagamento.ReadOnly = true
            Me.columnTimeStamp.ReadOnly = true
        End Sub

        Private Sub InitExpressions()
            Me.ModalitàPagamentoColumn.Expression = "Parent(FK_ModalitàPagamento_Pagamenti).Nome"
        End Sub

        Public Function NewPagamentiRow() As PagamentiRow
            Return CType(Me.NewRow,PagamentiRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PagamentiRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PagamentiRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PagamentiRowChanged(Me, New PagamentiRowChangeEvent(CType(e.Row,PagamentiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PagamentiRowChanging(Me, New PagamentiRowChangeEvent(CType(e.Row,PagamentiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PagamentiRowDeleted(Me, New PagamentiRowChangeEvent(CType(e.Row,PagamentiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PagamentiRowDeleting(Me, New PagamentiRowChangeEvent(CType(e.Row,PagamentiRow), e.Action))
        End Sub

        Public Sub RemovePagamentiRow(ByVal row As PagamentiRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class RegistrazioniContabiliDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "RegistrazioniContabili"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property IdAnagraficaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAnagrafica
            End Get
        End Property

        Public ReadOnly Property IdRegistroIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdRegistroIVA
            End Get
        End Property
    End Class

    Public Class DettagliMastrinoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DettagliMastrinoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DettagliMastrinoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DettagliMastrinoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class ControMastriniRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ControMastriniRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ControMastriniRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ControMastriniRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class DettagliRegistroIVARowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DettagliRegistroIVARow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DettagliRegistroIVARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DettagliRegistroIVARow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class RiepilogoRegistroIVARowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RiepilogoRegistroIVARow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As RiepilogoRegistroIVARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RiepilogoRegistroIVARow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class RegistriIVA_ElaborazioneRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RegistriIVA_ElaborazioneRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As RegistriIVA_ElaborazioneRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RegistriIVA_ElaborazioneRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class DettagliDistintaRiBaDataTable
        Public Function FindById(ByVal Id As Integer) As DettagliDistintaRiBaRow
            Return CType(Me.Rows.Find(New Object() {Id}),DettagliDistintaRiBaRow)
        End Function
    End Class

    Public Class DettagliDistintaRiBaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DettagliDistintaRiBaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DettagliDistintaRiBaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DettagliDistintaRiBaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class DettagliAccorpatiDistintaRiBaDataTable
        Public Function FindById(ByVal Id As Integer) As DettagliAccorpatiDistintaRiBaRow
            Return CType(Me.Rows.Find(New Object() {Id}),DettagliAccorpatiDistintaRiBaRow)
        End Function
    End Class

    Public Class DettagliAccorpatiDistintaRiBaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DettagliAccorpatiDistintaRiBaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DettagliAccorpatiDistintaRiBaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DettagliAccorpatiDistintaRiBaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class ArticoliDataTable
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdCategoria = New Global.System.Data.DataColumn("IdCategoria", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCategoria)
            Me.columnIdGruppo = New Global.System.Data.DataColumn("IdGruppo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdGruppo)
            Me.columnIdCausaleIVA = New Global.System.Data.DataColumn("IdCausaleIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCausaleIVA)
            Me.columnIdTaglia = New Global.System.Data.DataColumn("IdTaglia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdTaglia)
            Me.columnIdMarca = New Global.System.Data.DataColumn("IdMarca", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdMarca)
            Me.columnIdProduttore = New Global.System.Data.DataColumn("IdProduttore", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdProduttore)
            Me.columnIdReparto = New Global.System.Data.DataColumn("IdReparto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdReparto)
            Me.columnIdContoVendita = New Global.System.Data.DataColumn("IdContoVendita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdContoVendita)
            Me.columnIdContoAcquisto = New Global.System.Data.DataColumn("IdContoAcquisto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdContoAcquisto)
            Me.columnCodice = New Global.System.Data.DataColumn("Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice)
            Me.columnCodiceFornitore = New Global.System.Data.DataColumn("CodiceFornitore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceFornitore)
            Me.columnCodiceProduttore = New Global.System.Data.DataColumn("CodiceProduttore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceProduttore)
            Me.columnContesto = New Global.System.Data.DataColumn("Contesto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContesto)
            Me.columnGestione = New Global.System.Data.DataColumn("Gestione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestione)
            Me.columnBarcode = New Global.System.Data.DataColumn("Barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcode)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnNomeBreve = New Global.System.Data.DataColumn("NomeBreve", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeBreve)
            Me.columnDataInserimento = New Global.System.Data.DataColumn("DataInserimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInserimento)
            Me.columnCostoUltimo = New Global.System.Data.DataColumn("CostoUltimo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostoUltimo)
            Me.columnCostoMedio = New Global.System.Data.DataColumn("CostoMedio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostoMedio)
            Me.columnPdf = New Global.System.Data.DataColumn("Pdf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPdf)
            Me.columnImmagine = New Global.System.Data.DataColumn("Immagine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImmagine)
            Me.columnUMMovimenti = New Global.System.Data.DataColumn("UMMovimenti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUMMovimenti)
            Me.columnUMInventario = New Global.System.Data.DataColumn("UMInventario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUMInventario)
            Me.columnIsUMIntera = New Global.System.Data.DataColumn("IsUMIntera", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUMIntera)
            Me.columnUMFattoreConversione = New Global.System.Data.DataColumn("UMFattoreConversione", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUMFattoreConversione)
            Me.columnIsComposto = New Global.System.Data.DataColumn("IsComposto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsComposto)
            Me.columnIsInternet = New Global.System.Data.DataColumn("IsInternet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsInternet)
            Me.columnIsAttivo = New Global.System.Data.DataColumn("IsAttivo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAttivo)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnNomeCategoria = New Global.System.Data.DataColumn("NomeCategoria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeCategoria)
            Me.columnNomeGruppo = New Global.System.Data.DataColumn("NomeGruppo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeGruppo)
            Me.columnNomeMarca = New Global.System.Data.DataColumn("NomeMarca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeMarca)
            Me.columnNomeProduttore = New Global.System.Data.DataColumn("NomeProduttore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeProduttore)
            Me.columnGiacenza = New Global.System.Data.DataColumn("Giacenza", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiacenza)
            Me.columnDisponibili = New Global.System.Data.DataColumn("Disponibili", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisponibili)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnContoVendita = New Global.System.Data.DataColumn("ContoVendita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContoVendita)
            Me.columnContoAquisto = New Global.System.Data.DataColumn("ContoAquisto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContoAquisto)
            Me.columnImpegnati = New Global.System.Data.DataColumn("Impegnati", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpegnati)
            Me.columnOrdinati = New Global.System.Data.DataColumn("Ordinati", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdinati)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnIsComposto.DefaultValue = false
            Me.columnNomeCategoria.ReadOnly = true
            Me.columnNomeGruppo.ReadOnly = true
            Me.columnNomeMarca.ReadOnly = true
            Me.columnNomeProduttore.ReadOnly = true
            Me.columnGiacenza.ReadOnly = true
            Me.columnDisponibili.ReadOnly = true
            Me.columnTimeStamp.ReadOnly = true
            Me.columnContoVendita.ReadOnly = true
            Me.columnContoAquisto.ReadOnly = true
            Me.columnImpegnati.ReadOnly = true
            Me.columnOrdinati.ReadOnly = true
        End Sub

        Private Sub InitExpressions()
            Me.NomeCategoriaColumn.Expression = "Parent(FK_CategorieMerceologiche_Articoli).Nome"
            Me.NomeGruppoColumn.Expression = "Parent(FK_GruppiMerceologici_Articoli).Nome"
            Me.NomeMarcaColumn.Expression = "Parent(FK_Marche_Articoli).Nome"
            Me.NomeProduttoreColumn.Expression = "Parent(FK_Produttori_Articoli).Nome"
            Me.GiacenzaColumn.Expression = "Sum(Child(FK_Articoli_Giacenze).Giacenza)"
            Me.DisponibiliColumn.Expression = "Sum(Child(FK_Articoli_Giacenze).Disponibilità)"
            Me.ContoVenditaColumn.Expression = "TRIM(SUBSTRING(idcontovendita, 1, 5))+iif(TRIM(SUBSTRING(idcontovendita, 6, 5))<>'','.'+TRIM(SUBSTRING(idcontove" & _
            Me.ContoAquistoColumn.Expression = "TRIM(SUBSTRING(idcontoacquisto, 1, 5))+iif(TRIM(SUBSTRING(idcontoacquisto, 6, 5))<>'','.'+TRIM(SUBSTRING(idcontoac" & _
            Me.ImpegnatiColumn.Expression = "sum(child(fk_articoli_giacenze).quantitàimpegnata)"
            Me.OrdinatiColumn.Expression = "sum(child(fk_articoli_giacenze).quantitàordinata)"
        End Sub

        Public Function NewArticoliRow() As ArticoliRow
            Return CType(Me.NewRow,ArticoliRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArticoliRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArticoliRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ArticoliRowChanged(Me, New ArticoliRowChangeEvent(CType(e.Row,ArticoliRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ArticoliRowChanging(Me, New ArticoliRowChangeEvent(CType(e.Row,ArticoliRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ArticoliRowDeleted(Me, New ArticoliRowChangeEvent(CType(e.Row,ArticoliRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ArticoliRowDeleting(Me, New ArticoliRowChangeEvent(CType(e.Row,ArticoliRow), e.Action))
        End Sub

        Public Sub RemoveArticoliRow(ByVal row As ArticoliRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Public Class ArticoliRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ArticoliRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ArticoliRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ArticoliRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class SchedeClientiDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "SchedeClienti"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property IdAnagraficaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAnagrafica
            End Get
        End Property

        Public ReadOnly Property IdAgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAgente
            End Get
        End Property

        Public ReadOnly Property IdPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdPagamento
            End Get
        End Property

        Public ReadOnly Property IdListinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdListino
            End Get
        End Property

        Public ReadOnly Property IdCategoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCategoria
            End Get
        End Property

        Public ReadOnly Property FidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFido
            End Get
        End Property

        Public ReadOnly Property ScontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconto
            End Get
        End Property

        Public ReadOnly Property FatturatoAnnoCorrenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatturatoAnnoCorrente
            End Get
        End Property

        Public ReadOnly Property FattureAnnoCorrenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFattureAnnoCorrente
            End Get
        End Property

        Public ReadOnly Property InsolutiAnnoCorrenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsolutiAnnoCorrente
            End Get
        End Property

        Public ReadOnly Property NumeroInsolutiAnnoCorrenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroInsolutiAnnoCorrente
            End Get
        End Property

        Public ReadOnly Property FatturatoAnnoPrecedenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatturatoAnnoPrecedente
            End Get
        End Property

        Public ReadOnly Property FattureAnnoPrecedenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFattureAnnoPrecedente
            End Get
        End Property

        Public ReadOnly Property InsolutiAnnoPrecedenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsolutiAnnoPrecedente
            End Get
        End Property

        Public ReadOnly Property NumeroInsolutiAnnoPrecedenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroInsolutiAnnoPrecedente
            End Get
        End Property

        Public ReadOnly Property UltimaFatturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUltimaFattura
            End Get
        End Property

        Public ReadOnly Property UltimoPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUltimoPagamento
            End Get
        End Property

        Public ReadOnly Property UltimoInsolutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUltimoInsoluto
            End Get
        End Property

        Public ReadOnly Property ContoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConto
            End Get
        End Property

        Public ReadOnly Property RagioneSocialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioneSociale
            End Get
        End Property

        Public ReadOnly Property ContoEstesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContoEsteso
            End Get
        End Property

        Public ReadOnly Property TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStamp
            End Get
        End Property

        Public ReadOnly Property CategoriaNomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoriaNome
            End Get
        End Property
    End Class

    Public Class SchedeClientiRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SchedeClientiRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SchedeClientiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SchedeClientiRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class PrimaNotaDataTable
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdRisorsa = New Global.System.Data.DataColumn("IdRisorsa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdRisorsa)
            Me.columnIdModalitaPagamento = New Global.System.Data.DataColumn("IdModalitaPagamento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdModalitaPagamento)
            Me.columnIdAnagrafica = New Global.System.Data.DataColumn("IdAnagrafica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAnagrafica)
            Me.columnIdDocumento = New Global.System.Data.DataColumn("IdDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdDocumento)
            Me.columnIdScadenza = New Global.System.Data.DataColumn("IdScadenza", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdScadenza)
            Me.columnIdGiroconto = New Global.System.Data.DataColumn("IdGiroconto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdGiroconto)
            Me.columnSoggetto = New Global.System.Data.DataColumn("Soggetto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoggetto)
            Me.columnTipoPrimaNota = New Global.System.Data.DataColumn("TipoPrimaNota", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPrimaNota)
            Me.columnDocumentoNumero = New Global.System.Data.DataColumn("DocumentoNumero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoNumero)
            Me.columnDocumentoNumeroTesto = New Global.System.Data.DataColumn("DocumentoNumeroTesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoNumeroTesto)
            Me.columnDocumentoData = New Global.System.Data.DataColumn("DocumentoData", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoData)
            Me.columnRifPagamento = New Global.System.Data.DataColumn("RifPagamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifPagamento)
            Me.columnData = New Global.System.Data.DataColumn("Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData)
            Me.columnImportoEntrata = New Global.System.Data.DataColumn("ImportoEntrata", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoEntrata)
            Me.columnImportoUscita = New Global.System.Data.DataColumn("ImportoUscita", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoUscita)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnSoggetto.ReadOnly = true
            Me.columnTimeStamp.ReadOnly = true
        End Sub

        Private Sub InitExpressions()
            Me.SoggettoColumn.Expression = "Parent(FK_Anagrafiche_PrimaNota).RagioneSociale1"
        End Sub

        Public Function NewPrimaNotaRow() As PrimaNotaRow
            Return CType(Me.NewRow,PrimaNotaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PrimaNotaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PrimaNotaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PrimaNotaRowChanged(Me, New PrimaNotaRowChangeEvent(CType(e.Row,PrimaNotaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PrimaNotaRowChanging(Me, New PrimaNotaRowChangeEvent(CType(e.Row,PrimaNotaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PrimaNotaRowDeleted(Me, New PrimaNotaRowChangeEvent(CType(e.Row,PrimaNotaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PrimaNotaRowDeleting(Me, New PrimaNotaRowChangeEvent(CType(e.Row,PrimaNotaRow), e.Action))
        End Sub

        Public Sub RemovePrimaNotaRow(ByVal row As PrimaNotaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Public Class PrimaNotaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PrimaNotaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PrimaNotaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PrimaNotaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class FattureElettronicheDataTable
        Private columnId As Global.System.Data.DataColumn

        Private columnIdDocumento As Global.System.Data.DataColumn

        Private columnProgressivoInvio As Global.System.Data.DataColumn

        Public Event FattureElettronicheRowChanging As FattureElettronicheRowChangeEventHandler

        Public Event FattureElettronicheRowChanged As FattureElettronicheRowChangeEventHandler

        Public Event FattureElettronicheRowDeleting As FattureElettronicheRowChangeEventHandler

        Public Event FattureElettronicheRowDeleted As FattureElettronicheRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "FattureElettroniche"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property IdDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdDocumento
            End Get
        End Property

        Public ReadOnly Property ProgressivoInvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgressivoInvio
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As FattureElettronicheRow
            Get
                Return CType(Me.Rows(index),FattureElettronicheRow)
            End Get
        End Property

        Public Overloads Sub AddFattureElettronicheRow(ByVal row As FattureElettronicheRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindById(ByVal Id As Integer) As FattureElettronicheRow
            Return CType(Me.Rows.Find(New Object() {Id}),FattureElettronicheRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FattureElettronicheDataTable = CType(MyBase.Clone,FattureElettronicheDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FattureElettronicheDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnIdDocumento = MyBase.Columns("IdDocumento")
            Me.columnProgressivoInvio = MyBase.Columns("ProgressivoInvio")
        End Sub

        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnIdDocumento = New Global.System.Data.DataColumn("IdDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdDocumento)
            Me.columnProgressivoInvio = New Global.System.Data.DataColumn("ProgressivoInvio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgressivoInvio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = 1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
        End Sub

        Public Function NewFattureElettronicheRow() As FattureElettronicheRow
            Return CType(Me.NewRow,FattureElettronicheRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FattureElettronicheRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FattureElettronicheRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FattureElettronicheRowChanged(Me, New FattureElettronicheRowChangeEvent(CType(e.Row,FattureElettronicheRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FattureElettronicheRowChanging(Me, New FattureElettronicheRowChangeEvent(CType(e.Row,FattureElettronicheRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FattureElettronicheRowDeleted(Me, New FattureElettronicheRowChangeEvent(CType(e.Row,FattureElettronicheRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FattureElettronicheRowDeleting(Me, New FattureElettronicheRowChangeEvent(CType(e.Row,FattureElettronicheRow), e.Action))
        End Sub

        Public Sub RemoveFattureElettronicheRow(ByVal row As FattureElettronicheRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Public Class FattureElettronicheRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As FattureElettronicheRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As FattureElettronicheRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As FattureElettronicheRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class