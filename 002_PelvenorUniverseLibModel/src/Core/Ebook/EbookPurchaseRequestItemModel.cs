/*
 * Pairs an ISBN with the quantity of e-book access to buy.
 */
namespace Pelvenor.UniverseLib.Model.Core.Ebook
{
    public class EbookPurchaseRequestItemModel
    {
        public string Isbn { get; set; }
        public int Quantity { get; set; }
    }
}
