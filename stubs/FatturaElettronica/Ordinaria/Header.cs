// Stands in for the FatturaElettronica library's FatturaElettronicaHeader of an ordinary invoice
// (FatturaPA 1.2): transmission data, seller, seller's tax representative, buyer and third party.
using System;
using FatturaElettronica.Core;
using C = FatturaElettronica.Common;

namespace FatturaElettronica.Ordinaria.FatturaElettronicaHeader
{
    public class FatturaElettronicaHeader : BaseClassSerializable
    {
        public FatturaElettronicaHeader()
        {
            DatiTrasmissione = new global::FatturaElettronica.Ordinaria.FatturaElettronicaHeader.DatiTrasmissione.DatiTrasmissione();
            CedentePrestatore = new global::FatturaElettronica.Ordinaria.FatturaElettronicaHeader.CedentePrestatore.CedentePrestatore();
            Rappresentante = new RappresentanteFiscale();
            CessionarioCommittente = new global::FatturaElettronica.Ordinaria.FatturaElettronicaHeader.CessionarioCommittente.CessionarioCommittente();
            TerzoIntermediarioOSoggettoEmittente = new TerzoIntermediarioOSoggettoEmittente();
        }
        public global::FatturaElettronica.Ordinaria.FatturaElettronicaHeader.DatiTrasmissione.DatiTrasmissione DatiTrasmissione { get; set; }
        public global::FatturaElettronica.Ordinaria.FatturaElettronicaHeader.CedentePrestatore.CedentePrestatore CedentePrestatore { get; set; }
        [XmlName("RappresentanteFiscale")]
        public RappresentanteFiscale Rappresentante { get; set; }
        public global::FatturaElettronica.Ordinaria.FatturaElettronicaHeader.CessionarioCommittente.CessionarioCommittente CessionarioCommittente { get; set; }
        public TerzoIntermediarioOSoggettoEmittente TerzoIntermediarioOSoggettoEmittente { get; set; }
        /// <summary>CC (buyer) or TZ (third party) when the invoice is issued by someone else.</summary>
        public string SoggettoEmittente { get; set; }
    }

    /// <summary>The seller's tax representative.</summary>
    public class RappresentanteFiscale : BaseClassSerializable
    {
        public RappresentanteFiscale() { DatiAnagrafici = new C.DatiAnagrafici(); }
        public C.DatiAnagrafici DatiAnagrafici { get; set; }
    }

    public class TerzoIntermediarioOSoggettoEmittente : BaseClassSerializable
    {
        public TerzoIntermediarioOSoggettoEmittente() { DatiAnagrafici = new C.DatiAnagrafici(); }
        public C.DatiAnagrafici DatiAnagrafici { get; set; }
    }
}

namespace FatturaElettronica.Ordinaria.FatturaElettronicaHeader.DatiTrasmissione
{
    public class DatiTrasmissione : BaseClassSerializable
    {
        public DatiTrasmissione()
        {
            IdTrasmittente = new C.IdFiscaleIVA();
            ContattiTrasmittente = new ContattiTrasmittente();
        }
        public C.IdFiscaleIVA IdTrasmittente { get; set; }
        public string ProgressivoInvio { get; set; }
        /// <summary>FPA12 (public administration) or FPR12 (private parties).</summary>
        public string FormatoTrasmissione { get; set; }
        public string CodiceDestinatario { get; set; }
        public ContattiTrasmittente ContattiTrasmittente { get; set; }
        public string PECDestinatario { get; set; }
    }

    public class ContattiTrasmittente : BaseClassSerializable
    {
        public string Telefono { get; set; }
        public string Email { get; set; }
    }
}

namespace FatturaElettronica.Ordinaria.FatturaElettronicaHeader.CedentePrestatore
{
    public class CedentePrestatore : BaseClassSerializable
    {
        public CedentePrestatore()
        {
            DatiAnagrafici = new DatiAnagraficiCedentePrestatore();
            Sede = new SedeCedentePrestatore();
            StabileOrganizzazione = new C.Sede();
            IscrizioneREA = new IscrizioneREA();
            Contatti = new Contatti();
        }
        public DatiAnagraficiCedentePrestatore DatiAnagrafici { get; set; }
        public SedeCedentePrestatore Sede { get; set; }
        public C.Sede StabileOrganizzazione { get; set; }
        public IscrizioneREA IscrizioneREA { get; set; }
        public Contatti Contatti { get; set; }
        public string RiferimentoAmministrazione { get; set; }
    }

    public class DatiAnagraficiCedentePrestatore : C.DatiAnagrafici
    {
        public string AlboProfessionale { get; set; }
        public string ProvinciaAlbo { get; set; }
        public string NumeroIscrizioneAlbo { get; set; }
        public DateTime? DataIscrizioneAlbo { get; set; }
        /// <summary>RF01 (ordinary) to RF19.</summary>
        public string RegimeFiscale { get; set; }
    }

    public class SedeCedentePrestatore : C.Sede { }

    public class IscrizioneREA : BaseClassSerializable
    {
        public string Ufficio { get; set; }
        public string NumeroREA { get; set; }
        public decimal? CapitaleSociale { get; set; }
        /// <summary>SU (one partner) or SM (several).</summary>
        public string SocioUnico { get; set; }
        /// <summary>LS (in liquidation) or LN (not).</summary>
        public string StatoLiquidazione { get; set; }
    }

    public class Contatti : BaseClassSerializable
    {
        public string Telefono { get; set; }
        public string Fax { get; set; }
        public string Email { get; set; }
    }
}

namespace FatturaElettronica.Ordinaria.FatturaElettronicaHeader.CessionarioCommittente
{
    public class CessionarioCommittente : BaseClassSerializable
    {
        public CessionarioCommittente()
        {
            DatiAnagrafici = new DatiAnagraficiCessionarioCommittente();
            Sede = new SedeCessionarioCommittente();
            StabileOrganizzazione = new C.Sede();
            RappresentanteFiscale = new RappresentanteFiscaleCessionarioCommittente();
        }
        public DatiAnagraficiCessionarioCommittente DatiAnagrafici { get; set; }
        public SedeCessionarioCommittente Sede { get; set; }
        public C.Sede StabileOrganizzazione { get; set; }
        public RappresentanteFiscaleCessionarioCommittente RappresentanteFiscale { get; set; }
    }

    public class DatiAnagraficiCessionarioCommittente : C.DatiAnagrafici { }

    public class SedeCessionarioCommittente : C.Sede { }

    public class RappresentanteFiscaleCessionarioCommittente : BaseClassSerializable
    {
        public RappresentanteFiscaleCessionarioCommittente() { IdFiscaleIVA = new C.IdFiscaleIVA(); }
        public C.IdFiscaleIVA IdFiscaleIVA { get; set; }
        public string Denominazione { get; set; }
        public string Nome { get; set; }
        public string Cognome { get; set; }
    }
}
