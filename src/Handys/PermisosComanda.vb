' Order permission codes, serializable by .NET and by protobuf-net; each ProtoEnum name repeats
' its member name, so the name in a generated .proto schema matches the VB identifier.
Imports ProtoBuf

<Serializable>
<ProtoContract>
Public Enum PermisosComanda As Integer
  ''' <summary>
  ''' Values run 0–17 with no gaps; protobuf writes the number, so renumbering changes what stored
  ''' or exchanged data means, and 0 (INVITACION) is the value a missing field yields.
  ''' </summary>
  <ProtoEnum(Name:="INVITACION")>
  INVITACION = 0
  <ProtoEnum(Name:="ANULAR_LINEA")>
  ANULAR_LINEA = 1
  <ProtoEnum(Name:="TRASPASO_MESA")>
  TRASPASO_MESA = 2
  <ProtoEnum(Name:="MODIFICAR_PRECIO_LINEA")>
  MODIFICAR_PRECIO_LINEA = 3
  <ProtoEnum(Name:="P1P5")>
  P1P5 = 4
  <ProtoEnum(Name:="VISUALIZAR_SUPLEMENTOS")>
  VISUALIZAR_SUPLEMENTOS = 5
  <ProtoEnum(Name:="SEPARAR_COMANDA")>
  SEPARAR_COMANDA = 6
  <ProtoEnum(Name:="VISUALIZAR_DESCUENTO_LINEA")>
  VISUALIZAR_DESCUENTO_LINEA = 7
  <ProtoEnum(Name:="CLIENTE")>
  CLIENTE = 8
  <ProtoEnum(Name:="PROPINA")>
  PROPINA = 9
  <ProtoEnum(Name:="DETALLE_COMANDA")>
  DETALLE_COMANDA = 10
  <ProtoEnum(Name:="FIDELIZACION_EXTERNA")>
  FIDELIZACION_EXTERNA = 11
  <ProtoEnum(Name:="APARCAR_MESA")>
  APARCAR_MESA = 12
  <ProtoEnum(Name:="COCINA")>
  COCINA = 13
  <ProtoEnum(Name:="SUBMESAS")>
  SUBMESAS = 14
  <ProtoEnum(Name:="VER_ESTADO_COCINA")>
  VER_ESTADO_COCINA = 15
  <ProtoEnum(Name:="CONSUMICIONES")>
  CONSUMICIONES = 16
  <ProtoEnum(Name:="CONSUMICIONES_QR")>
  CONSUMICIONES_QR = 17
End Enum
