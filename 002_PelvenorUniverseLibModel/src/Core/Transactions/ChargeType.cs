namespace Pelvenor.UniverseLib.Model.Core.Transactions
{
	/// <summary>
	/// Order sets the implicit values, so appending keeps stored numbers stable while inserting
	/// shifts them.
	/// </summary>
	public enum ChargeType
	{
		Tbr, // Universe Charge with tbr tender type
		InternationalBooks,
		InternationalDigital,
		DomesticDigital,
		AutoCharge,
		Reservation,
		FreightOnly,
		Return,
		AutoChargeRenvivel,
		AutoChargeHawaii,
		AutoChargePathway,
		body_GlCode
	}
}
