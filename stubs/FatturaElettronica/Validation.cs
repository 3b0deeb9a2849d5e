// Stands in for the FatturaElettronica library's validators: the rules of the FatturaPA 1.2 format that
// the exchange service checks (required fields, codes and formats, line and summary amounts).
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text.RegularExpressions;
using FatturaElettronica.Ordinaria;
using C = FatturaElettronica.Common;

namespace FatturaElettronica.Validation
{
    public class ValidationFailure
    {
        /// <summary>
        /// Unlike FluentValidation's ValidationFailure, which the library's validators return, the
        /// third argument here is the error code, not the attempted value, and the failure carries
        /// no attempted value or severity.
        /// </summary>
        public ValidationFailure(string propertyName, string errorMessage, string errorCode = null)
        {
            PropertyName = propertyName; ErrorMessage = errorMessage; ErrorCode = errorCode;
        }
        public string PropertyName { get; }
        public string ErrorMessage { get; }
        public string ErrorCode { get; }
        /// <summary>
        /// Here the text names the property and, when one is set, the code; FluentValidation's
        /// failure gives only its error message.
        /// </summary>
        public override string ToString()
        {
            return string.IsNullOrEmpty(ErrorCode) ? string.Format("{0}: {1}", PropertyName, ErrorMessage) : string.Format("{0}: {1} ({2})", PropertyName, ErrorMessage, ErrorCode);
        }
    }

    public class ValidationResult
    {
        public ValidationResult() { Errors = new List<ValidationFailure>(); }
        public List<ValidationFailure> Errors { get; }
        public bool IsValid { get { return Errors.Count == 0; } }
        /// <summary>
        /// FluentValidation's result also joins its failures with new lines, but each one as its
        /// bare message.
        /// </summary>
        public override string ToString() { return string.Join(Environment.NewLine, Errors.Select(e => e.ToString())); }
    }

    /// <summary>
    /// In the library each part of the invoice has its own public FluentValidation validator class.
    /// This stub is one static pass that adds failures to a single list in a fixed order and checks
    /// only the rules written below.
    /// </summary>
    internal static class FatturaOrdinariaValidator
    {
        static readonly Regex Paese = new Regex("^[A-Z]{2}$");
        static readonly Regex Cap = new Regex("^[0-9]{5}$");
        static readonly Regex CodiceFiscale = new Regex("^[A-Z0-9]{11,16}$");
        static readonly Regex Progressivo = new Regex("^[A-Za-z0-9]{1,10}$");
        static readonly Regex Tipo = new Regex("^TD(0[1-6]|1[6-9]|2[0-8])$");
        static readonly Regex Natura = new Regex("^N([1-7]|2\\.[12]|3\\.[1-6]|6\\.[1-9])$");
        static readonly Regex Regime = new Regex("^RF(0[1-9]|1[0-9])$");
        static readonly Regex Cassa = new Regex("^TC(0[1-9]|1[0-9]|2[0-2])$");
        static readonly Regex Modalita = new Regex("^MP(0[1-9]|1[0-9]|2[0-3])$");

        public static ValidationResult Validate(FatturaOrdinaria f)
        {
            var r = new ValidationResult();
            var h = f.FatturaElettronicaHeader;
            var t = h.DatiTrasmissione;
            string formato = t.FormatoTrasmissione;
            if (formato != Defaults.FormatoTrasmissione.PubblicaAmministrazione && formato != Defaults.FormatoTrasmissione.Privati)
                Add(r, "DatiTrasmissione.FormatoTrasmissione", "deve essere FPA12 o FPR12", "00428");
            IdFiscale(r, "DatiTrasmissione.IdTrasmittente", t.IdTrasmittente, true);
            if (string.IsNullOrEmpty(t.ProgressivoInvio) || !Progressivo.IsMatch(t.ProgressivoInvio))
                Add(r, "DatiTrasmissione.ProgressivoInvio", "obbligatorio, da 1 a 10 caratteri alfanumerici");
            int len = formato == Defaults.FormatoTrasmissione.PubblicaAmministrazione ? 6 : 7;
            if (string.IsNullOrEmpty(t.CodiceDestinatario) || t.CodiceDestinatario.Length != len || !Regex.IsMatch(t.CodiceDestinatario, "^[A-Z0-9]+$"))
                Add(r, "DatiTrasmissione.CodiceDestinatario", string.Format("obbligatorio, {0} caratteri per il formato {1} (0000000 se si indica la PEC)", len, formato), "00427");

            var ced = h.CedentePrestatore;
            IdFiscale(r, "CedentePrestatore.DatiAnagrafici.IdFiscaleIVA", ced.DatiAnagrafici.IdFiscaleIVA, true);
            CodFiscale(r, "CedentePrestatore.DatiAnagrafici.CodiceFiscale", ced.DatiAnagrafici.CodiceFiscale);
            Anagrafica(r, "CedentePrestatore.DatiAnagrafici.Anagrafica", ced.DatiAnagrafici.Anagrafica);
            if (string.IsNullOrEmpty(ced.DatiAnagrafici.RegimeFiscale) || !Regime.IsMatch(ced.DatiAnagrafici.RegimeFiscale))
                Add(r, "CedentePrestatore.DatiAnagrafici.RegimeFiscale", "obbligatorio, da RF01 a RF19");
            Sede(r, "CedentePrestatore.Sede", ced.Sede);

            var ces = h.CessionarioCommittente;
            bool hasIva = !string.IsNullOrEmpty(ces.DatiAnagrafici.IdFiscaleIVA.IdCodice);
            if (!hasIva && string.IsNullOrEmpty(ces.DatiAnagrafici.CodiceFiscale))
                Add(r, "CessionarioCommittente.DatiAnagrafici", "almeno uno tra IdFiscaleIVA e CodiceFiscale deve essere indicato", "00417");
            if (hasIva) IdFiscale(r, "CessionarioCommittente.DatiAnagrafici.IdFiscaleIVA", ces.DatiAnagrafici.IdFiscaleIVA, true);
            CodFiscale(r, "CessionarioCommittente.DatiAnagrafici.CodiceFiscale", ces.DatiAnagrafici.CodiceFiscale);
            Anagrafica(r, "CessionarioCommittente.DatiAnagrafici.Anagrafica", ces.DatiAnagrafici.Anagrafica);
            Sede(r, "CessionarioCommittente.Sede", ces.Sede);

            if (f.FatturaElettronicaBody.Count == 0) Add(r, "FatturaElettronicaBody", "almeno un corpo fattura");
            for (int i = 0; i < f.FatturaElettronicaBody.Count; i++) Body(r, string.Format("FatturaElettronicaBody[{0}]", i), f.FatturaElettronicaBody[i]);
            return r;
        }

        static void Body(ValidationResult r, string p, global::FatturaElettronica.Ordinaria.FatturaElettronicaBody.FatturaElettronicaBody b)
        {
            var d = b.DatiGenerali.DatiGeneraliDocumento;
            if (string.IsNullOrEmpty(d.TipoDocumento) || !Tipo.IsMatch(d.TipoDocumento)) Add(r, p + ".DatiGeneraliDocumento.TipoDocumento", "codice tipo documento non valido");
            if (string.IsNullOrEmpty(d.Divisa) || !Regex.IsMatch(d.Divisa, "^[A-Z]{3}$")) Add(r, p + ".DatiGeneraliDocumento.Divisa", "obbligatoria, codice di 3 lettere");
            if (d.Data == default(DateTime)) Add(r, p + ".DatiGeneraliDocumento.Data", "obbligatoria");
            if (string.IsNullOrEmpty(d.Numero) || d.Numero.Length > 20 || !d.Numero.Any(char.IsDigit))
                Add(r, p + ".DatiGeneraliDocumento.Numero", "obbligatorio, massimo 20 caratteri con almeno una cifra", "00425");
            foreach (var x in d.DatiRitenuta)
                if (string.IsNullOrEmpty(x.TipoRitenuta) || string.IsNullOrEmpty(x.CausalePagamento))
                    Add(r, p + ".DatiRitenuta", "TipoRitenuta e CausalePagamento obbligatori");
            foreach (var c in d.DatiCassaPrevidenziale)
            {
                if (string.IsNullOrEmpty(c.TipoCassa) || !Cassa.IsMatch(c.TipoCassa)) Add(r, p + ".DatiCassaPrevidenziale.TipoCassa", "codice da TC01 a TC22");
                AliquotaNatura(r, p + ".DatiCassaPrevidenziale", c.AliquotaIVA, c.Natura);
            }

            var linee = b.DatiBeniServizi.DettaglioLinee;
            if (linee.Count == 0) Add(r, p + ".DatiBeniServizi.DettaglioLinee", "almeno una linea di dettaglio");
            foreach (var l in linee)
            {
                string lp = string.Format("{0}.DettaglioLinee[{1}]", p, l.NumeroLinea);
                if (string.IsNullOrEmpty(l.Descrizione)) Add(r, lp + ".Descrizione", "obbligatoria");
                AliquotaNatura(r, lp, l.AliquotaIVA, l.Natura);
                decimal prezzo = l.PrezzoUnitario;
                foreach (var s in l.ScontoMaggiorazione)
                {
                    decimal delta = s.Percentuale.HasValue ? prezzo * s.Percentuale.Value / 100m : (s.Importo ?? 0m);
                    prezzo += s.Tipo == "MG" ? delta : -delta;
                }
                decimal totale = prezzo * (l.Quantita ?? 1m);
                if (Math.Abs(totale - l.PrezzoTotale) > 0.01m)
                    Add(r, lp + ".PrezzoTotale", string.Format("{0:0.00} non corrisponde a prezzo per quantità al netto di sconti ({1:0.00})", l.PrezzoTotale, totale), "00423");
            }

            var riepilogo = b.DatiBeniServizi.DatiRiepilogo;
            if (riepilogo.Count == 0) Add(r, p + ".DatiBeniServizi.DatiRiepilogo", "almeno un riepilogo IVA");
            foreach (var l in linee)
                if (!riepilogo.Any(x => x.AliquotaIVA == l.AliquotaIVA))
                    Add(r, string.Format("{0}.DettaglioLinee[{1}].AliquotaIVA", p, l.NumeroLinea), "aliquota senza riepilogo in DatiRiepilogo", "00419");
            foreach (var s in riepilogo)
            {
                string sp = string.Format("{0}.DatiRiepilogo[{1:0.00}{2}]", p, s.AliquotaIVA, s.Natura);
                AliquotaNatura(r, sp, s.AliquotaIVA, s.Natura);
                decimal imposta = Math.Round(s.ImponibileImporto * s.AliquotaIVA / 100m, 2, MidpointRounding.AwayFromZero);
                if (Math.Abs(imposta - s.Imposta) > 0.01m)
                    Add(r, sp + ".Imposta", string.Format("{0:0.00} non corrisponde a imponibile per aliquota ({1:0.00})", s.Imposta, imposta), "00421");
                if (s.AliquotaIVA > 0 && string.IsNullOrEmpty(s.EsigibilitaIVA) == false && "IDS".IndexOf(s.EsigibilitaIVA, StringComparison.Ordinal) < 0)
                    Add(r, sp + ".EsigibilitaIVA", "I, D o S");
                if (s.ImponibileImporto != 0 || s.Imposta != 0)
                {
                    decimal somma = linee.Where(l => l.AliquotaIVA == s.AliquotaIVA && (s.AliquotaIVA != 0 || l.Natura == s.Natura)).Sum(l => l.PrezzoTotale)
                        + d.DatiCassaPrevidenziale.Where(c => c.AliquotaIVA == s.AliquotaIVA && (s.AliquotaIVA != 0 || c.Natura == s.Natura)).Sum(c => c.ImportoContributoCassa)
                        + (s.Arrotondamento ?? 0m);
                    if (Math.Abs(somma - s.ImponibileImporto) > 1m)
                        Add(r, sp + ".ImponibileImporto", string.Format("{0:0.00} non corrisponde alla somma delle linee e dei contributi ({1:0.00})", s.ImponibileImporto, somma), "00422");
                }
            }

            foreach (var pag in b.DatiPagamento)
            {
                if (string.IsNullOrEmpty(pag.CondizioniPagamento) || !Regex.IsMatch(pag.CondizioniPagamento, "^TP0[1-3]$"))
                    Add(r, p + ".DatiPagamento.CondizioniPagamento", "da TP01 a TP03");
                foreach (var dp in pag.DettaglioPagamento)
                    if (string.IsNullOrEmpty(dp.ModalitaPagamento) || !Modalita.IsMatch(dp.ModalitaPagamento))
                        Add(r, p + ".DatiPagamento.DettaglioPagamento.ModalitaPagamento", "obbligatoria, da MP01 a MP23");
            }
            foreach (var a in b.Allegati)
                if (string.IsNullOrEmpty(a.NomeAttachment) || a.Attachment == null || a.Attachment.Length == 0)
                    Add(r, p + ".Allegati", "NomeAttachment e Attachment obbligatori");
        }

        static void AliquotaNatura(ValidationResult r, string p, decimal aliquota, string natura)
        {
            if (aliquota == 0 && string.IsNullOrEmpty(natura)) Add(r, p + ".Natura", "obbligatoria con aliquota IVA zero", "00400");
            if (aliquota != 0 && !string.IsNullOrEmpty(natura)) Add(r, p + ".Natura", "non ammessa con aliquota IVA diversa da zero", "00401");
            if (!string.IsNullOrEmpty(natura) && !Natura.IsMatch(natura)) Add(r, p + ".Natura", "codice natura non valido");
            if (aliquota < 0 || aliquota > 100) Add(r, p + ".AliquotaIVA", "fuori intervallo");
        }

        static void IdFiscale(ValidationResult r, string p, C.IdFiscaleIVA id, bool required)
        {
            if (string.IsNullOrEmpty(id.IdCodice))
            {
                if (required) Add(r, p + ".IdCodice", "obbligatorio");
            }
            else if (id.IdCodice.Length > 28) Add(r, p + ".IdCodice", "massimo 28 caratteri");
            if ((required || !string.IsNullOrEmpty(id.IdCodice)) && (string.IsNullOrEmpty(id.IdPaese) || !Paese.IsMatch(id.IdPaese)))
                Add(r, p + ".IdPaese", "obbligatorio, codice paese di 2 lettere");
        }

        static void CodFiscale(ValidationResult r, string p, string cf)
        {
            if (!string.IsNullOrEmpty(cf) && !CodiceFiscale.IsMatch(cf)) Add(r, p, "da 11 a 16 caratteri alfanumerici maiuscoli");
        }

        static void Anagrafica(ValidationResult r, string p, C.Anagrafica a)
        {
            bool den = !string.IsNullOrEmpty(a.Denominazione);
            bool pers = !string.IsNullOrEmpty(a.Nome) && !string.IsNullOrEmpty(a.Cognome);
            if (den == pers) Add(r, p, "indicare la Denominazione oppure Nome e Cognome", "00200");
        }

        static void Sede(ValidationResult r, string p, C.Sede s)
        {
            if (string.IsNullOrEmpty(s.Indirizzo)) Add(r, p + ".Indirizzo", "obbligatorio");
            if (string.IsNullOrEmpty(s.Comune)) Add(r, p + ".Comune", "obbligatorio");
            if (string.IsNullOrEmpty(s.Nazione) || !Paese.IsMatch(s.Nazione)) Add(r, p + ".Nazione", "obbligatoria, codice paese di 2 lettere");
            if (s.Nazione == "IT" && (string.IsNullOrEmpty(s.CAP) || !Cap.IsMatch(s.CAP))) Add(r, p + ".CAP", "obbligatorio, 5 cifre");
            if (!string.IsNullOrEmpty(s.Provincia) && !Paese.IsMatch(s.Provincia)) Add(r, p + ".Provincia", "sigla di 2 lettere");
        }

        static void Add(ValidationResult r, string p, string m, string code = null) { r.Errors.Add(new ValidationFailure(p, m, code)); }
    }
}
