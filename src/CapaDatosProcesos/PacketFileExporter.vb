' Keeps the state an export run works with: a destination path, a working directory, a list of
' ChargeDetails entries, a Boolean flag and a log that callers can set through a write-only
' property but never read back.
Imports CapaUtil
Imports System.IO
Imports System.IO.Compression
Imports CapaDatos_Comunicaciones

Partial Public Class PacketFileExporter
    Implements System.IDisposable

    Private DirectorioDestino As String
    Private ListaPasosLogCopiasErroneas As List(Of ChargeDetails)
    Private DirectorioTrabajo As DirectoryInfo
    ''' <summary>
    ''' Stays Nothing until a caller assigns the Log property.
    ''' </summary>
    Private LogProceso As ILog
    Private EstoyDeshaciendo As Boolean

    Public WriteOnly Property Log As ILog
        Set(value As ILog)
            Me.LogProceso = value
        End Set
    End Property


    ''' <summary>
    ''' It holds nothing that needs releasing.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class
