' Declares a session that raises info and error messages as strings, handles events of a CapaUtil
' SQL tools object, and keeps a read-only timeout.
Imports System.Threading

Public Class DatabaseSession

#Region "Eventos Públicos"

    Public Event InfoMessage As SessionInfoHandler
    Public Event ErrorMessage As SessionErrorHandler

    ''' <summary>
    ''' Both delegates take only the message text; handlers receive no sender object.
    ''' </summary>
    Public Delegate Sub SessionInfoHandler(ByVal Mensaje As String)
    Public Delegate Sub SessionErrorHandler(ByVal Mensaje As String)
#End Region

#Region "Variables locales"

    Private WithEvents sqlTools As CapaUtil.zClsHerramientasSQL
    Private ReadOnly timeout As Integer

#End Region

#Region "Clases anidadas"

    Private Class CommandArgs
        Public Property Name() As String
        Public Parameters As String()
        Public Text As String
    End Class


    Private Enum ConnectionResult
        Failed = -1
        NotConnected = 0
        Connected = 1
    End Enum

#End Region

End Class
