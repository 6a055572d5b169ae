' Sends a signed invoice document to a remote verification service and turns the XML reply into a
' list of TicketBaiServiceTest01.Respuesta items. It also serializes TicketBai objects to XML,
' either as a string or as a rewound MemoryStream. Both verification methods follow one path: call
' VerificarDesdeXML, cut out the run of respuesta elements, wrap it in a synthetic root and
' deserialize it through the nested ListaRespuestas class. Failures come back as Spanish message
' strings rather than exceptions, and an empty message means success.
Imports System.IO
Imports ControlFiscal.ticketBai_v1_0

Public Class ClienteTicketBai_v1_0

    ''' <summary>
    ''' Created once in the constructor with a fixed endpoint and reused by both verification
    ''' methods.
    ''' </summary>
    Dim ValidadorCloud As ClienteTicketBai_Base

    ''' <summary>
    ''' Container for the ListaRespuestas wrapper that the verification methods build; the empty
    ''' namespace keeps its elements unqualified.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)>
    Public Class ListaRespuestas
        Private _ListaRespuesta As System.Collections.Generic.List(Of TicketBaiServiceTest01.Respuesta)

        ''' <summary>
        ''' With no wrapper element, each respuesta child of the root becomes one list item.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("respuesta", ElementName:="respuesta")>
        Public Property ListaRespuesta As System.Collections.Generic.List(Of TicketBaiServiceTest01.Respuesta)
            Get
                Return Me._ListaRespuesta
            End Get
            Set
                Me._ListaRespuesta = Value
            End Set
        End Property
    End Class

    Public Sub New()
        ValidadorCloud = New ClienteTicketBai_Base("https://ticketbai.eus/B4PT000MWeb/B4PT")
    End Sub


    ''' <summary>
    ''' Verifica el documento firmado contra los servicios remotos de la Diputación 
    ''' </summary>
    Public Function ValidarInfoFiscal(ResultadoFirma As ResultadoFirma) As String


        Dim ListaRespuesta As New ListaRespuestas

        Dim Respuesta As String = ValidadorCloud.VerificarDesdeXML(ResultadoFirma.DocumentoFirmadoString)

        ' An empty reply counts as a failed call, so no parsing is attempted.
        If Respuesta = "" Then
            Return "ERROR AL INVOCAR LA VALIDACIÓN REMOTA"
        End If

        'Leer el ListaRespuesta
        Try
            ' Keeps everything from the first opening tag to the end of the last closing tag. For
            ' "<x><respuesta>A</respuesta></x>", ini is 3 and fin is 15 + 12 = 27, so Substring(3,
            ' 24) yields "<respuesta>A</respuesta>". If there is no opening tag, ini is -1,
            ' Substring throws, and the catch returns the error text.
            Dim ini As Integer = Respuesta.IndexOf("<respuesta>")
            Dim fin As Integer = Respuesta.LastIndexOf("</respuesta>") + "</respuesta>".Length
            Dim Lista As String = "<ListaRespuestas>" + Respuesta.Substring(ini, fin - ini) + "</ListaRespuestas>"

            Dim reader As TextReader = New StringReader(Lista)
            Dim ser As System.Xml.Serialization.XmlSerializer
            ' The root override must match the wrapper name added above, or deserialization fails.
            ser = New System.Xml.Serialization.XmlSerializer(GetType(ListaRespuestas), New System.Xml.Serialization.XmlRootAttribute("ListaRespuestas"))
            ListaRespuesta = ser.Deserialize(reader)


        Catch ex As Exception
            Return "ERROR AL DESERIALIZAR LA RESPUESTA: " & ex.Message

        End Try


        ' The parsed list is discarded; only success or an error message is reported.
        Return ""
    End Function

    ''' <summary>
    ''' Uses the same parsing as ValidarInfoFiscal but also returns the list. On any failure the
    ''' list is Nothing and the second item holds the message; on success the message is empty.
    ''' </summary>
    Public Function VerificarFacturaTicketBAI(DocumentoFirmado As String) As (List(Of TicketBaiServiceTest01.Respuesta), String)


        Dim ListaRespuesta As New ListaRespuestas

        Dim Respuesta As String = ValidadorCloud.VerificarDesdeXML(DocumentoFirmado)

        If Respuesta = "" Then
            Return (Nothing, "ERROR AL INVOCAR LA VALIDACIÓN REMOTA")
        End If

        'Leer el ListaRespuesta
        Try
            Dim ini As Integer = Respuesta.IndexOf("<respuesta>")
            Dim fin As Integer = Respuesta.LastIndexOf("</respuesta>") + "</respuesta>".Length
            Dim Lista As String = "<ListaRespuestas>" + Respuesta.Substring(ini, fin - ini) + "</ListaRespuestas>"

            Dim reader As TextReader = New StringReader(Lista)
            Dim ser As System.Xml.Serialization.XmlSerializer
            ser = New System.Xml.Serialization.XmlSerializer(GetType(ListaRespuestas), New System.Xml.Serialization.XmlRootAttribute("ListaRespuestas"))
            ListaRespuesta = ser.Deserialize(reader)


        Catch ex As Exception
            Return (Nothing, "ERROR AL DESERIALIZAR LA RESPUESTA: " & ex.Message)

        End Try


        Return (ListaRespuesta.ListaRespuesta, "")

    End Function


    Public Function SerializaEnMemoria(ObjetoTB As TicketBai) As String

        Dim ms As System.IO.MemoryStream = New System.IO.MemoryStream()

        ' Disposing the writer also closes ms, but ToArray still works on a closed MemoryStream,
        ' so the bytes remain readable.
        Using writter As TextWriter = New StreamWriter(ms)

            Dim ser As Xml.Serialization.XmlSerializer
            ser = New System.Xml.Serialization.XmlSerializer(GetType(TicketBai))

            ser.Serialize(writter, ObjetoTB)
            writter.Close()
        End Using


        Return System.Text.Encoding.UTF8.GetString(ms.ToArray())

    End Function

    Public Function SerializaEnMemoryStream(ObjetoTB As TicketBai) As System.IO.MemoryStream

        Dim ms As System.IO.MemoryStream = New System.IO.MemoryStream()

        ' Writes UTF-8 without a byte order mark, uses a 1024-character buffer, and leaves ms
        ' open.
        Using writter As TextWriter = New StreamWriter(ms, New System.Text.UTF8Encoding(False), 1024, True)

            Dim ser As Xml.Serialization.XmlSerializer
            ser = New System.Xml.Serialization.XmlSerializer(GetType(TicketBai))

            ser.Serialize(writter, ObjetoTB)
            ' Disposing the writer leaves ms open, so the returned stream can be read and
            ' seeked.
            writter.Close()
        End Using

        ' Rewound so the caller reads the XML from the start instead of from the end of what was
        ' written.
        ms.Position = 0

        Return ms

    End Function
End Class

Namespace ticketBai_v1_0

    ''' <summary>
    ''' Schema-generated header type in the service's XML namespace, with IDVersionTBAI written as
    ''' an unqualified child element.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),
     Global.System.SerializableAttribute(),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ticketbai.eus")>
    Public Class Cabecera

        Private iDVersionTBAIField As String

        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IDVersionTBAI() As String
            Get
                Return Me.iDVersionTBAIField
            End Get
            Set
                Me.iDVersionTBAIField = Value
            End Set
        End Property
    End Class
End Namespace
