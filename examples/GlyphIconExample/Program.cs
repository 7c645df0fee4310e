using System;
using System.Web.WebPages;
using ASP;

// The host's part: one page context for the helpers, then render a few icons.
sealed class HostPage : WebPage { public override void Execute() { } }

static class Program
{
    static void Main()
    {
        HelperPage.PageContext = new WebPageContext(null, new HostPage(), null);
        Console.Write(GlyphIcon.ByName("star-empty").ToHtmlString());
        Console.Write(GlyphIcon.Asterisk().ToHtmlString());
        Console.Write(GlyphIcon.Sound5().ToHtmlString());
        Console.Write(GlyphIcon.ByName("x\"<y").ToHtmlString());
    }
}
