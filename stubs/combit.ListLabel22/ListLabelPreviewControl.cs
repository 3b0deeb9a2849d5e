// Stands in for List & Label 22's preview control: it shows the preview file a print job wrote.
namespace combit.ListLabel22
{
    using System;
    using System.IO;
    using System.Text;
    using System.Windows.Forms;

    public class ListLabelPreviewControl : UserControl
    {
        private readonly TextBox view = new TextBox { Multiline = true, ReadOnly = true, ScrollBars = ScrollBars.Both, WordWrap = false, Dock = DockStyle.Fill };
        private string fileName = "";

        public ListLabelPreviewControl()
        {
            this.Controls.Add(this.view);
        }

        /// <summary>The preview file shown; setting "" lets go of it.</summary>
        public string FileName
        {
            get { return this.fileName; }
            set
            {
                this.fileName = value ?? "";
                this.view.Text = this.fileName != "" && File.Exists(this.fileName)
                    ? File.ReadAllText(this.fileName, Encoding.UTF8).Replace("\r\n", "\n").Replace("\n", Environment.NewLine)
                    : "";
            }
        }
    }
}
