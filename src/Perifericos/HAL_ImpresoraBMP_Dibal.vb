''' <summary>
''' Prints text on a scale's printer by drawing it into a bitmap and handing the scale a BMP file.
''' Shared fields configure every instance: the scale's data row, the folder for the temporary file,
''' and the pixel widths for label and ticket mode. The constructor picks the width from the printer
''' name and fits a 35-column font to it. Imprimir draws the text and reduces it to 1 bit;
''' zEnviarBMP then writes the file, prints it through a scale object and deletes it.
''' </summary>
Public Class HAL_ImpresoraBMP_Dibal
    Inherits HAL_PrnMatrix

    ''' <summary>
    ''' Read only when no PC scale type is configured and a new connector has to be built.
    ''' </summary>
    Public Shared DrBalanza As DataRow
    Public Shared RutaBMP As String = "" 'Para las que no tienen USB
    ''' <summary>
    ''' The widths are read once in the constructor, so changing them affects only instances created
    ''' afterwards.
    ''' </summary>
    Public Shared AnchoEnPixelsEtiq As Integer = 432
    Public Shared AnchoEnPixelsTick As Integer = 432

    Private ReadOnly mFuente As System.Drawing.Font
    Private ReadOnly mFormatoStr As System.Drawing.StringFormat
    Private ReadOnly mPincel As System.Drawing.SolidBrush
    Private ReadOnly mObjetoBloqueoImpresion As New Object
    Private mMargenBMP As Integer

    ' En pixeles 
    Private _AnchoEnPixeles As Integer

    Private mEtiquetadora As Boolean

    Public Sub New(Nombre As String)
        MyBase.New(Nombre)

        ' Label mode needs exactly this name; any other name gets the ticket width and prints in
        ' ticket mode.
        mEtiquetadora = (Nombre = "Dibal CS-1200 Etiquetadora")

        If mEtiquetadora Then
            _AnchoEnPixeles = AnchoEnPixelsEtiq
        Else
            _AnchoEnPixeles = AnchoEnPixelsTick

        End If
        ' A shared width left at 0 is replaced, so the font fit and the canvas use 432 instead.
        If _AnchoEnPixeles = 0 Then
            _AnchoEnPixeles = 432
        End If

        mPincel = New SolidBrush(Color.Black)

        mFormatoStr = New System.Drawing.StringFormat(Drawing.StringFormatFlags.MeasureTrailingSpaces Or Drawing.StringFormatFlags.NoWrap)
        mFormatoStr.Trimming = System.Drawing.StringTrimming.None
        ' This must follow the width and string-format setup, since the fit measures with
        ' mFormatoStr against AnchoEnPixeles; it also sets mMargenBMP.
        mFuente = DameFuenteAjustada(35)
    End Sub


    Public Overrides Function Imprimir(szString As StringBuilderImpresion) As Integer

        ' The lock serializes prints on this instance. Errors are logged by the Catch and the
        ' result is always 0.
        SyncLock mObjetoBloqueoImpresion


            Try
                Dim bmp As System.Drawing.Bitmap
                bmp = GenerarBMPDesdeTexto(szString)

                Dim bmp1 As Bitmap = Nothing
                ' The full-colour bitmap is disposed whether or not the 1-bit conversion succeeds;
                ' the converted bitmap is disposed by the Using after sending.
                Try
                    bmp1 = PosForNet.Imagen1bit(bmp)
                Finally
                    bmp.Dispose()
                End Try

                Using bmp1
                    zEnviarBMP(bmp1)
                End Using


            Catch ex As Exception
                zLogPerifericos.Add("BMP PRINTER - IMPRIMIR: " & ex.Message)

            End Try
        End SyncLock

        Return 0
    End Function

    Public Overrides Sub PurgarImpresora()

    End Sub

    Protected Sub zEnviarBMP(imagen As Image)

        ' The timestamp has one-second resolution, so file names differ only between prints at
        ' least a second apart.
        Dim nombreBMP As String = String.Format("{0}\ImpresionDibal-{1}.bmp", RutaBMP, Date.Now.ToString("yyyyMMdd-HHmmss"))

        imagen.Save(nombreBMP)

        Dim objBalanza As HAL_Balanza
        Dim BorrarAlFinal As Boolean
        ' When a PC scale type is configured, its shared object is used; BorrarAlFinal marks this
        ' case so that the shared object is not disposed afterwards.
        If HAL_Balanza.TipoDeBalanzaPC <> Perifericos.HAL_Balanza.TipoBalanzaPC.Ninguno Then
            BorrarAlFinal = True
            objBalanza = HAL_Balanza.ObjetoBalanzaPC
        Else
            ' Otherwise this call owns a connector built from DrBalanza. On a non-empty
            ' initialization error, the message is shown and logged, the connector is disposed,
            ' and the written file is removed before returning without printing.
            objBalanza = New HAL_BalanzaDibalScaleConnector(DrBalanza)
            If objBalanza.ErrorInicializacion <> "" Then
                FormAvisoPerifericos.MostrarMensaje(objBalanza.ErrorInicializacion)
                zLogPerifericos.Add(objBalanza.ErrorInicializacion)
                objBalanza.Dispose()
                Try
                    My.Computer.FileSystem.DeleteFile(nombreBMP)
                Catch ex As Exception

                End Try
                Exit Sub
            End If
            'Tengo la balanza, vamos a inicializarla
            objBalanza.OcultarDisplay()
        End If


        ' The file is printed in label or ticket mode. Whatever happens, an owned connector is
        ' disposed and deletion of the file is attempted, with deletion errors ignored; printing
        ' errors still reach Imprimir.
        Try
            objBalanza.BalanzaPC_ImprimirFicheroBMP(nombreBMP, mEtiquetadora)
        Finally

            If Not BorrarAlFinal Then objBalanza.Dispose()

            Try
                My.Computer.FileSystem.DeleteFile(nombreBMP)
            Catch ex As Exception

            End Try
        End Try

    End Sub

    ''' <summary>
    ''' Returns the width chosen in the constructor, which sets both the font fit and the bitmap
    ''' width.
    ''' </summary>
    Public Overridable Function AnchoEnPixeles() As Integer
        Return _AnchoEnPixeles
    End Function


    ''' <summary>
    ''' Halves integer pixel sizes between 1 and 60, starting at 30, to find the largest bold
    ''' Courier New size at which nCols W characters fit in AnchoEnPixeles. It returns that font and
    ''' sets mMargenBMP to centre the row.
    ''' </summary>
    Private Function DameFuenteAjustada(nCols As Integer) As Font

        Dim strPrueba As String = New String("W"c, nCols)

        Dim FuenteBase As New Font("Courier New", 16, FontStyle.Bold, GraphicsUnit.Pixel)

        Dim nFondoMax As Integer = 60
        Dim nFondoMin As Integer = 30

        Dim nTope As Integer = 1


        Dim SZBuscar As Drawing.SizeF

        DameFuenteAjustada = New System.Drawing.Font(FuenteBase.FontFamily, nFondoMin, FuenteBase.Style, GraphicsUnit.Pixel)

        Dim ImagenFalsa As New Drawing.Bitmap(1, 1, System.Drawing.Imaging.PixelFormat.Format24bppRgb)
        Dim GraficoFalso As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(ImagenFalsa)

        SZBuscar = GraficoFalso.MeasureString(strPrueba, DameFuenteAjustada, 10000, mFormatoStr)
        ' A trial that is too wide lowers the ceiling to it, or by one once they are equal; a
        ' trial that is too narrow raises nTope to it. The next trial is the midpoint, or the
        ' ceiling when the bounds are one apart, so the loop ends on a size that fit.
        Do While nTope < nFondoMax

            If SZBuscar.Width > AnchoEnPixeles() Then
                'Demasiado grande, me busco por mitades mas pequeña
                If nFondoMin < nFondoMax Then
                    nFondoMax = nFondoMin
                Else
                    nFondoMax -= 1
                End If
            ElseIf SZBuscar.Width < AnchoEnPixeles() Then
                'Demasiado pequeña, me vallo por la mitad que quedan
                nTope = nFondoMin
            Else
                nFondoMax = nFondoMin
                nTope = nFondoMin
                'Es la buena
            End If

            If nFondoMax = nTope + 1 Then
                'Me he vuelto tonto, me vallo a por el mas pequeño que seguro funciona
                nFondoMin = nFondoMax
            Else
                nFondoMin = (nFondoMax + nTope) \ 2
            End If
            DameFuenteAjustada.Dispose()
            DameFuenteAjustada = New System.Drawing.Font(FuenteBase.FontFamily, nFondoMin, FuenteBase.Style, GraphicsUnit.Pixel)

            SZBuscar = GraficoFalso.MeasureString(strPrueba, DameFuenteAjustada, 10000, mFormatoStr)


        Loop

        GraficoFalso.Dispose()
        ImagenFalsa.Dispose()
        FuenteBase.Dispose()

        ' Half of the unused width, rounded to Integer, centres a full-width line.
        mMargenBMP = (AnchoEnPixeles() - SZBuscar.Width) / 2

    End Function

    ''' <summary>
    ''' Height follows the measured text, rounded up; width is fixed at AnchoEnPixeles, and the text
    ''' is drawn at mMargenBMP on white.
    ''' </summary>
    Private Function GenerarBMPDesdeTexto(szString As StringBuilderImpresion) As Drawing.Bitmap

        Dim StrImpresion As String = szString.StringBuilder.ToString

        Dim ImagenFalsa As New System.Drawing.Bitmap(1, 1, System.Drawing.Imaging.PixelFormat.Format24bppRgb)
        Dim GraficoFalso As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(ImagenFalsa)


        Dim SzRealFinal As System.Drawing.SizeF = GraficoFalso.MeasureString(StrImpresion, mFuente, 10000, mFormatoStr)
        Dim nAlto As Integer = Math.Ceiling(SzRealFinal.Height)

        GraficoFalso.Dispose()
        ImagenFalsa.Dispose()

        Dim Bmp As New System.Drawing.Bitmap(AnchoEnPixeles, nAlto, System.Drawing.Imaging.PixelFormat.Format24bppRgb)

        Dim Grafico As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(Bmp)

        Grafico.FillRectangle(System.Drawing.Brushes.White, 0, 0, Bmp.Width, Bmp.Height)

        Grafico.DrawString(StrImpresion, mFuente, mPincel, mMargenBMP, 0)
        Grafico.Dispose()


        Return Bmp

    End Function

End Class
