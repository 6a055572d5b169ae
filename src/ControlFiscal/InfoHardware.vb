Public Class InfoHardware

    Public ReadOnly Property ErrorInicializacion As String
    Public ReadOnly Property NumeroSerieDispositivo As String

    ''' <summary>
    ''' An empty ErrorInicializacion means the serial was found among the available ones.
    ''' </summary>
    Public Sub New(Plataforma As PlataformaFiscal, NumeroSerieDispositivo As String, Optional ListaNumeroSerieDispositivoDEBUG As List(Of String) = Nothing)

        'En el numero de serie del dispositivo se guarda la version en el caso del TicketBAI y es necesario que tenga un formato (System.version) de dos digitos
        'en la inmensa mayoria de los casos es correcto, pero en casos en los que haya hecho algún hardfix el programador puede caer en el error de haber
        'introducido solo un digito y provocar una excepcion. En ese caso, se corregita aqui 
        _NumeroSerieDispositivo = Plataforma.FormateadorNumeroSerieDispositivo(NumeroSerieDispositivo)

        ' Starts as an error and is cleared only on a match. The match compares the raw
        ' argument, not the formatted _NumeroSerieDispositivo.
        _ErrorInicializacion = "NÚMERO DE SERIE DE DISPOSITIVO MAL CONFIGURADO"
        For Each nsd In Plataforma.NumerosSerieDispositivoDisponibles(ListaNumeroSerieDispositivoDEBUG)
            If nsd.Key = NumeroSerieDispositivo Then
                _ErrorInicializacion = ""
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Runs no serial check and reports no error.
    ''' </summary>
    Public Sub New()
        _NumeroSerieDispositivo = ""
        _ErrorInicializacion = ""
    End Sub

End Class
