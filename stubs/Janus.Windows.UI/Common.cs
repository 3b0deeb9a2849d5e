// Stands in for the shared names of the Janus Windows UI library (namespace Janus.Windows.UI):
// the three-state booleans, visual style names and the small format style object.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Xml;
using System.Collections;
using System.Windows.Forms;

[assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Janus.Windows.EditControls")]

namespace Janus.Windows.UI
{
    /// <summary>A boolean that may take its value from the owner (Default).</summary>
    public enum InheritableBoolean { Default = 0, True = 1, False = 2 }

    public enum TriState { Empty = 0, True = 1, False = 2 }

    public enum VisualStyle { Standard = 0, OfficeXP = 1, Office2003 = 2, VS2005 = 3, Office2007 = 4, Office2010 = 5, Windows7 = 6, Office2013 = 7, Default = 8 }

    public enum DropDownAnimation { System = 0, None = 1, Random = 2, Unfold = 3, Slide = 4, Fade = 5 }

    public enum Appearance { Normal = 0, Flat = 1, FlatBorderless = 2 }

    /// <summary>Font and colour settings of a caption or a panel; plain values the owner may read.</summary>
    [TypeConverter(typeof(ExpandableObjectConverter))]
    public class FormatStyle
    {
        public TriState FontBold { get; set; }
        public TriState FontItalic { get; set; }
        public TriState FontUnderline { get; set; }
        public float FontSize { get; set; }
        public string FontName { get; set; }
        public Color ForeColor { get; set; } = Color.Empty;
        public Color BackColor { get; set; } = Color.Empty;
        public Color BackColorGradient { get; set; } = Color.Empty;
        public int Alpha { get; set; } = 255;

        /// <summary>The font that results from applying this style to a base font.</summary>
        public Font Apply(Font baseFont)
        {
            if (baseFont == null) return null;
            FontStyle st = baseFont.Style;
            if (FontBold == TriState.True) st |= FontStyle.Bold; else if (FontBold == TriState.False) st &= ~FontStyle.Bold;
            if (FontItalic == TriState.True) st |= FontStyle.Italic; else if (FontItalic == TriState.False) st &= ~FontStyle.Italic;
            if (FontUnderline == TriState.True) st |= FontStyle.Underline; else if (FontUnderline == TriState.False) st &= ~FontStyle.Underline;
            float size = FontSize > 0 ? FontSize : baseFont.Size;
            string name = string.IsNullOrEmpty(FontName) ? baseFont.FontFamily.Name : FontName;
            if (st == baseFont.Style && size == baseFont.Size && name == baseFont.FontFamily.Name) return baseFont;
            return new Font(name, size, st, baseFont.Unit);
        }
    }

    internal static class Inherit
    {
        /// <summary>Resolves a three-state value against its fallback.</summary>
        public static bool Resolve(InheritableBoolean v, bool fallback)
        {
            return v == InheritableBoolean.Default ? fallback : v == InheritableBoolean.True;
        }
        public static InheritableBoolean From(bool b) { return b ? InheritableBoolean.True : InheritableBoolean.False; }
    }

    internal static class Xml
    {
        public static string Attr(XmlElement e, string name, string def = null)
        {
            return e.HasAttribute(name) ? e.GetAttribute(name) : def;
        }
        public static XmlDocument Parse(string xml)
        {
            var doc = new XmlDocument();
            doc.LoadXml(xml);
            return doc;
        }
    }

    /// <summary>
    /// A container follows its parent's BindingContext, as on .NET. Mono keeps the context a control read once
    /// from its parent and, when the parent gets another, hands it only to children that read none yet: the bound
    /// controls of an editor then stayed on the DataControl's first context (its CurrencyManager at row 0).
    /// </summary>
    internal static class ParentBindingContext
    {
        /// <summary>Gives the container its parent's context, and the same to every control under it (children
        /// given, or its Controls) that held the one the container had.</summary>
        public static void Follow(Control container, IEnumerable children = null)
        {
            if (container.Parent == null) return;
            var old = container.BindingContext;
            var now = container.Parent.BindingContext;
            if (now == null || ReferenceEquals(old, now)) return;
            container.BindingContext = now;
            Replace(children ?? container.Controls, old, now);
        }

        private static void Replace(IEnumerable children, BindingContext old, BindingContext now)
        {
            foreach (Control c in children)
            {
                if (!ReferenceEquals(c.BindingContext, old)) continue;
                // A combo not bound to the record takes its list from the new context: the item chosen in it stays chosen.
                var combo = c.DataBindings.Count == 0 ? c as ComboBox : null;
                int chosen = combo == null ? -1 : combo.SelectedIndex;
                c.BindingContext = now;
                if (chosen >= 0 && chosen < combo.Items.Count && combo.SelectedIndex != chosen) combo.SelectedIndex = chosen;
                Replace(c.Controls, old, now);
            }
        }
    }
}
