// Stands in for List & Label 22's print core (ListLabel.Core): it runs a print job over the project
// file the program hands it and the variables and fields declared for each record, and writes what
// it was given as plain text: a preview file beside the project, a PDF, or the default printer.
namespace combit.ListLabel22
{
    using System;
    using System.Collections.Generic;
    using System.IO;
    using System.Linq;
    using System.Text;

    public enum LlOption
    {
    }

    public enum LlProject
    {
        List,
        Label,
    }

    public enum LlPrintMode
    {
        Export,
        Preview,
    }

    public enum LlExtensionType
    {
        Export,
    }

    public enum LlPrintOption
    {
        Copies,
    }

    public enum LlPrintOptionString
    {
        Export,
    }

    public enum LlBoxType
    {
        NormalMeter,
    }

    public class LlCore
    {
        private readonly ListLabel owner;
        private readonly Dictionary<LlOption, int> options = new Dictionary<LlOption, int>();
        private readonly Dictionary<string, string> parameters = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
        private Job job;

        internal LlCore(ListLabel owner)
        {
            this.owner = owner;
        }

        /// <summary>
        /// Only stores the value and returns 0; no option changes what this core does, unlike List
        /// &amp; Label, where options alter its behaviour.
        /// </summary>
        public int LlSetOption(LlOption option, int value)
        {
            this.options[option] = value;
            return 0;
        }

        public void LlXSetParameter(LlExtensionType extensionType, string extensionName, string key, string value)
        {
            // The extension type and name are ignored, so all extensions share one set of keys
            // here, unlike List & Label, which keeps parameters per extension.
            this.parameters[key] = value;
        }

        public string LlXGetParameter(LlExtensionType extensionType, string extensionName, string key)
        {
            string value;
            return this.parameters.TryGetValue(key, out value) ? value : "";
        }

        /// <summary>Opens the layout editor on the project file, offering the declared names.</summary>
        public int LlDefineLayout(IntPtr parentHandle, string title, LlProject project, string projectFile)
        {
            string text = File.Exists(projectFile)
                ? File.ReadAllText(projectFile)
                : Path.GetFileNameWithoutExtension(projectFile) + Environment.NewLine
                  + string.Join(Environment.NewLine, this.owner.Variables.Snapshot().Concat(this.owner.Fields.Snapshot()).Select(p => p.Key));
            // The project type is not used, so lists and labels open the same text editor, whereas
            // List & Label opens its designer for the chosen kind.
            string edited = Dialogs.EditLayout(parentHandle, title, text);
            if (edited == null)
            {
                throw new LL_User_Aborted_Exception();
            }
            Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(projectFile)));
            File.WriteAllText(projectFile, edited);
            return 0;
        }

        /// <summary>Starts a job; refused while another job is still open (not yet ended by LlPrintEnd).</summary>
        public int LlPrintStart(LlProject project, string projectFile, LlPrintMode printMode)
        {
            if (this.job != null)
            {
                throw new ListLabelException("Un lavoro di stampa è già in corso.");
            }
            this.job = new Job(project, projectFile, printMode);
            return 0;
        }

        public int LlPrintWithBoxStart(LlProject project, string projectFile, LlPrintMode printMode, LlBoxType boxType, IntPtr parentHandle, string boxText)
        {
            // The box type and parent handle are ignored and no progress box appears, unlike List
            // & Label, which shows one during the print.
            this.LlPrintStart(project, projectFile, printMode);
            this.job.BoxText = boxText;
            return 0;
        }

        /// <summary>Lets the user pick the output and the copies; cancelling aborts the print.</summary>
        public int LlPrintOptionsDialog(IntPtr parentHandle, string text)
        {
            Job j = this.ActiveJob();
            string target = j.Target;
            int copies = j.Copies;
            if (!Dialogs.PrintOptions(parentHandle, text, ref target, ref copies))
            {
                j.Aborted = true;
                throw new LL_User_Aborted_Exception();
            }
            j.Target = target;
            j.Copies = copies;
            return 0;
        }

        public string LlPrintGetOptionString(LlPrintOptionString option)
        {
            return this.ActiveJob().Target;
        }

        public int LlPrintSetOptionString(LlPrintOptionString option, string value)
        {
            this.ActiveJob().Target = value;
            return 0;
        }

        public int LlPrintGetOption(LlPrintOption option)
        {
            return this.ActiveJob().Copies;
        }

        public int LlPrintSetOption(LlPrintOption option, int value)
        {
            this.ActiveJob().Copies = value;
            return 0;
        }

        public int LlPrintSetBoxText(string text, int percentage)
        {
            // Only the text is kept; the percentage is ignored and nothing is displayed, whereas
            // List & Label updates its progress meter.
            this.ActiveJob().BoxText = text;
            return 0;
        }

        /// <summary>Prints the current variables: a new label, or the head of a new page.</summary>
        public bool LlPrint()
        {
            Job j = this.ActiveJob();
            if (j.Current == null || j.Project == LlProject.Label)
            {
                j.Current = new Page(j.Filter(this.owner.Variables.Snapshot()));
                j.Pages.Add(j.Current);
            }
            return true;
        }

        /// <summary>Prints the current fields as one row of the page's table.</summary>
        public int LlPrintFields()
        {
            Job j = this.ActiveJob();
            if (j.Current == null)
            {
                this.LlPrint();
            }
            j.Current.Rows.Add(j.Filter(this.owner.Fields.Snapshot()));
            return 0;
        }

        public int LlPrintFieldsEnd()
        {
            this.ActiveJob();
            return 0;
        }

        public int LlPrintEnableObject(string objectName, bool enable)
        {
            // The object name and flag are ignored, so nothing is ever hidden, unlike List &
            // Label, which leaves a disabled object out of the print.
            this.ActiveJob();
            return 0;
        }

        /// <summary>Ends the current record: the next LlPrint starts a new page.</summary>
        public int LlPrintResetProjectState()
        {
            this.ActiveJob().Current = null;
            return 0;
        }

        public int LlPrintEnd()
        {
            return this.LlPrintEnd(0);
        }

        /// <summary>Writes the job to its output: preview file, PDF or printer. An aborted job is discarded.</summary>
        public int LlPrintEnd(int pages)
        {
            Job j = this.job;
            this.job = null;
            if (j == null || j.Aborted)
            {
                return 0;
            }
            // Every output, PDF and printer included, receives these plain text lines rather than
            // the designed layout List & Label would render.
            List<string> lines = j.Render();
            if (j.Mode == LlPrintMode.Preview || string.Equals(j.Target, "PRV", StringComparison.OrdinalIgnoreCase))
            {
                File.WriteAllLines(PreviewFile(j.ProjectFile), lines.ToArray(), Encoding.UTF8);
            }
            else if (string.Equals(j.Target, "PDF", StringComparison.OrdinalIgnoreCase))
            {
                string folder = this.LlXGetParameter(LlExtensionType.Export, "PDF", "Export.Path");
                string file = this.LlXGetParameter(LlExtensionType.Export, "PDF", "Export.File");
                if (folder == "")
                {
                    folder = Environment.GetFolderPath(Environment.SpecialFolder.Desktop);
                }
                if (file == "")
                {
                    file = Path.GetFileNameWithoutExtension(j.ProjectFile) + ".pdf";
                }
                Directory.CreateDirectory(folder);
                PdfWriter.Write(Path.Combine(folder, file), j.Title, lines);
            }
            else
            {
                // The copies chosen in the options dialog are not passed on, so one copy prints,
                // unlike List & Label, which prints the chosen number.
                Dialogs.PrintLines(j.Title, lines);
            }
            return 0;
        }

        public int LlPreviewDisplay(string projectFile, string path, IntPtr parentHandle)
        {
            // The path argument is ignored and the preview is always read from the .ll file beside
            // the project, while List & Label looks for preview files in the given path.
            Dialogs.ShowPreview(parentHandle, PreviewFile(projectFile));
            return 0;
        }

        public int LlPreviewDeleteFiles(string projectFile, string path)
        {
            // The path argument is ignored here too, so only the file beside the project is
            // deleted.
            File.Delete(PreviewFile(projectFile));
            return 0;
        }

        internal static string PreviewFile(string projectFile)
        {
            return Path.ChangeExtension(projectFile, ".ll");
        }

        private Job ActiveJob()
        {
            if (this.job == null)
            {
                throw new ListLabelException("Nessun lavoro di stampa avviato.");
            }
            return this.job;
        }

        private sealed class Page
        {
            public readonly IList<KeyValuePair<string, string>> Variables;
            public readonly List<IList<KeyValuePair<string, string>>> Rows = new List<IList<KeyValuePair<string, string>>>();

            public Page(IList<KeyValuePair<string, string>> variables)
            {
                this.Variables = variables;
            }
        }

        /// <summary>
        /// One print job. The project file is plain text: its first line is the title, and any
        /// further lines name the variables and fields to print, in order (none: all of them).
        /// </summary>
        private sealed class Job
        {
            public readonly LlProject Project;
            public readonly string ProjectFile;
            public readonly LlPrintMode Mode;
            public readonly string Title;
            public readonly List<Page> Pages = new List<Page>();
            public Page Current;
            public string Target = "PRN";
            public int Copies = 1;
            public bool Aborted;
            public string BoxText;
            private readonly List<string> layout;

            public Job(LlProject project, string projectFile, LlPrintMode mode)
            {
                if (!File.Exists(projectFile))
                {
                    throw new ListLabelException("File di progetto non trovato: " + projectFile);
                }
                // The project is read as plain text lines, not in List & Label's own project file
                // format.
                string[] lines = File.ReadAllLines(projectFile);
                this.Project = project;
                this.ProjectFile = projectFile;
                this.Mode = mode;
                this.Title = lines.Length > 0 ? lines[0].Trim() : Path.GetFileNameWithoutExtension(projectFile);
                this.layout = lines.Skip(1).Select(l => l.Trim()).Where(l => l != "").ToList();
            }

            public IList<KeyValuePair<string, string>> Filter(IList<KeyValuePair<string, string>> values)
            {
                if (this.layout.Count == 0)
                {
                    return values;
                }
                return this.layout
                    .SelectMany(name => values.Where(p => string.Equals(p.Key, name, StringComparison.OrdinalIgnoreCase)))
                    .ToList();
            }

            public List<string> Render()
            {
                var lines = new List<string> { this.Title };
                int number = 0;
                foreach (Page page in this.Pages)
                {
                    number++;
                    lines.Add("");
                    lines.Add((this.Project == LlProject.Label ? "Etichetta " : "Pagina ") + number);
                    foreach (var v in page.Variables)
                    {
                        lines.Add(v.Key + ": " + v.Value);
                    }
                    if (page.Rows.Count > 0)
                    {
                        lines.Add(string.Join(" | ", page.Rows[0].Select(p => p.Key)));
                        foreach (var row in page.Rows)
                        {
                            lines.Add(string.Join(" | ", row.Select(p => p.Value)));
                        }
                    }
                }
                return lines;
            }
        }
    }
}
