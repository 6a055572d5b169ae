Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Public Class ClsImpresorDriverBMP : Inherits ClsImpresorBaseDriver
    Protected ReadOnly PostImpSender As PostImpresionBaseSender(Of Image)
    Private ReadOnly FactorConversion As Single

    ' Indica si el generador ya esta trabajando y hay que esperar
    Private Shared ReadOnly ObjetoBloqueo As New Object

    '''' <summary>
    ''' Definir un papel de tamaño fijo
    '''' </summary>
    Public Sub New(szPapel As Size, postSender As PostImpresionBaseSender(Of Image), factorConversion As Single)
        ' Landscape only when the width exceeds the height.
        MyBase.New(szPapel.Width, szPapel.Height, szPapel.Width > szPapel.Height)
        PostImpSender = postSender
        Me.FactorConversion = factorConversion
    End Sub


    Public Overrides Sub ImprimirDocumento()

        ' With no paper height, no pages are produced.
        If mAltoPapel < 1 Then Return
        ' Shared lock, so only one document is rendered to images at a time.
        SyncLock ObjetoBloqueo
            mCadenaError = ""
            Me.InicilizarImpresion()
            Dim listapaginas As New List(Of Image)
            Do
                Dim imgPagina As Image = zImprimirPaginaGrafica()
                If imgPagina IsNot Nothing Then ' Puede ser nothing cuando hayan paginas en blanco
                    listapaginas.Add(imgPagina)
                End If
            Loop While Me.HayMasPaginas
            Me.DespuesDeGenerarDocumento(listapaginas)
        End SyncLock
    End Sub
    ''' <summary>
    ''' Envía cada una de las páginas generadas como imagen y las libera
    ''' </summary>
    Public Sub DespuesDeGenerarDocumento(listapaginas As List(Of Image)) ' aqui pasan a imágenes
        For Each Pagina In listapaginas
            Try
                ' Sender errors are concatenated. Each page is disposed after its send,
                ' whether or not the send succeeded.
                mCadenaError &= PostImpSender.Enviar(Pagina, "")
            Catch ex As Exception
                ' No ha habido excepciones, las controle en la llamada para no darle veces y que al usuario se le muestre 1 vez
            End Try
            Pagina.Dispose()
        Next
        listapaginas.Clear()
    End Sub

    Private Function zImprimirPaginaGrafica() As Bitmap

        ' Paper units times FactorConversion give pixels. For example, 210 x 297 with a factor
        ' of 4 gives 840 x 1188. The scale below lets elements keep drawing in paper units.
        Dim imagen As New Bitmap((CInt(mAnchoPapel * Me.FactorConversion)), CInt(mAltoPapel * Me.FactorConversion), Imaging.PixelFormat.Format24bppRgb)
        gPagina = Graphics.FromImage(imagen)

        gPagina.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias
        ' A new bitmap starts black, so it is painted white first.
        gPagina.FillRectangle(Brushes.White, 0, 0, imagen.Width, imagen.Height)

        gPagina.ScaleTransform(Me.FactorConversion, Me.FactorConversion)

        ImprimirPagina()
        gPagina.Dispose()
        Return imagen
    End Function


End Class
