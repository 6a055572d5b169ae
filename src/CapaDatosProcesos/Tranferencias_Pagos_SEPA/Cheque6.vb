Imports System.ComponentModel.DataAnnotations
Imports System.Xml.Serialization

Namespace Tranferencias_Pagos_SEPA

''' <summary>
''' Dados relacionados con el cheque.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
Public Class Cheque6
    Implements IValidatableObject

    ''' <summary>
    ''' ChqTp and InstrPrty are enums without a Specified flag, so both are always written. When
    ''' unset they carry the enum's zero member.
    ''' </summary>
    Private _chqTp As ChequeType2Code

    ''' <summary>
    ''' ChqNb takes 1 to 35 characters when validated. The check runs only through Validator, not
    ''' when XmlSerializer writes the object.
    ''' </summary>
    Private _chqNb As String

    ''' <summary>
    ''' ChqFr and DlvrTo share NameAndAddress10 but are distinct parties. Leaving either Nothing
    ''' omits that element.
    ''' </summary>
    Private _chqFr As NameAndAddress10

    ''' <summary>
    ''' DlvryMtd is a separate choice object. Nothing leaves it out of the XML.
    ''' </summary>
    Private _dlvryMtd As ChequeDeliveryMethod1Choice

    Private _dlvrTo As NameAndAddress10

    Private _instrPrty As Priority2Code

    ''' <summary>
    ''' ChqMtrtyDt is always written as yyyy-MM-dd with the time part dropped. An unset value goes
    ''' out as Date.MinValue.
    ''' </summary>
    Private _chqMtrtyDt As Date

    ''' <summary>
    ''' FrmsCd is free text of 1 to 35 characters. Nothing omits it, and an empty string fails
    ''' MinLength(1).
    ''' </summary>
    Private _frmsCd As String

    ''' <summary>
    ''' Each memo string becomes its own MemoFld element with no wrapper. A null or empty list
    ''' writes none.
    ''' </summary>
    Private _memoFld As List(Of String)

    ''' <summary>
    ''' RgnlClrZone and PrtLctn follow the same 1-to-35 rule. Nothing passes and drops the element,
    ''' while an empty string fails validation but would still be written empty.
    ''' </summary>
    Private _rgnlClrZone As String

    Private _prtLctn As String

    Private Shared _serializerXml As Xml.Serialization.XmlSerializer

    ''' <summary>
    ''' Tipo de cheque, por ejemplo administrativo, de caja, y demás.
    ''' </summary>
    Public Property ChqTp() As ChequeType2Code
        Get
            Return Me._chqTp
        End Get
        Set(value As ChequeType2Code)
            Me._chqTp = value
        End Set
    End Property

    ''' <summary>
    ''' Número de cheque. Cuando llegue al Banco, deberá informarse de forma obligatoria del NRC.
    ''' </summary>
    <MinLengthAttribute(1)> _
    <MaxLengthAttribute(35)> _
    <StringLengthAttribute(35, MinimumLength:=1)> _
    Public Property ChqNb() As String
        Get
            Return Me._chqNb
        End Get
        Set(value As String)
            Me._chqNb = value
        End Set
    End Property

    ''' <summary>
    ''' Nombre y dirección de la entidad jurídica que emite el cheque. Por ejemplo es el nombre de la entidad en el utilizado.
    ''' </summary>
    Public Property ChqFr() As NameAndAddress10
        Get
            Return Me._chqFr
        End Get
        Set(value As NameAndAddress10)
            Me._chqFr = value
        End Set
    End Property

    ''' <summary>
    ''' Forma y formato con el cual la entidad expide el cheque. Cuando sea cheque certificado, la entidad emite el cheque y especifica que está certificado. No debería significar nunca que la entidad esté obligada en su contenido.
    ''' </summary>
    Public Property DlvryMtd() As ChequeDeliveryMethod1Choice
        Get
            Return Me._dlvryMtd
        End Get
        Set(value As ChequeDeliveryMethod1Choice)
            Me._dlvryMtd = value
        End Set
    End Property

    ''' <summary>
    ''' Nombre y dirección de entidad VDF utilizada para la recogida.
    ''' </summary>
    Public Property DlvrTo() As NameAndAddress10
        Get
            Return Me._dlvrTo
        End Get
        Set(value As NameAndAddress10)
            Me._dlvrTo = value
        End Set
    End Property

    ''' <summary>
    ''' Definición de las prioridades en la entrega del cheque.
    ''' </summary>
    Public Property InstrPrty() As Priority2Code
        Get
            Return Me._instrPrty
        End Get
        Set(value As Priority2Code)
            Me._instrPrty = value
        End Set
    End Property

    ''' <summary>
    ''' Indica la fecha en la cual el cheque no debe ser pagado anticipadamente.
    ''' </summary>
    <XmlElementAttribute(DataType:="date")> _
    Public Property ChqMtrtyDt() As Date
        Get
            Return Me._chqMtrtyDt
        End Get
        Set(value As Date)
            Me._chqMtrtyDt = value
        End Set
    End Property

    ''' <summary>
    ''' Definición de los formularios libres de cheques utilizados por el emisor; (por ejemplo: 1 = Formato de cheque convencional para pago bancario a proveedores. 2 = Formato de cheque convencional para plataforma).
    ''' </summary>
    <MinLengthAttribute(1)> _
    <MaxLengthAttribute(35)> _
    <StringLengthAttribute(35, MinimumLength:=1)> _
    Public Property FrmsCd() As String
        Get
            Return Me._frmsCd
        End Get
        Set(value As String)
            Me._frmsCd = value
        End Set
    End Property

    ''' <summary>
    ''' Campos libres definidos y especificados por el emisor del cheque.
    ''' </summary>
    <XmlElementAttribute("MemoFld")> _
    Public Property MemoFld() As List(Of String)
        Get
            Return Me._memoFld
        End Get
        Set(value As List(Of String))
            Me._memoFld = value
        End Set
    End Property

    ''' <summary>
    ''' Identifica el distrito bancario de una o más entidades, en la cual se efectúa la recuperación del cheque (solamente FEDWIRE).
    ''' </summary>
    <MinLengthAttribute(1)> _
    <MaxLengthAttribute(35)> _
    <StringLengthAttribute(35, MinimumLength:=1)> _
    Public Property RgnlClrZone() As String
        Get
            Return Me._rgnlClrZone
        End Get
        Set(value As String)
            Me._rgnlClrZone = value
        End Set
    End Property

    ''' <summary>
    ''' Especifica la localidad de impresión de un cheque (solamente FEDWIRE).
    ''' </summary>
    <MinLengthAttribute(1)> _
    <MaxLengthAttribute(35)> _
    <StringLengthAttribute(35, MinimumLength:=1)> _
    Public Property PrtLctn() As String
        Get
            Return Me._prtLctn
        End Get
        Set(value As String)
            Me._prtLctn = value
        End Set
    End Property

    ''' <summary>
    ''' Cada campo MemoFld debe tener entre 1 y 35 caracteres.
    ''' </summary>
    Private Function ValidarMemoFld(validationContext As ValidationContext) As IEnumerable(Of ValidationResult) Implements IValidatableObject.Validate
        Dim resultados As New List(Of ValidationResult)
        If Me._memoFld IsNot Nothing Then
            For Each memo As String In Me._memoFld
                If memo IsNot Nothing AndAlso (memo.Length < 1 OrElse memo.Length > 35) Then
                    resultados.Add(New ValidationResult("MemoFld debe tener entre 1 y 35 caracteres.", New String() {"MemoFld"}))
                End If
            Next
        End If
        Return resultados
    End Function
End Class

End Namespace
