' Wraps the payment lines. ProtoLineaPago comes into scope through the nested import.
Imports Handys.ProtoLineasPago
Imports ProtoBuf

<Serializable()>
<ProtoContract()>
Public Class ProtoLineasFormaDePago


    <ProtoMember(1, IsRequired:=True, Name:="lineas")>
    Public Property Lineas As New List(Of ProtoLineaPago)


End Class
