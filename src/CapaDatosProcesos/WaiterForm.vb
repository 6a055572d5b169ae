' Holds WaiterForm's private state: a counter, a typed dataset row, a flag and a string.
Imports CapaDatos
Imports CapaUtil

Public Class WaiterForm

	Private aRetorno As TicketCounter
	Private aDrCamarero As DsCamareros.CamarerosRow
	Private aRetornoCambio As Boolean
	Private aLangObligatorio As String

End Class
