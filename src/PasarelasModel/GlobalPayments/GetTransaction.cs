/*
 * Defines small JSON request, response and error shapes, each property bound to a camelCase key
 * through JsonPropertyName.
 */
using System.Text.Json.Serialization;

namespace PasarelasModel.GlobalPayments
{
	public class GetTransactionRequest
	{
		[JsonPropertyName("transactionId")]
		public string TransactionId { get; set; } = "";
	}

	public class CreateTransactionResponse
	{
		[JsonPropertyName("transactionId")]
		public string TransactionId { get; set; } = "";
	}

	public class ErrorMsg
	{
		/// <summary>
		/// Reads 0 when the key is missing.
		/// </summary>
		[JsonPropertyName("errCode")]
		public int ErrCode { get; set; }

		[JsonPropertyName("errDescription")]
		public string ErrDescription { get; set; } = "";
	}
}
