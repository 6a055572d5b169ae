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

End Class
