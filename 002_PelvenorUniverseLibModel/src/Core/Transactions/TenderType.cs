/*
 * Payment methods with explicit values starting at 1, so default(TenderType) is 0 and matches no
 * named member.
 */
namespace Pelvenor.UniverseLib.Model.Core.Transactions
{
	public enum TenderType
	{
		Cash = 1,
		Check = 2,
		AccountsReceivable = 3,
		VisaMasterCard = 4,
		WebCreditCard = 5,
		SpecialOrderRedeemed = 6,
		Card = 7,
		GiftCard = 8,
		DiningDollars = 9,
		AmericanExpress = 10
	}
}
