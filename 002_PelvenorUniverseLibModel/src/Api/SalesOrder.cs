/*
 * Sales order record holding customer, date, handling and shipment details and an attached
 * Shipment, plus an ordering comparison by numeric Id.
 */
using System;
using System.Collections.Generic;
using Pelvenor.UniverseLib.Model.Core;
using Newtonsoft.Json;

namespace Pelvenor.UniverseLib.Model.Api
{
	public class SalesOrder
	{
		public string Id { get; set; }
		public string Status { get; set; }
		public string Name { get; set; }
		public string CustomerId { get; set; }
		public DateTime? SalesDate { get; set; }
		public DateTime? CloseDate { get; set; }
		public string Type { get; set; }
		public string KeyCode { get; set; }
		public string OrderTaker { get; set; }
		public DateTime LiveDate { get; set; }
		public string DayPhone { get; set; }
		public string Gender { get; set; }
		public string EmailAddress { get; set; }
		public string HandlingCode { get; set; }
		public string FreightFlag { get; set; }
		public int InternetOrder {get;set;}
		public string ShipmentId { get; set; }

		/// <summary>
		/// JsonIgnore keeps the invoice amounts out of Json.NET serialization.
		/// </summary>
		[JsonIgnore]
		public List<decimal> InvoiceAmounts { get; set; }
		private List<SalesOrderItem> Items { get; set; } // For Server Side lookups

		public Shipment Shipment { get; set;}

		/// <summary>
		/// Equal Id strings return 0 without parsing; otherwise both Ids are parsed as int and
		/// subtracted, so "12" against "9" gives 3, and a non-numeric Id throws FormatException.
		/// The class implements no IComparable, so sorting must call this method directly.
		/// </summary>
		public int CompareTo( SalesOrder that ){
			if( this.Id == that.Id ){
				return 0;
			}
			else{
				return (int.Parse(this.Id) - int.Parse(that.Id)); 
			}
		}
	}
}
