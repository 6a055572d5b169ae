' Payment state for one document, shared over protobuf-net. A header holds the table, sub-table,
' total, tip and pending amount as text, along with a progress state. The payment methods and the
' payments already made come after it. The header is created with the object, and both collections
' are get-only instances, so callers fill them rather than assign new ones.
Imports ProtoBuf

<Serializable()>
<ProtoContract()>
Public Class ProtoPagos

    <Serializable()>
    <ProtoContract()>
    Public Class ProtoPagosCabecera


        <ProtoMember(1, IsRequired:=True, Name:="descripcion")>
        Public Property Descripcion As String

        <ProtoMember(2, IsRequired:=True, Name:="mesa")>
        Public Property Mesa As String

        <ProtoMember(3, IsRequired:=True, Name:="submesa")>
        Public Property SubMesa As String

        <ProtoMember(4, IsRequired:=True, Name:="total")>
        Public Property Total As String

        <ProtoMember(5, IsRequired:=True, Name:="propina")>
        Public Property Propina As String

        <ProtoMember(6, IsRequired:=True, Name:="importePendiente")>
        Public Property ImportePendiente As String

        <ProtoMember(7, IsRequired:=True, Name:="estadoPagoDocumento")>
        Public Property EstadoPagoDocumento As enumEstadoProgreso
    End Class

    ''' <summary>
    ''' The values are implicit and follow declaration order: NoIniciado 0, Finalizado 1, EnCurso 2,
    ''' FinalizadoConError 3. These numbers do not follow the order of progress.
    ''' </summary>
    <Serializable(), ProtoContract()>
    Public Enum enumEstadoProgreso
        <ProtoEnum> NoIniciado
        <ProtoEnum> Finalizado
        <ProtoEnum> EnCurso
        <ProtoEnum> FinalizadoConError
    End Enum

    <Serializable()>
    <ProtoContract()>
    Public Enum enumTipoPago
        <ProtoEnum()> NoEspecificado = 0
        <ProtoEnum()> Efectivo = 1
        <ProtoEnum()> Pasarela = 2
        <ProtoEnum()> Hotel = 3
        <ProtoEnum()> PasarelaPorQR = 4
        <ProtoEnum()> PasarelaGestionadaEnAndroid = 5
    End Enum

    <ProtoMember(1, IsRequired:=True, Name:="infoCabecera")>
    Public Property InfoCabecera As New ProtoPagosCabecera

    <ProtoMember(2, Name:="formasDePago")>
    Public ReadOnly Property FormasDePago As New ProtoLineasFormaDePago

    <ProtoMember(3, Name:="pagos")>
    Public ReadOnly Property Pagos As New ProtoLineasPago

End Class
