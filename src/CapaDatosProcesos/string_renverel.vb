' Declares delivery shapes: a delivery state, a delivery note header, a delivery line and a
' signature remark, each with a read-only _key field and read-only String properties.
' DeliveryState also carries a version constant and its entity name.
Partial Public Class DeliveryState 'Class Estado Entrega

    Public Const Version As String = "1.0"
    Private ReadOnly _key As String
    Private Const EntityName As String = "EstadoEntrega"
    Private _codeValue As String
    ''' <summary>
    ''' These private fields are separate from the hidden backing fields of Code, Name, Description
    ''' and Detail, so setting one does not change the matching property.
    ''' </summary>
    Private _nameValue As String
    Private _descriptionValue As String
    Private _detailValue As String

    Public ReadOnly Property Code As String
    Public ReadOnly Property Name As String
    Public ReadOnly Property Description As String
    Public ReadOnly Property Detail As String
End Class

Partial Public Class DeliveryNote

    Private ReadOnly _key As String

    Public ReadOnly Property Id As String
    Public ReadOnly Property Number As String
    ''' <summary>
    ''' Date is bracketed because it is a Visual Basic type keyword.
    ''' </summary>
    Public ReadOnly Property [Date] As String
    Public ReadOnly Property Customer As String
    Public ReadOnly Property Status As String
End Class

Partial Public Class DeliveryLine

    Private ReadOnly _key As String

    Public ReadOnly Property Line As String
    Public ReadOnly Property Product As String
    ''' <summary>
    ''' Quantity, price, total, tax and discount are text, so any arithmetic needs parsing first.
    ''' </summary>
    Public ReadOnly Property Quantity As String
    Public ReadOnly Property Unit As String
    Public ReadOnly Property Price As String
    Public ReadOnly Property Total As String
    Public ReadOnly Property Tax As String
    Public ReadOnly Property Discount As String
    Public ReadOnly Property Notes As String
End Class

Partial Public Class DeliverySignature

    Private ReadOnly _key As String

    Public ReadOnly Property Remarks As String
End Class
