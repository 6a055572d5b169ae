Imports System.ServiceModel
Imports System.Xml.Serialization

' Message contracts of the lock service's client that the generated proxy files lack; written from
' IbloqueoClient, in the same form as the others.
Namespace ClientPro

    ''' <summary>
    ''' A wrapped message: its body is a single "Logout" element holding Id_maquina and then
    ''' Id_aplicacion. The Order values fix that sequence, so changing them changes the XML the
    ''' service receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    <MessageContract(WrapperName:="Logout", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class LogoutRequest
        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0)>
        <XmlElement(IsNullable:=True)>
        Public Id_maquina As String

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=1)>
        <XmlElement(IsNullable:=True)>
        Public Id_aplicacion As String

        ''' <summary>
        ''' The empty constructor lets the serializer create the message before filling in its
        ''' members.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' The parameters come in the same order as the body members, Id_maquina first.
        ''' </summary>
        Public Sub New(ByVal Id_maquina As String, ByVal Id_aplicacion As String)
            Me.Id_maquina = Id_maquina
            Me.Id_aplicacion = Id_aplicacion
        End Sub
    End Class

    ''' <summary>
    ''' The reply to Logout carries one integer, LogoutResult, inside its "LogoutResponse" wrapper.
    ''' The proxy passes that integer to the caller unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    <MessageContract(WrapperName:="LogoutResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class LogoutResponse
        ''' <summary>
        ''' As an Integer it is always present in the body, so it has no IsNullable setting, unlike
        ''' the string members of LogoutRequest.
        ''' </summary>
        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0)>
        Public LogoutResult As Integer

        Public Sub New()
        End Sub

        Public Sub New(ByVal LogoutResult As Integer)
            Me.LogoutResult = LogoutResult
        End Sub
    End Class

    ''' <summary>
    ''' Same shape as LogoutResponse: a single integer result inside its own wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    <MessageContract(WrapperName:="Comprobar_verResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class Comprobar_verResponse
        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0)>
        Public Comprobar_verResult As Integer

        Public Sub New()
        End Sub

        Public Sub New(ByVal Comprobar_verResult As Integer)
            Me.Comprobar_verResult = Comprobar_verResult
        End Sub
    End Class

    ''' <summary>
    ''' Same shape again: one integer, DesbloquearResult, inside the "DesbloquearResponse" wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    <MessageContract(WrapperName:="DesbloquearResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class DesbloquearResponse
        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0)>
        Public DesbloquearResult As Integer

        Public Sub New()
        End Sub

        Public Sub New(ByVal DesbloquearResult As Integer)
            Me.DesbloquearResult = DesbloquearResult
        End Sub
    End Class

    ''' <summary>
    ''' It has no body members, so the request is only the empty "Obtener_bloqueos" wrapper element.
    ''' This is an operation that takes no arguments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    <MessageContract(WrapperName:="Obtener_bloqueos", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class Obtener_bloqueosRequest
        Public Sub New()
        End Sub
    End Class

    ''' <summary>
    ''' Like Obtener_bloqueosRequest, the request is an empty wrapper with no arguments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    <MessageContract(WrapperName:="Obtener_registros", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class Obtener_registrosRequest
        Public Sub New()
        End Sub
    End Class

    ''' <summary>
    ''' One integer result inside the "Enviar_archivoResponse" wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    <MessageContract(WrapperName:="Enviar_archivoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class Enviar_archivoResponse
        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0)>
        Public Enviar_archivoResult As Integer

        Public Sub New()
        End Sub

        Public Sub New(ByVal Enviar_archivoResult As Integer)
            Me.Enviar_archivoResult = Enviar_archivoResult
        End Sub
    End Class

End Namespace
