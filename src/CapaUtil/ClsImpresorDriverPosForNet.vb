Option Explicit On

''' <summary>
''' Renders each page to a bitmap as wide as the receipt printer in pixels and sends it as a
''' graphic.
''' </summary>
Public Class ClsImpresorDriverPosForNet
    Inherits ClsImpresorBaseDriver

    Protected mImagen As System.Drawing.Bitmap
    Protected mImpresora As Perifericos.HAL_ImpresoraPosForNet
    Protected mConversorGrafico As Double
    Protected mAnchoMax As Integer
    Private Shared ObjetoBloqueo As New Object
    Public Sub New(ByVal IPFN As Perifericos.HAL_ImpresoraPosForNet, ByVal szPapel As Size, ByVal PapelHorizontal As Boolean)
        MyBase.New(szPapel.Width, szPapel.Height, PapelHorizontal)
        mImpresora = IPFN
        mAnchoMax = mImpresora.AnchoEnPixeles()
        ' mConversorGrafico scales document units up to printer pixels, never down. Paper 280 wide
        ' on a 560-pixel printer gives 2; wider paper gives 1. When AnchoEnPixeles is not positive
        ' the factor stays 0 and zImprimirPaginaGrafica draws nothing.
        If mAnchoMax > 0 Then
            If mAnchoPapel < mAnchoMax Then
                'Con mConversorGrafico buscaré en el origen (Nuestro documento, papel de nxn) el tamaño equivalente(formato puntos)
                mConversorGrafico = mAnchoMax / mAnchoPapel
            Else
                mConversorGrafico = 1
            End If
        End If


    End Sub
    Public Overrides Sub ImprimirDocumento()
        SyncLock ObjetoBloqueo
            Dim npag As Integer = 1
            mCadenaError = ""
            InicilizarImpresion()
            ' At least one page is always printed. HayMasPaginas is set by the document's handler
            ' during each page.
            Do
                zImprimirPaginaGrafica(npag)
                npag += 1
            Loop While HayMasPaginas
        End SyncLock

    End Sub
    Private Sub zImprimirPaginaGrafica(ByVal nPag As Integer)
        
        Dim ancho As Integer = mAnchoMax
        ' Height in pixels is the paper height times the factor, converted to Integer; 400 × 2
        ' gives 800. For continuous paper, mAltoPapel is the content height set earlier.
        Dim Alto As Integer = mAltoPapel * mConversorGrafico
        If ancho > 0 AndAlso Alto > 0 Then
            mImagen = New Drawing.Bitmap(ancho, Alto, Imaging.PixelFormat.Format24bppRgb)
            gPagina = Drawing.Graphics.FromImage(mImagen)
            Try
                gPagina.TextRenderingHint = Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
                'Parece ser que el objeto gpagina cuando se crea desde una imagen, arranca con color transparente,
                'rellenamos con blanco para lograr fondo blanco
                gPagina.FillRectangle(Drawing.Brushes.White, 0, 0, mImagen.Width, mImagen.Height)
                ImprimirPagina()
                ' The Graphics and bitmap are released only after the printer call has finished.
                mImpresora.ImprimirPaginaGrafica(mImagen, True, True)
            Finally
                gPagina.Dispose()
                mImagen.Dispose()
            End Try

        End If
    End Sub

    Public Overrides Sub ImprimirElemento(ByVal Elemento As zIImpresionElementos)
        'Guardar los valores originales del elemento
        Dim Borde As Drawing.Rectangle = Elemento.zBordes
        Dim Font As Drawing.Font = Elemento.zFuente
        'Convertir el tamaño del elemento
        If mConversorGrafico <> 1 Then

            ' Bounds and font are scaled in place on the element. Example: 10,20 sized 100×30 at
            ' factor 2 becomes 20,40 sized 200×60.
            With Elemento.zBordes
                Elemento.zBordes = Drawing.Rectangle.FromLTRB(.Left * mConversorGrafico,
                                                    .Top * mConversorGrafico,
                                                    .Right * mConversorGrafico,
                                                    .Bottom * mConversorGrafico)
            End With
            If Elemento.zFuente IsNot Nothing Then
                With Font
                    Elemento.zFuente = New System.Drawing.Font(.FontFamily, .Size * mConversorGrafico, .Style, .Unit)
                End With
            End If

        End If
        'Llamar a ImprimirElemento normal
        MyBase.ImprimirElemento(Elemento)
        'Reestablecer valores
        If mConversorGrafico <> 1 Then
            ' The same element is drawn again for every copy and page run, so without this restore
            ' it would be scaled once more each time.
            Elemento.zBordes = Borde
            Elemento.zFuente = Font
        End If
    End Sub
End Class
