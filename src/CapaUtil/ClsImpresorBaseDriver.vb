' Draws layout elements with GDI+ onto gPagina, which a subclass must point at the current page's
' Graphics before raising ImprimirPagina. Each element is painted in three layers: a background
' fill over its bounds, then its text, image or barcode, then its border. The class also keeps the
' paper size and the more-pages flag that the document sets after each page.
Option Explicit On

Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Linq
Imports System.Drawing.Imaging

Public MustInherit Class ClsImpresorBaseDriver
    Inherits ClsImpresorBase
    Protected gPagina As System.Drawing.Graphics
    Protected mHayMasPaginas As Boolean

    Protected mAltoPapel As Integer
    Protected mAnchoPapel As Integer = 0
    ''' <summary>
    ''' An AltoPapel of 0 marks continuous paper, whose height is set later through
    ''' EstablecerAlturaDocumento.
    ''' </summary>
    Protected Sub New(ByVal Anchopapel As Integer, ByVal AltoPapel As Integer, ByVal PapelHorizontal As Boolean)
        'el imprimir verá si imprime horizontalmente
        mAnchoPapel = Anchopapel
        mAltoPapel = AltoPapel
        mEsPapelContinuo = AltoPapel = 0
    End Sub
    Public Overrides Sub ImprimirElemento(ByVal Elemento As zIImpresionElementos)
        With Elemento
            Dim bBrush As New SolidBrush(.zColorFondo)
            gPagina.FillRectangle(bBrush, Elemento.zBordes)
            bBrush.Dispose()

            If .zTipoDeControl = zModImpresionDeclaracions.TipoElemento.TEXTO Then
                Dim rText As RectangleF = .zBordes
                ' Keeps text inside the border by shrinking its rectangle by the pen width on
                ' every side.
                If .zPenBorde.Width > 0 Then rText.Inflate(-.zPenBorde.Width, -.zPenBorde.Width)

                If .zTipoMultiline = zModImpresionDeclaracions.enumTipoMultiline.Rft Then
                    ' RTF content that cannot be loaded is replaced by a fixed error text instead
                    ' of failing the page.
                    Dim CMRTF As New TellaNoRTF_Imprimible
                    Try
                        CMRTF.Rtf = .zTexto
                    Catch ex As Exception
                        CMRTF.Text = "#### error rtf ###"
                    End Try
                    CMRTF.PrintElementoImpresion(Me.gPagina, Elemento)
                    CMRTF.Dispose()
                Else
                    Dim sf As New StringFormat
                    ' Single-line text is measured without wrapping, up to a width of 10000, and
                    ' the rectangle is widened to fit but never narrowed, so the text is not
                    ' clipped.
                    If .zTipoMultiline = zModImpresionDeclaracions.enumTipoMultiline.NoMultiLine Then
                        sf.FormatFlags = StringFormatFlags.MeasureTrailingSpaces Or StringFormatFlags.NoWrap
                        sf.Trimming = StringTrimming.None
                        Dim LenCad As SizeF = gPagina.MeasureString(.zTexto, .zFuente, 10000, sf)
                        rText.Width = Math.Max(LenCad.Width, rText.Width)
                    Else
                        ' Multi-line text wraps and trims at word boundaries inside the rectangle.
                        sf.FormatFlags = StringFormatFlags.MeasureTrailingSpaces
                        sf.Trimming = StringTrimming.Word
                    End If
                    sf.LineAlignment = StringAlignment.Near
                    Select Case .zAlineacionTexto
                        Case zModImpresionDeclaracions.enumAlineacionTexto.DERECHA : sf.Alignment = StringAlignment.Far
                        Case zModImpresionDeclaracions.enumAlineacionTexto.CENTRADO : sf.Alignment = StringAlignment.Center
                        Case Else : sf.Alignment = StringAlignment.Near
                    End Select
                    Dim sB As New SolidBrush(.zColorFuente)
                    gPagina.DrawString(.zTexto, .zFuente, sB, rText, sf)
                    sB.Dispose()
                End If

            ElseIf .zTipoDeControl = zModImpresionDeclaracions.TipoElemento.IMAGEN Then
                ' Any failure while loading or drawing the image is swallowed, leaving only the
                ' background fill.
                Try
                    If Not String.IsNullOrEmpty(.zNombreFicheroImagen) Then
                        Dim Bmp As Image

                        Bmp = zClsGraf.bCargarImagen(.zNombreFicheroImagen)
                        If Bmp IsNot Nothing Then
                            gPagina.DrawImage(Bmp, Elemento.zBordes)
                            Bmp.Dispose()
                        End If
                        

                    End If
                Catch ex As Exception
                End Try
            ElseIf .zTipoDeControl = zModImpresionDeclaracions.TipoElemento.CODIGO_BARRAS Then
                Dim abc As New AbcnetDualLib.AbcnetDual With {
                    .SerialNo = "SERIAL-PLACEHOLDER"
                }
                Elemento.zCodBarras.ActualizarControlDesdePropiedades(abc, Elemento)

                Dim bmp1 As Image = abc.Barcode(gPagina)

                ' A barcode error ends the method here, so no border is drawn for that element.
                If abc.ErrorCode > 0 Then
                    abc.Dispose()
                    If bmp1 IsNot Nothing Then bmp1.Dispose()
                    Exit Sub
                Else
                    gPagina.DrawImage(bmp1, .zBordes)

                    abc.Dispose()
                    bmp1.Dispose()
                End If
            End If

            If .zPenBorde.Width > 0 Then
                Dim r As Rectangle = .zBordes
                ' Shrinks the rectangle by half the pen width, rounded up, so the stroke, which is
                ' centred on the rectangle edge, stays inside the bounds. A width of 3 gives
                ' CInt(4)\2 = 2 per side.
                r.Inflate(-CInt(.zPenBorde.Width + 1) \ 2, -CInt(.zPenBorde.Width + 1) \ 2)
                gPagina.DrawRectangle(.zPenBorde, r)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Holds the value the document sets after each page, which subclasses read to decide whether
    ''' to request another page.
    ''' </summary>
    Public Overrides Property HayMasPaginas() As Boolean
        Get
            Return mHayMasPaginas
        End Get
        Set(value As Boolean)
            mHayMasPaginas = value
        End Set
    End Property

    ''' <summary>
    ''' Only continuous paper accepts a new height; fixed paper keeps the size it was built with.
    ''' </summary>
    Public Overrides Sub EstablecerAlturaDocumento(Altura As Integer)
        If mEsPapelContinuo Then
            mAltoPapel = Altura
        End If
    End Sub

End Class
