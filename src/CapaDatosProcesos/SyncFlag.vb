Public Class SyncFlag

    ''' <summary>
    ''' False until set, so a new object reads as not synced.
    ''' </summary>
    Private _synced As Boolean

    Private _tipoDispositivo As Perifericos.IdenticadorDispositivo.TipoDispositivo

    ''' <summary>
    ''' Records the terminal's device type.
    ''' </summary>
    Public Sub AsignarTipoDispositivo(ByVal Tipo As Perifericos.IdenticadorDispositivo.TipoDispositivo)
        _tipoDispositivo = Tipo
    End Sub

End Class
