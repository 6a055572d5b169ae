' Holds what a digital signature needs: a certificate and its password, descriptive texts, an
' optional image and optional timestamp-server credentials.
Option Explicit On

Imports System.Drawing

Public Class ClsFirmaDigitalInfo

    Public Property Certificado As Security.Cryptography.X509Certificates.X509Certificate2
    Public Property Password As String
    Public Property NombreSignatura As String
    Public Property ContactInfo() As String
    Public Property LocationInfo() As String
    Public Property RazonFirma() As String
    Public Property Imagen() As Image
    Public Property TimeStampInfo As TimestampFirma

    Public Class TimestampFirma
        Public Property Server() As Uri
        Public Property User() As String
        Public Property Password() As String

        Sub New()
            Me.Server = Nothing
            Me.User = ""
            Me.Password = ""
        End Sub
    End Class

    ''' <summary>
    ''' ContactInfo, LocationInfo and RazonFirma are left as Nothing rather than "". TimeStampInfo
    ''' stays Nothing until a TimestampFirma is assigned.
    ''' </summary>
    Sub New()
        Me.Certificado = Nothing
        Me.Password = ""
        Me.NombreSignatura = ""
        Me.Imagen = Nothing
        Me.TimeStampInfo = Nothing
    End Sub

End Class
