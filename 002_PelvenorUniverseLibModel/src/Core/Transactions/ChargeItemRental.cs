/*
 * Holds rental pricing for a charge item: rental fee, serialized costs, cost layer data, damage,
 * unreturned and purchase fees, and mark-on and retail figures.
 */
namespace Pelvenor.UniverseLib.Model.Core.Transactions
{
    public class ChargeItemRental
    {
        /// <summary>
        /// The types are mixed: RentalFee and the costs are doubles, while LayerCost and the three
        /// other fees are strings.
        /// </summary>
        public double RentalFee { get; set; }
        public double SerializedCost { get; set; }
        public double UsedSerializedCost { get; set; }
        public string LayerDate { get; set; }
        public string LayerVendor { get; set; }
        public string LayerCost { get; set; }
        public string DamageFee { get; set; }
        public string UnreturnedFee { get; set; }
        public string PurchaseFee { get; set; }
        public string RentalId { get; set; }
        public string ItfId { get; set; }
        public string ImtfId { get; set; }
        public double MarkOnUsed { get; set; }
        public double MarkOnNew { get; set; }
        public double RetailPrice { get; set; }
    }
}
