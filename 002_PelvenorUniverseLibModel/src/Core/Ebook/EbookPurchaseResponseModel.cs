/*
 * Reports the outcome of an e-book purchase: the codes issued, transaction details, item identity,
 * and Successful with ErrorMessage.
 */
using Pelvenor.UniverseLib.Model.Core.Transactions;
using System.Collections.Generic;

namespace Pelvenor.UniverseLib.Model.Core.Ebook
{
    public class EbookPurchaseResponseModel
    {
        /// <summary>
        /// Creates both lists empty so results can be added without null checks, and Successful
        /// stays false until set.
        /// </summary>
        public EbookPurchaseResponseModel()
        {
            Codes = new List<string>();
            TransactionDetails = new List<TransactionDetailsModel>();
        }
        public string Account { get; set; }
        public List<string> Codes { get; set; }
        public List<TransactionDetailsModel> TransactionDetails { get; set; }
        public string Vendor { get; set; }
        public string PartNumber { get; set; }
        public string Isbn { get; set; }
        public string Author { get; set; }
        public string Title { get; set; }
        public string ErrorMessage { get; set; }
        public bool Successful { get; set; }
    }
}
