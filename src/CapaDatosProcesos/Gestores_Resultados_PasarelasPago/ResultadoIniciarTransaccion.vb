' Holds, as one serializable object, the details recorded when a gateway transaction is started:
' the gateway type, request and session identifiers, the transaction URL, the transaction type and
' method, and a name/value parameter map. All properties are plain field-backed get/set with no
' validation, and ResultadoDameInformacionAsociada embeds an instance through
' DatosInicioTransaccion.
Namespace Gestores_Resultados_PasarelasPago

	<Serializable()>
	Public Class ResultadoIniciarTransaccion

#Region "Propiedades"
		Private _PaymentGateway As BrabeRo.WebLink_Comandos_InOut.EnumPaymentGatewayType
		Public Property PaymentGateway As BrabeRo.WebLink_Comandos_InOut.EnumPaymentGatewayType
			Get
				Return _PaymentGateway
			End Get
			Set(ByVal value As BrabeRo.WebLink_Comandos_InOut.EnumPaymentGatewayType)
				_PaymentGateway = value
			End Set
		End Property

		''' <summary>
		''' RequestID and SessionUUID are kept as the strings given and default to Nothing; no
		''' format check is applied.
		''' </summary>
		Private _RequestID As String
		Public Property RequestID As String
			Get
				Return _RequestID
			End Get
			Set(ByVal value As String)
				_RequestID = value
			End Set
		End Property

		Private _SessionUUID As String
		Public Property SessionUUID As String
			Get
				Return _SessionUUID
			End Get
			Set(ByVal value As String)
				_SessionUUID = value
			End Set
		End Property

		Private _TransactionURL As String
		Public Property TransactionURL As String
			Get
				Return _TransactionURL
			End Get
			Set(ByVal value As String)
				_TransactionURL = value
			End Set
		End Property

		Private _TransactionType As BrabeRo.WebLink_Comandos_InOut.TransactionType
		Public Property TransactionType As BrabeRo.WebLink_Comandos_InOut.TransactionType
			Get
				Return _TransactionType
			End Get
			Set(ByVal value As BrabeRo.WebLink_Comandos_InOut.TransactionType)
				_TransactionType = value
			End Set
		End Property

		Private _TransactionMethod As BrabeRo.WebLink_Comandos_InOut.TransactionMethod
		Public Property TransactionMethod As BrabeRo.WebLink_Comandos_InOut.TransactionMethod
			Get
				Return _TransactionMethod
			End Get
			Set(ByVal value As BrabeRo.WebLink_Comandos_InOut.TransactionMethod)
				_TransactionMethod = value
			End Set
		End Property

		''' <summary>
		''' TransactionParameters is Nothing until a dictionary is assigned, so one must be set
		''' before adding entries; the setter keeps the caller's dictionary reference rather than a
		''' copy.
		''' </summary>
		Private _TransactionParameters As Dictionary(Of String, String)
		Public Property TransactionParameters As Dictionary(Of String, String)
			Get
				Return _TransactionParameters
			End Get
			Set(ByVal value As Dictionary(Of String, String))
				_TransactionParameters = value
			End Set
		End Property
#End Region


	End Class

End Namespace
