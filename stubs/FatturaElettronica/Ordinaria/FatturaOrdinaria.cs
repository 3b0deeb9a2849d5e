// Stands in for the FatturaElettronica library's FatturaOrdinaria: an ordinary FatturaPA 1.2 invoice
// (FPA12 or FPR12) with one header and one or more bodies.
using System.Collections.Generic;
using FatturaElettronica.Core;
using H = FatturaElettronica.Ordinaria.FatturaElettronicaHeader;
using B = FatturaElettronica.Ordinaria.FatturaElettronicaBody;

namespace FatturaElettronica.Ordinaria
{
    public class FatturaOrdinaria : FatturaBase
    {
        public FatturaOrdinaria()
        {
            FatturaElettronicaHeader = new H.FatturaElettronicaHeader();
            FatturaElettronicaBody = new List<B.FatturaElettronicaBody>();
        }

        /// <summary>A new invoice for public administrations (FPA12) or private parties (FPR12).</summary>
        public static FatturaOrdinaria CreateInstance(Defaults.Instance instance)
        {
            var f = new FatturaOrdinaria();
            f.FatturaElettronicaHeader.DatiTrasmissione.FormatoTrasmissione =
                instance == Defaults.Instance.PubblicaAmministrazione ? Defaults.FormatoTrasmissione.PubblicaAmministrazione : Defaults.FormatoTrasmissione.Privati;
            return f;
        }

        public H.FatturaElettronicaHeader FatturaElettronicaHeader { get; set; }
        public List<B.FatturaElettronicaBody> FatturaElettronicaBody { get; set; }

        public override string GetFormatoTrasmissione()
        {
            return FatturaElettronicaHeader.DatiTrasmissione.FormatoTrasmissione;
        }

        protected override string RootNamespace { get { return Defaults.RootElement.NamespaceOrdinaria; } }

        public override Validation.ValidationResult Validate()
        {
            return Validation.FatturaOrdinariaValidator.Validate(this);
        }
    }
}
