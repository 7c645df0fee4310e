/*
 * Describes one line of a transaction: ISBN, SKU, class, quantity, price, cost, discount figures,
 * master-file price and cost, promotional markdown, rental term and link, comment, and taxes.
 */
namespace Pelvenor.UniverseLib.Model.Core.Transactions
{
    public class TransactionDetail
    {
        public string Isbn { get; set; }
        public string Sku { get; set; }
        public string Class { get; set; }
        public int Quantity { get; set; }
        public double Price { get; set; }
        public double Cost { get; set; }
        public double Discount { get; set; }
        public double TextMasterFilePrice { get; set; }
        public double TextMasterFileCost { get; set; }
        public string System { get; set; }
        public string Modifier { get; set; }
        public double DiscountPercent { get; set; }
        public string Description { get; set; }
        public double PromotionalMarkdown { get; set; }
        public string PromotionalMarkdownDescription { get; set; }
        public string RentalTerm { get; set; }
        public string Comment { get; set; }
        public string RentalLink { get; set; }
        /// <summary>
        /// Taxes is null until assigned, and every amount in this class is a double.
        /// </summary>
        public Tax Taxes { get; set; }
    }
}
