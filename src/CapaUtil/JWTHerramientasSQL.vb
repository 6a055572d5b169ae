' Encodes and decodes typed JWT payloads through the JWT library, signing with an HMAC secret that
' the constructor AES-decrypts from a built-in Base64 value. The public Encode overloads pick the
' algorithm, HS256 by default, and share one private encoder path. Decode verifies the token,
' while DecodeSinVerificar skips verification. JWTConsultaSQL is the payload shape that
' GenerarTokenConsultaSQL fills, stamps with an expiry and signs.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates

Imports JWT.Serializers
Imports JWT
Imports JWT.Serializers.JsonNetSerializer
Imports JWT.Algorithms

Imports Newtonsoft.Json

<Serializable()>
Public Class JWTConsultaSQL
    Public descripcion As String
    Public Property exp As Integer

    Public Property consulta As String
    Public Sub setExpiracion(d As Date)
        ' Stores the expiry as whole seconds since 1970-01-01, the form JWT exp uses; one day
        ' after that epoch gives 86400. The date's Kind is ignored, and a date whose seconds
        ' exceed the Integer range makes CInt throw OverflowException.
        Me.exp = CInt(d.Subtract(New Date(1970, 1, 1)).TotalSeconds)
    End Sub
End Class

Public Class JWTHerramientasSQL(Of T)

    Private mHasher As IJwtAlgorithm
    Private mKey() As Byte


    Sub New()

        Me.New("JWT_SECRET_PLACEHOLDER")

    End Sub

    ''' <summary>
    ''' Decrypts the key with the same AES-CBC settings as JWTBDP. No algorithm is stored here,
    ''' because each Encode call chooses its own.
    ''' </summary>
    Private Sub New(key64 As String)


        Using myRijndael As RijndaelManaged = New RijndaelManaged
            With myRijndael
                .Key = System.Text.Encoding.ASCII.GetBytes("KEY_PLACEHOLDER_")
                .IV = New Byte(15) {}
                .Mode = CipherMode.CBC
                .Padding = PaddingMode.PKCS7
            End With

            Dim decryptor As ICryptoTransform = myRijndael.CreateDecryptor()

            Dim encrypted() As Byte = Convert.FromBase64String(key64)

            mKey = decryptor.TransformFinalBlock(encrypted, 0, encrypted.Length)
        End Using


    End Sub


    Public Function Encode(payload As T) As String
        Return Encode(payload, New HMACSHAAlgorithmFactory().Create(JwtHashAlgorithm.HS256))
    End Function

    Public Function Encode(payload As T, algoritmo As JwtHashAlgorithm) As String
        Return Encode(payload, New HMACSHAAlgorithmFactory().Create(algoritmo))
    End Function

    Private Function Encode(payload As T, hasher As IJwtAlgorithm) As String

        Return New JwtEncoder(hasher, New JsonNetSerializer, New JwtBase64UrlEncoder()).Encode(payload, mKey)

    End Function

    Public Function Decode(token As String) As T

        Dim decoder As IJwtDecoder = New JwtDecoder(New JsonNetSerializer, New JwtValidator(New JsonNetSerializer, New UtcDateTimeProvider), New JwtBase64UrlEncoder())

        ' True makes the library check the signature against mKey and validate claims such as exp
        ' against UTC time, so a tampered or expired token throws instead of returning.
        Return decoder.DecodeToObject(Of T)(token, Me.mKey, True)

    End Function


    Public Function DecodeSinVerificar(token As String) As T

        Dim decoder As IJwtDecoder = New JwtDecoder(New JsonNetSerializer, New JwtValidator(New JsonNetSerializer, New UtcDateTimeProvider), New JwtBase64UrlEncoder())

        Return decoder.DecodeToObject(Of T)(token, Me.mKey, False)

    End Function

    Public Shared Function GenerarTokenConsultaSQL(Descripcion As String, Consulta As String, Expiracion As Date) As String
        Dim objToken As New JWTConsultaSQL With
            {.descripcion = Descripcion,
            .consulta = Consulta}
        objToken.setExpiracion(Expiracion)
        Dim Herramientasqlsecret As New JWTHerramientasSQL(Of JWTConsultaSQL)

        Return Herramientasqlsecret.Encode(objToken)

    End Function

End Class
