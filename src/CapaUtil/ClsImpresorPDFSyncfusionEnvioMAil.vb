' Mails the generated PDF as an attachment instead of saving it to disk. ImprimirDocumento first
' builds the mail message from the printer configuration and stops with a translated error if that
' fails, so no PDF is generated. Otherwise the base class creates the PDF under its lock and calls
' the override below, which saves it to memory, closes the document and sends the mail.
Imports System.IO
Imports System.Net.Mail
Imports Syncfusion.Pdf

Public Class ClsImpresorPDFSyncfusionEnvioMAil : Inherits ClsImpresorPDFSyncfusion
    Private mConfigImpresora As zClsImpresion.ConfiguracionImpresora
    Private mMailMsg As MailMessage


    Public Sub New(param As zClsImpresion.ConfiguracionImpresora, AnchuraPapel As Integer, AlturaPapel As Integer)
        MyBase.New(param.MailPDFNombreAdjunto, AnchuraPapel, AlturaPapel, Nothing, param.InfoFirma)
        mConfigImpresora = param
    End Sub
    Public Overrides Sub ImprimirDocumento()
        Try
            mMailMsg = mConfigImpresora.GeneraMailParaEnvio()
            If mMailMsg Is Nothing Then
                mCadenaError = Traducs.Traducs.Traduc(20368)
                Return
            End If
        Catch ex As Exception
            mCadenaError = Traducs.Traducs.Traduc(20368)
            Return
        End Try
        MyBase.ImprimirDocumento()
    End Sub
    Public Overrides Sub DespueDeGenerarDocumento(DocumentoPdfGenerado As PdfDocument)
        Try
            Dim ms As New MemoryStream()

            DocumentoPdfGenerado.Save(ms)
            ' The document is closed here because this override replaces the base method, whose
            ' Finally block would otherwise close it.
            DocumentoPdfGenerado.Close(True)
            ms.Position = 0

            mMailMsg.Attachments.Add(New Attachment(ms, mNombreFicheroDestino, "application/pdf"))

            mConfigImpresora.MailPDFCliente.Send(mMailMsg)
        Catch ex As SmtpFailedRecipientException
            mCadenaError = String.Format(Traducs.Traducs.Traduc(20369), ex.Message)
        Catch ex As Exception
            mCadenaError = String.Format(Traducs.Traducs.Traduc(20370), ex.Message)
        Finally
            If mMailMsg IsNot Nothing Then mMailMsg.Dispose()
        End Try
    End Sub
End Class
