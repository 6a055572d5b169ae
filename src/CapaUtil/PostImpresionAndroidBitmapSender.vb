' Sends a rendered image to a matrix printer managed through Android. StreamConvert encodes the
' image as PNG inside a ProtoImpresion of type BMP and serializes it with a Base128 length prefix.
' StreamSend passes that stream to the printer that HAL_SelectorPrnMatrix returns for the stored
' host address.
Imports System.Drawing.Imaging
Imports System.IO
Imports ProtoBuf
Imports Perifericos

Public Class PostImpresionAndroidBitmapSender
    Inherits PostImpresionBaseSender(Of Image)
    Private mHostAddress As String
    Sub New(hostAddress As String)
        MyBase.New()
        mHostAddress = hostAddress
    End Sub

    Public Overrides Function StreamConvert(objEnvio As Image) As MemoryStream
        Dim protobj As New ProtoImpresion
        Dim mst As New MemoryStream
        objEnvio.Save(mst, ImageFormat.Png)

        protobj.Tipo = ProtoImpresion.enumTipoImpresion.BMP
        protobj.datos_impresion.Add(mst.ToArray())

        Dim mstTOSend As New MemoryStream
        ' The varint length prefix lets the receiver read exactly one message from the stream.
        Serializer.SerializeWithLengthPrefix(mstTOSend, protobj, PrefixStyle.Base128)

        Return mstTOSend
    End Function

    Public Overrides Function StreamSend(st As MemoryStream, DescripcionEnvio As String) As String

        Dim printer As HAL_PrnMatrix_AndroidImpl
        printer = HAL_SelectorPrnMatrix.dameGestorPrinter.GetImpresora("", mHostAddress)
        printer.NotificarImpresionPorDriver(st)

        ' Always returns an empty string.
        Return ""

    End Function
End Class
