// Stands in for the FatturaElettronica library's extension methods (FatturaElettronica.Extensions):
// writing an invoice as HTML through an XSL style sheet.
using System;
using System.IO;
using System.Net;
using System.Text;
using System.Xml;
using System.Xml.Xsl;

namespace FatturaElettronica.Extensions
{
    public static class FatturaBaseExtensions
    {
        /// <summary>
        /// Writes the invoice as HTML with the style sheet <paramref name="xslFile"/> (a path, or a name looked
        /// up beside the program). Without that file the HTML is a plain listing of the invoice's elements.
        /// </summary>
        public static void WriteHtml(this FatturaBase fattura, string outPath, string xslFile)
        {
            var xml = new StringBuilder();
            using (var w = XmlWriter.Create(xml, new XmlWriterSettings { Indent = true })) fattura.WriteXml(w);
            string xsl = FindStyleSheet(xslFile);
            if (xsl != null)
            {
                var t = new XslCompiledTransform();
                t.Load(xsl);
                using (var r = XmlReader.Create(new StringReader(xml.ToString())))
                using (var w = XmlWriter.Create(outPath, t.OutputSettings)) t.Transform(r, w);
                return;
            }
            var doc = new XmlDocument();
            doc.LoadXml(xml.ToString());
            var html = new StringBuilder();
            html.Append("<html><head><meta charset=\"utf-8\"><style>body{font-family:Verdana;font-size:11px} div{margin-left:14px} b{color:#334}</style></head><body>");
            html.AppendFormat("<h3>Fattura elettronica {0}</h3>", WebUtility.HtmlEncode(fattura.GetFormatoTrasmissione()));
            foreach (XmlNode n in doc.DocumentElement.ChildNodes) Render(n, html);
            html.Append("</body></html>");
            File.WriteAllText(outPath, html.ToString(), new UTF8Encoding(false));
        }

        static string FindStyleSheet(string xslFile)
        {
            if (string.IsNullOrEmpty(xslFile)) return null;
            if (File.Exists(xslFile)) return xslFile;
            foreach (var dir in new[] { AppDomain.CurrentDomain.BaseDirectory, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FogliStile") })
            {
                var p = Path.Combine(dir, xslFile);
                if (File.Exists(p)) return p;
            }
            return null;
        }

        static void Render(XmlNode n, StringBuilder html)
        {
            if (n.NodeType != XmlNodeType.Element) return;
            bool leaf = n.ChildNodes.Count == 1 && n.FirstChild.NodeType == XmlNodeType.Text;
            if (leaf)
            {
                string text = n.InnerText;
                if (n.Name == "Attachment") text = string.Format("[{0} byte]", (text.Length * 3) / 4);
                html.AppendFormat("<div>{0}: <b>{1}</b></div>", WebUtility.HtmlEncode(n.Name), WebUtility.HtmlEncode(text));
                return;
            }
            html.AppendFormat("<div><u>{0}</u>", WebUtility.HtmlEncode(n.Name));
            foreach (XmlNode c in n.ChildNodes) Render(c, html);
            html.Append("</div>");
        }
    }
}
