Imports CapaUtil
Imports CapaUtil.zClsListado

Partial Public Class ParameterListing
    Inherits ReportUtilCRXI.zClsListadoCrystal

    ''' <summary>
    ''' Writes the listing as text lines on a ticket printer; each report overrides it.
    ''' </summary>
    Protected Overridable Sub ImprimirListado(ByVal VTrabajo As zClsListado.VarTrabajo, ByVal Impresora As PrintSettings, ByVal ImpresionGeneral As zClsImpresionGeneral)
    End Sub

    Partial Public Class ParameterPrompt
        Inherits PedirValorParametro

        ''' <summary>
        ''' Asks the user for one report parameter and writes the choice to oDefinicionParam.Valor.
        ''' On cancel or an empty choice, the previous Valor stays.
        ''' </summary>
        Public Overrides Sub PedirValor(ByVal iTipo As Integer, ByVal oDefinicionParam As ClsParametro, ByVal bIgnorarLlamadasManuales As Boolean)
            Dim sValor As String = ""
            Dim iValor As Integer = 0
            Dim bCanceled As Boolean
            Dim sSelect As String = ""
            Dim sCampos As String = ""
            Dim bEntero As Boolean

            ' The conversion happens first, so every comparison below uses the converted type,
            ' including the base-class cutoff.
            If bIgnorarLlamadasManuales Then
                iTipo = ConvertirTipoSinLlamadaManual(iTipo)
            End If


            ' Types up to PedirValorParametro.Numero are handled by the base class. Every type
            ' above it is a search handled here.
            If iTipo <= PedirValorParametro.Numero Then
                MyBase.PedirValor(iTipo, oDefinicionParam, bIgnorarLlamadasManuales)

            Else
                If iTipo = LlamadaBuscarVentas Then
                    ' On cancel the parameter keeps its previous Valor. The same rule holds for
                    ' every dialog in this method.
                    LookupService.BuscarVentas(sValor, bCanceled)
                    If Not bCanceled Then
                        oDefinicionParam.Valor = sValor
                    End If

                ElseIf iTipo = LlamadaBuscarSeriesTpv Then 'BuscarSeriesTpvVentas 
                    Dim oDatosSeriesTpv As New CapaDatos.DsSeriesTpv.SeriesTpvDataTable
                    Dim oAdaptador As New zTableAdapter
                    Dim oRSeriesTpv As CapaDatos.DsSeriesTpv.SeriesTpvRow
                    ' Only series with Serie_Inactiva = 'False' are offered. If the user picks
                    ' nothing, Valor is left as it was; bCanceled is not set in this branch.
                    oAdaptador.Fill(oDatosSeriesTpv, "*", "SeriesTpv", "Serie_Inactiva = 'False'", "", False, True, "")
                    oRSeriesTpv = LookupService.BuscarSerieTpv(oDatosSeriesTpv)
                    If oRSeriesTpv IsNot Nothing Then
                        oDefinicionParam.Valor = oRSeriesTpv.Serie
                    End If

                ElseIf iTipo = LlamadaBuscarSeriesTpvTipoDoc6 Then
                    Dim oDatosSeriesTpv As New CapaDatos.DsSeriesTpv.SeriesTpvDataTable
                    Dim oAdaptador As New zTableAdapter
                    Dim oRSeriesTpv As CapaDatos.DsSeriesTpv.SeriesTpvRow
                    ' Same as the branch above, limited further to Tipo_Documento=6.
                    oAdaptador.Fill(oDatosSeriesTpv, "*", "SeriesTpv", "Serie_Inactiva = 'False' AND Tipo_Documento=6", "", False, True, "")
                    oRSeriesTpv = LookupService.BuscarSerieTpv(oDatosSeriesTpv)
                    If oRSeriesTpv IsNot Nothing Then
                        oDefinicionParam.Valor = oRSeriesTpv.Serie
                    End If

                ElseIf iTipo = LlamadaBuscarBoton Then
                    LookupService.BuscarBoton(sValor, bCanceled)
                    If Not bCanceled Then
                        oDefinicionParam.Valor = sValor
                    End If

                ElseIf iTipo = LlamadaBuscarFormasDePago Then
                    ' A positive code is stored as text. Zero or less stores "T", so the listing
                    ' receives "T" instead of a code.
                    LookupService.BuscarFormasDePago(iValor, bCanceled, True)
                    If Not bCanceled Then
                        If iValor > 0 Then
                            oDefinicionParam.Valor = CStr(iValor)
                        Else
                            oDefinicionParam.Valor = "T"
                        End If
                    End If
                ElseIf iTipo = LlamadaBuscarClienteSDO Then
                    'BuscarClienteSDO
                    LookupService.BuscarClienteSDO(iValor, bCanceled)
                    ' Stored as an Integer rather than text, and only when above zero. A zero
                    ' result leaves Valor unchanged.
                    If Not bCanceled Then
                        If iValor > 0 Then
                            oDefinicionParam.Valor = iValor
                        End If
                    End If

                Else
                    If iTipo = LlamadaBuscarElementoHostelero2 Then
                        LookupService.BuscarElementoHostelero_Tipo2(iValor, bCanceled)
                        If Not bCanceled Then
                            If iValor > 0 Then
                                oDefinicionParam.Valor = iValor
                            End If
                        End If
                    ElseIf iTipo = LlamadaBuscarElementoHostelero1 Then
                        ' Unlike type 2 above, the result is stored even when it is zero.
                        LookupService.BuscarElementoHostelero_Tipo1(iValor, bCanceled)
                        If Not bCanceled Then
                            oDefinicionParam.Valor = iValor
                        End If
                    Else

                        ' Each block below maps one search type to a table (sSelect) and a column
                        ' list (sCampos). bEntero marks the Num variants, whose choice is stored
                        ' as a Decimal from column 0. Txt variants store column 1. The blocks are
                        ' separate Ifs, so a later match overwrites an earlier one.
                        If iTipo = BuscarTerminalesNum Or iTipo = BuscarTerminalesTxt Then
                            sSelect = "Terminales"
                            sCampos = "Codigo,Descripcion,Codigo_Local"
                            If iTipo = BuscarTerminalesNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarClientesNum Or iTipo = BuscarClientesTxt Then
                            sSelect = "Clientes"
                            ' The column list depends on two settings. When both are on, the Alias
                            ' list wins because it is assigned later. When neither is on, the same
                            ' Alias list is used.
                            If AppConfiguration.UsaCamposClientePoblacion() Then
                                sCampos = "Codigo,Nombre_Fiscal,Nombre_Comercial,Codigo_Postal,Poblacion,Tel_Fijo,Tel_Movil,Nif"
                            End If
                            If AppConfiguration.UsaCamposClienteAlias() Then
                                sCampos = "Codigo,Nombre_Fiscal,Nombre_Comercial,Alias,Nif,Codigo_Postal,Tel_Fijo,Tel_Movil"
                            End If
                            If Not AppConfiguration.UsaCamposClientePoblacion() AndAlso Not AppConfiguration.UsaCamposClienteAlias() Then
                                sCampos = "Codigo,Nombre_Fiscal,Nombre_Comercial,Alias,Nif,Codigo_Postal,Tel_Fijo,Tel_Movil"
                            End If

                            If iTipo = BuscarClientesNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarClientesSDONum Or iTipo = BuscarClientesSDOTxt Then
                            sSelect = "Clientes_SDO"
                            sCampos = "Codigo,Nombre,Direccion,Numero,Codigo_Postal,Poblacion,Tel_Fijo,Tel_Movil"
                            If iTipo = BuscarClientesSDONum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarSalonesNum Then
                            sSelect = "Salones"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarDepartamentosNum Or iTipo = BuscarDepartamentosTxt Then
                            sSelect = "Departamentos"
                            sCampos = "Codigo,Descripcion,Descripcion_Abreviada"
                            If iTipo = BuscarDepartamentosNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarCallesNum Or iTipo = BuscarCallesTxt Then
                            sSelect = "Calles"
                            sCampos = "Codigo,Codigo_Zona,Nombre_Calle,Num_Inicial_Par,Num_Final_Par,Num_Inicial_Impar,Num_Final_Impar"
                            If iTipo = BuscarCallesNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarAgenciasTransporteNum Or iTipo = BuscarAgenciasTransporteTxt Then
                            sSelect = "Agencias_Transporte"
                            sCampos = "Codigo,Nombre"
                            If iTipo = BuscarAgenciasTransporteNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarDefinicionMenuNum Or iTipo = BuscarDefinicionMenuTxt Then
                            sSelect = "DefinicionMenu"
                            sCampos = "Codigo,Descripcion"
                            If iTipo = BuscarDefinicionMenuNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarRelacionesPublicasNum Or iTipo = BuscarRelacionesPublicasTxt Then
                            sSelect = "Relaciones_Publicas"
                            sCampos = "Codigo,Nombre"
                            If iTipo = BuscarRelacionesPublicasNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarPerfilesTerminalNum Then
                            sSelect = "Perfiles_Terminal"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarMedioDeCobrosNum Then
                            sSelect = "MedioDeCobros"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarTiposGastosNum Then
                            sSelect = "Tipos_Gastos"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarLocalesNum Then
                            sSelect = "Locales"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarFormasDePagoNum Then
                            sSelect = "FormasDePago"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If
                        If iTipo = BuscarTurnosNum Then
                            sSelect = "Turnos"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarBonosCabeceraNum Then
                            sSelect = "Bonos_Cabecera"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarRepresentantesNum Or iTipo = BuscarRepresentantesTxt Then
                            sSelect = "Representantes"
                            sCampos = "Codigo,Nombre"
                            If iTipo = BuscarRepresentantesNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarModistasNum Or iTipo = BuscarModistasTxt Then
                            sSelect = "Modistas"
                            sCampos = "Codigo,Nombre"
                            If iTipo = BuscarModistasNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarComentariosNum Or iTipo = BuscarComentariosTxt Then
                            sSelect = "Comentarios"
                            sCampos = "Codigo,Descripcion,Descripcion_Abreviada,Grupo"
                            If iTipo = BuscarComentariosNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarZonasNum Then
                            sSelect = "Zonas"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarTiposClientesNum Then
                            sSelect = "Tipos_Clientes"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarFamiliasNum Or iTipo = BuscarFamiliasTxt Then
                            sSelect = "Familias"
                            sCampos = "Codigo,Descripcion"
                            If iTipo = BuscarFamiliasNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarSubFamiliasNum Or iTipo = BuscarSubFamiliasTxt Then
                            sSelect = "SubFamilias"
                            sCampos = "Codigo,Descripcion"
                            If iTipo = BuscarSubFamiliasNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarAlmacenesNum Or iTipo = BuscarAlmacenesTxt Then
                            sSelect = "Almacenes"
                            sCampos = "Codigo,Descripcion"
                            If iTipo = BuscarAlmacenesNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarProveedoresNum Or iTipo = BuscarProveedoresTxt Then
                            sSelect = "Proveedores"
                            sCampos = "Codigo,Nombre,Codigo_Postal,Nif,Telefono"
                            If iTipo = BuscarProveedoresNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarPoblacionesNum Then
                            sSelect = "Poblaciones"
                            sCampos = "Codigo,Poblacion,Provincia"
                            bEntero = True
                        End If

                        If iTipo = BuscarConceptosCajaNum Or iTipo = BuscarConceptosCajaTxt Then
                            sSelect = "Conceptos_Caja"
                            sCampos = "Codigo,Concepto,Descripcion_Apunte"
                            If iTipo = BuscarConceptosCajaNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarTiposArticulosNum Then
                            sSelect = "Tipos_Articulos"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarMarcasNum Then
                            sSelect = "Marcas"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarGrupoComentariosNum Or iTipo = BuscarGrupoComentariosTxt Then
                            sSelect = "GrupoComentarios"
                            sCampos = "Codigo,Descripcion,Descripcion_Abreviada"
                            If iTipo = BuscarGrupoComentariosNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If

                        End If

                        If iTipo = BuscarArticulosNum Or iTipo = BuscarArticulosTxt Then
                            sSelect = "Articulos"
                            sCampos = "Codigo,Descripcion,Descripcion_Abreviada,Cod_Depto_Venta"
                            If iTipo = BuscarArticulosNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If

                        End If

                        If iTipo = BuscarMotivosTraspasoNum Or iTipo = BuscarMotivosTraspasoTxt Then
                            sSelect = "MotivosDeTraspaso"
                            sCampos = "Codigo,Descripcion"
                            If iTipo = BuscarMotivosTraspasoNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If

                        End If

                        If iTipo = BuscarTipoAlbaranCompraNum Then
                            sSelect = "TipoAlbaranCompra"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarDefinicionFastFoodNum Or iTipo = BuscarDefinicionFastFoodTxt Then
                            sSelect = "DefinicionFastFood"
                            sCampos = "Codigo,Descripcion"
                            If iTipo = BuscarDefinicionFastFoodNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If


                        If iTipo = BuscarCamarerosNum Then
                            sSelect = "Camareros"
                            sCampos = "Codigo,Nombre"
                            bEntero = True
                        End If

                        ' Same table as BuscarCamarerosNum, but with a different column list.
                        If iTipo = BuscarCamarerosControlPresenciaNum Then
                            sSelect = "Camareros" 'Se puede hacer a partir de Personal tb.
                            sCampos = "Codigo,Nombre_ListadosControlPresencia"
                            bEntero = True
                        End If


                        'CRM Hosteleria
                        If iTipo = BuscarTemporadasCodigo Then
                            ' Both Temporadas types are text searches over the same table and
                            ' columns. They differ only in which column is stored.
                            sSelect = "Temporadas"
                            sCampos = "Codigo,Descripcion"
                            bEntero = False
                        End If

                        If iTipo = BuscarTemporadasTxt Then
                            sSelect = "Temporadas"
                            sCampos = "Codigo,Descripcion"
                            bEntero = False
                        End If

                        If iTipo = BuscarSugerenciasNum Or iTipo = BuscarSugerenciasTxt Then
                            sSelect = "Sugerencias"
                            sCampos = "Codigo,Descripcion"
                            If iTipo = BuscarSugerenciasNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarPerfilSuplementosNum Or iTipo = BuscarPerfilSuplementosTxt Then
                            sSelect = "Perfil_Suplementos_Cabecera"
                            sCampos = "Codigo,Descripcion"
                            If iTipo = BuscarPerfilSuplementosNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarPlantillasPedAlbaNum Then
                            sSelect = "Plantillas_PedAlba_Cabecera"
                            sCampos = "Codigo,Nombre"
                            bEntero = True
                        End If

                        If iTipo = BuscarDefinicionPacksNum Or iTipo = BuscarDefinicionPacksTxt Then
                            sSelect = "DefinicionPacks"
                            sCampos = "Codigo,Descripcion"
                            If iTipo = BuscarDefinicionPacksNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarGruposTerminalesNum Then
                            sSelect = "Grupos_De_Terminales_Cabecera"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        ' A text-only type, so the choice is taken from column 1.
                        If iTipo = BuscarMotivosModificacionControlPresenciaTxt Then
                            sSelect = "MotivosModificacion_ControlPresencia"
                            sCampos = "Codigo,Descripcion"
                            bEntero = False
                        End If

                        ' If no block above matched, sSelect and sCampos are still empty strings
                        ' when passed to EnlaceDatos. Using disposes the dialog once the chosen
                        ' value has been read.
                        Using oBuscador As New zFormBuscador
                            oBuscador.EnlaceDatos(sSelect, sCampos, "", "", 1)

                            If oBuscador.ShowDialog = DialogResult.OK Then
                                ' BuscarTemporadasCodigo is told apart only here. Its bEntero is
                                ' False, yet it takes column 0 rather than column 1.
                                If iTipo = BuscarTemporadasCodigo Then
                                    ' Stored as returned with no CDec, unlike the other column-0
                                    ' case.
                                    oDefinicionParam.Valor = oBuscador.CodSeleccionadoN(0)
                                Else
                                    If bEntero Then
                                        ' CDec fails on a column-0 value that cannot convert to
                                        ' Decimal.
                                        oDefinicionParam.Valor = CDec(oBuscador.CodSeleccionadoN(0))
                                    Else
                                        ' bEntero is False here for every Txt type and for any
                                        ' type whose block never set it.
                                        oDefinicionParam.Valor = oBuscador.CodSeleccionadoN(1)

                                    End If
                                End If
                            Else
                                ' Any result other than OK counts as a cancel, and Valor keeps its
                                ' previous content.
                                bCanceled = True
                            End If

                        End Using
                    End If
                End If


            End If

        End Sub

    End Class
End Class
