' Produces signed JWT strings from a JSON payload text the caller supplies. The constructor
' AES-decrypts the Base64 key argument under a fixed key and IV to get the HMAC secret. It also
' precomputes the Base64Url header that carries the algorithm name. Encode joins the header and
' payload, signs that text with the secret and appends the signature. Build the object once, then
' call Encode any number of times.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates


Imports JWT.Serializers
Imports JWT
Imports JWT.Algorithms
Imports JWT.Serializers.JsonNetSerializer

Imports Newtonsoft.Json

Public Class JWTBDP

    Private mHasher As IJwtAlgorithm
    Private mHeader64 As String
    Private mBase64encoder As JwtBase64UrlEncoder = New JwtBase64UrlEncoder
    Private mKey() As Byte

    Public Sub New(algoritmo As String, key64 As String)
        Me.New(New HMACSHAAlgorithmFactory().Create(algoritmo), key64)
    End Sub

    Protected Sub New(algoritmo As IJwtAlgorithm, key64 As String)


        Using myRijndael As RijndaelManaged = New RijndaelManaged
            With myRijndael
                .Key = System.Text.Encoding.ASCII.GetBytes("KEY_PLACEHOLDER_")
                .IV = New Byte(15) {}
                .Mode = CipherMode.CBC
                .Padding = PaddingMode.PKCS7
            End With

            Dim decryptor As ICryptoTransform = myRijndael.CreateDecryptor()

            Dim encrypted() As Byte = Convert.FromBase64String(key64)

            ' The decrypted bytes, not the Base64 text, become the HMAC secret. If key64 is not
            ' valid Base64, or its PKCS7 padding does not check out after decryption, this call
            ' throws and the object is never built.
            mKey = decryptor.TransformFinalBlock(encrypted, 0, encrypted.Length)
        End Using
        mHasher = algoritmo
        mHeader64 = mBase64encoder.Encode(System.Text.Encoding.UTF8.GetBytes(JsonConvert.SerializeObject(New With {.alg = mHasher.Name, .typ = "JWT"}, Formatting.None)))

    End Sub


    Public Function Encode(payload As String) As String

        Dim listaElementos As List(Of String) = New List(Of String)
        listaElementos.Add(mHeader64)
        listaElementos.Add(mBase64encoder.Encode(System.Text.Encoding.UTF8.GetBytes(payload)))

        Dim bytesToSign() As System.Byte = System.Text.Encoding.UTF8.GetBytes(String.Join(".", listaElementos.ToArray))

        Dim Hash() As Byte = mHasher.Sign(Me.mKey, bytesToSign)

        listaElementos.Add(mBase64encoder.Encode(Hash))

        Return String.Join(".", listaElementos.ToArray())

    End Function


End Class
