// Stands in for Word's Range, Find, Paragraphs, Borders and Border: a range is the whole content,
// a span of one paragraph, a table, a table row or a table cell.
namespace Microsoft.Office.Interop.Word
{
    using System;
    using System.Collections.Generic;
    using System.Linq;

    public enum WdParagraphAlignment
    {
        wdAlignParagraphLeft,
        wdAlignParagraphCenter,
    }

    public enum WdBorderType
    {
        wdBorderLeft,
        wdBorderRight,
        wdBorderBottom,
    }

    public enum WdLineStyle
    {
        wdLineStyleNone,
        wdLineStyleSingle,
    }

    public class Range
    {
        internal readonly Document Doc;
        internal Paragraph Para;
        internal int Start;
        internal int Length;
        internal readonly Table TableRef;
        internal readonly List<CellData> RowRef;
        internal readonly CellData CellRef;
        private Find find;

        /// <summary>The whole content of the document.</summary>
        internal Range(Document doc)
        {
            this.Doc = doc;
        }

        internal Range(Document doc, Paragraph para, int start, int length)
        {
            this.Doc = doc;
            this.Para = para;
            this.Start = start;
            this.Length = length;
        }

        internal Range(Table table, List<CellData> row, CellData cell)
        {
            this.TableRef = table;
            this.RowRef = row;
            this.CellRef = cell;
        }

        internal bool IsContent
        {
            get { return this.Para == null && this.TableRef == null; }
        }

        public Find Find
        {
            get { return this.find ?? (this.find = new Find(this)); }
        }

        public string Text
        {
            get
            {
                if (this.CellRef != null)
                {
                    return this.CellRef.Text;
                }
                if (this.TableRef != null)
                {
                    // Cells are joined by tabs, without the end-of-cell marks that Word puts in a
                    // table's text.
                    return string.Join("\t", this.CellsInRange().Select(c => c.Text));
                }
                if (this.Para != null)
                {
                    return this.Para.Text.Substring(this.Start, this.Length);
                }
                return DocFormat.Serialize(this.Doc.Blocks);
            }
            set
            {
                if (this.CellRef != null)
                {
                    this.CellRef.Text = value ?? "";
                }
                else if (this.Para != null)
                {
                    this.Para.Text = this.Para.Text.Substring(0, this.Start) + value + this.Para.Text.Substring(this.Start + this.Length);
                    this.Length = (value ?? "").Length;
                }
                else if (this.IsContent)
                {
                    this.Doc.Blocks = DocFormat.Parse(value ?? "");
                }
                else
                {
                    throw new NotSupportedException("Il testo di una tabella si imposta cella per cella.");
                }
            }
        }

        public void InsertAfter(string Text)
        {
            if (this.CellRef != null)
            {
                this.CellRef.Text += Text;
            }
            else if (this.Para != null)
            {
                this.Para.Text = this.Para.Text.Insert(this.Start + this.Length, Text);
                this.Length += Text.Length;
            }
            else if (this.IsContent)
            {
                this.Doc.Blocks.Add(new Paragraph(Text));
            }
            else
            {
                throw new NotSupportedException("Il testo di una tabella si imposta cella per cella.");
            }
        }

        /// <summary>
        /// Bold is only stored and formats nothing, while Word bolds the range's text.
        /// </summary>
        public int Bold { get; set; }

        public Paragraphs Paragraphs
        {
            // A new object is returned on each call, so an Alignment set through it is lost and no
            // paragraph moves, unlike Word.
            get { return new Paragraphs(); }
        }

        public Borders Borders
        {
            // Borders is likewise new on each call, so no border setting is kept or shown.
            get { return new Borders(); }
        }

        public Cells Cells
        {
            get { return new Cells(this.TableRef, this.CellsInRange()); }
        }

        private List<CellData> CellsInRange()
        {
            if (this.CellRef != null)
            {
                return new List<CellData> { this.CellRef };
            }
            if (this.RowRef != null)
            {
                return this.RowRef;
            }
            if (this.TableRef != null)
            {
                return this.TableRef.Cells.SelectMany(r => r).ToList();
            }
            return new List<CellData>();
        }
    }

    /// <summary>Finds text in the document's paragraphs; a match moves the range onto it.</summary>
    public class Find
    {
        private readonly Range range;
        private string text;

        internal Find(Range range)
        {
            this.range = range;
        }

        public bool Found { get; private set; }

        /// <summary>Searches from the end of the range (the start of the document for its content).</summary>
        public bool Execute(object FindText = null, object MatchCase = null, object MatchWholeWord = null, object MatchWildcards = null, object MatchSoundsLike = null, object MatchAllWordForms = null, object Forward = null, object Wrap = null, object Format = null, object ReplaceWith = null, object Replace = null)
        {
            if (FindText != null)
            {
                this.text = Convert.ToString(FindText);
            }
            this.Found = false;
            if (string.IsNullOrEmpty(this.text) || this.range.Doc == null)
            {
                return false;
            }
            List<Paragraph> paragraphs = this.range.Doc.Blocks.OfType<Paragraph>().ToList();
            int first = this.range.Para == null ? 0 : paragraphs.IndexOf(this.range.Para);
            int from = this.range.Para == null ? 0 : this.range.Start + this.range.Length;
            for (int i = Math.Max(first, 0); i < paragraphs.Count; i++, from = 0)
            {
                // Matching is always case-insensitive, and only paragraphs outside tables are
                // searched; every argument but FindText is ignored, including MatchCase, Forward,
                // Wrap and the Replace arguments, so no text is ever replaced, unlike Word.
                int at = paragraphs[i].Text.IndexOf(this.text, from, StringComparison.CurrentCultureIgnoreCase);
                if (at >= 0)
                {
                    this.range.Para = paragraphs[i];
                    this.range.Start = at;
                    this.range.Length = this.text.Length;
                    this.Found = true;
                    return true;
                }
            }
            return false;
        }
    }

    public class Paragraphs
    {
        public WdParagraphAlignment Alignment { get; set; }
    }

    public class Borders
    {
        private readonly Dictionary<WdBorderType, Border> borders = new Dictionary<WdBorderType, Border>();

        public int Enable { get; set; }

        public Border this[WdBorderType index]
        {
            get
            {
                Border border;
                if (!this.borders.TryGetValue(index, out border))
                {
                    this.borders[index] = border = new Border();
                }
                return border;
            }
        }
    }

    public class Border
    {
        public WdLineStyle LineStyle { get; set; }
    }
}
