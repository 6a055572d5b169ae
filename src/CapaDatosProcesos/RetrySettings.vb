''' <summary>
''' Holds an attempt count, last error and limits, with public maximum-retry, delay and timeout
''' properties.
''' </summary>
Public Class RetrySettings
    Private attemptCount As Integer
    Private lastError As String
    Private retryLimit As Integer
    Private delayValue As Integer
    Private timeoutValue As Integer

    Public Property MaxRetries() As Integer

    Public Property RetryDelay() As Integer

    Public Property Timeout() As Integer

End Class
