''' <summary>
''' Keeps one HAL_PrnMatrix_AndroidImpl per IP address and one IPrinterObserver per IP, so an
''' observer ends up attached to that printer whether it was registered before or after the printer
''' was created. GetImpresora creates and caches printers on first request. Reg and Unreg keep the
''' observer table and any cached printer in step. Liberar unregisters every cached printer and
''' empties both tables.
''' </summary>
Public Class GestorAndroidPrinter

    Private ReadOnly mDicPrintAndroid As New Dictionary(Of String, HAL_PrnMatrix_AndroidImpl)
    Private ReadOnly mDicObservers As New Dictionary(Of String, IPrinterObserver)

    Public Function GetImpresora(idNombre As String, DireccionIP As String) As HAL_PrnMatrix_AndroidImpl

        ' A cached printer is returned as it is, so idNombre only takes effect on the first
        ' request for an IP.
        If mDicPrintAndroid.ContainsKey(DireccionIP) Then
            Return mDicPrintAndroid(DireccionIP)
        Else
            Dim lNuevoPrinter As New HAL_PrnMatrix_AndroidImpl(idNombre)

            If mDicObservers.ContainsKey(DireccionIP) Then
                lNuevoPrinter.Register(mDicObservers(DireccionIP))
            End If
            mDicPrintAndroid.Add(DireccionIP, lNuevoPrinter)
            Return lNuevoPrinter
        End If

    End Function


    Public Sub Reg(anObserver As IPrinterObserver, Ip As String)

        If mDicObservers.ContainsKey(Ip) Then
            mDicObservers.Remove(Ip)
        End If

        If mDicPrintAndroid.ContainsKey(Ip) Then
            mDicPrintAndroid(Ip).Register(anObserver)
        End If

        mDicObservers.Add(Ip, anObserver)

    End Sub
    Public Sub Unreg(Ip As String)
        If mDicPrintAndroid.ContainsKey(Ip) Then
            mDicPrintAndroid(Ip).UnRegister()
        End If
        mDicObservers.Remove(Ip)
    End Sub
    Public Sub Liberar()

        For Each lPrinter In mDicPrintAndroid.Values
            lPrinter.UnRegister()
        Next
        mDicPrintAndroid.Clear()
        mDicObservers.Clear()

    End Sub
End Class
