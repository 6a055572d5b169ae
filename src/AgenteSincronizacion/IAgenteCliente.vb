''' <summary>
''' Define la interface de los métodos que tendrá el servicio del Agente Cliente.
''' </summary>
Public Interface IAgenteCliente


#Region "Interfaces específicas del Agente Cliente"


    Function EnvioAlAgenteCentral(Nodo As INodoSincronizacion, ID_ClienteSincronizacion As String, Fecha As DateTime, VersionDatos As Decimal, CarpetaDatos As String) As String

#End Region

End Interface
