// Stands in for Word's MailMerge, MailMergeFields and MailMergeField: the merge reads the data
// source document's first table (a header row of field names, then one row a record) and fills
// the main document's {MERGEFIELD Name} fields once per record.
namespace Microsoft.Office.Interop.Word
{
    using System;
    using System.Collections;
    using System.Collections.Generic;
    using System.Drawing.Printing;
    using System.IO;
    using System.Linq;
    using System.Text;
    using System.Text.RegularExpressions;

    public enum WdMailMergeDestination
    {
        wdSendToNewDocument,
        wdSendToPrinter,
    }

    public class MailMerge
    {
        internal static readonly Regex FieldPattern = new Regex(@"\{MERGEFIELD\s+([^}]*?)\s*\}", RegexOptions.IgnoreCase);
        private static int merged;
        private readonly Document doc;

        internal MailMerge(Document doc)
        {
            this.doc = doc;
        }

        public WdMailMergeDestination Destination { get; set; }

        public MailMergeFields Fields
        {
            get { return new MailMergeFields(this.doc); }
        }

        /// <summary>The data source file; it is read when the merge runs.</summary>
        internal string DataSourceName { get; private set; }

        public void OpenDataSource(object Name, object Format = null, object ConfirmConversions = null, object ReadOnly = null)
        {
            // Only the full path is kept, and the file is first read when fields are listed or the
            // merge runs, so a missing file fails later than in Word, which opens the source here;
            // Format, ConfirmConversions and ReadOnly are ignored.
            this.DataSourceName = Path.GetFullPath(Convert.ToString(Name));
        }

        /// <summary>The data source's field names (its header row).</summary>
        internal List<string> DataSourceFields()
        {
            return this.ReadDataSource().Cells.First().Select(c => c.Text).ToList();
        }

        /// <summary>Makes one copy of the document a record, page after page, into a new document or to the printer.</summary>
        public void Execute(object Pause = null)
        {
            // Pause is ignored, while Word uses it to stop and show a troubleshooting dialog when
            // a merge error is found.
            Table source = this.ReadDataSource();
            List<string> names = source.Cells[0].Select(c => c.Text.Trim()).ToList();
            var blocks = new List<object>();
            foreach (List<CellData> record in source.Cells.Skip(1))
            {
                if (blocks.Count > 0)
                {
                    blocks.Add(new Paragraph("\f"));
                }
                Func<string, string> fill = text => FieldPattern.Replace(text, m =>
                {
                    int i = names.FindIndex(n => string.Equals(n, m.Groups[1].Value.Trim(), StringComparison.OrdinalIgnoreCase));
                    return i >= 0 && i < record.Count ? record[i].Text : "";
                });
                foreach (object block in this.doc.Blocks)
                {
                    var table = block as Table;
                    if (table == null)
                    {
                        blocks.Add(new Paragraph(fill(((Paragraph)block).Text)));
                    }
                    else
                    {
                        var copy = new Table(table.Cells.Count == 0 ? 0 : table.Cells[0].Count);
                        copy.Cells.AddRange(table.Cells.Select(r => r.Select(c => new CellData { Text = fill(c.Text) }).ToList()));
                        blocks.Add(copy);
                    }
                }
            }
            if (this.Destination == WdMailMergeDestination.wdSendToPrinter)
            {
                // Only plain text lines in one 10-point sans serif font reach the page, with none
                // of the formatting Word would print.
                Print(this.doc.Application.ActivePrinter, this.doc.Name, DocFormat.Serialize(blocks));
            }
            else
            {
                this.doc.Application.Add(new Document(this.doc.Application, "Lettere" + (++merged), blocks));
            }
        }

        private Table ReadDataSource()
        {
            if (this.DataSourceName == null)
            {
                throw new InvalidOperationException("Il documento non ha un'origine dati per la stampa unione.");
            }
            Table table = DocFormat.Parse(File.ReadAllText(this.DataSourceName, Encoding.UTF8)).OfType<Table>().FirstOrDefault();
            if (table == null || table.Cells.Count == 0)
            {
                throw new InvalidOperationException("L'origine dati " + this.DataSourceName + " non contiene una tabella di campi.");
            }
            return table;
        }

        internal static void Print(string printer, string name, string text)
        {
            string[] lines = text.Split('\n');
            using (var document = new PrintDocument { DocumentName = name })
            using (var font = new System.Drawing.Font(System.Drawing.FontFamily.GenericSansSerif, 10))
            {
                if (!string.IsNullOrEmpty(printer))
                {
                    document.PrinterSettings.PrinterName = printer;
                }
                int next = 0;
                document.PrintPage += (s, e) =>
                {
                    float y = e.MarginBounds.Top;
                    while (next < lines.Length && y + font.GetHeight(e.Graphics) <= e.MarginBounds.Bottom)
                    {
                        string line = lines[next++];
                        if (line == "\\f")
                        {
                            break;
                        }
                        e.Graphics.DrawString(line, font, System.Drawing.Brushes.Black, e.MarginBounds.Left, y);
                        y += font.GetHeight(e.Graphics);
                    }
                    e.HasMorePages = next < lines.Length;
                };
                document.Print();
            }
        }
    }

    public class MailMergeFields : IEnumerable
    {
        private readonly Document doc;

        internal MailMergeFields(Document doc)
        {
            this.doc = doc;
        }

        /// <summary>The document's merge fields in reading order, table cells included.</summary>
        public IEnumerator GetEnumerator()
        {
            var texts = new List<string>();
            foreach (object block in this.doc.Blocks)
            {
                var table = block as Table;
                if (table == null)
                {
                    texts.Add(((Paragraph)block).Text);
                }
                else
                {
                    texts.AddRange(table.Cells.SelectMany(r => r).Select(c => c.Text));
                }
            }
            return texts.SelectMany(t => MailMerge.FieldPattern.Matches(t).Cast<System.Text.RegularExpressions.Match>())
                        .Select(m => new MailMergeField(m.Groups[1].Value.Trim()))
                        .GetEnumerator();
        }
    }

    public class MailMergeField
    {
        private readonly Range code;

        internal MailMergeField(string name)
        {
            // The code range sits on a detached paragraph with no document, so changing Code.Text
            // leaves the document's field as it was, while in Word it rewrites the field.
            this.code = new Range(null, new Paragraph(" MERGEFIELD " + name + " "), 0, (" MERGEFIELD " + name + " ").Length);
        }

        /// <summary>The field code, " MERGEFIELD Name ".</summary>
        public Range Code
        {
            get { return this.code; }
        }
    }
}
