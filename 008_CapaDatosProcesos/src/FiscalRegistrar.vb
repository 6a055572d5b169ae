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


    Public Sub Dispose() Implements IDisposable.Dispose
        _serialBalanza?.Dispose()
        _disposed = True
    End Sub
End Class
