// Stands in for the fiscal printer's ActiveX control (AxFISCntrl.AxFISControl): it takes the
// ticket commands, checks their order, sends each through the communication box (BoxC) and keeps
// the printed tickets in an electronic journal, read back through part 006's event provider.
// It is a plain control: there is no ActiveX hosting here.
namespace AxFISCntrl
{
    using System;
    using System.Collections.Generic;
    using System.ComponentModel;
    using System.Runtime.InteropServices.ComTypes;
    using System.Windows.Forms;
    using BoxObjects;
    using DeviceStandIns;
    using FISCntrl;

    public class AxFISControl : Control, ISupportInitialize, IConnectionPointContainer, __FISControl_Event
    {
        private enum Ticket
        {
            None,
            Fiscal,
            NonFiscal,
        }

        private readonly ConnectionPoints connectionPoints = new ConnectionPoints(typeof(__FISControl));
        private readonly List<string> commands = new List<string>();
        private readonly List<string> journal = new List<string>();
        private readonly List<string> ticketLines = new List<string>();
        private __FISControl_Event events;
        private BoxC box;
        private Ticket ticket = Ticket.None;

        /// <summary>
        /// On AxHost, setting OcxState hands the persisted state to the ActiveX control. Here it is
        /// only an auto-property: a designer's value is stored but never read, so it changes
        /// nothing about how the control behaves.
        /// </summary>
        [Browsable(false)]
        public AxHost.State OcxState { get; set; }

        /// <summary>Every command received, in order, as "Name(arg; arg)", oldest first.</summary>
        [Browsable(false)]
        public IList<string> Commands
        {
            get { return this.commands.AsReadOnly(); }
        }

        /// <summary>
        /// AxHost's BeginInit and EndInit put off creating the hosted ActiveX control until
        /// initialization ends; in this stub both do nothing, because no ActiveX control is hosted,
        /// so the control works as soon as it is constructed.
        /// </summary>
        void ISupportInitialize.BeginInit()
        {
        }

        void ISupportInitialize.EndInit()
        {
        }

        /// <summary>Takes the printer's line; the box must be open.</summary>
        public DevStat DevOpen(BoxC Box)
        {
            this.Record("DevOpen", Box == null ? "" : "COM" + Box.CommPort);
            if (Box == null)
            {
                return DevStat.devBadParameter;
            }
            if (!Box.CommOpen)
            {
                return DevStat.devPortClosed;
            }
            this.box = Box;
            this.ticket = Ticket.None;
            return DevStat.devOk;
        }

        public DevStat DevClose()
        {
            this.Record("DevClose");
            this.box = null;
            this.ticket = Ticket.None;
            this.ticketLines.Clear();
            return DevStat.devOk;
        }

        public DevStat Fisc_Apertura()
        {
            return this.Open(Ticket.Fiscal, "Fisc_Apertura", 1);
        }

        public DevStat NoFisc_Apertura()
        {
            return this.Open(Ticket.NonFiscal, "NoFisc_Apertura", 2);
        }

        public DevStat CodiceCassa(string Codice)
        {
            return this.Line("CodiceCassa", 3, "CASSA " + Codice, Codice);
        }

        public DevStat CodiceCassiere(string Codice)
        {
            return this.Line("CodiceCassiere", 4, "CASSIERE " + Codice, Codice);
        }

        public DevStat Vendita(string Prezzo, string Descrizione, string Iva)
        {
            return this.Line("Vendita", 5, Descrizione + " " + Prezzo + " IVA " + Iva, Prezzo, Descrizione, Iva);
        }

        public DevStat SubTotale()
        {
            return this.Line("SubTotale", 6, "SUBTOTALE");
        }

        public DevStat Sconto(string Importo, string Descrizione)
        {
            return this.Line("Sconto", 7, "SCONTO " + Descrizione + " -" + Importo, Importo, Descrizione);
        }

        public DevStat Pagamento(string Importo, string Descrizione)
        {
            return this.Line("Pagamento", 8, Descrizione + " " + Importo, Importo, Descrizione);
        }

        public DevStat Fisc_Chiusura()
        {
            return this.Close(Ticket.Fiscal, "Fisc_Chiusura", 9);
        }

        public DevStat NoFisc_Chiusura()
        {
            return this.Close(Ticket.NonFiscal, "NoFisc_Chiusura", 10);
        }

        /// <summary>Sends the electronic journal line by line (DataFromEJ), then EndDataFromEJ.</summary>
        public DevStat ReadEJ()
        {
            foreach (string line in this.journal.ToArray())
            {
                this.connectionPoints.Fire<__FISControl>(s => s.DataFromEJ(line));
            }
            this.connectionPoints.Fire<__FISControl>(s => s.EndDataFromEJ());
            return DevStat.devOk;
        }

        public event __FISControl_DataFromEJEventHandler DataFromEJ
        {
            add { this.Events.DataFromEJ += value; }
            remove { this.Events.DataFromEJ -= value; }
        }

        public event __FISControl_EndDataFromEJEventHandler EndDataFromEJ
        {
            add { this.Events.EndDataFromEJ += value; }
            remove { this.Events.EndDataFromEJ -= value; }
        }

        private __FISControl_Event Events
        {
            get
            {
                if (this.events == null)
                {
                    this.events = ConnectionPoints.CreateEventProvider<__FISControl_Event>(this);
                }
                return this.events;
            }
        }

        void IConnectionPointContainer.EnumConnectionPoints(out IEnumConnectionPoints ppEnum)
        {
            this.connectionPoints.EnumConnectionPoints(out ppEnum);
        }

        void IConnectionPointContainer.FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP)
        {
            this.connectionPoints.FindConnectionPoint(ref riid, out ppCP);
        }

        private DevStat Open(Ticket kind, string name, int code)
        {
            this.Record(name);
            if (this.box == null)
            {
                return DevStat.devPortClosed;
            }
            if (this.ticket != Ticket.None)
            {
                return DevStat.devSequenceError;
            }
            DevStat stat = this.box.DirectIO(code, 0, name);
            if (stat == DevStat.devOk)
            {
                this.ticket = kind;
                this.ticketLines.Clear();
                this.ticketLines.Add(kind == Ticket.Fiscal ? "SCONTRINO FISCALE" : "DOCUMENTO NON FISCALE");
            }
            return stat;
        }

        private DevStat Line(string name, int code, string printed, params string[] args)
        {
            this.Record(name, args);
            if (this.box == null)
            {
                return DevStat.devPortClosed;
            }
            if (this.ticket == Ticket.None)
            {
                return DevStat.devSequenceError;
            }
            DevStat stat = this.box.DirectIO(code, 0, string.Join(";", args));
            if (stat == DevStat.devOk)
            {
                this.ticketLines.Add(printed);
            }
            return stat;
        }

        private DevStat Close(Ticket kind, string name, int code)
        {
            this.Record(name);
            if (this.box == null)
            {
                return DevStat.devPortClosed;
            }
            if (this.ticket != kind)
            {
                return DevStat.devSequenceError;
            }
            DevStat stat = this.box.DirectIO(code, 0, name);
            if (stat == DevStat.devOk)
            {
                this.ticketLines.Add(kind == Ticket.Fiscal ? "CHIUSURA FISCALE" : "CHIUSURA");
                this.journal.AddRange(this.ticketLines);
                this.ticketLines.Clear();
                this.ticket = Ticket.None;
            }
            return stat;
        }

        private void Record(string name, params string[] args)
        {
            this.commands.Add(name + "(" + string.Join("; ", args) + ")");
        }
    }
}
