' Base for print senders: Enviar runs the subclass's StreamConvert and passes the stream and the
' description to its StreamSend, returning that call's string.
Imports System.IO

Public MustInherit Class PostImpresionBaseSender(Of T)
    Public MustOverride Function StreamConvert(objEnvio As T) As MemoryStream
    Public MustOverride Function StreamSend(st As MemoryStream, DescripcionEnvio As String) As String
    Public Function Enviar(objenvio As T, descripcionObjEnviado As String) As String
        Dim mst = StreamConvert(objenvio)

        Return StreamSend(mst, descripcionObjEnviado)
    End Function

End Class
