' Message contracts of the verification service that ptbaiSOAP names but the files do not hold,
' written from their callers and the request that ClienteTicketBai_Base writes by hand:
' <ptb:VerificarTicketBaiRequest> with 1 to 100 <ticketBai> base64 items, and a list of
' <respuesta> elements back.

Namespace TicketBaiServiceTest01

    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>
    Partial Public Class verificarTicketBai

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://ptbai.ticketbai.eus", Order:=0),
         System.Xml.Serialization.XmlArrayItemAttribute("ticketBai", DataType:="base64Binary", [Namespace]:="", IsNullable:=False)>
        Public VerificarTicketBaiRequest()() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal VerificarTicketBaiRequest()() As Byte)
            MyBase.New
            Me.VerificarTicketBaiRequest = VerificarTicketBaiRequest
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>
    Partial Public Class verificarTicketBaiResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="VerificarTicketBaiResponse", [Namespace]:="https://ptbai.ticketbai.eus", Order:=0),
         System.Xml.Serialization.XmlArrayItemAttribute("respuesta", [Namespace]:="", IsNullable:=False)>
        Public VerificarTicketBaiResponse1() As Respuesta

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal VerificarTicketBaiResponse1() As Respuesta)
            MyBase.New
            Me.VerificarTicketBaiResponse1 = VerificarTicketBaiResponse1
        End Sub
    End Class
End Namespace
