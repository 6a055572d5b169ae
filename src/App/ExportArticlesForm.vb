' Builds a delimited text export of article records and writes it to a file named ARTICULOS.TXT in
' a chosen folder. The private export routine reads the article rows that fall inside inclusive
' family, subfamily, department and article code ranges, ordered by code. It also loads the whole
' Iva table once so that it can swap each purchase and sale tax code for its rate. Each article
' becomes one line of fields joined by the caller's separator, with prices reduced by their
' matching discount percentages. The lines are joined and written in a single call using code page
' 1252.
Imports CapaDatos
Imports CapaUtil
Imports CapaRecursos

''' <summary>
''' Form that holds the article export; the routine is private, so only code inside this class can
''' start it.
''' </summary>
Public Class ExportArticlesForm

    Dim real_logico As zClsFoco

#Region "Exportar Datos de Connector"

    ''' <summary>
    ''' Each pair of range parameters gives an inclusive lower and upper bound, Ruta is the target
    ''' folder, Carc_Separar goes between fields, and lSobreEsArticulos sets the final S/N column.
    ''' </summary>
    Private Sub ExportArticulos(fi_CodFAM1 As Decimal, fi_CodFAM2 As Decimal, fi_CodSUBFAM1 As Decimal, fi_CodSUBFAM2 As Decimal,
                                fi_CodDepto1 As Decimal, fi_CodDepto2 As Decimal, fi_CodART1 As Decimal, fi_CodART2 As Decimal,
                                Inventariable As Boolean, Ruta As String, lSobreEsArticulos As Boolean, Carc_Separar As String)
        Dim oZta As New zTableAdapter
        Dim ods As New DsArticulos.ArticulosDataTable
        Dim oW As DsArticulos.ArticulosRow
        ' Filled once with every Iva row so that each article's tax rates are looked up in memory
        ' rather than queried per row.
        Dim ods_Ivas As New DsIva.IvaDataTable

        Dim lArts As String
        Dim lLinea As String
        Dim lSelect As String
        Dim lFrom As String
        Dim lWhere As String
        Dim lOrderBY As String

        Dim lRecuentoArticulos As Integer
        ' Counts the lines built so far; it is compared with the total row count to decide whether
        ' a line break follows.
        Dim lLineas As Integer = 0

        lArts = ""
        ' The loop reads every column listed here, including Dto1 to Dto5 for the price
        ' reductions, so a column left out here is not filled in the rows the loop reads.
        lSelect = "Codigo," &
                  "Descripcion," &
                  "CodFamilia," &
                  "CodSubfamilia," &
                  "UPC," &
                  "Cod_IVA_Compra," &
                  "Es_Inventariable," &
                  "Cod_Depto_Venta," &
                  "PVP1," &
                  "PVP2," &
                  "PVP3," &
                  "PVP4," &
                  "PVP5,"

        lSelect = lSelect & "Codigo_IVA_Venta," &
                  "Es_Peso," &
                  "Es_Vendible," &
                  "Es_Comisionable,"

        lSelect = lSelect & "Descripcion_Abreviada," &
                  "Descripcion_Ticket," &
                  "Descripcion_Display," &
                  "Descripcion_Graf_Lin_1," &
                  "Descripcion_Graf_Lin_2," &
                  "Descripcion_Graf_Lin_3," &
                  "Proporcion_Ud_Superior," &
                  "Tipo_Envase_Unidad," &
                  "Proveedor_Por_Defecto," &
                  "Descrip_Etiqueta_1," &
                  "Descrip_Etiqueta_2," &
                  "Descrip_Etiqueta_3," &
                  "Dto1," &
                  "Dto2," &
                  "Dto3," &
                  "Dto4," &
                  "Dto5"
        lFrom = "Articulos"
        ' Both bounds are inclusive, so passing 5 and 5 for the family range selects only family
        ' 5, and the other three ranges narrow the result the same way.
        lWhere = String.Format("CodFamilia>={0} AND CodFamilia<={1} AND CodSubfamilia>={2} AND CodSubfamilia<={3} AND Cod_Depto_Venta>={4} AND Cod_Depto_Venta<={5} AND Codigo>={6} AND Codigo<={7}",
                               fi_CodFAM1, fi_CodFAM2, fi_CodSUBFAM1, fi_CodSUBFAM2, fi_CodDepto1, fi_CodDepto2, fi_CodART1, fi_CodART2)

        ' When Inventariable is False no filter is added, so both inventoried and non-inventoried
        ' articles are exported.
        If Inventariable Then lWhere = lWhere & " AND Es_Inventariable='True'"

        lOrderBY = "Codigo"
        oZta.Fill(ods, lSelect, lFrom, lWhere, lOrderBY, True, True, "")
        oZta.Fill(ods_Ivas, "*", "Iva", "", "Codigo", False, True, "")
        ' Used at the line-break test so that the last article gets no trailing newline.
        lRecuentoArticulos = ods.Rows.Count

        For Each oW In ods.Select()

            lLinea = oW.Codigo.ToString & Carc_Separar

            'DESCRIPCION ARTÍCULO
            lLinea = lLinea & oW.Descripcion & Carc_Separar

            'CODIGO FAMILIA
            lLinea = lLinea & oW.CodFamilia & Carc_Separar

            'CODIGO SUBFAMILIA
            lLinea = lLinea & oW.CodSubfamilia & Carc_Separar

            'UPC
            lLinea = lLinea & CapaUtil.zDecimales.bDec(oW.UPC, 3) & Carc_Separar

            'IVA COMPRA
            Dim fi_IVAC As Decimal
            Dim Oiva As DsIva.IvaRow
            ' FindByCodigo looks up the Iva table's key; a purchase tax code with no matching row
            ' is exported as a rate of 0 instead of failing.
            Oiva = ods_Ivas.FindByCodigo(oW.Cod_IVA_Compra)
            If Oiva IsNot Nothing Then
                fi_IVAC = Oiva.Iva
            Else
                fi_IVAC = 0
            End If

            ' Tax rates are passed to bDec with 2, while prices and UPC use 3 and the unit
            ' proportion uses 5.
            lLinea = lLinea & CapaUtil.zDecimales.bDec(fi_IVAC, 2) & Carc_Separar

            'ES INVENTARIABLE
            If oW.Es_Inventariable Then
                lLinea = lLinea & "S" & Carc_Separar
            Else
                lLinea = lLinea & "N" & Carc_Separar
            End If

            'SECCION
            lLinea = lLinea & "3" & Carc_Separar

            'CODIGO DEPARTAMENTO
            lLinea = lLinea & oW.Cod_Depto_Venta & Carc_Separar

            'NOTA: AL EXPORTAR ARTICULOS QUITAMOS DESCUENTOS
            'PVP1
            Dim fi_PVP1 As Decimal
            fi_PVP1 = oW.PVP1
            ' A discount of zero or less leaves the price unchanged; for example, PVP1 10 with
            ' Dto1 25 gives 10 × (1 − 0.25) = 7.5.
            If oW.Dto1 > 0 Then fi_PVP1 = fi_PVP1 * (1 - (oW.Dto1 / 100))

            'PVP2
            Dim fi_PVP2 As Decimal
            fi_PVP2 = oW.PVP2
            If oW.Dto2 > 0 Then fi_PVP2 = fi_PVP2 * (1 - (oW.Dto2 / 100))

            'PVP3
            Dim fi_PVP3 As Decimal
            fi_PVP3 = oW.PVP3
            If oW.Dto3 > 0 Then fi_PVP3 = fi_PVP3 * (1 - (oW.Dto3 / 100))

            'PVP4
            Dim fi_PVP4 As Decimal
            fi_PVP4 = oW.PVP4
            If oW.Dto4 > 0 Then fi_PVP4 = fi_PVP4 * (1 - (oW.Dto4 / 100))

            'PVP5
            Dim fi_PVP5 As Decimal
            fi_PVP5 = oW.PVP5
            If oW.Dto5 > 0 Then fi_PVP5 = fi_PVP5 * (1 - (oW.Dto5 / 100))

            'PVP1
            lLinea = lLinea & CapaUtil.zDecimales.bDec(fi_PVP1, 3) & Carc_Separar

            'PVP2
            lLinea = lLinea & CapaUtil.zDecimales.bDec(fi_PVP2, 3) & Carc_Separar

            'PVP3
            lLinea = lLinea & CapaUtil.zDecimales.bDec(fi_PVP3, 3) & Carc_Separar

            'PVP4
            lLinea = lLinea & CapaUtil.zDecimales.bDec(fi_PVP4, 3) & Carc_Separar

            'PVP5
            lLinea = lLinea & CapaUtil.zDecimales.bDec(fi_PVP5, 3) & Carc_Separar

            'IVA VENTA
            Dim fi_IVAV As Decimal
            Dim oIVAArt As DsIva.IvaRow
            ' Same lookup as the purchase rate, but keyed by the sale tax code; a missing code
            ' again yields 0.
            oIVAArt = ods_Ivas.FindByCodigo(oW.Codigo_IVA_Venta)
            If oIVAArt IsNot Nothing Then
                fi_IVAV = oIVAArt.Iva
            Else
                fi_IVAV = 0
            End If
            lLinea = lLinea & CapaUtil.zDecimales.bDec(fi_IVAV, 2) & Carc_Separar

            'ES PESABLE
            If oW.Es_Peso Then
                lLinea = lLinea & "S" & Carc_Separar
            Else
                lLinea = lLinea & "N" & Carc_Separar
            End If

            'ES VENDIBLE
            If oW.Es_Vendible Then
                lLinea = lLinea & "S" & Carc_Separar
            Else
                lLinea = lLinea & "N" & Carc_Separar
            End If

            'ES COMISIONABLE
            If oW.Es_Comisionable Then
                lLinea = lLinea & "S" & Carc_Separar
            Else
                lLinea = lLinea & "N" & Carc_Separar
            End If

            'DESCRIPCION ABREVIADA
            lLinea = lLinea & oW.Descripcion_Abreviada & Carc_Separar

            'DESCRIPCION_TICKET
            lLinea = lLinea & oW.Descripcion_Ticket & Carc_Separar

            'DESCRIPCION_DISPLAY
            lLinea = lLinea & oW.Descripcion_Display & Carc_Separar

            'DESCRIPCION GRAFICO 1
            lLinea = lLinea & oW.Descripcion_Graf_Lin_1 & Carc_Separar

            'DESCRIPCION GRAFICO 2
            lLinea = lLinea & oW.Descripcion_Graf_Lin_2 & Carc_Separar

            'DESCRIPCION GRAFICO 3
            lLinea = lLinea & oW.Descripcion_Graf_Lin_3 & Carc_Separar

            'PROPORCION UD SUPERIOR
            lLinea = lLinea & CapaUtil.zDecimales.bDec(oW.Proporcion_Ud_Superior, 5) & Carc_Separar

            'TIPO ENVASE UNIDAD
            lLinea = lLinea & oW.Tipo_Envase_Unidad & Carc_Separar

            'CODIGO PROVEEDOR POR DEFECTO
            lLinea = lLinea & oW.Proveedor_Por_Defecto & Carc_Separar

            ' Six constant S fields sit between the default supplier and the three label
            ' descriptions, so the consumer's column positions depend on exactly six being written
            ' here.
            lLinea = lLinea & "S" & Carc_Separar & "S" & Carc_Separar & "S" & Carc_Separar & "S" & Carc_Separar & "S" & Carc_Separar & "S" & Carc_Separar

            'Añadimos las etiquetas
            lLinea = lLinea & oW.Descrip_Etiqueta_1 & Carc_Separar
            lLinea = lLinea & oW.Descrip_Etiqueta_2 & Carc_Separar
            lLinea = lLinea & oW.Descrip_Etiqueta_3 & Carc_Separar

            ' The final field has no separator after it, so each line ends with S or N.
            If lSobreEsArticulos Then
                lLinea = lLinea & "S"
            Else
                lLinea = lLinea & "N"
            End If
            ' With 3 articles the counter is 0 and 1 on the first two passes, so both get a
            ' newline; on the third it is 2, 2 < 2 is false, and no trailing break is added.
            If lLineas < lRecuentoArticulos - 1 Then lLinea += vbNewLine
            lLineas += 1

            ' When no rows match, the loop never runs and lArts stays empty, so empty text is
            ' passed to the write.
            lArts = lArts & lLinea
        Next


        ' Code page 1252 (Windows Western European) sets how accented characters in the
        ' descriptions are encoded in the output file.
        zClsAplicacion.FileSystemVB6.WriteAllTextVB6(Ruta & "\" & "ARTICULOS.TXT", lArts, False, 1252)


    End Sub

#End Region

End Class
