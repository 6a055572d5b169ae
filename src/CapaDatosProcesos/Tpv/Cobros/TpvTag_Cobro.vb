' MetaInfoCobro maps a payment's JSON metadata into optional typed sections, one per kind of
' charge. Its helpers parse that JSON and pull out the hotel room or the gateway reference.
' Writing skips null sections and reading ignores unknown keys, so an object may carry any subset
' of sections.
Imports CapaUtil.Extensiones
Imports Newtonsoft.Json


Imports CapaDatosProcesos.Tpv.Cobros

Namespace Tpv.Cobros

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

        ''' <summary>
        ''' Returns Nothing for blank text or for JSON that Json.NET rejects, so both public helpers
        ''' handle bad input with one Nothing test. "{}" yields an object whose sections are all
        ''' Nothing.
        ''' </summary>
        Private Shared Function Leer(ByVal MetaInfo As String) As MetaInfoCobro
            If String.IsNullOrWhiteSpace(MetaInfo) Then Return Nothing
            Try
                Return JsonConvert.DeserializeObject(Of MetaInfoCobro)(MetaInfo)
            Catch ex As JsonException
                Return Nothing
            End Try
        End Function

        ''' <summary>
        ''' The room a hotel charge names and whether it goes to the agency ("" and False when the
        ''' MetaInfo names none).
        ''' </summary>
        Public Shared Function ObtenerHabitacion(ByVal MetaInfo As String) As (String, Boolean)
            ' Example: "{}" parses but has no hotel section, so the result is ("", False).
            Dim Info As MetaInfoCobro = Leer(MetaInfo)
            If Info Is Nothing OrElse Info.Hotel Is Nothing Then Return ("", False)
            ' A hotel section without a room still returns "" rather than Nothing; the agency flag
            ' is passed through unchanged.
            Return (If(Info.Hotel.Habitacion, ""), Info.Hotel.CargarEnAgencia)
        End Function

        ''' <summary>
        ''' The gateway's payment reference and operation id ("" when the MetaInfo names none).
        ''' </summary>
        Public Shared Function ObtenerReferencia(ByVal MetaInfo As String) As (String, String)
            ' Both parts fall back to "" independently, so a gateway section with only IdOperacion
            ' returns ("", that id).
            Dim Info As MetaInfoCobro = Leer(MetaInfo)
            If Info Is Nothing OrElse Info.Pasarela Is Nothing Then Return ("", "")
            Return (If(Info.Pasarela.ReferenciaPago, ""), If(Info.Pasarela.IdOperacion, ""))
        End Function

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

    Public Enum EstadosCobros
        Realizado = 0
        Pendiente = 1
        Denegado = 2
    End Enum

End Namespace
