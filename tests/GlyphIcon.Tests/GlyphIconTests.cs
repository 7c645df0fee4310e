/*
 * Checks the HTML that the Razor helper GlyphIcon renders, down to the template's leading spaces
 * and CRLF ending. The static constructor gives HelperPage a page context once, before any helper
 * renders.
 */
using System.Web.WebPages;
using ASP;
using Xunit;

public class GlyphIconTests
{
    sealed class HostPage : WebPage { public override void Execute() { } }

    // A host page sets the helper context once before any helper renders.
    static GlyphIconTests()
    {
        HelperPage.PageContext = new WebPageContext(null, new HostPage(), null);
    }

    [Fact]
    public void ByNameRendersSpanWithClasses()
    {
        Assert.Equal("    <span class=\"glyphicon glyphicon-star\"></span>\r\n", GlyphIcon.ByName("star").ToHtmlString());
    }

    [Fact]
    public void ShortcutMatchesByName()
    {
        Assert.Equal(GlyphIcon.ByName("star-empty").ToHtmlString(), GlyphIcon.StarEmpty().ToHtmlString());
    }

    [Fact]
    public void NameIsEncodedInAttribute()
    {
        // The quote and the "<" in the name come out as &quot; and &lt; inside the class
        // attribute.
        Assert.Equal("    <span class=\"glyphicon glyphicon-a&quot;&lt;b\"></span>\r\n", GlyphIcon.ByName("a\"<b").ToHtmlString());
    }
}
