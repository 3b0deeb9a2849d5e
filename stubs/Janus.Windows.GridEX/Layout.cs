// Stand-in for the Janus GridEX layouts (GridEXLayout, GridEXLayoutCollection).
//
// LAYOUT STRING FORMAT (this stand-in's own XML; what GridEXLayout.LayoutString holds and what the
// form .resx entries "<name>_DesignTimeLayout.LayoutString" / "GridEXLayout1.LayoutString" carry):
//
//   <GridEXLayoutData>
//     <RootTable Key="" DataMember="" Caption="">
//       <Column Key="Codice" DataMember="Codice" Caption="Codice" Width="80" Visible="True"
//               Position="0" FormatString="" TextAlignment="Near" HeaderAlignment="Far" EditType="TextBox"
//               ColumnType="Text" AggregateFunction="None" TotalFormatString="" />   (all attributes optional but Key)
//       <SortKey Column="Codice" SortOrder="Ascending" />
//       <Group Column="Codice" SortOrder="Ascending" />
//       <Filter Column="Codice" ConditionOperator="Equal" Value1="x" Value2="" LogicalOperator="And"> nested <Filter/> </Filter>
//     </RootTable>
//   </GridEXLayoutData>
//
// The plainest accepted design-time value is "<GridEXLayoutData />" or an empty string: both leave the
// grid to build its columns from the bound data. Unknown or broken text is ignored (never throws).
// GetXmlString() wraps the layout as <GridEXLayoutFile Key="…" Description="…"><GridEXLayoutData>…</GridEXLayoutData></GridEXLayoutFile>,
// which GridEXLayout.FromXMLString reads back (it also accepts a bare <GridEXLayoutData>).
using System;
using System.Collections;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Xml;
using System.Xml.Linq;

namespace Janus.Windows.GridEX
{
    public class GridEXLayout : ICloneable
    {
        public GridEXLayout() { }
        public string Key { get; set; }
        public string Description { get; set; }
        public object DataSource { get; set; }
        public string DataMember { get; set; }
        public object Tag { get; set; }
        public bool IsCurrentLayout { get { return Owner != null && Owner.CurrentLayout == this; } }
        internal GridEX Owner { get; set; }
        string layoutString = "";
        public string LayoutString { get { return layoutString; } set { layoutString = value ?? ""; } }

        /// <summary>The layout as an XML document string: key, description and layout data.</summary>
        public string GetXmlString()
        {
            var root = new XElement("GridEXLayoutFile", new XAttribute("Key", Key ?? ""), new XAttribute("Description", Description ?? ""));
            var data = LayoutSerializer.Parse(layoutString);
            if (data != null) root.Add(data);
            return root.ToString(SaveOptions.DisableFormatting);
        }

        public static GridEXLayout FromXMLString(string xml)
        {
            var l = new GridEXLayout();
            if (string.IsNullOrEmpty(xml)) return l;
            XElement e;
            try { e = XElement.Parse(xml); } catch (XmlException) { return l; }
            if (e.Name.LocalName == "GridEXLayoutFile")
            {
                l.Key = (string)e.Attribute("Key");
                if (l.Key == "") l.Key = null;
                l.Description = (string)e.Attribute("Description");
                var d = e.Element("GridEXLayoutData");
                l.LayoutString = d == null ? "" : d.ToString(SaveOptions.DisableFormatting);
            }
            else if (e.Name.LocalName == "GridEXLayoutData") l.LayoutString = xml;
            return l;
        }

        public static GridEXLayout FromXMLString(string xml, bool ignoreErrors) { return FromXMLString(xml); }
        public static GridEXLayout FromStream(Stream stream) { using (var r = new StreamReader(stream)) return FromXMLString(r.ReadToEnd()); }
        public void Save(Stream stream) { var w = new StreamWriter(stream); w.Write(GetXmlString()); w.Flush(); }

        /// <summary>Takes the owner grid's current settings into this layout.</summary>
        public void Update() { if (Owner != null) LayoutString = Owner.GetLayoutString(); }

        public GridEXLayout Clone() { return new GridEXLayout { Key = Key, Description = Description, DataSource = DataSource, DataMember = DataMember, LayoutString = LayoutString, Tag = Tag }; }
        object ICloneable.Clone() { return Clone(); }
        public override string ToString() { return Key ?? Description ?? "GridEXLayout"; }
    }

    public class GridEXLayoutCollection : GridEXCollectionBase<GridEXLayout>
    {
        readonly GridEX grid;
        internal GridEXLayoutCollection(GridEX grid) { this.grid = grid; }
        protected override string KeyOf(GridEXLayout item) { return item.Key; }
        protected override void Attach(GridEXLayout item) { item.Owner = grid; }
        public GridEXLayout Add(string key) { return Add(new GridEXLayout { Key = key }); }
        public void Remove(string key) { var l = this[key]; if (l != null) Remove(l); }
        public override void Remove(GridEXLayout item) { base.Remove(item); if (grid != null && grid.CurrentLayout == item) grid.ClearCurrentLayout(); }
        public override void Clear() { base.Clear(); grid?.ClearCurrentLayout(); }
    }

    /// <summary>Writes a grid's table structure to the layout XML and reads it back.</summary>
    internal static class LayoutSerializer
    {
        static readonly CultureInfo Inv = CultureInfo.InvariantCulture;

        public static XElement Parse(string s)
        {
            if (string.IsNullOrWhiteSpace(s)) return null;
            try
            {
                var e = XElement.Parse(s);
                if (e.Name.LocalName == "GridEXLayoutData") return e;
                if (e.Name.LocalName == "GridEXLayoutFile") return e.Element("GridEXLayoutData");
            }
            catch (XmlException) { }
            return null;
        }

        public static string Write(GridEX grid)
        {
            var root = new XElement("GridEXLayoutData");
            var t = grid.Root;
            var te = new XElement("RootTable", new XAttribute("Key", t.Key ?? ""), new XAttribute("DataMember", t.DataMember ?? ""), new XAttribute("Caption", t.Caption ?? ""));
            foreach (var c in t.Columns)
            {
                var ce = new XElement("Column",
                    new XAttribute("Key", c.Key ?? ""),
                    new XAttribute("DataMember", c.DataMember ?? ""),
                    new XAttribute("Caption", c.Caption ?? ""),
                    new XAttribute("Width", c.Width.ToString(Inv)),
                    new XAttribute("Visible", c.Visible),
                    new XAttribute("Position", c.Position.ToString(Inv)),
                    new XAttribute("FormatString", c.FormatString ?? ""),
                    new XAttribute("TextAlignment", c.TextAlignment),
                    new XAttribute("HeaderAlignment", c.HeaderAlignment),
                    new XAttribute("EditType", c.EditType),
                    new XAttribute("ColumnType", c.ColumnType),
                    new XAttribute("AggregateFunction", c.AggregateFunction),
                    new XAttribute("TotalFormatString", c.TotalFormatString ?? ""));
                if (c.HasValueList && c.ValueList.Count > 0)
                    foreach (var v in c.ValueList)
                        ce.Add(new XElement("ValueListItem", new XAttribute("Text", v.Text ?? ""), new XAttribute("Value", Convert.ToString(v.Value, Inv) ?? ""), new XAttribute("Type", v.Value?.GetType().FullName ?? "")));
                te.Add(ce);
            }
            foreach (var k in t.SortKeys) if (k.Column != null) te.Add(new XElement("SortKey", new XAttribute("Column", k.Column.Key), new XAttribute("SortOrder", k.SortOrder)));
            foreach (var g in t.Groups) if (g.Column != null) te.Add(new XElement("Group", new XAttribute("Column", g.Column.Key), new XAttribute("SortOrder", g.SortOrder)));
            if (t.FilterCondition != null) te.Add(WriteFilter(t.FilterCondition));
            root.Add(te);
            return root.ToString(SaveOptions.DisableFormatting);
        }

        static XElement WriteFilter(GridEXFilterCondition f)
        {
            var e = new XElement("Filter", new XAttribute("LogicalOperator", f.LogicalOperator));
            if (f.Column != null)
            {
                e.Add(new XAttribute("Column", f.Column.Key), new XAttribute("ConditionOperator", f.ConditionOperator));
                WriteValue(e, "Value1", f.Value1); WriteValue(e, "Value2", f.Value2);
            }
            foreach (var c in f.Conditions) e.Add(WriteFilter(c));
            return e;
        }

        static void WriteValue(XElement e, string name, object v)
        {
            if (v == null) return;
            if (v is DBNull) { e.Add(new XAttribute(name + "Type", "DBNull")); return; }
            e.Add(new XAttribute(name, v is DateTime d ? d.ToString("o", Inv) : Convert.ToString(v, Inv)), new XAttribute(name + "Type", v.GetType().FullName));
        }

        static object ReadValue(XElement e, string name)
        {
            var type = (string)e.Attribute(name + "Type");
            var s = (string)e.Attribute(name);
            if (type == "DBNull") return DBNull.Value;
            if (s == null) return null;
            var t = type == null ? null : Type.GetType(type);
            if (t == null) return s;
            try
            {
                if (t == typeof(DateTime)) return DateTime.Parse(s, Inv, DateTimeStyles.RoundtripKind);
                if (t.IsEnum) return Enum.Parse(t, s);
                return Convert.ChangeType(s, t, Inv);
            }
            catch (Exception) { return s; }
        }

        static GridEXFilterCondition ReadFilter(XElement e, GridEXTable t)
        {
            var f = new GridEXFilterCondition();
            f.LogicalOperator = ParseEnum<LogicalOperator>((string)e.Attribute("LogicalOperator"), LogicalOperator.And);
            var ck = (string)e.Attribute("Column");
            if (ck != null)
            {
                f.Column = t.Columns[ck];
                f.ConditionOperator = ParseEnum<ConditionOperator>((string)e.Attribute("ConditionOperator"), ConditionOperator.Equal);
                f.Value1 = ReadValue(e, "Value1"); f.Value2 = ReadValue(e, "Value2");
            }
            foreach (var c in e.Elements("Filter")) f.Conditions.Add(ReadFilter(c, t));
            return f;
        }

        static T ParseEnum<T>(string s, T def) where T : struct
        {
            T v; return s != null && System.Enum.TryParse(s, out v) ? v : def;
        }

        /// <summary>Applies a layout string to the grid's root table. False when the string holds no layout.</summary>
        public static bool Apply(GridEX grid, string layout)
        {
            var root = Parse(layout);
            var te = root?.Element("RootTable");
            if (te == null) return false;
            grid.MarkStructured();
            var t = grid.Root;
            var old = new Dictionary<string, GridEXColumn>(StringComparer.OrdinalIgnoreCase);
            foreach (var c in t.Columns) if (c.Key != null) old[c.Key] = c;
            var cols = new List<GridEXColumn>();
            foreach (var ce in te.Elements("Column"))
            {
                var key = (string)ce.Attribute("Key");
                if (string.IsNullOrEmpty(key)) continue;
                GridEXColumn c;
                if (!old.TryGetValue(key, out c)) c = new GridEXColumn(key);
                c.DataMember = (string)ce.Attribute("DataMember") ?? c.DataMember ?? key;
                c.Caption = (string)ce.Attribute("Caption") ?? c.Caption;
                int i;
                if (int.TryParse((string)ce.Attribute("Width"), NumberStyles.Integer, Inv, out i)) c.Width = i;
                if (int.TryParse((string)ce.Attribute("Position"), NumberStyles.Integer, Inv, out i)) c.Position = i;
                bool b;
                if (bool.TryParse((string)ce.Attribute("Visible"), out b)) c.Visible = b;
                var fs = (string)ce.Attribute("FormatString"); if (fs != null) c.FormatString = fs;
                var tf = (string)ce.Attribute("TotalFormatString"); if (tf != null) c.TotalFormatString = tf;
                c.TextAlignment = ParseEnum((string)ce.Attribute("TextAlignment"), c.TextAlignment);
                c.HeaderAlignment = ParseEnum((string)ce.Attribute("HeaderAlignment"), c.HeaderAlignment);
                c.EditType = ParseEnum((string)ce.Attribute("EditType"), c.EditType);
                c.ColumnType = ParseEnum((string)ce.Attribute("ColumnType"), c.ColumnType);
                c.AggregateFunction = ParseEnum((string)ce.Attribute("AggregateFunction"), c.AggregateFunction);
                var vl = new List<XElement>(ce.Elements("ValueListItem"));
                if (vl.Count > 0)
                {
                    c.HasValueList = true; c.ValueList.Clear();
                    foreach (var ve in vl) c.ValueList.Add(new GridEXValueListItem(ReadValue(new XElement("v", new XAttribute("Value", (string)ve.Attribute("Value") ?? ""), new XAttribute("ValueType", (string)ve.Attribute("Type") ?? "System.String")), "Value"), (string)ve.Attribute("Text")));
                }
                cols.Add(c);
            }
            grid.BeginStructureUpdate();
            try
            {
                t.Key = (string)te.Attribute("Key") ?? t.Key;
                var dm = (string)te.Attribute("DataMember"); if (!string.IsNullOrEmpty(dm)) t.DataMember = dm;
                if (cols.Count > 0)
                {
                    t.Columns.Clear();
                    foreach (var c in cols) t.Columns.Add(c);
                }
                t.SortKeys.Clear();
                foreach (var se in te.Elements("SortKey"))
                {
                    var c = t.Columns[(string)se.Attribute("Column")];
                    if (c != null) t.SortKeys.Add(new GridEXSortKey(c, ParseEnum((string)se.Attribute("SortOrder"), SortOrder.Ascending)));
                }
                t.Groups.Clear();
                foreach (var ge in te.Elements("Group"))
                {
                    var c = t.Columns[(string)ge.Attribute("Column")];
                    if (c != null) t.Groups.Add(new GridEXGroup(c, ParseEnum((string)ge.Attribute("SortOrder"), SortOrder.Ascending)));
                }
                var fe = te.Element("Filter");
                t.FilterCondition = fe == null ? null : ReadFilter(fe, t);
            }
            finally { grid.EndStructureUpdate(); }
            return true;
        }
    }
}
