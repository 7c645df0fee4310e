/*
 * Row of the ShippingAddress table: a named postal address with phone for an Inumber and term,
 * plus creation and update dates.
 */
using System;
using System.ComponentModel.DataAnnotations;
using System.ComponentModel.DataAnnotations.Schema;

namespace Pelvenor.CourseMaterialsPortal.Business.Entities
{
    [Table("ShippingAddress")]
    public class ShippingAddress
    {
        /// <summary>
        /// Empty constructor; every field starts at its default.
        /// </summary>
        public ShippingAddress()
        {
      

        }

        public int ShippingAddressId { get; set; }

        /// <summary>
        /// Inumber and ShipName are required, with lengths capped at 10 and 50; the street, city
        /// and state columns carry no length limit here.
        /// </summary>
        [Required]
        [StringLength(10)]
        public string Inumber { get; set; }

        [Required]
        [StringLength(50)]
        public string ShipName { get; set; }

        public string Street1 { get; set; }

        public string Street2 { get; set; }

        public string Street3 { get; set; }

        public string City { get; set; }

        public string StateProvince { get; set; }

        [StringLength(50)]
        public string PostalCode { get; set; }

        [StringLength(50)]
        public string CountryCode { get; set; }

        [StringLength(50)]
        public string Country { get; set; }

        [StringLength(50)]
        public string PhoneNumber { get; set; }

        public DateTime? DateCreated { get; set; }

        public DateTime? LastUpdatedDate { get; set; }

        public string Term { get; set; }
    }
}
