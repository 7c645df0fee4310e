/*
 * Describes one point-of-sale transaction as submitted: who is charged, the sale items and fees,
 * tax exemption, shipping and the transaction being refunded. Every member except the two Text
 * Express fields is virtual, so a subclass or proxy can override it.
 */
using Pelvenor.UniverseLib.Model.Core;
using Pelvenor.UniverseLib.Model.Core.Transactions;
using System;
using System.Collections.Generic;

namespace Pelvenor.UniverseLib.Model.Api
{
    public class PointOfSaleModel
    {
        public virtual string ChargeAccount { get; set; }
        public virtual string StudentReferenceNumber { get; set; }
        public virtual int ReservedId { get; set; }
        /// <summary>
        /// The lists have no initializer and stay null until set.
        /// </summary>
        public virtual List<SaleItem> SaleItems { get; set; }
        public virtual List<Fee> Fees { get; set; }
        /// <summary>
        /// When unset, the DateTime fields hold DateTime.MinValue and the decimal field holds zero.
        /// </summary>
        public virtual DateTime Date { get; set; }
        public virtual bool TaxExempt { get; set; }
        public virtual string TaxExemptState { get; set; }
        public virtual bool IsCharged { get; set; }
        public virtual DateTime ChargedDate { get; set; } // The date of charge
        public virtual string TransactionComment { get; set; } // Any additional comment for the transaction
        public virtual decimal ShippingCost { get; set; }
        public virtual string OriginalTransactionId { get; set; } // If we are refunding or returning a sale

        // Text Express Fields
        public string Nonce { get; set; }
        public int TextExpressReservationId { get; set; }
    }
}
