// Stands in for the BoxObjects device library's communication box (BoxC) and its status codes
// (DevStat): it opens a simulated serial line, records the commands sent through it and raises
// its DBoxEvents through part 015's own event provider.
namespace BoxObjects
{
    using System;
    using System.Collections.Generic;
    using System.Runtime.InteropServices.ComTypes;
    using DeviceStandIns;

    /// <summary>Status returned by the device's calls; only devOk means success.</summary>
    public enum DevStat
    {
        devOk = 0,
        devPortClosed = 1,
        devBadParameter = 2,
        devSequenceError = 3,
    }

    /// <summary>
    /// A communication box on a serial port. Opening checks CommSettings ("baud,parity,data,stop");
    /// with bad settings the port stays closed. Every command sent while open is kept in Log and
    /// raises NotifyDirectIO; a command sent while closed raises NotifyDirectIOError.
    /// </summary>
    public class BoxC : IConnectionPointContainer, DBoxEvents_Event
    {
        private readonly ConnectionPoints connectionPoints = new ConnectionPoints(typeof(DBoxEvents));
        private readonly List<string> log = new List<string>();
        private DBoxEvents_Event events;
        private bool commOpen;

        public BoxC()
        {
            this.CommPort = 1;
            this.CommSettings = "9600,n,8,1";
        }

        public short CommPort { get; set; }

        public string CommSettings { get; set; }

        public bool HwHandshaking { get; set; }

        public bool CommOpen
        {
            get { return this.commOpen; }
            set { this.commOpen = value && this.CommPort > 0 && ValidSettings(this.CommSettings); }
        }

        /// <summary>The commands sent through the box, as "command|data|text", oldest first.</summary>
        public IList<string> Log
        {
            get { return this.log.AsReadOnly(); }
        }

        /// <summary>Sends one command to the device on the line.</summary>
        public DevStat DirectIO(int Command, int Data, string Text)
        {
            if (!this.commOpen)
            {
                this.connectionPoints.Fire<DBoxEvents>(s => s.NotifyDirectIOError((int)DevStat.devPortClosed, "COM" + this.CommPort + " non aperta"));
                return DevStat.devPortClosed;
            }
            this.log.Add(Command + "|" + Data + "|" + Text);
            this.connectionPoints.Fire<DBoxEvents>(s => s.NotifyDirectIO(Command, Data, Text));
            return DevStat.devOk;
        }

        public event DBoxEvents_NotifyDirectIOEventHandler NotifyDirectIO
        {
            add { this.Events.NotifyDirectIO += value; }
            remove { this.Events.NotifyDirectIO -= value; }
        }

        public event DBoxEvents_NotifyDirectIOErrorEventHandler NotifyDirectIOError
        {
            add { this.Events.NotifyDirectIOError += value; }
            remove { this.Events.NotifyDirectIOError -= value; }
        }

        private DBoxEvents_Event Events
        {
            get
            {
                if (this.events == null)
                {
                    this.events = ConnectionPoints.CreateEventProvider<DBoxEvents_Event>(this);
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

        private static bool ValidSettings(string settings)
        {
            string[] parts = (settings ?? "").Split(',');
            int baud, data;
            double stop;
            return parts.Length == 4
                && int.TryParse(parts[0], out baud) && baud > 0
                && "neoms".IndexOf(parts[1].Trim().ToLowerInvariant(), StringComparison.Ordinal) >= 0 && parts[1].Trim().Length == 1
                && int.TryParse(parts[2], out data) && data >= 5 && data <= 8
                && double.TryParse(parts[3], System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture, out stop) && (stop == 1 || stop == 1.5 || stop == 2);
        }
    }
}
