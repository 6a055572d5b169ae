Imports Syncfusion.DocIO.DLS
Imports Syncfusion.Pdf
Imports Syncfusion.DocToPDFConverter
Imports System.IO
Imports System.Text
Imports Traducs.Traducs

''' <summary>
''' Every template in ListaFicheros receives the same DiccionarioSustituciones and the same document
''' attributes.
''' </summary>
Public Class clsGeneradorPDFs

    ''' <summary>
    ''' Clase interna para gestión de los informes en PDF compuestos a través de plantillas Word
    ''' </summary>
    Public Class InfoFichero

        ''' <summary>
        ''' Nombre del fichero de plantilla word, con ruta completa
        ''' </summary>
        Public PlantillaWord As String

        ''' <summary>
        ''' Nombre del fichero pdf de salida, con ruta completa
        ''' </summary>
        Public FicheroPDF As String


        ''' <summary>
        ''' Contenedor de salida tipo Stream.
        ''' </summary>
        Public CanalSalida As System.IO.MemoryStream

        Public Sub New(xPlantillaWord As String, xFicheroPDF As String)
            PlantillaWord = xPlantillaWord
            FicheroPDF = xFicheroPDF
            CanalSalida = Nothing
        End Sub

    End Class

    Private ConversorToPDF As New DocToPDFConverter
    Public ListaFicheros As New List(Of InfoFichero)
    Public DiccionarioSustituciones As New Dictionary(Of String, String)
    Public PDF_DirectorioSalida As String
    Public PDF_FicheroCombinadoSalida As String

    Public PDF_Author As String = ""
    ''' <summary>
    ''' Set once, when the generator is created. Every PDF produced by this instance carries that
    ''' date unless the field is changed.
    ''' </summary>
    Public PDF_CreationDate As Date = Date.Now()
    Public PDF_Creator As String = ""
    Public PDF_Keywords As String = ""
    Public PDF_Subject As String = ""
    Public PDF_Title As String = ""


    ''' <summary>
    ''' Only the first entry of ListaFicheros is converted and its bytes returned. On success sError
    ''' is cleared.
    ''' </summary>
    Public Function GenerarBytesPDFs(ByRef sError As String) As Byte()
        If ListaFicheros.Count = 0 Then
            sError = Traduc(22621)  ' No hay ningún fichero de cuerpo para crear el PDF final.
            Return Nothing
        End If
        Try
            For Each Fichero In ListaFicheros
                sError = ""
                Return _GenerarMemoryStreamPDF(Fichero.PlantillaWord).ToArray
            Next
        Catch ex As Exception
            sError = ex.Message
            Return Nothing
        End Try
        sError = Traduc(22622)
        Return Nothing
    End Function


    ''' <summary>
    ''' Genera los PDFs en memoria y los devuelve en el propio array de InfoFichero que la clase mantiene en CanalSalida
    ''' En caso de que todo haya acabado limpiamente entonces retorna cadena vacio ""
    ''' </summary>
    Public Function GenerarStreamsPDFs() As String
        If ListaFicheros.Count = 0 Then
            Return Traduc(22621)  ' No hay ningún fichero de cuerpo para crear el PDF final.
        End If
        Try
            ' An exception stops the loop. Earlier entries keep their new CanalSalida, later ones
            ' keep their previous value, and the message is returned.
            For Each Fichero In ListaFicheros
                Fichero.CanalSalida = _GenerarMemoryStreamPDF(Fichero.PlantillaWord)
            Next
        Catch ex As Exception
            Return ex.Message
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Genera los PDFs en disco duro, en el directorio indicado por PDF_DirectorioSalida
    ''' </summary>
    ''' <returns>Si todo ha ido bien, devuelve cadena vacia</returns>
    Public Function GenerarFicherosPDFs() As String
        If ListaFicheros.Count = 0 Then
            Return Traduc(22621) ' No hay ningún fichero de cuerpo para crear el PDF final.
        End If
        Try
            For Each Fichero In ListaFicheros
                Dim pdf = _GenerarDocumentoPDF(Fichero.PlantillaWord)
                ' FicheroPDF is treated here as a name inside PDF_DirectorioSalida. For example,
                ' "Out" and "a.pdf" give "Out\a.pdf".
                Try
                    pdf.Save(PDF_DirectorioSalida + "\" + Fichero.FicheroPDF)
                Finally
                    pdf.Close(True)
                End Try
            Next
        Catch ex As Exception
            Return ex.Message
        End Try
        Return ""
    End Function


    Public Function GenerarFicherosPDF_DesdeRecursoRTF(cadenaRecursoRTF As String, pathSalida As String) As String
        Try
            ' The RTF text is loaded from its UTF-8 bytes.
            Dim mstream As New MemoryStream(Encoding.UTF8.GetBytes(cadenaRecursoRTF))
            Dim document As WordDocument = Nothing
            Dim pdf As PdfDocument = Nothing
            Try
                document = New WordDocument(mstream, Syncfusion.DocIO.FormatType.Rtf)
                For Each replaceName As KeyValuePair(Of String, String) In DiccionarioSustituciones
                    ' Matching is case-sensitive and whole-word only, so placeholders in the template
                    ' must match the keys exactly.
                    document.Replace(replaceName.Key, replaceName.Value, True, True)
                Next
                pdf = ConversorToPDF.ConvertToPDF(document)
                _PonerAtributosPDF(pdf)

                pdf.Save(pathSalida)
            Finally
                If pdf IsNot Nothing Then pdf.Close(True)
                If document IsNot Nothing Then document.Close()
                mstream.Dispose()
            End Try
        Catch ex As Exception
            Return ex.Message
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Genera uns sola instancia de PDF compuesto por la unión de todos los ficheros de la lista
    ''' </summary>
    Public Function CombinarEnUnSoloPDF(Optional CanalSalida As System.IO.Stream = Nothing) As String
        ' PDF_FicheroCombinadoSalida must be set even when an output stream is passed.
        If PDF_FicheroCombinadoSalida Is Nothing Then
            Return Traduc(22621) ' No hay ningún fichero de cuerpo para crear el PDF final.
        End If

        Dim msPDFs As New List(Of System.IO.MemoryStream)
        Dim pdf As New PdfDocument
        Try
            For Each Fichero In ListaFicheros
                msPDFs.Add(_GenerarMemoryStreamPDF(Fichero.PlantillaWord))
            Next
            ' Pages are merged in ListaFicheros order. Attributes are applied to the merged
            ' document, not just to the sources.
            PdfDocumentBase.Merge(pdf, msPDFs.ToArray)
            _PonerAtributosPDF(pdf)

            If CanalSalida Is Nothing Then
                'Salida con nombre de fichero
                pdf.Save(PDF_FicheroCombinadoSalida)
            Else
                'Salida a través de stream externo
                pdf.Save(CanalSalida)
            End If

        Catch ex As Exception
            Return ex.Message
        Finally
            ' Runs on both success and failure, so the merged document is always closed.
            pdf.Close(True)
        End Try

        Return ""
    End Function


    ''' <summary>
    ''' Carga el fichero Word, sustituye las sustituciones que haya en DiccionarioSustituciones, ejecuta la conversión a PDF y
    ''' lo devuelve en un MemoryStream.
    ''' </summary>
    Private Function _GenerarMemoryStreamPDF(sWord As String) As MemoryStream
        Dim CanalSalida As New System.IO.MemoryStream

        Dim document As New WordDocument(sWord)
        For Each replaceName As KeyValuePair(Of String, String) In DiccionarioSustituciones
            document.Replace(replaceName.Key, replaceName.Value, True, True)
        Next
        Dim pdf = ConversorToPDF.ConvertToPDF(document)
        _PonerAtributosPDF(pdf)

        document.Close()
        pdf.Save(CanalSalida)
        pdf.Close(True)
        Return CanalSalida
    End Function

    ''' <summary>
    ''' Carga el fichero Word, sustituye las sustituciones que haya en DiccionarioSustituciones, ejecuta la conversión a PDF y
    ''' devuelve el documento PDF.
    ''' </summary>
    Private Function _GenerarDocumentoPDF(sWord As String) As PdfDocument
        ' The caller owns the returned PdfDocument and must close it after saving.
        Dim document As New WordDocument(sWord)
        For Each replaceName As KeyValuePair(Of String, String) In DiccionarioSustituciones
            document.Replace(replaceName.Key, replaceName.Value, True, True)
        Next
        Dim pdf = ConversorToPDF.ConvertToPDF(document)
        _PonerAtributosPDF(pdf)
        document.Close()
        Return pdf
    End Function

    Private Sub _PonerAtributosPDF(PdfDoc As PdfDocument)
        PdfDoc.DocumentInformation.Author = PDF_Author
        PdfDoc.DocumentInformation.CreationDate = PDF_CreationDate
        PdfDoc.DocumentInformation.Creator = PDF_Creator
        PdfDoc.DocumentInformation.Keywords = PDF_Keywords
        PdfDoc.DocumentInformation.Subject = PDF_Subject
        PdfDoc.DocumentInformation.Title = PDF_Title
    End Sub


End Class
