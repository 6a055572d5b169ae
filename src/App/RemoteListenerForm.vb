' Declares form fields for a TCP listener and client, plus an IP address, port, text encoding,
' initial text and a configuration header row.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Public Class RemoteListenerForm

#Region " Declaraciones "
    Private dr As CapaDatos.DsConfigCartaElectronica.Config_CartaElectronica_CabeceraRow

    Private mServidorTerminal As TcpListener
    Private mClienteTerminal As TcpClient
    Private mDireccionIP As IPAddress
    Private mPuerto As Integer
    Private mCodificacion As Encoding
    Private mTextoInicial As String

#End Region

End Class
