/*
 * Describes an e-book purchase against an account, with tax-exempt and subsidy flags. Items is
 * null until a caller assigns a list.
 */
using System.Collections.Generic;

namespace Pelvenor.UniverseLib.Model.Core.Ebook
{
    public class EbookPurchaseRequestModel
    {
        public string Account { get; set; }
        public bool IsTaxExempt { get; set; }
        public bool IsSubsidized { get; set; }
        public List<EbookPurchaseRequestItemModel> Items { get; set; }
    }
}
