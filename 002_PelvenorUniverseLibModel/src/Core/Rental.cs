/*
 * Records one rental of a book: id, status, ISBN, term, renter, transaction and dates, with both a
 * full Book and a shorter IRentalBook view.
 */
using System;

namespace Pelvenor.UniverseLib.Model.Core
{
    public class Rental : IRental
    {
        public string Id { get; set; }
        public string Status { get; set; }
        /// <summary>
        /// Nullable, so an unset return or rental date stays null instead of DateTime.MinValue.
        /// </summary>
        public DateTime? DateReturned { get; set; }

        public string Isbn { get; set; }

        public DateTime? DateRented { get; set; }
        public string TransactionId { get; set; }

        public string ConsumerRentedTo { get; set; }

        public Book Book { get; set; }

        public IRentalBook ShortBook { get; set; }

        public string Term { get; set; }
    }
}
