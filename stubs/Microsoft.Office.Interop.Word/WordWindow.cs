// Part of the Word stand-in: the window that shows an open document while Word is visible. The
// text is the document in its file format; Salva writes it back, and a document with a data
// source lists that source's fields, a double click inserting one at the caret.
namespace Microsoft.Office.Interop.Word
{
    using System;
    using System.Windows.Forms;

    internal sealed class WordWindow : Form
    {
        private readonly Document document;
        private readonly TextBox text = new TextBox { Multiline = true, ScrollBars = ScrollBars.Both, Dock = DockStyle.Fill, AcceptsReturn = true, AcceptsTab = true };

        public WordWindow(Document document)
        {
            this.document = document;
            this.Text = document.Name + " - Word";
            this.Width = 700;
            this.Height = 600;
            this.text.Text = DocFormat.Serialize(document.Blocks).Replace("\n", Environment.NewLine);
            this.Controls.Add(this.text);
            if (document.MailMerge.DataSourceName != null)
            {
                var fields = new ListBox { Dock = DockStyle.Right, Width = 180 };
                fields.Items.AddRange(document.MailMerge.DataSourceFields().ToArray());
                fields.DoubleClick += (s, e) =>
                {
                    if (fields.SelectedItem != null)
                    {
                        this.text.SelectedText = "{MERGEFIELD " + fields.SelectedItem + "}";
                    }
                };
                this.Controls.Add(fields);
            }
            var save = new Button { Text = "Salva", Dock = DockStyle.Bottom };
            save.Click += (s, e) => this.SaveDocument();
            this.Controls.Add(save);
        }

        private void SaveDocument()
        {
            this.document.Blocks = DocFormat.Parse(this.text.Text.Replace("\r\n", "\n"));
            if (this.document.FullName == null)
            {
                using (var dialog = new SaveFileDialog { FileName = this.document.Name + ".doc" })
                {
                    if (dialog.ShowDialog(this) != DialogResult.OK)
                    {
                        return;
                    }
                    this.document.SaveAs(dialog.FileName);
                }
            }
            else
            {
                this.document.Save();
            }
        }
    }
}
