' Exports the selected articles as fixed-width records to a file named ARTCON.Dat in a chosen
' folder, one line per article. The export button handler checks the inputs, asks for confirmation
' and hides the buttons. It then loads the articles and their alternative codes with
' RecuperarDatos and fills the shared Linea slots for each article. ExportDatos appends those
' slots to Cadena_Exp. The whole text is written to disk only after the loop, so an error part-way
' through leaves no partial file.
Imports CapaDatos, CapaUtil, Traducs

Public Class ArticleExportForm


    ''' <summary>
    ''' Filled by RecuperarDatos; the export loop reads it afterwards, so RecuperarDatos must run
    ''' first.
    ''' </summary>
    Dim mArticulos As DsArticulos.ArticulosDataTable
    Dim mIvas As DataTable
    ''' <summary>
    ''' Slots 1 to 13 hold one record's fields between the loop and ExportDatos; slot 0 is cleared
    ''' but never written.
    ''' </summary>
    Dim Linea(13) As String
    ''' <summary>
    ''' Reset at the start of each export, so a second click does not append to the previous run's
    ''' text.
    ''' </summary>
    Dim Cadena_Exp As String


    Private Sub Exportar_Click(sender As Object, e As EventArgs) Handles ExportButton.Click

        If Me.ValidarOts() = False Then
            zInterCU.MessageBoxOk(Traduc(4124), CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
            Return
        End If


        If Not My.Computer.FileSystem.DirectoryExists(Me.ExportPathValue.Text) Then
            zInterCU.MessageBoxOk(Traduc(5667), CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
            Return
        End If

        Dim dial As DialogResult
        Call zInterCU.MessageBoxQuestion(Traduc(15988), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, dial, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
        If dial = DialogResult.No Then Exit Sub

        Dim NomFichero As String = Me.ExportPathValue.Text.Trim & "\" & "ARTCON.Dat"

        Me.StatusLabel.Visible = True

        Me.HelpButton.Visible = False
        Me.ExportButton.Visible = False
        Me.ExitButton.Visible = False

        ' The buttons come back in Finally, also when the export fails.
        Try
        ' ValidarOts has already ensured this is a whole number from 1 to 5, so exactly one of the
        ' tier blocks below sets Precio.
        Dim TPrecio As Integer = Me.TipoPrecio.Text

        Dim iva(4) As Decimal

        Cadena_Exp = ""

        ' A box that is not numeric leaves its slot at 0, so articles whose VAT code is 0 map to
        ' that slot's index.
        If IsNumeric(Me.Vat0Value.Text) Then iva(0) = Me.Vat0Value.Text
        If IsNumeric(Me.Vat1Value.Text) Then iva(1) = Me.Vat1Value.Text
        If IsNumeric(Me.Vat2Value.Text) Then iva(2) = Me.Vat2Value.Text
        If IsNumeric(Me.Vat3Value.Text) Then iva(3) = Me.Vat3Value.Text
        If IsNumeric(Me.Vat4Value.Text) Then iva(4) = Me.Vat4Value.Text

        'Se rellena el DataSet de Artículos con los datos del servidor
        RecuperarDatos()

        'Recorrer la tabla de artículos
        Dim Fila As DsArticulos.ArticulosRow

        Dim Precio As Decimal
        Dim Codigo_Alternativo As String

        Dim total_reg As Integer = mArticulos.Rows.Count

        For Each Fila In mArticulos.Select

            Me.StatusLabel.Text = Traduc(15989) & " " & Fila.Codigo
            Me.Refresh()

            ' Keeps the last six digits of a code of up to 13 characters; for example, 1234 pads
            ' to 0000000001234 and becomes 001234.
            Linea(1) = Fila.Codigo.ToString.Trim.PadLeft(13, "0")
            Linea(1) = Linea(1).Substring(7, 6)

            Linea(2) = Fila.Descripcion.Trim.PadRight(25, " ")
            Linea(2) = Linea(2).Substring(0, 25)

            If TPrecio = 1 Then
                ' The tier's percentage discount is applied to its price; for example, PVP 10 with
                ' Dto 15 gives 8.5.
                Precio = Fila.PVP1
                If Fila.Dto1 > 0 Then
                    Precio = Precio * (1 - (Fila.Dto1 / 100))
                End If
            End If
            If TPrecio = 2 Then
                Precio = Fila.PVP2
                If Fila.Dto2 > 0 Then
                    Precio = Precio * (1 - (Fila.Dto2 / 100))
                End If
            End If
            If TPrecio = 3 Then
                Precio = Fila.PVP3
                If Fila.Dto3 > 0 Then
                    Precio = Precio * (1 - (Fila.Dto3 / 100))
                End If
            End If
            If TPrecio = 4 Then
                Precio = Fila.PVP4
                If Fila.Dto4 > 0 Then
                    Precio = Precio * (1 - (Fila.Dto4 / 100))
                End If
            End If
            If TPrecio = 5 Then
                Precio = Fila.PVP5
                If Fila.Dto5 > 0 Then
                    Precio = Precio * (1 - (Fila.Dto5 / 100))
                End If
            End If

            Dim Pvp_cad As String = CapaUtil.zDecimales.bDec(Precio, 2)
            ' Removing the separator writes the price in hundredths; with two decimals, 12,50
            ' becomes "   1250" in a 7-character field.
            Pvp_cad = Pvp_cad.Replace(".", "").Replace(",", "")
            Linea(3) = Pvp_cad.Trim.PadLeft(7, " ")
            Linea(3) = Linea(3).Substring(0, 7)

            Codigo_Alternativo = ""
            ' Only the last match is kept. mIvas is ordered by Codigo and Linea, so the highest
            ' Linea wins. With no match, the field is 13 spaces.
            For Each Fila2 As DataRow In mIvas.Select("Codigo=" & Fila.Codigo)
                Codigo_Alternativo = Fila2.Item("Codigo_Alternativo").ToString
            Next
            Linea(4) = Codigo_Alternativo.Trim.PadLeft(13, " ")
            Linea(4) = Linea(4).Substring(0, 13)
            ' The department is zero-padded to three characters, so code 5 gives "005".
            Linea(5) = Fila.Cod_Depto_Venta.ToString.Trim.PadLeft(3, "0")
            Linea(5) = Linea(5).Substring(0, 3)

            Dim CodigoTipoIva As Decimal = Decimal.Truncate(Fila.Codigo_IVA_Venta)

            Linea(6) = " "

            ' Later slots override earlier ones, so if two boxes hold the same code, the higher
            ' index is written. A code matching no box leaves a space.
            If CodigoTipoIva = iva(0) Then
                Linea(6) = "0"
            End If
            If CodigoTipoIva = iva(1) Then
                Linea(6) = "1"
            End If
            If CodigoTipoIva = iva(2) Then
                Linea(6) = "2"
            End If
            If CodigoTipoIva = iva(3) Then
                Linea(6) = "3"
            End If
            If CodigoTipoIva = iva(4) Then
                Linea(6) = "4"
            End If

            If Fila.Tara > 0 Then
                Dim ntmp As Decimal
                ' Tare is written in thousandths after rounding half up to hundredths, at least 0.01.
                ' For example, 0.1234 becomes 128.4, then 12.84, then 12, then 0.12, which is
                ' written as "00120"; 0.004 is written as 0.01.
                ntmp = Fila.Tara * 1000
                ntmp = ntmp + 5
                Dim ntmp1 As Integer = Math.Max(Int(ntmp / 10), 1)
                If ntmp1 > 0 Then
                    ntmp = ntmp1 / 100
                End If
                Linea(7) = CapaUtil.zDecimales.bDec(ntmp, 3)
            Else
                Linea(7) = "0"
            End If


            Linea(7) = Linea(7).Replace(".", "").Replace(",", "")
            Linea(7) = Linea(7).ToString.Trim.PadLeft(5, "0")
            Linea(7) = Linea(7).Substring(0, 5)

            ' This is a single character, W for articles sold by weight and U for the rest.
            If Fila.Es_Peso = True Then
                Linea(8) = "W"
            Else
                Linea(8) = "U"
            End If

            ' The quantity is written in thousandths; for example, 2.5 gives 2500 and then
            ' "02500". Only the first five characters are kept.
            Dim ntempo As Integer = Convert.ToInt32(Fila.Oferta5_Desde_x_Uds_1 * 1000)

            Linea(9) = ntempo

            Linea(9) = Linea(9).Replace(".", "").Replace(",", "")
            Linea(9) = Linea(9).Trim.PadLeft(5, "0")
            Linea(9) = Linea(9).Substring(0, 5)

            Pvp_cad = CapaUtil.zDecimales.bDec(Fila.Oferta5_Precio_1, 2)
            Pvp_cad = Pvp_cad.Replace(".", "").Replace(",", "")
            Linea(10) = Pvp_cad.Trim.PadLeft(7, " ")
            Linea(10) = Linea(10).Substring(0, 7)

            ntempo = Convert.ToInt32(Fila.Oferta5_Desde_x_Uds_2 * 1000)

            ' The second offer uses the same layout as the first: a 5-character quantity in
            ' thousandths, then a 7-character price in hundredths.
            Linea(11) = ntempo.ToString

            Linea(11) = Linea(11).Replace(".", "").Replace(",", "")
            Linea(11) = Linea(11).Trim.PadLeft(5, "0")
            Linea(11) = Linea(11).Substring(0, 5)

            Pvp_cad = CapaUtil.zDecimales.bDec(Fila.Oferta5_Precio_2, 2)
            Pvp_cad = Pvp_cad.Replace(".", "").Replace(",", "")
            Linea(12) = Pvp_cad.Trim.PadLeft(7, " ")

            Linea(12) = Linea(12).Substring(0, 7)

            ' The stored path is made absolute and then cut down to the file name. This last field
            ' has no fixed width and ends the record.
            Linea(13) = CapaUtil.zClsGraf.RutaGrafico_Desrelativiza(Fila.Ruta_Grafico)
            Linea(13) = My.Computer.FileSystem.GetName(Linea(13))

            ExportDatos()

            ' Clearing the slots keeps one article's values from carrying into the next.
            For nc As Integer = 0 To 13
                Linea(nc) = ""
            Next

        Next

        ' The text is written with code page 1252, so accented descriptions are stored as single
        ' bytes.
        Call CapaUtil.zClsAplicacion.FileSystemVB6.WriteAllTextVB6(NomFichero, Cadena_Exp, False, 1252)

        zInterCU.MessageBoxOk(Traduc(3288), MessageBoxIcon.Asterisk, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)

        Finally
        Me.StatusLabel.Visible = False
        Me.HelpButton.Visible = True
        Me.ExportButton.Visible = True
        Me.ExitButton.Visible = True
        End Try

    End Sub

    ''' <summary>
    ''' The export needs a folder and a price tier 1 to 5; the article and department limits are optional.
    ''' </summary>
    Private Function ValidarOts() As Boolean
        If Me.ExportPathValue.Text.Trim = "" Then Return False
        ' The tier must be numeric before CInt runs, so OrElse stops at the first failing test.
        If Not IsNumeric(Me.TipoPrecio.Text) OrElse CInt(Me.TipoPrecio.Text) < 1 OrElse CInt(Me.TipoPrecio.Text) > 5 Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Reads the articles between the chosen article and department limits, and their alternative codes.
    ''' </summary>
    Private Sub RecuperarDatos()
        ' Starting with an always-true condition lets each optional limit be appended with AND. A
        ' box that is not numeric leaves that end of the range open.
        Dim Filtro As String = "1 = 1"
        Dim Params As New List(Of SqlClient.SqlParameter)
        If IsNumeric(Me.StartArticleValue.Text) Then Filtro &= " AND Codigo >= @ArtDesde" : Params.Add(New SqlClient.SqlParameter("@ArtDesde", CDec(Me.StartArticleValue.Text)))
        If IsNumeric(Me.EndArticleValue.Text) Then Filtro &= " AND Codigo <= @ArtHasta" : Params.Add(New SqlClient.SqlParameter("@ArtHasta", CDec(Me.EndArticleValue.Text)))
        If IsNumeric(Me.StartDepartmentValue.Text) Then Filtro &= " AND Cod_Depto_Venta >= @DepDesde" : Params.Add(New SqlClient.SqlParameter("@DepDesde", CDec(Me.StartDepartmentValue.Text)))
        If IsNumeric(Me.EndDepartmentValue.Text) Then Filtro &= " AND Cod_Depto_Venta <= @DepHasta" : Params.Add(New SqlClient.SqlParameter("@DepHasta", CDec(Me.EndDepartmentValue.Text)))
        mArticulos = New DsArticulos.ArticulosDataTable
        mIvas = New DataTable
        Using Ta As New zTableAdapter
            Ta.FillConParametros(mArticulos, "*", "Articulos", Filtro, Params, "Codigo", True)
            ' The alternative codes are read for all articles, not only the filtered ones, and are
            ' sorted so the last row per article has the highest Linea.
            Ta.Fill(mIvas, "Codigo, Codigo_Alternativo", "Articulos_Alternativos", "", "Codigo, Linea", True)
        End Using
    End Sub

    ''' <summary>
    ''' Appends the current article's fields, one record per line.
    ''' </summary>
    Private Sub ExportDatos()
        ' The fields are joined without separators, so each field's position comes only from the
        ' fixed widths set in the export loop, which total 85 characters before the file name.
        For nc As Integer = 1 To 13
            Cadena_Exp &= Linea(nc)
        Next
        Cadena_Exp &= vbCrLf
    End Sub

End Class
