' Describes a generic pick list: a title, cancel and multi-select flags, and lines made of an id
' and a description. No Name is given, so schema names default to the property names.
Imports ProtoBuf

<Serializable()>
<ProtoContract()>
Public Class ProtoListaGenerica


    <ProtoMember(1, IsRequired:=True)>
    Public Property Titulo As String

    <ProtoMember(2, IsRequired:=True)>
    Public Property Cancelable As Boolean

    <ProtoMember(3, IsRequired:=True)>
    Public Property Multiseleccion As Boolean


    <Serializable()>
    <ProtoContract()>
    Public Class ProtoLineaGenerica

        <ProtoMember(1, IsRequired:=True)>
        Public Property Id As Decimal

        <ProtoMember(2, IsRequired:=True)>
        Public Property Descripcion As String


    End Class

    ''' <summary>
    ''' Not initialized, so it stays Nothing until a list is assigned.
    ''' </summary>
    <ProtoMember(4, IsRequired:=True)>
    Public Property Lineas As List(Of ProtoLineaGenerica)


End Class
