' Drives a receipt printer through a POS for .NET PosPrinter, either sending the job text as it is
' or, in bitmap mode, drawing it into a picture and printing that. Only the two subclasses here
' switch bitmap mode on, and their constructors then call ActualizarParametrosImpresora, which
' picks a Courier New pixel size at which Ancho_Caracteres characters fill AnchoEnPixeles and
' works out a centring margin. After that, Imprimir renders the text with zImprimirTextoBMP and
' hands the picture to ImprimirPaginaGrafica, which prints it, feeds and cuts. Printing, purging
' and font replacement serialize on mObjetoBloqueoImpresion. Most device errors only go to Add,
' and Imprimir returns 0 whatever happens.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Text
Imports Microsoft.PointOfService
Imports Perifericos.zLogPerifericos


Public Class HAL_ImpresoraPosForNet
    Inherits HAL_PrnMatrix

    ''' <summary>
    ''' The constructor opens, claims and enables this device, and every other member assumes that
    ''' succeeded.
    ''' </summary>
    Protected mPosPrinter As PosPrinter
    ''' <summary>
    ''' The number of characters per line that the font is fitted to; it comes from the
    ''' Ancho_Caracteres column, or is 35 when that is missing or not positive.
    ''' </summary>
    Protected mAncho_Caracteres As Integer
    ''' <summary>
    ''' Rebuilt by ActualizarParametrosImpresora and disposed when replaced; it stays Nothing unless
    ''' bitmap mode is on, so zImprimirTextoBMP needs that call to have run.
    ''' </summary>
    Protected mFuente As Font
    ''' <summary>
    ''' Every zMedirTexto call uses this format, and it is created only in the bitmap setup, so
    ''' measuring before that setup has nothing to work with.
    ''' </summary>
    Protected mFormatoStr As StringFormat
    Protected mPincel As SolidBrush
    ''' <summary>
    ''' False by default; only the subclass constructors set it True, after the base constructor has
    ''' run and before ActualizarParametrosImpresora.
    ''' </summary>
    Protected mImpresoraBMP As Boolean
    ''' <summary>
    ''' The left x offset for drawn text, equal to half of the width the fitted font leaves unused.
    ''' </summary>
    Protected mMargenBMP As Integer
    Protected mObjetoBloqueoImpresion As New Object
    Public Sub New(xPosPrinter As PosPrinter)
        MyBase.New("")
        mPosPrinter = xPosPrinter
        ' A failure while opening or configuring is only logged, so the object is still built with
        ' the device in whatever state it reached.
        Try
            mPosPrinter.Open()
            If Not mPosPrinter.Claimed Then
                ' Waits up to 3000 ms for exclusive access.
                mPosPrinter.Claim(3000)
            End If
            mPosPrinter.DeviceEnabled = True
            ' With AsyncMode on, print methods return once the job is queued, so the exceptions
            ' caught in this class cover submission rather than the physical print.
            mPosPrinter.AsyncMode = True
            ' Dots puts RecLineWidth and bitmap widths in device dots, which AnchoEnPixeles and
            ' the bitmap code rely on.
            mPosPrinter.MapMode = MapMode.Dots
            mPosPrinter.RecLetterQuality = True
        Catch ex As Exception
            Add("PosForNET PRINTER - CONSTRUCTOR: " & ex.Message)
        End Try
    End Sub

    Public Overrides Function Imprimir(szString As StringBuilderImpresion) As Integer
        Dim mImagen As Bitmap = Nothing
        SyncLock mObjetoBloqueoImpresion
            Try
                ' mImagen stays Nothing if rendering throws, and the check after the lock uses
                ' that to skip printing.
                If mImpresoraBMP Then
                    mImagen = zImprimirTextoBMP(szString)
                Else
                    mPosPrinter.PrintNormal(PrinterStation.Receipt, szString.StringBuilder.ToString)
                End If
            Catch ex As Exception
                Add("PosForNET PRINTER - IMPRIMIR: " & ex.Message)
            End Try
        End SyncLock

        ' The picture is sent after the lock is released, and ImprimirPaginaGrafica takes the same
        ' lock itself; the bitmap is disposed here once it has been sent.
        If mImpresoraBMP AndAlso mImagen IsNot Nothing Then
            ImprimirPaginaGrafica(mImagen, Avanzar:=True, Cortar:=True)
            mImagen.Dispose()
        End If
        Return 0
    End Function


    Public Overrides Sub PurgarImpresora()
        SyncLock mObjetoBloqueoImpresion
            Try
                mPosPrinter.ClearOutput()
            Catch ex As Exception
                Add("PosForNET PRINTER - PURGAR: " & ex.Message)
            End Try
            ' Runs even if ClearOutput failed.
            MyBase.PurgarImpresora() ' Para poner el último error a cero
        End SyncLock
    End Sub


    Public Overridable Sub ImprimirPaginaGrafica(mImagen As Bitmap, Optional Avanzar As Boolean = True, Optional Cortar As Boolean = True)
        SyncLock mObjetoBloqueoImpresion
            Dim mImagen1bit As Bitmap = Nothing
            Try
                ' Returns before the device sees anything; Finally still runs but has nothing to
                ' dispose.
                If Not mPosPrinter.CapRecBitmap Then ' Si no tiene la capacidad de impresión de imágenes, salimos
                    Exit Sub
                End If
                ' The converted copy is the one printed and disposed in Finally, while the
                ' caller's bitmap is left to the caller.
                mImagen1bit = PosForNet.Imagen1bit(mImagen)
                ' The width is the source bitmap's width, in dots under the MapMode set in the
                ' constructor.
                mPosPrinter.PrintMemoryBitmap(PrinterStation.Receipt, mImagen1bit, mImagen.Width, -1)
                ' Feeding before the cut moves the last printed line past the cutter.
                If Avanzar Then AvancePapel()
                If Cortar Then CortarPapel()
            Catch ex As Exception
                Add("PosForNET PRINTER - IMPRIMIR PÁGINA GRÁFICA: " & ex.Message)
            Finally
                If mImagen1bit IsNot Nothing Then mImagen1bit.Dispose()
            End Try
        End SyncLock
    End Sub

    ''' <summary>
    ''' Has no lock of its own; inside this class it runs from ImprimirPaginaGrafica, which already
    ''' holds mObjetoBloqueoImpresion.
    ''' </summary>
    Public Overridable Sub AvancePapel()
        Dim Avance As String
        Try
            ' The mark feed is used only when CapRecMarkFeed is exactly ToNextTopOfForm; any other
            ' value, zero included, falls back to line feeds.
            If mPosPrinter.CapRecMarkFeed = PrinterMarkFeeds.ToNextTopOfForm Then
                mPosPrinter.MarkFeed(PrinterMarkFeeds.ToNextTopOfForm)
            Else
                Avance = ""
                ' Adds one CRLF per line to the cutter: with RecLinesToPaperCut at 3 the string is
                ' three CRLFs, and at 0 an empty string is printed.
                For i As Integer = 1 To mPosPrinter.RecLinesToPaperCut
                    Avance += vbCrLf
                Next
                mPosPrinter.PrintNormal(PrinterStation.Receipt, Avance)
            End If
        Catch ex As Exception
            Add("PosForNET PRINTER - AVANCE PAPEL: " & ex.Message)
        End Try
    End Sub

    Public Overridable Sub CortarPapel()
        Try
            ' Printers that cannot cut get no cut and no log entry.
            If mPosPrinter.CapRecPaperCut Then
                mPosPrinter.CutPaper(50) ' Corte total
            End If
        Catch ex As Exception
            Add("PosForNET PRINTER - CORTE PAPEL: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns RecLineWidth in dots when the printer can print bitmaps, otherwise 0, and also 0 if
    ''' the query throws; the subclasses replace it with fixed widths, which then set both the font
    ''' fitting and the bitmap size.
    ''' </summary>
    Public Overridable Function AnchoEnPixeles() As Integer
        Try
            If mPosPrinter.CapRecBitmap Then
                Return mPosPrinter.RecLineWidth
            End If
        Catch notusedI As Exception
            Return 0
        End Try
        Return 0
    End Function


    Public Overridable Sub ActualizarParametrosImpresora(drImpresora As DataRow, esParaEtiquetas As Boolean)
        Try
            ' A missing column, DBNull or non-numeric value throws here and falls back to 0, which
            ' becomes 35 below.
            mAncho_Caracteres = drImpresora("Ancho_Caracteres")
        Catch notusedI As Exception
            mAncho_Caracteres = 0
        End Try
        If mAncho_Caracteres <= 0 Then
            mAncho_Caracteres = 35
        End If

        ' These DirectIO calls happen only in bitmap mode. Label-mode failures are logged. The
        ' receipt-mode calls sit outside any Try, so their failure propagates to the constructor's
        ' caller.
        If mImpresoraBMP Then
            If esParaEtiquetas Then
                Try
                    mPosPrinter.DirectIO(115, 0, Nothing) ' Hebreo ISO´8859-8
                    mPosPrinter.DirectIO(155, 1, Nothing) ' Codepage Windows-1252
                    mPosPrinter.DirectIO(125, 80, Nothing) ' Ancho de la etiqueta en mm (mínimo 40 para que se imprima todo)
                    mPosPrinter.DirectIO(165, 1, Nothing) ' Centrar el contenido de las etiquetas
                Catch ex As Exception
                    Add("PosForNET PRINTER - PARÁMETROS ETIQUETAS: " & ex.Message)
                End Try
            Else
                mPosPrinter.DirectIO(115, 1, Nothing)
                mPosPrinter.DirectIO(155, 0, Nothing)
                mPosPrinter.DirectIO(165, 0, Nothing)
            End If

            ' The brush and the string format are created once and kept for later calls.
            If mPincel Is Nothing Then mPincel = New SolidBrush(Color.Black)
            If mFormatoStr Is Nothing Then
                mFormatoStr = New StringFormat(StringFormatFlags.MeasureTrailingSpaces Or StringFormatFlags.NoWrap)
                mFormatoStr.Trimming = StringTrimming.None
            End If
            ' The font is swapped under the lock so that Imprimir, which renders under the same
            ' lock, never draws with a disposed font.
            SyncLock mObjetoBloqueoImpresion
                If mFuente IsNot Nothing Then mFuente.Dispose()
                mFuente = zDameFuenteAjustada(mAncho_Caracteres)
            End SyncLock

        End If
    End Sub

    ''' <summary>
    ''' Devuelve el tamaño del texto dada una fuente. Es para poder medir textos para saber si se sale fuera de un tamaño dado
    ''' </summary>
    Protected Function zMedirTexto(Texto As String, Fuente As Font) As SizeF
        ' The 1x1 bitmap only supplies a Graphics to measure with. The 10000 px layout width
        ' together with NoWrap keeps each line on one row, and trailing blanks are counted, so the
        ' width is that of the longest line and the height grows with the number of lines.
        Using mImagenTemp As New Bitmap(1, 1, Imaging.PixelFormat.Format24bppRgb), g As Graphics = Graphics.FromImage(mImagenTemp)
            mFormatoStr.Trimming = StringTrimming.None
            Return g.MeasureString(Texto, Fuente, 10000, mFormatoStr)
        End Using
    End Function

    ''' <summary>
    ''' A binary search over pixel sizes 1 to 60, where Inferior is the upper bound and Superior the
    ''' lower, for the largest Courier New Bold size at which nCols letters 'A' are no wider than
    ''' AnchoEnPixeles.
    ''' </summary>
    Protected Function zDameFuenteAjustada(nCols As Integer) As Font
        Dim nFuente As Font = Nothing
        Dim Inferior, Medio, Superior As Integer
        Dim Texto As String
        Dim mTamanyoTexto As SizeF
        Dim mFuenteDefecto As New Font("Courier New", 16, FontStyle.Bold, GraphicsUnit.Pixel)

        Texto = New String("A"c, nCols)
        Inferior = (60)   ' Máxima altura
        Medio = 30     ' Altura por defecto
        Superior = 1 ' Mínima altura
        nFuente = New Font(mFuenteDefecto.FontFamily, Medio, mFuenteDefecto.Style, GraphicsUnit.Pixel)
        mTamanyoTexto = zMedirTexto(Texto, nFuente)
        ' For example, if 30 is too wide, Inferior becomes 30 and Medio becomes (30+1)\2 = 15; if
        ' 15 is too narrow, Superior becomes 15 and Medio 22. Once the bounds are adjacent, say 20
        ' and 21, the upper one is tried; if 21 is too wide, Inferior drops to 20, the bounds meet
        ' and the loop ends on 20.
        While Superior < Inferior
            If mTamanyoTexto.Width > AnchoEnPixeles() Then ' Demasiado grande
                If Medio < Inferior Then
                    Inferior = Medio
                Else
                    Inferior -= 1
                End If
            ElseIf mTamanyoTexto.Width < AnchoEnPixeles() Then ' Demasiado pequeña
                Superior = Medio
            Else
                Inferior = Medio  ' Hemos acertado al tamaño justo
                Superior = Medio  ' Forzar salida
            End If
            If Inferior = Superior + 1 Then
                Medio = Inferior
            Else
                Medio = (Inferior + Superior) \ 2
            End If
            ' Each trial font is disposed, and only the last one built is returned.
            nFuente.Dispose()
            nFuente = New Font(mFuenteDefecto.FontFamily, Medio, mFuenteDefecto.Style, GraphicsUnit.Pixel)
            mTamanyoTexto = zMedirTexto(Texto, nFuente)
        End While
        ' The margin uses the last measured width: with 432 dots and a 420-dot row it is 6. If the
        ' width is 0, every size is too wide, the search stops at 1 px and the margin comes out
        ' negative.
        mMargenBMP = CInt((AnchoEnPixeles() - mTamanyoTexto.Width) / 2)
        mFuenteDefecto.Dispose()
        Return nFuente
    End Function

    ''' <summary>
    ''' Returns a bitmap as wide as AnchoEnPixeles and as tall as the measured text, rounded up,
    ''' which the caller must dispose.
    ''' </summary>
    Protected Overridable Function zImprimirTextoBMP(szString As StringBuilderImpresion) As Bitmap
        Dim Texto As String, Tamanyo As SizeF, mAltura As Integer, mImagen As Bitmap
        Texto = szString.StringBuilder.ToString

        Tamanyo = zMedirTexto(Texto, mFuente)
        mAltura = Math.Ceiling(Tamanyo.Height)
        mImagen = New Bitmap(AnchoEnPixeles, mAltura, Imaging.PixelFormat.Format24bppRgb)
        Using g As Graphics = Graphics.FromImage(mImagen)

            g.FillRectangle(Brushes.White, 0, 0, mImagen.Width, mImagen.Height) ' Rellenar de blanco
            ' The text is drawn from a point rather than into a rectangle, so anything past the
            ' bitmap's right edge is cut off.
            g.DrawString(Texto, mFuente, mPincel, mMargenBMP, 0)
        End Using
        Return mImagen
    End Function
End Class

Public Class HAL_ImpresoraPosForNet_DIBAL
    Inherits HAL_ImpresoraPosForNet

    Public Sub New(drImpresora As DataRow, xPosPrinter As PosPrinter, EsParaEtiquetas As Boolean)
        MyBase.New(xPosPrinter)
        ' This must be set before ActualizarParametrosImpresora, which skips the font and DirectIO
        ' setup while it is False.
        mImpresoraBMP = True
        ActualizarParametrosImpresora(drImpresora, EsParaEtiquetas)
    End Sub


    Public Overrides Sub ImprimirPaginaGrafica(mImagen As Bitmap, Optional Avanzar As Boolean = True, Optional Cortar As Boolean = True)
        SyncLock mObjetoBloqueoImpresion
            Try
                ' Sends the image as passed, without the base class's 1-bit conversion or
                ' CapRecBitmap check. Cortar is never used, and errors are only logged.
                mPosPrinter.DirectIO(&HCD, &H0, mImagen) ' (CDh=205 o xCD)Parámetro DIO para enviar la imagen gráfica a la impresora
                If Avanzar Then AvancePapel()
            Catch ex As Exception
                Add("PosForNET PRINTER - IMPRIMIR PÁGINA GRÁFICA: " & ex.Message)
            End Try
        End SyncLock
    End Sub

    ''' <summary>
    ''' Devuelve el ancho en pixels que puede ocupar el texto. Normalmente es el ancho teórico - unos márgenes.
    ''' </summary>
    Public Overrides Function AnchoEnPixeles() As Integer
        ' This fixed width replaces the device's RecLineWidth, so the font fitting and the bitmap
        ' size do not depend on CapRecBitmap.
        Return 432
    End Function
End Class

Public Class HAL_ImpresoraPosForNet_DIBAL_Externa
    Inherits HAL_ImpresoraPosForNet

    Public Sub New(drImpresora As DataRow, xPosPrinter As PosPrinter)
        MyBase.New(xPosPrinter)
        mImpresoraBMP = True
        ' Passing False means this class always gets the receipt-mode DirectIO settings.
        ActualizarParametrosImpresora(drImpresora, False)
    End Sub

    ''' <summary>
    ''' Takes the same path as the DIBAL override: the caller's bitmap goes straight to DirectIO,
    ''' followed only by an optional feed, and Cortar has no effect.
    ''' </summary>
    Public Overrides Sub ImprimirPaginaGrafica(mImagen As Bitmap, Optional Avanzar As Boolean = True, Optional Cortar As Boolean = True)
        SyncLock mObjetoBloqueoImpresion
            Try
                mPosPrinter.DirectIO(&HCD, &H0, mImagen) ' (CDh=205 o xCD)Parámetro DIO para enviar la imagen gráfica a la impresora
                If Avanzar Then AvancePapel()
            Catch ex As Exception
                Add("PosForNET PRINTER - IMPRIMIR PÁGINA GRÁFICA: " & ex.Message)
            End Try
        End SyncLock
    End Sub

    ''' <summary>
    ''' Devuelve el ancho en pixels que puede ocupar el texto. Normalmente es el ancho teórico - unos márgenes.
    ''' </summary>
    Public Overrides Function AnchoEnPixeles() As Integer
        ' A wider fixed width than the DIBAL class, used in the same way.
        Return 512
    End Function
End Class
