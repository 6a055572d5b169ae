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
Public Class TaxInformation3

    ''' <summary>
    ''' Reference members left Nothing are omitted from the XML, which is how the optional parts of
    ''' the tax block are left out.
    ''' </summary>
    Private _cdtr As TaxParty1

    Private _dbtr As TaxParty2

    ''' <summary>
    ''' Length rules apply only through Validator. Serialization writes whatever length was set.
    ''' </summary>
    Private _admstnZn As String

    ''' <summary>
    ''' RefNb allows up to 140 characters, unlike the 35 of AdmstnZn and Mtd. An empty string fails
    ''' MinLength(1), while Nothing passes and is omitted.
    ''' </summary>
    Private _refNb As String

    Private _mtd As String

    ''' <summary>
    ''' TtlTaxblBaseAmt and TtlTaxAmt are separate objects of the same amount type and are set
    ''' independently.
    ''' </summary>
    Private _ttlTaxblBaseAmt As ActiveOrHistoricCurrencyAndAmount

    Private _ttlTaxAmt As ActiveOrHistoricCurrencyAndAmount

    ''' <summary>
    ''' Dt is always written as yyyy-MM-dd because Date has no Specified companion. An unset value
    ''' appears as Date.MinValue.
    ''' </summary>
    Private _dt As Date

    ''' <summary>
    ''' SeqNb is a non-nullable Decimal, so it is always written even when left unset, as 0.
    ''' XmlSerializer writes decimals culture-invariant, so 12.5 stays "12.5" under a comma-decimal
    ''' culture.
    ''' </summary>
    Private _seqNb As Decimal

    ''' <summary>
    ''' Each TaxRecord1 becomes a separate Rcrd element directly under this one. A null or empty
    ''' list writes nothing.
    ''' </summary>
    Private _rcrd As List(Of TaxRecord1)

    Private Shared _serializerXml As Xml.Serialization.XmlSerializer

    ''' <summary>
    ''' Determinación del acreedor de impuestos, normalmente la autoridad fiscal. Opcional.
    ''' </summary>
    Public Property Cdtr() As TaxParty1
        Get
            Return Me._cdtr
        End Get
        Set(value As TaxParty1)
            Me._cdtr = value
        End Set
    End Property

    ''' <summary>
    ''' Deudor de impuestos. Opcional.
    ''' </summary>
    Public Property Dbtr() As TaxParty2
        Get
            Return Me._dbtr
        End Get
        Set(value As TaxParty2)
            Me._dbtr = value
        End Set
    End Property

    ''' <summary>
    ''' Municipio del deudor. Datos opcionales para la transmisión a la AEAT de la declaración del Impuesto de Sociedades.
    ''' </summary>
    <MinLengthAttribute(1)> _
    <MaxLengthAttribute(35)> _
    <StringLengthAttribute(35, MinimumLength:=1)> _
    Public Property AdmstnZn() As String
        Get
            Return Me._admstnZn
        End Get
        Set(value As String)
            Me._admstnZn = value
        End Set
    End Property

    ''' <summary>
    ''' Identificador a emplear por parte del deudor como referencia para efectuar el pago del impuesto. Este campo, figura en la línea 1 de la casilla 602. Impuesto de Sociedades, modelo 200, datos de carácter obligatorio.
    ''' </summary>
    <MinLengthAttribute(1)> _
    <MaxLengthAttribute(140)> _
    <StringLengthAttribute(140, MinimumLength:=1)> _
    Public Property RefNb() As String
        Get
            Return Me._refNb
        End Get
        Set(value As String)
            Me._refNb = value
        End Set
    End Property

    ''' <summary>
    ''' Criterio a emplear para el cálculo de la proporción a declarar. Este campo, figura en la línea 2 de la casilla 602, Impuesto de Sociedades, modelo 200, datos de carácter obligatorio.
    ''' </summary>
    <MinLengthAttribute(1)> _
    <MaxLengthAttribute(35)> _
    <StringLengthAttribute(35, MinimumLength:=1)> _
    Public Property Mtd() As String
        Get
            Return Me._mtd
        End Get
        Set(value As String)
            Me._mtd = value
        End Set
    End Property

    ''' <summary>
    ''' Total impuestos sobre el que se calcula el importe a ixverenr en la factura remitida al deudor del impuesto. Opcional.
    ''' </summary>
    Public Property TtlTaxblBaseAmt() As ActiveOrHistoricCurrencyAndAmount
        Get
            Return Me._ttlTaxblBaseAmt
        End Get
        Set(value As ActiveOrHistoricCurrencyAndAmount)
            Me._ttlTaxblBaseAmt = value
        End Set
    End Property

    ''' <summary>
    ''' Total impuestos a pagar. Él único dato relevante es el importe total, identificado por el atributo EQPS. Imptes suplementarios opcionales
    ''' </summary>
    Public Property TtlTaxAmt() As ActiveOrHistoricCurrencyAndAmount
        Get
            Return Me._ttlTaxAmt
        End Get
        Set(value As ActiveOrHistoricCurrencyAndAmount)
            Me._ttlTaxAmt = value
        End Set
    End Property

    ''' <summary>
    ''' Fecha a efectos de cálculo.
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
    ''' Especifica la secuencia de pago para el operador del impuesto. Opcional.
    ''' </summary>
    Public Property SeqNb() As Decimal
        Get
            Return Me._seqNb
        End Get
        Set(value As Decimal)
            Me._seqNb = value
        End Set
    End Property

    ''' <summary>
    ''' Detalle de pago del impuesto. Opcional.
    ''' </summary>
    <XmlElementAttribute("Rcrd")> _
    Public Property Rcrd() As List(Of TaxRecord1)
        Get
            Return Me._rcrd
        End Get
        Set(value As List(Of TaxRecord1))
            Me._rcrd = value
        End Set
    End Property
End Class

End Namespace
