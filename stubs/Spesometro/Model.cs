// Stands in for the Spesometro library's object model: the invoice data communication (DatiFattura,
// version DAT20) with the issued invoices (DTE) and the received ones (DTR), element names as the public
// format names them.
using System;
using System.Collections.Generic;
using System.Xml;
using Spesometro.Common;

namespace Spesometro
{
    public class Spesometro
    {
        public const string Namespace = "http://ivaservizi.agenziaentrate.gov.it/docs/xsd/fatture/v2.0";
        public const string Versione = "DAT20";

        public Spesometro()
        {
            FattureEmesse = new global::Spesometro.FattureEmesse.FattureEmesse();
            FattureRicevute = new global::Spesometro.FattureRicevute.FattureRicevute();
        }

        /// <summary>Issued invoices (DTE).</summary>
        public global::Spesometro.FattureEmesse.FattureEmesse FattureEmesse { get; set; }
        /// <summary>Received invoices (DTR).</summary>
        public global::Spesometro.FattureRicevute.FattureRicevute FattureRicevute { get; set; }

        /// <summary>Writes the DatiFattura document: DTE when there are issued invoices, DTR when there are received ones.</summary>
        public void WriteXml(XmlWriter w)
        {
            w.WriteStartDocument();
            w.WriteStartElement("ns2", "DatiFattura", Namespace);
            w.WriteAttributeString("versione", Versione);
            if (FattureEmesse.CessionarioCommittente.Count > 0 || FattureRicevute.CedentePrestatore.Count == 0)
            {
                w.WriteStartElement("DTE");
                FattureEmesse.WriteXml(w);
                w.WriteEndElement();
            }
            if (FattureRicevute.CedentePrestatore.Count > 0)
            {
                w.WriteStartElement("DTR");
                FattureRicevute.WriteXml(w);
                w.WriteEndElement();
            }
            w.WriteEndElement();
            w.WriteEndDocument();
        }

        public void ReadXml(XmlReader r)
        {
            r.MoveToContent();
            if (r.LocalName != "DatiFattura")
                throw new XmlException(string.Format("Elemento radice '{0}' non valido: atteso DatiFattura.", r.LocalName));
            if (r.IsEmptyElement) { r.Read(); return; }
            r.ReadStartElement();
            while (true)
            {
                r.MoveToContent();
                if (r.NodeType == XmlNodeType.EndElement || r.NodeType == XmlNodeType.None) break;
                if (r.NodeType != XmlNodeType.Element) { r.Read(); continue; }
                if (r.LocalName == "DTE") FattureEmesse.ReadXml(r);
                else if (r.LocalName == "DTR") FattureRicevute.ReadXml(r);
                else r.Skip();
            }
        }
    }
}

namespace Spesometro.Common
{
    public class IdFiscaleIVA : XmlElementBase
    {
        public string IdPaese { get; set; }
        public string IdCodice { get; set; }
    }

    public class IdentificativiFiscali : XmlElementBase
    {
        public IdentificativiFiscali() { IdFiscaleIVA = new IdFiscaleIVA(); }
        public IdFiscaleIVA IdFiscaleIVA { get; set; }
        public string CodiceFiscale { get; set; }
    }

    public class Sede : XmlElementBase
    {
        public string Indirizzo { get; set; }
        public string NumeroCivico { get; set; }
        public string CAP { get; set; }
        public string Comune { get; set; }
        public string Provincia { get; set; }
        public string Nazione { get; set; }
    }

    public class RappresentanteFiscale : XmlElementBase
    {
        public RappresentanteFiscale() { IdFiscaleIVA = new IdFiscaleIVA(); }
        public IdFiscaleIVA IdFiscaleIVA { get; set; }
        public string Denominazione { get; set; }
        public string Nome { get; set; }
        public string Cognome { get; set; }
    }

    public class AltriDatiIdentificativi : XmlElementBase
    {
        public AltriDatiIdentificativi()
        {
            Sede = new Sede();
            StabileOrganizzazione = new Sede();
            RappresentanteFiscale = new RappresentanteFiscale();
        }
        public string Denominazione { get; set; }
        public string Nome { get; set; }
        public string Cognome { get; set; }
        public Sede Sede { get; set; }
        public Sede StabileOrganizzazione { get; set; }
        public RappresentanteFiscale RappresentanteFiscale { get; set; }
    }

    public class DatiGenerali : XmlElementBase
    {
        /// <summary>TD01 invoice, TD04 credit note, TD05 debit note ...</summary>
        public string TipoDocumento { get; set; }
        public DateTime Data { get; set; }
        public string Numero { get; set; }
    }

    public class DatiIVA : XmlElementBase
    {
        public decimal Imposta { get; set; }
        public decimal Aliquota { get; set; }
    }

    public class DatiRiepilogo : XmlElementBase
    {
        public DatiRiepilogo() { DatiIVA = new DatiIVA(); }
        public decimal ImponibileImporto { get; set; }
        [Always]
        public DatiIVA DatiIVA { get; set; }
        public string Natura { get; set; }
        public decimal? Detraibile { get; set; }
        public decimal? Deducibile { get; set; }
        public string EsigibilitaIVA { get; set; }
    }

    /// <summary>One issued invoice (DatiFatturaBodyDTE).</summary>
    public class DatiFatturaBody : XmlElementBase
    {
        public DatiFatturaBody()
        {
            DatiGenerali = new DatiGenerali();
            DatiRiepilogo = new List<DatiRiepilogo>();
        }
        public DatiGenerali DatiGenerali { get; set; }
        public List<DatiRiepilogo> DatiRiepilogo { get; set; }
    }

    /// <summary>A party: fiscal identifiers and the other identifying data.</summary>
    public class Soggetto : XmlElementBase
    {
        public Soggetto()
        {
            IdentificativiFiscali = new IdentificativiFiscali();
            AltriDatiIdentificativi = new AltriDatiIdentificativi();
        }
        public IdentificativiFiscali IdentificativiFiscali { get; set; }
        public AltriDatiIdentificativi AltriDatiIdentificativi { get; set; }
    }
}

namespace Spesometro.FattureEmesse
{
    /// <summary>The company as seller (CedentePrestatoreDTE).</summary>
    public class CedentePrestatore : Soggetto { }

    /// <summary>A customer and its invoices (CessionarioCommittenteDTE).</summary>
    public class CessionarioCommittente : Soggetto
    {
        public CessionarioCommittente() { DatiFatturaBody = new List<DatiFatturaBody>(); }
        [XmlName("DatiFatturaBodyDTE")]
        public List<DatiFatturaBody> DatiFatturaBody { get; set; }
    }

    /// <summary>The DTE block.</summary>
    public class FattureEmesse : XmlElementBase
    {
        public FattureEmesse()
        {
            CedentePrestatore = new CedentePrestatore();
            CessionarioCommittente = new List<CessionarioCommittente>();
        }
        [XmlName("CedentePrestatoreDTE")]
        public CedentePrestatore CedentePrestatore { get; set; }
        [XmlName("CessionarioCommittenteDTE")]
        public List<CessionarioCommittente> CessionarioCommittente { get; set; }
    }
}

namespace Spesometro.FattureRicevute
{
    /// <summary>General data of a received invoice, with its registration date.</summary>
    public class DatiGenerali : global::Spesometro.Common.DatiGenerali
    {
        public DateTime? DataRegistrazione { get; set; }
    }

    /// <summary>One received invoice (DatiFatturaBodyDTR).</summary>
    public class DatiFatturaBody : XmlElementBase
    {
        public DatiFatturaBody()
        {
            DatiGenerali = new DatiGenerali();
            DatiRiepilogo = new List<DatiRiepilogo>();
        }
        public DatiGenerali DatiGenerali { get; set; }
        public List<DatiRiepilogo> DatiRiepilogo { get; set; }
    }

    /// <summary>The company as buyer (CessionarioCommittenteDTR).</summary>
    public class CessionarioCommittente : Soggetto { }

    /// <summary>A supplier and its invoices (CedentePrestatoreDTR).</summary>
    public class CedentePrestatore : Soggetto
    {
        public CedentePrestatore() { DatiFatturaBody = new List<DatiFatturaBody>(); }
        [XmlName("DatiFatturaBodyDTR")]
        public List<DatiFatturaBody> DatiFatturaBody { get; set; }
    }

    /// <summary>The DTR block.</summary>
    public class FattureRicevute : XmlElementBase
    {
        public FattureRicevute()
        {
            CessionarioCommittente = new CessionarioCommittente();
            CedentePrestatore = new List<CedentePrestatore>();
        }
        [XmlName("CessionarioCommittenteDTR")]
        public CessionarioCommittente CessionarioCommittente { get; set; }
        [XmlName("CedentePrestatoreDTR")]
        public List<CedentePrestatore> CedentePrestatore { get; set; }
    }
}
