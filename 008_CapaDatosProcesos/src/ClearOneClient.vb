Imports CapaDatosProcesos.ClearOne.Configuracion

Public Class ClearOneClient

    Private ReadOnly _endPoint As Net.IPEndPoint
    Private ReadOnly _log As CapaUtil.ILog
    ''' <summary>
    ''' Frame markers are ReadOnly references, but the array bytes stay writable.
    ''' </summary>
    Private ReadOnly _startFrame As Byte()
    Private ReadOnly _endFrame As Byte()
    Private ReadOnly _config As ClsClearOnePOCOConfig

End Class
