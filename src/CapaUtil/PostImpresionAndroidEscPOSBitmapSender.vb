' Turns an image into ESC/POS bit-image bands for a matrix printer managed through Android.
' StreamConvert packs an init and 24-dot line spacing, then one band for every 24 pixel rows from
' WriteBytesFromPixels, then line spacing 30. Each of these is its own entry of a ProtoImpresion,
' serialized with a Base128 length prefix. StreamSend passes the stream to the printer found for
' the host address and returns an empty string.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports ProtoBuf
Imports Perifericos

Public Class PostImpresionAndroidEscPOSBitmapSender
    Inherits PostImpresionBaseSender(Of Image)
    Private mHostAddress As String

    Sub New(hostAddress As String, withdestino As Integer)
        MyBase.New()
        mHostAddress = hostAddress
    End Sub
    ''' <summary>
    ''' Convierte fragmentos de imagen de 8x(8*WidthBytes) pixeles a secuencias de bytes
    ''' capaces de ser impresos por una impresora ESC/POS
    ''' </summary>
    ''' <param name="bmp"></param>
    ''' <param name="linea">Número de linea de pixels (orden de 8px en altura)</param>
    ''' <param name="bytesXlinea"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function WriteBytesFromPixels(bmp As Bitmap, linea As Integer, bytesXlinea As Integer) As MemoryStream
        ' Each pixel column gives bytesXlinea bytes, and each byte holds 8 vertical pixels with
        ' the top pixel in the high bit. A pixel is dark when 0.3R+0.59G+0.11B is below 127: pure
        ' red (255,0,0) gives 77 and prints, while gray (128,128,128) gives 128 and does not.
        Dim umbral = 127
        ' Band l starts at row l*8*bytesXlinea, so with 3 bytes per column band 2 covers rows 48
        ' to 71; rows below the image stay white.
        Dim lineaInicio = linea * (8 * bytesXlinea)
        Dim bmpwB = BitConverter.GetBytes(bmp.Width)
        Dim mst = New MemoryStream(bmp.Width * bytesXlinea)
        ' // Inicializar memoria
        mst.WriteByte(&H1B)
        mst.WriteByte(&H2A) 'Print raster bit image
        mst.WriteByte(&H21)
        ' // Definir cabecera
        mst.WriteByte(bmpwB(0))
        mst.WriteByte(bmpwB(1))
        Dim esBlanco = True
        For x = 0 To bmp.Width - 1
            For k = 0 To bytesXlinea - 1
                Dim slice = 0
                For b = 0 To 7
                    Dim y = lineaInicio + k * 8 + b
                    'Si se excede el limite inferior.
                    If y < bmp.Height Then
                        Dim myPixel = bmp.GetPixel(x, y)
                        Dim gray = CInt(myPixel.R * 0.3 + myPixel.G * 0.59 + myPixel.B * 0.11)
                        If (gray < umbral) Then
                            slice = slice Or CInt(&H80 >> b)
                            esBlanco = False
                        End If
                    End If
                Next
                mst.WriteByte(CType(slice, Byte))
            Next
        Next
        ' A band with no dark pixel is reduced to an empty stream, so only its line feed is sent.
        If esBlanco Then
            mst.Dispose() 'AL SER UNA TIRA BLANCA, NOS DESAHOOGAMOS PARA LIBERAR LA MEMORIA.
            mst = New MemoryStream()
        End If
        mst.WriteByte(&HA)
        Return mst
    End Function

    Public Overrides Function StreamConvert(objEnvio As Image) As MemoryStream
        Dim protomsg As New ProtoImpresion

        Dim bmp As Bitmap = CType(objEnvio, Bitmap)

        Using iniccoms As New MemoryStream


            protomsg.Tipo = ProtoImpresion.enumTipoImpresion.ImagenEnMatricial

            'INICIALIZAR LA POSICION?? inicializar interlineado 24
            iniccoms.WriteByte(27)
            iniccoms.WriteByte(64)

            iniccoms.WriteByte(27)
            iniccoms.WriteByte(51)
            iniccoms.WriteByte(24)

            protomsg.datos_impresion.Add(iniccoms.ToArray)
        End Using


        ' Integer division together with the inclusive loop adds one more band: a 50-row image
        ' gives bands 0 to 2, with rows 48 and 49 in the last, and a 48-row image ends with a
        ' white band that sends only a line feed.
        Dim nLineasTotal As Integer = bmp.Height \ 24

        For l = 0 To nLineasTotal
            ' Each band stream is disposed once its bytes have been copied into the message.
            Using slices = WriteBytesFromPixels(bmp, l, 3)

                protomsg.datos_impresion.Add(slices.ToArray)
            End Using
        Next

        Dim interligadoNormal As New MemoryStream
        interligadoNormal.WriteByte(27)
        interligadoNormal.WriteByte(51)
        interligadoNormal.WriteByte(30)
        protomsg.datos_impresion.Add(interligadoNormal.ToArray)

        Dim mstTOSend As New MemoryStream
        Serializer.SerializeWithLengthPrefix(mstTOSend, protomsg, PrefixStyle.Base128)
        Return mstTOSend
    End Function

    Public Overrides Function StreamSend(st As MemoryStream, descripcionEnvio As String) As String
        Dim printer As HAL_PrnMatrix_AndroidImpl
        printer = HAL_SelectorPrnMatrix.dameGestorPrinter.GetImpresora("", mHostAddress)
        printer.NotificarImpresionPorDriver(st)

        Return ""

    End Function


End Class
