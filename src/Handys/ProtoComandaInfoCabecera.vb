' Header of an order, exchanged through protobuf-net. It carries the table and sub-table text, the
' total as text, two flags and a permissions list. Tags 1 to 4 are written even when they hold the
' default value.
Imports ProtoBuf

<Serializable()>
<ProtoContract()>
Public Class ProtoComandaInfoCabecera

    <ProtoMember(1, IsRequired:=True, Name:="numeroMesaYSubmesa")>
    Public Property NumeroMesaYSubmesa As String

    <ProtoMember(2, IsRequired:=True, Name:="totalComanda")>
    Public Property TotalComanda As String

    <ProtoMember(3, IsRequired:=True, Name:="esVentaDirecta")>
    Public Property EsVentaDirecta As Boolean

    <ProtoMember(4, IsRequired:=True, Name:="hayCuponesAsignados")>
    Public Property HayCuponesAsignados As Boolean

    ''' <summary>
    ''' Get-only and created with the object, so callers add to this list rather than replace it.
    ''' </summary>
    <ProtoMember(5, Name:="permisosEnComanda")>
    Public ReadOnly Property PermisosEnComanda As New List(Of PermisosComanda)
End Class
