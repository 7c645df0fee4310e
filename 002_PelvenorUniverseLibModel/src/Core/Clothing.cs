/*
 * Holds a clothing item whose CompareTo orders by SKU parsed as an integer, using the sign of the
 * difference. A non-numeric Sku throws FormatException.
 */
using System;

namespace Pelvenor.UniverseLib.Model.Core
{
    public class Clothing
    {


        public string Description { get; set; }
        public string Sku { get; set; }
        public string Size { get; set; }
        public string Price { get; set; }
        public int Quantity { get; set; }

        public Int32 CompareTo(Clothing that)
        {
            return int.Parse(Sku) - int.Parse(that.Sku);
        }
    }
}
