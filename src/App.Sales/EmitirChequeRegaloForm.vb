' Dialog whose buttons report the user's choice through DialogResult, which closes the form when
' it is shown modally: exit gives Abort, issuing gives OK.
Imports CapaUtil
Imports CapaDatos


Public Class EmitirChequeRegaloForm

#Region " Declaraciones "

	Private Fecha As Date

	Private drParam As DsParametrosTpv.ParametrosDelTerminalRow
	Private dtFormasPago As DsParametrosTpv.FormasDePagoDataTable

	Dim _Impresora As zClsImpresion

	Private SumaEfectivo As Decimal
	Private SumaTarjeta As Decimal

	Private drFP As DsParametrosTpv.FormasDePagoRow

	'Pasarela Pago
	Private VisaPayLink As String

	' Tarjeta Regalo (INIcio)
	Private drConfig_HTTP_Linea As DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow


	Private drImp As DsImpresoras.ImpresorasRow


#End Region

#Region "Eventos"

	''' <summary>
	''' Abort lets the caller tell this button apart from closing the window another way, which
	''' yields Cancel.
	''' </summary>
	Private Sub BtnSalir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonExit.Click

		DialogResult = Windows.Forms.DialogResult.Abort

	End Sub

	''' <summary>
	''' This handler runs no checks before closing with OK.
	''' </summary>
	Private Sub BtnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonIssueCheck.Click

		DialogResult = Windows.Forms.DialogResult.OK

	End Sub

#End Region

End Class
