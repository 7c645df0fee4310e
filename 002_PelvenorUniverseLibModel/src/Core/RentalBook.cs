/*
 * Implements IRentalBook with a book's identity fields, vendor, and new and used rental classes.
 */
namespace Pelvenor.UniverseLib.Model.Core
{
    public class RentalBook : IRentalBook
    {
        public string Isbn { get; set; }
        public string Author { get; set; }
        public string Title { get; set; }
        public string Publisher { get; set; }
        public string Vendor { get; set; }
        public string NewRentalClass { get; set; }
        public string UsedRentalClass { get; set; }

    }
}
