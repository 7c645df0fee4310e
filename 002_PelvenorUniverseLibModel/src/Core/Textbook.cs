/*
 * Holds catalog data for a textbook: identity, publisher and vendor, binding and weight, decimal
 * prices for new, used, rental and digital copies, digital offer details, store dates and stock
 * counts.
 */
using System;
namespace Pelvenor.UniverseLib.Model.Core
{
    public class Textbook
    {
        public string Isbn { get; set; }
        public string Title { get; set; }
        public string Author { get; set; }
        public string PublisherId { get; set; }
        public string Publisher { get; set; }
        public string VendorId { get; set; }
        public string Vendor { get; set; }
        /// <summary>
        /// Edition is an integer here, while Book keeps it as a string.
        /// </summary>
        public int Edition { get; set; }
        public string Copyright { get; set; }
        public string Binding { get; set; }
        public double Weight { get; set; }
        public decimal NewPrice { get; set; }
        public decimal UsedPrice { get; set; }
        public decimal NewRentalPrice { get; set; }
        public decimal UsedRentalPrice { get; set; }
        public decimal DigitalPrice { get; set; }
        public string NewClass { get; set; }
        public string UsedClass { get; set; }
        /// <summary>
        /// Digital availability is this separate flag and is not derived from DigitalPrice.
        /// </summary>
        public bool hasDigitalOption { get; set; }
        public string EbookIsbn { get; set; }
        public string EbookParent { get; set; }
        public string DigitalVendor { get; set; }
        public string DigitalPartNumber { get; set; }
        /// <summary>
        /// All dates are non-nullable and read DateTime.MinValue until set.
        /// </summary>
        public DateTime DigitalLastUpdate { get; set; }
        public DateTime DigitalLastVerified { get; set; }
        public DateTime LastUpdatedDate { get; set; }
        public DateTime LastUpdatedStoreData { get; set; }
        public DateTime LastReceivedDate { get; set; }
        public DateTime LastOrderDate { get; set; }
        public int NewStock { get; set; }
        public int UsedStock { get; set; }
        /// <summary>
        /// Computed on each read and never stored, so NewStock 3 and UsedStock 2 give 5.
        /// </summary>
        public int TotalStock { get => NewStock + UsedStock; }
        public int LastOrderOuantity { get; set; }
    }
}
