''' <summary>
''' Prints text by drawing it into a bitmap and sending that image over HTTP to a printer service at
''' a stored IP address. The constructor fits a monospaced font so that 35 columns span the bitmap
''' width, and it computes a left margin that every later print reuses. Imprimir draws the
''' StringBuilderImpresion text, reduces the image to 1 bit through PosForNet.Imagen1bit and passes
''' it to zEnviarBMP. zEnviarBMP posts the image as base64 inside JSON and checks the reply. A
''' per-instance lock keeps prints from interleaving.
''' </summary>
Public Class HAL_ImpresoraBMP
    Inherits HAL_PrnMatrix

    Const PORT As Integer = 8887
    Const mTimeout As Integer = 20
    ReadOnly mFuente As System.Drawing.Font
    ReadOnly mFormatoStr As System.Drawing.StringFormat
    ReadOnly mPincel As System.Drawing.SolidBrush
    ReadOnly mObjetoBloqueoImpresion As New Object
    Private ReadOnly mEstoyEnDebug As Boolean = False
    Private ReadOnly mAddress As String
    Private mMargenBMP As Integer

    Public Sub New(ByVal Nombre As String, DireccionIp As String)
        MyBase.New(Nombre)

        mAddress = DireccionIp

        mPincel = New System.Drawing.SolidBrush(System.Drawing.Color.Black)

        mFormatoStr = New System.Drawing.StringFormat(Drawing.StringFormatFlags.MeasureTrailingSpaces Or Drawing.StringFormatFlags.NoWrap)
        mFormatoStr.Trimming = System.Drawing.StringTrimming.None
        ' The string format must exist before this call because the fitting measures with it; the
        ' call also sets mMargenBMP.
        mFuente = DameFuenteAjustada(35)

    End Sub


    Public Overrides Function Imprimir(szString As StringBuilderImpresion) As Integer

        ' Prints on one instance run one at a time. Any exception from drawing or sending is
        ' logged here and not passed on, so the result is 0 whether or not the page printed.
        SyncLock mObjetoBloqueoImpresion


            Try
                Dim bmp As System.Drawing.Bitmap
                bmp = GenerarBMPDesdeTexto(szString)

                Dim bmp1 As Bitmap = PosForNet.Imagen1bit(bmp)
                bmp.Dispose()

                ' The 1-bit copy is disposed even when sending fails, before the outer Catch logs
                ' the error.
                Try
                    zEnviarBMP(bmp1)
                Finally
                    bmp1.Dispose()
                End Try


            Catch ex As Exception
                zLogPerifericos.Add("BMP PRINTER - IMPRIMIR: " & ex.Message)

            End Try


        End SyncLock

        Return 0
    End Function


    Public Overrides Sub PurgarImpresora()

    End Sub

    Protected Sub zEnviarBMP(imagen As Image)

        Dim mUri As Uri
        Dim mHttp As System.Net.HttpWebRequest

        ' The endpoint is rebuilt on every send from the stored address and the fixed port.
        mUri = New Uri(String.Format("http://{0}:{1}/printer/print", mAddress, PORT))

        Dim lMemStr As New IO.MemoryStream()
        ' The 1-bit image is encoded as BMP in memory; those bytes, base64-encoded, become the
        ' content field, with content type image.
        imagen.Save(lMemStr, System.Drawing.Imaging.ImageFormat.Bmp)

        Dim lDtPrint As New HAL_PrnMatrix_PaytefImpl.DataContract_Paytef_PrinterPrint With {
            .contentType = "image",
            .content = Convert.ToBase64String(lMemStr.ToArray)
        }


        Dim mStrJson As String
        mStrJson = Newtonsoft.Json.JsonConvert.SerializeObject(lDtPrint)
        Dim mBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(mStrJson)

        mHttp = System.Net.HttpWebRequest.Create(mUri)
        mHttp.Method = "POST"
        mHttp.ContentType = "application/json"
        mHttp.ContentLength = mBytes.Length
        ' mTimeout is in seconds, so 20 becomes the 20000 ms that HttpWebRequest expects; a
        ' timeout surfaces as an exception that Imprimir catches.
        mHttp.Timeout = mTimeout * 1000

        If mEstoyEnDebug Then zLogPerifericos.AddFormat("PAYTEF IMPRESIÓN Enviando: {0}", mStrJson)
        Dim mStream = mHttp.GetRequestStream()
        mStream.Write(mBytes, 0, mBytes.Length)
        mStream.Close()

        Dim lStrRespuesta As String
        ' The body is read in full and the response disposed before parsing; a non-success HTTP
        ' status throws from GetResponse instead of reaching the parse below.
        Using mResp As System.Net.WebResponse = mHttp.GetResponse()

            Dim mResp2 As System.Net.HttpWebResponse = DirectCast(mResp, System.Net.HttpWebResponse)

            Using lReader As New IO.StreamReader(mResp2.GetResponseStream())
                lStrRespuesta = lReader.ReadToEnd
            End Using
        End Using

        If mEstoyEnDebug Then zLogPerifericos.AddFormat("PAYTEF IMPRESIÓN Recibido: {0}", lStrRespuesta)

        ' Null values and unknown members are ignored, so extra or absent fields in the reply do
        ' not make deserialization fail.
        Dim mSetJson As New Newtonsoft.Json.JsonSerializerSettings() With {.NullValueHandling = Newtonsoft.Json.NullValueHandling.Ignore, .MissingMemberHandling = Newtonsoft.Json.MissingMemberHandling.Ignore}

        Dim lrespuesta_200 As HAL_PrnMatrix_PaytefImpl.DataContract_Paytef_PrinterPrint_Resp200 = Newtonsoft.Json.JsonConvert.DeserializeObject(Of HAL_PrnMatrix_PaytefImpl.DataContract_Paytef_PrinterPrint_Resp200)(lStrRespuesta, mSetJson)

        ' A reply that parses but reports failure is only logged with its message; it raises no
        ' error.
        If Not lrespuesta_200.result.success Then
            zLogPerifericos.AddFormat("PAYTEF IMPRESIÓN Recibido: {0}", lrespuesta_200.result.message)
        End If


    End Sub

    ''' <summary>
    ''' Width of the bitmap in pixels. It drives both the font fit and the canvas, so an override
    ''' changes both.
    ''' </summary>
    Public Overridable Function AnchoEnPixeles() As Integer
        Return 420
    End Function


    ''' <summary>
    ''' Searches by halving for an integer pixel size of bold Courier New at which a row of nCols W
    ''' characters is as wide as possible without exceeding AnchoEnPixeles, measuring on a throwaway
    ''' 1x1 graphic. It returns the fitted font and, as a side effect, sets mMargenBMP.
    ''' </summary>
    Private Function DameFuenteAjustada(nCols As Integer) As Font


        Dim strPrueba As String
        strPrueba = New String("W"c, nCols)

        Dim FuenteBase As New Font("Courier New", 16, FontStyle.Bold, GraphicsUnit.Pixel)

        Dim nFondoMax As Integer = 60
        Dim nFondoMin As Integer = 30

        Dim nTope As Integer = 1


        Dim SZBuscar As Drawing.SizeF

        ' The first trial is 30 px; nTope starts at 1 as the largest size assumed to fit, and 60
        ' is the ceiling.
        DameFuenteAjustada = New Font(FuenteBase.FontFamily, nFondoMin, FuenteBase.Style, GraphicsUnit.Pixel)

        Dim ImagenFalsa As New Drawing.Bitmap(1, 1, System.Drawing.Imaging.PixelFormat.Format24bppRgb)
        Dim GraficoFalso As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(ImagenFalsa)

        SZBuscar = GraficoFalso.MeasureString(strPrueba, DameFuenteAjustada, 10000, mFormatoStr)
        ' The loop ends when the fitting size and the ceiling meet. Example: if 30 is too wide,
        ' the ceiling drops to 30 and 15 is tried; if 15 fits, nTope becomes 15 and (30+15)\2 = 22
        ' is tried next.
        Do While nTope < nFondoMax

            If SZBuscar.Width > AnchoEnPixeles() Then
                'Demasiado grande, me busco por mitades mas pequeña
                If nFondoMin < nFondoMax Then
                    nFondoMax = nFondoMin
                Else
                    ' When the trial already equals the ceiling and is too wide, the ceiling drops
                    ' by one, which brings it down to nTope and ends the loop.
                    nFondoMax -= 1
                End If
            ElseIf SZBuscar.Width < AnchoEnPixeles() Then
                'Demasiado pequeña, me vallo por la mitad que quedan
                nTope = nFondoMin
            Else
                ' An exact fit collapses both bounds onto the trial size, so the loop ends with
                ' this font.
                nFondoMax = nFondoMin
                nTope = nFondoMin
                'Es la buena
            End If

            ' With the bounds one apart, the ceiling itself is tried next. If it is too wide, the
            ' branch above lowers the ceiling to nTope, and the midpoint then rebuilds the font at
            ' nTope, so the loop ends on a size that fits.
            If nFondoMax = nTope + 1 Then
                'Me he vuelto tonto, me vallo a por el mas pequeño que seguro funciona
                nFondoMin = nFondoMax
            Else
                nFondoMin = (nFondoMax + nTope) \ 2
            End If
            ' Each discarded candidate is disposed; only the last font created is returned.
            DameFuenteAjustada.Dispose()
            DameFuenteAjustada = New Font(FuenteBase.FontFamily, nFondoMin, FuenteBase.Style, GraphicsUnit.Pixel)

            SZBuscar = GraficoFalso.MeasureString(strPrueba, DameFuenteAjustada, 10000, mFormatoStr)


        Loop

        GraficoFalso.Dispose()
        ImagenFalsa.Dispose()
        FuenteBase.Dispose()

        ' The leftover width is split evenly to centre the fitted row, and the Single result is
        ' rounded on assignment. Example: (420 - 410.4) / 2 = 4.8, which gives a margin of 5.
        mMargenBMP = (AnchoEnPixeles() - SZBuscar.Width) / 2

    End Function

    ''' <summary>
    ''' Draws the whole text, including its line breaks, onto a white canvas as wide as
    ''' AnchoEnPixeles and as tall as the measured text, rounded up.
    ''' </summary>
    Private Function GenerarBMPDesdeTexto(szString As StringBuilderImpresion) As System.Drawing.Bitmap

        Dim StrImpresion As String = szString.StringBuilder.ToString

        Dim ImagenFalsa As New System.Drawing.Bitmap(1, 1, System.Drawing.Imaging.PixelFormat.Format24bppRgb)
        Dim GraficoFalso As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(ImagenFalsa)


        ' Only the height is taken from this measurement; the width stays fixed at AnchoEnPixeles.
        Dim SzRealFinal As System.Drawing.SizeF = GraficoFalso.MeasureString(StrImpresion, mFuente, 10000, mFormatoStr)
        Dim nAlto As Integer = Math.Ceiling(SzRealFinal.Height)

        GraficoFalso.Dispose()
        ImagenFalsa.Dispose()

        Dim Bmp As New System.Drawing.Bitmap(AnchoEnPixeles, nAlto, System.Drawing.Imaging.PixelFormat.Format24bppRgb)

        Dim Grafico As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(Bmp)

        Grafico.FillRectangle(System.Drawing.Brushes.White, 0, 0, Bmp.Width, Bmp.Height)

        ' Text starts at the margin from the font fit, so a full 35-column line is centred and
        ' shorter lines share the same left edge.
        Grafico.DrawString(StrImpresion, mFuente, mPincel, mMargenBMP, 0)
        Grafico.Dispose()


        Return Bmp

    End Function


End Class
