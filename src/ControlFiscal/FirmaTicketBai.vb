' Serialises a TicketBAI object to UTF-8 XML and signs it as an enveloped XAdES signature, using
' RSA-SHA256 and the signature policy of the configured fiscal platform. The generic Firmar takes
' a cached XmlSerializer or builds one, writes the object into a memory stream and hands that
' stream to the stream overload, which runs the XAdES service. The byte and string overloads also
' end in that stream overload. Results are not returned but left in three read-only properties
' that every call resets first, so a caller checks CadenaError before reading DocumentoFirmado or
' SignatureValue.
Imports System.Security.Cryptography.X509Certificates
Imports System.Xml
Imports FirmaXadesNet
Imports FirmaXadesNet.Crypto
Imports FirmaXadesNet.Signature
Imports FirmaXadesNet.Signature.Parameters
Imports System.Reflection
Imports System.IO
Imports System.Xml.Serialization
''' <summary>
''' Implementación de firma de contenidos para formato TicketBAI
''' </summary>
Public Class FirmaTicketBai
    Implements IFirmaFiscal
    ''' <summary>
    ''' Supplies the policy hash and identifier written into every signature; it is set once, by the
    ''' constructor.
    ''' </summary>
    Private _PlataformaFiscal As PlataformaFiscal
    ''' <summary>
    ''' Puede usarse para forzar que se detecten errores de validación XSD en la cadena firmada. 
    ''' Solo debe ser usado para pruebas de desarrollo
    ''' </summary>
    Public Shared ReadOnly ForzarErrorEsquemaXML As Boolean = False
    ''' <summary>
    ''' Evitamos problemas de agotamiento de recursos creando el serializador una sola vez
    ''' https://docs.microsoft.com/en-us/dotnet/standard/serialization/xml-serialization
    ''' </summary>
    Private Shared ReadOnly SerializadoresEstaticos As New Dictionary(Of Type, Xml.Serialization.XmlSerializer)

    Public Sub New(plataforma As PlataformaFiscal)
        _PlataformaFiscal = plataforma
    End Sub

    ''' <summary>
    ''' Firma un objeto TicketBAI serializado como XML
    ''' </summary>
    Public Sub Firmar(Of T)(ObjetoTicketBAI As T, CertificadoFirma As X509Certificate2) Implements IFirmaFiscal.Firmar

        'https://docs.microsoft.com/es-es/dotnet/standard/serialization/examples-of-xml-serialization

        Try
            ' Clearing the three results first keeps a failed call from leaving an earlier
            ' successful call's values visible.
            _DocumentoFirmado = ""
            _SignatureValue = ""
            _CadenaError = ""

            Dim serializer As XmlSerializer

            Dim tipo = GetType(T)
            ' The lock makes the lookup and the Add a single step, because Dictionary is not safe
            ' for concurrent writes. The key is T alone, and its nested types are passed as extra
            ' types so they can be serialised too.
            SyncLock SerializadoresEstaticos
                If SerializadoresEstaticos.ContainsKey(tipo) Then
                    serializer = SerializadoresEstaticos(tipo)
                Else
                    serializer = New XmlSerializer(tipo, tipo.GetNestedTypes())
                    SerializadoresEstaticos.Add(tipo, serializer)
                End If
            End SyncLock

            Dim result As (XmlDocument, String)
            Using sw As New MemoryStream()
                Using xmlTextWriter As New XmlTextWriter(sw, System.Text.Encoding.UTF8)
                    serializer.Serialize(xmlTextWriter, ObjetoTicketBAI)
                    ' Signing runs inside the Using blocks, while the stream still holds the
                    ' serialised bytes; the stream overload rewinds it to position zero before
                    ' reading.
                    result = Firmar(CertificadoFirma, sw)
                    _CadenaError = result.Item2
                    ' On a signing error the method returns here with DocumentoFirmado and
                    ' SignatureValue still empty.
                    If Not (CadenaError = "") Then
                        Return
                    End If
                End Using
            End Using

            result.Item1.PreserveWhitespace = False
            _DocumentoFirmado = UtilsXML.SerializaXML_ToString(result.Item1)
            ' Only the first element whose qualified name is ds:SignatureValue is read, so the
            ' lookup depends on that prefix; if none is found, SignatureValue stays empty.
            For Each nodo As XmlNode In result.Item1.GetElementsByTagName("ds:SignatureValue")
                _SignatureValue = nodo.InnerText
                Exit For
            Next

        Catch ex As Exception
            ' Exceptions from serialisation, or from creating the signer inside the stream
            ' overload, end up here as their message.
            _CadenaError = ex.Message
        End Try


    End Sub


    Protected Function Firmar(certificado As System.Security.Cryptography.X509Certificates.X509Certificate2, DocumentoAFirmarUTF8 As String) As (Xml.XmlDocument, String)
        Return Firmar(certificado, System.Text.Encoding.UTF8.GetBytes(DocumentoAFirmarUTF8))
    End Function
    Protected Function Firmar(certificado As System.Security.Cryptography.X509Certificates.X509Certificate2, DocumentoAFirmar As Byte()) As (Xml.XmlDocument, String)

        Using fs As New IO.MemoryStream(DocumentoAFirmar)
            Return Firmar(certificado, fs)
        End Using
    End Function

    ''' <summary>
    ''' Rewinding is needed because callers may pass a stream that has already been written to its
    ''' end. The signing date is the local time of the call. Errors from Sign come back as (Nothing,
    ''' message). Exceptions raised before the Try, such as one from the Signer constructor,
    ''' propagate to the caller.
    ''' </summary>
    Protected Function Firmar(certificado As System.Security.Cryptography.X509Certificates.X509Certificate2, fs As IO.MemoryStream) As (Xml.XmlDocument, String)
        fs.Position = 0
        Using signer As New Signer(certificado)
            Dim xadesService = New XadesService
            Dim parameters = New SignatureParameters
            parameters.Signer = signer
            parameters.SignatureMethod = SignatureMethod.RSAwithSHA256
            parameters.SigningDate = DateTime.Now
            parameters.SignatureCommitments.Add(New SignatureCommitment(SignatureCommitmentType.ProofOfOrigin))
            parameters.SignaturePolicyInfo = New SignaturePolicyInfo
            parameters.SignaturePolicyInfo.PolicyDigestAlgorithm = DigestMethod.SHA256
            parameters.SignaturePolicyInfo.PolicyHash = _PlataformaFiscal.SignaturePolicyHash
            parameters.SignaturePolicyInfo.PolicyIdentifier = _PlataformaFiscal.SignaturePolicyIdentifier
            parameters.SignaturePackaging = FirmaXadesNet.Signature.Parameters.SignaturePackaging.ENVELOPED
            parameters.DataFormat = New DataFormat
            parameters.DataFormat.MimeType = "text/plain"
            Try
                Dim signatureDocument = xadesService.Sign(fs, parameters)
                Return (signatureDocument.Document, "")
            Catch ex As Exception
                Return (Nothing, ex.Message)
            End Try
        End Using
    End Function

#Region "Estados"
    ''' <summary>
    ''' These are read-only auto-properties, so Firmar writes their implicit backing fields
    ''' _DocumentoFirmado, _SignatureValue and _CadenaError directly.
    ''' </summary>
    Public ReadOnly Property DocumentoFirmado As String = "" Implements IFirmaFiscal.DocumentoFirmado

    Public ReadOnly Property SignatureValue As String = "" Implements IFirmaFiscal.SignatureValue

    Public ReadOnly Property CadenaError As String = "" Implements IFirmaFiscal.CadenaError

#End Region
End Class
