Imports System.ComponentModel.DataAnnotations
Imports System.Xml.Serialization

Namespace Tranferencias_Pagos_SEPA

''' <summary>
''' Identificaciones utilizadas por el cliente
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
Public Class PaymentIdentification1

    ''' <summary>
    ''' InstrId and EndToEndId each take 1 to 35 characters when validated. Nothing passes
    ''' validation and leaves the element out, while an empty string fails MinLength(1).
    ''' </summary>
    Private _instrId As String

    ''' <summary>
    ''' A value longer than 35 characters is not truncated here. It fails only when Validator is
    ''' run, and otherwise is written as set.
    ''' </summary>
    Private _endToEndId As String

    Private Shared _serializerXml As Xml.Serialization.XmlSerializer

    ''' <summary>
    ''' Identificador de instrucción asignado por el iniciador de la misma y por el cual el mensaje puede ser referenciado.
    ''' </summary>
    <MinLengthAttribute(1)> _
    <MaxLengthAttribute(35)> _
    <StringLengthAttribute(35, MinimumLength:=1)> _
    Public Property InstrId() As String
        Get
            Return Me._instrId
        End Get
        Set(value As String)
            Me._instrId = value
        End Set
    End Property

    ''' <summary>
    ''' Identificador inequívoco durante la vigencia de la ejecución del servicio y otorgado por el emisor, para identificar la instrucción a través de toda la cadena de pago.
    ''' </summary>
    <MinLengthAttribute(1)> _
    <MaxLengthAttribute(35)> _
    <StringLengthAttribute(35, MinimumLength:=1)> _
    Public Property EndToEndId() As String
        Get
            Return Me._endToEndId
        End Get
        Set(value As String)
            Me._endToEndId = value
        End Set
    End Property
End Class

End Namespace
