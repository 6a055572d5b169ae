Partial Public MustInherit Class PeripheralDevice
  Implements IDisposable

  ''' <summary>
  ''' Shared, so one list serves every PeripheralDevice subclass in the process.
  ''' </summary>
  Private Shared ReadOnly _devices As List(Of PeripheralDevice)
  Private _disposed As Boolean

  Protected MustOverride Function DameIdentificadorDispositivo() As Perifericos.IdenticadorDispositivo
  Protected MustOverride Sub PararDispositivo()
  Protected MustOverride Sub LiberarRecursosEDT()

  ''' <summary>
  ''' Para el dispositivo y libera sus recursos, una sola vez.
  ''' </summary>
  Public Sub Dispose() Implements IDisposable.Dispose
    If _disposed Then Return
    PararDispositivo()
    LiberarRecursosEDT()
    _disposed = True
  End Sub

End Class
