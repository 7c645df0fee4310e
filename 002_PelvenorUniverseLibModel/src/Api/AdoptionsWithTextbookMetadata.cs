/*
 * Wraps one adoption-with-textbook record and computes price and availability values from its
 * textbook and course request item on every read, since each property reads the current
 * AdoptionWithTextbook instead of storing anything. The two Digital properties pick the first
 * positive price along a fallback chain, and the domestic chain adds rental prices in front of the
 * international one. Three flags recognise placeholder textbooks by a fixed author code plus a
 * title phrase.
 */
using Pelvenor.UniverseLib.Model.Core;

namespace Pelvenor.UniverseLib.Model.Api
{
  public class AdoptionsWithTextbookMetadata
  {
    /// <summary>
    /// Placeholder textbooks carry this author code; the flags trim the author before comparing, so
    /// padded values still match.
    /// </summary>
    private const string NO_TEXT_AUTHOR = "NTR";
    private const string NO_TEXT_TITLE = "NO TEXT REQUIRED";
    private const string CONTENT_IN_ILEARN_TITLE = "CONTENT IN I-LEARN";
    private const string OFF_CAMPUS_MATERIALS = "OFF CAMPUS";

    public AdoptionsWithTextbookMetadata(AdoptionWithTextbook adoptionWithTextbook)
    {
      this.AdoptionWithTextbook = adoptionWithTextbook;
    }

    public AdoptionWithTextbook AdoptionWithTextbook { get; set; }

    public decimal DigitalDomestic => GetDigitalDomesticPathing(this.AdoptionWithTextbook.Textbook);

    public decimal DigitalInternational => GetDigitalInternationalPathing(this.AdoptionWithTextbook.Textbook);

    /// <summary>
    /// Estimated is the course request item's ExtraCost, not a textbook price.
    /// </summary>
    public decimal Estimated => this.AdoptionWithTextbook.CourseRequestItem.ExtraCost;

    /// <summary>
    /// Both tests must hold, and the title only has to contain the phrase, case-sensitively, so
    /// extra words around it still count.
    /// </summary>
    public bool NoTextRequired => this.AdoptionWithTextbook.Textbook.Author.Trim() == NO_TEXT_AUTHOR && this.AdoptionWithTextbook.Textbook.Title.Contains(NO_TEXT_TITLE);

    public bool InIlearn => this.AdoptionWithTextbook.Textbook.Author.Trim() == NO_TEXT_AUTHOR && this.AdoptionWithTextbook.Textbook.Title.Contains(CONTENT_IN_ILEARN_TITLE);

    public bool OffCampus => this.AdoptionWithTextbook.Textbook.Author.Trim() == NO_TEXT_AUTHOR && this.AdoptionWithTextbook.Textbook.Title.Contains(OFF_CAMPUS_MATERIALS);

    public bool AvailableNew => this.AdoptionWithTextbook.Textbook.NewPrice > 0;

    public bool AvailableUsed => this.AdoptionWithTextbook.Textbook.UsedPrice > 0;

    public bool AvailableRentNew => this.AdoptionWithTextbook.Textbook.NewRentalPrice > 0;

    public bool AvailableRentUsed => this.AdoptionWithTextbook.Textbook.UsedRentalPrice > 0;

    public bool AvailableDigital => this.AdoptionWithTextbook.Textbook.DigitalPrice > 0;

    /// <summary>
    /// Takes the digital price if positive, otherwise the used price if positive, otherwise the new
    /// price even when that is zero.
    /// </summary>
    private decimal GetDigitalInternationalPathing(Textbook textbookData)
    {
      if (textbookData.DigitalPrice > 0)
      {
        return this.AdoptionWithTextbook.Textbook.DigitalPrice;
      }
      else
      {
        return textbookData.UsedPrice > 0 ? textbookData.UsedPrice : textbookData.NewPrice;
      }
    }

    /// <summary>
    /// Takes the digital, used rental and new rental prices in that order, then falls back to the
    /// international chain. Example: digital 0, used rental 0, new rental 0, used 0, new 40 gives
    /// 40; if all are 0 the result is 0.
    /// </summary>
    private decimal GetDigitalDomesticPathing(Textbook textbookData)
    {
      if (textbookData.DigitalPrice > 0)
      {
        return this.AdoptionWithTextbook.Textbook.DigitalPrice;
      }
      else if (textbookData.UsedRentalPrice > 0)
      {
        return textbookData.UsedRentalPrice;
      }
      else
      {
        return textbookData.NewRentalPrice > 0 ? textbookData.NewRentalPrice : GetDigitalInternationalPathing(textbookData);
      }
    }
  }
}
