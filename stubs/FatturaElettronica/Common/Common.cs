// Stands in for the FatturaElettronica library's shared elements (FatturaElettronica.Common): fiscal ids,
// personal data, addresses, discounts, attachments and document references of the FatturaPA format.
using System;
using System.Collections.Generic;
using FatturaElettronica.Core;

namespace FatturaElettronica.Common
{
    public class IdFiscaleIVA : BaseClassSerializable
    {
        public string IdPaese { get; set; }
        public string IdCodice { get; set; }
        public override string ToString() { return (IdPaese ?? "") + (IdCodice ?? ""); }
    }

    public class Anagrafica : BaseClassSerializable
    {
        public string Denominazione { get; set; }
        public string Nome { get; set; }
        public string Cognome { get; set; }
        public string Titolo { get; set; }
        public string CodEORI { get; set; }

        /// <summary>"Cognome Nome" of a person (either part may be missing).</summary>
        [NotXml]
        public string CognomeNome
        {
            get { return string.Join(" ", new[] { Cognome, Nome }).Trim(); }
        }
    }

    /// <summary>IdFiscaleIVA, CodiceFiscale and Anagrafica, as every party of the header has them.</summary>
    public class DatiAnagrafici : BaseClassSerializable
    {
        public DatiAnagrafici()
        {
            IdFiscaleIVA = new IdFiscaleIVA();
            Anagrafica = new Anagrafica();
        }
        public IdFiscaleIVA IdFiscaleIVA { get; set; }
        public string CodiceFiscale { get; set; }
        public Anagrafica Anagrafica { get; set; }
    }

    /// <summary>An address (Sede, StabileOrganizzazione, IndirizzoResa).</summary>
    public class Sede : BaseClassSerializable
    {
        public string Indirizzo { get; set; }
        public string NumeroCivico { get; set; }
        public string CAP { get; set; }
        public string Comune { get; set; }
        public string Provincia { get; set; }
        public string Nazione { get; set; }
    }

    public class ScontoMaggiorazione : BaseClassSerializable
    {
        /// <summary>SC (discount) or MG (surcharge).</summary>
        public string Tipo { get; set; }
        public decimal? Percentuale { get; set; }
        [Decimals8]
        public decimal? Importo { get; set; }
    }

    public class Allegati : BaseClassSerializable
    {
        public string NomeAttachment { get; set; }
        public string AlgoritmoCompressione { get; set; }
        public string FormatoAttachment { get; set; }
        public string DescrizioneAttachment { get; set; }
        public byte[] Attachment { get; set; }
    }

    /// <summary>A referenced document: order, contract, agreement, receipt or linked invoice.</summary>
    public class DatiDocumento : BaseClassSerializable
    {
        public DatiDocumento() { RiferimentoNumeroLinea = new List<int>(); }
        public List<int> RiferimentoNumeroLinea { get; set; }
        public string IdDocumento { get; set; }
        public DateTime? Data { get; set; }
        public string NumItem { get; set; }
        public string CodiceCommessaConvenzione { get; set; }
        public string CodiceCUP { get; set; }
        public string CodiceCIG { get; set; }
    }
}
