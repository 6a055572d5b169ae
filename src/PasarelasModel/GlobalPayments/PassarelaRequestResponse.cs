using System.Text.Json.Serialization;

namespace PasarelasModel.GlobalPayments
{
	public class PrintReceiptCopyRequestParams
	{
		[JsonPropertyName("transactionNumber")]
		public string TransactionNumber { get; set; } = "";

		[JsonPropertyName("paymentApp")]
		public string PaymentApp { get; set; } = "comercia";
	}

	public class PaymentRequestParams
	{
        [JsonPropertyName("amount")]
        public int Amount { get; set; } 

		[JsonPropertyName("transactionId")]
		public string TransactionId { get; set; } = "";

		[JsonPropertyName("paymentApp")]
		public string PaymentApp { get; set; } = "comercia";

        [JsonPropertyName("currencyCode")]
        public string CurrencyCode { get; set; } = "EUR";

        [JsonPropertyName("otherData")]
        public Otherdata OtherData { get; set; } = new Otherdata();
    }

    public class RefundRequestParams
    {
        [JsonPropertyName("amount")]
        public int Amount { get; set; }

        [JsonPropertyName("transactionId")]
        public string TransactionId { get; set; } = "";

        [JsonPropertyName("paymentApp")]
        public string PaymentApp { get; set; } = "comercia";

        [JsonPropertyName("currencyCode")]
        public string CurrencyCode { get; set; } = "EUR";

        [JsonPropertyName("transactionNumber")]
        public string TransactionNumber { get; set; } = "";

        [JsonPropertyName("otherData")]
        public Otherdata OtherData { get; set; } = new Otherdata();
    }

    public class Otherdata
    {
		/// <summary>
		/// Imprime el recibo del comercio por defecto
		/// No se imprime el recibo: 0
		/// Se imprime el recibo (por defecto): 1
		/// Imprime el recibo del cliente (previo al pago): 2
		/// Imprime el recibo del cliente (tras el pago): 3
		/// Para el caso de los DCCs se imprimirán los recibos del cliente independientemente de la opción seleccionada.
		/// </summary>
		[JsonPropertyName("printReceipt")]
        public int PrintReceipt { get; set; } = 1;
    }
}
