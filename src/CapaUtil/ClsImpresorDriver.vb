' Prints through a Windows PrintDocument. ImprimirDocumento creates a fresh document and calls
' Print. Its BeginPrint event resets the page index through InicilizarImpresion, and its PrintPage
' event draws one page per call. Every job from every instance runs under one shared lock, so
' prints are done one at a time.
Option Explicit On

Imports System.Drawing.Printing

Public Class ClsImpresorDriver
    Inherits ClsImpresorBaseDriver
    Protected mParametrosImpresora As PrinterSettings
    Private WithEvents mPD As System.Drawing.Printing.PrintDocument


    Private Shared shNumDocumento As Integer = 0
    Private Shared ObjetoBloqueo As New Object

    Private Sub mPD_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles mPD.BeginPrint
        InicilizarImpresion()
    End Sub
    Sub New(ByVal NombreImpresora As String, ByVal szPapel As Size, ByVal PapelHorizontal As Boolean)
        MyBase.New(szPapel.Width, szPapel.Height, PapelHorizontal)

        mPD = New System.Drawing.Printing.PrintDocument()
        mParametrosImpresora = New PrinterSettings()
        mParametrosImpresora.PrinterName = NombreImpresora
    End Sub
    ''' <summary>
    ''' Paper width, height and orientation are taken from the settings' default page settings.
    ''' </summary>
    Sub New(ByVal ParametrosImpresora As PrinterSettings)
        MyBase.New(ParametrosImpresora.DefaultPageSettings.PaperSize.Width,
                   ParametrosImpresora.DefaultPageSettings.PaperSize.Height,
                   ParametrosImpresora.DefaultPageSettings.Landscape)
        mPD = New System.Drawing.Printing.PrintDocument()

        mParametrosImpresora = ParametrosImpresora

    End Sub

    ''' <summary>
    ''' For each page, sets gPagina to that page's Graphics, draws it through ImprimirPagina, and
    ''' keeps printing while the document reports more pages.
    ''' </summary>
    Private Sub PD_PrintPage(ByVal sender As Object,
                        ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles mPD.PrintPage

        gPagina = e.Graphics
        gPagina.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias

        ImprimirPagina()
        e.HasMorePages = HayMasPaginas
    End Sub

    ''' <summary>
    ''' Clears the previous error, then prints with a new PrintDocument and disposes it afterwards.
    ''' Failures are caught and stored as translated text that includes the printer name, rather
    ''' than thrown.
    ''' </summary>
    Public Overrides Sub ImprimirDocumento()
        mCadenaError = ""
        Try
            SyncLock ObjetoBloqueo
                ObtenerDocumentoAImprimir()
                mPD.Print()
                mPD.Dispose()
                mPD = Nothing
            End SyncLock
        Catch ex As System.Drawing.Printing.InvalidPrinterException
            mCadenaError = String.Format(Traducs.Traducs.Traduc(10346), mPD.PrinterSettings.PrinterName)
        Catch ex As Exception
            mCadenaError = String.Format(Traducs.Traducs.Traduc(10348),
                                          mPD.PrinterSettings.PrinterName,
                                          ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Replaces any earlier PrintDocument with a new one bound to the stored settings. The shared
    ''' counter names jobs BDPDRV1 to BDPDRV1000 and wraps back to 1 after 1000. Calling this from
    ''' ImprimirDocumento re-enters the same lock, which Monitor allows on the same thread.
    ''' </summary>
    Public Overrides Function ObtenerDocumentoAImprimir() As PrintDocument
        SyncLock ObjetoBloqueo
            If mPD IsNot Nothing Then
                mPD.Dispose()
                mPD = Nothing
            End If
            mPD = New System.Drawing.Printing.PrintDocument()
            mPD.PrinterSettings = mParametrosImpresora
            mPD.PrintController = New StandardPrintController
            shNumDocumento += 1
            If shNumDocumento > 1000 Then shNumDocumento = 1
            mPD.DocumentName = "BDPDRV" & shNumDocumento.ToString
            Return mPD
        End SyncLock
    End Function
End Class
