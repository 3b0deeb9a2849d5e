' Written for part 002 from its callers (GridEXLayouts, Statistiche, the DataControls): the value lists its grids
' and filters name under Lanterex.Data. Each value is the one the database stores, as the enumerations of part 010
' (Lanterex.Enums) define it.
Namespace Data

    ''' <summary>
    ''' Each value is copied from Enums.Documenti.Stato at compile time. A stored state can
    ''' therefore be cast straight to this type. A Stato value not listed here still casts, but
    ''' matches no member and prints as its number.
    ''' </summary>
    Public Enum StatoDocumento
        Bozza = Enums.Documenti.Stato.Bozza
        Fatturata = Enums.Documenti.Stato.Fatturato
        Emesso = Enums.Documenti.Stato.Emesso
        Acconto_Scontato = Enums.Documenti.Stato.FatturaAccontoScontataInFattura
        Preventivo_Chiuso = Enums.Documenti.Stato.PreventivoChiuso
        Ordine_Evaso = Enums.Documenti.Stato.OrdineEvaso
        Ordine_Evaso_parzialmente = Enums.Documenti.Stato.OrdineParzialmenteEvaso
        Ordine_Annullato = Enums.Documenti.Stato.OrdineAnnullato
        Reso_Accreditato = Enums.Documenti.Stato.ResoAccreditato
        Non_Fatturare = Enums.Documenti.Stato.DDTNonFatturare
    End Enum

    ''' <summary>The states of a document by its kind.</summary>
    Public NotInheritable Class Stati
        ''' <summary>
        ''' The private constructor and NotInheritable leave Stati as a holder for nested enums: it
        ''' can be neither created nor derived from.
        ''' </summary>
        Private Sub New()
        End Sub

        ''' <summary>
        ''' This is a subset of Stato values under names of its own; only the integers have to agree
        ''' with the stored states.
        ''' </summary>
        Public Enum OrdineCliente
            Evaso = Enums.Documenti.Stato.OrdineEvaso
            Chiuso = Enums.Documenti.Stato.OrdineParzialmenteEvaso
            Annullato = Enums.Documenti.Stato.OrdineAnnullato
        End Enum
    End Class

    ''' <summary>
    ''' The values come from ModelliContabili.AzionePartita, so filters compare the same integers
    ''' the accounting models store.
    ''' </summary>
    Public Enum AzionePartita
        Chiude = Enums.ModelliContabili.AzionePartita.Chiude
        Apre = Enums.ModelliContabili.AzionePartita.Apre
        Ignora = Enums.ModelliContabili.AzionePartita.Ignora
    End Enum

    ''' <summary>Which price lists an article's default list applies to.</summary>
    Public Enum ContestoDefaultListino
        ''' <summary>
        ''' These are literal values with no Enums counterpart. The stored integer is the number
        ''' written here, so renumbering changes the meaning of existing rows.
        ''' </summary>
        Mai = 0
        Vendite = 1
        Acquisti = 2
        Sempre = 3
    End Enum

    ''' <summary>
    ''' Normale and the other three members carry the values of Articoli.Gestione's Standard,
    ''' SizesAndColors, SerialNumbers and Lots.
    ''' </summary>
    Public Enum GestioneVarianti
        Normale = Enums.Articoli.Gestione.Standard
        Taglie_Colori = Enums.Articoli.Gestione.SizesAndColors
        NumeriDiSerie = Enums.Articoli.Gestione.SerialNumbers
        Lotti = Enums.Articoli.Gestione.Lots
    End Enum

    ''' <summary>Who carries the goods of a transport document.</summary>
    Public Enum MezzoTrasporto
        ''' <summary>
        ''' Numbering starts at 1, so the default 0 of an unassigned MezzoTrasporto matches no
        ''' member.
        ''' </summary>
        Mittente = 1
        Destinatario = 2
        Vettore = 3
    End Enum

    ''' <summary>
    ''' DataIndicata takes the source's Indicata value: the name differs but the stored integer is
    ''' the same.
    ''' </summary>
    Public Enum PeriodoPrimaRata
        DataDocumento = Enums.Pagamenti.PeriodoPrimaRata.DataDocumento
        FineMese = Enums.Pagamenti.PeriodoPrimaRata.FineMese
        DataIndicata = Enums.Pagamenti.PeriodoPrimaRata.Indicata
    End Enum

    ''' <summary>
    ''' These values come from RegistrazioniContabili.SegnoIVA, a different enumeration from the one
    ''' SegnoPrimaNota uses.
    ''' </summary>
    Public Enum SegnoIva
        Positivo = Enums.RegistrazioniContabili.SegnoIVA.Positivo
        Negativo = Enums.RegistrazioniContabili.SegnoIVA.Negativo
    End Enum

    ''' <summary>
    ''' These values come from ModelliContabili.Segno, not from RegistrazioniContabili.
    ''' </summary>
    Public Enum SegnoPrimaNota
        Dare = Enums.ModelliContabili.Segno.Dare
        Avere = Enums.ModelliContabili.Segno.Avere
    End Enum

    Public Enum StatoDistintaEffetti
        Bozza = Enums.DistinteRiBa.Stato.Bozza
        Presentata = Enums.DistinteRiBa.Stato.Presentata
    End Enum

    Public Enum TipoAssegno
        Conto_Corrente = Enums.Assegni.Tipo.AssegnoContoCorrente
        Circolare = Enums.Assegni.Tipo.AssegnoCircolare
    End Enum

    ''' <summary>
    ''' Acquisto and Vendita are also the values Enums.Documenti.TipoCausale names Caricamento and
    ''' Scarico.
    ''' </summary>
    Public Enum TipoCausaleMagazzino
        Acquisto = Enums.CausaliMagazzino.Causale.Acquisto
        Vendita = Enums.CausaliMagazzino.Causale.Vendita
        Movimento = Enums.CausaliMagazzino.Causale.Movimento
        Produzione = Enums.CausaliMagazzino.Causale.Produzione
    End Enum

    ''' <summary>
    ''' Ten import kinds, each equal to its ModelliContabili.TipoImporto value. RitenutaAcconto
    ''' takes the source's RitenutadiAcconto.
    ''' </summary>
    Public Enum TipoImporto
        Totale = Enums.ModelliContabili.TipoImporto.Totale
        Imponibile = Enums.ModelliContabili.TipoImporto.Imponibile
        Imposta = Enums.ModelliContabili.TipoImporto.Imposta
        Ignora = Enums.ModelliContabili.TipoImporto.Ignora
        Spese = Enums.ModelliContabili.TipoImporto.Spese
        ImpostaDetraibile = Enums.ModelliContabili.TipoImporto.ImpostaDetraibile
        ImpostaIndetraibile = Enums.ModelliContabili.TipoImporto.ImpostaIndetraibile
        Enasarco = Enums.ModelliContabili.TipoImporto.Enasarco
        RitenutaAcconto = Enums.ModelliContabili.TipoImporto.RitenutadiAcconto
        Abbuono = Enums.ModelliContabili.TipoImporto.Abbuono
    End Enum

    Public Enum TipoInventario
        CostoMedio = Enums.Inventari.Valorizzazione.CostoMedio
        CostoUltimo = Enums.Inventari.Valorizzazione.CostoUltimo
    End Enum

    ''' <summary>
    ''' Conto_economico and Bilancio take the Economico and Patrimoniale values of Bilanci.Tipo.
    ''' </summary>
    Public Enum TipoModelloContabile
        Conto_economico = Enums.Bilanci.Tipo.Economico
        Bilancio = Enums.Bilanci.Tipo.Patrimoniale
    End Enum

    Public Enum TipoOperazione
        Apertura = Enums.RegistrazioniContabili.Operazione.Apertura
        Chiusura = Enums.RegistrazioniContabili.Operazione.Chiusura
        Normale = Enums.RegistrazioniContabili.Operazione.Normale
    End Enum

    ''' <summary>Who pays the carriage of a transport document.</summary>
    Public Enum TipoPorto
        ''' <summary>
        ''' As with MezzoTrasporto, numbering starts at 1, so 0 names no member.
        ''' </summary>
        Partenza = 1
        Arrivo = 2
        Arrivo_con_Addebito = 3
    End Enum

    ''' <summary>
    ''' Six kinds from PrimaNota.TipoNota. The giroconto and opening-balance kinds each come as a
    ''' pair.
    ''' </summary>
    Public Enum TipoPrimaNota
        Entrata = Enums.PrimaNota.TipoNota.Entrata
        Uscita = Enums.PrimaNota.TipoNota.Uscita
        Giroconto_in_Entrata = Enums.PrimaNota.TipoNota.GirocontoEntrata
        Giroconto_in_Uscita = Enums.PrimaNota.TipoNota.GirocontoUscita
        SaldoIniziale_Positivo = Enums.PrimaNota.TipoNota.SaldoInizialePositivo
        SaldoIniziale_Negativo = Enums.PrimaNota.TipoNota.SaldoInizialeNegativo
    End Enum

    ''' <summary>What the first installment of a payment carries.</summary>
    Public Enum TipoPrimaRata
        Normale = Enums.Pagamenti.PrimaRata.Normale
        ConIVA = Enums.Pagamenti.PrimaRata.ConIVA
        SoloIVA = Enums.Pagamenti.PrimaRata.SoloIVA
        ConSpese = Enums.Pagamenti.PrimaRata.ConSpese
        ''' <summary>
        ''' ConSpesePIVA and SoloSpesePIVA are plain numbers, not Enums.Pagamenti.PrimaRata members,
        ''' so they do not follow a change in that enumeration.
        ''' </summary>
        ConSpesePIVA = 5
        SoloSpesePIVA = 6
    End Enum

    Public Enum TipoRegistrazione
        Acquisto = Enums.RegistrazioniContabili.Tipo.Acquisto
        Vendita = Enums.RegistrazioniContabili.Tipo.Vendita
        Contabile = Enums.RegistrazioniContabili.Tipo.Contabile
    End Enum

    ''' <summary>
    ''' Acquisti maps to the source's singular Acquisto, and the InSospensione members map to the
    ''' Sospensione values.
    ''' </summary>
    Public Enum TipoRegistroIVA
        Vendite = Enums.RegistriIVA.Registro.Vendite
        VenditeInSospensione = Enums.RegistriIVA.Registro.VenditeSospensione
        Acquisti = Enums.RegistriIVA.Registro.Acquisto
        AcquistiInSospensione = Enums.RegistriIVA.Registro.AcquistoSospensione
        Corrispettivo = Enums.RegistriIVA.Registro.Corrispettivi
    End Enum

    ''' <summary>
    ''' Incasso and Pagamento each pair with Cliente and Fornitore, giving four Scadenze.Tipo
    ''' values.
    ''' </summary>
    Public Enum TipoScadenza
        Incasso_Cliente = Enums.Scadenze.Tipo.IncassoCliente
        Pagamento_Cliente = Enums.Scadenze.Tipo.PagamentoCliente
        Incasso_Fornitore = Enums.Scadenze.Tipo.IncassoFornitore
        Pagamento_Fornitore = Enums.Scadenze.Tipo.PagamentoFornitore
    End Enum

End Namespace

Namespace Statistiche

    ''' <summary>The document kinds the statistics filter on (Documenti.Tipo values).</summary>
    Friend Enum TipoDocumento
        ''' <summary>
        ''' Friend keeps these filter values inside this assembly. Each is a Documenti.Tipo value.
        ''' </summary>
        Fattura = Enums.Documenti.Tipo.FatturaAccompagnatoria
        FatturaImmediata = Enums.Documenti.Tipo.FatturaAccompagnatoria
        Professionisti = Enums.Documenti.Tipo.FatturaProfessionista
        ricevutaFiscale = Enums.Documenti.Tipo.RicevutaFiscale
        NotaDiCredito = Enums.Documenti.Tipo.NotaCredito
        NotaDiDebito = Enums.Documenti.Tipo.NotaDebito
        OrdineCliente = Enums.Documenti.Tipo.OrdineCliente
        OrdineFornitore = Enums.Documenti.Tipo.OrdineFornitore
        FatturaAcquisto = Enums.Documenti.Tipo.FatturaAccompagnatoriaFornitore
        FatturaProfessionistaAcquisto = Enums.Documenti.Tipo.FatturaProfessionistaFornitore
        NotaDiCreditoAcquisto = Enums.Documenti.Tipo.NotaCreditoFornitore
        NotaDiDebitoAcquisto = Enums.Documenti.Tipo.NotaDebitoFornitore
    End Enum

End Namespace

Namespace Forms.DataControls

    ''' <summary>The document kinds the list of clients and suppliers leaves out (Documenti.Tipo values).</summary>
    Friend Enum TipoDocumentoEnum
        ''' <summary>
        ''' These names differ from the Documenti.Tipo members they take; a comparison with a stored
        ''' Tipo only uses the integer.
        ''' </summary>
        ClientTransportDDT = Enums.Documenti.Tipo.DDT
        ClientOrderDoc = Enums.Documenti.Tipo.OrdineCliente
        ClientProposalDoc = Enums.Documenti.Tipo.Preventivo
        CashTicketDoc = Enums.Documenti.Tipo.Scontrino
        CashCreditDoc = Enums.Documenti.Tipo.NotaCredito
        SupplierTransportDDT = Enums.Documenti.Tipo.DDTFornitore
        ConsignmentDoc = Enums.Documenti.Tipo.OrdineFornitore
        ConsignmentCreditDoc = Enums.Documenti.Tipo.PreventivoFornitore
        SupplierCreditDoc = Enums.Documenti.Tipo.NotaCreditoFornitore
    End Enum

    Friend Enum ClasseDocumentoEnum
        ''' <summary>
        ''' Client is Classe.Vendite, the value FatturaElettronica.BuildHeader tests to choose the
        ''' sale header over the purchase one.
        ''' </summary>
        Client = Enums.Documenti.Classe.Vendite
        Supplier = Enums.Documenti.Classe.Acquisti
    End Enum

    Friend Enum StatoDocumentoEnum
        ''' <summary>
        ''' This is the only member: Archiviato is the Emesso state under the name these controls
        ''' use.
        ''' </summary>
        Archiviato = Enums.Documenti.Stato.Emesso
    End Enum

End Namespace
