''' <summary>
''' Clase que contiene toda la configuración que se debe pasar para poder utilizar todas las capacidades del control fiscal
''' </summary>
Public Class ClsControlFiscal_Config
    Public Terminal As String
    Public ConfigUsuario As IConfigUsuarioEntity

    ''' <summary>
    ''' Información global para autorizar a la aplicación para que pueda actuar en nombre del usuario
    ''' </summary>
    Public InfoGlobal As InfoGlobalControlFiscal

    ''' <summary>
    ''' Procesador fiscal a través del cual se van a firma los documentos
    ''' </summary>
    Public ProcesadorFiscal As ProcesadorFiscal

    ''' <summary>
    ''' configUsuario must not be Nothing, because Terminal is read from it at once. InfoGlobal and
    ''' ProcesadorFiscal may stay Nothing. The list lookups then return Nothing for this terminal
    ''' and do not fall back to the default.
    ''' </summary>
    Public Sub New(configUsuario As IConfigUsuarioEntity, Optional infoGlobal As InfoGlobalControlFiscal = Nothing, Optional procesadorFiscal As ProcesadorFiscal = Nothing)
        Terminal = configUsuario.Terminal.ToString
        Me.ConfigUsuario = configUsuario
        Me.InfoGlobal = infoGlobal
        Me.ProcesadorFiscal = procesadorFiscal
    End Sub

End Class
