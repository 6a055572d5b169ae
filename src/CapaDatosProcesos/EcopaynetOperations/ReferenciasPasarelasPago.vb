' Defines WCF client contracts for three SOAP services: the EcopaynetOperations contract for a
' refund and for preauthorization confirm, substitute and cancel by reference; the
' EcopaynetPayBayLink contract that generates an ID; and IORSeldaFenService with sale and refund.
' The Ecopaynet operations exchange message-contract classes. Each class wraps one body member in
' a named wrapper element under the gateway's namespace, so the SOAP body is exactly that wrapper
' plus its single child. Every Ecopaynet and PayByLink operation appears twice, once synchronous
' and once returning a Task, and both forms use the same Action. ConfigurationName links each of
' those contracts to its endpoint entry in configuration.
Imports System.ServiceModel
Imports CapaUtil

Namespace EcopaynetOperations

    ''' <summary>
    ''' Recoge el origen de datos de creacion para el webservice RefundByReference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="https://pps.ecopaynet.com/", ConfigurationName:="EcopaynetOperations.OperationsSoap")> _
    Public Interface OperationsSoap

        ''' <summary>
        ''' Refund call. ReplyAction "*" makes the client accept a reply with any action header, so
        ''' the reply action does not have to match a fixed value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://pps.ecopaynet.com/RefundByReference", ReplyAction:="*")> _
        Function RefundByReference(ByVal request As RefundByReferenceRequest) As RefundByReferenceResponse

        ''' <summary>
        ''' Task form of RefundByReference. The Async suffix plus the identical Action make WCF
        ''' treat both methods as one operation, so changing the Action on only one of the pair
        ''' breaks contract loading.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://pps.ecopaynet.com/RefundByReference", ReplyAction:="*")> _
        Function RefundByReferenceAsync(ByVal request As RefundByReferenceRequest) As System.Threading.Tasks.Task(Of RefundByReferenceResponse)

        ''' <summary>
        ''' The request wrapper carries a PreauthorizationConfirmByReferenceRequest and the reply
        ''' carries a PreauthorizationConfirmByReferenceResult, both through the message classes
        ''' below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://pps.ecopaynet.com/PreauthorizationConfirmByReference", ReplyAction:="*")> _
        Function PreauthorizationConfirmByReference(ByVal request As PreauthorizationConfirmRequest) As PreauthorizationConfirmResponse

        ''' <summary>
        ''' Task form of the confirm call; its Action must stay in step with the synchronous method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://pps.ecopaynet.com/PreauthorizationConfirmByReference", ReplyAction:="*")> _
        Function PreauthorizationConfirmByReferenceAsync(ByVal request As PreauthorizationConfirmRequest) As System.Threading.Tasks.Task(Of PreauthorizationConfirmResponse)

        ''' <summary>
        ''' Substitute call, using the same message-contract pattern:
        ''' PreauthorizationSubstituteRequest and PreauthorizationSubstituteResponse wrap the
        ''' payload types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://pps.ecopaynet.com/PreauthorizationSubstituteByReference", ReplyAction:="*")> _
        Function PreauthorizationSubstituteByReference(ByVal request As PreauthorizationSubstituteRequest) As PreauthorizationSubstituteResponse

        ''' <summary>
        ''' Task form of the substitute call, sharing its Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://pps.ecopaynet.com/PreauthorizationSubstituteByReference", ReplyAction:="*")> _
        Function PreauthorizationSubstituteByReferenceAsync(ByVal request As PreauthorizationSubstituteRequest) As System.Threading.Tasks.Task(Of PreauthorizationSubstituteResponse)

        ''' <summary>
        ''' Cancel call; the single body member of PreauthorizationCancelRequest carries the cancel
        ''' payload.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://pps.ecopaynet.com/PreauthorizationCancelByReference", ReplyAction:="*")> _
        Function PreauthorizationCancelByReference(ByVal request As PreauthorizationCancelRequest) As PreauthorizationCancelResponse

        ''' <summary>
        ''' Task form of the cancel call, sharing its Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://pps.ecopaynet.com/PreauthorizationCancelByReference", ReplyAction:="*")> _
        Function PreauthorizationCancelByReferenceAsync(ByVal request As PreauthorizationCancelRequest) As System.Threading.Tasks.Task(Of PreauthorizationCancelResponse)

    End Interface


    ''' <summary>
    ''' The RefundByReferenceResponse message: its body carries the gateway's RefundByReferenceResult.
    ''' </summary>
    <MessageContract(WrapperName:="RefundByReferenceResponse", WrapperNamespace:="https://pps.ecopaynet.com/", IsWrapped:=True)>
    Public Class RefundByReferenceResponse
        ''' <summary>
        ''' Order 0 makes this the only body part. With no Name set, the field name becomes the
        ''' child element name, so renaming the field changes which element is read from the reply.
        ''' </summary>
        <MessageBodyMember([Namespace]:="https://pps.ecopaynet.com/", Order:=0)>
        Public RefundByReferenceResult As RefundByReferenceResult
    End Class

    ''' <summary>
    ''' The PreauthorizationConfirmByReference message: its body carries the request.
    ''' </summary>
    <MessageContract(WrapperName:="PreauthorizationConfirmByReference", WrapperNamespace:="https://pps.ecopaynet.com/", IsWrapped:=True)>
    Public Class PreauthorizationConfirmRequest
        ''' <summary>
        ''' The field name request becomes the body element name inside the
        ''' PreauthorizationConfirmByReference wrapper, so renaming it changes the XML sent.
        ''' </summary>
        <MessageBodyMember([Namespace]:="https://pps.ecopaynet.com/", Order:=0)>
        Public request As PreauthorizationConfirmByReferenceRequest
    End Class

    ''' <summary>
    ''' The PreauthorizationConfirmResponse message: its body carries the gateway's PreauthorizationConfirmByReferenceResult.
    ''' </summary>
    <MessageContract(WrapperName:="PreauthorizationConfirmResponse", WrapperNamespace:="https://pps.ecopaynet.com/", IsWrapped:=True)>
    Public Class PreauthorizationConfirmResponse
        ''' <summary>
        ''' The wrapper name and namespace must match the reply's body element for this field to be
        ''' filled.
        ''' </summary>
        <MessageBodyMember([Namespace]:="https://pps.ecopaynet.com/", Order:=0)>
        Public PreauthorizationConfirmByReferenceResult As PreauthorizationConfirmByReferenceResult
    End Class

    ''' <summary>
    ''' The PreauthorizationSubstituteByReference message: its body carries the request.
    ''' </summary>
    <MessageContract(WrapperName:="PreauthorizationSubstituteByReference", WrapperNamespace:="https://pps.ecopaynet.com/", IsWrapped:=True)>
    Public Class PreauthorizationSubstituteRequest
        ''' <summary>
        ''' Becomes the body element named request inside the PreauthorizationSubstituteByReference
        ''' wrapper.
        ''' </summary>
        <MessageBodyMember([Namespace]:="https://pps.ecopaynet.com/", Order:=0)>
        Public request As PreauthorizationSubstituteByReferenceRequest
    End Class

    ''' <summary>
    ''' The PreauthorizationSubstituteResponse message: its body carries the gateway's PreauthorizationSubstituteByReferenceResult.
    ''' </summary>
    <MessageContract(WrapperName:="PreauthorizationSubstituteResponse", WrapperNamespace:="https://pps.ecopaynet.com/", IsWrapped:=True)>
    Public Class PreauthorizationSubstituteResponse
        ''' <summary>
        ''' Holds the substitute result read from the reply body.
        ''' </summary>
        <MessageBodyMember([Namespace]:="https://pps.ecopaynet.com/", Order:=0)>
        Public PreauthorizationSubstituteByReferenceResult As PreauthorizationSubstituteByReferenceResult
    End Class

    ''' <summary>
    ''' The PreauthorizationCancelByReference message: its body carries the request.
    ''' </summary>
    <MessageContract(WrapperName:="PreauthorizationCancelByReference", WrapperNamespace:="https://pps.ecopaynet.com/", IsWrapped:=True)>
    Public Class PreauthorizationCancelRequest
        ''' <summary>
        ''' Becomes the body element named request inside the PreauthorizationCancelByReference
        ''' wrapper, like the other two preauthorization requests.
        ''' </summary>
        <MessageBodyMember([Namespace]:="https://pps.ecopaynet.com/", Order:=0)>
        Public request As PreauthorizationCancelByReferenceRequest
    End Class

    ''' <summary>
    ''' The PreauthorizationCancelResponse message: its body carries the gateway's PreauthorizationCancelByReferenceResult.
    ''' </summary>
    <MessageContract(WrapperName:="PreauthorizationCancelResponse", WrapperNamespace:="https://pps.ecopaynet.com/", IsWrapped:=True)>
    Public Class PreauthorizationCancelResponse
        ''' <summary>
        ''' Holds the cancel result read from the PreauthorizationCancelResponse wrapper.
        ''' </summary>
        <MessageBodyMember([Namespace]:="https://pps.ecopaynet.com/", Order:=0)>
        Public PreauthorizationCancelByReferenceResult As PreauthorizationCancelByReferenceResult
    End Class

End Namespace

Namespace EcopaynetPayBayLink

    ''' <summary>
    ''' Recoge el origen del generador de identificador de peticido desde PayByLink
    ''' </summary>
    ''' <remarks></remarks>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="https://pps.ecopaynet.com/", ConfigurationName:="EcopaynetPayBayLink.PayByLinkSoap")> _
    Public Interface PayByLinkSoap

        ''' <summary>
        ''' Synchronous ID generation. Request and reply are message contracts, so the reply body
        ''' must be a GenerateIdResponse wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://pps.ecopaynet.com/GenerateID", ReplyAction:="*")> _
        Function GenerateID(ByVal request As GenerateIdRequest) As GenerateIdResponse

        ''' <summary>
        ''' Task form of GenerateID; it has the same Action, so WCF treats both as one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://pps.ecopaynet.com/GenerateID", ReplyAction:="*")> _
        Function GenerateIDAsync(ByVal request As GenerateIdRequest) As System.Threading.Tasks.Task(Of GenerateIdResponse)

    End Interface


    ''' <summary>
    ''' The GenerateIdResponse message: its body carries the gateway's GenerateIDResult.
    ''' </summary>
    <MessageContract(WrapperName:="GenerateIdResponse", WrapperNamespace:="https://pps.ecopaynet.com/", IsWrapped:=True)>
    Public Class GenerateIdResponse
        ''' <summary>
        ''' The field name GenerateIDResult, with its exact capitalisation, is the element matched
        ''' in the reply, because XML names are case-sensitive.
        ''' </summary>
        <MessageBodyMember([Namespace]:="https://pps.ecopaynet.com/", Order:=0)>
        Public GenerateIDResult As GenerateIDResult
    End Class

End Namespace

Namespace ORSeldaFenIxverention

    ''' <summary>
    ''' No ConfigurationName is set, so configuration refers to this contract by its full type name.
    ''' Neither operation has a Task form.
    ''' </summary>
    <ServiceContract([Namespace]:="http://IORSeldaFenService")> _
    Public Interface IORSeldaFenService

        ''' <summary>
        ''' Unlike the Ecopaynet calls, the parameters go as separate body parts and ReplyAction is
        ''' fixed, so WCF rejects a reply that carries any other action. The amount travels as a
        ''' Double.
        ''' </summary>
        <OperationContract(Action:="http://IORSeldaFenService/IORSeldaFenService/sale", ReplyAction:="http://IORSeldaFenService/IORSeldaFenService/saleResponse")> _
        Function sale(amount As Double, ticketNumber As String) As CapaDatosProcesos.ORSeldaFenIxverention.ResultDTO

        ''' <summary>
        ''' Same shape as sale, but the String is an authorization instead of a ticket number, and
        ''' it has its own fixed ReplyAction.
        ''' </summary>
        <OperationContract(Action:="http://IORSeldaFenService/IORSeldaFenService/refund", ReplyAction:="http://IORSeldaFenService/IORSeldaFenService/refundResponse")> _
        Function refund(amount As Double, authorization As String) As CapaDatosProcesos.ORSeldaFenIxverention.ResultDTO

    End Interface

End Namespace
