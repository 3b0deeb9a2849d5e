// Stands in for the FatturaElettronica library's serialization base: every element of the object model
// writes its properties as child elements (in declaration order, base class first) and reads them back.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Reflection;
using System.Xml;

namespace FatturaElettronica.Core
{
    /// <summary>Element name when it differs from the property name.</summary>
    [AttributeUsage(AttributeTargets.Property)]
    public sealed class XmlNameAttribute : Attribute
    {
        public XmlNameAttribute(string name) { Name = name; }
        public string Name { get; }
    }

    /// <summary>The property is not part of the XML (a computed value).</summary>
    [AttributeUsage(AttributeTargets.Property)]
    public sealed class NotXmlAttribute : Attribute { }

    /// <summary>A decimal written with 2 to 8 decimals (prices and quantities) instead of exactly 2.</summary>
    [AttributeUsage(AttributeTargets.Property)]
    public sealed class Decimals8Attribute : Attribute { }

    /// <summary>A date written as xs:dateTime instead of xs:date.</summary>
    [AttributeUsage(AttributeTargets.Property)]
    public sealed class DateTimeValueAttribute : Attribute { }

    /// <summary>An optional value-typed element left out while it holds its default value.</summary>
    [AttributeUsage(AttributeTargets.Property)]
    public sealed class OptionalAttribute : Attribute { }

    public abstract class BaseClassSerializable
    {
        static readonly Dictionary<Type, PropertyInfo[]> cache = new Dictionary<Type, PropertyInfo[]>();

        internal static PropertyInfo[] XmlProperties(Type t)
        {
            lock (cache)
            {
                PropertyInfo[] r;
                if (cache.TryGetValue(t, out r)) return r;
                var chain = new List<Type>();
                for (var x = t; x != null && x != typeof(BaseClassSerializable) && x != typeof(object); x = x.BaseType) chain.Insert(0, x);
                var list = new List<PropertyInfo>();
                foreach (var x in chain)
                    list.AddRange(x.GetProperties(BindingFlags.Public | BindingFlags.Instance | BindingFlags.DeclaredOnly)
                        .Where(p => p.GetIndexParameters().Length == 0 && p.GetCustomAttribute<NotXmlAttribute>() == null)
                        .OrderBy(p => p.MetadataToken));
                r = list.ToArray();
                cache[t] = r;
                return r;
            }
        }

        internal static string ElementName(PropertyInfo p)
        {
            var a = p.GetCustomAttribute<XmlNameAttribute>();
            return a != null ? a.Name : p.Name;
        }

        static bool IsList(Type t) { return t.IsGenericType && t.GetGenericTypeDefinition() == typeof(List<>); }

        /// <summary>True when no property holds a value (empty strings, empty lists, default values, empty children).</summary>
        public virtual bool IsEmpty()
        {
            foreach (var p in XmlProperties(GetType()))
            {
                var v = p.GetValue(this, null);
                if (!IsEmptyValue(v)) return false;
            }
            return true;
        }

        static bool IsEmptyValue(object v)
        {
            if (v == null) return true;
            var s = v as string;
            if (s != null) return s.Length == 0;
            var b = v as BaseClassSerializable;
            if (b != null) return b.IsEmpty();
            var bytes = v as byte[];
            if (bytes != null) return bytes.Length == 0;
            var l = v as IList;
            if (l != null) return l.Count == 0;
            var t = v.GetType();
            if (t.IsValueType) return v.Equals(Activator.CreateInstance(t));
            return false;
        }

        /// <summary>Writes the properties as child elements of the element the writer is in.</summary>
        public virtual void WriteXml(XmlWriter w)
        {
            foreach (var p in XmlProperties(GetType()))
            {
                var v = p.GetValue(this, null);
                var name = ElementName(p);
                var l = v as IList;
                if (l != null && !(v is byte[]))
                {
                    foreach (var item in l) WriteValue(w, name, item, p);
                    continue;
                }
                if (v == null) continue;
                if (p.GetCustomAttribute<OptionalAttribute>() != null && IsEmptyValue(v)) continue;
                WriteValue(w, name, v, p);
            }
        }

        static void WriteValue(XmlWriter w, string name, object v, PropertyInfo p)
        {
            if (v == null) return;
            var b = v as BaseClassSerializable;
            if (b != null)
            {
                if (b.IsEmpty()) return;
                w.WriteStartElement(name);
                b.WriteXml(w);
                w.WriteEndElement();
                return;
            }
            var text = Format(v, p);
            if (string.IsNullOrEmpty(text)) return;
            w.WriteElementString(name, text);
        }

        internal static string Format(object v, PropertyInfo p)
        {
            if (v is string) return (string)v;
            if (v is decimal)
            {
                var d = (decimal)v;
                if (p != null && p.GetCustomAttribute<Decimals8Attribute>() != null)
                    return Math.Round(d, 8, MidpointRounding.AwayFromZero).ToString("0.00######", CultureInfo.InvariantCulture);
                return Math.Round(d, 2, MidpointRounding.AwayFromZero).ToString("0.00", CultureInfo.InvariantCulture);
            }
            if (v is DateTime)
            {
                var d = (DateTime)v;
                if (p != null && p.GetCustomAttribute<DateTimeValueAttribute>() != null)
                    return d.ToString("yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture);
                return d.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture);
            }
            if (v is byte[]) return Convert.ToBase64String((byte[])v);
            if (v is IFormattable) return ((IFormattable)v).ToString(null, CultureInfo.InvariantCulture);
            return v.ToString();
        }

        internal static object Parse(string s, Type t)
        {
            var u = Nullable.GetUnderlyingType(t) ?? t;
            s = s == null ? null : s.Trim();
            if (u == typeof(string)) return s;
            if (string.IsNullOrEmpty(s)) return null;
            if (u == typeof(decimal)) return decimal.Parse(s, NumberStyles.Number, CultureInfo.InvariantCulture);
            if (u == typeof(int)) return int.Parse(s, CultureInfo.InvariantCulture);
            if (u == typeof(DateTime))
                return DateTime.Parse(s, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces | DateTimeStyles.RoundtripKind);
            if (u == typeof(byte[])) return Convert.FromBase64String(s);
            return Convert.ChangeType(s, u, CultureInfo.InvariantCulture);
        }

        /// <summary>Reads the children of the element the reader stands on, then moves past its end.</summary>
        public virtual void ReadXml(XmlReader r)
        {
            r.MoveToContent();
            if (r.IsEmptyElement) { r.Read(); return; }
            var props = XmlProperties(GetType());
            r.ReadStartElement();
            while (true)
            {
                r.MoveToContent();
                if (r.NodeType == XmlNodeType.EndElement || r.NodeType == XmlNodeType.None) break;
                if (r.NodeType != XmlNodeType.Element) { r.Read(); continue; }
                var p = props.FirstOrDefault(x => ElementName(x) == r.LocalName);
                if (p == null) { r.Skip(); continue; }
                ReadProperty(r, p);
            }
            if (r.NodeType == XmlNodeType.EndElement) r.ReadEndElement();
        }

        void ReadProperty(XmlReader r, PropertyInfo p)
        {
            var t = p.PropertyType;
            if (IsList(t))
            {
                var list = (IList)p.GetValue(this, null);
                if (list == null) { list = (IList)Activator.CreateInstance(t); p.SetValue(this, list, null); }
                var it = t.GetGenericArguments()[0];
                if (typeof(BaseClassSerializable).IsAssignableFrom(it))
                {
                    var item = (BaseClassSerializable)Activator.CreateInstance(it);
                    item.ReadXml(r);
                    list.Add(item);
                }
                else list.Add(Parse(r.ReadElementContentAsString(), it));
                return;
            }
            if (typeof(BaseClassSerializable).IsAssignableFrom(t))
            {
                var child = (BaseClassSerializable)p.GetValue(this, null);
                if (child == null)
                {
                    child = (BaseClassSerializable)Activator.CreateInstance(t);
                    if (p.CanWrite) p.SetValue(this, child, null);
                }
                child.ReadXml(r);
                return;
            }
            var value = Parse(r.ReadElementContentAsString(), t);
            if (!p.CanWrite) return;
            if (value == null && t.IsValueType && Nullable.GetUnderlyingType(t) == null) return;
            p.SetValue(this, value, null);
        }
    }
}
