/*
 * Row of the Shipment table: one shipment for an Inumber and term, with tracking number, dates,
 * carrier customs and response text, and an email flag.
 */
using System;
using System.ComponentModel.DataAnnotations;
using System.ComponentModel.DataAnnotations.Schema;

namespace Pelvenor.CourseMaterialsPortal.Business.Entities
{
    [Table("Shipment")]
    public class Shipment
    {
        public int ShipmentId { get; set; }

        /// <summary>
        /// This is a plain integer key of a ShippingAddress with no navigation property, so the
        /// address is not loaded with the shipment.
        /// </summary>
        public int ShippingAddressId { get; set; }

        [Required]
        [StringLength(10)]
        public string Inumber { get; set; }

        [StringLength(50)]
        public string TrackingNumber { get; set; }

        public DateTime? DateCreated { get; set; }

        public DateTime? ShipDate { get; set; }

        public DateTime? EstimatedDeliveryDate { get; set; }

        public string FedExCustomsData { get; set; }

        public string FedExResponse { get; set; }

        public bool? IsEmailNotified { get; set; }

        public string Term { get; set; }
    }
}
