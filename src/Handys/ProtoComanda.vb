' Protobuf-net contract for an order message: a header with total, table text and two flags, plus
' a list of lines. Field numbers, not property names, identify each value on the wire, so
' renumbering or reusing them breaks exchange with existing peers.
Imports ProtoBuf

<Serializable>
<ProtoContract>
Public Class ProtoComanda
	<ProtoMember(1, IsRequired:=True)>
	Public Property Total As String
	<ProtoMember(2, IsRequired:=True)>
	Public Property MesaYSubmesa As String
	<ProtoMember(3, Name:="mostrarTodasLasSubmesas", IsRequired:=True)>
	Public Property MostrarTodasLasSubmesas As Boolean
	''' <summary>
	''' It starts as an empty list, so a new instance never has Nothing here; protobuf-net adds
	''' decoded lines to that existing list.
	''' </summary>
	<ProtoMember(4)>
	Public Property Lineas As New List(Of LineaComanda)
	<ProtoMember(5, Name:="paxPendientesDeAsignar", IsRequired:=True)>
	Public Property PaxPendientesDeAsignar As Boolean

	<Serializable>
	<ProtoContract>
	Public Class LineaComanda

		<ProtoMember(1, IsRequired:=True)>
		Public Property Id As Integer
		<ProtoMember(2, IsRequired:=True)>
		Public Property Unidades As String
		<ProtoMember(3, IsRequired:=True)>
		Public Property Descripcion As String
		<ProtoMember(4, IsRequired:=True)>
		Public Property Nivel As Integer
		<ProtoMember(5, IsRequired:=True)>
		Public Property CodigoPLU As String
		<ProtoMember(6, IsRequired:=True)>
		Public Property TipoDesglose As enumTipoDesglose
		<ProtoMember(7, IsRequired:=True)>
		Public Property TipoEnvioCocina As enumModificadorCocina
		<ProtoMember(8, IsRequired:=True)>
		Public Property Submesa As Integer
		<ProtoMember(9, IsRequired:=True)>
		Public Property MostrarSubmesa As Boolean
		''' <summary>
		''' Not required, so a False value is left out of the message and reads back as False.
		''' </summary>
		<ProtoMember(10, Name:="consumicion_asignada", IsRequired:=False)>
		Public Property ConsumicionAsignada As Boolean
		<Serializable>
		<ProtoContract>
		Public Enum enumModificadorCocina
			''' <summary>
			''' Values are implicit: SinCocina is 0, Enviado 1, Modificado 2. Reordering them
			''' changes what is sent.
			''' </summary>
			<ProtoEnum> SinCocina
			<ProtoEnum> Enviado
			<ProtoEnum> Modificado
		End Enum
		<Serializable>
		<ProtoContract>
		Public Enum enumTipoDesglose
			<ProtoEnum> SinDesglose = 0
			<ProtoEnum> Menu
			<ProtoEnum> FastFood
			<ProtoEnum> Suplementos
			<ProtoEnum> Comentarios
			<ProtoEnum> Trataminento
			<ProtoEnum> LitesNSerie
			<ProtoEnum> Pack
		End Enum
	End Class

End Class
