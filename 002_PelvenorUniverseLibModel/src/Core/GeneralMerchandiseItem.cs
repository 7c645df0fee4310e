/*
 * Describes a general merchandise stock item by SKU and UPC, with on-hand and on-order counts,
 * retail price, vendor, manufacturer, and paired id and name fields for color and size.
 */
using System;

namespace Pelvenor.UniverseLib.Model.Core
{
    public class GeneralMerchandiseItem
    {
        public string Sku { get; set; }
        public string UPC { get; set; }
        public string Description { get; set; }
        public int StockOnHand { get; set; }
        public int StockOnOrder { get; set; }
        /// <summary>
        /// RetailPrice is a double here, while other models hold prices as decimal or string.
        /// </summary>
        public double RetailPrice { get; set; }
        public string VendorId { get; set; }
        public string VendorName { get; set; }
        public string Manufacturer { get; set; }
        public string ColorId { get; set; }
        public string Color { get; set; }
        public string SizeId { get; set; }
        public string Size { get; set; }
        public DateTime LastUpdatedDate { get; set; }
    }
}
