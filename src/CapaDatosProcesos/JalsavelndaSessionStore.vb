Imports System.Text.Json
Imports Nancy.Responses
Imports Nancy.Security
Imports SuperSocket.SocketBase
Imports CapaDatos.DsJalsavelnda
Imports CapaDatos.DsJalsavelnda.SesionesAbiertasRow
Imports CapaDatos
Imports CapaUtil

''' <summary>
''' Holds the open client sessions and the message history, and raises an event on connect, expiry
''' and each new message.
''' </summary>
Public Class JalsavelndaSessionStore
    ''' <summary>
    ''' Reproductor de audio para la llegada de Mensajes de los Clientes Jalsavelnda
    ''' </summary>
    ''' <remarks></remarks>
    Private messageSound As System.Media.SoundPlayer
    Public Event Connected As ConnectedHandler

    Public Event Expired As ExpiredHandler

    ''' <summary>
    ''' Lista de sesiones abiertas
    ''' </summary>
    Public OpenSessions As CapaDatos.DsJalsavelnda.SesionesAbiertasDataTable

    Public Event MessageArrived As MessageArrivedHandler

    ''' <summary>
    ''' Historico de mensajes
    ''' </summary>
    Public MessageHistory As CapaDatos.DsJalsavelnda.Jalsavelnda_MensajesDataTable


    ''' <summary>
    ''' Read-only, so the store stays tied to one server.
    ''' </summary>
    Public ReadOnly Property Server As JalsavelndaServer

    ''' <summary>
    ''' Connected and Expired pass no arguments, so a handler is not told which session changed.
    ''' </summary>
    Public Delegate Sub ConnectedHandler()
    Public Delegate Sub ExpiredHandler()
    Public Delegate Sub MessageArrivedHandler(mensaje As CapaDatos.DsJalsavelnda.Jalsavelnda_MensajesRow)

End Class
