// Stands in for List & Label 22's ListLabel component: the variables and fields the program
// declares, its language and licensing text, and the print core that renders them.
namespace combit.ListLabel22
{
    using System;
    using System.Collections.Generic;

    public enum LlLanguage
    {
        Default,
        Italian,
    }

    public enum LlFieldType
    {
        Text,
        Barcode_EAN13,
        Barcode_EAN8,
        Barcode_EAN128,
    }

    public class ListLabel : IDisposable
    {
        private readonly DataCollection variables = new DataCollection();
        private readonly DataCollection fields = new DataCollection();
        private readonly LlCore core;

        public ListLabel()
        {
            this.core = new LlCore(this);
        }

        public string LicensingInfo { get; set; }

        public LlLanguage Language { get; set; }

        public LlCore Core
        {
            get { return this.core; }
        }

        public DataCollection Variables
        {
            get { return this.variables; }
        }

        public DataCollection Fields
        {
            get { return this.fields; }
        }

        public void Dispose()
        {
        }
    }

    /// <summary>Named values in the order they were first declared; a new value replaces the old.</summary>
    public class DataCollection
    {
        private readonly List<string> names = new List<string>();
        private readonly Dictionary<string, object> values = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);

        public void Add(string name, object value)
        {
            if (!this.values.ContainsKey(name))
            {
                this.names.Add(name);
            }
            this.values[name] = value;
        }

        public void Add(string name, object value, LlFieldType fieldType)
        {
            this.Add(name, value);
        }

        public void Clear()
        {
            this.names.Clear();
            this.values.Clear();
        }

        internal IList<KeyValuePair<string, string>> Snapshot()
        {
            var list = new List<KeyValuePair<string, string>>();
            foreach (string name in this.names)
            {
                object value = this.values[name];
                list.Add(new KeyValuePair<string, string>(name, value == null || value is DBNull ? "" : Convert.ToString(value)));
            }
            return list;
        }
    }

    public class ListLabelException : Exception
    {
        public ListLabelException(string message) : base(message)
        {
        }
    }

    /// <summary>Thrown when the user cancels a print from one of the renderer's dialogs.</summary>
    public class LL_User_Aborted_Exception : ListLabelException
    {
        public LL_User_Aborted_Exception() : base("Stampa interrotta dall'utente.")
        {
        }
    }
}
