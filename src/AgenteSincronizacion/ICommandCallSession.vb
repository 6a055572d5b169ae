Public Interface ICommandCallSession
    Inherits IDisposable

    ''' <summary>
    ''' Indica si el canal está conectado.
    ''' </summary>
    ''' <returns></returns>
    Function IsConnected() As Boolean

    ''' <summary>
    ''' Método primitivo que llama a una llamada remota.
    ''' </summary>
    ''' <param name="Comando"></param>
    ''' <returns></returns>
    Function Invoke(Comando As List(Of Byte())) As List(Of Byte())

    ''' <summary>
    ''' Sirve para llamar a un comando con parámetros registrados tanto en cliente como en servidor
    ''' </summary>
    ''' <param name="Comando"></param>
    Sub Invoke(Comando As ICommandDTO)

    ''' <summary>
    ''' Debemos llamar al metodo de cerrar inmediatamente que lo hayamos terminado de usar.
    ''' Puede no cerrarse físicamente por cuestiones de reutilización de conexiones.
    ''' </summary>
    Sub Close()


End Interface
