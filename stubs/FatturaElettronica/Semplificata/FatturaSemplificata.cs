// Stands in for the FatturaElettronica library's FatturaSemplificata: a simplified invoice (FSM10) with
// its header (seller, buyer's identifiers) and bodies (general data, goods and services with their VAT).
using System;
using System.Collections.Generic;
using FatturaElettronica.Core;
using C = FatturaElettronica.Common;

namespace FatturaElettronica.Semplificata
{
    public class FatturaSemplificata : FatturaBase
    {
        public FatturaSemplificata()
        {
            FatturaElettronicaHeader = new FatturaElettronicaHeaderSemplificata();
            FatturaElettronicaBody = new List<FatturaElettronicaBodySemplificata>();
        }
        public FatturaElettronicaHeaderSemplificata FatturaElettronicaHeader { get; set; }
        public List<FatturaElettronicaBodySemplificata> FatturaElettronicaBody { get; set; }

        public override string GetFormatoTrasmissione() { return Defaults.FormatoTrasmissione.Semplificata; }

        protected override string RootNamespace { get { return Defaults.RootElement.NamespaceSemplificata; } }

        /// <summary>
        /// This stub checks only four things: the seller's VAT code, that the buyer has a VAT code
        /// or a fiscal code, that there is at least one body, and that each body has at least one
        /// goods or services line. The library's FatturaSemplificata runs its full validator over
        /// the header and the bodies, including the transmission data.
        /// </summary>
        public override Validation.ValidationResult Validate()
        {
            var r = new Validation.ValidationResult();
            var ced = FatturaElettronicaHeader.CedentePrestatore;
            if (string.IsNullOrEmpty(ced.IdFiscaleIVA.IdCodice)) r.Errors.Add(new Validation.ValidationFailure("CedentePrestatore.IdFiscaleIVA", "obbligatorio"));
            var id = FatturaElettronicaHeader.CessionarioCommittente.IdentificativiFiscali;
            if (string.IsNullOrEmpty(id.IdFiscaleIVA.IdCodice) && string.IsNullOrEmpty(id.CodiceFiscale))
                r.Errors.Add(new Validation.ValidationFailure("CessionarioCommittente.IdentificativiFiscali", "almeno uno tra IdFiscaleIVA e CodiceFiscale", "00417"));
            if (FatturaElettronicaBody.Count == 0) r.Errors.Add(new Validation.ValidationFailure("FatturaElettronicaBody", "almeno un corpo fattura"));
            foreach (var b in FatturaElettronicaBody)
                if (b.DatiBeniServizi.Count == 0) r.Errors.Add(new Validation.ValidationFailure("DatiBeniServizi", "almeno una riga"));
            return r;
        }
    }

    public class FatturaElettronicaHeaderSemplificata : BaseClassSerializable
    {
        public FatturaElettronicaHeaderSemplificata()
        {
            DatiTrasmissione = new DatiTrasmissioneSemplificata();
            CedentePrestatore = new CedentePrestatoreSemplificata();
            CessionarioCommittente = new CessionarioCommittenteSemplificata();
        }
        public DatiTrasmissioneSemplificata DatiTrasmissione { get; set; }
        public CedentePrestatoreSemplificata CedentePrestatore { get; set; }
        public CessionarioCommittenteSemplificata CessionarioCommittente { get; set; }
        public string SoggettoEmittente { get; set; }
    }

    public class DatiTrasmissioneSemplificata : BaseClassSerializable
    {
        public DatiTrasmissioneSemplificata() { IdTrasmittente = new C.IdFiscaleIVA(); }
        public C.IdFiscaleIVA IdTrasmittente { get; set; }
        public string ProgressivoInvio { get; set; }
        public string FormatoTrasmissione { get; set; }
        public string CodiceDestinatario { get; set; }
        public string PECDestinatario { get; set; }
    }

    public class CedentePrestatoreSemplificata : BaseClassSerializable
    {
        public CedentePrestatoreSemplificata()
        {
            IdFiscaleIVA = new C.IdFiscaleIVA();
            Sede = new C.Sede();
            StabileOrganizzazione = new C.Sede();
        }
        public C.IdFiscaleIVA IdFiscaleIVA { get; set; }
        public string CodiceFiscale { get; set; }
        public string Denominazione { get; set; }
        public string Nome { get; set; }
        public string Cognome { get; set; }
        public C.Sede Sede { get; set; }
        public C.Sede StabileOrganizzazione { get; set; }
        public string RegimeFiscale { get; set; }
    }

    public class CessionarioCommittenteSemplificata : BaseClassSerializable
    {
        public CessionarioCommittenteSemplificata()
        {
            IdentificativiFiscali = new IdentificativiFiscali();
            AltriDatiIdentificativi = new AltriDatiIdentificativi();
        }
        public IdentificativiFiscali IdentificativiFiscali { get; set; }
        public AltriDatiIdentificativi AltriDatiIdentificativi { get; set; }
    }

    public class IdentificativiFiscali : BaseClassSerializable
    {
        public IdentificativiFiscali() { IdFiscaleIVA = new C.IdFiscaleIVA(); }
        public C.IdFiscaleIVA IdFiscaleIVA { get; set; }
        public string CodiceFiscale { get; set; }
    }

    public class AltriDatiIdentificativi : BaseClassSerializable
    {
        public AltriDatiIdentificativi() { Sede = new C.Sede(); }
        public string Denominazione { get; set; }
        public string Nome { get; set; }
        public string Cognome { get; set; }
        public C.Sede Sede { get; set; }
    }

    public class FatturaElettronicaBodySemplificata : BaseClassSerializable
    {
        public FatturaElettronicaBodySemplificata()
        {
            DatiGenerali = new DatiGeneraliSemplificata();
            DatiBeniServizi = new List<DatiBeniServiziSemplificata>();
            Allegati = new List<C.Allegati>();
        }
        public DatiGeneraliSemplificata DatiGenerali { get; set; }
        public List<DatiBeniServiziSemplificata> DatiBeniServizi { get; set; }
        public List<C.Allegati> Allegati { get; set; }
    }

    public class DatiGeneraliSemplificata : BaseClassSerializable
    {
        public DatiGeneraliSemplificata() { DatiGeneraliDocumento = new DatiGeneraliDocumentoSemplificata(); }
        public DatiGeneraliDocumentoSemplificata DatiGeneraliDocumento { get; set; }
    }

    public class DatiGeneraliDocumentoSemplificata : BaseClassSerializable
    {
        /// <summary>TD07, TD08 or TD09.</summary>
        public string TipoDocumento { get; set; }
        public string Divisa { get; set; }
        public DateTime Data { get; set; }
        public string Numero { get; set; }
        public string BolloVirtuale { get; set; }
    }

    public class DatiBeniServiziSemplificata : BaseClassSerializable
    {
        public DatiBeniServiziSemplificata() { DatiIVA = new DatiIVA(); }
        public string Descrizione { get; set; }
        public decimal Importo { get; set; }
        public DatiIVA DatiIVA { get; set; }
        public string Natura { get; set; }
        public string RiferimentoNormativo { get; set; }
    }

    public class DatiIVA : BaseClassSerializable
    {
        public decimal? Imposta { get; set; }
        public decimal? Aliquota { get; set; }
    }
}
