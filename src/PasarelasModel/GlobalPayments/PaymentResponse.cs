using System.Text.Json.Serialization;
using System.Collections.Generic;

namespace PasarelasModel.GlobalPayments
{
	public class PaymentResponse
	{
		#region Properties
		[JsonPropertyName("amount")]
		public int Amount { get; set; }

		[JsonPropertyName("transactionId")]
		public string TransactionId { get; set; } = "";

		[JsonPropertyName("transactionType")]
		public string TransactionType { get; set; } = "SALE";

		[JsonPropertyName("result")]
		public int Result { get; set; }

		[JsonPropertyName("status")]
		public int Status { get; set; }

		/// <summary>
		/// Moneda de la transacción, según la norma ISO 4217
		/// </summary>
		[JsonPropertyName("currencyCode")]
		public string CurrencyCode { get; set; } = "EUR";

		/// <summary>
		/// Número único de comercio asociado a la transacción, que identifica la transacción e incluye implícita la fecha en formato yymmdd
		/// </summary>
		[JsonPropertyName("transactionNumber")]
		public string TransactionNumber { get; set; } = "";

		[JsonPropertyName("paymentApp")]
        public string PaymentApp { get; set; } = "comercia";

        [JsonPropertyName("additionalData")]
        public Additionaldata Additional { get; set; } = new Additionaldata();
		#endregion

		public class Additionaldata
		{
			[JsonPropertyName("transactionData")]
			public Transactiondata TransData { get; set; } = new Transactiondata();
		}

		public class Transactiondata
		{
			#region Properties
			[JsonPropertyName("isTaxFree")]
			public bool IsTaxFree { get; set; }

			[JsonPropertyName("isDCC")]
			public bool IsDCC { get; set; }

			[JsonPropertyName("capturedMode")]
			public int CapturedMode { get; set; }

			[JsonPropertyName("resolutionType")]
			public int ResolutionType { get; set; }

			[JsonPropertyName("isFallback")]
			public bool IsFallback { get; set; }

			[JsonPropertyName("authenticationType")]
			public int AuthenticationType { get; set; }

			[JsonPropertyName("isPrivateCard")]
			public bool IsPrivateCard { get; set; }

			/// <summary>
			/// Info del tipo de venta. Si la transacción es una VENTA ESTÁNDAR, se le da valor "Sale"
			/// </summary>
			[JsonPropertyName("type")]
			public string Type { get; set; } = "";

			/// <summary>
			/// Enmarcado de la tarjeta (Pan)
			/// </summary>
			[JsonPropertyName("card")]
			public string Card { get; set; } = "";

			/// <summary>
			/// Nombre completo del cliente de la tarjeta
			/// </summary>
			[JsonPropertyName("cardClient")]
			public string CardClient { get; set; } = "";

			/// <summary>
			/// Fecha caducidad de la tarjeta
			/// </summary>
			[JsonPropertyName("expiration")]
			public string Expiration { get; set; } = "";

			/// <summary>
			/// Identificador para común con el sistema de GESTION (VE). Puede ser ID_TRANSACCIÓN
			/// </summary>
			[JsonPropertyName("terminal")]
			public string Terminal { get; set; } = "";

			[JsonPropertyName("identifierRTS")]
			public string IdentifierRTS { get; set; } = "";

			[JsonPropertyName("onlyCustomerReceipt")]
			public bool OnlyCustomerReceipt { get; set; } = true;

			/// <summary>
			/// Fecha de realización de la compra
			/// </summary>
			[JsonPropertyName("transactionDate")]
			public string TransactionDate { get; set; } = "";

			[JsonPropertyName("rateApplied")]
			public string RateApplied { get; set; } = "";

			/// <summary>
			/// Estado de la transacción// STATE OK: La transacción se ha realizado correctamente R-CERT: Se solicita confirmación del cliente
			/// </summary>
			[JsonPropertyName("state")]
			public string State { get; set; } = "";

			/// <summary>
			/// Resultado de la transacción (OK: la transacción se ha realizado correctamente KO: se ha producido algún error en la transacción)
			/// </summary>
			[JsonPropertyName("result")]
			public string Result { get; set; } = "";

			[JsonPropertyName("responseCode")]
			public string ResponseCode { get; set; } = "";

			/// <summary>
			/// Es el código de autorización emitido por la tarjeta
			/// </summary>
			[JsonPropertyName("authorizationNumber")]
			public string AuthorizationNumber { get; set; } = "";

			/// <summary>
			/// Marca de la tarjeta
			/// </summary>
			[JsonPropertyName("cardType")]
			public string CardType { get; set; } = "";

			/// <summary>
			/// País de emisión de la tarjeta
			/// </summary>
			[JsonPropertyName("cardCountry")]
			public string CardCountry { get; set; } = "";

			/// <summary>
			/// "Número de Factura" (opcional)
			/// </summary>
			[JsonPropertyName("invoice")]
			public string Invoice { get; set; } = "";

			[JsonPropertyName("cardHolder")]
			public string CardHolder { get; set; } = "";

			/// <summary>
			/// Indica si sobre la transacción en cuestión se han aplicado medidas de seguridad EMV o no.
			/// </summary>
			[JsonPropertyName("isEmvTransaction")]
			public bool IsEmvTransaction { get; set; } = true;

			/// <summary>
			/// Respuesta del servicio Balance. Indica si la transacción ha pasado los filtros de seguridad previos a su envío a la entidad.
			/// </summary>
			[JsonPropertyName("resVerification")]
			public string ResVerification { get; set; } = "";

			/// <summary>
			/// Información del contador EMV de la transacción.
			/// </summary>
			[JsonPropertyName("transactionCounter")]
			public string TransactionCounter { get; set; } = "";

			/// <summary>
			/// Determina si la transacción ha ido securizada con CVV o con código de seguridad del PinPad. Si ambos campos (isPinAuthenticated y CVV) van a false, la transacción no va securizada.
			/// </summary>
			[JsonPropertyName("isPinAuthenticated")]
			public bool IsPinAuthenticated { get; set; }

			[JsonPropertyName("cardSec")]
			public string CardSec { get; set; } = "";

			[JsonPropertyName("appId")]
			public string AppId { get; set; } = "";

			[JsonPropertyName("appLabel")]
			public string AppLabel { get; set; } = "";

			[JsonPropertyName("isContactless")]
			public bool IsContactless { get; set; } = true;

			/// <summary>
			/// Token para asociar el PAN de la transacción con el que retorna el supervisor de los pagos sin contacto.
			/// </summary>
			[JsonPropertyName("panToken")]
			public string PanToken { get; set; } = "";

			[JsonPropertyName("actionCode")]
			public string ActionCode { get; set; } = "";

			[JsonPropertyName("authorisingCentre")]
			public string AuthorisingCentre { get; set; } = "";

			[JsonPropertyName("fucId")]
			public string FucId { get; set; } = "";

			[JsonPropertyName("ARC")]
			public string ARC { get; set; } = "";

			[JsonPropertyName("transactionReference")]
			public string TransactionReference { get; set; } = "";

			[JsonPropertyName("secureData")]
			public string SecureData { get; set; } = "";

			[JsonPropertyName("pinpadData")]
			public string PinpadData { get; set; } = "";

			[JsonPropertyName("clessCardBrand")]
			public string ClessCardBrand { get; set; } = "";

			/// <summary>
			/// Pista1 encriptada de la tarjeta, tarjeta en cuestión cif Base64 ISO8879
			/// </summary>
			[JsonPropertyName("track1")]
			public string Track1 { get; set; } = "";

			/// <summary>
			/// Pista2 encriptada de la tarjeta, tarjeta en cuestión cif Base64 ISO8879
			/// </summary>
			[JsonPropertyName("track2")]
			public string Track2 { get; set; } = "";

			[JsonPropertyName("privateCardType")]
			public string PrivateCardType { get; set; } = "";

			/// <summary>
			/// Moneda según ISO 4217
			/// </summary>
			[JsonPropertyName("transactionCurrencyCode")]
			public string TransactionCurrencyCode { get; set; } = "";

			/// <summary>
			/// Bit adicional 5 ISO8825
			/// </summary>
			[JsonPropertyName("location")]
			public string Location { get; set; } = "";

			[JsonPropertyName("fucName")]
			public string FucName { get; set; } = "";

			/// <summary>
			/// Codificación EMV de informaciones de la aplicación de pago, incluye numero de secuencia PAN
			/// </summary>
			[JsonPropertyName("modifiers")]
			public List<Modifiers> ModifiersData { get; set; } = new List<Modifiers>();
			#endregion
        }

		///<summary>
		///Codificación EMV de informaciones de la aplicación de pago, incluye numero de secuencia PAN
		///</summary>
        public class Modifiers
        {
			#region Properties
			[JsonPropertyName("amount")]
			public string Amount { get; set; } = "";

			/// <summary>
			/// Moneda de la transacción, según ISO 4217.
			/// </summary>
			[JsonPropertyName("currency")]
			public string Currency { get; set; } = "EUR";

			[JsonPropertyName("id")]
			public string Id { get; set; } = "";

			[JsonPropertyName("exchange")]
			public string Exchange { get; set; } = "";

			[JsonPropertyName("markup")]
			public string Markup { get; set; } = "";

			[JsonPropertyName("amountnoMarkup")]
			public string AmountnoMarkup { get; set; } = "";

			[JsonPropertyName("cARDcountry")]
			public string CARDcountry { get; set; } = "";

			[JsonPropertyName("cARDlang")]
			public string CARDlang { get; set; } = "";

			[JsonPropertyName("currencyExponent")]
			public string CurrencyExponent { get; set; } = "";

			[JsonPropertyName("dCCType")]
			public string DCCType { get; set; } = "";

			[JsonPropertyName("status")]
			public int Status { get; set; }

			[JsonPropertyName("idDonation")]
			public string IdDonation { get; set; } = "";

			[JsonPropertyName("amountDonation")]
			public string AmountDonation { get; set; } = "";

			[JsonPropertyName("authorizationDonation")]
			public string AuthorizationDonation { get; set; } = "";

			[JsonPropertyName("destinationDonation")]
			public string DestinationDonation { get; set; } = "";

			[JsonPropertyName("idTransactionDonation")]
			public string IdTransactionDonation { get; set; } = "";

			[JsonPropertyName("merchantIdDonation")]
			public string MerchantIdDonation { get; set; } = "";

			[JsonPropertyName("terminalIdDonation")]
			public string TerminalIdDonation { get; set; } = "";

			[JsonPropertyName("aIDDonation")]
			public string AIDDonation { get; set; } = "";
			#endregion
		}
    }
}
