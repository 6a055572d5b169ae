' Defines the socket command messages exchanged between the handheld ("Handy") clients and the
' main POS. Each command class derives from BdpSocketCommand, typed by its matching input and
' output classes, and its sID is built from a member of a held SocketSession or OrderEntry. The
' server uses that id to tell completed commands apart. Input classes carry the request payload.
' Output classes carry an ErrorMessage, and the id/name request also returns the handheld's id and
' description. Every class is Serializable so it can be sent through the socket layer.
Imports CapaUtil

<Serializable()>
Public Class ClsMensajeria_WinHandy

#Region " Comandos Socket "

    ''' <summary>
    ''' Solicita en la conexión los datos del negocio
    ''' </summary>
    ''' <remarks></remarks>
    <Serializable()>
    Public Class wsCheckInWinHandy
        Inherits BdpSocketCommand(Of wsInputCheckInWinHandy, wsOutputCheckInWinHandy)
        Private _GCM As SocketSession
        ''' <summary>
        ''' The command id is the string form of lnSolicitudInformacionDelPuesto on the session held
        ''' in _GCM. _GCM must be set before sID is read, otherwise the property throws a
        ''' NullReferenceException.
        ''' </summary>
        Public Overrides ReadOnly Property sID As String
            Get
                Return _GCM.lnSolicitudInformacionDelPuesto.ToString
            End Get
        End Property
    End Class

    <Serializable()>
    Public Class wsInputCheckInWinHandy
        ''' <summary>
        ''' The only value the caller sends with the check-in request.
        ''' </summary>
        Public HandyDemo As Boolean
    End Class

    <Serializable()>
    Public Class wsOutputCheckInWinHandy
        Public ErrorMessage As String
    End Class

    <Serializable()>
    Public Class wsPedirIdNombreHandy
        Inherits BdpSocketCommand(Of wsInputPedirIdNombreHandy, wsOutputPedirIdNombreHandy)
        Private mTpvHandy As OrderEntry
        Public Overrides ReadOnly Property sID As String
            Get
                Return mTpvHandy.lnPedirIdNombre.ToString
            End Get
        End Property
    End Class

    <Serializable()>
    Public Class wsInputPedirIdNombreHandy
    End Class

    <Serializable()>
    Public Class wsOutputPedirIdNombreHandy
        ''' <summary>
        ''' IdHandy and DescripcionHandy come back together as the handheld's identity. ErrorMessage
        ''' is carried in the same reply.
        ''' </summary>
        Public IdHandy As Integer
        Public DescripcionHandy As String
        Public ErrorMessage As String
    End Class


    <Serializable()>
    Public Class wsMensajeTpvToHandy
        Inherits BdpSocketCommand(Of wsInputMensajeTpvToHandy, wsOutputMensajeTpvToHandy)
        Private mTpvHandy As OrderEntry
        Public Overrides ReadOnly Property sID As String
            Get
                ' Same pattern as check-in: the id is read from lnDatosParaHandyMsg on the held
                ' OrderEntry.
                Return mTpvHandy.lnDatosParaHandyMsg.ToString
            End Get
        End Property
    End Class

    <Serializable()>
    Public Class wsOutputMensajeTpvToHandy
        Public ErrorMessage As String
    End Class

    <Serializable()>
    Public Class wsInputMensajeTpvToHandy
        ''' <summary>
        ''' The destination is a Decimal here, while handheld ids elsewhere in this file are
        ''' Integer. Converting between the two is up to the callers.
        ''' </summary>
        Public idDestino As Decimal
        Public Texto As String
    End Class

    <Serializable()>
    Public Class wsMensajeHandyToTPV
        Inherits BdpSocketCommand(Of wsInputMensajeHandyToTPV, wsOutputMensajeHandyToTPV)
        Private mTpvPpal As OrderEntry
        Public Overrides ReadOnly Property sID As String
            Get
                Return mTpvPpal.lnDatosParaTPV.ToString
            End Get
        End Property
    End Class

    <Serializable()>
    Public Class wsOutputMensajeHandyToTPV
        Public ErrorMessage As String
    End Class

    <Serializable()>
    Public Class wsInputMensajeHandyToTPV
        Public IdHandy As Integer
        Public DescripcionHandy As String
        Public Texto As String
        ''' <summary>
        ''' Salon and Mesa travel with the text, so the receiving POS gets the room and table
        ''' context along with the message.
        ''' </summary>
        Public Salon As Decimal
        Public Mesa As Decimal
    End Class


    <Serializable()>
    Public Class wsMensajeSalidaTpvToHandy
        Inherits BdpSocketCommand(Of wsInputMensajeSalidaTpvToHandy, wsOutputMensajeSalidaTpvToHandy)
        Private mGestorCanales As SocketSession
        Public Overrides ReadOnly Property sID As String
            Get
                ' The id is taken from lnMensajesValidosHandy on the SocketSession held in
                ' mGestorCanales.
                Return mGestorCanales.lnMensajesValidosHandy.ToString
            End Get
        End Property
    End Class

    <Serializable()>
    Public Class wsOutputMensajeSalidaTpvToHandy
        Public ErrorMessage As String
    End Class

    ''' <summary>
    ''' Carries no payload; this command is identified only by its id.
    ''' </summary>
    <Serializable()>
    Public Class wsInputMensajeSalidaTpvToHandy
    End Class

#End Region

End Class
