/*
 * Records one payment tender: its type, amount and account.
 */
namespace Pelvenor.UniverseLib.Model.Core.Transactions
{
    public class Tender
    {
        public TenderType TenderType { get; set; }
        public double TenderAmount { get; set; }
        public string TenderAccount { get; set; }
    }
}
