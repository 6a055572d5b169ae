Imports CapaUtil
Imports System.ServiceModel

Public Class SuTurnoService_Host
  Implements ISuTurno

   ''' <summary>
   ''' Shared, so every instance the host creates forwards to the same form; while it is Nothing,
   ''' incoming calls do nothing.
   ''' </summary>
   Public Shared FrmSegundaPantalla As FormSegundaPantalla
  Public Sub SuTurno(turno As String, Aux As String) Implements ISuTurno.SuTurno
    If FrmSegundaPantalla IsNot Nothing Then
      FrmSegundaPantalla.SuTurno(turno, Aux)
    End If
  End Sub

End Class
Public Class SuTurnoFactory
    Private Factory As WCF_ServiceFactory(Of ISuTurno)
    ''' <summary>
    ''' Sets up a net.tcp endpoint with no security and no metadata publishing; clients and servers
    ''' from this factory share that binding, address and port.
    ''' </summary>
    Public Sub New(sIP As String, Port As Integer)
        Factory = New WCF_ServiceFactory(Of ISuTurno)()
        Factory.sProtocol = "net.tcp"
        Factory.sIP = sIP
        Factory.Port = Port
        Factory.sSubdir = ""

        Dim tcpBind As New NetTcpBinding
        tcpBind.Security.Mode = SecurityMode.None
        Factory.Binding = tcpBind
        Factory.EnableMetadataPublishing = False
    End Sub

    Public Function GetClient() As ISuTurno
        Return Factory.GetClient()
    End Function
    Public Function GetServer(Of MiServicio)() As WCF_ServiceHost
        Return Factory.GetServer(Of MiServicio)()
    End Function
End Class

<ServiceContract()>
Public Interface ISuTurno
    ''' <summary>
    ''' Without IsOneWay, the call is request-reply, so the client waits until the host's method
    ''' returns.
    ''' </summary>
    <OperationContract()>
    Sub SuTurno(turno As String, Aux As String)
End Interface
