' Holds what a payment gateway running on Android needs for one sale and what it reports back: the
' gateway kind, credentials, an error text, the document reference, the amounts and two print
' prompts. Every member is marked required, so protobuf-net writes each field even when it holds
' zero, False or the default value.
Imports ProtoBuf

<Serializable(), ProtoContract()>
Public Class ProtoGetTransaccionVentaPasarelaEnAndroid


    ''' <summary>
    ''' Reuses the activation class's enum, so both messages send the same number for the same
    ''' gateway.
    ''' </summary>
    <ProtoMember(1, IsRequired:=True, Name:="tipo")>
    Public Property Tipo As ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid

    <ProtoMember(2, IsRequired:=True, Name:="clientId")>
    Public Property ClientId As String

    <ProtoMember(3, IsRequired:=True, Name:="clientSecret")>
    Public Property ClientSecret As String

    <ProtoMember(4, IsRequired:=True, Name:="merchantKey")>
    Public Property MerchantKey As String

    <ProtoMember(5, IsRequired:=True, Name:="sourceId")>
    Public Property SourceId As String

    <ProtoMember(6, IsRequired:=True, Name:="cadError")>
    Public Property CadError As String

    <ProtoMember(7, IsRequired:=True, Name:="referenciaGuidDoc")>
    Public Property ReferenciaGuidDoc As String

    ''' <summary>
    ''' Amounts are whole Integers. Under the cents naming, 1250 stands for 12.50, so no fractions
    ''' travel over the wire.
    ''' </summary>
    <ProtoMember(8, IsRequired:=True, Name:="importeDocCentimos")>
    Public Property ImporteDocCentimos As Integer

    <ProtoMember(9, IsRequired:=True, Name:="importePropinaCentimos")>
    Public Property ImportePropinaCentimos As Integer

    <ProtoMember(10, IsRequired:=True, Name:="importeTotalTransaccionCentimos")>
    Public Property ImporteTotalTransaccionCentimos As Integer

    <ProtoMember(11, IsRequired:=True, Name:="comisionISVCentimos")>
    Public Property ComisionISVCentimos As Integer

    <ProtoMember(12, IsRequired:=True, Name:="referenciaDescripcion")>
    Public Property ReferenciaDescripcion As String

    <ProtoMember(13, IsRequired:=True, Name:="preguntarImpresionComencio")>
    Public Property PreguntarImpresionComencio As Boolean

    <ProtoMember(14, IsRequired:=True, Name:="preguntarImpresionCliente")>
    Public Property PreguntarImpresionCliente As Boolean

End Class
