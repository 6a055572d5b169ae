Imports System.ComponentModel.DataAnnotations
Imports System.Xml.Serialization

Namespace Tranferencias_Pagos_SEPA

''' <summary>
''' Dados del cambio.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
Public Class ExchangeRateInformation1

    ''' <summary>
    ''' Decimal with no Specified flag, so it is always written, as 0 when unset. The value is
    ''' written culture-invariant: a rate of 1.1234 stays "1.1234" under a comma-decimal culture.
    ''' </summary>
    Private _xchgRate As Decimal

    ''' <summary>
    ''' An enum, so RateTp is written only when RateTpSpecified is set, which setting RateTp does.
    ''' </summary>
    Private _rateTp As ExchangeRateType1Code

    Private _rateTpSpecified As Boolean

    ''' <summary>
    ''' CtrctId takes 1 to 35 characters when validated. Nothing omits it.
    ''' </summary>
    Private _ctrctId As String

    Private Shared _serializerXml As Xml.Serialization.XmlSerializer

    ''' <summary>
    ''' Ratio del cambio de la moneda de cargo respecto del euro.
    ''' </summary>
    Public Property XchgRate() As Decimal
        Get
            Return Me._xchgRate
        End Get
        Set(value As Decimal)
            Me._xchgRate = value
        End Set
    End Property

    ''' <summary>
    ''' Tipo de cambio. Opcional.
    ''' </summary>
    Public Property RateTp() As ExchangeRateType1Code
        Get
            Return Me._rateTp
        End Get
        Set(value As ExchangeRateType1Code)
            Me._rateTp = value
            Me._rateTpSpecified = True
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property RateTpSpecified() As Boolean
        Get
            Return Me._rateTpSpecified
        End Get
        Set(value As Boolean)
            Me._rateTpSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Referencia del contrato de cambio convenido o que proceda y que permita la determinación del mismo. Opcional.
    ''' </summary>
    <MinLengthAttribute(1)> _
    <MaxLengthAttribute(35)> _
    <StringLengthAttribute(35, MinimumLength:=1)> _
    Public Property CtrctId() As String
        Get
            Return Me._ctrctId
        End Get
        Set(value As String)
            Me._ctrctId = value
        End Set
    End Property
End Class

End Namespace
