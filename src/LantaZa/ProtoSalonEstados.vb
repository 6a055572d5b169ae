' Defines protobuf-net message contracts for a room layout element and for table occupancy states.
' Each property is bound to a fixed numeric field tag and a lowercase wire name.
' ProtoSalonEstadoMesas carries a list of ProtoMesaEstado as field 1. The classes are also marked
' Serializable.
Imports LantaZa.WebLink_Enums
Imports ProtoBuf

<ProtoContract()>
<Serializable()> Public Class ProtoDisenyoSalonObjeto

    ''' <summary>
    ''' The tag numbers identify fields on the wire, so renumbering them breaks reading of data
    ''' written with the old numbers. IsRequired makes protobuf-net write the value even when it is
    ''' a default such as 0, False or an empty string.
    ''' </summary>
    <ProtoMember(1, Name:="x", IsRequired:=True)> Public Property X As Integer
    <ProtoMember(2, Name:="y", IsRequired:=True)> Public Property Y As Integer

    <ProtoMember(3, Name:="width", IsRequired:=True)> Public Property Width As Integer
    <ProtoMember(4, Name:="height", IsRequired:=True)> Public Property Height As Integer


    <ProtoMember(5, Name:="colorFondo", IsRequired:=True)> Public Property ColorFondo As String


    <ProtoMember(6, Name:="bordeWidth", IsRequired:=True)> Public Property BordeWidth As Integer

    <ProtoMember(7, Name:="bordeestilo", IsRequired:=True)> Public Property Bordeestilo As enumBordeEstilo

    <ProtoMember(8, Name:="bordeColor", IsRequired:=True)> Public Property BordeColor As String

    <ProtoMember(9, Name:="nombreRecursoFondo", IsRequired:=True)> Public Property nombreRecursoFondo As String

End Class

<ProtoContract()>
<Serializable()> Public Class ProtoMesaEstado


    <ProtoMember(1, Name:="nummesa", IsRequired:=True)> Public Property NumMesa As Integer
    <ProtoMember(2, Name:="estadoOcupacion", IsRequired:=True)> Public Property EstadoOcupacion As enumEstadoOcupacionMesa

    <ProtoMember(3, Name:="mesaPpal", IsRequired:=True)> Public Property MesaPpal As Integer

    <ProtoMember(4, Name:="juntada", IsRequired:=True)> Public Property Juntada As Boolean

    <ProtoMember(5, Name:="reservada", IsRequired:=True)> Public Property Reservada As Boolean

End Class

<ProtoContract()>
<Serializable()> Public Class ProtoSalonEstadoMesas

    ''' <summary>
    ''' There is no setter. The list is created with the instance, so entries are added to it rather
    ''' than the list being replaced.
    ''' </summary>
    <ProtoMember(1, Name:="estadomesas")> Public ReadOnly Property EstadoMesas As New List(Of ProtoMesaEstado)

End Class
