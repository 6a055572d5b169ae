' Plain serializable data classes: a record with an id and a code holds one room stay, which
' carries arrival and departure as strings, a status given as a code/name pair, and a list of
' guests with given name and two surnames.
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Text.Json
Imports CapaDatosProcesos.Brimetia.Model

Namespace Brimetia.Model

    <Serializable>
    Public Class Gethabitaciones
        Public Property id As Integer

        Public Property code As String

        Public Property reservationRoomStay As reservationRoomStay

    End Class

    <Serializable>
    Public Class reservationRoomStay
        ''' <summary>
        ''' Arrival and departure stay as text, so no date parsing or validation happens in these
        ''' classes.
        ''' </summary>
        Public Property arrival As String

        Public Property departure As String

        Public Property pmsLocator As String

        Public Property reservationStatusType As ReservationStatusType

        ''' <summary>
        ''' Nothing here creates this list, so it stays Nothing until something assigns it.
        ''' </summary>
        Public Property reservationRoomStayGuests As List(Of ReservaRoomStayGuest)


    End Class
    <Serializable>
    Public Class ReservationStatusType
        Public Property code As String

        Public Property name As String

    End Class
    <Serializable>
    Public Class ReservaRoomStayGuest

        Public Property givenName As String

        Public Property surName As String

        Public Property secondSurName As String

    End Class



End Namespace
