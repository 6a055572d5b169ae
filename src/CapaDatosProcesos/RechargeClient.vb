' Holds the login, PIN, terminal, amount and in-progress flag of a top-up request, together with
' its last result. It reports back through error, completion, cancellation and status events. Its
' shared helpers classify the top-up type code of an order line.
Imports System.Windows.Forms

Public Class RechargeClient

	Private Const cUrlInferiorCentimos As String = "http://www.mundirecargas.com/h2h/ObtenerDatosXML.asp"

	Private xLogin As String
	Private xPin As String
	Private xTerminal As String
	Private xImporte As Decimal
	Private xEnCurso As Boolean
	Private xResultado As RechargeResult

	Public Event ErrorRaised As ErrorHandler
	Public Event Completed As CompletedHandler
	Public Event Cancelled As CancelledHandler
	Public Event StatusChanged As StatusHandler

	Public Property Login As String

	Public Property Pin As String

	Public Enum RechargeStatus As Short
		Code0 = 0
		Code1 = 1
		Code2 = 2
		Code3 = 3
		Code4 = 4
		Code5 = 5
		Code6 = 6
		Code7 = 7
		Code8 = 8
		Code9 = 9
	End Enum

	''' <summary>
	''' One result record: Status takes a RechargeStatus code, and the other fields carry the date,
	''' references, phone, amounts and messages of one top-up.
	''' </summary>
	Public Structure RechargeResult
		Public Status As RechargeStatus
		Public [Date] As Date
		Public Number As Integer
		Public Reference As String
		Public Msisdn As String
		Public Amount As Decimal
		Public Phone As String
		Public [Operator] As String
		Public RefNumber As String
		Public Message As String
		Public Confirmed As Boolean
		Public OnlineReturn As String
		Public RechargeConsumed As String
		Public Balance As Decimal
		Public Commission As Decimal
		Public Fee As Decimal
		Public Total As Decimal
	End Structure

	Public Delegate Sub ErrorHandler(ByVal message As String, ByVal icon As MessageBoxIcon)
	Public Delegate Sub CompletedHandler()
	Public Delegate Sub CancelledHandler()
	Public Delegate Sub StatusHandler(ByVal status As String)

	''' <summary>
	''' Top-up types of an order line (Comandas_Lineas.Tipo_Recarga); 0 is no top-up. The codes
	''' are in no file: 1 is taken as this client's mobile top-up, any other non-zero one as
	''' another top-up.
	''' </summary>
	Public Const TipoRecargaMovil As Decimal = 1D

	''' <summary>
	''' True only for type 1; for example, 0 and 2 both give False.
	''' </summary>
	Public Shared Function EsRecargaMovil(ByVal Tipo As Decimal) As Boolean
		Return Tipo = TipoRecargaMovil
	End Function

	''' <summary>
	''' True for any non-zero type other than 1, so this and EsRecargaMovil are never both true:
	''' type 0 gives False for both, type 1 is mobile only, and type 2 is other only.
	''' </summary>
	Public Shared Function EsOtraRecarga(ByVal Tipo As Decimal) As Boolean
		Return Tipo <> 0D AndAlso Tipo <> TipoRecargaMovil
	End Function

End Class
