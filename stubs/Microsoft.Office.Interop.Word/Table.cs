// Stands in for Word's Tables, Table, Rows, Row, Columns, Column, Cells and Cell.
namespace Microsoft.Office.Interop.Word
{
    using System;
    using System.Collections.Generic;
    using System.Linq;

    public class Tables
    {
        private readonly Document doc;

        internal Tables(Document doc)
        {
            this.doc = doc;
        }

        public int Count
        {
            get { return this.doc.Blocks.OfType<Table>().Count(); }
        }

        /// <summary>The index-th table of the document, from 1.</summary>
        public Table this[int index]
        {
            get { return this.doc.Blocks.OfType<Table>().ElementAt(index - 1); }
        }

        /// <summary>
        /// Puts a new empty table in place of the range: the whole content, or the range's text,
        /// which splits its paragraph. The range then stands just after the table.
        /// </summary>
        public Table Add(Range Range, int NumRows, int NumColumns, object DefaultTableBehavior = null, object AutoFitBehavior = null)
        {
            // DefaultTableBehavior and AutoFitBehavior are ignored, and a range inside a table
            // cell throws, while Word accepts both and nests the table.
            var table = new Table(NumColumns);
            for (int r = 0; r < NumRows; r++)
            {
                table.NewRow();
            }
            if (Range.Para != null && this.doc.Blocks.Contains(Range.Para))
            {
                Paragraph para = Range.Para;
                var after = new Paragraph(para.Text.Substring(Range.Start + Range.Length));
                para.Text = para.Text.Substring(0, Range.Start);
                int at = this.doc.Blocks.IndexOf(para);
                this.doc.Blocks.Insert(at + 1, table);
                this.doc.Blocks.Insert(at + 2, after);
                Range.Para = after;
                Range.Start = 0;
                Range.Length = 0;
            }
            else if (Range.IsContent && Range.Doc == this.doc)
            {
                this.doc.Blocks.Clear();
                this.doc.Blocks.Add(table);
            }
            else
            {
                throw new NotSupportedException("Una tabella va inserita nel testo del documento.");
            }
            return table;
        }
    }

    public class Table
    {
        internal readonly List<List<CellData>> Cells = new List<List<CellData>>();
        private readonly int columns;

        internal Table(int columns)
        {
            this.columns = columns;
        }

        public Rows Rows
        {
            get { return new Rows(this); }
        }

        public Columns Columns
        {
            get { return new Columns(); }
        }

        public Range Range
        {
            get { return new Range(this, null, null); }
        }

        public Borders Borders
        {
            get { return new Borders(); }
        }

        /// <summary>The cell at row and column, both from 1.</summary>
        public Cell Cell(int Row, int Column)
        {
            return new Cell(this, this.Cells[Row - 1], this.Cells[Row - 1][Column - 1]);
        }

        internal List<CellData> NewRow()
        {
            var row = Enumerable.Range(0, this.columns).Select(i => new CellData()).ToList();
            this.Cells.Add(row);
            return row;
        }
    }

    public class Rows
    {
        private readonly Table table;

        internal Rows(Table table)
        {
            this.table = table;
        }

        public int Count
        {
            get { return this.table.Cells.Count; }
        }

        public Row this[int index]
        {
            get { return new Row(this.table, this.table.Cells[index - 1]); }
        }

        /// <summary>Adds an empty row at the end of the table.</summary>
        public Row Add(object BeforeRow = null)
        {
            // BeforeRow is ignored: the row always goes at the end, while Word inserts it before
            // the given row.
            return new Row(this.table, this.table.NewRow());
        }
    }

    public class Row
    {
        private readonly Table table;
        private readonly List<CellData> cells;

        internal Row(Table table, List<CellData> cells)
        {
            this.table = table;
            this.cells = cells;
        }

        /// <summary>
        /// HeadingFormat is only stored, so the row is not repeated as a heading on later pages as
        /// it is in Word.
        /// </summary>
        public int HeadingFormat { get; set; }

        public Range Range
        {
            get { return new Range(this.table, this.cells, null); }
        }

        public void Delete()
        {
            this.table.Cells.Remove(this.cells);
        }
    }

    public class Columns
    {
        public Column this[int index]
        {
            get { return new Column(); }
        }
    }

    public class Column
    {
        public Borders Borders
        {
            get { return new Borders(); }
        }

        /// <summary>
        /// AutoFit is empty here, while Word resizes the column to its contents; Columns and
        /// Borders likewise return fresh objects whose settings are dropped.
        /// </summary>
        public void AutoFit()
        {
        }
    }

    public class Cells
    {
        private readonly Table table;
        private readonly List<CellData> cells;

        internal Cells(Table table, List<CellData> cells)
        {
            this.table = table;
            this.cells = cells;
        }

        /// <summary>The index-th cell of the range, from 1, row by row.</summary>
        public Cell this[int index]
        {
            get
            {
                CellData cell = this.cells[index - 1];
                return new Cell(this.table, this.table.Cells.First(r => r.Contains(cell)), cell);
            }
        }
    }

    public class Cell
    {
        private readonly Range range;

        internal Cell(Table table, List<CellData> row, CellData cell)
        {
            this.range = new Range(table, row, cell);
        }

        public Range Range
        {
            get { return this.range; }
        }
    }
}
