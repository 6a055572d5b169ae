Imports System.Security.Cryptography.X509Certificates

''' <summary>
''' The certificate policies extension (2.5.29.32) of a certificate, read as the list of "uses"
''' it declares: each policy's identifier (an OID such as 2.16.724.1.3.5.7.1), the address of
''' its practice statement and the text of its user notice (Spanish providers name the
''' environments a certificate serves there, e.g. "Doc2Sign"). CertificateHelper matches these
''' against the uses and policies valid for signing.
''' </summary>
Public Class ExtensionEntornos

    Private ReadOnly _uses As New List(Of String)

    Public Sub New(ByVal extension As X509Extension)
        If extension Is Nothing OrElse extension.RawData Is Nothing Then Exit Sub
        Try
            Dim pos As Integer = 0
            Dim politicas As Byte() = LeerElemento(extension.RawData, pos, &H30)
            Dim p As Integer = 0
            While p < politicas.Length
                ' PolicyInformation ::= SEQUENCE { policyIdentifier OID, policyQualifiers SEQUENCE OF ... OPTIONAL }
                Dim politica As Byte() = LeerElemento(politicas, p, &H30)
                Dim q As Integer = 0
                _uses.Add(LeerOid(LeerElemento(politica, q, &H6)))
                If q < politica.Length Then
                    Dim calificadores As Byte() = LeerElemento(politica, q, &H30)
                    Dim c As Integer = 0
                    While c < calificadores.Length
                        ' PolicyQualifierInfo ::= SEQUENCE { policyQualifierId OID, qualifier ANY }
                        Dim calificador As Byte() = LeerElemento(calificadores, c, &H30)
                        Dim k As Integer = 0
                        Dim id As String = LeerOid(LeerElemento(calificador, k, &H6))
                        If k >= calificador.Length Then Continue While
                        Dim etiqueta As Byte = calificador(k)
                        Dim valor As Byte() = LeerElemento(calificador, k, etiqueta)
                        If id = "1.3.6.1.5.5.7.2.1" Then
                            ' cPSuri: an IA5String
                            _uses.Add(LeerTexto(etiqueta, valor))
                        ElseIf id = "1.3.6.1.5.5.7.2.2" AndAlso etiqueta = &H30 Then
                            ' userNotice ::= SEQUENCE { noticeRef SEQUENCE OPTIONAL, explicitText DisplayText OPTIONAL }
                            Dim u As Integer = 0
                            While u < valor.Length
                                Dim t As Byte = valor(u)
                                Dim contenido As Byte() = LeerElemento(valor, u, t)
                                If t <> &H30 Then _uses.Add(LeerTexto(t, contenido))
                            End While
                        End If
                    End While
                End If
            End While
        Catch ex As Exception
            ' A malformed extension declares no (further) uses.
        End Try
    End Sub

    ''' <summary>
    ''' The uses read, in the order the extension lists them.
    ''' </summary>
    Public ReadOnly Property Uses As IList(Of String)
        Get
            Return _uses
        End Get
    End Property

    ''' <summary>
    ''' The contents of the DER element at pos, which must carry the tag; pos moves past it.
    ''' </summary>
    Private Shared Function LeerElemento(ByVal datos As Byte(), ByRef pos As Integer, ByVal etiqueta As Byte) As Byte()
        If datos(pos) <> etiqueta Then Throw New FormatException("DER: etiqueta inesperada")
        pos += 1
        Dim longitud As Integer = datos(pos)
        pos += 1
        If (longitud And &H80) <> 0 Then
            Dim bytes As Integer = longitud And &H7F
            longitud = 0
            For n As Integer = 1 To bytes
                longitud = (longitud << 8) Or datos(pos)
                pos += 1
            Next
        End If
        Dim contenido(longitud - 1) As Byte
        Array.Copy(datos, pos, contenido, 0, longitud)
        pos += longitud
        Return contenido
    End Function

    ''' <summary>
    ''' An OID's dotted text from its DER contents.
    ''' </summary>
    Private Shared Function LeerOid(ByVal datos As Byte()) As String
        If datos.Length = 0 Then Return ""
        Dim partes As New List(Of String) From {(datos(0) \ 40).ToString(), (datos(0) Mod 40).ToString()}
        Dim valor As Long = 0
        For n As Integer = 1 To datos.Length - 1
            valor = (valor << 7) Or (datos(n) And &H7F)
            If (datos(n) And &H80) = 0 Then
                partes.Add(valor.ToString())
                valor = 0
            End If
        Next
        Return String.Join(".", partes)
    End Function

    ''' <summary>
    ''' A DisplayText / IA5String value: BMPString is UTF-16 big endian, UTF8String UTF-8, the
    ''' others (IA5, Visible) ASCII-compatible and read as Latin-1.
    ''' </summary>
    Private Shared Function LeerTexto(ByVal etiqueta As Byte, ByVal datos As Byte()) As String
        Select Case etiqueta
            Case &H1E : Return Text.Encoding.BigEndianUnicode.GetString(datos)
            Case &HC : Return Text.Encoding.UTF8.GetString(datos)
            Case Else : Return Text.Encoding.GetEncoding(28591).GetString(datos)
        End Select
    End Function

End Class
