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
Public Class StructuredRegulatoryReporting3

    ''' <summary>
    ''' Null strings pass the length checks and are left out of the XML. An empty string fails
    ''' MinLength(1) but would still be written as an empty element. The checks run only when
    ''' Validator is called, never during serialization.
    ''' </summary>
    Private _tp As String

    ''' <summary>
    ''' Date is a value type with no Specified companion, so Dt is always written as yyyy-MM-dd with
    ''' the time dropped. An unset value goes out as Date.MinValue.
    ''' </summary>
    Private _dt As Date

    ''' <summary>
    ''' The whole string must match, so "ES" passes while "es" or "ESP" fail. Null or empty skips
    ''' the pattern check.
    ''' </summary>
    Private _ctry As String

    Private _cd As String

    Private _amt As ActiveOrHistoricCurrencyAndAmount

    ''' <summary>
    ''' Each item becomes its own Inf element with no wrapper. A null or empty list writes nothing.
    ''' </summary>
    Private _inf As List(Of String)

    Private Shared _serializerXml As Xml.Serialization.XmlSerializer

    ''' <summary>
    ''' Determina la tipología del campo 0024 suplementario. Los incluye en formato de texto impreso en las órdenes de adeudo y abono.
    ''' </summary>
    <MinLengthAttribute(1)> _
    <MaxLengthAttribute(35)> _
    <StringLengthAttribute(35, MinimumLength:=1)> _
    Public Property Tp() As String
        Get
            Return Me._tp
        End Get
        Set(value As String)
            Me._tp = value
        End Set
    End Property

    ''' <summary>
    ''' Fecha de la operación.
    ''' </summary>
    <XmlElementAttribute(DataType:="date")> _
    Public Property Dt() As Date
        Get
            Return Me._dt
        End Get
        Set(value As Date)
            Me._dt = value
        End Set
    End Property

    ''' <summary>
    ''' País serviente y emisor del código. Obligatorio si informan del campo. (Tabla 4- ISO 3166). Ejemplo: ES
    ''' </summary>
    <RegularExpressionAttribute("[A-Z]{2,2}")> _
    Public Property Ctry() As String
        Get
            Return Me._ctry
        End Get
        Set(value As String)
            Me._ctry = value
        End Set
    End Property

    ''' <summary>
    ''' Código
    ''' </summary>
    <MinLengthAttribute(1)> _
    <MaxLengthAttribute(10)> _
    <StringLengthAttribute(10, MinimumLength:=1)> _
    Public Property Cd() As String
        Get
            Return Me._cd
        End Get
        Set(value As String)
            Me._cd = value
        End Set
    End Property

    ''' <summary>
    ''' Importe.
    ''' </summary>
    Public Property Amt() As ActiveOrHistoricCurrencyAndAmount
        Get
            Return Me._amt
        End Get
        Set(value As ActiveOrHistoricCurrencyAndAmount)
            Me._amt = value
        End Set
    End Property

    ''' <summary>
    ''' Información suplementaria.
    ''' </summary>
    <XmlElementAttribute("Inf")> _
    Public Property Inf() As List(Of String)
        Get
            Return Me._inf
        End Get
        Set(value As List(Of String))
            Me._inf = value
        End Set
    End Property
End Class

End Namespace
