Imports System.Collections.Concurrent
Imports System.IO
Imports System.Text
Imports System.Xml

Public Class UtilsXML

    Private Shared ReadOnly cacheSerializadores As New ConcurrentDictionary(Of Type, Xml.Serialization.XmlSerializer)()

    Private Shared Function ObtenerSerializador(tipo As Type) As Xml.Serialization.XmlSerializer
        Return cacheSerializadores.GetOrAdd(tipo, Function(t) New Xml.Serialization.XmlSerializer(t, t.GetNestedTypes()))
    End Function

#Region "Serialización o exportación XML"

    ''' <summary>
    ''' Serializa un XmlDocument en un String y lo devuelve.
    ''' </summary>
    Public Shared Function SerializaXML_ToString(XML_Document As XmlDocument) As String

        'Inicializamos las variables para conversión XML a String
        Using stringWriter As New StringWriter()
            ' The XmlTextWriter keeps its default formatting, so the string has no indentation or
            ' line breaks between elements.
            Using xmlWriter = New XmlTextWriter(stringWriter)
                ' Utliza el XmlTextWriter para realizar la serialización del documento
                XML_Document.WriteTo(xmlWriter)

                'Devuelve la cadena que ha rellenado el StringWriter
                Return stringWriter.ToString()
            End Using
        End Using

    End Function


    ''' <summary>
    ''' Serializa un objeto a XML en String
    ''' </summary>
    Public Shared Function SerializaObjeto_ToXmlString(Of T)(objeto As T) As String

        ' Creamos un XMLSerializador sobre el objeto que queremos serializar
        ' cualquier tipo puede ser sustituido por el utilizado en este momento
        Dim xmlSerializer As Xml.Serialization.XmlSerializer = ObtenerSerializador(objeto.GetType)

        ' Nuestro Writer que permitirá la conversión del objeto a un string formateado XML
        Using writer As New StringWriter()
            ' The serializer is built from the runtime type of objeto, not from T, and gets its
            ' nested types as extra known types. That lets members typed as a base class hold a
            ' nested derived class. objeto must not be Nothing, because GetType would throw before
            ' anything is written. Writing to a StringWriter makes the XML declaration report
            ' utf-16, whatever encoding the string is later saved in.
            xmlSerializer.Serialize(writer, objeto)
            Return writer.ToString()
        End Using

    End Function


    ''' <summary>
    ''' Serializa un objeto genérico en un documento XML
    ''' </summary>
    Public Shared Function SerializaObjeto_ToXmlDocument(Of T)(objeto As T) As (XMLcreated As XmlDocument, ErrorMessage As String)
        ' Failures are not thrown. The caller gets Nothing and the exception message; on success
        ' the message is empty.
        Try
            Using canalRAM As New MemoryStream()
                ' The bytes are UTF-8, which matches the encoding the serializer writes in the
                ' declaration through this writer.
                Using xmlWriter As New XmlTextWriter(canalRAM, Encoding.UTF8)

                    ' Creamos un XMLSerializador sobre el objeto que queremos serializar
                    ' cualquier tipo puede ser sustituido por el utilizado en este momento
                    Dim xmlSerializer As Xml.Serialization.XmlSerializer = ObtenerSerializador(objeto.GetType)
                    xmlSerializer.Serialize(xmlWriter, objeto)

                    ' The stream is rewound before loading. CanalMemoriaToXmlDocument rewinds
                    ' again, so this step is not relied on.
                    canalRAM.Position = 0
                    ' The document is fully loaded before the Using blocks dispose the writer and
                    ' stream, so the result does not depend on them.
                    Return (CanalMemoriaToXmlDocument(canalRAM), "")

                End Using
            End Using

        Catch ex As Exception
            Return (Nothing, ex.Message)
        End Try

    End Function


    ''' <summary>
    ''' Convierte un canal de información en memoria en un String
    ''' Método adhoc
    ''' </summary>
    Public Shared Function CanalMemoriaToString(ByVal canal As MemoryStream) As String

        ' Reading always starts at the beginning, whatever position the caller left the stream at.
        canal.Position = 0

        ' leaveOpen is True, so disposing the reader leaves the caller's stream usable. Byte-order
        ' detection is off, so the content is always decoded as UTF-8.
        Using sReader As New StreamReader(canal, Encoding.UTF8, False, 5000, True)
            Return sReader.ReadToEnd()
        End Using

    End Function


    ''' <summary>
    ''' Convierte un canal de información en memoria en un objeto XMLdocument
    ''' Método Adhoc
    ''' </summary>
    Public Shared Function CanalMemoriaToXmlDocument(ByVal canal As MemoryStream) As XmlDocument
        Dim xmlDoc As New XmlDocument
        ' Insignificant whitespace is dropped, so indentation in the source does not become
        ' whitespace nodes in the loaded document.
        Dim settings As New XmlReaderSettings With {
            .IgnoreWhitespace = True
        }
        canal.Position = 0
        ' The reader does not close the stream, so the caller still owns and disposes it.
        Using xmlReader As XmlReader = XmlReader.Create(canal, settings)
            xmlDoc.Load(xmlReader)
        End Using
        Return xmlDoc
    End Function

#End Region

#Region "Búsquedas en XML"

    ''' <summary>
    ''' Recupera el trozo de XML comprendido entre <NombreCampo></NombreCampo> y devuelve
    ''' el valor existente.
    ''' </summary>
    ''' <param name="DocXML">XML contenido de la factura</param>
    ''' <param name="NombreCampo">Nombre del campo XML cuyo valor se quiere obtener</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ExtraerValorCampo(ByVal DocXML As String, ByVal NombreCampo As String, Optional ByRef PosicionInicial As Integer = 0) As String

        ' This is a plain text search, not XML parsing. The opening tag must appear exactly as
        ' <NombreCampo>, so a tag with attributes, a namespace prefix or inner whitespace is not
        ' found. The value comes back raw, with entities undecoded. When either tag is missing the
        ' result is Nothing and PosicionInicial is unchanged.
        Dim CampoInic, CampoFin As String
        Dim InicioTrozo, LongTrozo As Integer

        CampoInic = $"<{NombreCampo}>"
        CampoFin = $"</{NombreCampo}>"

        'Buscamos si se encuentra el campo a la partir de la posición inicial indicada
        InicioTrozo = DocXML.IndexOf(CampoInic, PosicionInicial)

        'Si no se ha encontrado, devolvemos nothing
        If InicioTrozo < 0 Then Return Nothing

        ' Skipping the opening tag makes the substring start at the value, and the search for the
        ' closing tag start after it.
        InicioTrozo += CampoInic.Length

        'Ahora buscamos el <FIN campo>
        LongTrozo = DocXML.IndexOf(CampoFin, InicioTrozo)

        'Si no se ha encontrado devolvemos Nothing
        If LongTrozo < 0 Then Return Nothing

        'Actualizamos la nueva posición inicial desde la que buscar
        PosicionInicial = LongTrozo + CampoFin.Length

        ' Example: for "<a><b>1</b><b>2</b></a>" and "b" from position 0, this returns "1" and
        ' moves PosicionInicial to 11. The next call then returns "2".
        Return DocXML.Substring(InicioTrozo, LongTrozo - InicioTrozo)

    End Function


    ''' <summary>
    ''' Lee una factura XML desde el path
    ''' </summary>
    ''' <param name="PathXML"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function LeerXmlDePath(ByVal PathXML As String) As XmlDocument

        Dim xmlDoc As New XmlDocument

        ' Any failure, such as a missing file or malformed XML, returns Nothing and the exception
        ' is discarded.
        Try
            ' Cargue el archivo XML desde el disco.
            xmlDoc.Load(PathXML)

            Return xmlDoc

        Catch e As Exception
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Busca en todo el documento XML los valores asociados a un nodo xml y lo devuelve
    ''' Cuidado con esta función, pues puede devolver un valor erróneo si existen nodos
    ''' con la misma denominación, como veremos, en árboles xml distintos.
    ''' </summary>
    ''' <param name="XmlDoc"></param>
    ''' <param name="CadenaBusqueda"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function BuscarPrimerNodoXml(ByVal XmlDoc As XmlDocument, ByVal CadenaBusqueda As String) As XmlNode

        ' Crea una lista de nodos.
        Dim xmlnodeList As XmlNodeList = XmlDoc.GetElementsByTagName(CadenaBusqueda)
        ' GetElementsByTagName matches at any depth, so this returns the first match in document
        ' order. When there is no match the loop is skipped and the result is Nothing.
        For Each xmlNodoHallado As XmlNode In xmlnodeList
            Return xmlNodoHallado
        Next
        Return Nothing

    End Function

    ''' <summary>
    ''' Busca en todo el documento XML los valores asociados a un nodo xml y lo devuelve
    ''' Cuidado con esta función, pues puede devolver un valor erróneo si existen nodos
    ''' con la misma denominación, como veremos, en árboles xml distintos.
    ''' </summary>
    ''' <param name="XmlDoc"></param>
    ''' <param name="CadenaBusqueda">nombre del nodo buscado</param>
    ''' <returns></returns>
    ''' <remarks>Utiliza la anterior BuscarPrimerNodoXml</remarks>
    Public Shared Function BuscarPrimerValorNodoXml(ByVal XmlDoc As XmlDocument, ByVal CadenaBusqueda As String) As String

        Dim Doc As XmlNode = BuscarPrimerNodoXml(XmlDoc, CadenaBusqueda)
        ' A missing node and an empty node both give an empty string. InnerText joins the text of
        ' all descendants.
        If Doc Is Nothing Then
            Return ""
        Else
            Return Doc.InnerText
        End If

    End Function


#End Region 'Métodos Utilizados para búsquedas en XML


End Class
