/*
 * Holds a general merchandise item with text fields for price, size, color, style, unit and pack,
 * plus the ISBNs it links to.
 */
namespace Pelvenor.UniverseLib.Model.Core
{
    public class GmBaseItem
    {
        public string Description { get; set; }
        public string Sku { get; set; }
        public string Size { get; set; }
        public string Price { get; set; }
        public string Color { get; set; }
        public string UPC { get; set; }
        public string Style { get; set; }
        public string Unit { get; set; }
        public string Pack { get; set; }
        /// <summary>
        /// This array is null until assigned, and ShowInTextExpress defaults to false.
        /// </summary>
        public string[] IsbnLink { get; set; }
        public bool ShowInTextExpress { get; set; }

    }
}
