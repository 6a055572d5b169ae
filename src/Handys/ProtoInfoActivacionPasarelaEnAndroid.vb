' Activation data for one Android payment gateway: which gateway, a key, a secret, a source id, an
' error text and an optional staging flag.
Imports ProtoBuf

<Serializable(), ProtoContract()>
Public Class ProtoInfoActivacionPasarelaEnAndroid

    <ProtoContract()>
    <Serializable()>
    Public Enum enumTipoPasarelaEnAndroid
        <ProtoEnum()> Ninguna
        <ProtoEnum()> Vivawallet
        <ProtoEnum()> PayPlaza
        <ProtoEnum()> GlobalPayments
        <ProtoEnum()> Paytef
        <ProtoEnum()> MultiSafePay
        <ProtoEnum()> DojoPocket
        <ProtoEnum()> GlobalPaymentsAgnostica
        <ProtoEnum()> Honei
    End Enum


    <ProtoMember(1, IsRequired:=True, Name:="tipo")>
    Public Property Tipo As enumTipoPasarelaEnAndroid

    <ProtoMember(2, IsRequired:=True, Name:="apikey")>
    Public Property ApiKey As String

    <ProtoMember(3, IsRequired:=True, Name:="apisecret")>
    Public Property ApiSecret As String

    <ProtoMember(4, IsRequired:=True, Name:="sourceid")>
    Public Property SourceId As String

    <ProtoMember(5, IsRequired:=True, Name:="caderror")>
    Public Property CadError As String

    ''' <summary>
    ''' Nullable and not required, so Nothing leaves the field out and the receiver can tell unset
    ''' from False.
    ''' </summary>
    <ProtoMember(6, Name:="isStaging")>
    Public Property IsStaging As System.Nullable(Of Boolean)

End Class
