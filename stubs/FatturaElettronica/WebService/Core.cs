// Stands in for the FatturaElettronica library's exchange-service types (FatturaElettronica.WebService.Core)
// and the document states the program shows (FatturaElettronica.StatoSdi): what the exchange service
// answers about an uploaded invoice and what it hands back from its inbox.
using System;
using System.Collections.Generic;

namespace FatturaElettronica
{
    /// <summary>State of a document at the exchange service, as stored in the document's StatoSdi.</summary>
    public enum StatoSdi
    {
        PresoInCarico = 1,
        Inviato = 2,
        ServizioNonDisponibile = 3,
        UtenteNonAbilitato = 4,
        Consegnato = 5,
        NonConsegnato = 6,
        Scartato = 7,
        AccettatoDalDestinatario = 8,
        RifiutatoDalDestinatario = 9,
        ImpossibilitaDiRecapito = 10,
        DecorrenzaTermini = 11
    }
}

namespace FatturaElettronica.WebService.Core
{
    /// <summary>The exchange service's states; the values are those of StatoSdi.</summary>
    public enum SdiResultStatus
    {
        PresoInCarico = 1,
        Inviato = 2,
        ServizioNonDisponibile = 3,
        UtenteNonAbilitato = 4,
        Consegnato = 5,
        ImpossibilitàRecapito = 6,
        Scartato = 7,
        Cconsegnato = 8,
        RifiutatoDestinatario = 9,
        Irrecapitabile = 10,
        AttendeDecorrenzaTermini = 11
    }

    /// <summary>One invoice (body) of a transmitted file: the sender's reference (the document id) and its date and number.</summary>
    public class DatiFattura
    {
        public DatiFattura() { RiferimentoEmittente = -1; }
        public int RiferimentoEmittente { get; set; }
        public DateTime Data { get; set; }
        public string Numero { get; set; }
    }

    /// <summary>One step in the life of a transmitted file.</summary>
    public class SdiResultDetail
    {
        public SdiResultDetail() { Errori = new List<string>(); }
        public DateTime DataOraAggiornamento { get; set; }
        public SdiResultStatus Status { get; set; }
        public string Descrizione { get; set; }
        public List<string> Errori { get; set; }
    }

    /// <summary>A transmitted file at the exchange service, its invoices and its history of states.</summary>
    public class SdiResult
    {
        public SdiResult()
        {
            DatiFattura = new List<DatiFattura>();
            History = new List<SdiResultDetail>();
        }
        public string IdentificativoSdi { get; set; }
        public string NomeFile { get; set; }
        public DateTime DataOraAggiornamento { get; set; }
        public List<DatiFattura> DatiFattura { get; set; }
        public List<SdiResultDetail> History { get; set; }

        /// <summary>The last state, or null without history.</summary>
        public SdiResultDetail Ultimo { get { return History.Count == 0 ? null : History[History.Count - 1]; } }
    }

    /// <summary>A supplier's invoice file received by the exchange service for the company.</summary>
    public class SdiDocument
    {
        public string IdentificativoSdi { get; set; }
        public string NomeFile { get; set; }
        public DateTime DataOraRicezione { get; set; }
        public byte[] Contenuto { get; set; }
    }
}
