' Talks to a delivery-state monitor service over HTTP from a WebClient subclass. Each public
' operation builds or wraps a wsInOutEstadoVisualEntrega. All network calls go through
' RealizarPeticionEstadoEntrega or ProbarConexion, which hold one lock, attach a fresh short-lived
' HS256 bearer token, POST JSON to a relative route and deserialize the reply. Routes come from a
' dictionary filled in the constructor. Failures are caught rather than thrown: details go to a
' per-instance file log, the caller's log gets only the connection description, and the caller
' receives Nothing or False.
Option Explicit On

Imports System.Net
Imports System.Text
Imports System.Threading.Tasks
Imports Newtonsoft.Json.Linq
Imports System.IdentityModel.Tokens.Jwt
Imports Microsoft.IdentityModel.Tokens
Imports System.Security.Claims
Imports Newtonsoft.Json
Imports LantaZa
Imports LantaZa.EstadoEntrega_Comandos_InOut

Public Class ClienteRESTMonitorDeEntrega
    Inherits WebClient

    ''' <summary>
    ''' Keys of DicRutasXComando; each maps to one relative route under the versioned prefix.
    ''' </summary>
    Private Enum enumComandos
        GetEstado
        SetEstado
        DeleteEstado
        Reset
        GetEstadosTodos
    End Enum

    ''' <summary>
    ''' Lifetime of each generated token; since a new token is built for every request, it only has
    ''' to outlive one call.
    ''' </summary>
    Private Const MINUTOS_EXPIRACION_SESION As Integer = 2
    Private Const APIVER As String = "1.0"
    Public Const MONITOR_ENTREGA_DEFAULT_PORT As Integer = 9019

    Private ReadOnly mLog As ILog
    ''' <summary>
    ''' Built from APIVER, so routes take the form "MonitorEstados/1.0/Get".
    ''' </summary>
    Private ReadOnly SufijoUriEstadoEntrega As String = $"MonitorEstados/{APIVER}/"
    Private ReadOnly mDescripcionConexion As String

    Private mlogInterno As ILog
    ''' <summary>
    ''' Guards the shared Headers collection and the single WebClient instance, which must not run
    ''' two requests at once.
    ''' </summary>
    Private ReadOnly mBloqueoPeticion As New Object

    Public Sub New(direccion As String, log As ILog, DescripcionConexion As String)
        ' Only the host comes from the caller; the port is fixed. Relative routes passed to
        ' UploadString are resolved against this address.
        BaseAddress = $"http://{direccion}:{MONITOR_ENTREGA_DEFAULT_PORT}"
        Encoding = System.Text.Encoding.UTF8
        DicRutasXComando = New Dictionary(Of enumComandos, String) From {
                {enumComandos.GetEstado, SufijoUriEstadoEntrega & "Get"},
                {enumComandos.SetEstado, SufijoUriEstadoEntrega & "Set"},
                {enumComandos.DeleteEstado, SufijoUriEstadoEntrega & "Del"},
                {enumComandos.Reset, SufijoUriEstadoEntrega & "Reset"},
                {enumComandos.GetEstadosTodos, SufijoUriEstadoEntrega & "GetAll"}
            }
        Headers(HttpRequestHeader.ContentType) = "application/json"
        ' Falls back to the raw address so messages for the caller always name the connection.
        mDescripcionConexion = If(String.IsNullOrEmpty(DescripcionConexion), direccion, DescripcionConexion)
        ' A null log is replaced by LogEnNULL so later calls on mLog need no null checks.
        mLog = If(log, New LogEnNULL)

        ' Activated at construction; the logging paths below still switch it on and off around
        ' each message.
        mlogInterno = New LogEnFichero(zClsAplicacion.Rutas.Logs, "conex", "-entrega")
        mlogInterno.Activar()
    End Sub

    ''' <summary>
    ''' Health check that fetches the full state list and counts any non-null deserialized list as
    ''' success, so an empty JSON array still returns True, while a null body or any exception
    ''' returns False.
    ''' </summary>
    Public Function ProbarConexion() As Boolean
        SyncLock mBloqueoPeticion
        Try
            RellenarBearerToken()
            Dim ListaTest As List(Of EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega)
            ' Sends the raw body instead of a serialized one, unlike the other requests, using the
            ' UploadString default method (POST).
            Dim resultado As String = UploadString(DicRutasXComando(enumComandos.GetEstadosTodos), "")
            ListaTest = JsonConvert.DeserializeObject(Of List(Of EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega))(resultado)
            If ListaTest Is Nothing Then
                mlogInterno.Activar()
                mlogInterno.AnyadirMensaje($"ERROR DE CONEXIÓN con '{BaseAddress}'")
                mlogInterno.Desactivar()

                mLog.Activar()
                mLog.AnyadirMensaje($"ERROR DE CONEXIÓN con '{mDescripcionConexion}'")
            End If
            Return ListaTest IsNot Nothing
        Catch ex As Exception
            mlogInterno.Activar()
            mlogInterno.AnyadirMensaje($"Error de comunicación: {ex.Message}")
            mlogInterno.Desactivar()

            mLog.Activar()
            mLog.AnyadirMensaje($"{mDescripcionConexion}: Error de comunicación")
        End Try
        ' Reached only after the Catch, since the Try always returns.
        Return False
        End SyncLock
    End Function

    ''' <summary>
    ''' Builds a compact signed token valid for MINUTOS_EXPIRACION_SESION minutes. Example: at Unix
    ''' second 1,000,000 the claims carry iat of about 1,000,000 and exp of about 1,000,120, while
    ''' the not-before time is set five minutes back to 999,700.
    ''' </summary>
    Private Shared Function CreateJwt(SecretKey As Byte(), Audience As String, Issuer As String) As String
        Dim tiempovalidez As TimeSpan = New TimeSpan(0, MINUTOS_EXPIRACION_SESION, 0)
        Dim Expiration As DateTime = Date.UtcNow.Add(tiempovalidez).ToUniversalTime
        ' Note: To avoid time zone issues, you must compute the unix epoch in UTC.
        Dim ExpirationSpan As TimeSpan = Expiration.Subtract(New DateTime(1970, 1, 1, 0, 0, 0, 0, DateTimeKind.Utc))
        ' JWTs contain time expressed in Unix Epoch time:
        Dim exp As Integer = ExpirationSpan.TotalSeconds
        Dim Iat As Long = Now.ToUniversalTime.Subtract(New DateTime(1970, 1, 1, 0, 0, 0, 0, DateTimeKind.Utc)).TotalSeconds

        ' Construct a list of Claims for the JWT containing:
        ' - A Unique Identifier (Jti)
        ' - Issued at Date (Iat)
        ' - Expiration Date (Exp)
        ' - Audience
        Dim Claims As List(Of Claim) = New List(Of Claim)() From {
            New Claim("jti", Guid.NewGuid.ToString),
            New Claim("iat", Iat.ToString, "http://www.w3.org/2001/XMLSchema#integer64"),
            New Claim("exp", exp.ToString, "http://www.w3.org/2001/XMLSchema#integer64"),
            New Claim("aud", Audience)
        }
        Dim nowutc As Date = Now.ToUniversalTime
        ' Create a JWT with parameters such as the Claims, Expiration Date, and Key
        Dim tokenDescriptor As JwtSecurityToken = New JwtSecurityToken(Issuer, Nothing, Claims, nowutc.AddMinutes(-5), Expiration, New SigningCredentials(New SymmetricSecurityKey(SecretKey), "HS256"))

        Dim handler As JwtSecurityTokenHandler = New JwtSecurityTokenHandler()
        ' Serialize the JWT to a compact string.
        Dim jwt As String = handler.WriteToken(tokenDescriptor)
        Return jwt
    End Function

    ''' <summary>
    ''' Runs before every request so each call carries a token issued moments earlier; removing the
    ''' old header first leaves a single Authorization value.
    ''' </summary>
    Private Sub RellenarBearerToken()
        Headers.Remove(HttpRequestHeader.Authorization)
        Dim SecretKey As Byte() = System.Text.Encoding.UTF8.GetBytes("CLAVE_SECRETA_JWT_MONITOR_ENTREGA_AQUI")
        Dim ClienteApi As String = "avisos_cocina"
        Dim Servidor As String = "monitorcocina"
        ' The Servidor value becomes the audience and the ClienteApi value the issuer, following
        ' CreateJwt's parameter order.
        Headers(HttpRequestHeader.Authorization) = $"Bearer {CreateJwt(SecretKey, Servidor, ClienteApi)}"
    End Sub

    Private DicRutasXComando As Dictionary(Of enumComandos, String)

    ''' <summary>
    ''' Runs the request on a worker task and waits at most 3000 ms. On timeout it returns Nothing
    ''' while the task keeps running and holds the request lock until it finishes. Guid.Empty is
    ''' sent as the id.
    ''' </summary>
    Public Function GetEstado(numComanda As Decimal, terminal As Decimal) As EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega
        Try
            Dim taskprobar = Task.Run(Function() GetEstado(New EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega(Guid.Empty, terminal, numComanda, Nothing)))
            If Not taskprobar.Wait(3000) Then Return Nothing
            Return taskprobar.Result
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Public Function GetEstado(VIN As EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega) As EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega
        Return RealizarPeticionEstadoEntrega(Of EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega, EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega)(DicRutasXComando(enumComandos.GetEstado), VIN)
    End Function

    Public Function GetAllEstados() As List(Of EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega)
        Return RealizarPeticionEstadoEntrega(Of String, List(Of EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega))(DicRutasXComando(enumComandos.GetEstadosTodos), "")
    End Function

    ''' <summary>
    ''' As with the Set and Delete calls, success means a non-null xwsOutputStandard without an
    ''' error message; anything else yields False.
    ''' </summary>
    Public Function ResetEstados(VIN As List(Of EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega)) As Boolean
        Return RealizarPeticionEstadoEntrega(Of List(Of EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega), WebLink_ComandosEncriptados_InOut.xwsOutputStandard)(DicRutasXComando(enumComandos.Reset), VIN) IsNot Nothing
    End Function

    Public Function DeleteEstado(VIN As EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega) As Boolean
        Return RealizarPeticionEstadoEntrega(Of EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega, WebLink_ComandosEncriptados_InOut.xwsOutputStandard)(DicRutasXComando(enumComandos.DeleteEstado), VIN) IsNot Nothing
    End Function

    ''' <summary>
    ''' The estado column is cast directly to EnumEstadoEntrega, so a value with no named member
    ''' still converts without an error.
    ''' </summary>
    Public Shared Function DrToEstado(dr As DsMonitorDeEntrega.ComandaEstadoRow) As EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega
        Return New EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega(dr.id, dr.numTerminalCocina, dr.numComandaCocina, CType(dr.estado, WebLink_Enums.EnumEstadoEntrega))
    End Function

    ''' <summary>
    ''' Builds a state with Guid.Empty as id, unlike the row overload, which keeps the row's id.
    ''' </summary>
    Public Function SetEstado(numComanda As Decimal, terminal As Decimal, nuevoestado As WebLink_Enums.EnumEstadoEntrega) As Boolean
        Return SetEstado(New EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega(Guid.Empty, terminal, numComanda, nuevoestado))
    End Function

    Public Function SetEstado(dr As DsMonitorDeEntrega.ComandaEstadoRow, nuevoestado As WebLink_Enums.EnumEstadoEntrega) As Boolean
        Dim estado = New EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega(dr.id, dr.numTerminalCocina, dr.numComandaCocina, nuevoestado)
        Return SetEstado(estado)
    End Function

    Public Function DeleteEstado(dr As DsMonitorDeEntrega.ComandaEstadoRow) As Boolean
        Dim estado = DrToEstado(dr)
        Return DeleteEstado(estado)
    End Function

    Public Function SetEstado(VIN As EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega) As Boolean
        Return RealizarPeticionEstadoEntrega(Of EstadoEntrega_Comandos_InOut.wsInOutEstadoVisualEntrega, WebLink_ComandosEncriptados_InOut.xwsOutputStandard)(DicRutasXComando(enumComandos.SetEstado), VIN) IsNot Nothing
    End Function

    ''' <summary>
    ''' Shared request path. It serializes vin to JSON, POSTs it to UrlAction, deserializes the
    ''' reply as Tout, and returns Nothing after logging on any failure.
    ''' </summary>
    Private Function RealizarPeticionEstadoEntrega(Of Tin, Tout)(UrlAction As String, vin As Tin) As Tout
        SyncLock mBloqueoPeticion
        Try
            RellenarBearerToken()
            Dim datos As String = JsonConvert.SerializeObject(vin)

            Try
                Dim res = UploadString(UrlAction, datos)
                Dim result As Tout = JsonConvert.DeserializeObject(Of Tout)(res)
                ' A null result is logged here but still goes through the checks below and is
                ' returned as Nothing.
                If result Is Nothing Then
                    mlogInterno.Activar()
                    mlogInterno.AnyadirMensaje($"ERROR DE CONEXIÓN con '{BaseAddress}'")
                    mlogInterno.Desactivar()

                    mLog.Activar()
                    mLog.AnyadirMensaje($"ERROR DE CONEXIÓN con '{mDescripcionConexion}'")
                End If

                ' Applies only when Tout is xwsOutputStandard; for other reply types TryCast
                ' yields Nothing and the error check is skipped.
                Dim retmonitor As WebLink_ComandosEncriptados_InOut.xwsOutputStandard = TryCast(CType(result, Object), WebLink_ComandosEncriptados_InOut.xwsOutputStandard)
                If retmonitor IsNot Nothing AndAlso retmonitor.ErrorMessage.Length > 0 Then
                    mlogInterno.Activar()
                    mlogInterno.AnyadirMensaje($"Error Procesando Comando: {retmonitor.ErrorMessage}")
                    mlogInterno.Desactivar()

                    mLog.Activar()
                    mLog.AnyadirMensaje($"Error Procesando Comando")
                    ' A reply that reports an error becomes Nothing, so the boolean wrappers
                    ' return False.
                    Return Nothing
                End If
                Return result
            Catch ex As Exception
                mlogInterno.Activar()
                mlogInterno.AnyadirMensaje($"Error de comunicación: {ex.Message}")
                mlogInterno.Desactivar()

                mLog.Activar()
                mLog.AnyadirMensaje($"{mDescripcionConexion}: Error de comunicación")
            End Try
            Return Nothing
        Catch ex As Exception
            mlogInterno.Activar()
            mlogInterno.AnyadirMensaje($"Error de comunicación: {ex.Message}")
            mlogInterno.Desactivar()

            mLog.Activar()
            mLog.AnyadirMensaje($"{mDescripcionConexion}: Error de comunicación")
            Return Nothing
        End Try
        End SyncLock
    End Function

End Class
