/*
 * Flat item cross-reference record in which every field is a string, including prices, dates and
 * flags, so callers parse values where they need numbers or dates. Two typed references at the end
 * attach the related GmBaseItem and Book objects.
 */
using Pelvenor.UniverseLib.Model.Core;

namespace Pelvenor.UniverseLib.Model.Api
{
	public class CoSxrfModel
	{
		public string Id {get;set;}
		public string TmfLink {get;set;}
		public string SynonymLink {get;set;}
		public string BackwardLink {get;set;}
		public string SystemFlag {get;set;}
		public string NewUsedFlag {get;set;}
		public string StoreLink {get;set;}
		public string MvPosRef {get;set;}
		public string AccountName {get;set;}
		public string UpdateFlag {get;set;}
		public string ClassLink {get;set;}
		public string Description {get;set;}
		public string CatalogId {get;set;}
		/// <summary>
		/// Prices are held as text, so whoever parses them must handle empty or non-numeric values.
		/// </summary>
		public string OrderPrice {get;set;}
		public string NewSellingPrice {get;set;}
		public string UsedSellingPrice {get;set;}
		public string DiscAllowedFlag {get;set;}
		public string TaxModifyFlag {get;set;}
		public string SalePriceFlag {get;set;}
		public string NewSalesPrice {get;set;}
		public string UsedSalesPrice {get;set;}
		/// <summary>
		/// Sale begin, end, history and PLU dates are strings as well, with no format enforced
		/// here.
		/// </summary>
		public string SaleBegDate {get;set;}
		public string SaleEndDate {get;set;}
		public string HistDate {get;set;}
		public string Subclass {get;set;}
		public string PluDate {get;set;}
		public string PluPrice {get;set;}
		public string CallingProgram {get;set;}
		public string PluStore {get;set;}
		public string GstTaxModifyFlag {get;set;}
		public string SnfLinks {get;set;}
		public string MasterLink {get;set;}
		public string MemberLinks {get;set;}
		public string UserRef1 {get;set;}
		public string UserRef2 {get;set;}
		public string UserRef3 {get;set;}
		public string UserRef4 {get;set;}
		public string UserRef5 {get;set;}
		public string DiscountMatrix {get;set;}
		public string RentalTextbook {get;set;}
    /// <summary>
    /// These are the only non-string members, and with no initializer they stay null until
    /// assigned.
    /// </summary>
    public GmBaseItem GmResource { get;set;}
    public Book TxResource {get;set;}
	}
}
