/*
 * Holds one e-book offer record for an adopted ISBN: vendor, part number, price, duration, source,
 * and last update and verification times. The dates are non-nullable, so unset ones read
 * DateTime.MinValue.
 */
using System;

namespace Pelvenor.UniverseLib.Model.Core
{
    public class EbookTmf
    {
        public string RecordId { get; set; }
        public DateTime LastUpdate { get; set; }
        public string Author { get; set; }
        public string Title { get; set; }
        public string Duration { get; set; }
        public decimal Price { get; set; }
        public string Vendor { get; set; }
        public string PartNumber { get; set; }
        public string AdoptedIsbn { get; set; }
        public DateTime LastVerified { get; set; }
        public string Source { get; set; }
    }
}
