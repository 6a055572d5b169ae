' Exports every article that ArticuloMantenimiento can load to a pipe-delimited text file, one
' article block after another. Each block has a "C" header line with the article's main data, VAT
' rates, prices, flags, descriptions and size/colour definitions, then one "L" line per
' size/colour combination row, then a lone "S" line that closes the block. All lines are gathered
' in one string and written to the file in a single call at the end.
Partial Public Class ArticleImporter2

    Public Shared Sub ResolveSeparator()
        Dim sfich As String = "C:\kaka\tallaycolor.txt"
        Dim itAL As New CapaUtil.zTableAdapter
        Dim itAI As New CapaUtil.zTableAdapter
        Dim dArticulos As New CapaDatos.DsArticulos.ArticulosDataTable
        Dim dIVa As New CapaDatos.DsIva.IvaDataTable
        Dim qArticulo As CapaDatos.DsArticulos.ArticulosRow
        Dim qIva As CapaDatos.DsIva.IvaRow
        Dim qDef As CapaDatos.DsArticulos.Articulos_TyC_DefinicionRow
        Dim qTyc As CapaDatos.DsArticulos.Articulos_TyCRow


        ' One ArticuloMantenimiento instance is reused for every article, so each Leer call
        ' replaces the data read for the previous code.
        Dim pArticulo As New ArticuloMantenimiento(False, False, False, False, False, _
          False, True, True, False, False, False)
        Dim texto As String = ""
        Dim LineaFich As String = ""

        ' Both tables are filled once before the loop, so the per-article VAT lookups below only
        ' scan rows already in memory.
        itAI.Fill(dIVa, "*", "Iva", "", "", False, True, "")
        itAL.Fill(dArticulos, "Codigo", "Articulos", "", "Codigo", True, True, "")

        For Each qArticulo In dArticulos.Select
            ' Articles for which Leer returns False are skipped entirely and get no C, L or S
            ' lines.
            If pArticulo.Leer(qArticulo.Codigo) Then

                '1
                LineaFich = "C" & "|"
                ' Every field is followed by "|", so the field position in the line is fixed. Keep
                ' this order exactly when adding or removing fields.
                LineaFich &= pArticulo.Article.Codigo.ToString & "|"
                '2
                LineaFich &= pArticulo.Article.Descripcion & "|"
                '3
                LineaFich &= pArticulo.Article.CodFamilia & "|"
                '4
                LineaFich &= pArticulo.Article.CodSubfamilia & "|"
                '5
                Dim De As String = CapaUtil.zDecimales.bDec(pArticulo.Article.UPC, 3)
                ' UPC is formatted with 3 decimals, while prices and VAT rates below use 2.
                LineaFich &= De & "|"
                ' Purchase VAT code is turned into its rate by a linear scan of the VAT table,
                ' stopping at the first matching code; an unknown code leaves the literal "0,00".
                Dim Iva1 As String = "0,00"
                Dim CodIva1 As Decimal = pArticulo.Article.Cod_IVA_Compra
                For Each qIva In dIVa.Select
                    If qIva.Codigo = CodIva1 Then
                        Iva1 = CapaUtil.zDecimales.bDec(qIva.Iva, 2)
                        Exit For
                    End If
                Next

                '6
                LineaFich &= Iva1 & "|"
                '7
                If pArticulo.Article.Es_Inventariable Then
                    LineaFich &= "S|"
                Else
                    LineaFich &= "N|"
                End If
                '8
                LineaFich &= pArticulo.Article.Cod_Depto_Venta & "|"
                '9
                Dim Pvp1 As String = CapaUtil.zDecimales.bDec(pArticulo.Article.PVP1, 2)
                Dim Pvp2 As String = CapaUtil.zDecimales.bDec(pArticulo.Article.PVP2, 2)
                Dim Pvp3 As String = CapaUtil.zDecimales.bDec(pArticulo.Article.PVP3, 2)
                Dim Pvp4 As String = CapaUtil.zDecimales.bDec(pArticulo.Article.PVP4, 2)
                Dim Pvp5 As String = CapaUtil.zDecimales.bDec(pArticulo.Article.PVP5, 2)
                ' The five prices are written in order PVP1 to PVP5 as consecutive fields.
                LineaFich &= Pvp1 & "|"
                LineaFich &= Pvp2 & "|"
                LineaFich &= Pvp3 & "|"
                LineaFich &= Pvp4 & "|"
                LineaFich &= Pvp5 & "|"

                ' Same lookup as for the purchase VAT, but keyed by the sales VAT code.
                Dim Iva2 As String = "0,00"
                Dim CodIva2 As Decimal = pArticulo.Article.Codigo_IVA_Venta
                For Each qIva In dIVa.Select
                    If qIva.Codigo = CodIva2 Then
                        Iva2 = CapaUtil.zDecimales.bDec(qIva.Iva, 2)
                        Exit For
                    End If
                Next

                '13
                LineaFich &= Iva2 & "|"
                '14
                If pArticulo.Article.Es_Peso Then
                    LineaFich &= "S|"
                Else
                    LineaFich &= "N|"
                End If
                '15
                If pArticulo.Article.Es_Vendible Then
                    LineaFich &= "S|"
                Else
                    LineaFich &= "N|"
                End If
                '16
                If pArticulo.Article.Es_Comisionable Then
                    LineaFich &= "S|"
                Else
                    LineaFich &= "N|"
                End If
                '17
                LineaFich &= pArticulo.Article.Descripcion_Abreviada & "|"
                '18
                LineaFich &= pArticulo.Article.Descripcion_Ticket & "|"
                '19
                LineaFich &= pArticulo.Article.Descripcion_Display & "|"
                '20
                LineaFich &= pArticulo.Article.Descripcion_Graf_Lin_1 & "|"
                '21
                LineaFich &= pArticulo.Article.Descripcion_Graf_Lin_2 & "|"
                '22
                LineaFich &= pArticulo.Article.Descripcion_Graf_Lin_3 & "|"
                '23
                LineaFich &= pArticulo.Article.Proveedor_Por_Defecto & "|"

                '24
                'Es_ActualizaPrecios_Rect
                'Es_ActualizaPrecios_Desc
                'Es_Modificable_Precio_Rect
                'Es_Modificable_Precio_Desc
                'Es_Modificable_Descrip_Rect
                'Es_Modificable_Descrip_Desc
                LineaFich &= "S|S|S|S|S|S|"
                '25
                LineaFich &= pArticulo.Article.Descrip_Etiqueta_1 & "|"
                '26
                LineaFich &= pArticulo.Article.Descrip_Etiqueta_2 & "|"
                '27
                LineaFich &= pArticulo.Article.Descrip_Etiqueta_3 & "|"
                '28
                LineaFich &= pArticulo.Article.Descrip_Etiqueta_4 & "|"
                '29
                LineaFich &= pArticulo.Article.Descrip_Etiqueta_5 & "|"
                '30
                LineaFich &= pArticulo.Article.Descrip_Etiqueta_6 & "|"
                '31
                LineaFich &= "N|"
                '32
                LineaFich &= pArticulo.Article.Temporada & "|"
                '33
                LineaFich &= pArticulo.Article.Modelo & "|"
                '34
                Dim Cuantas As String = "0"
                ' The checks run in order 1, 2, 3, so the highest active definition wins, not a
                ' count: with only definitions 1 and 3 active, Cuantas is "3".
                If pArticulo.Article.Activar_DefinicionTyC_1 Then
                    Cuantas = "1"
                End If
                If pArticulo.Article.Activar_DefinicionTyC_2 Then
                    Cuantas = "2"
                End If
                If pArticulo.Article.Activar_DefinicionTyC_3 Then
                    Cuantas = "3"
                End If
                LineaFich &= Cuantas & "|"
                '35
                If pArticulo.Article.Aplicar_Precio_PorTyc Then
                    LineaFich &= "S|"
                Else
                    LineaFich &= "N|"
                End If
                '36
                If pArticulo.Article.Activar_DefinicionTyC_1 Then
                    ' An inactive definition still writes an empty field, so positions of the
                    ' later fields do not shift.
                    LineaFich &= pArticulo.Article.Nombre_DefinicionTyC_1 & "|"
                Else
                    LineaFich &= "|"
                End If
                '37
                If pArticulo.Article.Activar_DefinicionTyC_2 Then
                    LineaFich &= pArticulo.Article.Nombre_DefinicionTyC_2 & "|"
                Else
                    LineaFich &= "|"
                End If
                '38
                If pArticulo.Article.Activar_DefinicionTyC_3 Then
                    LineaFich &= pArticulo.Article.Nombre_DefinicionTyC_3 & "|"
                Else
                    LineaFich &= "|"
                End If
                '39
                Dim Def1 As String = ""
                If pArticulo.Article.Activar_DefinicionTyC_1 Then
                    ' Values of definition 1 are read from Lin(7) rows with NumD='1', sorted by
                    ' Posicion_Visual, and joined with "\". Values "S", "M", "L" give "S\M\L"
                    ' after the trailing backslash is cut.
                    For Each qDef In pArticulo.Lin(7).Select("NumD='1'", "Posicion_Visual")
                        Def1 = Def1 & qDef.Descripcion & "\"
                    Next
                    ' The guard keeps Substring from running on an empty string when the
                    ' definition has no rows.
                    If Def1 <> "" Then
                        Def1 = Def1.Substring(0, Def1.Length - 1)
                    End If
                End If
                LineaFich &= Def1 & "|"
                '40
                Dim Def2 As String = ""
                ' Same join as definition 1, for rows with NumD='2'.
                If pArticulo.Article.Activar_DefinicionTyC_2 Then
                    For Each qDef In pArticulo.Lin(7).Select("NumD='2'", "Posicion_Visual")
                        Def2 = Def2 & qDef.Descripcion & "\"
                    Next
                    If Def2 <> "" Then
                        Def2 = Def2.Substring(0, Def2.Length - 1)
                    End If
                End If
                LineaFich &= Def2 & "|"
                '41
                Dim Def3 As String = ""
                ' Same join as definition 1, for rows with NumD='3'.
                If pArticulo.Article.Activar_DefinicionTyC_3 Then
                    For Each qDef In pArticulo.Lin(7).Select("NumD='3'", "Posicion_Visual")
                        Def3 = Def3 & qDef.Descripcion & "\"
                    Next
                    If Def3 <> "" Then
                        Def3 = Def3.Substring(0, Def3.Length - 1)
                    End If
                End If
                ' Def3 is the last header field, so no "|" follows it before the line break.
                LineaFich &= Def3
                LineaFich &= vbNewLine
                texto &= LineaFich

                Dim Linea1 As Decimal
                Dim Linea2 As Decimal
                Dim Linea3 As Decimal
                ' Each Lin(8) row is one size/colour combination; D1 to D3 hold the IdLinea of the
                ' chosen value in each definition.
                For Each qTyc In pArticulo.Lin(8).Select
                    Linea1 = qTyc.D1
                    Linea2 = qTyc.D2
                    Linea3 = qTyc.D3
                    ' Def1 to Def3 are reset per row, so a row with no value for a definition
                    ' writes an empty field instead of the previous row's text.
                    Def1 = ""
                    ' Only positive ids are looked up; zero or a negative id leaves the field
                    ' empty. For D1 = 4 the filter reads NumD='1' AND IdLinea='4', and only the
                    ' first matching description is used.
                    If Linea1 > 0 Then
                        Dim Cadena As String = "NumD='1'" & " AND " & "IdLinea='" & Linea1.ToString & "'"
                        For Each qDef In pArticulo.Lin(7).Select(Cadena)
                            Def1 = qDef.Descripcion
                            Exit For
                        Next
                    End If
                    Def2 = ""
                    ' Same lookup as for D1, but against definition 2 rows.
                    If Linea2 > 0 Then
                        Dim Cadena As String = "NumD='2'" & " AND " & "IdLinea='" & Linea2.ToString & "'"
                        For Each qDef In pArticulo.Lin(7).Select(Cadena)
                            Def2 = qDef.Descripcion
                            Exit For
                        Next
                    End If
                    Def3 = ""
                    ' Same lookup as for D2, but against definition 3 rows.
                    If Linea3 > 0 Then
                        Dim Cadena As String = "NumD='3'" & " AND " & "IdLinea='" & Linea3.ToString & "'"
                        For Each qDef In pArticulo.Lin(7).Select(Cadena)
                            Def3 = qDef.Descripcion
                            Exit For
                        Next
                    End If
                    ' The L line has the three value names, five prices, three pairs of PReb and
                    ' DtoReb values with 2 decimals, and the alternative code last without a
                    ' trailing "|".
                    LineaFich = "L" & "|"
                    LineaFich &= Def1 & "|"
                    LineaFich &= Def2 & "|"
                    LineaFich &= Def3 & "|"
                    LineaFich &= CapaUtil.zDecimales.bDec(qTyc.PVP1, 2) & "|"
                    LineaFich &= CapaUtil.zDecimales.bDec(qTyc.PVP2, 2) & "|"
                    LineaFich &= CapaUtil.zDecimales.bDec(qTyc.PVP3, 2) & "|"
                    LineaFich &= CapaUtil.zDecimales.bDec(qTyc.PVP4, 2) & "|"
                    LineaFich &= CapaUtil.zDecimales.bDec(qTyc.PVP5, 2) & "|"
                    LineaFich &= CapaUtil.zDecimales.bDec(qTyc.PReb1, 2) & "|"
                    LineaFich &= CapaUtil.zDecimales.bDec(qTyc.DtoReb1, 2) & "|"
                    LineaFich &= CapaUtil.zDecimales.bDec(qTyc.PReb2, 2) & "|"
                    LineaFich &= CapaUtil.zDecimales.bDec(qTyc.DtoReb2, 2) & "|"
                    LineaFich &= CapaUtil.zDecimales.bDec(qTyc.PReb3, 2) & "|"
                    LineaFich &= CapaUtil.zDecimales.bDec(qTyc.DtoReb3, 2) & "|"
                    LineaFich &= qTyc.CodigoAlternativo
                    LineaFich &= vbNewLine
                    texto &= LineaFich
                Next
                '------------------------
                LineaFich = "S"
                ' The S line ends the article block even when the article has no size/colour rows.
                texto &= LineaFich & vbNewLine
            End If

        Next
        ' The file is written only after the loop ends, using code page 1252, so an exception
        ' inside the loop leaves no file written by this call.
        CapaUtil.zClsAplicacion.FileSystemVB6.WriteAllTextVB6(sfich, texto, False, 1252)
    End Sub

End Class
