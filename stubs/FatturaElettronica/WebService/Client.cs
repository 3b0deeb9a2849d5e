// Stands in for the FatturaElettronica library's exchange-service web client
// (FatturaElettronica.WebService.Client): uploads an invoice file and downloads the states of the files
// sent and the suppliers' files received, over HTTP, authenticated by the company's API key.
// Address: the base address the caller passes (the program takes it from a setting).
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Http;
using System.Text;
using System.Threading.Tasks;
using System.Xml;
using System.Xml.Serialization;
using FatturaElettronica.WebService.Core;

namespace FatturaElettronica.WebService.Client
{
    public class Client : IDisposable
    {
        public const string ApiKeyHeader = "X-Api-Key";
        readonly HttpClient http;

        public Client(Uri baseAddress, string apiKey)
        {
            BaseAddress = baseAddress;
            ApiKey = apiKey;
            http = new HttpClient { BaseAddress = baseAddress, Timeout = TimeSpan.FromSeconds(60) };
            http.DefaultRequestHeaders.Add(ApiKeyHeader, apiKey ?? "");
        }

        public Uri BaseAddress { get; }
        public string ApiKey { get; }

        /// <summary>The last answer of the service (503 when it could not be reached).</summary>
        public HttpResponseMessage Response { get; private set; }

        /// <summary>Resource of the service for a downloadable type: states (SdiResult) or received files (SdiDocument).</summary>
        static string ResourceOf(Type t)
        {
            if (t == typeof(SdiResult)) return "api/stati";
            if (t == typeof(SdiDocument)) return "api/ricevute";
            throw new NotSupportedException(t.FullName);
        }

        /// <summary>Everything of type T changed at the service after <paramref name="since"/>; empty unless Response is 200.</summary>
        public async Task<List<T>> Download<T>(DateTime since)
        {
            string url = string.Format("{0}?dal={1}", ResourceOf(typeof(T)), Uri.EscapeDataString(since.ToString("yyyy-MM-ddTHH:mm:ss.fff", System.Globalization.CultureInfo.InvariantCulture)));
            var body = await Send(() => new HttpRequestMessage(HttpMethod.Get, url)).ConfigureAwait(false);
            if (Response.StatusCode != HttpStatusCode.OK || string.IsNullOrEmpty(body)) return new List<T>();
            return (List<T>)new XmlSerializer(typeof(List<T>)).Deserialize(new StringReader(body));
        }

        /// <summary>
        /// Sends one invoice file; <paramref name="riferimentiEmittente"/> are the sender's references of its
        /// bodies, in order. Returns the service's answer (also for a refusal), or null when there is none.
        /// </summary>
        public async Task<SdiResult> Upload(FatturaBase fattura, string nomeFile, IEnumerable<int> riferimentiEmittente)
        {
            var xml = new MemoryStream();
            using (var w = XmlWriter.Create(xml, new XmlWriterSettings { Indent = true, Encoding = new UTF8Encoding(false) })) fattura.WriteXml(w);
            var bytes = xml.ToArray();
            string url = string.Format("api/fatture?nome={0}&riferimenti={1}", Uri.EscapeDataString(nomeFile ?? ""), string.Join(",", riferimentiEmittente ?? Enumerable.Empty<int>()));
            var body = await Send(() =>
            {
                var m = new HttpRequestMessage(HttpMethod.Post, url);
                m.Content = new ByteArrayContent(bytes);
                m.Content.Headers.ContentType = new System.Net.Http.Headers.MediaTypeHeaderValue("application/xml");
                return m;
            }).ConfigureAwait(false);
            if (string.IsNullOrEmpty(body)) return null;
            try { return (SdiResult)new XmlSerializer(typeof(SdiResult)).Deserialize(new StringReader(body)); }
            catch (InvalidOperationException) { return null; }
        }

        async Task<string> Send(Func<HttpRequestMessage> request)
        {
            try
            {
                Response = await http.SendAsync(request()).ConfigureAwait(false);
                return Response.Content == null ? null : await Response.Content.ReadAsStringAsync().ConfigureAwait(false);
            }
            catch (Exception ex) when (ex is HttpRequestException || ex is TaskCanceledException || ex is WebException)
            {
                Response = new HttpResponseMessage(HttpStatusCode.ServiceUnavailable) { ReasonPhrase = ex.Message };
                return null;
            }
        }

        public void Dispose() { http.Dispose(); }
    }
}
