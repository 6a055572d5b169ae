''' <summary>
''' Define la interface de los métodos que tendrá el servicio del Agente Central.
''' </summary>
Public Interface IAgenteCentral

#Region "Interfaces específicas de los Agentes Central"

    ''' <summary>
    ''' Sirve para publicar de un cliente al servidor.
    ''' La función devuelve la Version de datos que tiene ese servidor.
    ''' </summary>
    ''' <param name="Nodo"></param>
    ''' <param name="Fecha"></param>
    ''' <returns></returns>
    Function Publicar(Nodo As INodoSincronizacion, Fecha As DateTime, Tipo As TipoPublicacionEnAgenteCentral, Carpeta As String) As String

    Sub AgrupacionesDefinir(Nodo As INodoSincronizacion, ListaDefiniciones As List(Of IDefinicionAgrupacion))

    Function AgrupacionesLeer(Nodo As INodoSincronizacion) As List(Of IDefinicionAgrupacion)

    Sub TerminalesCentralDefinir(Nodo As INodoSincronizacion, ListaDefiniciones As List(Of IDefinicionTerminal))

    Function TerminalesCentralLeer(Nodo As INodoSincronizacion) As List(Of IDefinicionTerminal)

#End Region

End Interface
