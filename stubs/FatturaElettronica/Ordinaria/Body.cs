// Stands in for the FatturaElettronica library's FatturaElettronicaBody of an ordinary invoice
// (FatturaPA 1.2): general data, goods and services, payment data and attachments.
using System;
using System.Collections.Generic;
using FatturaElettronica.Core;
using C = FatturaElettronica.Common;
using DG = FatturaElettronica.Ordinaria.FatturaElettronicaBody.DatiGenerali;
using DBS = FatturaElettronica.Ordinaria.FatturaElettronicaBody.DatiBeniServizi;
using DP = FatturaElettronica.Ordinaria.FatturaElettronicaBody.DatiPagamento;

namespace FatturaElettronica.Ordinaria.FatturaElettronicaBody
{
    public class FatturaElettronicaBody : BaseClassSerializable
    {
        public FatturaElettronicaBody()
        {
            DatiGenerali = new DG.DatiGenerali();
            DatiBeniServizi = new DBS.DatiBeniServizi();
            DatiVeicoli = new DatiVeicoli();
            DatiPagamento = new List<DP.DatiPagamento>();
            Allegati = new List<C.Allegati>();
        }
        public DG.DatiGenerali DatiGenerali { get; set; }
        public DBS.DatiBeniServizi DatiBeniServizi { get; set; }
        public DatiVeicoli DatiVeicoli { get; set; }
        public List<DP.DatiPagamento> DatiPagamento { get; set; }
        public List<C.Allegati> Allegati { get; set; }
    }

    public class DatiVeicoli : BaseClassSerializable
    {
        public DateTime? Data { get; set; }
        public string TotalePercorso { get; set; }
    }
}

namespace FatturaElettronica.Ordinaria.FatturaElettronicaBody.DatiGenerali
{
    public class DatiGenerali : BaseClassSerializable
    {
        public DatiGenerali()
        {
            DatiGeneraliDocumento = new DatiGeneraliDocumento();
            DatiOrdineAcquisto = new List<DatiOrdineAcquisto>();
            DatiContratto = new List<DatiContratto>();
            DatiConvenzione = new List<DatiConvenzione>();
            DatiRicezione = new List<DatiRicezione>();
            DatiFattureCollegate = new List<DatiFattureCollegate>();
            DatiSAL = new List<DatiSAL>();
            DatiDDT = new List<DatiDDT>();
            DatiTrasporto = new DatiTrasporto();
            FatturaPrincipale = new FatturaPrincipale();
        }
        public DatiGeneraliDocumento DatiGeneraliDocumento { get; set; }
        public List<DatiOrdineAcquisto> DatiOrdineAcquisto { get; set; }
        public List<DatiContratto> DatiContratto { get; set; }
        public List<DatiConvenzione> DatiConvenzione { get; set; }
        public List<DatiRicezione> DatiRicezione { get; set; }
        public List<DatiFattureCollegate> DatiFattureCollegate { get; set; }
        public List<DatiSAL> DatiSAL { get; set; }
        public List<DatiDDT> DatiDDT { get; set; }
        public DatiTrasporto DatiTrasporto { get; set; }
        public FatturaPrincipale FatturaPrincipale { get; set; }
    }

    public class DatiGeneraliDocumento : BaseClassSerializable
    {
        public DatiGeneraliDocumento()
        {
            DatiRitenuta = new List<DatiRitenuta>();
            DatiBollo = new DatiBollo();
            DatiCassaPrevidenziale = new List<DatiCassaPrevidenziale>();
            ScontoMaggiorazione = new List<C.ScontoMaggiorazione>();
            Causale = new List<string>();
        }
        /// <summary>TD01 (invoice) ... TD28.</summary>
        public string TipoDocumento { get; set; }
        public string Divisa { get; set; }
        public DateTime Data { get; set; }
        public string Numero { get; set; }
        public List<DatiRitenuta> DatiRitenuta { get; set; }
        public DatiBollo DatiBollo { get; set; }
        public List<DatiCassaPrevidenziale> DatiCassaPrevidenziale { get; set; }
        public List<C.ScontoMaggiorazione> ScontoMaggiorazione { get; set; }
        public decimal? ImportoTotaleDocumento { get; set; }
        public decimal? Arrotondamento { get; set; }
        public List<string> Causale { get; set; }
        public string Art73 { get; set; }
    }

    public class DatiRitenuta : BaseClassSerializable
    {
        /// <summary>RT01 (persons), RT02 (companies), RT04 (ENASARCO) ...</summary>
        public string TipoRitenuta { get; set; }
        public decimal ImportoRitenuta { get; set; }
        public decimal AliquotaRitenuta { get; set; }
        public string CausalePagamento { get; set; }
    }

    public class DatiBollo : BaseClassSerializable
    {
        public string BolloVirtuale { get; set; }
        public decimal? ImportoBollo { get; set; }
    }

    public class DatiCassaPrevidenziale : BaseClassSerializable
    {
        /// <summary>TC01 ... TC22.</summary>
        public string TipoCassa { get; set; }
        public decimal AlCassa { get; set; }
        public decimal ImportoContributoCassa { get; set; }
        public decimal? ImponibileCassa { get; set; }
        public decimal AliquotaIVA { get; set; }
        public string Ritenuta { get; set; }
        public string Natura { get; set; }
        public string RiferimentoAmministrazione { get; set; }
    }

    public class DatiOrdineAcquisto : C.DatiDocumento { }
    public class DatiContratto : C.DatiDocumento { }
    public class DatiConvenzione : C.DatiDocumento { }
    public class DatiRicezione : C.DatiDocumento { }
    public class DatiFattureCollegate : C.DatiDocumento { }

    public class DatiSAL : BaseClassSerializable
    {
        public int RiferimentoFase { get; set; }
    }

    public class DatiDDT : BaseClassSerializable
    {
        public DatiDDT() { RiferimentoNumeroLinea = new List<int>(); }
        public string NumeroDDT { get; set; }
        public DateTime DataDDT { get; set; }
        public List<int> RiferimentoNumeroLinea { get; set; }
    }

    public class DatiTrasporto : BaseClassSerializable
    {
        public DatiTrasporto()
        {
            DatiAnagraficiVettore = new DatiAnagraficiVettore();
            IndirizzoResa = new C.Sede();
        }
        public DatiAnagraficiVettore DatiAnagraficiVettore { get; set; }
        public string MezzoTrasporto { get; set; }
        public string CausaleTrasporto { get; set; }
        public int? NumeroColli { get; set; }
        public string Descrizione { get; set; }
        public string UnitaMisuraPeso { get; set; }
        public decimal? PesoLordo { get; set; }
        public decimal? PesoNetto { get; set; }
        [DateTimeValue]
        public DateTime? DataOraRitiro { get; set; }
        public DateTime? DataInizioTrasporto { get; set; }
        public string TipoResa { get; set; }
        public C.Sede IndirizzoResa { get; set; }
        [DateTimeValue]
        public DateTime? DataOraConsegna { get; set; }
    }

    public class DatiAnagraficiVettore : C.DatiAnagrafici
    {
        public string NumeroLicenzaGuida { get; set; }
    }

    public class FatturaPrincipale : BaseClassSerializable
    {
        public string NumeroFatturaPrincipale { get; set; }
        public DateTime? DataFatturaPrincipale { get; set; }
    }
}

namespace FatturaElettronica.Ordinaria.FatturaElettronicaBody.DatiBeniServizi
{
    public class DatiBeniServizi : BaseClassSerializable
    {
        public DatiBeniServizi()
        {
            DettaglioLinee = new List<DettaglioLinee>();
            DatiRiepilogo = new List<DatiRiepilogo>();
        }
        public List<DettaglioLinee> DettaglioLinee { get; set; }
        public List<DatiRiepilogo> DatiRiepilogo { get; set; }
    }

    public class DettaglioLinee : BaseClassSerializable
    {
        public DettaglioLinee()
        {
            CodiceArticolo = new List<CodiceArticolo>();
            ScontoMaggiorazione = new List<C.ScontoMaggiorazione>();
            AltriDatiGestionali = new List<AltriDatiGestionali>();
        }
        public int NumeroLinea { get; set; }
        /// <summary>SC, PR, AB or AC.</summary>
        public string TipoCessionePrestazione { get; set; }
        public List<CodiceArticolo> CodiceArticolo { get; set; }
        public string Descrizione { get; set; }
        [Decimals8]
        public decimal? Quantita { get; set; }
        public string UnitaMisura { get; set; }
        public DateTime? DataInizioPeriodo { get; set; }
        public DateTime? DataFinePeriodo { get; set; }
        [Decimals8]
        public decimal PrezzoUnitario { get; set; }
        public List<C.ScontoMaggiorazione> ScontoMaggiorazione { get; set; }
        [Decimals8]
        public decimal PrezzoTotale { get; set; }
        public decimal AliquotaIVA { get; set; }
        public string Ritenuta { get; set; }
        public string Natura { get; set; }
        public string RiferimentoAmministrazione { get; set; }
        public List<AltriDatiGestionali> AltriDatiGestionali { get; set; }
    }

    public class CodiceArticolo : BaseClassSerializable
    {
        public string CodiceTipo { get; set; }
        public string CodiceValore { get; set; }
    }

    public class AltriDatiGestionali : BaseClassSerializable
    {
        public string TipoDato { get; set; }
        public string RiferimentoTesto { get; set; }
        [Decimals8]
        public decimal? RiferimentoNumero { get; set; }
        public DateTime? RiferimentoData { get; set; }
    }

    public class DatiRiepilogo : BaseClassSerializable
    {
        public decimal AliquotaIVA { get; set; }
        public string Natura { get; set; }
        [Optional]
        public decimal SpeseAccessorie { get; set; }
        public decimal? Arrotondamento { get; set; }
        public decimal ImponibileImporto { get; set; }
        public decimal Imposta { get; set; }
        /// <summary>I (immediate), D (deferred) or S (split payment).</summary>
        public string EsigibilitaIVA { get; set; }
        public string RiferimentoNormativo { get; set; }
    }
}

namespace FatturaElettronica.Ordinaria.FatturaElettronicaBody.DatiPagamento
{
    public class DatiPagamento : BaseClassSerializable
    {
        public DatiPagamento() { DettaglioPagamento = new List<DettaglioPagamento>(); }
        /// <summary>TP01 (instalments), TP02 (single payment), TP03 (advance).</summary>
        public string CondizioniPagamento { get; set; }
        public List<DettaglioPagamento> DettaglioPagamento { get; set; }
    }

    public class DettaglioPagamento : BaseClassSerializable
    {
        public string Beneficiario { get; set; }
        /// <summary>MP01 (cash) ... MP23.</summary>
        public string ModalitaPagamento { get; set; }
        public DateTime? DataRiferimentoTerminiPagamento { get; set; }
        public int? GiorniTerminiPagamento { get; set; }
        public DateTime? DataScadenzaPagamento { get; set; }
        public decimal ImportoPagamento { get; set; }
        public string IstitutoFinanziario { get; set; }
        public string IBAN { get; set; }
        public string ABI { get; set; }
        public string CAB { get; set; }
        public string BIC { get; set; }
        public string CodicePagamento { get; set; }
    }
}
