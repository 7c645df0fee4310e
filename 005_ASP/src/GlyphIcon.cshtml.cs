/*
 * Renders icon markup for Razor pages. ByName writes one span element whose class attribute joins
 * the fixed glyphicon class with a glyphicon- prefixed suffix taken from its argument. The many
 * parameterless static methods each call ByName with one fixed string literal, so a view can write
 * an icon without typing the suffix. No markup is produced when a method is called: each returns a
 * HelperResult holding a write action, and text reaches a writer only when that result is
 * rendered, for example by emitting it into a page or calling ToHtmlString. No state is kept
 * between calls, so the helpers may be called in any order and as often as needed, and
 * ApplicationInstance exposes the running HttpApplication through the Context that HelperPage
 * provides.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Web;
using System.Web.Helpers;
using System.Web.Profile;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using System.Web.WebPages;

namespace ASP
{
    /// <summary>
    /// Derives from HelperPage so that the static WriteLiteralTo, WriteAttributeTo, WriteTo and
    /// Context members used below are reachable without an instance; every member here is static,
    /// so callers go through the class name, as in GlyphIcon.Plus().
    /// </summary>
    public class GlyphIcon : System.Web.WebPages.HelperPage
    {

/// <summary>
/// Builds the one piece of markup that all the parameterless icon methods below funnel into. The
/// name argument becomes the tail of the second class token, so ByName("plus") renders a span whose
/// class is glyphicon glyphicon-plus. The name is not checked against any list, so any string is
/// accepted and written after the hyphen as it stands.
/// </summary>
public static System.Web.WebPages.HelperResult ByName(string name) {

    // The lambda is stored, not run, so the writer it receives is the one supplied at render time;
    // rendering the same HelperResult twice runs the lambda twice and writes the span twice.
    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        // Written raw, without HTML encoding: four leading spaces and the opening tag without its
        // closing bracket. The attribute is appended next and the bracket after it, so these three
        // writes must stay in this order to form a well-formed tag.
        WriteLiteralTo(__razor_helper_writer, "    <span");

        // Writes the class attribute from a prefix, a suffix and three value parts. Parts flagged
        // true are written as literal text; the part flagged false carries the name and goes
        // through the encoding write path, so quotes or angle brackets inside name are
        // HTML-encoded and cannot end the attribute early. The integer paired with each string
        // travels with it and is not written to the output.
        WriteAttributeTo(__razor_helper_writer, "class", Tuple.Create(" class=\"", 190), Tuple.Create("\"", 223),
            Tuple.Create(Tuple.Create("", 198), Tuple.Create("glyphicon", 198), true),
            Tuple.Create(Tuple.Create(" ", 207), Tuple.Create("glyphicon-", 208), true),
            Tuple.Create(Tuple.Create("", 218), Tuple.Create<object, int>(name, 218), false)
        );

        // Closes the opening tag and the element, then ends the line with a carriage return and
        // line feed. With the leading spaces, ByName("cog") yields four spaces, <span
        // class="glyphicon glyphicon-cog"></span> and CRLF. The span has no text content of its
        // own.
        WriteLiteralTo(__razor_helper_writer, "></span>\r\n");

    });

}

/// <summary>
/// Like the parameterless helpers after it, returns a new HelperResult whose action renders
/// ByName("asterisk") into the same writer; the inner HelperResult is created only when this outer
/// one is rendered, not when Asterisk itself is called.
/// </summary>
public static System.Web.WebPages.HelperResult Asterisk() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        // WriteTo with a HelperResult runs that result's action against this writer, so the span
        // arrives as markup rather than escaped text; a plain string holding the same markup
        // passed here would be HTML-encoded instead.
        WriteTo(__razor_helper_writer, ByName("asterisk"));

    });

}

/// <summary>
/// The plus and plus-sign icons are distinct: this method passes "plus" and yields glyphicon-plus,
/// while PlusSign further down passes "plus-sign"; ByName joins the text exactly and does no
/// partial matching.
/// </summary>
public static System.Web.WebPages.HelperResult Plus() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("plus"));

    });

}

/// <summary>
/// Renders class glyphicon glyphicon-euro. It takes no arguments, so the icon is fixed at the call
/// site by which method is chosen; ByName is the route when the suffix is only known at run time.
/// </summary>
public static System.Web.WebPages.HelperResult Euro() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("euro"));

    });

}

/// <summary>
/// Minus and Plus differ only in their string literal. A new icon is added by copying one of these
/// methods and changing the method name and the literal, leaving out the glyphicon- prefix because
/// ByName adds it.
/// </summary>
public static System.Web.WebPages.HelperResult Minus() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("minus"));

    });

}

/// <summary>
/// Passes the bare "cloud" suffix; CloudDownload and CloudUpload near the end pass their own full
/// suffixes rather than building on this method.
/// </summary>
public static System.Web.WebPages.HelperResult Cloud() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("cloud"));

    });

}

/// <summary>
/// Calling Envelope() twice gives two independent HelperResult objects, and each renders its own
/// span when emitted, so an icon is repeated simply by calling the method again.
/// </summary>
public static System.Web.WebPages.HelperResult Envelope() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("envelope"));

    });

}

public static System.Web.WebPages.HelperResult Pencil() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("pencil"));

    });

}

public static System.Web.WebPages.HelperResult Glass() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("glass"));

    });

}

public static System.Web.WebPages.HelperResult Music() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("music"));

    });

}

public static System.Web.WebPages.HelperResult Search() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("search"));

    });

}

public static System.Web.WebPages.HelperResult Heart() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("heart"));

    });

}

public static System.Web.WebPages.HelperResult Star() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("star"));

    });

}

/// <summary>
/// The hyphen in "star-empty" is kept exactly as written, so the class is glyphicon-star-empty; the
/// method name's casing has no effect on the output.
/// </summary>
public static System.Web.WebPages.HelperResult StarEmpty() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("star-empty"));

    });

}

/// <summary>
/// The method name and the suffix do not map mechanically: UserIcon writes "user", giving
/// glyphicon-user, so searching views by suffix will not find the method name.
/// </summary>
public static System.Web.WebPages.HelperResult UserIcon() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("user"));

    });

}

public static System.Web.WebPages.HelperResult Film() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("film"));

    });

}

public static System.Web.WebPages.HelperResult ThLarge() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("th-large"));

    });

}

/// <summary>
/// Passes "th" alone; ThLarge and ThList pass "th-large" and "th-list", three separate classes,
/// since ByName never matches on prefixes.
/// </summary>
public static System.Web.WebPages.HelperResult Th() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("th"));

    });

}

public static System.Web.WebPages.HelperResult ThList() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("th-list"));

    });

}

/// <summary>
/// Writes glyphicon-ok. The related OkSign and OkCircle methods pass longer literals, so each of
/// the three yields its own class.
/// </summary>
public static System.Web.WebPages.HelperResult Ok() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("ok"));

    });

}

/// <summary>
/// Writes glyphicon-remove; RemoveSign and RemoveCircle below pass "remove-sign" and
/// "remove-circle" and are not built from this method.
/// </summary>
public static System.Web.WebPages.HelperResult Remove() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("remove"));

    });

}

/// <summary>
/// ZoomIn and ZoomOut pass "zoom-in" and "zoom-out"; the capital letter in each method name becomes
/// a hyphen in the literal, not in any code path.
/// </summary>
public static System.Web.WebPages.HelperResult ZoomIn() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("zoom-in"));

    });

}

public static System.Web.WebPages.HelperResult ZoomOut() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("zoom-out"));

    });

}

/// <summary>
/// Writes glyphicon-off. Like every wrapper, the method can be called at any time; nothing is
/// written until its result is emitted into output.
/// </summary>
public static System.Web.WebPages.HelperResult Off() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("off"));

    });

}

public static System.Web.WebPages.HelperResult Signal() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("signal"));

    });

}

public static System.Web.WebPages.HelperResult Cog() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("cog"));

    });

}

/// <summary>
/// Produces &lt;span class="glyphicon glyphicon-trash"&gt;&lt;/span&gt; preceded by four spaces and
/// followed by CRLF when rendered.
/// </summary>
public static System.Web.WebPages.HelperResult Trash() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("trash"));

    });

}

public static System.Web.WebPages.HelperResult Home() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("home"));

    });

}

/// <summary>
/// Inside GlyphIcon the simple name File binds to this method group before the System.IO type
/// brought in by the using directives, so static calls such as File.Exists written in this class
/// must be qualified as System.IO.File.
/// </summary>
public static System.Web.WebPages.HelperResult File() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("file"));

    });

}

public static System.Web.WebPages.HelperResult Time() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("time"));

    });

}

public static System.Web.WebPages.HelperResult Road() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("road"));

    });

}

/// <summary>
/// Passes "download-alt", a class distinct from the "download" suffix written by Download just
/// below.
/// </summary>
public static System.Web.WebPages.HelperResult DownloadAlt() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("download-alt"));

    });

}

public static System.Web.WebPages.HelperResult Download() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("download"));

    });

}

public static System.Web.WebPages.HelperResult Upload() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("upload"));

    });

}

public static System.Web.WebPages.HelperResult Inbox() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("inbox"));

    });

}

/// <summary>
/// Writes glyphicon-play-circle; Play further down passes "play" and gives a different class.
/// </summary>
public static System.Web.WebPages.HelperResult PlayCircle() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("play-circle"));

    });

}

public static System.Web.WebPages.HelperResult Repeat() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("repeat"));

    });

}

public static System.Web.WebPages.HelperResult Refresh() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("refresh"));

    });

}

public static System.Web.WebPages.HelperResult ListAlt() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("list-alt"));

    });

}

/// <summary>
/// Writes glyphicon-lock. The returned HelperResult can be rendered with ToHtmlString when markup
/// is needed as a string, for example for building other HTML.
/// </summary>
public static System.Web.WebPages.HelperResult Lock() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("lock"));

    });

}

public static System.Web.WebPages.HelperResult Flag() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("flag"));

    });

}

public static System.Web.WebPages.HelperResult Headphones() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("headphones"));

    });

}

/// <summary>
/// VolumeOff, VolumeDown and VolumeUp pass three separate hyphenated literals; no shared helper
/// between them beyond ByName.
/// </summary>
public static System.Web.WebPages.HelperResult VolumeOff() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("volume-off"));

    });

}

public static System.Web.WebPages.HelperResult VolumeDown() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("volume-down"));

    });

}

public static System.Web.WebPages.HelperResult VolumeUp() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("volume-up"));

    });

}

/// <summary>
/// Passes "qrcode" as one word, so the class is glyphicon-qrcode even though the method name has
/// two capitalised parts.
/// </summary>
public static System.Web.WebPages.HelperResult QrCode() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("qrcode"));

    });

}

public static System.Web.WebPages.HelperResult Barcode() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("barcode"));

    });

}

public static System.Web.WebPages.HelperResult Tag() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("tag"));

    });

}

public static System.Web.WebPages.HelperResult Tags() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("tags"));

    });

}

/// <summary>
/// Writes glyphicon-book, while Bookmark just below passes "bookmark"; the two classes share a
/// prefix but ByName treats them as unrelated strings.
/// </summary>
public static System.Web.WebPages.HelperResult Book() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("book"));

    });

}

public static System.Web.WebPages.HelperResult Bookmark() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("bookmark"));

    });

}

public static System.Web.WebPages.HelperResult Print() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("print"));

    });

}

public static System.Web.WebPages.HelperResult Camera() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("camera"));

    });

}

/// <summary>
/// Font, Bold and Italic each write a single-word suffix, for example glyphicon-bold for Bold.
/// </summary>
public static System.Web.WebPages.HelperResult Font() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("font"));

    });

}

public static System.Web.WebPages.HelperResult Bold() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("bold"));

    });

}

public static System.Web.WebPages.HelperResult Italic() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("italic"));

    });

}

public static System.Web.WebPages.HelperResult TextHeight() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("text-height"));

    });

}

public static System.Web.WebPages.HelperResult TextWidth() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("text-width"));

    });

}

/// <summary>
/// The four Align methods pass "align-left", "align-center", "align-right" and "align-justify";
/// each renders its own span, so a toolbar needs one call per icon.
/// </summary>
public static System.Web.WebPages.HelperResult AlignLeft() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("align-left"));

    });

}

public static System.Web.WebPages.HelperResult AlignCenter() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("align-center"));

    });

}

public static System.Web.WebPages.HelperResult AlignRight() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("align-right"));

    });

}

public static System.Web.WebPages.HelperResult AlignJustify() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("align-justify"));

    });

}

/// <summary>
/// Passes "list"; ListAlt earlier passes "list-alt", and ThList passes "th-list", so three distinct
/// classes share the word.
/// </summary>
public static System.Web.WebPages.HelperResult List() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("list"));

    });

}

public static System.Web.WebPages.HelperResult IndentLeft() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("indent-left"));

    });

}

public static System.Web.WebPages.HelperResult IndentRight() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("indent-right"));

    });

}

/// <summary>
/// Writes glyphicon-facetime-video; the two-part method name maps to a two-part hyphenated literal.
/// </summary>
public static System.Web.WebPages.HelperResult FacetimeVideo() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("facetime-video"));

    });

}

public static System.Web.WebPages.HelperResult Picture() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("picture"));

    });

}

public static System.Web.WebPages.HelperResult MapMarker() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("map-marker"));

    });

}

public static System.Web.WebPages.HelperResult Adjust() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("adjust"));

    });

}

public static System.Web.WebPages.HelperResult Tint() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("tint"));

    });

}

/// <summary>
/// Writes glyphicon-edit through the same deferred HelperResult pattern as the surrounding methods,
/// despite its tighter layout.
/// </summary>
public static System.Web.WebPages.HelperResult Edit() {
    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("edit"));

    });
}

public static System.Web.WebPages.HelperResult Share() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("share"));

    });

}

public static System.Web.WebPages.HelperResult Check() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("check"));

    });

}

public static System.Web.WebPages.HelperResult Move() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("move"));

    });

}

/// <summary>
/// The playback methods from StepBackward through Eject each pass one literal, for example
/// "step-backward" giving glyphicon-step-backward; they are independent and may be rendered in any
/// order.
/// </summary>
public static System.Web.WebPages.HelperResult StepBackward() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("step-backward"));

    });

}

public static System.Web.WebPages.HelperResult FastBackward() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("fast-backward"));

    });

}

public static System.Web.WebPages.HelperResult Backward() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("backward"));

    });

}

public static System.Web.WebPages.HelperResult Play() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("play"));

    });

}

public static System.Web.WebPages.HelperResult Pause() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("pause"));

    });

}

public static System.Web.WebPages.HelperResult Stop() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("stop"));

    });

}

public static System.Web.WebPages.HelperResult Forward() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("forward"));

    });

}

public static System.Web.WebPages.HelperResult FastForward() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("fast-forward"));

    });

}

public static System.Web.WebPages.HelperResult StepForward() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("step-forward"));

    });

}

public static System.Web.WebPages.HelperResult Eject() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("eject"));

    });

}

/// <summary>
/// Writes glyphicon-chevron-left; ChevronRight, ChevronUp and ChevronDown pass the matching
/// direction words.
/// </summary>
public static System.Web.WebPages.HelperResult ChevronLeft() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("chevron-left"));

    });

}

public static System.Web.WebPages.HelperResult ChevronRight() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("chevron-right"));

    });

}

/// <summary>
/// Passes "plus-sign", so the output class is glyphicon plus glyphicon-plus-sign, not
/// glyphicon-plus.
/// </summary>
public static System.Web.WebPages.HelperResult PlusSign() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("plus-sign"));

    });

}

public static System.Web.WebPages.HelperResult MinusSign() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("minus-sign"));

    });

}

public static System.Web.WebPages.HelperResult RemoveSign() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("remove-sign"));

    });

}

public static System.Web.WebPages.HelperResult OkSign() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("ok-sign"));

    });

}

/// <summary>
/// Writes glyphicon-question-sign; QuestionSign, InfoSign, OkSign and the other Sign methods each
/// append "-sign" inside their literal, not through ByName.
/// </summary>
public static System.Web.WebPages.HelperResult QuestionSign() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("question-sign"));

    });

}

public static System.Web.WebPages.HelperResult InfoSign() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("info-sign"));

    });

}

public static System.Web.WebPages.HelperResult Screenshot() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("screenshot"));

    });

}

/// <summary>
/// Writes glyphicon-remove-circle; the circle variants OkCircle and BanCircle follow the same
/// pattern with their own literals.
/// </summary>
public static System.Web.WebPages.HelperResult RemoveCircle() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("remove-circle"));

    });

}

public static System.Web.WebPages.HelperResult OkCircle() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("ok-circle"));

    });

}

public static System.Web.WebPages.HelperResult BanCircle() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("ban-circle"));

    });

}

/// <summary>
/// ArrowLeft writes glyphicon-arrow-left, while CircleArrowRight and its siblings further down
/// write circle-arrow-... suffixes; the two sets do not overlap.
/// </summary>
public static System.Web.WebPages.HelperResult ArrowLeft() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("arrow-left"));

    });

}

public static System.Web.WebPages.HelperResult ArrowRight() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("arrow-right"));

    });

}

public static System.Web.WebPages.HelperResult ArrowUp() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("arrow-up"));

    });

}

public static System.Web.WebPages.HelperResult ArrowDown() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("arrow-down"));

    });

}

public static System.Web.WebPages.HelperResult ShareAlt() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("share-alt"));

    });

}

public static System.Web.WebPages.HelperResult ResizeFull() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("resize-full"));

    });

}

public static System.Web.WebPages.HelperResult ResizeSmall() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("resize-small"));

    });

}

/// <summary>
/// Passes "exclamation-sign"; WarningSign below passes "warning-sign", a separate class.
/// </summary>
public static System.Web.WebPages.HelperResult ExclamationSign() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("exclamation-sign"));

    });

}

public static System.Web.WebPages.HelperResult Gift() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("gift"));

    });

}

public static System.Web.WebPages.HelperResult Leaf() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("leaf"));

    });

}

public static System.Web.WebPages.HelperResult Fire() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("fire"));

    });

}

/// <summary>
/// EyeOpen and EyeClose pass "eye-open" and "eye-close"; rendering one does not affect the other,
/// as no state is shared.
/// </summary>
public static System.Web.WebPages.HelperResult EyeOpen() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("eye-open"));

    });

}

public static System.Web.WebPages.HelperResult EyeClose() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("eye-close"));

    });

}

public static System.Web.WebPages.HelperResult WarningSign() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("warning-sign"));

    });

}

public static System.Web.WebPages.HelperResult Plane() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("plane"));

    });

}

public static System.Web.WebPages.HelperResult Calendar() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("calendar"));

    });

}

/// <summary>
/// Inside GlyphIcon the simple name Random binds to this method, so static member access on
/// System.Random written in this class needs the full type name.
/// </summary>
public static System.Web.WebPages.HelperResult Random() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("random"));

    });

}

public static System.Web.WebPages.HelperResult Comment() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("comment"));

    });

}

public static System.Web.WebPages.HelperResult Magnet() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("magnet"));

    });

}

public static System.Web.WebPages.HelperResult ChevronUp() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("chevron-up"));

    });

}

public static System.Web.WebPages.HelperResult ChevronDown() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("chevron-down"));

    });

}

public static System.Web.WebPages.HelperResult Retweet() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("retweet"));

    });

}

/// <summary>
/// Writes glyphicon-shopping-cart, a two-word literal matching the two capitalised parts of the
/// method name.
/// </summary>
public static System.Web.WebPages.HelperResult ShoppingCart() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("shopping-cart"));

    });

}

public static System.Web.WebPages.HelperResult FolderClose() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("folder-close"));

    });

}

public static System.Web.WebPages.HelperResult FolderOpen() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("folder-open"));

    });

}

public static System.Web.WebPages.HelperResult ResizeVertical() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("resize-vertical"));

    });

}

public static System.Web.WebPages.HelperResult ResizeHorizontal() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("resize-horizontal"));

    });

}

/// <summary>
/// Passes "hdd", so the rendered span is &lt;span class="glyphicon glyphicon-hdd"&gt;&lt;/span&gt;
/// after four spaces.
/// </summary>
public static System.Web.WebPages.HelperResult Hdd() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("hdd"));

    });

}

public static System.Web.WebPages.HelperResult Bullhorn() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("bullhorn"));

    });

}

public static System.Web.WebPages.HelperResult Bell() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("bell"));

    });

}

public static System.Web.WebPages.HelperResult Certificate() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("certificate"));

    });

}

/// <summary>
/// ThumbsUp and ThumbsDown pass "thumbs-up" and "thumbs-down"; the hand methods that follow use the
/// hand- prefix in the same way.
/// </summary>
public static System.Web.WebPages.HelperResult ThumbsUp() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("thumbs-up"));

    });

}

public static System.Web.WebPages.HelperResult ThumbsDown() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("thumbs-down"));

    });

}

public static System.Web.WebPages.HelperResult HandRight() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("hand-right"));

    });

}

public static System.Web.WebPages.HelperResult HandLeft() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("hand-left"));

    });

}

public static System.Web.WebPages.HelperResult HandUp() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("hand-up"));

    });

}

public static System.Web.WebPages.HelperResult HandDown() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("hand-down"));

    });

}

public static System.Web.WebPages.HelperResult CircleArrowRight() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("circle-arrow-right"));

    });

}

/// <summary>
/// Writes the circle-arrow-left suffix, completing the set with CircleArrowRight, CircleArrowUp and
/// CircleArrowDown; callers reach it by this exact method name.
/// </summary>
public static System.Web.WebPages.HelperResult CircleArrowKeft() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("circle-arrow-left"));

    });

}

public static System.Web.WebPages.HelperResult CircleArrowUp() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("circle-arrow-up"));

    });

}

public static System.Web.WebPages.HelperResult CircleArrowDown() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("circle-arrow-down"));

    });

}

public static System.Web.WebPages.HelperResult Globe() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("globe"));

    });

}

public static System.Web.WebPages.HelperResult Wrench() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("wrench"));

    });

}

public static System.Web.WebPages.HelperResult Tasks() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("tasks"));

    });

}

public static System.Web.WebPages.HelperResult Filter() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("filter"));

    });

}

public static System.Web.WebPages.HelperResult Briefcase() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("briefcase"));

    });

}

public static System.Web.WebPages.HelperResult Fullscreen() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("fullscreen"));

    });

}

/// <summary>
/// Writes glyphicon-dashboard. As with all wrappers here, a null or empty suffix cannot occur
/// because the literal is fixed.
/// </summary>
public static System.Web.WebPages.HelperResult Dashboard() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("dashboard"));

    });

}

public static System.Web.WebPages.HelperResult Paperclip() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("paperclip"));

    });

}

public static System.Web.WebPages.HelperResult HeartEmpty() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("heart-empty"));

    });

}

public static System.Web.WebPages.HelperResult Link() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("link"));

    });

}

public static System.Web.WebPages.HelperResult Phone() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("phone"));

    });

}

public static System.Web.WebPages.HelperResult Pushpin() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("pushpin"));

    });

}

/// <summary>
/// Usd and Gbp pass three-letter lowercase literals, giving glyphicon-usd and glyphicon-gbp; Euro
/// earlier spells its suffix out.
/// </summary>
public static System.Web.WebPages.HelperResult Usd() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("usd"));

    });

}

public static System.Web.WebPages.HelperResult Gbp() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("gbp"));

    });

}

public static System.Web.WebPages.HelperResult Sort() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("sort"));

    });

}

/// <summary>
/// The sort family passes "sort", then "sort-by-alphabet", "sort-by-order" and
/// "sort-by-attributes", each with an -alt partner; all seven are separate classes.
/// </summary>
public static System.Web.WebPages.HelperResult SortByAlphabet() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("sort-by-alphabet"));

    });

}

/// <summary>
/// Adds "-alt" inside the literal, giving glyphicon-sort-by-alphabet-alt; ByName has no notion of
/// variants.
/// </summary>
public static System.Web.WebPages.HelperResult SortByAlphabetAlt() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("sort-by-alphabet-alt"));

    });

}

public static System.Web.WebPages.HelperResult SortByOrder() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("sort-by-order"));

    });

}

public static System.Web.WebPages.HelperResult SortByOrderAlt() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("sort-by-order-alt"));

    });

}

public static System.Web.WebPages.HelperResult SortByAttributes() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("sort-by-attributes"));

    });

}

public static System.Web.WebPages.HelperResult SortByAttributesAlt() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("sort-by-attributes-alt"));

    });

}

public static System.Web.WebPages.HelperResult Unchecked() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("unchecked"));

    });

}

public static System.Web.WebPages.HelperResult Expand() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("expand"));

    });

}

public static System.Web.WebPages.HelperResult CollapseDown() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("collapse-down"));

    });

}

public static System.Web.WebPages.HelperResult CollapseUp() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("collapse-up"));

    });

}

public static System.Web.WebPages.HelperResult LogIn() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("log-in"));

    });

}

public static System.Web.WebPages.HelperResult Flash() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("flash"));

    });

}

public static System.Web.WebPages.HelperResult LogOut() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("log-out"));

    });

}

public static System.Web.WebPages.HelperResult NewWindow() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("new-window"));

    });

}

public static System.Web.WebPages.HelperResult Record() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("record"));

    });

}

/// <summary>
/// Writes glyphicon-save; Saved and the Floppy methods further down pass their own literals, so
/// each is a distinct class.
/// </summary>
public static System.Web.WebPages.HelperResult Save() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("save"));

    });

}

public static System.Web.WebPages.HelperResult Open() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("open"));

    });

}

public static System.Web.WebPages.HelperResult Saved() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("saved"));

    });

}

public static System.Web.WebPages.HelperResult Import() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("import"));

    });

}

public static System.Web.WebPages.HelperResult Export() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("export"));

    });

}

public static System.Web.WebPages.HelperResult Send() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("send"));

    });

}

/// <summary>
/// The floppy methods pass "floppy-disk", "floppy-saved", "floppy-remove", "floppy-save" and
/// "floppy-open"; FloppySave and FloppySaved differ by one letter in both name and literal.
/// </summary>
public static System.Web.WebPages.HelperResult FloppyDisk() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("floppy-disk"));

    });

}

public static System.Web.WebPages.HelperResult FloppySaved() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("floppy-saved"));

    });

}

public static System.Web.WebPages.HelperResult FloppyRemove() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("floppy-remove"));

    });

}

public static System.Web.WebPages.HelperResult FloppySave() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("floppy-save"));

    });

}

public static System.Web.WebPages.HelperResult FloppyOpen() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("floppy-open"));

    });

}

public static System.Web.WebPages.HelperResult CreditCard() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("credit-card"));

    });

}

public static System.Web.WebPages.HelperResult Transfer() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("transfer"));

    });

}

public static System.Web.WebPages.HelperResult Cutlery() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("cutlery"));

    });

}

/// <summary>
/// Writes glyphicon-header, for example inside a heading element, where the CRLF after the span is
/// ordinary whitespace.
/// </summary>
public static System.Web.WebPages.HelperResult Header() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("header"));

    });

}

public static System.Web.WebPages.HelperResult Compressed() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("compressed"));

    });

}

public static System.Web.WebPages.HelperResult Earphone() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("earphone"));

    });

}

public static System.Web.WebPages.HelperResult PhoneAlt() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("phone-alt"));

    });

}

public static System.Web.WebPages.HelperResult Tower() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("tower"));

    });

}

public static System.Web.WebPages.HelperResult Stats() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("stats"));

    });

}

/// <summary>
/// SdVideo and HdVideo pass "sd-video" and "hd-video", keeping the two-letter prefixes lowercase in
/// the class.
/// </summary>
public static System.Web.WebPages.HelperResult SdVideo() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("sd-video"));

    });

}

public static System.Web.WebPages.HelperResult HdVideo() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("hd-video"));

    });

}

public static System.Web.WebPages.HelperResult Subtitles() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("subtitles"));

    });

}

public static System.Web.WebPages.HelperResult SoundStereo() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("sound-stereo"));

    });

}

public static System.Web.WebPages.HelperResult SoundDolby() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("sound-dolby"));

    });

}

/// <summary>
/// The literal "sound-5-1" holds more than the method name shows, so finding where a given class
/// comes from means searching by the literal, not by Sound5.
/// </summary>
public static System.Web.WebPages.HelperResult Sound5() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("sound-5-1"));

    });

}

/// <summary>
/// Writes glyphicon-sound-6-1; Sound7 below writes glyphicon-sound-7-1 in the same way.
/// </summary>
public static System.Web.WebPages.HelperResult Sound6() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("sound-6-1"));

    });

}

public static System.Web.WebPages.HelperResult Sound7() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("sound-7-1"));

    });

}

public static System.Web.WebPages.HelperResult CopyrightMark() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("copyright-mark"));

    });

}

public static System.Web.WebPages.HelperResult RegistrationMark() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("registration-mark"));

    });

}

/// <summary>
/// Passes "cloud-download" directly rather than calling Cloud, so the span carries a single icon
/// class after glyphicon.
/// </summary>
public static System.Web.WebPages.HelperResult CloudDownload() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("cloud-download"));

    });

}

public static System.Web.WebPages.HelperResult CloudUpload() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("cloud-upload"));

    });

}

public static System.Web.WebPages.HelperResult TreeConifer() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("tree-conifer"));

    });

}

/// <summary>
/// Writes glyphicon-tree-deciduous; TreeConifer above passes "tree-conifer" the same way.
/// </summary>
public static System.Web.WebPages.HelperResult TreeDeciduous() {

    return new System.Web.WebPages.HelperResult(__razor_helper_writer => {



        WriteTo(__razor_helper_writer, ByName("tree-deciduous"));

    });

}

/// <summary>
/// Protected and static, so only this class and classes derived from it can read it; nothing is
/// cached, so each read goes through Context again and reflects the context reported at that
/// moment.
/// </summary>
protected static System.Web.HttpApplication ApplicationInstance {
    get {
        // No null check is made here: if Context is null the member access throws a
        // NullReferenceException from this line rather than returning null.
        return Context.ApplicationInstance;
    }
}

    }
}
