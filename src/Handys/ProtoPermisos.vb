' Protobuf contract with four permission flags. Because each is required, it is written even when
' False.
Imports ProtoBuf

<Serializable>
<ProtoContract>
Public Class ProtoPermisos
	<ProtoMember(1, Name:="crear", IsRequired:=True)>
	Public Property Crear As Boolean
	<ProtoMember(2, Name:="verDetalle", IsRequired:=True)>
	Public Property VerDetalle As Boolean
	<ProtoMember(3, Name:="modificar", IsRequired:=True)>
	Public Property Modificar As Boolean
	<ProtoMember(4, Name:="borrar", IsRequired:=True)>
	Public Property Borrar As Boolean
End Class
