/*
 * Describes one line sold: SKU, quantity, rented, new and digital flags, and an optional
 * DigitalSaleItem.
 */
namespace Pelvenor.UniverseLib.Model.Core
{
    public class SaleItem
    {
        public string Sku { get; set; }        
        public int Qty { get; set; }
        public bool IsRented { get; set; }
        public bool IsNew { get; set; }
        public bool IsDigital { get; set; }

        public DigitalSaleItem DigitalSaleItem { get; set; }
    }
}
