Imports Lanterex.Data
#Region "Namespaces"
Namespace Global.Lanterex.Enums
#End Region

#Region "Articoli"

Namespace Articoli
  ''' <summary>
  ''' Enumerazione delle tipologie di gestione delle giacenze
  ''' </summary>
  Public Enum Gestione
    ''' <summary>
    ''' Gestione standard della giacenza (per articoli senza varianti)
    ''' </summary>
    Standard = 1
    ''' <summary>
    ''' Gestione della giacenza per varianti (taglie, colori)
    ''' </summary>
    SizesAndColors = 2
    ''' <summary>
    ''' Gestione separata per ogni Numero di Serie
    ''' </summary>
    SerialNumbers = 3
    ''' <summary>
    ''' Gestione per lotti
    ''' </summary>
    Lots = 4
        ' Added for part 002 (additive): the names its files use for these values.
        Abbigliamento = SizesAndColors
        Deposito = Lots
        Lotti = Lots
        Magazzino = SerialNumbers
        Normale = Standard
        Seriali = SerialNumbers
        VenditaAbbigliamento = SizesAndColors
        VenditaGenerica = Standard
  End Enum
End Namespace
#End Region

#Region "Assegni"

Namespace Assegni

  ''' <summary>
  ''' Tipo di assegno
  ''' </summary>
  Public Enum Tipo
    ''' <summary>
    ''' Assegno Bancario o Postale
    ''' </summary>
    AssegnoContoCorrente = 1
    ''' <summary>
    ''' Assegno Circolare
    ''' </summary>
    AssegnoCircolare = 2
        ' Added for part 002 (additive): the names its files use for these values.
        ImportoPredefinito = 100
        NonTrasferibile = 101
  End Enum
End Namespace
#End Region

#Region "Banche / Risorse Finanziarie"

Namespace BancheRisorse

  ''' <summary>
  ''' Descrive il tipo di risorsa finanziaria censita a livello di applicazione
  ''' </summary>
  Public Enum TipoRisorsa
    ''' <summary>
    ''' Risorsa Finanziaria di tipo Bancario
    ''' </summary>
    Banca = 1
    ''' <summary>
    ''' Risorsa Finanziaria di tipo Cassa
    ''' </summary>
    Cassa = 2
    ''' <summary>
    ''' Carta di Credito Aziendale
    ''' </summary>
    CartaCredito = 3
    ''' <summary>
    ''' Altra tipologia di risorsa
    ''' </summary>
    Altro = 4
  End Enum
End Namespace
#End Region

#Region "Bilanci"

Namespace Bilanci
  ''' <summary>
  ''' Rappresenta il tipo di bilancio considerato
  ''' </summary>
  Public Enum Tipo
    ''' <summary>
    ''' Indica un bilancio economico
    ''' </summary>
    Economico = 1
    ''' <summary>
    ''' Indica un bilancio patrimoniale
    ''' </summary>
    Patrimoniale = 2
        ' Added for part 002 (additive): the names its files use for these values.
        Conti = Economico
        Stato = Patrimoniale
  End Enum
  ''' <summary>
  ''' Rappresenta la selezione dei conti da inserire all'interno di un bilancio
  ''' </summary>
  Public Enum Selezione
    ''' <summary>
    ''' Seleziona tutti i conti
    ''' </summary>
    Tutti = 1
    ''' <summary>
    ''' Seleziona solo i conti effettivamente attivi
    ''' </summary>
    SoloAttivi = 2
        ' Added for part 002 (additive): the names its files use for these values.
        Attivi = SoloAttivi
  End Enum
  ''' <summary>
  ''' Rappresenta la tipologia di dettaglio nella stampa di un bilancio
  ''' </summary>
  Public Enum Dettaglio
    ''' <summary>
    ''' Stampa analitica
    ''' </summary>
    Analitico = 1
    ''' <summary>
    ''' Stampa sintetica
    ''' </summary>
    Sintetico = 2
  End Enum
End Namespace
#End Region

#Region "Bilanci EEC"

Namespace BilanciCEE
  ''' <summary>
  ''' Tipo di Conto all'interno del modello del Bilancio in accordo con la Quarta Direttiva europea
  ''' </summary>
  Public Enum TipoConto
    ''' <summary>
    ''' Conto Attività
    ''' </summary>
    Attività = 1
    ''' <summary>
    ''' Conto Passività
    ''' </summary>
    Passività = 2
    ''' <summary>
    ''' Conto Economico
    ''' </summary>
    Economico = 3
    ''' <summary>
    ''' Partite di Ordine
    ''' </summary>
    Ordine = 4
        ' Added for part 002 (additive): the names its files use for these values.
        ContiDOrdine = Ordine
        ContoEconomico = Economico
        StatoPatrimonialeAttivo = Attività
        StatoPatrimonialePassivo = Passività
  End Enum
  ''' <summary>
  ''' Livello di dettaglio nella stampa del Bilancio in accordo con la Quarta Direttiva europea
  ''' </summary>
  Public Enum Dettaglio
    ''' <summary>
    ''' Stampa Sintetica
    ''' </summary>
    Sintetico = 1
    ''' <summary>
    ''' Stampa Normale
    ''' </summary>
    Normale = 2
  End Enum
End Namespace
#End Region

#Region "CausaliMagazzino"

Namespace CausaliMagazzino
  ''' <summary>
  ''' Enumerazione delle tipologie di causali Magazzino
  ''' </summary>
  Public Enum Causale
    ''' <summary>
    ''' Documento di acquisto
    ''' </summary>
    Acquisto = 1
    ''' <summary>
    ''' Documento di vendita
    ''' </summary>
    Vendita = 2
    ''' <summary>
    ''' Documento di stoccaggio
    ''' </summary>
    Movimento = 3
    ''' <summary>
    ''' Documento di produzione
    ''' </summary>
    Produzione = 4
        ' Added for part 002 (additive): the names its files use for these values.
        ModificaInventario = Movimento
  End Enum
End Namespace
#End Region

#Region "DistinteRiBa"

Namespace DistinteRiBa
  ''' <summary>
  ''' Enumerazione dello Stato di una Distinta RiBa
  ''' </summary>
  Public Enum Stato
    ''' <summary>
    ''' Stato di Fase di Creazione della Distinta
    ''' </summary>
    Bozza = 1
    ''' <summary>
    ''' Stato di Fase di Presentazione della Distinta
    ''' </summary>
    Presentata = 2
        ' Added for part 002 (additive): the name its files use for this value.
        Aperto = Bozza
  End Enum
End Namespace

#End Region

#Region "Documenti"

Namespace Documenti
  ''' <summary>
  ''' Enumerazione delle tipologie di stato di un Documento
  ''' </summary>
  Public Enum Stato
    ''' <summary>
    ''' Stato di Fase di Creazione del Documento
    ''' </summary>
    Bozza = 1
    ''' <summary>
    ''' Stato di Fase di Fatturazione del Documento
    ''' </summary>
    Fatturato = 2
    ''' <summary>
    ''' Stato di Fase di Emissione (Corrispettivo, DDT, ecc)
    ''' </summary>
    Emesso = 3
    ''' <summary>
    ''' Fattura di anticipo scontata in Fattura
    ''' </summary>
    FatturaAccontoScontataInFattura = 4
    ''' <summary>
    ''' Preventivo Chiuso
    ''' </summary>
    PreventivoChiuso = 5
    ''' <summary>
    ''' Ordine Evaso
    ''' </summary>
    OrdineEvaso = 6
    ''' <summary>
    ''' Ordine Parzialemente Evaso
    ''' </summary>
    OrdineParzialmenteEvaso = 7
    ''' <summary>
    ''' Ordine Annullato
    ''' </summary>
    OrdineAnnullato = 8
    ''' <summary>
    ''' Reso Accreditato
    ''' </summary>
    ResoAccreditato = 9
    ''' <summary>
    ''' Documento da non Fatturare
    ''' </summary>
    DDTNonFatturare = 10
        ' Added for part 002 (additive): the names its files use for these values.
        AccontoScontato = FatturaAccontoScontataInFattura
        Accreditato = ResoAccreditato
        Annullato = OrdineAnnullato
        Aperto = Emesso
        Archiviato = ResoAccreditato
        Attivo = Emesso
        Chiuso = PreventivoChiuso
        Completato = Fatturato
        DaEvadere = Emesso
        DaEvadereParzialmente = OrdineParzialmenteEvaso
        DaFatturare = Emesso
        Evaso = OrdineEvaso
        InBozza = Bozza
        NonFatturare = DDTNonFatturare
        NonImpostato = Bozza
        ParzialmenteEvaso = OrdineParzialmenteEvaso
        RiscontatoInFattura = FatturaAccontoScontataInFattura
        ScontataInFattura = FatturaAccontoScontataInFattura
        Trasformato = Fatturato
  End Enum
  ''' <summary>
  ''' Enumerazione delle tipologie di classificazioni di un Documento
  ''' </summary>
  Public Enum Classe
    ''' <summary>
    ''' Documento con Classe di Vendita
    ''' </summary>
    Vendite = 1
    ''' <summary>
    ''' Documento con Classe di Acquisto
    ''' </summary>
    Acquisti = 2
        ' Added for part 002 (additive): the names its files use for these values.
        Acquisto = Acquisti
        Autofatture = 100
        Cliente = Vendite
        DocumentoDiAcquisto = Acquisti
        DocumentoDiTrasporto = 101
        DocumentoDiVendita = Vendite
        FatturaDifferita = Acquisti
        Fatture = Vendite
        Fornitore = Acquisti
        Regolare = Vendite
        Vendita = Vendite
  End Enum
  ''' <summary>
  ''' Enumerazione delle tipologie di Documenti Accompagnatori e Contabili ammessi dalla normativa
  ''' </summary>
  Public Enum Tipo
    ''' <summary>
    ''' Documento di Trasporto
    ''' </summary>
    DDT = 1
    ''' <summary>
    ''' Reso da Cliente
    ''' </summary>
    ResoCliente = 20
    ''' <summary>
    ''' Fattura Accompagnatoria
    ''' </summary>
    FatturaAccompagnatoria = 2
    ''' <summary>
    ''' Fattura d'Acconto
    ''' </summary>
    FatturaAcconto = 3
    ''' <summary>
    ''' Fattura Differita
    ''' </summary>
    FatturaDifferita = 4
    ''' <summary>
    ''' Fattura Professionista
    ''' </summary>
    FatturaProfessionista = 5
    ''' <summary>
    ''' Ricevuta Fiscale
    ''' </summary>
    RicevutaFiscale = 6
    ''' <summary>
    ''' Nota di Credito
    ''' </summary>
    NotaCredito = 7
    ''' <summary>
    ''' Nota di Addebito
    ''' </summary>
    NotaDebito = 8
    ''' <summary>
    ''' Scontrino
    ''' </summary>
    Scontrino = 9
    ''' <summary>
    ''' Ordine Cliente
    ''' </summary>
    OrdineCliente = 10
    ''' <summary>
    ''' Preventivo cliente
    ''' </summary>
    Preventivo = 11
    ''' <summary>
    ''' DDT Fornitore
    ''' </summary>
    DDTFornitore = 12
    ''' <summary>
    ''' Fattura Accompagnatoria Fornitore
    ''' </summary>
    FatturaAccompagnatoriaFornitore = 13
    ''' <summary>
    ''' Fattura Differita Fornitore
    ''' </summary>
    FatturaDifferitaFornitore = 14
    ''' <summary>
    ''' Fattura Professsionista Fornitore
    ''' </summary>
    FatturaProfessionistaFornitore = 15
    ''' <summary>
    ''' Nota Credito Fornitore
    ''' </summary>
    NotaCreditoFornitore = 16
    ''' <summary>
    ''' Nota Debito Fornitore
    ''' </summary>
    NotaDebitoFornitore = 17
    ''' <summary>
    ''' Preventivo Fornitore
    ''' </summary>
    PreventivoFornitore = 18
    ''' <summary>
    ''' Ordine a Fornitore
    ''' </summary>
    OrdineFornitore = 19
    ''' <summary>
    ''' Fattura d'Acconto Fornitore
    ''' </summary>
    FatturaAccontoFornitore = 21
    ''' <summary>
    ''' Fattura PRO-FORMA
    ''' </summary>
    FatturaProForma = 22
    ''' <summary>
    ''' Inversione contabile Reverse-Charge Interno Aziende (App. XXI Regole)
    ''' </summary>
    IntegrazioneFatturaReverseChargeInterno = 30
    ''' <summary>
    ''' Acquisto Servizi Estero (App. XXI Regole)
    ''' </summary>
    IntegrazioneAcquistoServiziEstero = 31
    ''' <summary>
    ''' Integrazione di beni intracomunitari
    ''' </summary>
    IntegrazioneAcquistoBeniIntracomunitari = 32
    ''' <summary>
    ''' Integrazione di operazioni non imponibili (artt. 8,8 bis, 9, 71 del DL331/1993, art.17 DPR633/72)
    ''' </summary>
    IntegrazioneAcquistoBeniArt17 = 33
    ''' <summary>
    ''' Regolarizzazione di fatture riguardanti cessioni e prestazioni verso Paesi SEE (2 Regole)
    ''' </summary>
    AutofatturaRegolarizzazioneFatture = 34
    ''' <summary>
    ''' Autofattura di splafonamento (parte seconda (b) Regole)
    ''' </summary>
    AutofatturaSplafonamento = 35
    ''' <summary>
    ''' Estrazione beni dal deposito IVA
    ''' </summary>
    EstrazioneBeniDepositoIVA = 36
    ''' <summary>
    ''' Estrazione beni dal deposito IVA con versamento dell’imposta
    ''' </summary>
    EstrazioneBeniDepositoIVAConVersamentoIVA = 37
    ''' <summary>
    ''' Fatture Differite (Art.21 lettera A, DPR 633/1972)
    ''' </summary>
    FatturaDifferitaArt21Comma4LetteraA = 38
    ''' <summary>
    ''' Fatture Differite (Art.21 lettera B, DPR 633/1972)
    ''' </summary>
    FatturaDifferitaArt21Comma4LetteraB = 39
    ''' <summary>
    ''' Cessioni beni ammortizzabili (cespiti) e passaggi interni (d-bis Art.36, DPR 633/72)
    ''' </summary>
    CessioniBeniAmmortizzabiliEPassaggiInterni = 40
    ''' <summary>
    ''' Autoconsumo o cessioni gratuite senza rivalsa
    ''' </summary>
    FatturaAutoconsumoOCessioniGratuite = 41

    ''' <summary>
    ''' Inversione contabile Reverse-Charge Interno Aziende (App. XXI Regole)
    ''' </summary>
    IntegrazioneFatturaReverseChargeInternoFornitore = 42
    ''' <summary>
    ''' Acquisto Servizi Estero (App. XXI Regole)
    ''' </summary>
    IntegrazioneAcquistoServiziEsteroFornitore = 43
    ''' <summary>
    ''' Integrazione di beni intracomunitari
    ''' </summary>
    IntegrazioneAcquistoBeniIntracomunitariFornitore = 44
    ''' <summary>
    ''' Integrazione di operazioni non imponibili (artt. 8, art.17 DPR633/72)
    ''' </summary>
    IntegrazioneAcquistoBeniArt17Fornitore = 45
    ''' <summary>
    ''' Regolarizzazione di fatture riguardanti cessioni e prestazioni verso Paesi SEE (2 Regole)
    ''' </summary>
    AutofatturaRegolarizzazioneFattureFornitore = 46
    ''' <summary>
    ''' Autofattura di splafonamento (parte seconda (b) Regole)
    ''' </summary>
    AutofatturaSplafonamentoFornitore = 47
    ''' <summary>
    ''' Estrazione beni dal deposito IVA
    ''' </summary>
    EstrazioneBeniDepositoIVAFornitore = 48
    ''' <summary>
    ''' Estrazione beni dal deposito IVA con versamento dell’imposta
    ''' </summary>
    EstrazioneBeniDepositoIVAConVersamentoIVAFornitore = 49
    ''' <summary>
    ''' Fatture Differite (Art.21 lettera A, DPR 633/1972)
    ''' </summary>
    FatturaDifferitaArt21Comma4LetteraAFornitore = 50
    ''' <summary>
    ''' Fatture Differite (Art.21 lettera B, DPR 633/1972)
    ''' </summary>
    FatturaDifferitaArt21Comma4LetteraBFornitore = 51
    ''' <summary>
    ''' Cessioni beni ammortizzabili (cespiti) e passaggi interni (d-bis Art.36, DPR 633/72)
    ''' </summary>
    CessioniBeniAmmortizzabiliEPassaggiInterniFornitore = 52
    ''' <summary>
    ''' Autoconsumo o cessioni gratuite senza rivalsa
    ''' </summary>
    FatturaAutoconsumoOCessioniGratuiteFornitore = 53

    ''' <summary>
    ''' Acquisto da San Marino con IVA
    ''' </summary>
    AcquistoDaSanMarinoConIva = 54
        ' Added for part 002 (additive): the names its files use for these values.
        Adeguamento = 100
        Buono = 101
        CarichiDaProduzione = 102
        CaricoPer612Catalogo = 103
        CaricoPerConsegnaTemporanea = 104
        CaricoPerOmaggio = 105
        CaricoPerReso = 106
        CaricoPerRinvenimento = 107
        Comanda = 108
        ControlloDiQualita = 109
        DDTAcquisto = DDTFornitore
        DDTC = DDT
        DDTCliente = DDT
        DDTDiAcquisto = DDTFornitore
        DDTDiVendita = DDT
        DDTF = DDTFornitore
        DDTPF = 110
        DocumentoIngressoAcconto = 111
        DocumentoTrasporto = DDT
        DocumentoTrasportoConto = 112
        Fattura = FatturaAccompagnatoria
        FatturaAccontoFornitori = FatturaAccontoFornitore
        FatturaBreve = 113
        FatturaCliente = FatturaAcconto
        FatturaDiAcconto = FatturaAcconto
        FatturaDiAcquistoDifferita = FatturaDifferitaFornitore
        FatturaDiAcquistoImmediata = FatturaAccompagnatoriaFornitore
        FatturaDiVenditaDifferita = FatturaDifferita
        FatturaDiVenditaImmediata = FatturaAccompagnatoria
        FatturaDifferita01 = FatturaDifferita
        FatturaDifferita02 = 115
        FatturaDifferita03 = 116
        FatturaDifferita04 = 117
        FatturaDifferita05 = 118
        FatturaDifferita06 = 119
        FatturaDifferita07 = 120
        FatturaDifferita08 = 121
        FatturaDifferita09 = 122
        FatturaDifferita10 = 123
        FatturaDifferita11 = 124
        FatturaDifferita12 = 125
        FatturaDifferitaAcquisto = FatturaDifferitaFornitore
        FatturaDifferitaAcquisto01 = 126
        FatturaDifferitaAcquisto02 = 127
        FatturaDifferitaAcquisto03 = 128
        FatturaDifferitaAcquisto04 = 129
        FatturaDifferitaAcquisto05 = 130
        FatturaDifferitaAcquisto06 = 131
        FatturaDifferitaAcquisto07 = 132
        FatturaDifferitaAcquisto08 = 133
        FatturaDifferitaAcquisto09 = 134
        FatturaDifferitaAcquisto10 = 135
        FatturaDifferitaAcquisto11 = 136
        FatturaDifferitaAcquisto12 = 137
        FatturaElettronicaAD_PA_Forfettaria = 138
        FatturaElettronicaAD_PA_Ordinaria = 139
        FatturaElettronicaAD_SDI = 140
        FatturaElettronicaAD_SDIB2B = 141
        FatturaElettronicaDB_PA_Forfettaria = 142
        FatturaElettronicaDB_PA_Ordinaria = 143
        FatturaElettronicaDB_SDI = 144
        FatturaElettronicaDB_SDIB2B = 145
        FatturaElettronicaDF_PA_Forfettaria = 146
        FatturaElettronicaDF_PA_Ordinaria = 147
        FatturaElettronicaDF_SDI = 148
        FatturaElettronicaDF_SDIB2B = 149
        FatturaFiscaleCliente = RicevutaFiscale
        FatturaImmediata = FatturaAccompagnatoria
        FatturaNC = 150
        FatturaPFDifferita = 151
        FatturaPFImmediata = 152
        FatturaRiepilogativa = 153
        FattureDifferiteAltroPaeseConDDTFornitori = 154
        FattureDifferiteAltroPaeseFornitori = 155
        FattureDifferiteAutoconsegnaConDdTFornitori = 156
        FattureDifferiteAutoconsegnaFornitori = 157
        FattureDifferiteConDdTFornitori = 158
        FattureDifferiteConsegnaDirettaConDDTFornitori = 159
        FattureDifferiteConsegnaDirettaFornitori = 160
        FattureDifferiteContoDepositoConDDTFornitori = 161
        FattureDifferiteContoDepositoFornitori = 162
        FattureDifferiteContoLavoroConDDTFornitori = 163
        FattureDifferiteContoLavoroFornitori = 164
        FattureDifferiteFornitori = FatturaDifferitaFornitore
        FattureDifferiteRiparazioneFornitori = 165
        FattureDifferiteRitiroMerceFornitori = 166
        FattureProfessionistiFornitori = FatturaProfessionistaFornitore
        NotaCreditoAcquisto = NotaCreditoFornitore
        NotaCreditoCliente = NotaCredito
        NotaDebitoCliente = NotaDebito
        NotaDebitoVenita = 167
        NotaDiAddebito = NotaDebito
        NotaDiAddebitoSuFatturaDiAcquistoDifferita = 168
        NotaDiCredito = NotaCredito
        NotaDiCreditoSuFatturaDiAcquistoDifferita = 169
        NotaDiCreditoSuFatturaDiVenditaDifferita = 170
        NotaDiCreditoSuFatturaPFDifferita = 171
        NoteCreditoFornitori = NotaCreditoFornitore
        NoteDebitoFornitori = NotaDebitoFornitore
        OfferteFornitori = PreventivoFornitore
        Ordine = OrdineCliente
        OrdineAFornitore = OrdineFornitore
        OrdineDaCliente = OrdineCliente
        OrdineInterno = 172
        OrdinePF = 173
        OrdiniFornitori = OrdineFornitore
        ParcellaAcquisto = FatturaProfessionistaFornitore
        PreventiviClienti = Preventivo
        PreventiviFornitori = PreventivoFornitore
        PreventivoCliente = Preventivo
        PreventivoF = PreventivoFornitore
        Proforma = FatturaProForma
        RapportiniDiProduzione = 174
        ReintegroMerce = ResoCliente
        ResoFornitore = ResoCliente
        RichiestaDiPreventivo = Preventivo
        SaldoDDT = 177
        ScaricoMerceSuCommessa = 178
        ScaricoPerConsumoInterno = 179
        ScaricoPerMaterialeDaDistruggere = 180
        ScaricoPerOmaggio = 181
        ScaricoPerPrelievoTemporaneo = 182
        ScaricoPerRotture = 183
        ScaricoTicket = 184
        ScontrinoFiscale = Scontrino
        TYTO = 185
        TrasferimentoProduzione = 186
        VerificaPiano612012 = 187
        ' Added for part 002 (additive): the names its files use for these values.
        Ncdd = DDT
        NotaCreditoAcconto = FatturaAcconto
        ' Added for part 002 (additive): the names its files use for these values.
        DDTFornitori = DDTFornitore
        FattureAccompagnatorieFornitori = FatturaAccompagnatoriaFornitore
  End Enum
End Namespace
#End Region

#Region "Inventari"

Namespace Inventari
  ''' <summary>
  ''' Identifica le modalità di Valorizzazione degli Inventari
  ''' </summary>
  Public Enum Valorizzazione
    ''' <summary>
    ''' Inventario con Costo Medio del periodo
    ''' </summary>
    CostoMedio = 1
    ''' <summary>
    ''' Inventario con il Costo Ultimo noto
    ''' </summary>
    CostoUltimo = 2
        ' Added for part 002 (additive): the names its files use for these values.
        MQInv = CostoUltimo
        MQP = CostoMedio
        Prezzo_di_acquisto_medio = CostoMedio
  End Enum
End Namespace
#End Region

#Region "Listini"
Namespace Listini
  ''' <summary>
  ''' Enumerazione delle tipologie di valorizzazioni approntate
  ''' </summary>
  Public Enum Tipo
    ''' <summary>
    ''' Listino di vendita
    ''' </summary>
    Vendite = 1
    ''' <summary>
    ''' Listino di acquisto
    ''' </summary>
    Acquisti = 2
        ' Added for part 002 (additive): the names its files use for these values.
        Acquisto = Acquisti
        Fornitore = Acquisti
        Fornitori = Acquisti
        Vendita = Vendite
  End Enum
  ''' <summary>
  ''' Enumerazione delle tipologie di calcolo dei prezzi
  ''' </summary>
  Public Enum CalcoloPrezzi
    ''' <summary>
    ''' Listino creato in modalità manuale
    ''' </summary>
    Manuale = 1
    ''' <summary>
    ''' Listino creato in automatico sul Costo Ultimo disponibile per lo specifico listino
    ''' </summary>
    CostoUltimoPerListino = 2
    ''' <summary>
    ''' Listino creato in automatico sul Costo Ultimo disponibile per ogni articolo
    ''' </summary>
    CostoUltimoPerArticolo = 3
    ''' <summary>
    ''' Listino creato in automatico sul Costo Medio di magazzino (per listino)
    ''' </summary>
    CostoMedioPerListino = 4
    ''' <summary>
    ''' Listino creato in automatico sul Costo Medio di magazzino (per articolo)
    ''' </summary>
    CostoMedioPerArticolo = 5
        ' Added for part 002 (additive): the names its files use for these values.
        CostoMedioArticolo = CostoMedioPerArticolo
        CostoMedioListino = CostoMedioPerListino
        CostoUltimoArticolo = CostoUltimoPerArticolo
        CostoUltimoListino = CostoUltimoPerListino
  End Enum
End Namespace
#End Region

#Region "Modello Contabile"
Namespace ModelliContabili
  ''' <summary>
  ''' Identifica il Segno di uno schema (Dare / Avere)
  ''' </summary>
  Public Enum Segno
    ''' <summary>
    ''' Segno Dare
    ''' </summary>
    Dare = 1
    ''' <summary>
    ''' Segno Avere
    ''' </summary>
    Avere = 2
  End Enum
  ''' <summary>
  ''' Identifica l'assoggettamento ad IVA
  ''' </summary>
  Public Enum TipoImporto
    ''' <summary>
    ''' Prende il totale IVA Inclusa
    ''' </summary>
    Totale = 1
    ''' <summary>
    ''' Prende il totale sola Imponibile
    ''' </summary>
    Imponibile = 2
    ''' <summary>
    ''' Prende il tatale della sola imposta
    ''' </summary>
    Imposta = 3
    ''' <summary>
    ''' ignora l'importo (immetterà zero senza calcoli)
    ''' </summary>
    Ignora = 4
    ''' <summary>
    ''' Prende il totale delle Spese
    ''' </summary>
    Spese = 5
    ''' <summary>
    ''' ImpostaDetraibile
    ''' </summary>
    ImpostaDetraibile = 6
    ''' <summary>
    ''' ImpostaIndetraibile
    ''' </summary>
    ImpostaIndetraibile = 7
    ''' <summary>
    ''' Contributo Enasarco
    ''' </summary>
    Enasarco = 8
    ''' <summary>
    ''' Ritenuta d'Acconto
    ''' </summary>
    RitenutadiAcconto = 9
    ''' <summary>
    ''' Abbuono
    ''' </summary>
    Abbuono = 10
        ' Added for part 002 (additive): the names its files use for these values.
        ImpostaDeducibile = ImpostaDetraibile
        ImpostaIndeducibile = ImpostaIndetraibile
        ImpostaTotale = Imposta
        Manuale = 100
        Ritenuta = RitenutadiAcconto
        TotaleGeneraleEsatto = Totale
  End Enum
  ''' <summary>
  ''' Enumerazione delle tipologie di Azioni da svolgere sulla corrispondente linea Clienti/Fornitori
  ''' </summary>
  Public Enum AzionePartita
    ''' <summary>
    ''' Predispone la linea per CHIUDERE una Partita di credito/debito
    ''' </summary>
    Chiude = 1
    ''' <summary>
    ''' Predispone una linea per APRIRE la Partita di credito/debito
    ''' </summary>
    Apre = 2
    ''' <summary>
    ''' Non svolge alcuna riga clienti
    ''' </summary>
    Ignora = 3
        ' Added for part 002 (additive): the names its files use for these values.
        Genera = Apre
        Nuova = Apre
  End Enum
End Namespace
#End Region

#Region "Modelli F24"

Namespace ModelliF24
  ''' <summary>
  ''' Tipo della Sezione Tributo del modello F24
  ''' </summary>
  Public Enum SezioneTributo
    ''' <summary>
    ''' Erario
    ''' </summary>
    Erario = 1
    ''' <summary>
    ''' Previdenza Sociale
    ''' </summary>
    INPS = 2
    ''' <summary>
    ''' Regioni
    ''' </summary>
    Regioni = 3
    ''' <summary>
    ''' Enti Locali
    ''' </summary>
    EntiLocali = 4
    ''' <summary>
    ''' Infortuni sul Lavoro
    ''' </summary>
    INAIL = 5
    ''' <summary>
    ''' Altri Enti o non definiti nei precedenti
    ''' </summary>
    Altri = 6
        ' Added for part 002 (additive): the names its files use for these values.
        Enti = EntiLocali
  End Enum

  ''' <summary>
  ''' Tipo di Pagamento F24 in accordo con la normativa fiscale
  ''' </summary>
  Public Enum Pagamento
    ''' <summary>
    ''' Utilizza Addebito su Conto Corrente
    ''' </summary>
    AddebitoCC = 1
    ''' <summary>
    ''' Utilizza un Assegno
    ''' </summary>
    Assegno = 2
    ''' <summary>
    ''' Altra modalità di pagamento
    ''' </summary>
    Altro = 3
  End Enum

  ''' <summary>
  ''' Tipo di Assegno F24 in accordo con la normativa fiscale
  ''' </summary>
  Public Enum Assegno
    ''' <summary>
    ''' Assegno Bancario
    ''' </summary>
    Bancario = 1
    ''' <summary>
    ''' Assegno Circolare
    ''' </summary>
    Circolare = 2
  End Enum
End Namespace

#End Region

#Region "Pagamenti"

Namespace Pagamenti
  ''' <summary>
  ''' Enumerazione delle possibili tipologie di primo periodo di calcolo delle date di una scadenza
  ''' </summary>
  Public Enum PeriodoPrimaRata
    ''' <summary>
    ''' Giorno della data del Documento 
    ''' </summary>
    DataDocumento = 1
    ''' <summary>
    ''' Fine del mese di riferimento del Documento
    ''' </summary>
    FineMese = 2
    ''' <summary>
    ''' Data indicata al momento dell'Inserimento
    ''' </summary>
    Indicata = 4
        ' Added for part 002 (additive): the names its files use for these values.
        DataInizioScadenze = Indicata
        FineMeseDataDocumento = FineMese
  End Enum
  ''' <summary>
  ''' Enumerazione delle possibili tipologie di prima rata da inserire
  ''' </summary>
  Public Enum PrimaRata
    ''' <summary>
    ''' Solo Imponibile
    ''' </summary>
    Normale = 1
    ''' <summary>
    ''' Somma di imponibile e imposta
    ''' </summary>
    ConIVA = 2
    ''' <summary>
    ''' Solo Imposta
    ''' </summary>
    SoloIVA = 3
    ''' <summary>
    ''' Somma di imponibile e spese
    ''' </summary>
    ConSpese = 4
        ' Added for part 002 (additive): the names its files use for these values.
        StessoImportoCostiInRate = Normale
        StessoImportoMenoCosti = ConIVA
        StessoImportoMenoCostiInPrimaRata = SoloIVA
        StessoImportoMenoSpeseTrasporto = ConSpese
  End Enum
End Namespace
#End Region

#Region "Piano dei Conti"

Namespace PianoDeiConti
  ''' <summary>
  ''' Tipologie di Sezione di appartenenza del Conto
  ''' </summary>
  Public Enum Sezione
    ''' <summary>
    ''' Sezione 1: Attività
    ''' </summary>
    Attività = 1
    ''' <summary>
    ''' Sezione 2: Passività
    ''' </summary>
    Passività = 2
    ''' <summary>
    ''' Sezione 3: Costi
    ''' </summary>
    Costi = 3
    ''' <summary>
    ''' Sezione 4: Ricavi
    ''' </summary>
    Ricavi = 4
    ''' <summary>
    ''' Sezione 5: Conto d'ordine
    ''' </summary>
    Ordine = 5
        ' Added for part 002 (additive): the names its files use for these values.
        Avere = Passività
        CostiESildo = Costi
        CostoRettificaRiduzione = Costi
        Credito = Attività
        Dare = Attività
        Debito = Passività
        Patrimoniale = Attività
        Utile = Ricavi
  End Enum
  ''' <summary>
  ''' Tipologie di Conto
  ''' </summary>
  Public Enum TipoConto
    ''' <summary>
    ''' Conto Contabile
    ''' </summary>
    Contabile = 1
    ''' <summary>
    ''' Conto di Partitario Clienti
    ''' </summary>
    PartitarioClienti = 2
    ''' <summary>
    ''' Conto di Partitario Fornitori
    ''' </summary>
    PartitarioFornitori = 3
    ''' <summary>
    ''' Conto di Fornitura Bancaria
    ''' </summary>
    Bancario = 4
        ' Added for part 002 (additive): the names its files use for these values.
        Acquisti = PartitarioFornitori
        Azienda = Bancario
        Banca = Bancario
        Cliente = PartitarioClienti
        ClienteAttivo = PartitarioClienti
        ClienteFornitore = PartitarioClienti
        Conto = Contabile
        Fornitore = PartitarioFornitori
        FornitoreAttivo = PartitarioFornitori
        Mastro = Bancario
        MastroCliente = PartitarioClienti
        MastroFornitore = PartitarioFornitori
        Ordinario = Contabile
        PC_Clienti = PartitarioClienti
        PC_Fornitori = PartitarioFornitori
        PianoDeiConti = Contabile
        RegFondiTes = Bancario
        Vendite = PartitarioClienti
  End Enum
End Namespace

#End Region

#Region "Preferenze"

Namespace Preferenze
  ''' <summary>
  ''' Enumerazione della tipologia di periodicità delle liquidazioni IVA
  ''' </summary>
  Public Enum PeriodicitàIVA
    ''' <summary>
    ''' Like almost every enumeration in this namespace, the values start at 1. A zero left in an
    ''' unassigned variable of this type therefore matches no member, and Enum.IsDefined returns
    ''' False for it.
    ''' </summary>
    Mensile = 1
    ''' <summary>
    ''' Only 1 and 2 are defined. Visual Basic accepts any other integer cast to this type without
    ''' error, and the result matches neither member.
    ''' </summary>
    Trimestrale = 2
  End Enum
  ''' <summary>
  ''' Enumerazione delle tipologie di Liquidazione IVA (per competenza o per cassa)
  ''' </summary>
  Public Enum LiquidazioneIVA
    Competenza = 1
    Cassa = 2
  End Enum
End Namespace

#End Region

#Region "Prima Nota"

Namespace PrimaNota
  ''' <summary>
  ''' Enumerazione delle tipologie di movimento di Prima Nota
  ''' </summary>
  Public Enum TipoNota
    ''' <summary>
    ''' Odd values are the incoming or positive kinds, and each following even value is the outgoing
    ''' or negative counterpart. The pairs are Entrata 1 with Uscita 2, GirocontoEntrata 3 with
    ''' GirocontoUscita 4, and SaldoInizialePositivo 5 with SaldoInizialeNegativo 6.
    ''' </summary>
    Entrata = 1
    Uscita = 2
    ''' <summary>
    ''' The Giroconto pair marks the two sides of a transfer between accounts, kept apart from the
    ''' plain Entrata and Uscita above.
    ''' </summary>
    GirocontoEntrata = 3
    GirocontoUscita = 4
    SaldoInizialePositivo = 5
    SaldoInizialeNegativo = 6
        ' Added for part 002 (additive): the names its files use for these values.
        GirocontoInEntrata = GirocontoEntrata
        GirocontoInUscita = GirocontoUscita
        SaldoFinale = SaldoInizialePositivo
        SaldoIniziale = SaldoInizialeNegativo
  End Enum
End Namespace

#End Region

#Region "Registrazioni Contabili"

Namespace RegistrazioniContabili
  ''' <summary>
  ''' Enumerazione delle tipologie di Operazioni
  ''' </summary>
  Public Enum Operazione
    ''' <summary>
    ''' Tipologia operativa Apertura Conti
    ''' </summary>
    Apertura = 1
    ''' <summary>
    ''' Tipologia operativa Chiusura Esercizio
    ''' </summary>
    Chiusura = 2
    ''' <summary>
    ''' Tipologia operativa Normale
    ''' </summary>
    Normale = 3
        ' Added for part 002 (additive): the names its files use for these values.
        Distinta_RiBa = Normale
        NoCosti = Normale
        OrdinariaAltresi = Normale
        PagamentoFornitore = Normale
        Riapertura = Apertura
  End Enum
  ''' <summary>
  ''' Enumerazione dei segni positivo/negativo
  ''' </summary>
  Public Enum SegnoIVA
    ''' <summary>
    ''' The members are +1 and -1 rather than the 1, 2 numbering used elsewhere in this file, so
    ''' CInt(segno) works directly as a multiplier. For example, an amount of 100 with Negativo
    ''' gives 100 * -1 = -100, and with Positivo it stays 100. Renumbering either member would lose
    ''' that property.
    ''' </summary>
    Positivo = 1
    ''' <summary>
    ''' No member is 0, so the default value of a SegnoIVA variable matches neither sign. Used as a
    ''' multiplier it turns any amount into 0.
    ''' </summary>
    Negativo = -1
        ' Added for part 002 (additive): the names its files use for these values.
        IVAInDetrazione = Positivo
        NonDefinito = 100
  End Enum
  ''' <summary>
  ''' Enumerazione delle tipologie di Registrazioni in Prima Nota
  ''' </summary>
  Public Enum Tipo
    ''' <summary>
    ''' The order here is the reverse of Documenti.Classe, where Vendite = 1 and Acquisti = 2.
    ''' CausaliMagazzino.Causale and Listini.Tipo differ as well: Causale puts Acquisto at 1, and
    ''' Listini.Tipo puts Vendite at 1. Converting between these enumerations through the integer
    ''' value swaps purchases and sales, so map them by name instead.
    ''' </summary>
    Acquisto = 1
    Vendita = 2
    ''' <summary>
    ''' Contabile has no counterpart in Documenti.Classe, which stops at 2. In
    ''' CausaliMagazzino.Causale the same value 3 means Movimento.
    ''' </summary>
    Contabile = 3
        ' Added for part 002 (additive): the names its files use for these values.
        ChiusuraGestione = Contabile
        FatturaVendita = Vendita
        Giroconto = Contabile
        Libera = Contabile
        Normale = Contabile
        Pagamento = Contabile
        RegistrazioneEconomicaIncrocio = Vendita
        RegistrazioneEconomicaSoloConto = Contabile
        RegistrazioneEconomicaSoloDocumento = Acquisto
        RegistrazionePartiteChiuse = Contabile
  End Enum
End Namespace

#End Region

#Region "Registri IVA"

Namespace RegistriIVA
  ''' <summary>
  ''' Identifica la Tipologia del Registro IVA
  ''' </summary>
  Public Enum Registro
    ''' <summary>
    ''' Registro IVA Vendite
    ''' </summary>
    Vendite = 1
    ''' <summary>
    ''' Registro IVA Vendite in Sospensione
    ''' </summary>
    VenditeSospensione = 2
    ''' <summary>
    ''' Registro IVA Acquisti
    ''' </summary>
    Acquisto = 3
    ''' <summary>
    ''' Registro IVA Acquisti in Sospensione
    ''' </summary>
    AcquistoSospensione = 4
    ''' <summary>
    ''' Registro IVA Corrispettivi
    ''' </summary>
    Corrispettivi = 5
        ' Added for part 002 (additive): the names its files use for these values.
        ACorrispettivi = Corrispettivi
        Acquisti = Acquisto
        Apertura = Acquisto
        IVANonInScadenza = Acquisto
        VCorrispettivi = Corrispettivi
  End Enum
End Namespace

#End Region

#Region "Scadenze"

Namespace Scadenze
  ''' <summary>
  ''' Enumerazione della tipologia del Documento di Scadenza
  ''' </summary>
  Public Enum Tipo
    ''' <summary>
    ''' Scadenza di Incasso da Cliente
    ''' </summary>
    IncassoCliente = 1
    ''' <summary>
    ''' Scadenza di Rimborso a Cliente
    ''' </summary>
    PagamentoCliente = 2
    ''' <summary>
    ''' Scadenza di Incasso da Fornitore
    ''' </summary>
    IncassoFornitore = 3
    ''' <summary>
    ''' Scadenza di Pagamento a Fornitore
    ''' </summary>
    PagamentoFornitore = 4
        ' Added for part 002 (additive): the names its files use for these values.
        AccontoAFornitore = IncassoFornitore
        AccreditoCliente = PagamentoCliente
        AddebitoFornitore = IncassoFornitore
        AltroFornitore = PagamentoCliente
        Attiva = IncassoCliente
        Cliente = IncassoCliente
        Fornitore = PagamentoFornitore
        Generica = IncassoCliente
        Incasso = IncassoCliente
        Pagamento = PagamentoFornitore
        Passiva = PagamentoFornitore
        PresoAReddito = IncassoFornitore
        RimborsoAPersona = PagamentoCliente
        ScadenzaClienteEmessa = IncassoCliente
        ScadenzaClienteEmessaRientro = PagamentoCliente
        ScadenzaFornitoreEmessa = PagamentoFornitore
        ScadenzaFornitoreEmessaRientro = IncassoFornitore
  End Enum
End Namespace

#End Region

#Region "Utenti"

Namespace Utenti
  ''' <summary>
  ''' This is the only enumeration here with a member at 0. The default value of a Livello variable
  ''' is therefore Admin, not User.
  ''' </summary>
  Public Enum Livello
    Admin = 0
    User = 1
        ' Added for part 002 (additive): the names its files use for these values.
        Amministratore = Admin
        NoAuth = Admin
        Sviluppo = Admin
  End Enum
End Namespace

#End Region

End Namespace
