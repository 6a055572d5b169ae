' Sends a signed TicketBAI document to a remote verification service over SOAP and reads back its
' answers. The XML text is UTF-8 encoded, turned into Base64, wrapped in a
' VerificarTicketBaiRequest envelope and handed to ComandoRemoto from the ClienteSOAP_RENVEREL
' base. VerificadorRemotoTicketBai then cuts the respuesta elements out of the reply and
' deserializes them into a list. ClienteTicketBai_Base builds the same envelope but returns the
' raw reply string, and it also accepts an XmlDocument as input.
Imports System.IO
Imports System.Xml.Serialization


Imports ControlFiscal.TicketBaiServiceTest01

Public MustInherit Class VerificadorRemotoTicketBai
    Inherits ClienteSOAP_RENVEREL

    ''' <summary>
    ''' Wrapper root used only for deserialization: the reply's respuesta elements are placed inside
    ''' a synthetic ListaRespuestas element so that XmlSerializer can read them as one list.
    ''' </summary>
    <XmlType(AnonymousType:=True)>
    <XmlRoot([Namespace]:="", IsNullable:=False)>
    Public Class ListaRespuestas
        <XmlElement(ElementName:="respuesta")>
        Public Property ListaRespuesta As List(Of Respuesta)
    End Class


    ''' <summary>
    ''' Only the service address is supplied; the two remaining base constructor arguments are
    ''' passed as empty strings.
    ''' </summary>
    Public Sub New(uri As String)
        MyBase.New(uri, "", "")
    End Sub


    ''' <summary>
    ''' On success returns the list with an empty message; returns Nothing with an error text when
    ''' the reply is empty or cannot be parsed.
    ''' </summary>
    Public Function VerificarFacturaTicketBAI(DocumentoFirmado As String) As (List(Of Respuesta), Mensaje As String)
        Dim lista As ListaRespuestas = New ListaRespuestas()
        Dim RespuestaSOAP As String = VerificarDesdeXML(DocumentoFirmado)

        If RespuestaSOAP = "" Then
            Return (Nothing, "ERROR AL INVOCAR LA VALIDACIÓN REMOTA")
        End If

        'Deserializamos la respuesta (TBAI v1.2):
        Try
            ' The slice runs from the first <respuesta> to the end of the last </respuesta>, so
            ' several answers are kept together. Adding 12, the length of </respuesta>, moves f
            ' past the closing tag: a closing tag at index 100 gives f = 112. If no <respuesta> is
            ' found, i is -1 and Substring throws, which the Catch reports as a message.
            Dim i As Integer = RespuestaSOAP.IndexOf("<respuesta>")
            Dim f As Integer = RespuestaSOAP.LastIndexOf("</respuesta>") + 12
            Dim subStr As String = "<ListaRespuestas>" & RespuestaSOAP.Substring(i, f - i) & "</ListaRespuestas>"

            Dim reader As StringReader = New StringReader(subStr)
            ' The explicit XmlRootAttribute makes the serializer expect the ListaRespuestas root
            ' that was added around the slice above.
            Dim serial As XmlSerializer = New XmlSerializer(GetType(ListaRespuestas), New XmlRootAttribute("ListaRespuestas"))

            lista = CType(serial.Deserialize(reader), ListaRespuestas)
        Catch ex As Exception
            Return (Nothing, "ERROR AL DESERIALIZAR LA RESPUESTA: " & ex.Message)
        End Try

        Return (lista.ListaRespuesta, "")
    End Function

    Protected Function VerificarDesdeBase64(ContenidoBase64 As String) As String
        Dim SOAP_Solicitud As String

        ' The envelope carries one ticketBai element whose text is the Base64 payload, so the
        ' signed XML never appears as raw markup inside the SOAP body.
        SOAP_Solicitud = "<soapenv:Envelope xmlns:soapenv=""http://schemas.xmlsoap.org/soap/envelope/"" xmlns:ptb=""https://ptbai.ticketbai.eus"">" & vbCrLf
        SOAP_Solicitud = SOAP_Solicitud & "<soapenv:Header/>" & vbCrLf
        SOAP_Solicitud = SOAP_Solicitud & "<soapenv:Body>" & vbCrLf
        SOAP_Solicitud = SOAP_Solicitud & "<ptb:VerificarTicketBaiRequest>" & vbCrLf
        SOAP_Solicitud = SOAP_Solicitud & "<!--1 to 100 repetitions:-->" & vbCrLf
        SOAP_Solicitud = SOAP_Solicitud & $"<ticketBai>{ContenidoBase64}</ticketBai>" & vbCrLf
        SOAP_Solicitud = SOAP_Solicitud & "</ptb:VerificarTicketBaiRequest>" & vbCrLf

        SOAP_Solicitud = SOAP_Solicitud & "</soapenv:Body>" & vbCrLf
        SOAP_Solicitud = SOAP_Solicitud & "</soapenv:Envelope>" & vbCrLf

        Dim Respuesta = ComandoRemoto(SOAP_Solicitud)

        Return Respuesta
    End Function

    Protected Function VerificarDesdeXML(ContenidoXML As String) As String
        ' The UTF-8 bytes are Base64-encoded before sending; for example, the text <a/> becomes
        ' PGEvPg==.
        Dim Payload As String = Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(ContenidoXML))

        Return VerificarDesdeBase64(Payload)
    End Function

    Public Overrides Sub LiberarRecursos()
    End Sub
End Class

Public Class ClienteTicketBai_Base
    Inherits ClienteSOAP_RENVEREL

    Public Sub New(uri As String)
        MyBase.New(uri, "", "")
    End Sub

    Public Overrides Sub LiberarRecursos()
        Try

        Catch ex As Exception

        End Try
    End Sub

    Protected Function VerificarDesdeBase64(ContenidoBase64 As String) As String
        Dim SOAP_Solicitud As String

        SOAP_Solicitud = "<soapenv:Envelope xmlns:soapenv=""http://schemas.xmlsoap.org/soap/envelope/"" xmlns:ptb=""https://ptbai.ticketbai.eus"">" & vbCrLf
        SOAP_Solicitud = SOAP_Solicitud & "<soapenv:Header/>" & vbCrLf
        SOAP_Solicitud = SOAP_Solicitud & "<soapenv:Body>" & vbCrLf
        SOAP_Solicitud = SOAP_Solicitud & "<ptb:VerificarTicketBaiRequest>" & vbCrLf
        SOAP_Solicitud = SOAP_Solicitud & "<!--1 to 100 repetitions:-->" & vbCrLf
        SOAP_Solicitud = SOAP_Solicitud & $"<ticketBai>{ContenidoBase64}</ticketBai>" & vbCrLf
        SOAP_Solicitud = SOAP_Solicitud & "</ptb:VerificarTicketBaiRequest>" & vbCrLf

        SOAP_Solicitud = SOAP_Solicitud & "</soapenv:Body>" & vbCrLf
        SOAP_Solicitud = SOAP_Solicitud & "</soapenv:Envelope>" & vbCrLf

        Dim Respuesta = ComandoRemoto(SOAP_Solicitud)

        Return Respuesta
    End Function

    Public Function VerificarDesdeXML(ContenidoXML As String) As String
        Dim Payload As String = Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(ContenidoXML))

        Return VerificarDesdeBase64(Payload)
    End Function


    ''' <summary>
    ''' Writes the whole document to a string through an XmlTextWriter, then sends it along the same
    ''' Base64 and SOAP path as VerificarDesdeXML.
    ''' </summary>
    Protected Function VerificarDesdeXML_DOCUMENT(XML_Document As System.Xml.XmlDocument) As String
        Using textWriter As New StringWriter()
            Using xmlTextWriter As New System.Xml.XmlTextWriter(textWriter)
                XML_Document.WriteTo(xmlTextWriter)

                Return VerificarDesdeXML(textWriter.ToString)
            End Using
        End Using
    End Function
End Class
