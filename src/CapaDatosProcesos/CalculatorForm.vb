' Holds form state: a TicketCodeParser, two decimal totals, several status flags, and a
' DeviceSession2 and a Timer whose events Handles clauses can bind.
Imports CapaRecursos

Public Class CalculatorForm
    Private _TextoInicial As String
    Private _PrimeraVez As Boolean
    Private _Cancelado As Boolean
    Private _Parser As TicketCodeParser
    Private _TextoInicialDerecha As String
    Private _Pagado As Boolean
    Private WithEvents _DeviceSession As DeviceSession2
    Private _TotalPago As Decimal
    Private _Total As Decimal
    Private WithEvents _Timer As System.Windows.Forms.Timer
End Class
