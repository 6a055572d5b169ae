Imports System.IO.Pipes


''' <summary>
''' Sirve para invocar a una llamada a un servidor desde cliente. 
''' </summary>
Public Class NamedPipeCommandCaller
    Implements ICommandCaller

    ''' <summary>
    ''' RENVEREL.ServidorAgenteCliente or RENVEREL.ServidorAgenteCentral
    ''' </summary>
    ''' <remarks></remarks>
    Protected _NombreCanal As String

    ''' <summary>
    ''' Nombre del computador del servidor.
    ''' </summary>
    ''' <remarks></remarks>
    Protected _NombreMaquina As String

    ''' <summary>
    ''' Tiempo máximo de espera para obtener el pipe.
    ''' </summary>
    ''' <remarks></remarks>
    Protected _TimeOut As Integer

    Private Const TIMEOUT_PIPE_MILIS_DEFAULT As Integer = 5000


    ''' <summary>
    ''' Cliente del pipe
    ''' </summary>
    ''' <remarks></remarks>
    Protected _NPipeClient As NamedPipeManager

    Private _Log As ILog

    Public Sub New(NombreCanal As String, NombreMaquina As String, plog As ILog)
        Me.New(NombreCanal, NombreMaquina, TIMEOUT_PIPE_MILIS_DEFAULT, plog)
    End Sub

    Protected Sub New(NombreCanal As String, NombreMaquina As String, TimeOut As Integer, plog As ILog)
        _NombreCanal = NombreCanal
        _NombreMaquina = NombreMaquina
        _TimeOut = TimeOut
        If plog Is Nothing Then
            plog = New LogEnNULL
        End If
        _Log = plog

        If String.IsNullOrEmpty(_NombreMaquina) Then
            _NombreMaquina = "."
        End If
        _NPipeClient = New NamedPipeManager(_NombreCanal)
    End Sub


    ''' <summary>
    ''' Devuelve un objeto NamedPipeCanal 
    ''' </summary>
    ''' <returns></returns>
    Public Function GetInvoker() As ICommandCallSession Implements ICommandCaller.GetInvoker
        Dim Canal As NamedPipeClientStream
        Canal = _NPipeClient.ConectarConServer(_NombreMaquina, _TimeOut)
        Dim CallSession As New NamedPipeCommandCallSession(Canal, _Log)
        Return CallSession
    End Function



    Private Sub LiberarRecursos()
        Try
            If _NPipeClient IsNot Nothing Then
                _NPipeClient.Dispose()
                _NPipeClient = Nothing
            End If
        Catch ex As Exception

        End Try
    End Sub

#Region "IDisposable Support"
    Private disposedValue As Boolean ' Para detectar llamadas redundantes

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If

            LiberarRecursos()

        End If
        Me.disposedValue = True
    End Sub

    ' Visual Basic agrega este código para implementar correctamente el modelo Desechable.
    Public Sub Dispose() Implements ICommandCaller.Dispose
        ' No cambie este código. Coloque el código de limpieza en Dispose(bDisposing As Boolean).
        Dispose(True)
    End Sub

#End Region


End Class
