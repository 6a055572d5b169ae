' Declares the wrapped message contracts for the lock service's operations and the IbloqueoClient
' proxy that sends them. Each contract class turns its public fields into body elements of one
' wrapper element, in the sequence fixed by each field's Order value. The proxy gives every
' operation two overloads. One takes and returns the message objects and passes them straight to
' the channel. The other builds the request from plain arguments, calls the first overload through
' the Ibloqueo interface and returns the unwrapped result field. Byte arrays travel as base64
' text, and DataSets travel as their XML form.
Imports System.Data
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace ClientPro

    ''' <summary>
    ''' Request body for Comprobar_ver: the wrapper element is named after the operation, and ver is
    ''' written before subver because of their Order values, so renaming a field or changing an
    ''' Order changes the message the service receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    <MessageContract(WrapperName:="Comprobar_ver", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class Comprobar_verRequest
        ''' <summary>
        ''' With IsNullable set, a field left as Nothing is written as an element marked nil rather
        ''' than being dropped from the body, so the service always sees every element.
        ''' </summary>
        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0)>
        <XmlElement(IsNullable:=True)>
        Public ver As String

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=1)>
        <XmlElement(IsNullable:=True)>
        Public subver As String

        ''' <summary>
        ''' The empty constructor lets the serializer create an instance before filling its fields;
        ''' the second constructor is only a shortcut for setting both fields.
        ''' </summary>
        Public Sub New()
        End Sub

        Public Sub New(ByVal ver As String, ByVal subver As String)
            Me.ver = ver
            Me.subver = subver
        End Sub
    End Class

    ''' <summary>
    ''' Request body for Desbloquear: the element names are taken from the field names exactly as
    ''' declared here (lower case), so the spelling of id_maquina, id_aplicacion and cad_blo is part
    ''' of the wire format.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    <MessageContract(WrapperName:="Desbloquear", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class DesbloquearRequest
        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0)>
        <XmlElement(IsNullable:=True)>
        Public id_maquina As String

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=1)>
        <XmlElement(IsNullable:=True)>
        Public id_aplicacion As String

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=2)>
        <XmlElement(IsNullable:=True)>
        Public cad_blo As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal id_maquina As String, ByVal id_aplicacion As String, ByVal cad_blo As String)
            Me.id_maquina = id_maquina
            Me.id_aplicacion = id_aplicacion
            Me.cad_blo = cad_blo
        End Sub
    End Class

    ''' <summary>
    ''' Response for Obtener_bloqueos: the DataSet is carried as XML and is Nothing when the
    ''' response element is nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    <MessageContract(WrapperName:="Obtener_bloqueosResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class Obtener_bloqueosResponse
        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0)>
        <XmlElement(IsNullable:=True)>
        Public Obtener_bloqueosResult As DataSet

        Public Sub New()
        End Sub

        Public Sub New(ByVal Obtener_bloqueosResult As DataSet)
            Me.Obtener_bloqueosResult = Obtener_bloqueosResult
        End Sub
    End Class

    ''' <summary>
    ''' Response for Obtener_registros, with the same DataSet handling as Obtener_bloqueosResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    <MessageContract(WrapperName:="Obtener_registrosResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class Obtener_registrosResponse
        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0)>
        <XmlElement(IsNullable:=True)>
        Public Obtener_registrosResult As DataSet

        Public Sub New()
        End Sub

        Public Sub New(ByVal Obtener_registrosResult As DataSet)
            Me.Obtener_registrosResult = Obtener_registrosResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for Recibir_archivo: sends a path, a file name and chekcsum, in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    <MessageContract(WrapperName:="Recibir_archivo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class Recibir_archivoRequest
        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0)>
        <XmlElement(IsNullable:=True)>
        Public ruta As String

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=1)>
        <XmlElement(IsNullable:=True)>
        Public nombre_fit As String

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=2)>
        <XmlElement(IsNullable:=True)>
        Public chekcsum As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal ruta As String, ByVal nombre_fit As String, ByVal chekcsum As String)
            Me.ruta = ruta
            Me.nombre_fit = nombre_fit
            Me.chekcsum = chekcsum
        End Sub
    End Class

    ''' <summary>
    ''' Response for Recibir_archivo: the file content comes back as base64 and is decoded to a byte
    ''' array, together with a chekcsum value that the plain overload hands back to its caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    <MessageContract(WrapperName:="Recibir_archivoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class Recibir_archivoResponse
        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0)>
        <XmlElement(DataType:="base64Binary", IsNullable:=True)>
        Public Recibir_archivoResult As Byte()

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=1)>
        <XmlElement(IsNullable:=True)>
        Public chekcsum As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal Recibir_archivoResult As Byte(), ByVal chekcsum As String)
            Me.Recibir_archivoResult = Recibir_archivoResult
            Me.chekcsum = chekcsum
        End Sub
    End Class

    ''' <summary>
    ''' Request for Enviar_archivo: the file bytes are encoded as base64. This contract spells the
    ''' field checksum while the Recibir_archivo contracts use chekcsum, and each element name
    ''' follows its own field, so the spellings must stay as they are.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    <MessageContract(WrapperName:="Enviar_archivo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>
    Public Class Enviar_archivoRequest
        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=0)>
        <XmlElement(IsNullable:=True)>
        Public ruta As String

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=1)>
        <XmlElement(IsNullable:=True)>
        Public nombre_fit As String

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=2)>
        <XmlElement(DataType:="base64Binary", IsNullable:=True)>
        Public fit_bin As Byte()

        <MessageBodyMember(Namespace:="http://tempuri.org/", Order:=3)>
        <XmlElement(IsNullable:=True)>
        Public checksum As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal ruta As String, ByVal nombre_fit As String, ByVal fit_bin As Byte(), ByVal checksum As String)
            Me.ruta = ruta
            Me.nombre_fit = nombre_fit
            Me.fit_bin = fit_bin
            Me.checksum = checksum
        End Sub
    End Class

    ''' <summary>
    ''' Proxy built on ClientBase: MyBase.Channel is the typed channel for the Ibloqueo contract,
    ''' and the constructors only decide where the binding and the address come from.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class IbloqueoClient
        Inherits System.ServiceModel.ClientBase(Of CapaUtil.ClientPro.Ibloqueo)
        Implements CapaUtil.ClientPro.Ibloqueo

        ''' <summary>
        ''' Takes the binding and address from the application configuration entry for the Ibloqueo
        ''' contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Uses the named configuration entry for the binding but replaces its address with
        ''' remoteAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the client without any configuration, from the binding and address given here.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' The message-level form required by the interface is marked Advanced so editors hide it,
        ''' which steers callers to the plain overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Bloquear(ByVal request As CapaUtil.ClientPro.BloquearRequest) As CapaUtil.ClientPro.BloquearResponse Implements CapaUtil.ClientPro.Ibloqueo.Bloquear
            Return MyBase.Channel.Bloquear(request)
        End Function

        ''' <summary>
        ''' Packs the three strings into a BloquearRequest and returns the integer BloquearResult.
        ''' Service faults and communication errors are not caught here and reach the caller.
        ''' </summary>
        Public Function Bloquear(ByVal Id_maquina As String, ByVal Id_aplicacion As String, ByVal cad_blo As String) As Integer
            Dim inValue As CapaUtil.ClientPro.BloquearRequest = New CapaUtil.ClientPro.BloquearRequest()
            inValue.Id_maquina = Id_maquina
            inValue.Id_aplicacion = Id_aplicacion
            inValue.cad_blo = cad_blo
            ' Casting Me to Ibloqueo selects the message-contract overload rather than this string
            ' overload, so the call goes out over the channel instead of calling itself again.
            Dim retVal As CapaUtil.ClientPro.BloquearResponse = CType(Me, CapaUtil.ClientPro.Ibloqueo).Bloquear(inValue)
            Return retVal.BloquearResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Login(ByVal request As CapaUtil.ClientPro.LoginRequest) As CapaUtil.ClientPro.LoginResponse Implements CapaUtil.ClientPro.Ibloqueo.Login
            Return MyBase.Channel.Login(request)
        End Function

        ''' <summary>
        ''' Same pattern as Bloquear, with the four login strings packed into a LoginRequest and the
        ''' integer LoginResult returned.
        ''' </summary>
        Public Function Login(ByVal Id_maquina As String, ByVal Id_aplicacion As String, ByVal Id_licencia As String, ByVal Desc_lic As String) As Integer
            Dim inValue As CapaUtil.ClientPro.LoginRequest = New CapaUtil.ClientPro.LoginRequest()
            inValue.Id_maquina = Id_maquina
            inValue.Id_aplicacion = Id_aplicacion
            inValue.Id_licencia = Id_licencia
            inValue.Desc_lic = Desc_lic
            Dim retVal As CapaUtil.ClientPro.LoginResponse = CType(Me, CapaUtil.ClientPro.Ibloqueo).Login(inValue)
            Return retVal.LoginResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Logout(ByVal request As CapaUtil.ClientPro.LogoutRequest) As CapaUtil.ClientPro.LogoutResponse Implements CapaUtil.ClientPro.Ibloqueo.Logout
            Return MyBase.Channel.Logout(request)
        End Function

        ''' <summary>
        ''' Sends the machine and application identifiers and returns the integer LogoutResult.
        ''' </summary>
        Public Function Logout(ByVal Id_maquina As String, ByVal Id_aplicacion As String) As Integer
            Dim inValue As CapaUtil.ClientPro.LogoutRequest = New CapaUtil.ClientPro.LogoutRequest()
            inValue.Id_maquina = Id_maquina
            inValue.Id_aplicacion = Id_aplicacion
            Dim retVal As CapaUtil.ClientPro.LogoutResponse = CType(Me, CapaUtil.ClientPro.Ibloqueo).Logout(inValue)
            Return retVal.LogoutResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Comprobar_ver(ByVal request As CapaUtil.ClientPro.Comprobar_verRequest) As CapaUtil.ClientPro.Comprobar_verResponse Implements CapaUtil.ClientPro.Ibloqueo.Comprobar_ver
            Return MyBase.Channel.Comprobar_ver(request)
        End Function

        ''' <summary>
        ''' Sends ver and subver and returns the integer result from the service.
        ''' </summary>
        Public Function Comprobar_ver(ByVal ver As String, ByVal subver As String) As Integer
            Dim inValue As CapaUtil.ClientPro.Comprobar_verRequest = New CapaUtil.ClientPro.Comprobar_verRequest()
            inValue.ver = ver
            inValue.subver = subver
            Dim retVal As CapaUtil.ClientPro.Comprobar_verResponse = CType(Me, CapaUtil.ClientPro.Ibloqueo).Comprobar_ver(inValue)
            Return retVal.Comprobar_verResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Desbloquear(ByVal request As CapaUtil.ClientPro.DesbloquearRequest) As CapaUtil.ClientPro.DesbloquearResponse Implements CapaUtil.ClientPro.Ibloqueo.Desbloquear
            Return MyBase.Channel.Desbloquear(request)
        End Function

        ''' <summary>
        ''' Takes the same three arguments as Bloquear, but they go into DesbloquearRequest, whose
        ''' lower-case field names set the element names.
        ''' </summary>
        Public Function Desbloquear(ByVal id_maquina As String, ByVal id_aplicacion As String, ByVal cad_blo As String) As Integer
            Dim inValue As CapaUtil.ClientPro.DesbloquearRequest = New CapaUtil.ClientPro.DesbloquearRequest()
            inValue.id_maquina = id_maquina
            inValue.id_aplicacion = id_aplicacion
            inValue.cad_blo = cad_blo
            Dim retVal As CapaUtil.ClientPro.DesbloquearResponse = CType(Me, CapaUtil.ClientPro.Ibloqueo).Desbloquear(inValue)
            Return retVal.DesbloquearResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Obtener_bloqueos(ByVal request As CapaUtil.ClientPro.Obtener_bloqueosRequest) As CapaUtil.ClientPro.Obtener_bloqueosResponse Implements CapaUtil.ClientPro.Ibloqueo.Obtener_bloqueos
            Return MyBase.Channel.Obtener_bloqueos(request)
        End Function

        ''' <summary>
        ''' The request has no arguments to fill. The caller gets the DataSet exactly as
        ''' deserialized, which can be Nothing.
        ''' </summary>
        Public Function Obtener_bloqueos() As System.Data.DataSet
            Dim inValue As CapaUtil.ClientPro.Obtener_bloqueosRequest = New CapaUtil.ClientPro.Obtener_bloqueosRequest()
            Dim retVal As CapaUtil.ClientPro.Obtener_bloqueosResponse = CType(Me, CapaUtil.ClientPro.Ibloqueo).Obtener_bloqueos(inValue)
            Return retVal.Obtener_bloqueosResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Obtener_registros(ByVal request As CapaUtil.ClientPro.Obtener_registrosRequest) As CapaUtil.ClientPro.Obtener_registrosResponse Implements CapaUtil.ClientPro.Ibloqueo.Obtener_registros
            Return MyBase.Channel.Obtener_registros(request)
        End Function

        ''' <summary>
        ''' Works like Obtener_bloqueos: an empty request goes out and the returned DataSet can be
        ''' Nothing.
        ''' </summary>
        Public Function Obtener_registros() As System.Data.DataSet
            Dim inValue As CapaUtil.ClientPro.Obtener_registrosRequest = New CapaUtil.ClientPro.Obtener_registrosRequest()
            Dim retVal As CapaUtil.ClientPro.Obtener_registrosResponse = CType(Me, CapaUtil.ClientPro.Ibloqueo).Obtener_registros(inValue)
            Return retVal.Obtener_registrosResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Recibir_archivo(ByVal request As CapaUtil.ClientPro.Recibir_archivoRequest) As CapaUtil.ClientPro.Recibir_archivoResponse Implements CapaUtil.ClientPro.Ibloqueo.Recibir_archivo
            Return MyBase.Channel.Recibir_archivo(request)
        End Function

        ''' <summary>
        ''' chekcsum is passed ByRef: its current value goes out in the request, and the caller's
        ''' variable is then replaced by the chekcsum the response carries, even when that value is
        ''' Nothing.
        ''' </summary>
        Public Function Recibir_archivo(ByVal ruta As String, ByVal nombre_fit As String, ByRef chekcsum As String) As Byte()
            Dim inValue As CapaUtil.ClientPro.Recibir_archivoRequest = New CapaUtil.ClientPro.Recibir_archivoRequest()
            inValue.ruta = ruta
            inValue.nombre_fit = nombre_fit
            inValue.chekcsum = chekcsum
            Dim retVal As CapaUtil.ClientPro.Recibir_archivoResponse = CType(Me, CapaUtil.ClientPro.Ibloqueo).Recibir_archivo(inValue)
            ' Overwrites the caller's variable after a reply arrives. If the call throws, the
            ' variable keeps the value it had before the call.
            chekcsum = retVal.chekcsum
            Return retVal.Recibir_archivoResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Enviar_archivo(ByVal request As CapaUtil.ClientPro.Enviar_archivoRequest) As CapaUtil.ClientPro.Enviar_archivoResponse Implements CapaUtil.ClientPro.Ibloqueo.Enviar_archivo
            Return MyBase.Channel.Enviar_archivo(request)
        End Function

        ''' <summary>
        ''' Sends the bytes with the caller's checksum and returns the service's integer result; the
        ''' byte array is placed in the request as the caller passed it.
        ''' </summary>
        Public Function Enviar_archivo(ByVal ruta As String, ByVal nombre_fit As String, ByVal fit_bin() As Byte, ByVal checksum As String) As Integer
            Dim inValue As CapaUtil.ClientPro.Enviar_archivoRequest = New CapaUtil.ClientPro.Enviar_archivoRequest()
            inValue.ruta = ruta
            inValue.nombre_fit = nombre_fit
            inValue.fit_bin = fit_bin
            inValue.checksum = checksum
            Dim retVal As CapaUtil.ClientPro.Enviar_archivoResponse = CType(Me, CapaUtil.ClientPro.Ibloqueo).Enviar_archivo(inValue)
            Return retVal.Enviar_archivoResult
        End Function
    End Class

End Namespace
