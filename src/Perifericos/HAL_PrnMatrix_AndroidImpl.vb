' Passes print jobs to a registered observer instead of a device. Imprimir copies the job's bytes
' into a memory stream and notifies the observer with a matrix design for an Android device, while
' NotificarImpresionPorDriver passes an already built stream as a driver design. Register and
' UnRegister fill or clear a single observer slot, and a new registration replaces the previous
' one.
Imports System.IO
Imports System.Text
Imports Traducs.Traductor

Public Class HAL_PrnMatrix_AndroidImpl
    Inherits HAL_PrnMatrix
    Implements IObservablePrinter
    Private mObserver As IPrinterObserver

    Public Sub New(Nombre As String)
        MyBase.New(Nombre)
    End Sub

    Public Sub Register(anObserver As IPrinterObserver) Implements IObservablePrinter.Register
        mObserver = anObserver
    End Sub

    Public Sub UnRegister() Implements IObservablePrinter.UnRegister
        mObserver = Nothing
    End Sub

    Public Overrides Function Imprimir(szString As StringBuilderImpresion) As Integer
        Dim ms As New MemoryStream
        ' Into a ASCII-type memorystream
        Dim encoding As System.Text.ASCIIEncoding = New ASCIIEncoding()

        ' After Write the stream is positioned at its end and is passed on without being rewound.
        ' With no observer registered, the bytes are simply dropped and 0 is still returned.
        Dim cadena = szString.DameCadenaBytesImpresion
        ms.Write(cadena, 0, cadena.Length)


        ' Try to notify print ticket
        If mObserver IsNot Nothing Then
            ' Notify observer
            mObserver.NotifyImpresion(ms, IPrinterObserver.TipoDeDisenyoGenerado.Matricial, PrinterObserverInfo.DestinoImpresion.DispositivoAndroid)
        End If

        Return 0
    End Function

    ''' <summary>
    ''' Unlike Imprimir, this method and GetPrinterInfo call the observer directly, so one must be
    ''' registered first.
    ''' </summary>
    Public Sub NotificarImpresionPorDriver(ms As MemoryStream)
        mObserver.NotifyImpresion(ms, IPrinterObserver.TipoDeDisenyoGenerado.Driver, PrinterObserverInfo.DestinoImpresion.DispositivoAndroid)
    End Sub

    Public Function GetPrinterInfo(destinoImpresion As PrinterObserverInfo.DestinoImpresion) As PrinterObserverInfo Implements IObservablePrinter.GetPrinterInfo
        Return mObserver.GetPrinterInfo(destinoImpresion)
    End Function
End Class
