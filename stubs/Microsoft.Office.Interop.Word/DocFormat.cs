// Part of the Word stand-in: the document file format. A document is UTF-8 text, one paragraph a
// line; a merge field is written {MERGEFIELD Name}; a table row is a line "|cell|cell|", and
// consecutive rows form one table. A backslash escapes \ | and stands for a line break (\n) or a
// page break (\f).
namespace Microsoft.Office.Interop.Word
{
    using System.Collections.Generic;
    using System.Linq;
    using System.Text;

    internal sealed class Paragraph
    {
        public string Text;

        public Paragraph(string text)
        {
            this.Text = text;
        }
    }

    internal sealed class CellData
    {
        public string Text = "";
    }

    internal static class DocFormat
    {
        /// <summary>
        /// Word opens .doc and .docx files in its own binary or Open XML formats, but this stub
        /// reads only its plain line text, so a file saved by Word itself does not come back here
        /// as its paragraphs and tables.
        /// </summary>
        public static List<object> Parse(string text)
        {
            var blocks = new List<object>();
            Table table = null;
            foreach (string line in text.Replace("\r\n", "\n").Split('\n'))
            {
                if (line.StartsWith("|"))
                {
                    List<string> cells = SplitRow(line);
                    if (table == null)
                    {
                        table = new Table(cells.Count);
                        blocks.Add(table);
                    }
                    table.Cells.Add(cells.Select(c => new CellData { Text = c }).ToList());
                }
                else
                {
                    table = null;
                    blocks.Add(new Paragraph(Unescape(line)));
                }
            }
            // The split leaves one empty paragraph for the text's final line break.
            if (blocks.Count > 1 && blocks[blocks.Count - 1] is Paragraph && ((Paragraph)blocks[blocks.Count - 1]).Text == "" && text.EndsWith("\n"))
            {
                blocks.RemoveAt(blocks.Count - 1);
            }
            return blocks;
        }

        /// <summary>
        /// This line text is the only form this stub saves, whatever the file is called. Word would
        /// write a .doc or .docx in its own format.
        /// </summary>
        public static string Serialize(IEnumerable<object> blocks)
        {
            var sb = new StringBuilder();
            foreach (object block in blocks)
            {
                var table = block as Table;
                if (table != null)
                {
                    foreach (List<CellData> row in table.Cells)
                    {
                        sb.Append('|');
                        foreach (CellData cell in row)
                        {
                            sb.Append(Escape(cell.Text, true)).Append('|');
                        }
                        sb.Append('\n');
                    }
                }
                else
                {
                    string line = Escape(((Paragraph)block).Text, false);
                    sb.Append(line.StartsWith("|") ? "\\" + line : line).Append('\n');
                }
            }
            return sb.ToString();
        }

        private static string Escape(string text, bool cell)
        {
            var sb = new StringBuilder();
            foreach (char c in text ?? "")
            {
                switch (c)
                {
                    case '\\': sb.Append("\\\\"); break;
                    case '\n': sb.Append("\\n"); break;
                    case '\r': break;
                    case '\f': sb.Append("\\f"); break;
                    case '|': sb.Append(cell ? "\\|" : "|"); break;
                    default: sb.Append(c); break;
                }
            }
            return sb.ToString();
        }

        private static string Unescape(string text)
        {
            var sb = new StringBuilder();
            for (int i = 0; i < text.Length; i++)
            {
                char c = text[i];
                if (c == '\\' && i + 1 < text.Length)
                {
                    char n = text[++i];
                    sb.Append(n == 'n' ? '\n' : n == 'f' ? '\f' : n);
                }
                else
                {
                    sb.Append(c);
                }
            }
            return sb.ToString();
        }

        private static List<string> SplitRow(string line)
        {
            var cells = new List<string>();
            var cell = new StringBuilder();
            for (int i = 1; i < line.Length; i++)
            {
                char c = line[i];
                if (c == '\\' && i + 1 < line.Length)
                {
                    cell.Append(c).Append(line[++i]);
                }
                else if (c == '|')
                {
                    cells.Add(Unescape(cell.ToString()));
                    cell.Clear();
                }
                else
                {
                    cell.Append(c);
                }
            }
            if (cell.Length > 0)
            {
                cells.Add(Unescape(cell.ToString()));
            }
            return cells;
        }
    }
}
