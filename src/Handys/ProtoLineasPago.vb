Imports ProtoBuf

''' <summary>
''' Carries a list of payment lines for protobuf-net serialization, where each line pairs a
''' sender-formatted amount with its payment type, permissions and progress state.
''' </summary>
<Serializable()>
<ProtoContract()>
Public Class ProtoLineasPago
    ''' <summary>
    ''' Every tag is marked required, so each field is written even when it holds its default value.
    ''' </summary>
    <Serializable()>
    <ProtoContract()>
    Public Class ProtoLineaPago


        <ProtoMember(1, IsRequired:=True, Name:="id")>
        Public Property Id As Integer

        ''' <summary>
        ''' The amount is text, formatted by the sender.
        ''' </summary>
        <ProtoMember(2, IsRequired:=True, Name:="importe")>
        Public Property Importe As String

        <ProtoMember(3, IsRequired:=True, Name:="descripcion1")>
        Public Property Descripcion1 As String

        <ProtoMember(4, IsRequired:=True, Name:="descripcion2")>
        Public Property Descripcion2 As String

        ''' <summary>
        ''' An unset type is written as NoEspecificado, which is 0.
        ''' </summary>
        <ProtoMember(5, IsRequired:=True, Name:="tipo")>
        Public Property Tipo As ProtoPagos.enumTipoPago

        ''' <summary>
        ''' Created with the instance, so it is never Nothing before serialization.
        ''' </summary>
        <ProtoMember(6, IsRequired:=True, Name:="permisosImporte")>
        Public Property PermisosImporte As New ProtoPermisos


        ''' <summary>
        ''' When unset this is 0 (NoIniciado), and IsRequired still writes it.
        ''' </summary>
        <ProtoMember(7, IsRequired:=True, Name:="estadoPago")>
        Public Property EstadoPago As ProtoPagos.enumEstadoProgreso

    End Class

    ''' <summary>
    ''' Initialized up front, so an empty list writes no entries and deserialization adds to this
    ''' list.
    ''' </summary>
    <ProtoMember(1, IsRequired:=True, Name:="lineas")>
    Public Property Lineas As New List(Of ProtoLineaPago)


End Class
