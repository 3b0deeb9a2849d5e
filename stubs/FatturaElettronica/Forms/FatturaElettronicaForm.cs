// Stands in for the FatturaElettronica library's header dialog (FatturaElettronica.Forms): shows the
// invoice's parties and totals, lets the user complete the transmission data and closes with OK only
// when the invoice passes validation, listing the errors otherwise.
using System;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using FatturaElettronica.Ordinaria;

namespace FatturaElettronica.Forms
{
    public class FatturaElettronicaForm : Form
    {
        readonly TextBox txtCodiceDestinatario = new TextBox { Name = "txtCodiceDestinatario", Width = 120 };
        readonly TextBox txtPECDestinatario = new TextBox { Name = "txtPECDestinatario", Width = 250 };
        readonly TextBox txtProgressivoInvio = new TextBox { Name = "txtProgressivoInvio", Width = 120 };
        readonly ComboBox cboFormato = new ComboBox { Name = "cboFormato", DropDownStyle = ComboBoxStyle.DropDownList, Width = 120 };
        readonly ComboBox cboRegimeFiscale = new ComboBox { Name = "cboRegimeFiscale", DropDownStyle = ComboBoxStyle.DropDownList, Width = 120 };
        readonly TextBox txtRiepilogo = new TextBox { Name = "txtRiepilogo", Multiline = true, ReadOnly = true, ScrollBars = ScrollBars.Vertical, Height = 110, Width = 460 };
        readonly ListBox lstErrori = new ListBox { Name = "lstErrori", Height = 110, Width = 460, HorizontalScrollbar = true };
        readonly Button btnOk = new Button { Name = "btnOk", Text = "OK", Width = 90 };
        readonly Button btnAnnulla = new Button { Name = "btnAnnulla", Text = "Annulla", Width = 90, DialogResult = DialogResult.Cancel };

        public FatturaElettronicaForm()
        {
            Text = "Fattura elettronica";
            FormBorderStyle = FormBorderStyle.FixedDialog;
            StartPosition = FormStartPosition.CenterParent;
            MinimizeBox = false; MaximizeBox = false;
            ClientSize = new Size(490, 440);
            cboFormato.Items.AddRange(new object[] { Defaults.FormatoTrasmissione.Privati, Defaults.FormatoTrasmissione.PubblicaAmministrazione });
            cboRegimeFiscale.Items.Add("");
            for (int i = 1; i <= 19; i++) cboRegimeFiscale.Items.Add(string.Format("RF{0:00}", i));
            int y = 12;
            Row("Formato trasmissione", cboFormato, ref y);
            Row("Codice destinatario", txtCodiceDestinatario, ref y);
            Row("PEC destinatario", txtPECDestinatario, ref y);
            Row("Progressivo invio", txtProgressivoInvio, ref y);
            Row("Regime fiscale", cboRegimeFiscale, ref y);
            txtRiepilogo.Location = new Point(12, y); Controls.Add(txtRiepilogo); y += txtRiepilogo.Height + 6;
            lstErrori.Location = new Point(12, y); Controls.Add(lstErrori); y += lstErrori.Height + 8;
            btnAnnulla.Location = new Point(ClientSize.Width - 12 - btnAnnulla.Width, y);
            btnOk.Location = new Point(btnAnnulla.Left - 8 - btnOk.Width, y);
            Controls.Add(btnOk); Controls.Add(btnAnnulla);
            AcceptButton = btnOk; CancelButton = btnAnnulla;
            btnOk.Click += (s, e) => Conferma();
        }

        void Row(string label, Control c, ref int y)
        {
            Controls.Add(new Label { Text = label, Location = new Point(12, y + 3), AutoSize = true });
            c.Location = new Point(170, y);
            Controls.Add(c);
            y += 28;
        }

        FatturaOrdinaria fattura;

        public FatturaOrdinaria FatturaElettronica
        {
            get { return fattura; }
            set { fattura = value; Carica(); }
        }

        void Carica()
        {
            if (fattura == null) return;
            var h = fattura.FatturaElettronicaHeader;
            cboFormato.SelectedItem = h.DatiTrasmissione.FormatoTrasmissione;
            txtCodiceDestinatario.Text = h.DatiTrasmissione.CodiceDestinatario;
            txtPECDestinatario.Text = h.DatiTrasmissione.PECDestinatario;
            txtProgressivoInvio.Text = h.DatiTrasmissione.ProgressivoInvio;
            cboRegimeFiscale.SelectedItem = h.CedentePrestatore.DatiAnagrafici.RegimeFiscale ?? "";
            var ced = h.CedentePrestatore.DatiAnagrafici;
            var ces = h.CessionarioCommittente.DatiAnagrafici;
            txtRiepilogo.Lines = new[]
            {
                "Cedente/prestatore: " + Nome(ced.Anagrafica) + " " + ced.IdFiscaleIVA,
                "Cessionario/committente: " + Nome(ces.Anagrafica) + " " + ces.IdFiscaleIVA + " " + ces.CodiceFiscale,
            }.Concat(fattura.FatturaElettronicaBody.Select(b => string.Format("{0} n. {1} del {2:dd/MM/yyyy}: totale {3:0.00}",
                b.DatiGenerali.DatiGeneraliDocumento.TipoDocumento, b.DatiGenerali.DatiGeneraliDocumento.Numero,
                b.DatiGenerali.DatiGeneraliDocumento.Data, b.DatiGenerali.DatiGeneraliDocumento.ImportoTotaleDocumento))).ToArray();
        }

        static string Nome(Common.Anagrafica a)
        {
            return string.IsNullOrEmpty(a.Denominazione) ? a.CognomeNome : a.Denominazione;
        }

        static string Vuoto(string s) { return string.IsNullOrWhiteSpace(s) ? null : s.Trim(); }

        /// <summary>Copies the fields into the invoice and validates it; closes with OK only when it is valid.</summary>
        void Conferma()
        {
            var h = fattura.FatturaElettronicaHeader;
            if (cboFormato.SelectedItem != null) h.DatiTrasmissione.FormatoTrasmissione = (string)cboFormato.SelectedItem;
            h.DatiTrasmissione.CodiceDestinatario = Vuoto(txtCodiceDestinatario.Text) == null ? null : txtCodiceDestinatario.Text.Trim().ToUpperInvariant();
            h.DatiTrasmissione.PECDestinatario = Vuoto(txtPECDestinatario.Text);
            h.DatiTrasmissione.ProgressivoInvio = Vuoto(txtProgressivoInvio.Text);
            h.CedentePrestatore.DatiAnagrafici.RegimeFiscale = Vuoto((string)cboRegimeFiscale.SelectedItem);
            var result = fattura.Validate();
            lstErrori.Items.Clear();
            if (result.IsValid)
            {
                DialogResult = DialogResult.OK;
                return;
            }
            foreach (var e in result.Errors) lstErrori.Items.Add(e.ToString());
        }
    }
}
