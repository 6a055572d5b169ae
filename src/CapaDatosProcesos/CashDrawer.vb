Public Class CashDrawer
  Private _visor As VisorCliente
  Private _importe As Decimal
  Private _fechaApertura As Date
  Private _aperturas As Integer
  Private _conVisor As Boolean
  Private _impresora As Decimal
  Private _terminal As Integer
  Private _fecha As Date
  Private _turno As Integer

  ''' <summary>
  ''' The drawer of a terminal, opened through its printer (Impresora, the terminal's
  ''' Impresora_Cajon), for the session of that date and shift. ConVisor: the terminal has a
  ''' customer display beside it (not on a handheld).
  ''' </summary>
  Public Sub New(ByVal ConVisor As Boolean, ByVal Impresora As Decimal, ByVal Terminal As Integer, ByVal Fecha As Date, ByVal Turno As Integer)
    _conVisor = ConVisor
    _impresora = Impresora
    _terminal = Terminal
    _fecha = Fecha
    _turno = Turno
  End Sub

  ''' <summary>
  ''' The default value 0 is Cerrado; Abierto is 1 and Desconocido is 2.
  ''' </summary>
  Public Enum EstadoCajon
    Cerrado = 0
    Abierto
    Desconocido
  End Enum

  ''' <summary>
  ''' Records an opening of the drawer for a payment of Importe.
  ''' </summary>
  Public Sub Abrir(ByVal Importe As Decimal)
    _importe = Importe
    _fechaApertura = Date.Now
    _aperturas += 1
  End Sub

End Class
