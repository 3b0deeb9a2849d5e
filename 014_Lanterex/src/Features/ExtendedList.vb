Namespace Features
''' <summary>
''' Members take implicit values in declaration order, starting at 0, so Reparti is 10. Inserting,
''' removing or reordering a member renumbers every later one. Removing FattAccClienti would move
''' FattAccontoClienti from 32 to 31 and shift everything after it. Add new members at the end.
''' </summary>
Public Enum ExtendedList
    Anagrafiche
    AreeGeografiche
    CausaliDocumento
    CausaliIVA
    CategorieAnagrafiche
    Nazioni
    Pagamenti
    Prestazioni
    ModalitàPagamento
    Valute

    '  tabella Reparti
    Reparti

    CategorieMerceologiche
    GruppiMerceologici
    Magazzini
    Modelli
    Taglie
    Articoli

    '  tabella Spese (famiglia Spese frame)
    Spese

    '  Spese ( Documenti Acquisti )
    DDTFornitori
    FattAccFornitori
    FattDiffFornitori
    FattProfFornitori
    NoteCreditoFornitori
    NoteDebitoFornitori
    PreventiviFornitori
    OrdiniFornitori
    ListiniFornitori

    '  Spese ( Documenti Vendite )
    OrdiniClienti
    PreventiviClienti
    DDTClienti

    '  Resi( Documenti Vendite )
    ResoCliente

    ' Da eliminare non più utilizzato
    FattAccClienti

    '  Fattura d'Acconto con scadenza
    FattAccontoClienti

    '  Spese ( Documenti Vendite ) (continua)
    FattDifClienti
    NoteCreditoClienti
    NoteDebitoClienti

    '  Fattura RIC FIS
    FattRicFisClienti

    '  Spese ( Documenti Vendite ) (continua)
    ListiniClienti
    FattProfClienti

    Scontrini

    Agenti
    CapiArea

    '  Clienti e Fornitori
    Clienti
    Fornitori
    Vettori
    Marche
    Produttori
    Indirizzi

    Colori
    Giacenze
    GiornaleMagazzino
    MovimentiMerce

    CausaliMagazzino

    Inventari

    CausaliContabili
    RegistriIva
    Conti

    ' questo etra chiamato parametri, 
    Preferenze

    ' etra Conto Economico
    BilancioCEE

    ' le causali contabili appartengono quindi a questa famiglia.
    ModelliContabili

    ' prima nota -------------- 
    RegistrazioniContabili
    LibroGiornale
    Scadenze
    Assegni
    ModelliF24

    DistinteRiBa
    Banche

    Stampe

    ' Movimenti ------------
    Partite

    '  Preferenze
    Utenti

    ' Elaborazione
    Mastrini

    RegistriIVA_Elaborazione
    ChiusuraIVA

    ' Report
    Statistiche
    Bilanci

    'Report
    ChiusureAnnuali

    PrezziVendita
    PrezziAcquisto

    'Elenco Clienti Fornitori
    ElencoClientiFornitori

    PrimaNota
    CausaliPrimaNota
    FatturaAccontoFornitori

    FatturaProForma

    Importa
    Spesometro
    FatturazioneDDT

    ' ---- Added for part 002 (additive): the names its files use for the features above, and the tags its
    ' print and edit forms test that no feature of this list returns (new values after FatturazioneDDT).
    Aree = AreeGeografiche
    ArticoliColori = Colori
    ArticoliGiacenze = Giacenze
    Articolo = Articoli
    CatalogoAgenti = Agenti
    CatalogoCapiArea = CapiArea
    CatalogoValute = Valute
    Categorie = CategorieMerceologiche
    CausaleIVA = CausaliIVA
    Causali = CausaliContabili
    CausaliContabili_DistinteRiBa = CausaliContabili
    CausaliMagMerci = CausaliMagazzino
    CausaliPagamento = Pagamenti
    CausaliRigaIva = CausaliIVA
    CausaliScadenze = CausaliContabili
    ClientiFornitori = Anagrafiche
    CodiceConto = Conti
    CodiciIva = CausaliIVA
    CondizioniPagamento = Pagamenti
    ConticontabiliDefiniti = Conti
    ConticontabiliDefinitiClienti = Conti
    ConticontabiliDefinitiFornitori = Conti
    ContoCliente = Conti
    ContoFornitore = Conti
    DatiRegistrazioneContabile = RegistrazioniContabili
    Distinta = DistinteRiBa
    DistintaMultipla = DistinteRiBa
    Documenti = DDTFornitori
    DocumentiIncassi = Scontrini
    DocumentiNotaImporto = NoteCreditoClienti
    DocumentiNotaIva = NoteDebitoClienti
    ElencoIVA = RegistriIva
    EsClienteList = Conti
    EsFornitoreList = Conti
    FeatureAnagraficheFornitori = Fornitori
    FeatureArticoli = Articoli
    FeatureListini = ListiniClienti
    FeatureListiniFornitori = ListiniFornitori
    FeatureMonete = Valute
    FeaturePrestazioni = Prestazioni
    Gruppi = GruppiMerceologici
    ImpostazioniContabili = Preferenze
    Listini = ListiniClienti
    ListiniAcquisto = ListiniFornitori
    ListiniVendita = ListiniClienti
    ListinoAnagrafiche = Anagrafiche
    ListinoClienti = Clienti
    ListinoFornitori = Fornitori
    MagazzinoAvanzato = MovimentiMerce
    ManageArticlesList = Articoli
    ManageMagazzini = Magazzini
    ManageVatCausals = CausaliIVA
    ModalitaPagamento = ModalitàPagamento
    Modalità_Pagamento = ModalitàPagamento
    ModelliFatture = Modelli
    Ordini = OrdiniClienti
    PianoDeiConti = Conti
    PianoDeiConti_CausaliContabili = CausaliContabili
    PrestazioneCategoria = CategorieMerceologiche
    PrestazioneGruppo = GruppiMerceologici
    Preventivazione = PreventiviClienti
    Registrazione = RegistrazioniContabili
    RegistrazioniContabiliGrouped = RegistrazioniContabili
    Servizi = Prestazioni
    SituazioneMagazzino = Giacenze
    Spese_Accessorie = Spese
    StatiIVA = CausaliIVA
    TAG_Assegni = Assegni
    TAG_Bilanci = Bilanci
    TAG_BilancioCEE = BilancioCEE
    TAG_CausaliContabili = CausaliContabili
    TAG_ChiusuraIVA = ChiusuraIVA
    TAG_Conti = Conti
    TAG_ElencoClientiFornitori = ElencoClientiFornitori
    TAG_LibroGiornale = LibroGiornale
    TAG_ModelliContabili = ModelliContabili
    TAG_RegistrazioniContabili = RegistrazioniContabili
    TAG_RegistrazioniContabiliMastrini = Mastrini
    TAG_RegistriIVA_Elaborazione = RegistriIVA_Elaborazione
    TAG_RegistriIva = RegistriIva
    TAG_Scadenze = Scadenze
    TAG_Spesometro = Spesometro
    TipiIVA = CausaliIVA
    TipoPagamenti = Pagamenti
    Valuta = Valute
    __extAnagrafiche = Anagrafiche
    __extAssegni = Assegni
    Carichi
    CorrispettiviNonInviati
    DatiInventario
    DdtCliente
    DocumentiCli
    DocumentiCliAcquistati
    DocumentiCliPointState
    DocumentiFor
    DocumentiForAcquistati
    DocumentiTrasporto
    EstrattoContoClienti
    EstrattoContoFornitori
    FattureAccompagnateNC
    FattureAccompagnateND
    FattureAccompagnatorie
    FattureAccompagnatorieFornitori
    FattureAccontoFornitori
    FattureAcquisto
    FattureCorrispettivi
    FattureDifferite
    FattureDifferiteClienti
    FattureDifferiteFornitori
    FattureEuropa
    FattureEuropaAcquistati
    FattureExport
    FatturePA
    FatturePAClienti
    FatturePAClientiAcquistati
    FatturePAFornitori
    FatturePAFornitoriAcquistati
    FattureProForma
    FattureProfessionisti
    FattureProfessionistiFornitori
    FattureRicevute
    FattureRicevuteFiscali
    FattureVenditaPuntuale
    FattureVenditaPuntualeAcquistati
    GeneraFattureDDT
    ImportaDati
    ListiniCliente
    NoteCreditoCliente
    NoteCreditoResoFornitore
    NoteDebitoCliente
    NoteDiCredito
    NoteDiCreditoEnasarco
    NoteDiCreditoEnasarcoFornitore
    NoteDiCreditoReso
    NotePerFatturaConsegnato
    NotePerFatturaDiretto
    NotePerFatturaFornitore
    NotePerFatturaFornitoreDiretto
    OrdineAFornitore
    OrdineDaCliente
    OrdiniCli
    OrdiniCliente
    OrdiniFor
    OrdiniFornitore
    Preventivi
    PreventiviCliente
    PreventiviFornitore
    PreventiviInterno
    Proforma
    ResiCliente
    RicevutaFiscale
    RichiesteAcquistiInterno
    RichiesteOrdini
    Scarichi
    ScaricoMerceSuCommessa
    SchedeClientiFornitori
    ScontriniFiscali
    StampaRegistroFatture
    Trasferimenti
End Enum
End Namespace
