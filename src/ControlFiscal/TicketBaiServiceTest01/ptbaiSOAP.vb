Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel


Namespace TicketBaiServiceTest01
    
    ''' <summary>
    ''' WCF service contract with one SOAP operation, verificarTicketBai, that sends a wrapped
    ''' request message and returns its response, both serialized with XmlSerializer. The SOAP
    ''' action is fixed, ReplyAction "*" accepts any reply action, and SupportFaults lets SOAP
    ''' faults be read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="https://ptbai.ticketbai.eus", ConfigurationName:="TicketBaiServiceTest01.ptbaiSOAP")>  _
    Public Interface ptbaiSOAP
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="https://ptbai.ticketbai.eus#verificarTicketBai", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function verificarTicketBai(ByVal request As ControlFiscal.TicketBaiServiceTest01.verificarTicketBai) As ControlFiscal.TicketBaiServiceTest01.verificarTicketBaiResponse
    End Interface
    
End Namespace
