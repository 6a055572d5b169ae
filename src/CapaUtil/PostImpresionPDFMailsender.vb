' Emails a PDF document as an attachment to a message built from an HTML template. StreamConvert
' saves the PDF into a memory stream, closes the document and rewinds the stream so the attachment
' is read from its start. StreamSend builds the message from the sender, the recipients and the
' rendered template, attaches the stream and sends it through the given SMTP client.
Imports System.Net.Mail
Imports System.IO

Public Class PostImpresionPDFMailsender
    Inherits PostImpresionBaseSender(Of Syncfusion.Pdf.PdfDocument)

    Public ReadOnly Property MailPDFNombreAdjunto As String
    Public ReadOnly Property MailPDFCliente As SmtpClient

    Private ReadOnly mDrDatosPlantilla As DataRow
    Private ReadOnly mDireccionDestino As MailAddressCollection
    Private ReadOnly mDireccionOrigen As MailAddress
    Private ReadOnly mPlantilla As ClsDisenyosEmailHtml
    ''' <summary>
    ''' Crea un adaptador de envio de Mails de PDF
    ''' </summary>
    ''' <remarks>
    ''' El formato adjunto siempre sera PDF
    ''' </remarks>
    Sub New(Plantilla As ClsDisenyosEmailHtml, drDatosPlantilla As DataRow, ClientMailsender As SmtpClient, MailDestino As MailAddressCollection, MailOrigen As MailAddress)

        mPlantilla = Plantilla
        _MailPDFCliente = ClientMailsender
        mDireccionDestino = MailDestino
        mDireccionOrigen = MailOrigen
        mDrDatosPlantilla = drDatosPlantilla

    End Sub

    Public Overrides Function StreamConvert(objEnvio As Syncfusion.Pdf.PdfDocument) As MemoryStream
        Dim stResultado As New MemoryStream


        objEnvio.Save(stResultado)
        ' True closes the document completely and releases its resources, so the same PdfDocument
        ' cannot be used again after conversion.
        objEnvio.Close(True)
        stResultado.Position = 0

        Return stResultado

    End Function

    Public Overrides Function StreamSend(st As System.IO.MemoryStream, DescripcionEnvio As String) As String


        Dim elMail As MailMessage = GeneraMailParaEnvio()

        elMail.Attachments.Add(New Attachment(st, Me.MailPDFNombreAdjunto, "application/pdf"))

        Try
            Me.MailPDFCliente.Send(elMail)
        Finally
            ' Disposing the message also disposes its attachment and the PDF stream inside it,
            ' whether or not Send succeeded.
            elMail.Dispose()
        End Try

        Return ""

    End Function

    Private Function GeneraMailParaEnvio() As MailMessage

        Dim mail As New MailMessage

        Try
            mail.From = mDireccionOrigen

            For Each direccionDestino In mDireccionDestino
                mail.To.Add(direccionDestino)
            Next

            ' Renderizar must run before the subject and body are read, because they come from the
            ' template's rendered properties.
            mPlantilla.Renderizar(mDrDatosPlantilla)

            mail.Subject = mPlantilla.AsuntoRenderizado
            mail.Body = mPlantilla.MensajeRenderizado
            mail.IsBodyHtml = True
            Return mail

        Catch ex As SmtpFailedRecipientException
            mail.Dispose()
            Return Nothing
        Catch ex As Exception
            mail.Dispose()
            Throw
        End Try
        Return Nothing
    End Function

End Class
