// Part of the List & Label 22 stand-in: writes text lines as a plain PDF (Helvetica, A4 pages).
namespace combit.ListLabel22
{
    using System;
    using System.Collections.Generic;
    using System.Globalization;
    using System.IO;
    using System.Text;

    /// <summary>
    /// Writes only plain text lines, cut every 100 characters and 56 lines to a page, in Helvetica
    /// on A4 pages, whereas List &amp; Label's own PDF export renders the designed report layout.
    /// </summary>
    internal static class PdfWriter
    {
        private const int LinesPerPage = 56;
        private const int MaxChars = 100;

        public static void Write(string file, string title, IList<string> lines)
        {
            var wrapped = new List<string>();
            foreach (string line in lines)
            {
                string rest = line ?? "";
                do
                {
                    wrapped.Add(rest.Length > MaxChars ? rest.Substring(0, MaxChars) : rest);
                    rest = rest.Length > MaxChars ? rest.Substring(MaxChars) : "";
                }
                while (rest.Length > 0);
            }

            var pages = new List<List<string>>();
            for (int i = 0; i < wrapped.Count || pages.Count == 0; i += LinesPerPage)
            {
                pages.Add(wrapped.GetRange(i, Math.Min(LinesPerPage, Math.Max(0, wrapped.Count - i))));
            }

            // Objects: 1 catalog, 2 pages, 3 font, 4 info, then a page and its content per page.
            var objects = new List<string>();
            var kids = new StringBuilder();
            for (int p = 0; p < pages.Count; p++)
            {
                kids.Append(5 + 2 * p).Append(" 0 R ");
            }
            objects.Add("<< /Type /Catalog /Pages 2 0 R >>");
            objects.Add("<< /Type /Pages /Kids [" + kids.ToString().Trim() + "] /Count " + pages.Count + " >>");
            objects.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>");
            objects.Add("<< /Title (" + Escape(title) + ") /Producer (combit.ListLabel22 stand-in) >>");
            foreach (List<string> page in pages)
            {
                var content = new StringBuilder("BT /F1 10 Tf 14 TL 50 800 Td\n");
                foreach (string line in page)
                {
                    content.Append('(').Append(Escape(line)).Append(") '\n");
                }
                content.Append("ET\n");
                int contentObject = objects.Count + 2;
                objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " + contentObject + " 0 R >>");
                objects.Add("<< /Length " + content.Length + " >>\nstream\n" + content + "endstream");
            }

            var pdf = new StringBuilder("%PDF-1.4\n");
            var offsets = new List<int>();
            foreach (string obj in objects)
            {
                offsets.Add(pdf.Length);
                pdf.Append(offsets.Count).Append(" 0 obj\n").Append(obj).Append("\nendobj\n");
            }
            int xref = pdf.Length;
            pdf.Append("xref\n0 ").Append(objects.Count + 1).Append("\n0000000000 65535 f \n");
            foreach (int offset in offsets)
            {
                pdf.Append(offset.ToString("D10", CultureInfo.InvariantCulture)).Append(" 00000 n \n");
            }
            pdf.Append("trailer\n<< /Size ").Append(objects.Count + 1).Append(" /Root 1 0 R /Info 4 0 R >>\nstartxref\n")
               .Append(xref).Append("\n%%EOF\n");

            // Every character written is single-byte ASCII (others are escaped), so lengths and
            // offsets counted in characters are byte counts.
            File.WriteAllBytes(file, Encoding.ASCII.GetBytes(pdf.ToString()));
        }

        /// <summary>A PDF string literal's text: ( ) \ escaped, other than ASCII as WinAnsi octal codes.</summary>
        private static string Escape(string text)
        {
            var sb = new StringBuilder();
            foreach (char c in text ?? "")
            {
                if (c == '(' || c == ')' || c == '\\')
                {
                    sb.Append('\\').Append(c);
                }
                else if (c >= 32 && c < 127)
                {
                    sb.Append(c);
                }
                else
                {
                    int code = c == '\u20AC' ? 0x80 : c < 256 && c >= 160 ? c : '?';
                    sb.Append('\\').Append(Convert.ToString(code, 8).PadLeft(3, '0'));
                }
            }
            return sb.ToString();
        }
    }
}
