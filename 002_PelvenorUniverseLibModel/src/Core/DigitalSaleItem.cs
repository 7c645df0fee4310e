/*
 * Carries the code, tracking and transaction numbers, link and vendor of a digital item, as
 * attached through SaleItem.DigitalSaleItem.
 */
namespace Pelvenor.UniverseLib.Model.Core
{
    public class DigitalSaleItem
    {
        public string Isbn { get; set; }
        public string PartNumber { get; set; }
        public string Code { get; set; }
        public string TrackingNumber { get; set; }
        public string TransactionNumber { get; set; }
        public string Url { get; set; }
        public string Vendor { get; set; }
    }
}
