/*
 * Implements ITransactionDetails with a transaction's summary totals, fees, customer, term and a
 * valid-charge flag.
 */
using System;
using System.Collections.Generic;

namespace Pelvenor.UniverseLib.Model.Core.Transactions
{
    public class TransactionDetailsModel : ITransactionDetails
    {
        public List<Fee> Fees { get; set; }
        public string VstId { get; set; }
        public DateTime Date { get; set; }
        public double MerchTotal { get; set; }
        public double TotalTaxableItems { get; set; }
        public double TransactionTotal { get; set; }
        public double Subtotal { get; set; }
        public double TaxTotal { get; set; }
        public double FeeTotal { get; set; }
        public string CustomerName { get; set; }
        public string Term { get; set; }
        public bool ValidCharge { get; set; }

        /// <summary>
        /// Returns the stored ValidCharge flag as it was set and does not check the totals.
        /// </summary>
        public bool IsValidCharge()
        {
            return ValidCharge;
        }
    }
}
