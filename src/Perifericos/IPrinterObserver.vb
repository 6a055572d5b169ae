''' <summary>
''' Receives what an observable printer prints (the Android printer hands its bytes here instead of
''' printing) and tells it where a print for a destination goes. Written from its callers
''' (HAL_PrnMatrix_AndroidImpl, GestorAndroidPrinter).
''' </summary>
Public Interface IPrinterObserver
    Enum TipoDeDisenyoGenerado
        Matricial = 0
        Driver = 1
    End Enum

    Sub NotifyImpresion(ms As IO.MemoryStream, tipo As TipoDeDisenyoGenerado, destino As PrinterObserverInfo.DestinoImpresion)
    Function GetPrinterInfo(destinoImpresion As PrinterObserverInfo.DestinoImpresion) As PrinterObserverInfo
End Interface

''' <summary>
''' A printer that hands its prints to one registered observer.
''' </summary>
Public Interface IObservablePrinter
    Sub Register(anObserver As IPrinterObserver)
    Sub UnRegister()
    Function GetPrinterInfo(destinoImpresion As PrinterObserverInfo.DestinoImpresion) As PrinterObserverInfo
End Interface
