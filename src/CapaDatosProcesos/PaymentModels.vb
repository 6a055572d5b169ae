' Nests payment types in PaymentModels: a SecretBlob whose every operation throws, and two holders
' that expose their state as public fields, pairing a validity or failure flag with messages.
#Region "Inicio clases"

Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Text.Json


Public Class PaymentModels

    Public Class SecretBlob

        Private _rawData As Byte()
        Private _sourceText As String
        Private _resultText As String

        Public Property Payload As String

        Public Sub Load(ByVal data As String)
            ' Each of these methods throws before touching any field, so Payload is the only
            ' usable member.
            Throw New Exception("No tratado en versión Cliente")
        End Sub

        Public Sub Encrypt()
            Throw New Exception("No tratado en versión Cliente")
        End Sub

        Public Sub Decrypt()
            Throw New Exception("No tratado en versión Cliente")
        End Sub

    End Class

    Public Class ValidationResult

        Public _isValid As Boolean
        Public _messages As List(Of String)

    End Class

    Public Class ErrorInfo

        Public _isFailed As Boolean
        Public _message As String

    End Class

End Class


#End Region
