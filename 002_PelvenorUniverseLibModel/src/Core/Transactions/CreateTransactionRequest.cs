/*
 * Collects what is needed to create a sale: account, student reference, comment, course, items,
 * fees, shipping, tax exemption, customer, charge type and subsidy flag.
 */
using System;
using System.Collections.Generic;

namespace Pelvenor.UniverseLib.Model.Core.Transactions
{
    public class CreateTransactionRequest
    {
        public string ChargeAccount { get; set; }
        public string StudentReferenceNumber { get; set; }
        public string CommentField { get; set; }
        public int TextExpressReservationId { get; set; }

        public string Course { get; set; }
        public List<SaleItem> SaleItems { get; set; }
        public List<Fee> Fees { get; set; }

        public string ReservedTransactionNumber { get; set; }
        public DateTime Date { get; set; }
        public decimal ShippingCost { get; set; }
        public bool TaxExempt { get; set; }
        public string TaxExemptState { get; set; }
        public string CustomerName { get; set; }
        public ChargeType ChargeType { get; set; }
        public string Nonce { get; set; }
        public bool IsSubsidized { get; set; }

        /// <summary>
        /// Defaults make a new request usable at once. Course is an empty string, Date is the local
        /// time of construction, both lists start empty and ShippingCost is zero.
        /// </summary>
        public CreateTransactionRequest()
        {
            Course = "";
            Date = DateTime.Now;
            Fees = new List<Fee>();
            // Each instance gets a freshly generated GUID string, so each request starts with its
            // own value.
            Nonce = System.Guid.NewGuid().ToString();
            SaleItems = new List<SaleItem>();
            ShippingCost = decimal.Zero;
        }
    }
}
