/*
 * Shipment details for a sales order: recipient, address lines, carrier data, charges and dates.
 * Weight, ShipmentCharge and PickupDate are nullable, while InvoiceAmount and CloseDate default to
 * zero and DateTime.MinValue.
 */
using System;

namespace Pelvenor.UniverseLib.Model.Api
{
	public class Shipment
	{
		public string Id { get; set; }
		public string Name { get; set; }
		public string[] Address { get; set; }
		public string City { get; set ;}
		public string State { get; set; }
		public string Zip { get; set; }
		public string DayPhone { get; set; }
		public string TrackingNumber { get; set; }
		public decimal? Weight { get; set; }
		public decimal? ShipmentCharge { get; set; }
		public string ShipMethod { get; set; }
		public string ShippedMethod { get; set; }
		public DateTime? PickupDate { get; set; }
		public decimal InvoiceAmount {get;set;}
		public DateTime CloseDate {get;set;}
		/// <summary>
		/// Refers to the sales order by string, not by a SalesOrder object.
		/// </summary>
		public string SalesOrder { get; set; }
		public string PickupComment { get; set; }
	}
}
