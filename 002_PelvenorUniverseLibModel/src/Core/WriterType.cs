/*
 * Values run from 0 in declaration order, so inserting a member shifts the numbers of all later
 * ones.
 */
namespace Pelvenor.UniverseLib.Model.Core
{
	public enum WriterType{
		TxRental,
		PosVst,
		ArTf,
		ArTfOpenAssigned,
		ArPc,
		CoCf,
		TxSmf,
		TranNow,
		PosOli,
		SalesEbt
	}
}
