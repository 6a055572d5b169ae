' Groups one regulatory report entry: an indicator, the reporting authority and a list of
' structured details. CreditTransferTransactionInformation10 keeps a list of these in RgltryRptg.
' Each detail is a StructuredRegulatoryReporting3.
Imports System.ComponentModel.DataAnnotations
Imports System.Xml.Serialization

Namespace Tranferencias_Pagos_SEPA

''' <summary>
''' Dados administrativos de la transacción.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
Public Class RegulatoryReporting3

    ''' <summary>
    ''' This is a value-type enum with no matching Specified flag, so XmlSerializer always writes
    ''' DbtCdtRptgInd, using the enum's zero member when it was never set.
    ''' </summary>
    Private _dbtCdtRptgInd As RegulatoryReportingType1Code

    Private _authrty As RegulatoryAuthority2

    ''' <summary>
    ''' Serialized as repeated Dtls elements with no wrapper element; a null or empty list produces
    ''' no Dtls element at all.
    ''' </summary>
    Private _dtls As List(Of StructuredRegulatoryReporting3)

    Private Shared _serializerXml As Xml.Serialization.XmlSerializer

    ''' <summary>
    ''' Indicación de los cargos y abonos a los que se aplica el crédito.
    ''' </summary>
    Public Property DbtCdtRptgInd() As RegulatoryReportingType1Code
        Get
            Return Me._dbtCdtRptgInd
        End Get
        Set(value As RegulatoryReportingType1Code)
            Me._dbtCdtRptgInd = value
        End Set
    End Property

    ''' <summary>
    ''' Autoridad reguladora.
    ''' </summary>
    Public Property Authrty() As RegulatoryAuthority2
        Get
            Return Me._authrty
        End Get
        Set(value As RegulatoryAuthority2)
            Me._authrty = value
        End Set
    End Property

    ''' <summary>
    ''' Información suplementaria.
    ''' </summary>
    <XmlElementAttribute("Dtls")> _
    Public Property Dtls() As List(Of StructuredRegulatoryReporting3)
        Get
            Return Me._dtls
        End Get
        Set(value As List(Of StructuredRegulatoryReporting3))
            Me._dtls = value
        End Set
    End Property
End Class

End Namespace
