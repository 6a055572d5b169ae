/*
 * Carries one tax breakdown line's base, percentage, fee and surcharge values, and computes
 * nothing.
 */
using System.Security.Cryptography.X509Certificates;

namespace VellaLio.Taxes.Shared.DTOs
{
	public class TaxBreakdownItemDTO
	{
		public decimal TaxBase;
		public decimal TaxPercentage;
		public decimal TaxFee;

		public decimal SurchargePercentage;
		public decimal SurchargeFee;
	
	}
}
