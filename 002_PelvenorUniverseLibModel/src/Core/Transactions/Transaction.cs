/*
 * Holds a recorded point-of-sale transaction: identifiers, date and time, tax, tender,
 * merchandise, fee, discount and total amounts, customer and account data, comments, term, and the
 * lists of item lines, fees and tenders.
 */
using System;
using System.Collections.Generic;

namespace Pelvenor.UniverseLib.Model.Core.Transactions
{
    public class Transaction
    {
        public string PosVstId { get; set; }
        public string Type { get; set; }
        /// <summary>
        /// Date and DateProcessed are nullable, so a missing date stays null, and the time of day
        /// is kept apart as a string.
        /// </summary>
        public DateTime? Date { get; set; }
        public string Time { get; set; }
        public double TaxAmount { get; set; }
        public double TaxTotal { get; set; }
        public double TaxTotalTaxableAmount { get; set; }
        public double TenderAmount { get; set; }
        public double TenderAmountReturned { get; set; }
        public string TenderAccount { get; set; }
        public double MerchantTotal { get; set; }
        public double FeeTotal { get; set; }
        public double ItemDiscountTotal { get; set; }
        public double TransactionDiscountTotal { get; set; }
        public double TransactionTotal { get; set; }
        public double TenderTotal { get; set; }
        public DateTime? DateProcessed { get; set; }
        public string CustomerId { get; set; }
        public string ArAccount { get; set; }
        public double ArAmount { get; set; }
        public string CreditCardAccountNumber { get; set; }
        public double CreditCardAmount { get; set; }
        public string VstLink { get; set; }
        public string MerchantComment { get; set; }
        public string TransactionComment { get; set; }
        public string Term { get; set; }
        public double ReturnedAmount { get; set; }
        /// <summary>
        /// All three lists are null until assigned, since no constructor creates them.
        /// </summary>
        public List<TransactionDetail> TransactionItems { get; set; }
        public List<Fee> Fees { get; set; }
        public List<Tender> Tenders { get; set; }
    }
}
