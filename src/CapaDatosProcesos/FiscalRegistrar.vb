Public Class FiscalRegistrar : Implements System.IDisposable

#Region " Miembros "
  ''' <summary>
  ''' Shared: one lock object serves every instance of this class.
  ''' </summary>
  Private Shared ReadOnly _lock As Object
  Private ReadOnly _XPortMotor As Decimal
  Private _AvailableDisplay As Boolean
  Private _Message As String
  Private _DisplaySwitchState As Boolean
  Private _UseLed As Boolean
  Private _puerto As String
  Private _configuracion As String
  ''' <summary>
  ''' ReadOnly, so the serial port can only be assigned in a constructor.
  ''' </summary>
  Private ReadOnly _serialBalanza As System.IO.Ports.SerialPort
  Private _disposed As Boolean
#End Region


    ''' <summary>
    ''' The terminal's document register: a serial device (XPort, display, LED) that records each
    ''' saved document. Its settings and protocol are in no file, so this is a plain stand-in:
    ''' no port is opened and registering records nothing.
    ''' </summary>
    Public Sub New(ByVal Terminal As Integer)
        _puerto = ""
        _configuracion = Terminal.ToString()
    End Sub

    ''' <summary>
    ''' Records a saved document (series, number, type) on the device: nothing to record without
    ''' the device, so True with no message.
    ''' </summary>
    Public Function Registrar(ByVal Serie As String, ByVal Numero As Decimal, ByVal Tipo As Decimal, ByRef Mensaje As String) As Boolean
        Mensaje = ""
        Return True
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _serialBalanza?.Dispose()
        _disposed = True
    End Sub
End Class
