' WCF client contract for a remote service: ConsultaHabitacion sends a room string and returns
' ClsDatosHabitacion, and RealizarCargo sends a ClsDatosCargo and returns a string.
Imports System.ServiceModel

Namespace TpvAHotelBDPNET

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    <ServiceContract(ConfigurationName:="TpvAHotelBDPNET.ITpvAHotel")>
    Public Interface ITpvAHotel

        ''' <summary>
        ''' The Action and ReplyAction strings must equal the service's own, or WCF cannot dispatch
        ''' the call.
        ''' </summary>
        <OperationContract(Action:="http://tempuri.org/ITpvAHotel/ConsultaHabitacion", ReplyAction:="http://tempuri.org/ITpvAHotel/ConsultaHabitacionResponse")>
        Function ConsultaHabitacion(ByVal habitacion As String) As ClsDatosHabitacion

        <OperationContract(Action:="http://tempuri.org/ITpvAHotel/RealizarCargo", ReplyAction:="http://tempuri.org/ITpvAHotel/RealizarCargoResponse")>
        Function RealizarCargo(ByVal infoCargo As ClsDatosCargo) As String

    End Interface
End Namespace
