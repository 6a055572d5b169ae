Imports CapaDatosProcesos.GlobalPayment.Print

Partial Public Class GlobalPaymentClient
    Implements IDisposable
    Const ContentTypeJson As String = "application/json"
    Const TransactionsPath As String = "v1/transactions/"
    Const ReportingPath As String = "v1/reporting/"
    Const DevicePath As String = "/v1/device/"
    Const MerchantUser As String = "COMERCIA"
    Const CertificateFileName As String = "tpv-certificate.cer"

    Const MaxLineLength As Integer = 140
    Const MaxShortLength As Integer = 40
    Const MaxCodeLength As Integer = 10
    Const MaxMessageLength As Integer = 140


    Private _timeReference As TimeSpan
    Private ReadOnly _baseUri As Uri
    Private ReadOnly _log As CapaUtil.ILog
    Private ReadOnly _certificate As System.Security.Cryptography.X509Certificates.X509Certificate2
    Private _disposed As Boolean

    ''' <summary>
    ''' Built once per client and kept from then on. The yyMMddHH text is cut to yyMMdd plus "00",
    ''' and that number is used as a tick count. A zero TimeSpan equals Nothing, so a zero result is
    ''' rebuilt on every read.
    ''' </summary>
    Private ReadOnly Property TimeReference As TimeSpan
        Get
            If _timeReference = Nothing Then
                Dim ticksTest As String = Format(Now, "yyMMddHH")

                Dim ticks As Long = 0
                Dim ticksStr As String = Mid(ticksTest, 1, 6) & "00"
                If Long.TryParse(ticksStr, ticks) = True Then
                    _timeReference = New TimeSpan(ticks)
                Else
                    _timeReference = New TimeSpan(0)
                End If
            End If

            Return _timeReference
        End Get
    End Property
    ''' <summary>
    ''' The public fields are written under the keys user and password.
    ''' </summary>
    <Serializable>
    Private Class UserPassword
        Public user As String
        Public password As String
    End Class



    Public Sub Dispose() Implements IDisposable.Dispose
        _disposed = True
    End Sub
End Class
