// Stands in for the e-invoice exchange (SdI) service that the FatturaElettronica web client calls. It listens
// on 127.0.0.1 and keeps everything in a folder:
//   keys.txt              API keys enabled for the service, one a line (none by default: every key is refused)
//   inviate/<id>.xml      invoice files uploaded (POST api/fatture), with <id>.stato.xml their history of states
//   ricevute/*.xml|.p7m   the inbox: suppliers' invoices handed back by GET api/ricevute
//   contatore.txt         the last IdentificativoSdi given
// An upload is checked as the exchange does (readable file, FatturaPA rules, no duplicate file name): a bad
// file is answered "Scartato" with its errors, a good one "PresoInCarico". Later states are added with
// AggiungiStato (or by editing the .stato.xml file) and handed back by GET api/stati.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Net;
using System.Text;
using System.Threading;
using System.Xml.Serialization;
using FatturaElettronica;
using FatturaElettronica.WebService.Core;

namespace SdiServer
{
    public sealed class SdiServer : IDisposable
    {
        public const string ApiKeyHeader = "X-Api-Key";
        readonly HttpListener listener = new HttpListener();
        readonly string folder;
        readonly object sync = new object();
        Thread thread;

        /// <param name="prefix">for example http://127.0.0.1:8732/</param>
        /// <param name="folder">the service's folder (created when missing)</param>
        public SdiServer(string prefix, string folder)
        {
            this.folder = folder;
            Directory.CreateDirectory(Inviate);
            Directory.CreateDirectory(Ricevute);
            listener.Prefixes.Add(prefix);
        }

        string Inviate { get { return Path.Combine(folder, "inviate"); } }
        string Ricevute { get { return Path.Combine(folder, "ricevute"); } }
        string KeysFile { get { return Path.Combine(folder, "keys.txt"); } }

        public void Start()
        {
            listener.Start();
            thread = new Thread(Loop) { IsBackground = true };
            thread.Start();
        }

        public void Dispose()
        {
            try { listener.Stop(); listener.Close(); } catch (ObjectDisposedException) { }
        }

        /// <summary>Enables an API key (adds it to keys.txt).</summary>
        public void EnableKey(string key)
        {
            lock (sync) File.AppendAllText(KeysFile, key + Environment.NewLine);
        }

        bool IsEnabled(string key)
        {
            if (string.IsNullOrWhiteSpace(key) || !File.Exists(KeysFile)) return false;
            lock (sync) return File.ReadAllLines(KeysFile).Any(l => l.Trim() == key.Trim());
        }

        /// <summary>Adds a state to the history of an uploaded file.</summary>
        public void AggiungiStato(string identificativoSdi, SdiResultStatus status, string descrizione, params string[] errori)
        {
            lock (sync)
            {
                var r = LeggiStato(identificativoSdi);
                var d = new SdiResultDetail { DataOraAggiornamento = Adesso(), Status = status, Descrizione = descrizione };
                d.Errori.AddRange(errori);
                r.History.Add(d);
                r.DataOraAggiornamento = d.DataOraAggiornamento;
                ScriviStato(r);
            }
        }

        /// <summary>The history of an uploaded file.</summary>
        public SdiResult LeggiStato(string identificativoSdi)
        {
            using (var s = File.OpenRead(Path.Combine(Inviate, identificativoSdi + ".stato.xml")))
                return (SdiResult)new XmlSerializer(typeof(SdiResult)).Deserialize(s);
        }

        void ScriviStato(SdiResult r)
        {
            using (var s = File.Create(Path.Combine(Inviate, r.IdentificativoSdi + ".stato.xml")))
                new XmlSerializer(typeof(SdiResult)).Serialize(s, r);
        }

        static DateTime Adesso()
        {
            var n = DateTime.Now;
            return new DateTime(n.Ticks - n.Ticks % TimeSpan.TicksPerSecond, DateTimeKind.Unspecified);
        }

        string NuovoIdentificativo()
        {
            string f = Path.Combine(folder, "contatore.txt");
            long n = File.Exists(f) ? long.Parse(File.ReadAllText(f).Trim(), CultureInfo.InvariantCulture) : 100000000;
            n++;
            File.WriteAllText(f, n.ToString(CultureInfo.InvariantCulture));
            return n.ToString(CultureInfo.InvariantCulture);
        }

        void Loop()
        {
            while (listener.IsListening)
            {
                HttpListenerContext ctx;
                try { ctx = listener.GetContext(); } catch (Exception) { return; }
                try { Answer(ctx); }
                catch (Exception ex)
                {
                    try { Reply(ctx, HttpStatusCode.InternalServerError, ex.Message); } catch (Exception) { }
                }
            }
        }

        void Answer(HttpListenerContext ctx)
        {
            string path = ctx.Request.Url.AbsolutePath.TrimEnd('/').ToLowerInvariant();
            string key = ctx.Request.Headers[ApiKeyHeader];
            bool enabled = IsEnabled(key);
            if (ctx.Request.HttpMethod == "POST" && path.EndsWith("/api/fatture"))
            {
                if (!enabled)
                {
                    var refused = new SdiResult { DataOraAggiornamento = Adesso(), NomeFile = ctx.Request.QueryString["nome"] };
                    refused.History.Add(new SdiResultDetail { DataOraAggiornamento = refused.DataOraAggiornamento, Status = SdiResultStatus.UtenteNonAbilitato, Descrizione = "Chiave di attivazione non abilitata al servizio." });
                    Reply(ctx, HttpStatusCode.Forbidden, Xml(refused));
                    return;
                }
                var body = new MemoryStream();
                ctx.Request.InputStream.CopyTo(body);
                Reply(ctx, HttpStatusCode.OK, Xml(Ricevi(body.ToArray(), ctx.Request.QueryString["nome"], ctx.Request.QueryString["riferimenti"], key)));
                return;
            }
            if (ctx.Request.HttpMethod == "GET" && (path.EndsWith("/api/stati") || path.EndsWith("/api/ricevute")))
            {
                if (!enabled) { Reply(ctx, HttpStatusCode.Forbidden, "Chiave di attivazione non abilitata al servizio."); return; }
                DateTime dal = DateTime.MinValue;
                var q = ctx.Request.QueryString["dal"];
                if (!string.IsNullOrEmpty(q)) dal = DateTime.Parse(q, CultureInfo.InvariantCulture);
                if (path.EndsWith("/api/stati")) Reply(ctx, HttpStatusCode.OK, Xml(Stati(key, dal)));
                else Reply(ctx, HttpStatusCode.OK, Xml(Inbox(dal)));
                return;
            }
            Reply(ctx, HttpStatusCode.NotFound, "");
        }

        SdiResult Ricevi(byte[] file, string nome, string riferimenti, string key)
        {
            lock (sync)
            {
                var r = new SdiResult { IdentificativoSdi = NuovoIdentificativo(), NomeFile = nome, DataOraAggiornamento = Adesso() };
                var esito = new SdiResultDetail { DataOraAggiornamento = r.DataOraAggiornamento };
                r.History.Add(esito);
                var refs = (riferimenti ?? "").Split(new[] { ',' }, StringSplitOptions.RemoveEmptyEntries).Select(s => int.Parse(s, CultureInfo.InvariantCulture)).ToList();
                FatturaBase fattura = null;
                // No signature is checked here, while the exchange verifies the signature of files
                // sent as signed .p7m.
                try { fattura = FatturaBase.CreateInstanceFromXml(new MemoryStream(file), false); }
                catch (Exception ex) { esito.Errori.Add("File non leggibile: " + ex.Message); }
                if (fattura != null)
                {
                    var ord = fattura as FatturaElettronica.Ordinaria.FatturaOrdinaria;
                    if (ord != null)
                        for (int i = 0; i < ord.FatturaElettronicaBody.Count; i++)
                        {
                            var d = ord.FatturaElettronicaBody[i].DatiGenerali.DatiGeneraliDocumento;
                            r.DatiFattura.Add(new DatiFattura { RiferimentoEmittente = i < refs.Count ? refs[i] : -1, Data = d.Data, Numero = d.Numero });
                        }
                    esito.Errori.AddRange(fattura.Validate().Errors.Select(e => e.ToString()));
                }
                // Any non-empty name passes, and duplicates are caught only by name, while the
                // exchange also checks the form of the file name and rejects an invoice already
                // sent under another name.
                if (string.IsNullOrEmpty(nome)) esito.Errori.Add("Nome file mancante.");
                else if (Directory.GetFiles(Inviate, "*.stato.xml").Select(f => Leggi(f)).Any(x => x.NomeFile == nome && x.Ultimo != null && x.Ultimo.Status != SdiResultStatus.Scartato))
                    esito.Errori.Add(string.Format("Nome file duplicato: {0} è già stato trasmesso (00002).", nome));
                if (esito.Errori.Count > 0)
                {
                    esito.Status = SdiResultStatus.Scartato;
                    esito.Descrizione = "File scartato dal sistema di interscambio.";
                }
                else
                {
                    esito.Status = SdiResultStatus.PresoInCarico;
                    esito.Descrizione = "File preso in carico dal sistema di interscambio.";
                }
                File.WriteAllBytes(Path.Combine(Inviate, r.IdentificativoSdi + ".xml"), file);
                File.WriteAllText(Path.Combine(Inviate, r.IdentificativoSdi + ".key"), key ?? "");
                ScriviStato(r);
                return r;
            }
        }

        static SdiResult Leggi(string file)
        {
            using (var s = File.OpenRead(file)) return (SdiResult)new XmlSerializer(typeof(SdiResult)).Deserialize(s);
        }

        List<SdiResult> Stati(string key, DateTime dal)
        {
            lock (sync)
                return Directory.GetFiles(Inviate, "*.stato.xml").Select(Leggi)
                    .Where(r => r.DataOraAggiornamento > dal)
                    .Where(r => File.Exists(Path.Combine(Inviate, r.IdentificativoSdi + ".key")) && File.ReadAllText(Path.Combine(Inviate, r.IdentificativoSdi + ".key")) == key)
                    .OrderBy(r => r.DataOraAggiornamento).ToList();
        }

        List<SdiDocument> Inbox(DateTime dal)
        {
            lock (sync)
            {
                var list = new List<SdiDocument>();
                foreach (var f in Directory.GetFiles(Ricevute).Where(f => f.EndsWith(".xml", StringComparison.OrdinalIgnoreCase) || f.EndsWith(".p7m", StringComparison.OrdinalIgnoreCase)).OrderBy(f => f, StringComparer.Ordinal))
                {
                    var ricezione = File.GetLastWriteTime(f);
                    ricezione = new DateTime(ricezione.Ticks - ricezione.Ticks % TimeSpan.TicksPerSecond);
                    if (ricezione <= dal) continue;
                    string idFile = f + ".sdi";
                    if (!File.Exists(idFile)) File.WriteAllText(idFile, NuovoIdentificativo());
                    list.Add(new SdiDocument { IdentificativoSdi = File.ReadAllText(idFile).Trim(), NomeFile = Path.GetFileName(f), DataOraRicezione = ricezione, Contenuto = File.ReadAllBytes(f) });
                }
                return list;
            }
        }

        static string Xml<T>(T value)
        {
            var sb = new StringWriter();
            new XmlSerializer(typeof(T)).Serialize(sb, value);
            return sb.ToString();
        }

        static void Reply(HttpListenerContext ctx, HttpStatusCode code, string body)
        {
            var bytes = Encoding.UTF8.GetBytes(body ?? "");
            ctx.Response.StatusCode = (int)code;
            ctx.Response.ContentType = "application/xml; charset=utf-8";
            ctx.Response.ContentLength64 = bytes.Length;
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length);
            ctx.Response.OutputStream.Close();
        }

        /// <summary>SdiServer.exe http://127.0.0.1:8732/ folder — runs until Enter or the process ends.</summary>
        public static int Main(string[] args)
        {
            if (args.Length < 2)
            {
                Console.Error.WriteLine("uso: SdiServer.exe http://127.0.0.1:8732/ <cartella>");
                return 2;
            }
            using (var s = new SdiServer(args[0], args[1]))
            {
                s.Start();
                Console.WriteLine("Servizio di interscambio su {0}, cartella {1}", args[0], Path.GetFullPath(args[1]));
                if (Console.IsInputRedirected) Thread.Sleep(Timeout.Infinite);
                Console.ReadLine();
            }
            return 0;
        }
    }
}
