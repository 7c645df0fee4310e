/*
 * Working state for processing one sale: it wraps the submitted PointOfSaleModel and gathers
 * computed totals, record links, charge items, a log and written records. AccountChargeResult
 * reads PointOfSale, VstId and TransactionTotal from it, so those must be set before such a result
 * is built.
 */
using Pelvenor.UniverseLib.Model.Core;
using Pelvenor.UniverseLib.Model.Core.Transactions;
using System;
using System.Collections.Generic;

namespace Pelvenor.UniverseLib.Model.Api
{
    public class PointOfSaleServiceModel
    {

        public PointOfSaleModel PointOfSale { get; set; }

        public List<Fee> Fees { get; set; }

        public string VstId { get; set; }

        public string ArtfLink { get; set; }
        public string ArPcLink { get; set; }

        public int UniverseDate { get; set; }

        public DateTime Date { get; set; }

        public DateTime AccountingPeriodDate { get; set; }

        /// <summary>
        /// Money totals here are double, unlike the decimal amounts in PointOfSaleModel, and
        /// AccountChargeResult converts TransactionTotal with Convert.ToDecimal.
        /// </summary>
        public double MerchTotal { get; set; }

        public double TotalTaxableItems { get; set; }

        /// <summary>
        /// None of the lists or dictionaries has an initializer, so each starts null.
        /// </summary>
        public List<string> LogFile { get; set; }

        public List<ChargeItem> ChargeItems { get; set; }

        public Dictionary<string, string> WrittenTransactionRecords { get; set; }

        public int TextExpressReservationId { get; set; }

        public double TransactionTotal { get; set; }
        public double Subtotal { get; set; }
        public double TaxTotal { get; set; }
        public double FeeTotal { get; set; }
        public string CustomerName { get; set; }

        public string ReservationId { get; set; }
        public string Term { get; set; }

        public string TranNowData { get; set; }

        public Dictionary<string, string> BookCache { get; set; }
    }
}
