Imports CapaUtil.Extensiones
Imports Newtonsoft.Json


Imports CapaDatosProcesos.Tpv.Cobros

Namespace Tpv.Cobros

    ''' <summary>
    ''' Payment metadata stored as JSON. Null members are left out when writing, and unknown keys
    ''' are ignored when reading. Each JsonProperty name is the stored key, so renaming one breaks
    ''' text that is already saved.
    ''' </summary>
    <Serializable>
    <JsonObject(ItemNullValueHandling:=NullValueHandling.Ignore, MissingMemberHandling:=MissingMemberHandling.Ignore)> _
    Public Class MetaInfoCobro

        <JsonProperty("tipo")>
        Public Tipo As ErrorCode3

        <JsonProperty("vale")>
        Public Vale As MetaInfoCobro_Vale

        <JsonProperty("chequeregalo")>
        Public ChequeRegalo As MetaInfoCobro_ChequeRegalo

        <JsonProperty("hotel")>
        Public Hotel As MetaInfoCobro_Hotel

        <JsonProperty("tarjetaprepago")>
        Public TarjetaPrepago As MetaInfoCobro_Prepago

        <JsonProperty("pasarela")>
        Public Pasarela As MetaInfoCobro_Pasarela

        <JsonProperty("eci")>
        Public ObraVel As MetaInfoCobro_ObraVel

        <JsonProperty("cliente")>
        Public Cliente As MetaInfoCobro_Cliente

        <JsonProperty("puntos")>
        Public Puntos As MetaInfoCobro_Puntos

    End Class


    <Serializable>
    Public Class MetaInfoCobro_ChequeRegalo
        <JsonProperty("numero")>
        Public Numero As Integer
    End Class

    <Serializable>
    Public Class MetaInfoCobro_Cliente
        <JsonProperty("codigo")>
        Public Codigo As Integer
    End Class

    ''' <summary>
    ''' Realizado is 0, so an uninitialised value of this type reads as Realizado.
    ''' </summary>
    Public Enum EstadosCobros
        Realizado = 0
        Pendiente = 1
        Denegado = 2
    End Enum

End Namespace
