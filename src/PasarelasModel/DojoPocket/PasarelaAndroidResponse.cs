/*
 * Holds the outcome of a card payment as plain settable properties. The transaction type and
 * status start as "SALE" and "OK", and the text fields from Transaction_Result down start empty.
 */
namespace PasarelasModel.DojoPocket
{
	public class PasarelaAndroidResponse
	{
		#region Properties
		public bool SplitBill { get; set; }
		/// <summary>
		/// Auth_Code and Transaction_Id have no initializer, so they stay null until assigned.
		/// </summary>
		public string Auth_Code { get; set; }
		public string Transaction_Id { get; set; }
		public int Base_Amount { get; set; }
		public int Gratuity_Amount { get; set; }

		public string Transaction_Type { get; set; } = "SALE";
		public string TX_Status { get; set; } = "OK";
		public string Transaction_Result { get; set; } = "";
		public string Payment_Method { get; set; } = "";
		public string Cardholder_Verification_Method { get; set; } = "";
		public string Card_Scheme { get; set; } = "";
		public string Card_Application_Label { get; set; } = "";
		public string Card_Application_Id { get; set; } = "";
		public string Card_PAN { get; set; } = "";
		#endregion
	}
}
