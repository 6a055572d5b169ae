' Pairs an HTTP web request, exposed read-only, with a publicly assignable HTTP response.
Imports System.Net

Public Class ApiCall
    Private _request As HttpWebRequest
    Public Response As HttpWebResponse

    Public ReadOnly Property Request As HttpWebRequest
        Get
            Return _request
        End Get
    End Property
End Class
