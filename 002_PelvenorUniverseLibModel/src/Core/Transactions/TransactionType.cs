/*
 * Exposes transaction kind names as static settable strings shared across the process. None has an
 * initializer, so each reads null until assigned.
 */
namespace Pelvenor.UniverseLib.Model.Core.Transactions
{
    public static class TransactionType
    {
        public static string Sale { get; set; }
        public static string Return { get; set; }
        public static string TextbookReturn { get; set; }
        public static string Exchange { get; set; }
        public static string BuyBack { get; set; }
        public static string PostVoid { get; set; }
    }
}
