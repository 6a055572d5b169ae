' Protobuf contract for a query header: the current work group and active employee names, a nested
' gateway init list, and two direct-sale flags. All are required, so each is written even at its
' default.
Imports ProtoBuf

<Serializable>
<ProtoContract>
Public Class ProtoPpalConsultaCabecera
	<ProtoMember(1, Name:="nombreGrupoTrabajoActual", IsRequired:=True)>
	Public Property NombreGrupoTrabajoActual As String
	<ProtoMember(2, Name:="nombreEmpleadoActivo", IsRequired:=True)>
	Public Property NombreEmpleadoActivo As String
	<ProtoMember(3, Name:="protoListaInitPasarelas", IsRequired:=True)>
	Public Property ProtoListaInitPasarelas As ProtoListaInitPasarelas
	<ProtoMember(4, Name:="salonVentaDirecta", IsRequired:=True)>
	Public Property SalonVentaDirecta As Boolean
	<ProtoMember(5, Name:="ventaDirectaUnica", IsRequired:=True)>
	Public Property VentaDirectaUnica As Boolean
End Class
