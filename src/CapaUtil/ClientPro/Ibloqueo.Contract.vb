' Declares the client-side WCF contract for a SOAP service with nine request/response operations,
' each sent with an explicit Action header and answered under the matching ReplyAction. Every
' operation uses XmlSerializer rather than the data contract serializer, so the request and
' response classes are serialized by their XML serialization attributes and public members. The
' ConfigurationName ties this interface to the endpoint's contract name in the application's
' configuration.
Namespace ClientPro

    ''' <summary>
    ''' The ConfigurationName must equal the contract attribute of the client endpoint in
    ''' configuration; renaming the interface alone does not change that link.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ClientPro.Ibloqueo")>
    Public Interface Ibloqueo

        ''' <summary>
        ''' Action and ReplyAction are matched literally against the service's SOAP headers, so
        ''' editing a URI or an operation name here breaks dispatch unless the service changes the
        ''' same way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Ibloqueo/Bloquear", ReplyAction:="http://tempuri.org/Ibloqueo/BloquearResponse"),
         System.ServiceModel.XmlSerializerFormatAttribute()>
        Function Bloquear(ByVal request As BloquearRequest) As BloquearResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Ibloqueo/Login", ReplyAction:="http://tempuri.org/Ibloqueo/LoginResponse"),
         System.ServiceModel.XmlSerializerFormatAttribute()>
        Function Login(ByVal request As LoginRequest) As LoginResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Ibloqueo/Logout", ReplyAction:="http://tempuri.org/Ibloqueo/LogoutResponse"),
         System.ServiceModel.XmlSerializerFormatAttribute()>
        Function Logout(ByVal request As LogoutRequest) As LogoutResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Ibloqueo/Comprobar_ver", ReplyAction:="http://tempuri.org/Ibloqueo/Comprobar_verResponse"),
         System.ServiceModel.XmlSerializerFormatAttribute()>
        Function Comprobar_ver(ByVal request As Comprobar_verRequest) As Comprobar_verResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Ibloqueo/Desbloquear", ReplyAction:="http://tempuri.org/Ibloqueo/DesbloquearResponse"),
         System.ServiceModel.XmlSerializerFormatAttribute()>
        Function Desbloquear(ByVal request As DesbloquearRequest) As DesbloquearResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Ibloqueo/Obtener_bloqueos", ReplyAction:="http://tempuri.org/Ibloqueo/Obtener_bloqueosResponse"),
         System.ServiceModel.XmlSerializerFormatAttribute()>
        Function Obtener_bloqueos(ByVal request As Obtener_bloqueosRequest) As Obtener_bloqueosResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Ibloqueo/Obtener_registros", ReplyAction:="http://tempuri.org/Ibloqueo/Obtener_registrosResponse"),
         System.ServiceModel.XmlSerializerFormatAttribute()>
        Function Obtener_registros(ByVal request As Obtener_registrosRequest) As Obtener_registrosResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Ibloqueo/Recibir_archivo", ReplyAction:="http://tempuri.org/Ibloqueo/Recibir_archivoResponse"),
         System.ServiceModel.XmlSerializerFormatAttribute()>
        Function Recibir_archivo(ByVal request As Recibir_archivoRequest) As Recibir_archivoResponse

        ''' <summary>
        ''' Like every operation here this call is synchronous: it blocks until the response arrives
        ''' or the binding's timeout raises an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Ibloqueo/Enviar_archivo", ReplyAction:="http://tempuri.org/Ibloqueo/Enviar_archivoResponse"),
         System.ServiceModel.XmlSerializerFormatAttribute()>
        Function Enviar_archivo(ByVal request As Enviar_archivoRequest) As Enviar_archivoResponse

    End Interface


End Namespace
