/*
 * Describes one item on a charge, with SKU, ISBN, classes, quantity, price and cost, plus nested
 * rental, digital-code and tax details.
 */
namespace Pelvenor.UniverseLib.Model.Core.Transactions
{
    public class ChargeItem
    {
        public string Sku { get; set; }
        public string Isbn { get; set; }
        public string Class { get; set; }
        public string RentalClass { get; set; }
        public int Quantity { get; set; }
        public double Price { get; set; }
        public double Cost { get; set; }
        public string System { get; set; }
        public string Modifier { get; set; }
        public string Status { get; set; }
        public string Description { get; set; }
        public bool IsRental { get; set; }
        public bool IsNew { get; set; }
        public string NewClass { get; set; }
        public string UsedClass { get; set; }
        /// <summary>
        /// Rental, DigitalCode and Tax are null until assigned, and IsRental and IsNew default to
        /// false.
        /// </summary>
        public ChargeItemRental Rental { get; set; }
        public ChargeItemDigital DigitalCode { get; set; }
        public Tax Tax { get; set; }
    }
}
