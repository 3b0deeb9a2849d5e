// Stands in for Word's Application, Documents, Document and Selection. CreateObject("Word.Application")
// finds Application through its ProgId (there is no COM here). Documents are kept in a plain text
// format (see DocFormat), shown in a simple window while the application is visible.
namespace Microsoft.Office.Interop.Word
{
    using System;
    using System.Collections.Generic;
    using System.IO;
    using System.Linq;
    using System.Runtime.InteropServices;
    using System.Text;

    [ProgId("Word.Application")]
    public class Application
    {
        internal readonly List<Document> Open = new List<Document>();
        private readonly Documents documents;
        private Document active;
        private bool visible;

        public Application()
        {
            this.documents = new Documents(this);
        }

        public Documents Documents
        {
            get { return this.documents; }
        }

        /// <summary>While visible, every open document is shown in its own window.</summary>
        public bool Visible
        {
            get { return this.visible; }
            set
            {
                this.visible = value;
                foreach (Document document in this.Open.ToArray())
                {
                    document.ShowWindow(value);
                }
            }
        }

        public Document ActiveDocument
        {
            get
            {
                if (this.active == null)
                {
                    throw new COMException("Nessun documento aperto.");
                }
                return this.active;
            }
        }

        /// <summary>
        /// Unlike Word's Selection, this one exposes no text or range members and only remembers
        /// the active document, and each read makes a new one.
        /// </summary>
        public Selection Selection
        {
            get { return new Selection(this.ActiveDocument); }
        }

        public string ActivePrinter { get; set; }

        public void Quit(object SaveChanges = null, object OriginalFormat = null, object RouteDocument = null)
        {
            foreach (Document document in this.Open.ToArray())
            {
                document.Close(SaveChanges);
            }
        }

        internal void Add(Document document)
        {
            this.Open.Add(document);
            this.Activate(document);
            if (this.visible)
            {
                document.ShowWindow(true);
            }
        }

        internal void Activate(Document document)
        {
            this.active = document;
        }

        internal void Remove(Document document)
        {
            this.Open.Remove(document);
            if (this.active == document)
            {
                this.active = this.Open.LastOrDefault();
            }
        }
    }

    public class Documents
    {
        private readonly Application application;
        private int created;

        internal Documents(Application application)
        {
            this.application = application;
        }

        /// <summary>Opens a document file; a document already open is returned as it is.</summary>
        public Document Open(object FileName, object ConfirmConversions = null, object ReadOnly = null, object AddToRecentFiles = null)
        {
            // ConfirmConversions, ReadOnly and AddToRecentFiles are ignored, and the file is read
            // only in DocFormat's text form, never as a Word .doc or .docx file.
            string path = Path.GetFullPath(Convert.ToString(FileName));
            Document document = this.application.Open.FirstOrDefault(d => string.Equals(d.FullName, path, StringComparison.OrdinalIgnoreCase));
            if (document != null)
            {
                this.application.Activate(document);
                return document;
            }
            if (!File.Exists(path))
            {
                throw new COMException("Impossibile trovare il file " + path + ".");
            }
            document = new Document(this.application, Path.GetFileName(path), DocFormat.Parse(File.ReadAllText(path, Encoding.UTF8)));
            document.FullName = path;
            this.application.Add(document);
            return document;
        }

        public Document Add(object Template = null, object NewTemplate = null, object DocumentType = null, object Visible = null)
        {
            // All four arguments are ignored, so a document added with Visible false still gets a
            // window while the application is visible, where Word would keep it out of sight.
            var document = new Document(this.application, "Documento" + (++this.created), new List<object> { new Paragraph("") });
            this.application.Add(document);
            return document;
        }
    }

    public class Selection
    {
        internal Selection(Document document)
        {
            this.Document = document;
        }

        internal Document Document { get; private set; }
    }

    public class Document
    {
        internal List<object> Blocks;
        private readonly Application application;
        private readonly MailMerge mailMerge;
        private WordWindow window;

        internal Document(Application application, string name, List<object> blocks)
        {
            this.application = application;
            this.Name = name;
            this.Blocks = blocks;
            this.mailMerge = new MailMerge(this);
            this.Saved = true;
        }

        public string Name { get; private set; }

        /// <summary>The file the document was opened from or saved to; null while it has none.</summary>
        public string FullName { get; internal set; }

        public Application Application
        {
            get { return this.application; }
        }

        public MailMerge MailMerge
        {
            get { return this.mailMerge; }
        }

        public Range Content
        {
            get { return new Range(this); }
        }

        public Tables Tables
        {
            get { return new Tables(this); }
        }

        public bool Saved { get; set; }

        public void Select()
        {
            this.application.Activate(this);
        }

        public void SaveAs(object FileName, object FileFormat = null)
        {
            string path = Path.GetFullPath(Convert.ToString(FileName));
            // FileFormat is ignored: every save writes DocFormat text, whatever format is asked
            // for.
            File.WriteAllText(path, DocFormat.Serialize(this.Blocks), Encoding.UTF8);
            this.FullName = path;
            this.Name = Path.GetFileName(path);
            this.Saved = true;
            if (this.window != null)
            {
                this.window.Text = this.Name + " - Word";
            }
        }

        public void Save()
        {
            if (this.FullName == null)
            {
                throw new COMException("Il documento " + this.Name + " non ha un file: usare SaveAs.");
            }
            this.SaveAs(this.FullName);
        }

        public void Close(object SaveChanges = null, object OriginalFormat = null, object RouteDocument = null)
        {
            // Only a bool true saves here. Word's wdSaveChanges, a WdSaveOptions value, saves
            // nothing in this stub, and the default closes without saving where Word would prompt.
            if (SaveChanges is bool && (bool)SaveChanges && !this.Saved)
            {
                this.Save();
            }
            this.ShowWindow(false);
            this.application.Remove(this);
        }

        public void PrintOut(object Background = null)
        {
            MailMerge.Print(this.application.ActivePrinter, this.Name, DocFormat.Serialize(this.Blocks));
        }

        internal void ShowWindow(bool show)
        {
            if (show && this.window == null)
            {
                this.window = new WordWindow(this);
                this.window.FormClosed += (s, e) => this.window = null;
                this.window.Show();
            }
            else if (!show && this.window != null)
            {
                this.window.Close();
            }
        }
    }
}
