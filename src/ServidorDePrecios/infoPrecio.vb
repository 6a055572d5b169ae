#Region "Imports"
Imports ServidorDePrecios.DsConfiguracion
Imports CapaUtil
Imports CapaUtil.ModTiposTpv

#End Region

Public Class ClsInfoPrecio
    Private mDsLector As DsLectorPrecios
    Private mDrArt As DsLectorPrecios.LectorPrecio_ArticulosRow
    Private mDrTyC As DsLectorPrecios.LectorPrecio_TYCRow
    Private mDrTipoPrecio As DsLectorPrecios.LectorPrecio_TipoPrecioRow
    Private UdsAlternativo As Decimal
    Private mNumRebajasAplicado As Short
    Private mEsTyC As Boolean
    Private mMensaje As String = "" ' Mensaje Cliente
    Private strConex As String



#Region "Propiedades"
    ''' <summary>
    ''' Price types 1 to 5 select PVP1 to PVP5. Any other value yields 0.
    ''' </summary>
    Private ReadOnly Property PrecioAplicado() As Decimal
        Get
            Dim dbl As Decimal
            Select Case mDrTipoPrecio.Tipo_Precio 'Dependiendo del tipos de precio (nos lo da el perfil)
                Case 1
                    dbl = zDecimales.FPrecio(mDrArt.PVP1)
                Case 2
                    dbl = zDecimales.FPrecio(mDrArt.PVP2)
                Case 3
                    dbl = zDecimales.FPrecio(mDrArt.PVP3)
                Case 4
                    dbl = zDecimales.FPrecio(mDrArt.PVP4)
                Case 5
                    dbl = zDecimales.FPrecio(mDrArt.PVP5)
                Case Else
            End Select
            Return dbl
        End Get
    End Property

#End Region


    Public Sub New(EsTyC As Boolean)
        mEsTyC = EsTyC

    End Sub


    ''' <summary>
    ''' Returns 0 when the terminal is not TyC or nothing matches. First the code extracted from
    ''' the scan is matched against CodigoAlternativoBDP, then the raw scan against
    ''' CodigoAlternativoTYC. A hit sets mDrTyC and forces the unit count to 1.
    ''' </summary>
    Private Function ObtenerCodigosPrimarioPorAlternativoTYC(strCodPlu As String) As Decimal
        ObtenerCodigosPrimarioPorAlternativoTYC = Nothing
        Dim dblPlu As Decimal = Nothing

        'Si no es TYC nos salimos.
        If mEsTyC = False Then
            Return Nothing
        End If

        Dim Plu As Decimal
        Plu = CodigoAlternaivosTYC.ExtraerCodigoAlternativoTYC(strCodPlu)

        ' -1 means no code could be extracted, so only the second lookup is tried.
        If Plu <> -1 Then
            Dim Adap As New LectorPrecioTableAdapter

            'Como es Tyc, busco en la tabla de Tyc, porque es ahí donde he sacado el codigo alternativo extraido del PLU
            Adap.Fill(mDsLector.LectorPrecio_TYC, "*", "LectorPrecio_TYC", String.Format("CodigoAlternativoBDP = '{0}'", Plu))
            If mDsLector.LectorPrecio_TYC.Rows.Count > 0 Then
                mDrTyC = mDsLector.LectorPrecio_TYC.Rows(0)
                dblPlu = mDrTyC.Articulo
                UdsAlternativo = 1
            End If
        End If

        'Si no lo he encontrado, el codigo puede ser el codigoAlternativoTYC
        'Esta asignado a un TYC pero no completo (con las TyC
        If dblPlu = 0 Then
            Dim Adap As New LectorPrecioTableAdapter

            ' Single quotes are doubled so that the scanned text stays inside the filter
            ' literal.
            Adap.Fill(mDsLector.LectorPrecio_TYC, "*", "LectorPrecio_TYC", String.Format("CodigoAlternativoTYC = '{0}'", Replace(strCodPlu, "'", "''")))
            If mDsLector.LectorPrecio_TYC.Rows.Count > 0 Then
                mDrTyC = mDsLector.LectorPrecio_TYC.Rows(0)
                dblPlu = mDrTyC.Articulo
                UdsAlternativo = 1
            End If
        End If

        Return dblPlu
    End Function


    ''' <summary>
    ''' Only for TyC terminals. It works out which markdown cycle applies and, when the article
    ''' prices by size/colour and a TyC row was found, copies that row's prices onto the
    ''' article.
    ''' </summary>
    Private Sub AgregarDatosTYC()
        If Not mEsTyC Then Exit Sub

        'Si el Articulo lleva rebajas, busco cuantos ciclos de rebajas tiene aplicados.
        If mDrArt.Articulo_ConRebajas Then
            Dim Adap As New LectorPrecioTableAdapter
            ' Rows with a null Cod_Articulo are also loaded, and only the first row returned
            ' is looked at.
            Adap.Fill(mDsLector.LectorPrecio_TemporadasRebajas, "*", "LectorPrecio_TemporadasRebajas", String.Format("Cod_Articulo ='{0}' OR Cod_Articulo IS NULL", mDrArt.Codigo))

            Dim drtempo As DsLectorPrecios.LectorPrecio_TemporadasRebajasRow = Nothing
            If mDsLector.LectorPrecio_TemporadasRebajas.Count > 0 Then
                drtempo = mDsLector.LectorPrecio_TemporadasRebajas.Rows(0)
                If drtempo.IsRebajas_ActivasNull Then
                    mNumRebajasAplicado = 0

                Else
                    ' A row flagged for all seasons applies its active markdown cycle to any
                    ' article. Otherwise only a row tied to this article counts. A generic row
                    ' without the flag leaves the cycle at 0, which means no markdown screen.
                    If drtempo.Todas_Las_Temporadas Then
                        mNumRebajasAplicado = drtempo.Rebajas_Activas
                    Else
                        If Not drtempo.IsCod_ArticuloNull Then
                            mNumRebajasAplicado = drtempo.Rebajas_Activas
                        End If
                    End If
                End If
            End If
        End If


        'Si el artículo tiene Tyc, y Rebajas, cargamos las rebajas del TYC 
        If mDrArt.Articulo_TyC AndAlso mDrArt.Aplicar_Precio_PorTyc Then
            'Si no existe el Tyc nos vamos.
            'Cogemos las rebajas del TYC, y actualizamos el artículo para que tome las rebajas de
            'este.
            If mDrTyC Is Nothing Then
                mMensaje = "PRECIO NO DISPONIBLE POR TALLAJE"
                Exit Sub
            End If
            ' This runs after FusionPerfil, so the size/colour row's prices and markdowns
            ' replace both the article's and the profile's. PrecioAplicado then reads the TyC
            ' PVP.
            mDrArt.Precio_Rebajas_1 = mDrTyC.Precio_Rebajas_1
            mDrArt.Precio_Rebajas_2 = mDrTyC.Precio_Rebajas_2
            mDrArt.Precio_Rebajas_3 = mDrTyC.Precio_Rebajas_3
            mDrArt.Dto_Rebajas_1 = mDrTyC.Dto_Rebajas_1
            mDrArt.Dto_Rebajas_2 = mDrTyC.Dto_Rebajas_2
            mDrArt.Dto_Rebajas_3 = mDrTyC.Dto_Rebajas_3
            mDrArt.PVP1 = mDrTyC.PVP1
            mDrArt.PVP2 = mDrTyC.PVP2
            mDrArt.PVP3 = mDrTyC.PVP3
            mDrArt.PVP4 = mDrTyC.PVP4
            mDrArt.PVP5 = mDrTyC.PVP5

        End If

    End Sub

    ''' <summary>
    ''' Overwrites the article's offer, markdown, price and description fields with the terminal
    ''' profile's values.
    ''' </summary>
    Private Sub FusionPerfil(ByVal drArtPerfil As DsLectorPrecios.LectorPrecio_ArticulosPerfilRow)
        'Descargar la información del perfil.
        mDrArt.Aplicar_Precio_PorTyc = drArtPerfil.Aplicar_Precio_PorTyc
        mDrArt.Es_Articulo_Con_Puntos = drArtPerfil.Articulo_Con_Puntos
        mDrArt.Articulo_ConRebajas = drArtPerfil.Articulo_ConRebajas
        mDrArt.Codigo = drArtPerfil.Cod_Articulo
        mDrArt.Descripcion = drArtPerfil.Descripcion
        mDrArt.Descripcion_Display = drArtPerfil.Descripcion_Display
        mDrArt.Descripcion_Ticket = drArtPerfil.Descripcion_Ticket
        mDrArt.Dto_Rebajas_1 = drArtPerfil.Dto_Rebajas_1
        mDrArt.Dto_Rebajas_2 = drArtPerfil.Dto_Rebajas_2
        mDrArt.Dto_Rebajas_3 = drArtPerfil.Dto_Rebajas_3
        mDrArt.Es_Peso = drArtPerfil.Es_Peso
        mDrArt.Fecha_Final_Oferta = drArtPerfil.Fecha_Final_Oferta
        mDrArt.Fecha_Inicial_Oferta = drArtPerfil.Fecha_Inicial_Oferta
        mDrArt.Oferta1_Dto = drArtPerfil.Oferta1_Dto
        mDrArt.Oferta1_Precio = drArtPerfil.Oferta1_Precio
        mDrArt.Oferta2_Cada_x_Uds = drArtPerfil.Oferta2_Cada_x_Uds
        mDrArt.Oferta2_Descrip_Regalo = drArtPerfil.Oferta2_Descrip_Regalo
        mDrArt.Oferta2_Plu_Regalo = drArtPerfil.Oferta2_Plu_Regalo
        mDrArt.Oferta2_x_Uds_Regalo = drArtPerfil.Oferta2_x_Uds_Regalo
        mDrArt.Oferta3_Precio_Primeras = drArtPerfil.Oferta3_Precio_Primeras
        mDrArt.Oferta3_Precio_Siguientes = drArtPerfil.Oferta3_Precio_Siguientes
        mDrArt.Oferta3_Primeras_x_Uds = drArtPerfil.Oferta3_Primeras_x_Uds
        mDrArt.Oferta3_Siguientes_x_Uds = drArtPerfil.Oferta3_Siguientes_x_Uds
        mDrArt.Oferta3_TipoPrecio_Primeras = drArtPerfil.Oferta3_TipoPrecio_Primeras
        mDrArt.Oferta4_Cada_x_Uds = drArtPerfil.Oferta4_Cada_x_Uds
        mDrArt.Oferta4_Precio = drArtPerfil.Oferta4_Precio
        mDrArt.Precio_Rebajas_1 = drArtPerfil.Precio_Rebajas_1
        mDrArt.Precio_Rebajas_2 = drArtPerfil.Precio_Rebajas_2
        mDrArt.Precio_Rebajas_3 = drArtPerfil.Precio_Rebajas_3
        mDrArt.Puntos_Extra = drArtPerfil.Puntos_Extras
        mDrArt.PVP1 = drArtPerfil.PVP1
        mDrArt.PVP2 = drArtPerfil.PVP2
        mDrArt.PVP3 = drArtPerfil.PVP3
        mDrArt.PVP4 = drArtPerfil.PVP4
        mDrArt.PVP5 = drArtPerfil.PVP5
        mDrArt.Tipo_Oferta_Activa = drArtPerfil.Tipo_Oferta_Activa
        ' Combined with And, the profile can only withdraw sellability and can never restore
        ' it on an article marked unsellable.
        mDrArt.Es_Vendible = mDrArt.Es_Vendible And drArtPerfil.Vendible

    End Sub

    ''' <summary>
    ''' Resolves the scanned code in this order: the TyC code, then the alternative code, then
    ''' the literal numeric code. Every failure sets mMensaje and returns early, so the later
    ''' steps only run for a sellable article whose terminal was found.
    ''' </summary>
    Public Sub ObtenerDatosPLU(strCodPlu As String, Config As LectorPrecio_Config_LineasRow)

        ' A new dataset is built for each scan so that rows from the previous article are not
        ' left in the tables that Fill loads and Rows(0) reads.
        If Not mDsLector Is Nothing Then
            mDsLector.Clear()
            mDsLector.Dispose()
            mDsLector = Nothing
        End If

        mDsLector = New DsLectorPrecios
        mDrArt = Nothing
        mDrTyC = Nothing
        mDrTipoPrecio = Nothing
        UdsAlternativo = 0
        mNumRebajasAplicado = 0
        mMensaje = ""

        Dim dblPlu As Decimal = Nothing

        dblPlu = ObtenerCodigosPrimarioPorAlternativoTYC(strCodPlu)                                             'Si es TYC y Existre.

        'Si no es Tyc, o en caso de serlo no le han encontrado .
        If dblPlu = 0 Then
            Dim AdapAlternativo As New LectorPrecioTableAdapter

            AdapAlternativo.Fill(mDsLector.LectorPrecio_Alternativo, "*", "LectorPrecio_Alternativo", String.Format("Codigo_Alternativo = '{0}'", Replace(strCodPlu, "'", "''")))
            If mDsLector.LectorPrecio_Alternativo.Rows.Count > 0 Then
                Dim drAlter As DsLectorPrecios.LectorPrecio_AlternativoRow = mDsLector.LectorPrecio_Alternativo.Rows(0)
                dblPlu = drAlter.Codigo
                ' These units are what PLUSimple and PLUPuntos receive. TyC matches always use
                ' 1.
                UdsAlternativo = drAlter.Unidades       'Asignar las uds del alterno.
            End If
        End If

        'Ni en el Tyc, ni en el Alternativo, buscamos directamente el codigo.
        'Si no existe, habremos ya salido. Si es un literal y no existe el codigo alternativo, también habremos salido.
        If dblPlu = 0 Then
            ' A code that matched no alternative is only tried as an article number when it is
            ' purely numeric. Any other text ends the lookup as a nonexistent article.
            If zRutinas.IsNumericoPuro(strCodPlu) Then
                dblPlu = Decimal.Parse(strCodPlu)
            Else
                mMensaje = "Artículo INEXISTENTE"
                Exit Sub
            End If

        End If
        'Buscamos el artículo o artículo tYc.
        'Si no existe, habremos ya salido.
        'Tampoco se podrá vender, la tabla nos lo indicará.
        Dim Adap As New LectorPrecioTableAdapter
        Adap.Fill(mDsLector.LectorPrecio_Articulos, "*", "LectorPrecio_Articulos", String.Format("Codigo = '{0}'", dblPlu))
        ' FindByCodigo needs Codigo to be the table's key. It returns Nothing when Fill
        ' brought no row.
        mDrArt = mDsLector.LectorPrecio_Articulos.FindByCodigo(dblPlu)
        If mDrArt Is Nothing Then
            mMensaje = "Artículo INEXISTENTE"
            Exit Sub
        Else
            If mDrArt.Es_Vendible = False Then
                mMensaje = "PRECIO NO DISPONIBLE"
                Exit Sub
            End If
        End If

        Dim dblUdsTyC As Decimal = Nothing
        'Cargamos a continuación la info del artículo perfil.
        Dim AdapTipoPrecio As New LectorPrecioTableAdapter
        ' Only the first terminal row is used. A null price type falls back to the configured
        ' default, and a null date becomes today, which is the date the offer ranges are
        ' checked against.
        AdapTipoPrecio.Fill(mDsLector.LectorPrecio_TipoPrecio, "*", "LectorPrecio_TipoPrecio", String.Format("Cod_Terminal = '{0}'", Config.Terminal))
        If mDsLector.LectorPrecio_TipoPrecio.Count > 0 Then
            mDrTipoPrecio = mDsLector.LectorPrecio_TipoPrecio.Rows(0)
            If mDrTipoPrecio.IsTipo_PrecioNull Then mDrTipoPrecio.Tipo_Precio = Config.TipoPrecioDefecto
            If mDrTipoPrecio.IsFechaNull Then mDrTipoPrecio.Fecha = Date.Today

            Dim AdapPerfil As New LectorPrecioTableAdapter
            AdapPerfil.Fill(mDsLector.LectorPrecio_ArticulosPerfil, "*", "LectorPrecio_ArticulosPerfil", String.Format("Perfil = '{0}' AND Cod_Articulo = '{1}'", mDrTipoPrecio.Perfil_Plus, dblPlu))


            Dim objRows() As DataRow = mDsLector.LectorPrecio_ArticulosPerfil.Select(String.Format("Cod_Articulo = '{0}'", dblPlu))
            If objRows.Length > 0 Then
                FusionPerfil(objRows(0))
                'Si no es vendible, salimos
                If mDrArt.Es_Vendible = False Then
                    mMensaje = "PRECIO NO DISPONIBLE"
                    Exit Sub
                End If
            End If
        Else
            ' Without a terminal row there is no price type, so the TyC step is skipped and
            ' only the message is shown.
            mMensaje = "TERMINAL INEXISTENTE"
            Exit Sub
        End If

        'Si se requieren los datos del Tyc, agregarlos al Art.
        AgregarDatosTYC()
    End Sub


    ''' <summary>
    ''' Exactly one screen is chosen, in this order: the pending message, the active offer,
    ''' markdowns (TyC only), extra points, then the plain price. Call ObtenerDatosPLU first,
    ''' because an empty message is taken to mean that mDrArt and mDrTipoPrecio are loaded.
    ''' </summary>
    Public Sub GenerarPantalla(GeneradorPantallas As IPantallas)
        If mMensaje <> "" Then
            GeneradorPantallas.Mensaje(mMensaje)
            Exit Sub
        Else
            'REcuperamos la descripción y el precio, que será igual para todos los casos.
            Dim strDescArt As String = mDrArt.Descripcion
            Dim dblPrecioAplicado As Decimal = PrecioAplicado

            'Determinar si hay una oferta aplicada
            'Si hay oferta aplicada, imprimimos la oferta, sino buscamos los casos de rebajas, puntos o normal.
            Dim blnHayOfertaActiva As Boolean = True
            If mDrArt.Tipo_Oferta_Activa = 0 Then
                'No hay oferta activa para este precio solicitado.
                blnHayOfertaActiva = False
            Else
                'Si hay oferta activa, comprobamos que la fecha especificada de solicitud de precio
                'Cae entre las fechas de aplicación de la oferta.
                If mDrArt.Fecha_Inicial_Oferta <> zSQL.FechaMinima AndAlso mDrTipoPrecio.Fecha < mDrArt.Fecha_Inicial_Oferta Then
                    'Para la fecha especificada (mañana, por ejemplo) la oferta vigente sería diferente.
                    blnHayOfertaActiva = False
                ElseIf mDrArt.Fecha_Final_Oferta <> zSQL.FechaMinima AndAlso mDrTipoPrecio.Fecha > mDrArt.Fecha_Final_Oferta Then
                    'Para la fecha especificada (mañana, por ejemplo) la oferta ya no es vigente.
                    blnHayOfertaActiva = False
                End If
            End If

            ' Only offer types 1 to 4 produce a screen. Any other non-zero type that passes
            ' the date check leaves the display with no call at all.
            If blnHayOfertaActiva Then
                Select Case mDrArt.Tipo_Oferta_Activa
                    Case 1
                        'OFERTA 1 -> 2,00€, que en realidad será 2 (x 1), y al 50 % de dto
                        Dim dblPrecioOfertaUna As Decimal
                        dblPrecioOfertaUna = mDrArt.Oferta1_Precio
                        ' An offer price of 0 means the discount applies to the normal price.
                        If dblPrecioOfertaUna = 0 Then dblPrecioOfertaUna = dblPrecioAplicado
                        If mDrArt.Oferta1_Dto > 0 Then
                            Dim dblPrecioOfertas As Decimal
                            ' Example: 10.00 with a 15 % discount gives 10.00 × 0.85 = 8.50,
                            ' and 2.00 at 50 % gives 1.00.
                            dblPrecioOfertas = zDecimales.FPrecio(dblPrecioOfertaUna * (1 - (mDrArt.Oferta1_Dto / 100)))
                            GeneradorPantallas.Oferta1Dto(strDescArt, dblPrecioOfertaUna, zDecimales.FPorcentaje(mDrArt.Oferta1_Dto), dblPrecioOfertas)
                        Else
                            GeneradorPantallas.Oferta1Precio(strDescArt, dblPrecioAplicado, dblPrecioOfertaUna)
                        End If

                    Case 2
                        GeneradorPantallas.Oferta2(strDescArt, dblPrecioAplicado, zDecimales.FUds(mDrArt.Oferta2_Cada_x_Uds), mDrArt.Oferta2_Descrip_Regalo, zDecimales.FUds(mDrArt.Oferta2_x_Uds_Regalo))
                    Case 3
                        Dim PrecioAImprimir As Decimal

                        ' Type 1 prints the offer's own price for the first units. Any other
                        ' value prints the normal price.
                        If mDrArt.Oferta3_TipoPrecio_Primeras = 1 Then
                            PrecioAImprimir = zDecimales.FPrecio(mDrArt.Oferta3_Precio_Primeras)
                        Else
                            PrecioAImprimir = dblPrecioAplicado
                        End If

                        GeneradorPantallas.Oferta3(strDescArt, PrecioAImprimir, zDecimales.FPrecio(mDrArt.Oferta3_Precio_Siguientes), zDecimales.FUds(mDrArt.Oferta3_Primeras_x_Uds), zDecimales.FUds(mDrArt.Oferta3_Siguientes_x_Uds))
                    Case 4
                        GeneradorPantallas.Oferta4(strDescArt, dblPrecioAplicado, zDecimales.FUds(mDrArt.Oferta4_Cada_x_Uds), zDecimales.FPrecio(mDrArt.Oferta4_Precio))
                End Select

            Else

                'Si estamos con el Tyc, nos fijamos si hay Rebajas que imprimir.
                If mEsTyC Then

                    'Comprobamos si el art tiene Rebajas
                    If mNumRebajasAplicado > 0 Then
                        Dim dblPrecio As Decimal = Nothing
                        Dim dblDto As Decimal = Nothing

                        ' A cycle above 3 leaves both the price and the discount at 0, so the
                        ' screen shows 0.
                        Select Case mNumRebajasAplicado
                            Case 1
                                dblPrecio = mDrArt.Precio_Rebajas_1
                                dblDto = mDrArt.Dto_Rebajas_1
                            Case 2
                                dblPrecio = mDrArt.Precio_Rebajas_2
                                dblDto = mDrArt.Dto_Rebajas_2
                            Case 3
                                dblPrecio = mDrArt.Precio_Rebajas_3
                                dblDto = mDrArt.Dto_Rebajas_3
                        End Select

                        ' Example: 40.00 with a 25 % markdown gives 40.00 × 0.75 = 30.00.
                        Dim PrecioTemp As Decimal = zDecimales.FPrecio(dblPrecio * (1 - (dblDto / 100)))

                        'Si es TYC y hay info de Tyc, se la cargamos
                        If Not mDrTyC Is Nothing Then
                            Dim Tyc As TallaColorCopa
                            Tyc = DameTYC(mDrTyC, mDrArt)

                            GeneradorPantallas.RebajasTYC(strDescArt, zDecimales.FPrecio(dblPrecio), zDecimales.FPorcentaje(dblDto), PrecioTemp, Tyc)
                        Else
                            GeneradorPantallas.Rebajas(strDescArt, zDecimales.FPrecio(dblPrecio), zDecimales.FPorcentaje(dblDto), PrecioTemp)
                        End If
                        ' Leaving here means a markdown wins over the extra-points screen.
                        Exit Sub
                    End If
                End If

                'Si llega aqui NO tiene rebajas y nos quedan por ver los puntos extra y seria el caso normal.
                If mDrArt.Puntos_Extra > 0 Then
                    If Not mDrTyC Is Nothing Then
                        Dim Tyc As TallaColorCopa
                        Tyc = DameTYC(mDrTyC, mDrArt)
                        GeneradorPantallas.PLUPuntosTYC(strDescArt, dblPrecioAplicado, mDrArt.Puntos_Extra, Tyc)
                    Else
                        GeneradorPantallas.PLUPuntos(strDescArt, dblPrecioAplicado, mDrArt.Puntos_Extra, UdsAlternativo)
                    End If
                    Exit Sub
                Else
                    If Not mDrTyC Is Nothing Then
                        Dim Tyc As TallaColorCopa
                        Tyc = DameTYC(mDrTyC, mDrArt)
                        GeneradorPantallas.PLUSimpleTYC(strDescArt, dblPrecioAplicado, Tyc)
                    Else

                        GeneradorPantallas.PLUSimple(strDescArt, dblPrecioAplicado, UdsAlternativo)
                    End If
                    Exit Sub
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' A dimension whose number is 0 leaves its description and name unset.
    ''' </summary>
    Private Function DameTYC(ByVal drtyc As DsLectorPrecios.LectorPrecio_TYCRow, drArt As DsLectorPrecios.LectorPrecio_ArticulosRow) As TallaColorCopa
        DameTYC = Nothing
        Dim tyc As New TallaColorCopa
        With tyc
            .NumD1 = drtyc.D1
            .NumD2 = drtyc.D2
            .NumD3 = drtyc.D3
            If .NumD1 > 0 Then
                .DescripcionD1 = drtyc.DescripcionD1
                .NombreD1 = drArt.Nombre_DefinicionTyC_1
            End If
            If .NumD2 > 0 Then
                .DescripcionD2 = drtyc.DescripcionD2
                .NombreD2 = drArt.Nombre_DefinicionTyC_2
            End If
            If .NumD3 > 0 Then
                .DescripcionD3 = drtyc.DescripcionD3
                .NombreD3 = drArt.Nombre_DefinicionTyC_3
            End If
        End With

        Return tyc
    End Function

End Class

Public Class ClsInicializacion
    Private Shared CadConex As zClsAplicacion.ConexBdp.ConexionSQL
    Private Shared ReadOnly Version As Decimal = InfoVersion.v

    'Devuelve una configuración establecido por defecto para todas las llamadas del servidor.
    Public Shared ReadOnly Property ConexionPorDefecto() As zClsAplicacion.ConexBdp.ConexionSQL
        Get
            Return CadConex
        End Get
    End Property

    'Establece la configuración por defecto para todas las llamadas del servidor.
    Public Shared Sub EstablecerCadenaConexion(ByVal dr As LectorPrecio_Config_CabeceraRow)
        ' This is shared state, so the new connection replaces the default for every later
        ' caller.
        CadConex = GenerarCadenaConexion(dr)

    End Sub

    ''' <summary>
    ''' Builds the database name from parts. For example, company 3 with application 2 gives
    ''' "BDP-NET3_NetTda_" followed by the version. Company 1 adds no number.
    ''' </summary>
    Public Shared Function GenerarCadenaConexion(ByVal dr As LectorPrecio_Config_CabeceraRow) As zClsAplicacion.ConexBdp.ConexionSQL
        Dim sb As New System.Text.StringBuilder("BDP-NET")
        If dr.Num_Empresa > 1 Then
            sb.Append(dr.Num_Empresa.ToString)
        End If
        sb.Append("_Net")

        Select Case dr.Aplicacion
            Case 8 'TYC
                sb.Append("Tyc")
            Case 2 'Tda
                sb.Append("Tda")
            Case 12 'Tdf
                sb.Append("Tdf")
            ' Application 0 discards the prefix already built and uses a fixed name. Any
            ' application not listed adds no suffix.
            Case 0
                sb = New System.Text.StringBuilder("Mireto-Net_Tpv-Net")
        End Select
        sb.AppendFormat("_{0}", Version)
        Dim OCon As New zClsAplicacion.ConexBdp.ConexionSQL(zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.SQL, "ServPrecios", dr.SQL_Nombre_Maquina, sb.ToString)
        ' The instance and SQL login typed in the configuration screen.
        If Not dr.IsSQL_InstanciaNull Then OCon.Instancia = dr.SQL_Instancia
        If Not dr.IsSQL_UsuarioNull Then OCon.Usuario = dr.SQL_Usuario
        If Not dr.IsSQL_PasswordNull Then OCon.Password = dr.SQL_Password
        Return (OCon)
    End Function

End Class
