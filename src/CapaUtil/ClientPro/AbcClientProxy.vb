' Defines the wrapped SOAP message bodies for two service operations, Login and Bloquear. Each
' operation has a request class carrying string identifiers and a response class carrying one
' integer result. The WCF client proxy serializes a request object into a wrapper element named
' after the operation in the tempuri.org namespace, then deserializes the reply into the matching
' response object. The Order values fix the element sequence on the wire, so they must stay
' aligned with what the service expects.
Imports System.CodeDom.Compiler
Imports System.ServiceModel

Namespace ClientPro

    ''' <summary>
    ''' Because the contract is wrapped, the four fields become child elements of a single Login
    ''' element rather than separate body parts. DebuggerStepThrough makes the debugger skip over
    ''' these members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Login", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoginRequest

        ''' <summary>
        ''' IsNullable lets a Nothing string be sent as an explicit nil element under XmlSerializer
        ''' instead of being left out. Order 0 puts this element first inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Id_maquina As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Id_aplicacion As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Id_licencia As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Desc_lic As String

        ''' <summary>
        ''' The serializer needs this parameterless constructor so it can create the object before
        ''' filling its fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Me. is needed to reach the fields because the parameters have the same names and shadow
        ''' them.
        ''' </summary>
        Public Sub New(ByVal Id_maquina As String, ByVal Id_aplicacion As String, ByVal Id_licencia As String, ByVal Desc_lic As String)
            MyBase.New
            Me.Id_maquina = Id_maquina
            Me.Id_aplicacion = Id_aplicacion
            Me.Id_licencia = Id_licencia
            Me.Desc_lic = Desc_lic
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoginResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoginResponse

        ''' <summary>
        ''' Holds the integer the service returns for Login, read from the LoginResult element
        ''' inside the LoginResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public LoginResult As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal LoginResult As Integer)
            MyBase.New
            Me.LoginResult = LoginResult
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Bloquear", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class BloquearRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Id_maquina As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Id_aplicacion As String

        ''' <summary>
        ''' Third body element of the Bloquear request; like the other strings it may be sent as
        ''' nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public cad_blo As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Id_maquina As String, ByVal Id_aplicacion As String, ByVal cad_blo As String)
            MyBase.New
            Me.Id_maquina = Id_maquina
            Me.Id_aplicacion = Id_aplicacion
            Me.cad_blo = cad_blo
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BloquearResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class BloquearResponse

        ''' <summary>
        ''' Holds the integer returned by Bloquear, read from the BloquearResult element inside the
        ''' BloquearResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public BloquearResult As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal BloquearResult As Integer)
            MyBase.New
            Me.BloquearResult = BloquearResult
        End Sub
    End Class
End Namespace
