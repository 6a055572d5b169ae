Imports System.IO.Pipes

''' <summary>
''' Esta interface sirve para según el servicio solicitado, poder conectar con un cliente.
''' </summary>
Public Interface ICommandCaller
    Inherits IDisposable

    ''' <summary>
    ''' Sirve para abrir la conexión y obtener el objeto que podremos usar
    ''' para llamar a los comandos asociados a este servicio.
    ''' </summary>
    ''' <returns></returns>
    Function GetInvoker() As ICommandCallSession


End Interface
