' Extends OrderBuilderBase with a count of attempts, a start time and a cancelled flag for one
' card operation. WebCallState pairs an HTTP request and response with the operation's phase, from
' Started through Running to Finished.
Imports System.Net

Partial Public Class CardOperation : Inherits OrderBuilderBase

    Private _attempts As Integer
    Private _startTime As Date
    Private _cancelled As Boolean

    Public Enum OperationPhase
        Started = 1
        Running = 2
        Finished = 3
    End Enum

    Public Class WebCallState

        Private _request As HttpWebRequest
        Private _phase As CardOperation.OperationPhase
        Public _response As HttpWebResponse
    End Class
End Class
