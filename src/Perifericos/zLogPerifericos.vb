Option Explicit On

Imports System.IO

''' <summary>
''' Log of the peripherals layer: every line goes, with its date and time, to Perifericos.log
''' beside the program. Callers decide themselves whether to log (their HacerLog/HazLog flags).
''' </summary>
Public Module zLogPerifericos

    Private ReadOnly mBloqueo As New Object

    Public ReadOnly Property Fichero As String
        Get
            Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Perifericos.log")
        End Get
    End Property

    Public Sub Add(ByVal s As String)
        SyncLock mBloqueo
            Try
                File.AppendAllText(Fichero, Now.ToString("yyyy-MM-dd HH:mm:ss.fff") & " " & s & vbCrLf)
            Catch ex As IOException
                ' A log that can't be written doesn't stop the device.
            Catch ex As UnauthorizedAccessException
            End Try
        End SyncLock
    End Sub

    Public Sub AddFormat(ByVal format As String, ByVal ParamArray args() As Object)
        Add(String.Format(format, args))
    End Sub

End Module
