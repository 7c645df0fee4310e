using System;

namespace Pelvenor.UniverseLib.Model.Core
{
    /// <summary>
    /// Status A means active, R returned; DateReturned is expected only once returned.
    /// </summary>
    public interface IRental
    {
        string Id { get; set; }

        // Group: University
        string Status { get; set; } // A for Active, R for Returned
        DateTime? DateReturned { get; set; }
        // Book Info
        string Isbn { get; set; }
        DateTime? DateRented { get; set; }
        string TransactionId { get; set; } // Original Sale Transaction or the Transaction that took it back in
        // Student Info
        string ConsumerRentedTo { get; set; }

        Book Book { get; set; }

        string Term { get; set; }
    }
}
