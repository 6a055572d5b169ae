''' <summary>
''' Defines protocol-buffer messages for a tree of visual elements, where each group has a heading
''' element, a flat list of elements and child groups of the same type, nested to any depth.
''' </summary>
<Serializable()>
<ProtoBuf.ProtoContract()>
Public Class ProtoElementoVisual
    <ProtoBuf.ProtoMember(1, IsRequired:=True, Name:="codigo")> Public Property Codigo As Long
    <ProtoBuf.ProtoMember(2, IsRequired:=True, Name:="descripcion")> Public Property Descripcion As String
End Class

<Serializable()>
<ProtoBuf.ProtoContract()>
Public Class ProtoGrupoVisual
    <ProtoBuf.ProtoMember(1, IsRequired:=True, Name:="elementoVisualGrupo")> Public Property ElementoVisualGrupo As ProtoElementoVisual
    ''' <summary>
    ''' The lists are read-only and created up front, so the deserializer adds items into them
    ''' instead of replacing them.
    ''' </summary>
    <ProtoBuf.ProtoMember(2, Name:="elementosVisuales")> Public ReadOnly Property ElementosVisuales As New List(Of ProtoElementoVisual)
    <ProtoBuf.ProtoMember(3, Name:="agrupacionesVisuales")> Public ReadOnly Property AgrupacionesVisuales As New List(Of ProtoGrupoVisual)
End Class
