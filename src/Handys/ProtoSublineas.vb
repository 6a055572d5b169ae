' Protobuf contract wrapping a list of sub-lines, each with an id, units, a description and an
' optional sub-table number.
Imports ProtoBuf

<Serializable>
<ProtoContract>
Public Class ProtoSublineas
	''' <summary>
	''' It has no initializer, so it is Nothing when a message carries no lines.
	''' </summary>
	<ProtoMember(1)>
	Public Property Lineas As List(Of ProtoSubLinea)

	<Serializable>
	<ProtoContract>
	Public Class ProtoSubLinea
		<ProtoMember(1, IsRequired:=True)>
		Public Property Id As Integer
		<ProtoMember(2, IsRequired:=True)>
		Public Property Unidades As String
		<ProtoMember(3, IsRequired:=True)>
		Public Property Descripcion As String
		<ProtoMember(4, IsRequired:=False)>
		Public Property Submesa As Integer
	End Class

End Class
