' Wraps the gateway activation entries so they travel as one protobuf message.
Imports ProtoBuf

<Serializable(), ProtoContract()>
Public Class ProtoListaInitPasarelas

    <ProtoMember(1, IsRequired:=True, Name:="lineas")>
    Public Property Lineas As List(Of ProtoInfoActivacionPasarelaEnAndroid)

End Class
