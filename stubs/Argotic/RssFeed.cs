// Stands in for the Argotic syndication library (no registry serves it): the RSS feed object model that
// the program reads (RssFeed.Channel.Items, RssItem.Title/Link/Description/PublicationDate), loaded from
// a real RSS 2.0 or Atom 1.0 document at a file path or http address.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Net;
using System.Xml.Linq;

namespace Argotic.Common
{
  /// <summary>The kinds of feed document this reader understands.</summary>
  public enum SyndicationContentFormat { None, Rss, Atom }
}

namespace Argotic.Syndication
{
  public class RssItem
  {
    public string Title { get; set; }
    public Uri Link { get; set; }
    public string Description { get; set; }
    public DateTime PublicationDate { get; set; }
  }

  public class RssChannel
  {
    readonly List<RssItem> _items = new List<RssItem>();
    public string Title { get; set; }
    public Uri Link { get; set; }
    public string Description { get; set; }
    public IList<RssItem> Items { get { return _items; } }
  }

  public class RssFeed
  {
    readonly RssChannel _channel = new RssChannel();
    public RssChannel Channel { get { return _channel; } }
    public Argotic.Common.SyndicationContentFormat Format { get; private set; }

    /// <summary>Reads the feed at a file path or an http(s) address.</summary>
    public static RssFeed Create(Uri source)
    {
      string text;
      if (source.IsFile)
        text = File.ReadAllText(source.LocalPath);
      else
        using (var web = new WebClient { Encoding = System.Text.Encoding.UTF8 })
          text = web.DownloadString(source);
      var feed = new RssFeed();
      feed.Load(XDocument.Parse(text));
      return feed;
    }

    void Load(XDocument doc)
    {
      XElement root = doc.Root;
      XNamespace atom = "http://www.w3.org/2005/Atom";
      // This stub also reads an Atom 1.0 feed into the RSS model: each entry becomes an item,
      // taking its summary (or else its content) as description and its updated (or else
      // published) time as date. Argotic's RssFeed, by contrast, rejects a document that is not
      // RSS with a FormatException.
      if (root.Name == atom + "feed")
      {
        Format = Argotic.Common.SyndicationContentFormat.Atom;
        _channel.Title = (string)root.Element(atom + "title");
        _channel.Link = AtomLink(root, atom);
        foreach (XElement e in root.Elements(atom + "entry"))
          _channel.Items.Add(new RssItem
          {
            Title = (string)e.Element(atom + "title"),
            Link = AtomLink(e, atom),
            Description = (string)e.Element(atom + "summary") ?? (string)e.Element(atom + "content"),
            PublicationDate = Date((string)e.Element(atom + "updated") ?? (string)e.Element(atom + "published"))
          });
        return;
      }
      if (root.Name.LocalName != "rss" || root.Element("channel") == null)
        throw new FormatException("Il documento non è un feed RSS o Atom.");
      Format = Argotic.Common.SyndicationContentFormat.Rss;
      XElement channel = root.Element("channel");
      _channel.Title = (string)channel.Element("title");
      _channel.Link = Address((string)channel.Element("link"));
      _channel.Description = (string)channel.Element("description");
      foreach (XElement i in channel.Elements("item"))
        _channel.Items.Add(new RssItem
        {
          Title = (string)i.Element("title"),
          Link = Address((string)i.Element("link")),
          Description = (string)i.Element("description"),
          PublicationDate = Date((string)i.Element("pubDate"))
        });
    }

    static Uri AtomLink(XElement e, XNamespace atom)
    {
      XElement link = e.Elements(atom + "link").FirstOrDefault(l => (string)l.Attribute("rel") == null || (string)l.Attribute("rel") == "alternate");
      return link == null ? null : Address((string)link.Attribute("href"));
    }

    static Uri Address(string s)
    {
      Uri u;
      return !string.IsNullOrEmpty(s) && Uri.TryCreate(s.Trim(), UriKind.RelativeOrAbsolute, out u) ? u : null;
    }

    static DateTime Date(string s)
    {
      if (string.IsNullOrEmpty(s)) return DateTime.MinValue;
      s = s.Trim();
      DateTimeOffset d;
      // RFC 822 dates ("Mon, 14 Dec 2026 10:00:00 +0100") and ISO 8601 ones.
      string[] formats = { "ddd, d MMM yyyy HH:mm:ss zzz", "ddd, d MMM yyyy HH:mm zzz", "d MMM yyyy HH:mm:ss zzz" };
      string r = System.Text.RegularExpressions.Regex.Replace(s, @"([+-]\d\d)(\d\d)$", "$1:$2");
      if (DateTimeOffset.TryParseExact(r, formats, CultureInfo.InvariantCulture, DateTimeStyles.None, out d)) return d.LocalDateTime;
      r = System.Text.RegularExpressions.Regex.Replace(s, @"\s(GMT|UT|UTC|Z)$", " +00:00");
      if (DateTimeOffset.TryParseExact(r, formats, CultureInfo.InvariantCulture, DateTimeStyles.None, out d)) return d.LocalDateTime;
      if (DateTimeOffset.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, out d)) return d.LocalDateTime;
      return DateTime.MinValue;
    }
  }
}
