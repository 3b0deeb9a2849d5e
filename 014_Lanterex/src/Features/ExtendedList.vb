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
End Enum
End Namespace
