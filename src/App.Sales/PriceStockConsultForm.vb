' Resolves a scanned or typed code to an article and shows its price and stock details.
' EvaluarCodigoLeido first tries the code as a direct PLU in the current tariff, then falls back
' to alternative codes and, when sizes and colours are enabled, barcodes. It rejects articles with
' any associated fast-food, menu, pack or treatment code, or with proportions 2 to 9 active. For
' size/colour articles it fills a TallaColorCopa from the barcode match or from TyCSelectionForm.
' Only after all of that does it store the results in the gCodigosLeidosTarifa fields and call the
' display routines, while MapStateCode is a separate fixed lookup.
Partial Public Class PriceStockConsultForm

    Private jEs_TyC_Mandatory As Boolean
    Private gTPV_De_Servicio As Integer
    ''' <summary>
    ''' Last accepted article row; written only at the end of a successful EvaluarCodigoLeido, so
    ''' every early exit leaves the previous article's value here.
    ''' </summary>
    Private gCodigosLeidosTarifa_Articulo As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow
    ''' <summary>
    ''' Profile row of the last accepted code; stays Nothing when that code was resolved through the
    ''' alternative-code path rather than as a direct PLU.
    ''' </summary>
    Private gCodigosLeidosTarifa_ArticuloPerfil As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow
    ''' <summary>
    ''' Size/colour selection of the last accepted code; its TyC field is False unless a combination
    ''' was resolved or chosen.
    ''' </summary>
    Private gCodigosLeidosTarifa_TycCopaV As CapaUtil.ModTiposTpv.TallaColorCopa
    Private gCodigosLeidosTarifa_Ultimo As Decimal
    ''' <summary>
    ''' Tariff passed to the non-profile lookup; the profile lookup uses gArticulosPerfil.Tarifa
    ''' instead.
    ''' </summary>
    Private gTarifaUltimaVista_Actual As Decimal
    ''' <summary>
    ''' Selects the data source for every lookup in EvaluarCodigoLeido: True reads through
    ''' gArticulosPerfil, False through gArticulos and ModArticulos.
    ''' </summary>
    Private gEs_Calculadora_PLUs_Perfiles As Boolean

    '----------------------------------------------------------------------------------------------------------
    ' procesar codigo leido o codigo tecleado
    '----------------------------------------------------------------------------------------------------------
    Private Sub EvaluarCodigoLeido(jCodigoLeido As String)
        ' Null or empty input does nothing at all, not even the panel setup below.
        If Not String.IsNullOrEmpty(jCodigoLeido) Then
            'Traemos los datos de los precios y el stocks presentamos ventanas de información
            PonerPropiedadesPanelPrecios()

            Dim jArticulo As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow, jArticuloPerfil As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow, jValidarTycCopa As CapaUtil.ModTiposTpv.TallaColorCopa
            jArticulo = Nothing : jArticuloPerfil = Nothing : jValidarTycCopa = Nothing
            Dim jTycCopa As CapaDatos.DsParametrosTpv.Tpv_ArticulosTyCPreciosRow
            ' TallaColorCopa is assigned Nothing and then has a field set, so it is a value type;
            ' Nothing resets all its fields to their defaults.
            jTycCopa = Nothing : jValidarTycCopa.TyC = False
            Dim jCodigoALeerAlt As Decimal = 0
            Dim jCodigoLeidoCBInf_PLUAlt As Decimal = 0
            ' Non-numeric text such as "12A" leaves 0 here, and that 0 is what the first PLU
            ' lookup receives.
            Decimal.TryParse(jCodigoLeido, jCodigoLeidoCBInf_PLUAlt)
            If gEs_Calculadora_PLUs_Perfiles Then
                jArticuloPerfil = gArticulosPerfil.Articulos.Leer_TblArticulos(jCodigoLeidoCBInf_PLUAlt, gArticulosPerfil.Tarifa)
            Else
                jArticuloPerfil = gArticulos.Leer_TblArticulos(jCodigoLeidoCBInf_PLUAlt, gTarifaUltimaVista_Actual)
            End If

            ' A direct PLU hit is checked on its profile row, and the general article row is then
            ' fetched by the same PLU.
            If jArticuloPerfil IsNot Nothing Then
                If jArticuloPerfil.CodigoAsocFastFood > 0 Then
                    CapaUtil.zInterCU.MessageBoxOk(String.Format(Traducs.Traducs.Traduc(4401), jCodigoLeido), MessageBoxIcon.Exclamation, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                    Exit Sub
                End If
                If jArticuloPerfil.CodigoAsocMenu > 0 Then
                    CapaUtil.zInterCU.MessageBoxOk(String.Format(Traducs.Traducs.Traduc(4402), jCodigoLeido), MessageBoxIcon.Exclamation, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                    Exit Sub
                End If
                If jArticuloPerfil.CodigoAsocPack > 0 Then
                    CapaUtil.zInterCU.MessageBoxOk(String.Format(Traducs.Traducs.Traduc(15364), jCodigoLeido), MessageBoxIcon.Exclamation, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                    Exit Sub
                End If
                If jArticuloPerfil.CodigoAsocTratamiento > 0 Then
                    CapaUtil.zInterCU.MessageBoxOk(String.Format(Traducs.Traducs.Traduc(4403), jCodigoLeido), MessageBoxIcon.Exclamation, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                    Exit Sub
                End If
                ' Any one of the eight proportion flags is enough to refuse the article.
                If jArticuloPerfil.Activar_Proporcion_2 OrElse jArticuloPerfil.Activar_Proporcion_3 OrElse jArticuloPerfil.Activar_Proporcion_4 OrElse jArticuloPerfil.Activar_Proporcion_5 OrElse jArticuloPerfil.Activar_Proporcion_6 OrElse jArticuloPerfil.Activar_Proporcion_7 OrElse jArticuloPerfil.Activar_Proporcion_8 OrElse jArticuloPerfil.Activar_Proporcion_9 Then
                    CapaUtil.zInterCU.MessageBoxOk(String.Format(Traducs.Traducs.Traduc(4404), jCodigoLeido), MessageBoxIcon.Exclamation, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                    Exit Sub
                End If
                If gEs_Calculadora_PLUs_Perfiles Then
                    ' This lookup may return Nothing; that case falls through to the not-found
                    ' message further down.
                    jArticulo = gArticulosPerfil.Articulos.BuscarArticulo_Por_PLU(jCodigoLeidoCBInf_PLUAlt)
                Else
                    jArticulo = gArticulos.BuscarArticulo_Por_PLU(jCodigoLeidoCBInf_PLUAlt)
                End If
            Else
                'Buscamos en tabla de códigos Alternativos
                Dim jCodigoAux As String = jCodigoLeido
                ' Stays 0 unless the resolved code is purely numeric, and only a positive value
                ' lets the lookup continue.
                Dim jCodigoAuxDecimal As Decimal = 0
                If CapaUtil.zRutinas.IsNumericoPuro(jCodigoLeido) Then
                    ' Leading zeros are stripped only from purely numeric text, e.g. "000123"
                    ' becomes "123", while jCodigoAux keeps the original text for display.
                    jCodigoLeido = jCodigoLeido.TrimStart(New Char() {"0"c})
                End If
                If gEs_Calculadora_PLUs_Perfiles Then
                    ' On this path jCodigoLeido itself is not replaced, so the stripped text is
                    ' what gets treated as the PLU below.
                    gArticulosPerfil.Get_ArticuloPorPLU(jCodigoLeido, jCodigoALeerAlt, jTycCopa)
                Else
                    Dim jCodigoEncontrado As Decimal
                    ' The found code replaces the entered text; if nothing matches and
                    ' sizes/colours are on, the barcode lookup is tried and may also supply
                    ' jTycCopa.
                    jCodigoEncontrado = ModArticulos.BuscarArticulo_Por_PLU(jCodigoLeido, jCodigoALeerAlt, True, True)
                    If jCodigoEncontrado = 0 AndAlso FeatureFlags.TallasYColoresActivas() Then
                        jCodigoEncontrado = Get_CodigoPorCodigoBarras(jCodigoLeido)
                        jTycCopa = gArticulos.Leer_TblArticulosTyCPrecios(jCodigoLeido)
                    End If
                    ' A code that matched nothing becomes "0" here, which then fails the positive
                    ' check below.
                    jCodigoLeido = jCodigoEncontrado.ToString
                End If
                If CapaUtil.zRutinas.IsNumericoPuro(jCodigoLeido) Then
                    jCodigoAuxDecimal = CDec(jCodigoLeido)
                End If
                If jCodigoAuxDecimal > 0 Then
                    ' Shows the entered text when it differs from the resolved code, e.g. "000123"
                    ' resolved to 123 leaves "000123" on the label.
                    If jCodigoLeido.Trim() <> jCodigoAux.Trim() Then
                        EnteredValueLabel.Text = jCodigoAux
                    End If
                    ' Re-formats the code through Decimal so the PLU lookups and the messages use
                    ' its numeric form.
                    jCodigoLeido = jCodigoAuxDecimal.ToString
                    If gEs_Calculadora_PLUs_Perfiles Then
                        jArticulo = gArticulosPerfil.Articulos.BuscarArticulo_Por_PLU(CDec(jCodigoLeido))
                    Else
                        jArticulo = gArticulos.BuscarArticulo_Por_PLU(CDec(jCodigoLeido))
                    End If
                    ' The same rejection checks as the direct-PLU branch, applied here to the
                    ' general article row because jArticuloPerfil stays Nothing on this path.
                    If jArticulo IsNot Nothing Then
                        If jArticulo.CodigoAsocFastFood > 0 Then
                            CapaUtil.zInterCU.MessageBoxOk(String.Format(Traducs.Traducs.Traduc(4401), jCodigoLeido), MessageBoxIcon.Exclamation, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                            Exit Sub
                        End If
                        If jArticulo.CodigoAsocMenu > 0 Then
                            CapaUtil.zInterCU.MessageBoxOk(String.Format(Traducs.Traducs.Traduc(4402), jCodigoLeido), MessageBoxIcon.Exclamation, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                            Exit Sub
                        End If
                        If jArticulo.CodigoAsocPack > 0 Then
                            CapaUtil.zInterCU.MessageBoxOk(String.Format(Traducs.Traducs.Traduc(15364), jCodigoLeido), MessageBoxIcon.Exclamation, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                            Exit Sub
                        End If
                        If jArticulo.CodigoAsocTratamiento > 0 Then
                            CapaUtil.zInterCU.MessageBoxOk(String.Format(Traducs.Traducs.Traduc(4403), jCodigoLeido), MessageBoxIcon.Exclamation, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                            Exit Sub
                        End If
                        If jArticulo.CodigoAsocPack > 0 Then
                            CapaUtil.zInterCU.MessageBoxOk(String.Format(Traducs.Traducs.Traduc(15236), jCodigoLeido), MessageBoxIcon.Exclamation, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                            Exit Sub
                        End If
                        If jArticulo.Es_Activar_Proporcion_2 OrElse jArticulo.Es_Activar_Proporcion_3 OrElse jArticulo.Es_Activar_Proporcion_4 OrElse jArticulo.Es_Activar_Proporcion_5 OrElse jArticulo.Es_Activar_Proporcion_6 OrElse jArticulo.Es_Activar_Proporcion_7 OrElse jArticulo.Es_Activar_Proporcion_8 OrElse jArticulo.Es_Activar_Proporcion_9 Then
                            CapaUtil.zInterCU.MessageBoxOk(String.Format(Traducs.Traducs.Traduc(4404), jCodigoLeido), MessageBoxIcon.Exclamation, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                            Exit Sub
                        End If
                    End If
                End If
            End If

            ' By this point jCodigoLeido may hold the resolved code, or "0", rather than the text
            ' that was entered.
            If jArticulo Is Nothing Then
                CapaUtil.zInterCU.MessageBoxOk(String.Format(Traducs.Traducs.Traduc(4405), jCodigoLeido), MessageBoxIcon.Exclamation, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            End If

            ' Size/colour handling runs only when the feature is enabled and the article itself is
            ' flagged for it.
            If FeatureFlags.TallasYColoresActivas() AndAlso jArticulo.TyC Then
                Dim jTablaTyC As CapaDatos.DsParametrosTpv.Tpv_ArticulosTyCDataTable
                If gEs_Calculadora_PLUs_Perfiles Then
                    jTablaTyC = gArticulosPerfil.Articulos.Leer_TblArticulosTyC(jArticulo)
                Else
                    jTablaTyC = gArticulos.Leer_TblArticulosTyC(jArticulo)
                End If
                ' jTycCopa is set only when a lookup by code returned a size/colour combination;
                ' otherwise the selection form below is used.
                If jTycCopa IsNot Nothing Then
                    Try
                        Dim jLineaTyC As CapaDatos.DsParametrosTpv.Tpv_ArticulosTyCRow
                        Dim jLineasTyC As CapaDatos.DsParametrosTpv.Tpv_ArticulosTyCRow()
                        ' Each dimension is filled only when its id is positive, exactly one row
                        ' matches, and that row activates the dimension, e.g. D1 = 5 filters on
                        ' "NumD = '1' AND IdLinea = '5'".
                        If jTycCopa.D1 > 0 Then
                            jLineasTyC = CType(jTablaTyC.Select(String.Format("NumD = '1' AND IdLinea = '{0}'", jTycCopa.D1)), CapaDatos.DsParametrosTpv.Tpv_ArticulosTyCRow())
                            If jLineasTyC.Length = 1 Then
                                jLineaTyC = jLineasTyC(0)
                                If jLineaTyC.Activar_DefinicionTyC_1 Then
                                    jValidarTycCopa.NumD1 = jTycCopa.D1
                                    jValidarTycCopa.NombreD1 = jLineaTyC.Nombre_DefinicionTyC_1
                                    jValidarTycCopa.DescripcionD1 = jLineaTyC.Descripcion
                                End If
                            End If
                        End If
                        If jTycCopa.D2 > 0 Then
                            jLineasTyC = CType(jTablaTyC.Select(String.Format("NumD = '2' AND IdLinea = '{0}'", jTycCopa.D2)), CapaDatos.DsParametrosTpv.Tpv_ArticulosTyCRow())
                            If jLineasTyC.Length = 1 Then
                                jLineaTyC = jLineasTyC(0)
                                If jLineaTyC.Activar_DefinicionTyC_2 Then
                                    jValidarTycCopa.NumD2 = jTycCopa.D2
                                    jValidarTycCopa.NombreD2 = jLineaTyC.Nombre_DefinicionTyC_2
                                    jValidarTycCopa.DescripcionD2 = jLineaTyC.Descripcion
                                End If
                            End If
                        End If
                        If jTycCopa.D3 > 0 Then
                            jLineasTyC = CType(jTablaTyC.Select(String.Format("NumD = '3' AND IdLinea = '{0}'", jTycCopa.D3)), CapaDatos.DsParametrosTpv.Tpv_ArticulosTyCRow())
                            If jLineasTyC.Length = 1 Then
                                jLineaTyC = jLineasTyC(0)
                                If jLineaTyC.Activar_DefinicionTyC_3 Then
                                    jValidarTycCopa.NumD3 = jTycCopa.D3
                                    jValidarTycCopa.NombreD3 = jLineaTyC.Nombre_DefinicionTyC_3
                                    jValidarTycCopa.DescripcionD3 = jLineaTyC.Descripcion
                                End If
                            End If
                        End If
                        ' The selection is marked valid once this block completes, even if none of
                        ' the three dimensions matched.
                        jValidarTycCopa.PLU = jArticulo.Codigo
                        jValidarTycCopa.TyC = True
                    Catch ex As Exception
                        CapaUtil.zInterCU.MessageBoxOk(String.Format(Traducs.Traducs.Traduc(4406), jCodigoLeido), MessageBoxIcon.Exclamation, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                        Exit Sub
                    End Try
                End If
                ' Falls back to the selection form when no combination came from the code; the
                ' method returns if jTycImport0 is still True after Seleccionar, and otherwise
                ' marks the selection valid for this article.
                If Not jValidarTycCopa.TyC Then
                    Using FTYC As New TyCSelectionForm
                        Dim jTycImport0 As Boolean = True
                        FTYC.Seleccionar(jArticuloPerfil, jTablaTyC, jValidarTycCopa, jTycImport0, jArticulo)
                        If jTycImport0 Then Exit Sub
                        jValidarTycCopa.TyC = True
                        jValidarTycCopa.PLU = jArticulo.Codigo
                    End Using
                End If
            End If

            ' Reached only when every check has passed; the three fields are written together
            ' before the display calls.
            gCodigosLeidosTarifa_Articulo = jArticulo
            gCodigosLeidosTarifa_TycCopaV = jValidarTycCopa
            gCodigosLeidosTarifa_ArticuloPerfil = jArticuloPerfil
            ' jArticuloPerfil can be Nothing here when the article was found through the
            ' alternative-code path.
            MostrarDatosArticulo(jArticuloPerfil)
            MostrarStockArticulo()
        End If
    End Sub

    ''' <summary>
    ''' Maps ten specific codes to fixed negative values and anything else to -1, e.g. 87 gives -21
    ''' and 88 gives -1.
    ''' </summary>
    Friend Shared Function MapStateCode(codigo As Integer) As Integer
        Select Case codigo
            Case 87
                Return -21
            Case 96
                Return -60
            Case 98
                Return -32
            Case 99
                Return -57
            Case 103
                Return -49
            Case 106
                Return -14
            Case 107
                Return -58
            Case 108
                Return -56
            Case 110
                Return -6
            Case 112
                Return -52
            Case Else
                Return -1
        End Select
    End Function
End Class
