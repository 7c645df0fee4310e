/*
 * Maps to StudentsMissingAddressesWithBooks, keyed by Inumber, with a book count and an integer
 * Term.
 */
using System.ComponentModel.DataAnnotations.Schema;

namespace Pelvenor.CourseMaterialsPortal.Business.Entities
{
    [Table("StudentsMissingAddressesWithBooks")]
    public class StudentBookCount
    {
        [System.ComponentModel.DataAnnotations.Key]
        public string Inumber { get; set; }
        public int BookCount { get; set; }
        public int Term { get; set; }
    }
}
