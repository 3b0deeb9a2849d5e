// Stands in for the Spesometro library's serialization base: each element of the model writes its
// properties as child elements, in declaration order (base class first), and reads them back.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Reflection;
using System.Xml;

namespace Spesometro.Common
{
    /// <summary>Element name when it differs from the property name.</summary>
    [AttributeUsage(AttributeTargets.Property)]
    public sealed class XmlNameAttribute : Attribute
    {
        public XmlNameAttribute(string name) { Name = name; }
        public string Name { get; }
    }

    /// <summary>A required element written even when all its values are zero.</summary>
    [AttributeUsage(AttributeTargets.Property)]
    public sealed class AlwaysAttribute : Attribute { }

    /// <summary>An optional value-typed element left out while it holds its default value.</summary>
    [AttributeUsage(AttributeTargets.Property)]
    public sealed class OptionalAttribute : Attribute { }

    public abstract class XmlElementBase
    {
        static readonly Dictionary<Type, PropertyInfo[]> cache = new Dictionary<Type, PropertyInfo[]>();

        static PropertyInfo[] Props(Type t)
        {
            lock (cache)
            {
                PropertyInfo[] r;
                if (cache.TryGetValue(t, out r)) return r;
                var chain = new List<Type>();
                for (var x = t; x != null && x != typeof(XmlElementBase); x = x.BaseType) chain.Insert(0, x);
                r = chain.SelectMany(x => x.GetProperties(BindingFlags.Public | BindingFlags.Instance | BindingFlags.DeclaredOnly)
                    .Where(p => p.GetIndexParameters().Length == 0).OrderBy(p => p.MetadataToken)).ToArray();
                cache[t] = r;
                return r;
            }
        }

        static string NameOf(PropertyInfo p)
        {
            var a = p.GetCustomAttribute<XmlNameAttribute>();
            return a != null ? a.Name : p.Name;
        }

        public virtual bool IsEmpty()
        {
            return Props(GetType()).All(p => Empty(p.GetValue(this, null)));
        }

        static bool Empty(object v)
        {
            if (v == null) return true;
            if (v is string) return ((string)v).Length == 0;
            if (v is XmlElementBase) return ((XmlElementBase)v).IsEmpty();
            if (v is IList) return ((IList)v).Count == 0;
            var t = v.GetType();
            return t.IsValueType && v.Equals(Activator.CreateInstance(t));
        }

        /// <summary>Writes the properties as children of the element the writer is in.</summary>
        public virtual void WriteXml(XmlWriter w)
        {
            foreach (var p in Props(GetType()))
            {
                var v = p.GetValue(this, null);
                if (v is IList)
                {
                    foreach (var item in (IList)v) Write(w, NameOf(p), item, false);
                    continue;
                }
                if (p.GetCustomAttribute<OptionalAttribute>() != null && Empty(v)) continue;
                Write(w, NameOf(p), v, p.GetCustomAttribute<AlwaysAttribute>() != null);
            }
        }

        static void Write(XmlWriter w, string name, object v, bool always)
        {
            if (v == null) return;
            var e = v as XmlElementBase;
            if (e != null)
            {
                if (!always && e.IsEmpty()) return;
                w.WriteStartElement(name);
                e.WriteXml(w);
                w.WriteEndElement();
                return;
            }
            string s;
            if (v is decimal) s = ((decimal)v).ToString("0.00", CultureInfo.InvariantCulture);
            else if (v is DateTime) s = ((DateTime)v).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture);
            else s = Convert.ToString(v, CultureInfo.InvariantCulture);
            if (!string.IsNullOrEmpty(s)) w.WriteElementString(name, s);
        }

        /// <summary>Reads the children of the element the reader stands on and moves past its end.</summary>
        public virtual void ReadXml(XmlReader r)
        {
            r.MoveToContent();
            if (r.IsEmptyElement) { r.Read(); return; }
            var props = Props(GetType());
            r.ReadStartElement();
            while (true)
            {
                r.MoveToContent();
                if (r.NodeType == XmlNodeType.EndElement || r.NodeType == XmlNodeType.None) break;
                if (r.NodeType != XmlNodeType.Element) { r.Read(); continue; }
                var p = props.FirstOrDefault(x => NameOf(x) == r.LocalName);
                if (p == null) { r.Skip(); continue; }
                var t = p.PropertyType;
                if (t.IsGenericType && t.GetGenericTypeDefinition() == typeof(List<>))
                {
                    var list = (IList)p.GetValue(this, null);
                    var it = t.GetGenericArguments()[0];
                    if (typeof(XmlElementBase).IsAssignableFrom(it))
                    {
                        var item = (XmlElementBase)Activator.CreateInstance(it);
                        item.ReadXml(r);
                        list.Add(item);
                    }
                    else list.Add(Parse(r.ReadElementContentAsString(), it));
                }
                else if (typeof(XmlElementBase).IsAssignableFrom(t))
                {
                    var child = (XmlElementBase)p.GetValue(this, null);
                    if (child == null) { child = (XmlElementBase)Activator.CreateInstance(t); p.SetValue(this, child, null); }
                    child.ReadXml(r);
                }
                else
                {
                    var v = Parse(r.ReadElementContentAsString(), t);
                    if (v != null || Nullable.GetUnderlyingType(t) != null || !t.IsValueType) p.SetValue(this, v, null);
                }
            }
            if (r.NodeType == XmlNodeType.EndElement) r.ReadEndElement();
        }

        static object Parse(string s, Type t)
        {
            var u = Nullable.GetUnderlyingType(t) ?? t;
            s = s == null ? null : s.Trim();
            if (u == typeof(string)) return s;
            if (string.IsNullOrEmpty(s)) return null;
            if (u == typeof(decimal)) return decimal.Parse(s, NumberStyles.Number, CultureInfo.InvariantCulture);
            if (u == typeof(DateTime)) return DateTime.Parse(s, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces);
            return Convert.ChangeType(s, u, CultureInfo.InvariantCulture);
        }
    }
}
