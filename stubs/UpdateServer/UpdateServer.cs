// Stands in for the maker's update web service (the SOAP service that part 008's UpdateService client
// calls). It listens on 127.0.0.1 and answers GetUpdate, GetUpdateInfo, PingUrlOrIp and the connection
// calls from a folder of update descriptions: one file <applicationId>.xml a program, whose root element
// holds the PatchInfo fields (DownloadPath, FileName, FileSize, Message, Patchnotes, Version with
// Major/Minor/Build/Revision, Enabled, UpdateName, ApplicationName).
using System;
using System.IO;
using System.Net;
using System.Text;
using System.Threading;
using System.Xml;

namespace UpdateServer
{
  public sealed class UpdateServer : IDisposable
  {
    const string Ns = "http://bramevan.com/webservices";
    const string SoapNs = "http://schemas.xmlsoap.org/soap/envelope/";
    readonly HttpListener _listener = new HttpListener();
    readonly string _folder;
    Thread _thread;

    /// <param name="prefix">for example http://127.0.0.1:8731/</param>
    public UpdateServer(string prefix, string folder)
    {
      _folder = folder;
      _listener.Prefixes.Add(prefix);
    }

    public void Start()
    {
      _listener.Start();
      _thread = new Thread(Loop) { IsBackground = true };
      _thread.Start();
    }

    public void Dispose()
    {
      try { _listener.Stop(); _listener.Close(); } catch (ObjectDisposedException) { }
    }

    void Loop()
    {
      while (_listener.IsListening)
      {
        HttpListenerContext ctx;
        try { ctx = _listener.GetContext(); } catch (Exception) { return; }
        try { Answer(ctx); } catch (Exception ex) { Fault(ctx, ex.Message); }
      }
    }

    void Answer(HttpListenerContext ctx)
    {
      var request = new XmlDocument();
      request.Load(ctx.Request.InputStream);
      var ns = new XmlNamespaceManager(request.NameTable);
      ns.AddNamespace("s", SoapNs);
      var call = (XmlElement)request.SelectSingleNode("/s:Envelope/s:Body/*", ns);
      string op = call.LocalName;
      var result = new StringBuilder();
      switch (op)
      {
        case "GetUpdate":
          {
            XmlElement patch = Description(Child(call, "applicationId"));
            if (patch != null && Newer(patch, call))
              result.Append("<GetUpdateResult>").Append(patch.InnerXml).Append("</GetUpdateResult>");
            break;
          }
        case "GetUpdateInfo":
          {
            XmlElement patch = Description(Child(call, "applicationId"));
            if (patch != null)
              result.Append("<GetUpdateInfoResult>").Append(patch.InnerXml).Append("</GetUpdateInfoResult>");
            break;
          }
        case "PingUrlOrIp":
          result.Append("<PingUrlOrIpResult>").Append(SecurityElement(Child(call, "url"))).Append("</PingUrlOrIpResult>");
          break;
        case "GetDataBaseConnectionState":
          result.Append("<GetDataBaseConnectionStateResult>Open</GetDataBaseConnectionStateResult>");
          break;
        case "OpenDataBaseConnection":
        case "CloseDataBaseConnection":
          break;
        default:
          Fault(ctx, "Unknown operation " + op);
          return;
      }
      Send(ctx, 200, "<" + op + "Response xmlns=\"" + Ns + "\">" + result + "</" + op + "Response>");
    }

    static string SecurityElement(string s) { return System.Security.SecurityElement.Escape(s ?? ""); }

    static string Child(XmlElement e, string name)
    {
      foreach (XmlNode n in e.ChildNodes)
        if (n.LocalName == name) return n.InnerText;
      return null;
    }

    XmlElement Description(string applicationId)
    {
      if (string.IsNullOrEmpty(applicationId) || applicationId.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0)
        return null;
      string file = Path.Combine(_folder, applicationId + ".xml");
      if (!File.Exists(file)) return null;
      var doc = new XmlDocument();
      doc.Load(file);
      return doc.DocumentElement;
    }

    static long Version(XmlNode v)
    {
      if (v == null) return 0;
      long r = 0;
      foreach (string part in new[] { "Major", "Minor", "Build", "Revision" })
      {
        long x = 0;
        foreach (XmlNode n in v.ChildNodes)
          if (n.LocalName == part) long.TryParse(n.InnerText, out x);
        r = r * 100000 + x;
      }
      return r;
    }

    static bool Newer(XmlElement patch, XmlElement call)
    {
      XmlNode have = null, offered = null;
      foreach (XmlNode n in call.ChildNodes) if (n.LocalName == "currentVersion") have = n;
      foreach (XmlNode n in patch.ChildNodes) if (n.LocalName == "Version") offered = n;
      return Version(offered) > Version(have);
    }

    static void Fault(HttpListenerContext ctx, string message)
    {
      Send(ctx, 500, "<s:Fault><faultcode>s:Server</faultcode><faultstring>" + SecurityElement(message) + "</faultstring></s:Fault>");
    }

    static void Send(HttpListenerContext ctx, int status, string body)
    {
      byte[] bytes = Encoding.UTF8.GetBytes("<?xml version=\"1.0\" encoding=\"utf-8\"?><s:Envelope xmlns:s=\"" + SoapNs
        + "\" xmlns:xsi=\"http://www.w3.org/2001/XMLSchema-instance\"><s:Body>" + body + "</s:Body></s:Envelope>");
      ctx.Response.StatusCode = status;
      ctx.Response.ContentType = "text/xml; charset=utf-8";
      ctx.Response.ContentLength64 = bytes.Length;
      ctx.Response.OutputStream.Write(bytes, 0, bytes.Length);
      ctx.Response.Close();
    }
  }

  static class Program
  {
    /// <summary>UpdateServer.exe [prefix] [folder]: serves until Enter or the process ends.</summary>
    static void Main(string[] args)
    {
      string prefix = args.Length > 0 ? args[0] : "http://127.0.0.1:8731/";
      string folder = args.Length > 1 ? args[1] : Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "updates");
      using (var server = new UpdateServer(prefix, folder))
      {
        server.Start();
        Console.WriteLine("Update server on " + prefix + " serving " + folder);
        Thread.Sleep(Timeout.Infinite);
      }
    }
  }
}
