// Part of the List & Label 22 stand-in: its plain windows (layout editor, print options,
// preview) and its printer output.
namespace combit.ListLabel22
{
    using System;
    using System.Collections.Generic;
    using System.Drawing;
    using System.Drawing.Printing;
    using System.Windows.Forms;

    internal static class Dialogs
    {
        /// <summary>Edits the project text; returns Nothing when cancelled.</summary>
        public static string EditLayout(IntPtr parentHandle, string title, string text)
        {
            using (var form = NewDialog(title, 420, 480))
            {
                // The project is edited as plain text in a text box, unlike List & Label, whose
                // designer edits layouts graphically.
                var box = new TextBox { Multiline = true, ScrollBars = ScrollBars.Both, Dock = DockStyle.Fill, Text = text.Replace("\r\n", "\n").Replace("\n", "\r\n") };
                form.Controls.Add(box);
                AddButtons(form);
                return ShowDialog(form, parentHandle) == DialogResult.OK ? box.Text : null;
            }
        }

        public static bool PrintOptions(IntPtr parentHandle, string title, ref string target, ref int copies)
        {
            using (var form = NewDialog(title, 300, 150))
            {
                var targets = new[] { "PRN", "PDF", "PRV" };
                var output = new ComboBox { DropDownStyle = ComboBoxStyle.DropDownList, Location = new Point(100, 12), Width = 170 };
                output.Items.AddRange(new object[] { "Stampante", "File PDF", "Anteprima" });
                output.SelectedIndex = Math.Max(0, Array.IndexOf(targets, (target ?? "").ToUpperInvariant()));
                var count = new NumericUpDown { Minimum = 1, Maximum = 999, Value = Math.Max(1, copies), Location = new Point(100, 42), Width = 60 };
                form.Controls.Add(new Label { Text = "Destinazione", Location = new Point(10, 15), AutoSize = true });
                form.Controls.Add(output);
                form.Controls.Add(new Label { Text = "Copie", Location = new Point(10, 45), AutoSize = true });
                form.Controls.Add(count);
                AddButtons(form);
                if (ShowDialog(form, parentHandle) != DialogResult.OK)
                {
                    return false;
                }
                target = targets[output.SelectedIndex];
                copies = (int)count.Value;
                return true;
            }
        }

        public static void ShowPreview(IntPtr parentHandle, string previewFile)
        {
            using (var form = NewDialog("Anteprima", 640, 720))
            {
                form.Controls.Add(new ListLabelPreviewControl { Dock = DockStyle.Fill, FileName = previewFile });
                ShowDialog(form, parentHandle);
            }
        }

        /// <summary>Sends the lines to the default printer.</summary>
        public static void PrintLines(string title, IList<string> lines)
        {
            using (var document = new PrintDocument { DocumentName = title })
            using (var font = new Font(FontFamily.GenericMonospace, 9))
            {
                int next = 0;
                document.PrintPage += (sender, e) =>
                {
                    float y = e.MarginBounds.Top;
                    while (next < lines.Count && y + font.GetHeight(e.Graphics) <= e.MarginBounds.Bottom)
                    {
                        // Lines are drawn one under another in a monospaced font, with no layout
                        // objects, unlike List & Label, which prints the designed report.
                        e.Graphics.DrawString(lines[next++], font, Brushes.Black, e.MarginBounds.Left, y);
                        y += font.GetHeight(e.Graphics);
                    }
                    e.HasMorePages = next < lines.Count;
                };
                document.Print();
            }
        }

        private static Form NewDialog(string title, int width, int height)
        {
            return new Form { Text = title, ClientSize = new Size(width, height), StartPosition = FormStartPosition.CenterParent, MinimizeBox = false, ShowInTaskbar = false };
        }

        private static void AddButtons(Form form)
        {
            var panel = new FlowLayoutPanel { Dock = DockStyle.Bottom, FlowDirection = FlowDirection.RightToLeft, Height = 36 };
            var cancel = new Button { Text = "Annulla", DialogResult = DialogResult.Cancel };
            var ok = new Button { Text = "OK", DialogResult = DialogResult.OK };
            panel.Controls.Add(cancel);
            panel.Controls.Add(ok);
            form.Controls.Add(panel);
            form.AcceptButton = ok;
            form.CancelButton = cancel;
        }

        private static DialogResult ShowDialog(Form form, IntPtr parentHandle)
        {
            Control parent = parentHandle == IntPtr.Zero ? null : Control.FromHandle(parentHandle);
            return parent == null ? form.ShowDialog() : form.ShowDialog(parent);
        }
    }
}
