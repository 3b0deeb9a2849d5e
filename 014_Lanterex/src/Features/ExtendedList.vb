Namespace Features
''' <summary>
''' Members take implicit values in declaration order, starting at 0, so Reparti is 10. Inserting,
''' removing or reordering a member renumbers every later one. Removing FattAccClienti would move
''' FattAccontoClienti from 32 to 31 and shift everything after it. Add new members at the end.
''' </summary>
Public Enum ExtendedList
    ''' <summary>
    ''' Anagrafiche is 0, so a field or variable of this type that is never assigned reads as
    ''' Anagrafiche, and a 0 read from storage or cast from an integer maps here.
    ''' </summary>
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

    ''' <summary>
    ''' CategorieMerceologiche takes 11, one past Reparti, and each later member counts up by one
    ''' from here, so Articoli is 16 and Spese is 17.
    ''' </summary>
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
    ''' <summary>
    ''' FattAccFornitori is 19, after DDTFornitori at 18; the supplier documents run from 18 to 26,
    ''' and ListiniFornitori is last.
    ''' </summary>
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
    ''' <summary>
    ''' NoteCreditoClienti is 34 and NoteDebitoClienti is 35, because FattAccontoClienti is 32 and
    ''' FattDifClienti is 33.
    ''' </summary>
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
    ''' <summary>
    ''' Conti is 56. CodiceConto, PianoDeiConti, TAG_Conti and ConticontabiliDefiniti, further down,
    ''' take this same value by name.
    ''' </summary>
    Conti

    ' questo etra chiamato parametri, 
    Preferenze

    ' etra Conto Economico
    BilancioCEE

    ' le causali contabili appartengono quindi a questa famiglia.
    ModelliContabili

    ' prima nota -------------- 
    RegistrazioniContabili
    ''' <summary>
    ''' LibroGiornale is 61, Scadenze is 62 and Assegni is 63, following RegistrazioniContabili at
    ''' 60.
    ''' </summary>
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
    ''' <summary>
    ''' FatturazioneDDT is 85, the last member numbered implicitly. A new feature added right after
    ''' it gets 86, and the aliases below still follow their targets because they refer to them by
    ''' name.
    ''' </summary>
    FatturazioneDDT

    ' ---- Added for part 002 (additive): the names its files use for the features above, and the tags its
    ' print and edit forms test that no feature of this list returns (values from 1000, clear of the ones above).
    Aree = AreeGeografiche
    ''' <summary>
    ''' Every member from here to the end has an explicit initializer, so none of them moves the
    ''' implicit count. An alias holds the same number as its target: ArticoliColori and Colori are
    ''' both 48 and compare equal. A Select Case branch for one also matches the other, and ToString
    ''' or Enum.GetName on 48 may return either name.
    ''' </summary>
    ArticoliColori = Colori
    ArticoliGiacenze = Giacenze
    Articolo = Articoli
    CatalogoAgenti = Agenti
    CatalogoCapiArea = CapiArea
    CatalogoValute = Valute
    Categorie = CategorieMerceologiche
    CausaleIVA = CausaliIVA
    Causali = CausaliContabili
    ''' <summary>
    ''' CausaliContabili_DistinteRiBa resolves to Preferenze, 57. CausaliPagamento,
    ''' ImpostazioniContabili and __extAnagrafiche, further down, resolve to the same value.
    ''' </summary>
    CausaliContabili_DistinteRiBa = Preferenze
    CausaliMagMerci = CausaliMagazzino
    CausaliPagamento = Preferenze
    CausaliRigaIva = CausaliIVA
    CausaliScadenze = CausaliContabili
    ClientiFornitori = Anagrafiche
    CodiceConto = Conti
    ''' <summary>
    ''' CodiciIva is one of seven aliases of CausaliIVA, value 3; the others are CausaleIVA,
    ''' CausaliRigaIva, ElencoIVA, ManageVatCausals, StatiIVA and TipiIVA.
    ''' </summary>
    CodiciIva = CausaliIVA
    CondizioniPagamento = Pagamenti
    ConticontabiliDefiniti = Conti
    ConticontabiliDefinitiClienti = Clienti
    ConticontabiliDefinitiFornitori = Fornitori
    ContoCliente = Clienti
    ContoFornitore = Fornitori
    DatiRegistrazioneContabile = ModelliContabili
    ''' <summary>
    ''' Distinta and DistintaMultipla use the literals 1054 and 1055, so they stay fixed when the
    ''' members above are renumbered. The literals in this block are all distinct and all above 85,
    ''' so none equals a named feature or another literal.
    ''' </summary>
    Distinta = 1054
    DistintaMultipla = 1055
    Documenti = DDTFornitori
    DocumentiIncassi = Scontrini
    DocumentiNotaImporto = NoteCreditoClienti
    DocumentiNotaIva = NoteDebitoClienti
    ElencoIVA = CausaliIVA
    EsClienteList = Clienti
    EsFornitoreList = Fornitori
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
    ''' <summary>
    ''' ModalitaPagamento is Pagamenti, 6, while Modalità_Pagamento on the next line is
    ''' ModalitàPagamento, 8. The two names differ only in the accent and the underscore.
    ''' </summary>
    ModalitaPagamento = Pagamenti
    Modalità_Pagamento = ModalitàPagamento
    ModelliFatture = ModelliContabili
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
    TipoPagamenti = ModalitàPagamento
    Valuta = Valute
    __extAnagrafiche = Preferenze
    __extAssegni = Assegni
    ''' <summary>
    ''' Carichi is 1000, the lowest literal. Gaps such as 1002 and 1011 are values that no member of
    ''' this enum uses.
    ''' </summary>
    Carichi = 1000
    CorrispettiviNonInviati = 1001
    DatiInventario = Inventari
    DdtCliente = DDTClienti
    DocumentiCli = 1003
    DocumentiCliAcquistati = 1004
    DocumentiCliPointState = 1005
    DocumentiFor = 1006
    DocumentiForAcquistati = 1007
    DocumentiTrasporto = 1008
    EstrattoContoClienti = 1009
    EstrattoContoFornitori = 1010
    ''' <summary>
    ''' FattureAccompagnateNC and FattureAccompagnatorie both refer to FattAccClienti, 31, so
    ''' deleting that member stops this file from compiling until both are given another value.
    ''' </summary>
    FattureAccompagnateNC = FattAccClienti
    FattureAccompagnateND = 1012
    FattureAccompagnatorie = FattAccClienti
    FattureAccompagnatorieFornitori = FattAccFornitori
    FattureAccontoFornitori = FatturaAccontoFornitori
    FattureAcquisto = FattDiffFornitori
    FattureCorrispettivi = FattAccontoClienti
    FattureDifferite = FattDifClienti
    FattureDifferiteClienti = FattDifClienti
    FattureDifferiteFornitori = FattDiffFornitori
    FattureEuropa = 1015
    FattureEuropaAcquistati = 1016
    FattureExport = 1017
    FatturePA = 1018
    FatturePAClienti = 1019
    FatturePAClientiAcquistati = 1020
    FatturePAFornitori = 1021
    FatturePAFornitoriAcquistati = 1022
    FattureProForma = FatturaProForma
    FattureProfessionisti = FattProfClienti
    FattureProfessionistiFornitori = FattProfFornitori
    FattureRicevute = FattDifClienti
    FattureRicevuteFiscali = FattRicFisClienti
    FattureVenditaPuntuale = 1024
    FattureVenditaPuntualeAcquistati = 1025
    GeneraFattureDDT = FatturazioneDDT
    ImportaDati = Importa
    ListiniCliente = ListiniClienti
    NoteCreditoCliente = NoteCreditoClienti
    NoteCreditoResoFornitore = NoteCreditoFornitori
    NoteDebitoCliente = NoteDebitoClienti
    NoteDiCredito = NoteDebitoClienti
    NoteDiCreditoEnasarco = FattProfClienti
    NoteDiCreditoEnasarcoFornitore = ResoCliente
    NoteDiCreditoReso = NoteCreditoClienti
    NotePerFatturaConsegnato = OrdiniClienti
    NotePerFatturaDiretto = OrdiniFornitori
    NotePerFatturaFornitore = 1034
    NotePerFatturaFornitoreDiretto = FatturaAccontoFornitori
    OrdineAFornitore = OrdiniFornitori
    OrdineDaCliente = OrdiniClienti
    OrdiniCli = OrdiniClienti
    OrdiniCliente = OrdiniClienti
    OrdiniFor = OrdiniFornitori
    OrdiniFornitore = DDTClienti
    Preventivi = PreventiviClienti
    PreventiviCliente = PreventiviClienti
    PreventiviFornitore = DDTFornitori
    PreventiviInterno = PreventiviFornitori
    Proforma = FatturaProForma
    ResiCliente = ResoCliente
    RicevutaFiscale = FattRicFisClienti
    RichiesteAcquistiInterno = 1046
    RichiesteOrdini = 1047
    Scarichi = 1048
    ScaricoMerceSuCommessa = 1049
    SchedeClientiFornitori = 1050
    ScontriniFiscali = 1051
    StampaRegistroFatture = 1052
    ''' <summary>
    ''' Trasferimenti is 1053. A member added after it without an initializer would take 1054 and
    ''' equal Distinta, so any new entry here needs an explicit value not already used above.
    ''' </summary>
    Trasferimenti = 1053
End Enum
End Namespace
