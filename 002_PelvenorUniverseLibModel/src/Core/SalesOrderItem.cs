/*
 * Describes one line of a sales order with its pricing, status and shipment details, plus shipped,
 * scheduled and actual arrival dates.
 */
using System;

namespace Pelvenor.UniverseLib.Model.Core
{
    public class SalesOrderItem
    {



        public string Sku { get; set; }
        public string Description { get; set; }
        public int Quantity { get; set; }
        public string ShipmentNumber { get; set; }
        public string ShipmentId { get; set; }
        public string Shipment { get; set; }
        public string ShipMethod { get; set; }
        /// <summary>
        /// Price and ExtendedPrice are independent settable values, and nothing here computes one
        /// from Quantity and the other.
        /// </summary>
        public decimal Price { get; set; }
        public string Status { get; set; }
        public decimal ExtendedPrice { get; set; }
        public int ItemIndex { get; set; }
        public string System { get; set; }
        public string NewUsedFlag { get; set; }
        public string Class { get; set; }
        /// <summary>
        /// These dates are non-nullable, so one not yet known reads DateTime.MinValue.
        /// </summary>
        public DateTime ShippedDate { get; set; }
        public DateTime ScheduledArrivalDate { get; set; }
        public DateTime ArrivalDate { get; set; }
        public string PosVstId { get; set; }
    }
}
