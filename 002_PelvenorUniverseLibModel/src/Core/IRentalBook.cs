/*
 * Rental catalog entry holding the identifying text of a book plus its vendor and separate new and
 * used rental class codes.
 */
namespace Pelvenor.UniverseLib.Model.Core
{
    public interface IRentalBook
    {

        string Isbn { get; set; }
        string Author { get; set; }
        string Title { get; set; }
        string Publisher { get; set; }
        string Vendor { get; set; }
        string NewRentalClass { get; set; }
        string UsedRentalClass { get; set; }

    }
}
