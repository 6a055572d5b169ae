' Keeps one shared client instance alongside an HTTP client, a cipher holder and a fixed endpoint.
' Three static properties hand out clients, and each one first locks on the stored instance.
Imports System.Net.Http
Imports System.Text.Json
Imports System.Text.Json.Serialization

Partial Public Class DojoClient

    Public Const Version As String = "1.0"

    Private _httpClient As HttpClient
    Private _cipher As CipherHolder
    Private Shared _instance As DojoClient
    Public ReadOnly Endpoint As String


    Public Shared ReadOnly Property SharedClient As DojoClient
        Get
            SyncLock _instance
                Return _instance
            End SyncLock
        End Get
    End Property


    ''' <summary>
    ''' TestClient and LiveClient both return KowneAutenticacion; only SharedClient returns the
    ''' stored _instance.
    ''' </summary>
    Public Shared ReadOnly Property TestClient As DojoClient
        Get
            SyncLock _instance
                Return KowneAutenticacion
            End SyncLock
        End Get
    End Property


    Public Shared ReadOnly Property LiveClient As DojoClient
        Get
            SyncLock _instance
                Return KowneAutenticacion
            End SyncLock
        End Get
    End Property

End Class
