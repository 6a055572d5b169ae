' Keeps one product header plus up to eleven optional line tables on top of
' CapaUtil.zMantenimiento. It gives a new header its defaults, checks each changed header or line
' column, and answers stand-alone database questions about products. The constructor links the
' header and, for each True flag, one line table under a fixed number; the EnlaceTipado overrides
' store the rows they receive in typed fields, which the validators mostly read in place of their
' DataRow arguments. DespuesLeerDisco snapshots the stored traceability and serial flags so
' ValidarCamposVenta can compare a change against the product's history. Header checks run four
' validator groups in a fixed order, line checks branch on the table number, and the query helpers
' in the CONSULTAS region send their values as numbered SQL parameters.
Partial Public Class ArticuloMantenimiento
    Inherits CapaUtil.zMantenimiento

    ''' <summary>
    ''' Edit mode of the product held: Nuevo once ValoresInicialesCabecera has run or FijarModo(1)
    ''' was called.
    ''' </summary>
    Public Enum ModoEdicion
        ''' <summary>
        ''' Zero is the field default of Tipo_Nuevo, so an instance stays in Edicion until
        ''' ValoresInicialesCabecera runs or a caller uses FijarModo.
        ''' </summary>
        Edicion = 0
        Nuevo = 1
    End Enum

    ' Typed views of the header and of the current row of each line table. The table numbers are
    ' those of the constructor flags: 1 recipe lines, 2 stock, 3 coefficients, 4 supplier agreed
    ' prices, 5 alternative codes, 6 billing rates, 7 TyC definitions, 8 TyC combinations, 9 TyC
    ' stock, 10 allergens, 11 supplement profiles.
    Public Article As CapaDatos.DsArticulos.ArticulosRow
    ''' <summary>
    ''' ValidarCampoLineas reads and writes this row, not its pFila argument, when a recipe line's
    ''' Articulo column changes, so it has to point at the line being edited.
    ''' </summary>
    Public LineaEscandallo As CapaDatos.DsArticulos.Articulos_EscandallosRow
    Public LineaStock As CapaDatos.DsArticulos.Articulos_StockRow
    Public LineaCoeficiente As CapaDatos.DsArticulos.Articulos_CoeficientesRow
    ''' <summary>
    ''' Holds the agreed-price row of table 4; its Codigo_Proveedor must be readable by
    ''' SupplierReader and its Fecha_Final may not fall before Fecha_Inicial.
    ''' </summary>
    Public LineaProveedor As CapaDatos.DsArticulos.Articulos_PreciosPactadosRow
    ''' <summary>
    ''' Alternative-code row of table 5; ValidarCampoLineas may rewrite its Codigo_Alternativo to
    ''' upper case and strip leading zeros before the clash checks run.
    ''' </summary>
    Public LineaAlternativo As CapaDatos.DsArticulos.Articulos_AlternativosRow
    ''' <summary>
    ''' Billing rate row of table 6; a change of Precio_Sin_IVA recomputes its Precio_Con_IVA from
    ''' the header's sale tax code.
    ''' </summary>
    Public LineaTarifa As CapaDatos.DsArticulos.Articulos_TarifasFacturRow
    Public LineaAlergia As CapaDatos.DsArticulos.Articulos_AlergiasRow
    Public LineaPerfilSuplementos As CapaDatos.DsArticulos.Articulos_PerfilSuplementosRow

    ''' <summary>
    ''' Public, so callers may read or overwrite it directly; FijarModo and ValoresInicialesCabecera
    ''' write it here.
    ''' </summary>
    Public Tipo_Nuevo As ModoEdicion = ModoEdicion.Edicion

    ' Working modes, taken from the configuration when the object is created. mComprobarBD turns
    ' on the checks that query other tables.
    Private mModoGestion As Boolean
    ''' <summary>
    ''' Captured once in the constructor; ValoresInicialesCabecera uses it to choose whether the
    ''' TPV-only columns get cleared.
    ''' </summary>
    Private mModoTPV As Boolean
    ''' <summary>
    ''' Starts True; while True, the inventoriable, inactive, traceability, serial-number and
    ''' delivery-note price checks run, including those that query other tables.
    ''' </summary>
    Private mComprobarBD As Boolean = True

    ' Traceability and serial-number flags as read from disk, so switching them can be checked
    ' against the product's history.
    Private mTeniaTrazabilidad As Boolean
    ''' <summary>
    ''' Compared in ValidarCamposVenta: going from True to False is refused while serial lines
    ''' exist, and from False to True once the stock shows movements.
    ''' </summary>
    Private mTeniaNumSerie As Boolean

    ''' <summary>
    ''' Created on first use by ValidarCamposComplementarios with every line table off, then reused
    ''' for each proportion PLU lookup; after a lookup it holds the last PLU read, not this product.
    ''' </summary>
    Private mArticuloAuxiliar As ArticuloMantenimiento

    ' Set by the mass re-save of products after a stock rebuild: the delete mode is kept off and
    ' the bar code is to be worked out again.
    Public ModoBorrado As Boolean
    Public RecalcularCodigoBarras As Boolean

    ''' <summary>
    ''' Each flag links one line table, in the order of the table numbers above.
    ''' </summary>
    Public Sub New(ByVal pEscandallos As Boolean, ByVal pStock As Boolean, ByVal pCoeficientes As Boolean,
                   ByVal pPreciosPactados As Boolean, ByVal pAlternativos As Boolean, ByVal pTarifas As Boolean,
                   ByVal pDefinicionTyC As Boolean, ByVal pTyC As Boolean, ByVal pStockTyC As Boolean,
                   ByVal pAlergias As Boolean, ByVal pPerfilSuplementos As Boolean)
        MyBase.New(0)

        ' The header table is linked first, whatever the flags say; every line validator reads
        ' Article.
        EnlaceCabecera(New CapaDatos.DsArticulos.ArticulosDataTable)
        ' Each flag links its table under a fixed number that the validators and the Lin(n) calls
        ' rely on; a table left unlinked is why HayLineasEscandallo, RecalcularEscandallo and
        ' DespuesCambioCabecera test Lin(n) for Nothing before using it.
        If pEscandallos Then EnlaceLineas(1, New CapaDatos.DsArticulos.Articulos_EscandallosDataTable)
        If pStock Then EnlaceLineas(2, New CapaDatos.DsArticulos.Articulos_StockDataTable)
        If pCoeficientes Then EnlaceLineas(3, New CapaDatos.DsArticulos.Articulos_CoeficientesDataTable)
        If pPreciosPactados Then EnlaceLineas(4, New CapaDatos.DsArticulos.Articulos_PreciosPactadosDataTable)
        If pAlternativos Then EnlaceLineas(5, New CapaDatos.DsArticulos.Articulos_AlternativosDataTable)
        If pTarifas Then EnlaceLineas(6, New CapaDatos.DsArticulos.Articulos_TarifasFacturDataTable)
        ' Tables 7, 8 and 9 get no typed row field in EnlaceTipadoLineas; of them only table 7 is
        ' checked, through ValidarCampoLineasPaquete and the row passed in.
        If pDefinicionTyC Then EnlaceLineas(7, New CapaDatos.DsArticulos.Articulos_TyC_DefinicionDataTable)
        If pTyC Then EnlaceLineas(8, New CapaDatos.DsArticulos.Articulos_TyCDataTable)
        If pStockTyC Then EnlaceLineas(9, New CapaDatos.DsArticulos.Articulos_TyC_StockDataTable)
        If pAlergias Then EnlaceLineas(10, New CapaDatos.DsArticulos.Articulos_AlergiasDataTable)
        If pPerfilSuplementos Then EnlaceLineas(11, New CapaDatos.DsArticulos.Articulos_PerfilSuplementosDataTable)

        ' Both modes are read once per instance, so a configuration change made later is not seen
        ' by this object; the other configuration switches are queried each time they are needed.
        mModoGestion = AppConfiguration.IsManagementEdition()
        mModoTPV = AppConfiguration.IsTpvEnabled()
    End Sub

    ''' <summary>
    ''' The assignment narrows the untyped header row to ArticulosRow, which holds because the
    ''' header table linked in the constructor is an ArticulosDataTable.
    ''' </summary>
    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Article = dr
    End Sub

    ''' <summary>
    ''' Numbers 7, 8 and 9 match no case and are dropped, so code for those tables has to work from
    ''' pFila or Lin(7).
    ''' </summary>
    Protected Overrides Sub EnlaceTipadoLineas(ByVal nTabla As Integer, ByRef dr As DataRow)
        Select Case nTabla
            Case 1 : LineaEscandallo = dr
            Case 2 : LineaStock = dr
            Case 3 : LineaCoeficiente = dr
            Case 4 : LineaProveedor = dr
            Case 5 : LineaAlternativo = dr
            Case 6 : LineaTarifa = dr
            Case 10 : LineaAlergia = dr
            Case 11 : LineaPerfilSuplementos = dr
        End Select
    End Sub

    ''' <summary>
    ''' Snapshots the stored traceability and serial flags after a read. For an instance that never
    ''' read a product the two fields keep their last value, False at first, so switching either
    ''' flag on for a new product goes through the movements check.
    ''' </summary>
    Protected Overrides Sub DespuesLeerDisco()
        If Article IsNot Nothing Then
            mTeniaTrazabilidad = Article.Articulo_Trazabilidad
            mTeniaNumSerie = Article.Articulo_Con_Num_Serie
        End If
    End Sub

    ''' <summary>
    ''' Runs the four groups of header checks for the changed column.
    ''' </summary>
    Protected Overrides Sub ValidarCampoCabecera(ByRef dc As DataColumn, ByRef dr As DataRow, ByRef ValorPropuesto As Object, ByRef cadError As String)
        ' The four groups share pError by reference and run in this order, so a later group that
        ' assigns pError for the same column replaces what an earlier one wrote, and checks that
        ' test pError = "" see only messages from earlier in the chain.
        ValidarCampoArticulo(dc, dr, ValorPropuesto, cadError)
        ValidarOfertas(dc, dr, ValorPropuesto, cadError)
        ValidarCamposComplementarios(dc, dr, ValorPropuesto, cadError)
        ValidarCamposVenta(dc, dr, ValorPropuesto, cadError)
    End Sub

    ''' <summary>
    ''' Sets the edit mode; 1 marks the product as new.
    ''' </summary>
    Public Sub FijarModo(ByVal pModo As ModoEdicion)
        ' Only Tipo_Nuevo changes; the header row is not touched.
        Tipo_Nuevo = pModo
    End Sub

#Region "VALORES INICIALES"
    ''' <summary>
    ''' Gives a new header a value for its columns so that later checks and saves do not meet nulls.
    ''' Columns used everywhere are set first; the rest come in blocks gated by management mode, the
    ''' TPV mode captured in the constructor and individual configuration switches, and most blocks
    ''' run when their feature is off, writing zero, False or empty instead of leaving the column
    ''' null.
    ''' </summary>
    Protected Overrides Sub ValoresInicialesCabecera(ByRef sDr As DataRow)

        ' Marks the object as new before any column is written; FijarModo(Edicion) is the shown
        ' way back.
        Tipo_Nuevo = ModoEdicion.Nuevo

        ' FechaMinima serves as the no-date value; ValidarOfertas treats offer dates equal to it
        ' as unset and skips the date order check for them.
        Article.FechaUltimaModificacion = CapaUtil.zSQL.FechaMinima
        Article.Color_Fondo = 16777215
        Article.Color_Letra = 0
        Article.ArticuloModificado = True 'Marcardo con True significa que está actualizado las etiquetas de precio
        Article.Es_Modificado_Etiquetas_PrecioDto_1 = True 'Marcardo con True significa que está actualizado las etiquetas de precio con dto 1
        Article.Es_Modificado_Etiquetas_PrecioDto_2 = True 'Marcardo con True significa que está actualizado las etiquetas de precio con dto 2
        Article.Es_Modificado_Etiquetas_PrecioDto_3 = True 'Marcardo con True significa que está actualizado las etiquetas de precio con dto 3
        Article.Es_Modificado_Etiquetas_PrecioDto_4 = True 'Marcardo con True significa que está actualizado las etiquetas de precio con dto 4
        Article.Es_Modificado_Etiquetas_PrecioDto_5 = True 'Marcardo con True significa que está actualizado las etiquetas de precio con dto 5
        Article.Es_Modificado_Etiquetas = True 'Marcardo con True significa que está actualizado las etiquetas

        ' Type 1 keeps the header clear of the coefficient rule in ValidarCampoArticulo, which
        ' refuses coefficients on types 3 and 4, and of TieneParteVariable, which answers True
        ' only for type 4.
        Article.Tipo_Escandallo = 1
        Article.UltimaFechaUPC = CapaUtil.zSQL.FechaMinima

        'Ponemos las cajas por defecto a 0 para que no le meta valores el usuario
        Article.Uds_Por_Caja = 0
        Article.Precio_Por_Caja = 0

        'Lo ponemos de momento a false para que no se active de manera automática
        Article.Es_Autoescandallado = False

        ' 1 lies inside the 0 to 4 range that ValidarCamposVenta accepts for Producto_Servicio.
        Article.Producto_Servicio = 1

        'Valor por defecto a -1 si es nuevo artículo
        Article.RegimenIvaForzado = -1

        ' Libre1 starts False, which keeps the new header clear of the rule in ValidarCamposVenta
        ' that refuses Libre1 together with Control_Precios_Albaranes when delivery-note price
        ' control is active.
        Article.Libre1 = False
        Article.Libre2 = False
        Article.Libre3 = False

        '¿Es un Artículo Inactivo? No permite utilizarlo por ningun punto de venta
        Article.Articulo_Inactivo = False

        Article.Anyadir_Incremento_IVA = False

        Article.Trazabilidad_en_TPV = False

        ' One is the neutral multiplier for pre-order quantities and the same value
        ' ActualizarCoeficientePrePedidos falls back to when the column is null, zero or negative.
        Article.Coeficiente_PrePedidos = 1
        Article.Tipo_Redondeo_PrePedidos = 1

        ' With UPC at 0, Act_Calculo_Márgenes leaves every price increment unchanged until a
        ' purchase cost exists.
        Article.PMC = 0
        Article.UPC = 0


        Article.Emitir_Etiqueta = True

        ' Management mode sets the purchase, label, rounding, unit and recipe columns explicitly;
        ' outside it, the same unit and recipe columns are only cleared by the package-feature
        ' branch below.
        If mModoGestion Then

            Article.Es_Vendible = True
            Article.CodFamilia = 0
            Article.CodSubfamilia = 0
            Article.Es_Inventariable = False
            Article.Cod_IVA_Compra = 0

            Article.Uds_Iniciales = 0
            Article.Importe_Inicial = 0
            Article.Uds_Compra = 0
            Article.Importe_Compra = 0
            Article.Proveedor_Por_Defecto = 0
            Article.Descrip_Etiqueta_1 = ""
            Article.Descrip_Etiqueta_2 = ""
            Article.Descrip_Etiqueta_3 = ""
            Article.Descrip_Etiqueta_4 = ""
            Article.Descrip_Etiqueta_5 = ""
            Article.Descrip_Etiqueta_6 = ""
            Article.DescAmpliada_Etiquetas = ""
            Article.Cambiar_PVP_Entrar_AlbaC = False
            Article.Por_Increm_Precio_1 = 0
            Article.Por_Increm_Precio_2 = 0
            Article.Por_Increm_Precio_3 = 0
            Article.Por_Increm_Precio_4 = 0
            Article.Por_Increm_Precio_5 = 0
            Article.Tipo_Redondeo = 1
            Article.Multiplo_Redondeo = 0
            Article.No_Dto_Compra_Calculo_Coste = False
            Article.Cambiar_Precio_Si_Result_Mayor_Actual = False
            Article.Bloqueo_Compras = False
            Article.Motivo_Bloqueo_Compras = ""
            'Este valor lo metemos así explicitamente a cero
            Article.Sumar_Restar_AlFinal = 0
            Article.Control_Precios_Albaranes = False

            Article.Tipo_Envase_Unidad = ""
            Article.Proporcion_Ud_Superior = 0
            Article.Precio_Venta_Ud_Superior = 0

            'Campos de calculo de escandallo a 0 no a null
            Article.Es_Escandallado = False
            Article.Uds_Escandalladas = 0
            Article.Total_Escandallo_A_PMC = 0
            Article.Total_Escandallo_A_UPC = 0
            Article.Es_Coeficientes = False
            ' In management mode traceability, its profile and serial numbers start off even when
            ' the general parameters enable them, so the Perfil_Trazabilidad rule in
            ' ValidarCamposVenta is not triggered by the defaults.
            Article.Articulo_Trazabilidad = False
            Article.Perfil_Trazabilidad = 0
            Article.Articulo_Con_Num_Serie = False

        End If

        ' Outside management mode only the columns of disabled features are reset; traceability
        ' and serial flags are left untouched when the general parameters turn those features on.
        If Not mModoGestion Then
            If AppConfiguration.IsPackageFeatureEnabled() Then

                Article.Tipo_Envase_Unidad = ""
                Article.Proporcion_Ud_Superior = 0
                Article.Precio_Venta_Ud_Superior = 0

                'Campos de calculo de escandallo a 0 no a null
                Article.Es_Escandallado = False
                Article.Uds_Escandalladas = 0
                Article.Total_Escandallo_A_PMC = 0
                Article.Total_Escandallo_A_UPC = 0
                Article.Es_Coeficientes = False
            End If

            If Not AppState.GeneralParams.Activar_Trazabilidad Then
                Article.Articulo_Trazabilidad = False
                Article.Perfil_Trazabilidad = 0
            End If

            If Not AppState.GeneralParams.Activar_NumerosDeSerie Then
                Article.Articulo_Con_Num_Serie = False
            End If

        End If

        ' Uses the TPV mode captured at construction; with the TPV off, the kitchen text,
        ' auxiliary printer, the proportion slots, combined prices, menu, pack, fast food and
        ' suggestion links and the self-order fields below are cleared.
        If Not mModoTPV Then

            Article.NO_VenderComoInvitacion = False

            Article.Descripcion_Cocina = ""
            Article.Impresora_Aux = ""

            Article.Es_Articulo_Dos_Por_Uno = False
            Article.Es_No_Avisar_Si_Precio_O_Uds_Cero = False
            Article.Es_Avisar_Modific_Precio_Peso = False
            ' Proportion 1 has only a description here; slots 2 to 9 each carry an active flag, a
            ' quantity, a description, five prices and a PLU to deduct, all cleared together.
            Article.Descripcion_Proporcion_1 = ""
            Article.Es_Activar_Proporcion_2 = False
            Article.Es_Activar_Proporcion_3 = False
            Article.Es_Activar_Proporcion_4 = False
            Article.Es_Activar_Proporcion_5 = False
            Article.Es_Activar_Proporcion_6 = False
            Article.Es_Activar_Proporcion_7 = False
            Article.Es_Activar_Proporcion_8 = False
            Article.Es_Activar_Proporcion_9 = False
            Article.Cantidad_Descontar_Proporcion_2 = 0
            Article.Cantidad_Descontar_Proporcion_3 = 0
            Article.Cantidad_Descontar_Proporcion_4 = 0
            Article.Cantidad_Descontar_Proporcion_5 = 0
            Article.Cantidad_Descontar_Proporcion_6 = 0
            Article.Cantidad_Descontar_Proporcion_7 = 0
            Article.Cantidad_Descontar_Proporcion_8 = 0
            Article.Cantidad_Descontar_Proporcion_9 = 0
            Article.Descripcion_Proporcion_2 = ""
            Article.Descripcion_Proporcion_3 = ""
            Article.Descripcion_Proporcion_4 = ""
            Article.Descripcion_Proporcion_5 = ""
            Article.Descripcion_Proporcion_6 = ""
            Article.Descripcion_Proporcion_7 = ""
            Article.Descripcion_Proporcion_8 = ""
            Article.Descripcion_Proporcion_9 = ""
            Article.PVP1_Proporcion_2 = 0
            Article.PVP1_Proporcion_3 = 0
            Article.PVP1_Proporcion_4 = 0
            Article.PVP1_Proporcion_5 = 0
            Article.PVP1_Proporcion_6 = 0
            Article.PVP1_Proporcion_7 = 0
            Article.PVP1_Proporcion_8 = 0
            Article.PVP1_Proporcion_9 = 0
            Article.PVP2_Proporcion_2 = 0
            Article.PVP2_Proporcion_3 = 0
            Article.PVP2_Proporcion_4 = 0
            Article.PVP2_Proporcion_5 = 0
            Article.PVP2_Proporcion_6 = 0
            Article.PVP2_Proporcion_7 = 0
            Article.PVP2_Proporcion_8 = 0
            Article.PVP2_Proporcion_9 = 0
            Article.PVP3_Proporcion_2 = 0
            Article.PVP3_Proporcion_3 = 0
            Article.PVP3_Proporcion_4 = 0
            Article.PVP3_Proporcion_5 = 0
            Article.PVP3_Proporcion_6 = 0
            Article.PVP3_Proporcion_7 = 0
            Article.PVP3_Proporcion_8 = 0
            Article.PVP3_Proporcion_9 = 0
            Article.PVP4_Proporcion_2 = 0
            Article.PVP4_Proporcion_3 = 0
            Article.PVP4_Proporcion_4 = 0
            Article.PVP4_Proporcion_5 = 0
            Article.PVP4_Proporcion_6 = 0
            Article.PVP4_Proporcion_7 = 0
            Article.PVP4_Proporcion_8 = 0
            Article.PVP4_Proporcion_9 = 0
            Article.PVP5_Proporcion_2 = 0
            Article.PVP5_Proporcion_3 = 0
            Article.PVP5_Proporcion_4 = 0
            Article.PVP5_Proporcion_5 = 0
            Article.PVP5_Proporcion_6 = 0
            Article.PVP5_Proporcion_7 = 0
            Article.PVP5_Proporcion_8 = 0
            Article.PVP5_Proporcion_9 = 0
            ' A PLU of 0 means no deduction; ValidarCamposComplementarios looks the PLU up only
            ' when it is not 0.
            Article.PLU_Descontar_Proporcion_2 = 0
            Article.PLU_Descontar_Proporcion_3 = 0
            Article.PLU_Descontar_Proporcion_4 = 0
            Article.PLU_Descontar_Proporcion_5 = 0
            Article.PLU_Descontar_Proporcion_6 = 0
            Article.PLU_Descontar_Proporcion_7 = 0
            Article.PLU_Descontar_Proporcion_8 = 0
            Article.PLU_Descontar_Proporcion_9 = 0

            Article.Codigo_Perfil_Comentario = 0

            ' Es_Combinable False keeps this product out of the count in
            ' DepartamentoRegaloConCombinados when its department is chosen as a gift department.
            Article.Es_Combinable = False
            Article.Precio_Base_Combinado_1 = 0
            Article.Precio_Base_Combinado_2 = 0
            Article.Precio_Base_Combinado_3 = 0
            Article.Precio_Base_Combinado_4 = 0
            Article.Precio_Base_Combinado_5 = 0
            Article.Precio_Aux_Combinado_1 = 0
            Article.Precio_Aux_Combinado_2 = 0
            Article.Precio_Aux_Combinado_3 = 0
            Article.Precio_Aux_Combinado_4 = 0
            Article.Precio_Aux_Combinado_5 = 0
            Article.Es_Activar_Siempre_Combinado = False
            Article.Obligatoriedad_Combinado = 0
            Article.Tipo_Asociacion_Combinado = 0
            Article.Codigo_Depto_Asoc_Combinado = 0
            Article.Codigo_Maxipantalla_Asoc_Combinado = 0

            ' Zero association codes count as no association: the offer and complementary checks
            ' only react to values above 0.
            Article.Es_PlatoDeMenu = False
            Article.CodigoAsocMenu = 0
            Article.CodigoAsocPack = 0
            Article.CodigoAsocFastFood = 0
            Article.CodigoAsocSugerencias = 0
            Article.Descripcion_Combinado = ""
            Article.ActivarComentAuto = False
            Article.CodigoAsocPerfilSuplementos = 0

            Article.AplicarDtosDelArticuloEn_Combinados = False
            Article.AplicarDtosDelArticuloEn_Proporciones = False

            Article.PerfilComentarios_Jalsavelnda = 0
            Article.PerfilSuplementos_Jalsavelnda = 0

            Article.Articulo_Con_Alergias = False

            Article.PerfilComentarios_SyleNex = 0
            Article.Descripcion_Adicional = ""
            Article.RutaGrafico_SyleNex = ""

        End If

        ' With the package feature off, the model, the size and colour definitions, the sale
        ' columns and their discounts are cleared; with it on they are left for the user, and only
        ' Descripcion_Ampliada is cleared further down.
        If Not AppConfiguration.IsPackageFeatureEnabled() Then

            Article.Modelo = ""
            Article.Activar_DefinicionTyC_1 = False
            Article.Activar_DefinicionTyC_2 = False
            Article.Activar_DefinicionTyC_3 = False
            Article.Nombre_DefinicionTyC_1 = ""
            Article.Nombre_DefinicionTyC_2 = ""
            Article.Nombre_DefinicionTyC_3 = ""
            Article.Aplicar_Precio_PorTyc = False
            Article.Articulo_TyC = False
            Article.Articulo_ConRebajas = False
            Article.Temporada = ""
            Article.Dto_Rebajas_1 = 0
            Article.Dto_Rebajas_2 = 0
            Article.Dto_Rebajas_3 = 0
            Article.Precio_Rebajas_1 = 0
            Article.Precio_Rebajas_2 = 0
            Article.Precio_Rebajas_3 = 0

            Article.AplicarDtosDelArticuloEn_Tyc = False

        End If

        ' The entry, consumption and cloakroom columns are cleared when IsNightClubEnabled answers
        ' False.
        If Not AppConfiguration.IsNightClubEnabled() Then

            Article.Articulo_Entrada = False
            Article.Adulto_Menos = 0
            Article.Tipo_Precio_Consumicion = 0
            Article.Numero_Consumiciones_Entrada = 0
            Article.Articulo_Apto_Menores = False
            Article.Comentario_TipoEntrada1 = ""
            Article.Comentario_TipoEntrada2 = ""
            Article.Comentario_TipoEntrada3 = ""
            Article.Pedir_Relaciones_Publicas = False
            Article.Opcion_Impresion_Entradas = 0
            Article.Disenyo_Entradas = ""
            Article.Opcion_Impresion_Consumiciones = 0
            Article.Disenyo_Consumiciones = ""
            Article.Numero_Prendas = 0
            Article.Es_Guardarropa = False
            Article.Num_Impresiones_Guardarropa = 0
            Article.Codigo_ConfigGuardarropa = 0
        End If

        ' Treatment and bono links are cleared when the spa configuration is off; ValidarOfertas
        ' treats 0 as no link for both.
        If Not AppConfiguration.IsSpaEnabled() Then

            Article.CodigoAsocTratamiento = 0
            Article.CodigoAsocBono = 0

        End If

        ' This block queries IsTpvEnabled again instead of using mModoTPV, and it also runs with
        ' the TPV on when mobile management is enabled. Offer type 0, dates at FechaMinima and
        ' zeroed amounts leave ValidarOfertas with nothing to check, since each of its rules needs
        ' Tipo_Oferta_Activa above 0.
        If Not AppConfiguration.IsTpvEnabled() OrElse AppConfiguration.IsMobileManagementEnabled() Then

            Article.Fecha_Inicial_Oferta = CapaUtil.zSQL.FechaMinima
            Article.Fecha_Final_Oferta = CapaUtil.zSQL.FechaMinima
            Article.Tipo_Oferta_Activa = 0
            Article.Oferta1_Precio = 0
            Article.Oferta1_Dto = 0


            ' With mobile management on, these four gift columns are left untouched while the
            ' remaining type 2 and later columns are still cleared.
            If Not AppConfiguration.IsMobileManagementEnabled() Then
                Article.Oferta2_Cada_x_Uds = 0
                Article.Oferta2_x_Uds_Regalo = 0
                Article.Oferta2_Dep_Regalo = 0
                Article.Oferta2_Descrip_Regalo = ""
            End If
            Article.Oferta2_Plu_Regalo = 0
            Article.Oferta3_Primeras_x_Uds = 0
            Article.Oferta3_TipoPrecio_Primeras = 0
            Article.Oferta3_Precio_Primeras = 0
            Article.Oferta3_Siguientes_x_Uds = 0
            Article.Oferta3_Precio_Siguientes = 0

            Article.Oferta4_Cada_x_Uds = 0
            Article.Oferta4_Precio = 0

            Article.Oferta5_Desde_x_Uds_1 = 0
            Article.Oferta5_Hasta_x_Uds_1 = 0
            Article.Oferta5_Precio_1 = 0
            Article.Oferta5_Descuento_1 = 0

            Article.Oferta5_Desde_x_Uds_2 = 0
            Article.Oferta5_Hasta_x_Uds_2 = 0
            Article.Oferta5_Precio_2 = 0
            Article.Oferta5_Descuento_2 = 0

            Article.Oferta5_Desde_x_Uds_3 = 0
            Article.Oferta5_Hasta_x_Uds_3 = 0
            Article.Oferta5_Precio_3 = 0
            Article.Oferta5_Descuento_3 = 0

            Article.Oferta5_Desde_x_Uds_4 = 0
            Article.Oferta5_Hasta_x_Uds_4 = 0
            Article.Oferta5_Precio_4 = 0
            Article.Oferta5_Descuento_4 = 0

            Article.Prefijo_Texto_Oferta = ""
        End If

        ' Written outside every feature block, so it is set for each new product.
        Article.Oferta2_TipoPrecio_Primeras = 0     'No se utiliza actualmente

        ' IsManagementEnabled is a separate configuration call from the IsManagementEdition value
        ' held in mModoGestion.
        If Not AppConfiguration.IsManagementEnabled() Then
            Article.Codigo_Marca = 0
            Article.Codigo_TipoArticulo = 0
            Article.Bloqueo_Ventas = False
            Article.Motivo_Bloqueo_Ventas = ""
            Article.Observaciones_Factur = ""

            Article.Es_Articulo_Vendible_Gestion = False
        End If

        If Not AppConfiguration.IsSdoOffersEnabled() Then

            Article.SDO_Por_Cada_Unidad = 0
            Article.SDO_Aplicar_x_Unidades = 0
            Article.SDO_Tipo_Aplicar = 0
            Article.SDO_Plu_Aplicar = 0
            Article.SDO_Depar_Aplicar = 0
            Article.SDO_Tipo_Precio_Aplicar = 0
            Article.SDO_Desc_Texto_Oferta = ""
        End If

        ' Unlike the blocks around it, this one runs when Punto_Verde_En_Ventas is on, giving the
        ' amount, percentage and inclusion flag zero or False starting values.
        If AppState.GeneralParams.Punto_Verde_En_Ventas Then
            'Punto Verde

            Article.PuntoVerde_Importe = 0
            Article.PuntoVerde_IncluirEnElPrecio = False
            Article.PuntoVerde_Por_Importe_Porcentaje = 0
            Article.PuntoVerde_Porcentaje = 0
        End If

        ' Loyalty points and gift-by-points columns are cleared when Activar_Fidelizacion is off.
        If Not AppState.GeneralParams.Activar_Fidelizacion Then
            'No hay fidelizacion

            Article.Es_Articulo_Con_Puntos = False
            Article.Puntos_Extra = 0
            Article.Puntos_Por_Cada_X_Importe = 0
            Article.Puntos_Regalar_Y_Puntos = 0
            Article.Es_Articulo_Regalo = False
            Article.Puntos_Necesarios_Articulo_Regalo = 0

        End If

        ' Only spa installations force Es_Peso to False here; elsewhere the column is left
        ' untouched.
        If AppConfiguration.IsSpaEnabled() Then

            Article.Es_Peso = False

        End If

        ' Uses And, so both configuration calls are always evaluated. The block runs only when
        ' neither mobile management nor sylenex is enabled. It repeats fields already
        ' cleared in the non-TPV block, so in TPV mode these self-order fields are still cleared
        ' whenever both features are off.
        If Not AppConfiguration.IsMobileManagementEnabled() And Not AppConfiguration.IsSyleNexEnabled() Then
            Article.PerfilComentarios_Jalsavelnda = 0
            Article.PerfilSuplementos_Jalsavelnda = 0
            Article.Articulo_Con_Alergias = False
            Article.Descripcion_Adicional = ""
            Article.PerfilComentarios_SyleNex = 0
            Article.RutaGrafico_SyleNex = ""

        End If


        ' Runs when the package feature is on, the opposite gate to the block that clears the
        ' other package columns above.
        If AppConfiguration.IsPackageFeatureEnabled() Then
            Article.Descripcion_Ampliada = ""

        End If

        ' In replenishment mode a new product starts sellable at the TPV, so the sales department
        ' and sale tax code rules in ValidarCamposVenta apply to it from the start.
        If AppConfiguration.IsReplenishmentMode() Then
            'Es nuevo y es vendible sólo en TPV
            Article.Es_Articulo_Vendible_TPV = True
            Article.Es_Vendible = True

        End If

    End Sub

    ''' <summary>
    ''' Once Nuevo has keyed a new product's header (the key is written after
    ''' ValoresInicialesCabecera), its base unit becomes coefficient line 1 with Coeficiente 1. The
    ''' importers set its UPC right after Nuevo. A read product, or one not keyed yet, is left as it is.
    ''' </summary>
    Protected Overrides Sub DespuesCambioCabecera(ByVal muTabla As String, ByVal muCampo As String, ByVal muValor As String)
        ' Acts only on the call with an empty field name, while table 3 is linked and still empty
        ' and the header is an added row with a Codigo. Once the row is added the count is no
        ' longer 0, so later calls leave the coefficients alone. Example: a new product keyed as
        ' 1234 gets one coefficient row whose first value is 1234.
        If muCampo = "" AndAlso Lin(3) IsNot Nothing AndAlso Lin(3).Rows.Count = 0 AndAlso Article IsNot Nothing AndAlso Article.RowState = DataRowState.Added AndAlso Not Article.IsNull("Codigo") Then
            ' The cast gives access to the typed Add method; the first argument ties the row to
            ' Article.Codigo.
            CType(Lin(3), CapaDatos.DsArticulos.Articulos_CoeficientesDataTable).AddArticulos_CoeficientesRow(Article.Codigo, 1, "", 1, 0, 0, CapaUtil.zSQL.FechaMinima)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Header checks on the product's own recipe, purchase, stock and inactivity columns. Rules
    ''' built on PuedoValidar name every column that takes part and report through ActivaError;
    ''' single-column rules write a translated message straight into pError, replacing any earlier
    ''' one.
    ''' </summary>
    Public Sub ValidarCampoArticulo(ByRef pColumna As DataColumn, ByRef pFila As DataRow, ByRef pValor As Object, ByRef pError As String)

        ' The recipe recalculation and the three recipe rules run only when the package feature is
        ' off.
        If Not AppConfiguration.IsPackageFeatureEnabled() Then
            If pColumna.ColumnName = "Es_Escandallado" OrElse pColumna.ColumnName = "Uds_Escandalladas" Then
                ' Recalculated before the rules below so the header totals already reflect the new
                ' flag or unit count; switching Es_Escandallado off sets both recipe totals to 0.
                RecalcularEscandallo()
            End If

            ' A recipe must make a positive number of units: Es_Escandallado True with
            ' Uds_Escandalladas 0 or -2 fails.
            If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5756), New String() {"Es_Escandallado", "Uds_Escandalladas"}) AndAlso (Article.Es_Escandallado And Article.Uds_Escandalladas <= 0) Then
                ActivaError("")
            End If

            ' Coefficients cannot sit on a recipe type of 3 or 4; types 1 and 2 pass.
            If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5758), New String() {"Es_Coeficientes", "Tipo_Escandallo"}) AndAlso Article.Es_Coeficientes AndAlso (Article.Tipo_Escandallo = 3 Or Article.Tipo_Escandallo = 4) Then
                ActivaError("")
            End If

            ' Coefficients and serial numbers exclude each other on one product.
            If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5760), New String() {"Es_Coeficientes", "Articulo_Con_Num_Serie"}) AndAlso Article.Es_Coeficientes AndAlso Article.Articulo_Con_Num_Serie Then
                ActivaError("")
            End If
        End If

        ' Each check here looks only at its own column and replaces pError when the new value is
        ' below zero; 0 itself passes. Example: Por_Increm_Precio_3 set to -5 gives the message
        ' for level 3.
        If pColumna.ColumnName = "Proveedor_Por_Defecto" AndAlso Article.Proveedor_Por_Defecto < 0 Then
            pError = Traducs.Traducs.Traduc(5748)
        End If

        If pColumna.ColumnName = "Por_Increm_Precio_1" AndAlso Article.Por_Increm_Precio_1 < 0 Then
            pError = Traducs.Traducs.Traduc(5749)
        End If

        If pColumna.ColumnName = "Por_Increm_Precio_2" AndAlso Article.Por_Increm_Precio_2 < 0 Then
            pError = Traducs.Traducs.Traduc(5750)
        End If

        If pColumna.ColumnName = "Por_Increm_Precio_3" AndAlso Article.Por_Increm_Precio_3 < 0 Then
            pError = Traducs.Traducs.Traduc(5751)
        End If

        If pColumna.ColumnName = "Por_Increm_Precio_4" AndAlso Article.Por_Increm_Precio_4 < 0 Then
            pError = Traducs.Traducs.Traduc(5752)
        End If

        If pColumna.ColumnName = "Por_Increm_Precio_5" AndAlso Article.Por_Increm_Precio_5 < 0 Then
            pError = Traducs.Traducs.Traduc(5753)
        End If

        If pColumna.ColumnName = "Multiplo_Redondeo" AndAlso Article.Multiplo_Redondeo < 0 Then
            pError = Traducs.Traducs.Traduc(5754)
        End If

        ' A purchase tax code of 0 passes this check; a positive code must be readable through
        ' TaxCalculator, and the message names the tax with Nombre_Impuesto_Corto.
        ' ValidarCamposVenta separately demands a positive, readable code once the product is
        ' inventoriable.
        If pColumna.ColumnName = "Cod_IVA_Compra" AndAlso Article.Cod_IVA_Compra > 0 AndAlso Not New TaxCalculator().Leer(New Object() {Article.Cod_IVA_Compra}) Then
            pError = String.Format(Traducs.Traducs.Traduc(5755), AppState.GeneralParams.Nombre_Impuesto_Corto)
        End If

        If pColumna.ColumnName = "Es_Inventariable" Then
            ' Turning inventory off is refused when the code passes ValoresValidos and any
            ' warehouse row shows movements; turning it on is not blocked here.
            If Not Article.Es_Inventariable AndAlso ValoresValidos(Article, New String() {"Codigo"}) AndAlso TieneMovimientos(Article.Codigo) Then
                pError = Traducs.Traducs.Traduc(5757)
            End If

            ' The follow-up checks run only while no message is set yet and inventory is being
            ' turned off.
            If mComprobarBD Then
                If pError = "" AndAlso Not Article.Es_Inventariable Then
                    Dim fTextoError As String = ""
                    Dim fArticulos As String = ""
                    ' Each recipe line in Lin(1) is checked again now that the product is
                    ' no longer inventoriable. The article codes of failing lines are collected,
                    ' e.g. lines for articles 12 and 40 give "12,40" once the trailing comma is
                    ' removed.
                    For Each fLinea As CapaDatos.DsArticulos.Articulos_EscandallosRow In Lin(1).Select()
                        fTextoError = ValidarLineaEscandallo(fLinea)
                        If fTextoError <> "" Then
                            fArticulos = fArticulos & CStr(fLinea.Articulo) & ","
                        End If
                    Next
                    If fArticulos <> "" Then
                        fArticulos = fArticulos.Substring(0, fArticulos.Length - 1)
                        pError = String.Format(Traducs.Traducs.Traduc(14487), fArticulos, fTextoError)
                    End If
                End If

                ' A product that has recipe lines of its own and also appears as a component in
                ' another product's recipe may not stop being inventoriable.
                If pError = "" AndAlso Not Article.Es_Inventariable AndAlso HayLineasEscandallo() Then
                    If EstaEnEscandallos(Article.Codigo.ToString()) Then
                        pError = Traducs.Traducs.Traduc(14488)
                    End If
                End If
            End If
        End If

        ' Making a product inactive is refused while a menu course, a fast food line or a
        ' supplement profile line still uses it. The three lookups run in that order and each runs
        ' only while no message is set, so the first hit decides the text.
        If pColumna.ColumnName = "Articulo_Inactivo" AndAlso mComprobarBD AndAlso Article.Articulo_Inactivo Then
            Dim ftba_articulos As New CapaUtil.zTableAdapter
            Dim fdmt_platos As New CapaDatos.DsDefinicionMenu.DefinicionMenu_PlatosDataTable
            Dim ffdt_fastfood As New CapaDatos.DsFastFoods.DefinicionFastFood_LineasDataTable
            Dim fmjs_suplementos As New CapaDatos.DsPerfil_Suplementos.Perfil_Suplementos_LineasDataTable

            ' The code is matched here as quoted text against the column, unlike the numeric
            ' filters in ComprobarArticuloEnUso.
            ftba_articulos.Fill(fdmt_platos, "*", "DefinicionMenu_Platos", "CodPLU='" & Article.Codigo.ToString() & "'", "", False, True, "")
            If fdmt_platos.Rows.Count > 0 Then
                pError = Traducs.Traducs.Traduc(14922)
            End If

            If pError = "" Then
                ftba_articulos.Fill(ffdt_fastfood, "*", "DefinicionFastFood_Lineas", "Cod_articulo='" & Article.Codigo.ToString() & "'", "", False, True, "")
                If ffdt_fastfood.Rows.Count > 0 Then
                    pError = Traducs.Traducs.Traduc(14923)
                End If
            End If

            If pError = "" Then
                ftba_articulos.Fill(fmjs_suplementos, "*", "Perfil_Suplementos_Lineas", "Cod_Articulo='" & Article.Codigo.ToString() & "'", "", False, True, "")
                If fmjs_suplementos.Rows.Count > 0 Then
                    pError = Traducs.Traducs.Traduc(17484)
                End If
            End If
        End If

        If pColumna.ColumnName = "Coeficiente_PrePedidos" Then
            ' Example: entering 0 or -3 in Coeficiente_PrePedidos leaves 1 in the column; 2.5 is
            ' kept.
            ActualizarCoeficientePrePedidos()
        End If

    End Sub

    ''' <summary>
    ''' Offer rules keyed on Tipo_Oferta_Activa: type 1 takes a price or a discount, type 2 a gift
    ''' by PLU or by department, type 5 up to four unit tiers, and types 3 and above may not coexist
    ''' with menu, fast food, pack, bono or treatment links. Gift checks query the database; the
    ''' rest compare header columns.
    ''' </summary>
    Public Sub ValidarOfertas(ByRef pColumna As DataColumn, ByRef pFila As DataRow, ByRef pValor As Object, ByRef pError As String)

        ' The date order is checked only when an offer is active and both dates are set. Example:
        ' a start on the 10th and an end on the 5th fails; an end left at FechaMinima skips the
        ' check.
        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5762), New String() {"Tipo_Oferta_Activa", "Fecha_Inicial_Oferta", "Fecha_Final_Oferta"}) AndAlso Article.Tipo_Oferta_Activa > 0 AndAlso Article.Fecha_Inicial_Oferta <> CapaUtil.zSQL.FechaMinima AndAlso Article.Fecha_Final_Oferta <> CapaUtil.zSQL.FechaMinima AndAlso Article.Fecha_Final_Oferta < Article.Fecha_Inicial_Oferta Then
            ActivaError("")
        End If

        ' Type 1 takes either a price or a discount: price 4.50 with discount 10 fails, price 4.50
        ' with discount 0 passes.
        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5764), New String() {"Tipo_Oferta_Activa", "Oferta1_Precio", "Oferta1_Dto"}) AndAlso Article.Tipo_Oferta_Activa = 1 AndAlso Article.Oferta1_Precio <> 0 AndAlso Article.Oferta1_Dto <> 0 Then
            ActivaError("")
        End If

        ' A product cannot give itself away.
        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5765), New String() {"Tipo_Oferta_Activa", "Oferta2_Plu_Regalo"}) AndAlso Article.Tipo_Oferta_Activa = 2 AndAlso Article.Oferta2_Plu_Regalo = Article.Codigo Then
            ActivaError("")
        End If

        ' Looks one step ahead: it catches the gift PLU having its own type 2 offer that gives
        ' this product back, A to B and B to A.
        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5768), New String() {"Tipo_Oferta_Activa", "Oferta2_Plu_Regalo"}) AndAlso Article.Tipo_Oferta_Activa = 2 AndAlso EsRegaloCircular(Article.Oferta2_Plu_Regalo, Article.Codigo) Then
            ActivaError("")
        End If

        ' A gift department of 0 passes; a positive one must exist in Departamentos.
        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(21008), New String() {"Tipo_Oferta_Activa", "Oferta2_Dep_Regalo"}) AndAlso Article.Tipo_Oferta_Activa = 2 AndAlso DepartamentoRegaloNoValido(Article.Oferta2_Dep_Regalo) Then
            ActivaError("")
        End If

        ' A type 2 gift names either a PLU or a department; both above 0 fails.
        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(21009), New String() {"Tipo_Oferta_Activa", "Oferta2_Plu_Regalo", "Oferta2_Dep_Regalo"}) AndAlso Article.Tipo_Oferta_Activa = 2 AndAlso Article.Oferta2_Plu_Regalo > 0 AndAlso Article.Oferta2_Dep_Regalo > 0 Then
            ActivaError("")
        End If

        ' Active proportions 2 to 9 cannot coexist with offer types above 1, nor with type 1 when
        ' it carries a price above 0; a type 1 offer by discount alone is allowed with
        ' proportions.
        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5769), New String() {"Tipo_Oferta_Activa", "Oferta1_Precio", "Es_Activar_Proporcion_2", "Es_Activar_Proporcion_3", "Es_Activar_Proporcion_4", "Es_Activar_Proporcion_5", "Es_Activar_Proporcion_6", "Es_Activar_Proporcion_7", "Es_Activar_Proporcion_8", "Es_Activar_Proporcion_9"}) Then
            If Article.Tipo_Oferta_Activa > 1 OrElse (Article.Tipo_Oferta_Activa = 1 AndAlso Article.Oferta1_Precio > 0) Then
                If TieneProporcionesActivas() Then
                    ActivaError("")
                End If
            End If
        End If

        ' Offer types 3 and above cannot be combined with a menu, fast food, pack, bono or
        ' treatment link; these five checks differ only in the link column and message.
        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5770), New String() {"Tipo_Oferta_Activa", "CodigoAsocMenu"}) AndAlso Article.Tipo_Oferta_Activa >= 3 AndAlso Article.CodigoAsocMenu > 0 Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5779), New String() {"Tipo_Oferta_Activa", "CodigoAsocFastFood"}) AndAlso Article.Tipo_Oferta_Activa >= 3 AndAlso Article.CodigoAsocFastFood > 0 Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(15215), New String() {"Tipo_Oferta_Activa", "CodigoAsocPack"}) AndAlso Article.Tipo_Oferta_Activa >= 3 AndAlso Article.CodigoAsocPack > 0 Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5771), New String() {"Tipo_Oferta_Activa", "CodigoAsocBono"}) AndAlso Article.Tipo_Oferta_Activa >= 3 AndAlso Article.CodigoAsocBono > 0 Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5773), New String() {"Tipo_Oferta_Activa", "CodigoAsocTratamiento"}) AndAlso Article.Tipo_Oferta_Activa >= 3 AndAlso Article.CodigoAsocTratamiento > 0 Then
            ActivaError("")
        End If

        ' The gift PLU must exist and be sellable at the TPV, and may not itself carry a menu,
        ' fast food, pack, bono or treatment link; each of these checks queries that PLU's stored
        ' header.
        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5778), New String() {"Tipo_Oferta_Activa", "Oferta2_Plu_Regalo"}) AndAlso Article.Tipo_Oferta_Activa = 2 AndAlso Article.Oferta2_Plu_Regalo <> 0 AndAlso RegaloNoVendible(Article.Oferta2_Plu_Regalo) Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5774), New String() {"Tipo_Oferta_Activa", "Oferta2_Plu_Regalo"}) AndAlso Article.Tipo_Oferta_Activa = 2 AndAlso Article.Oferta2_Plu_Regalo <> 0 AndAlso RegaloEnMenus(Article.Oferta2_Plu_Regalo) > 0 Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5780), New String() {"Tipo_Oferta_Activa", "Oferta2_Plu_Regalo"}) AndAlso Article.Tipo_Oferta_Activa = 2 AndAlso Article.Oferta2_Plu_Regalo <> 0 AndAlso RegaloEnFastFood(Article.Oferta2_Plu_Regalo) > 0 Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(15453), New String() {"Tipo_Oferta_Activa", "Oferta2_Plu_Regalo"}) AndAlso Article.Tipo_Oferta_Activa = 2 AndAlso Article.Oferta2_Plu_Regalo <> 0 AndAlso RegaloEnPacks(Article.Oferta2_Plu_Regalo) > 0 Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5776), New String() {"Tipo_Oferta_Activa", "Oferta2_Plu_Regalo"}) AndAlso Article.Tipo_Oferta_Activa = 2 AndAlso Article.Oferta2_Plu_Regalo <> 0 AndAlso RegaloEnBonos(Article.Oferta2_Plu_Regalo) > 0 Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5777), New String() {"Tipo_Oferta_Activa", "Oferta2_Plu_Regalo"}) AndAlso Article.Tipo_Oferta_Activa = 2 AndAlso Article.Oferta2_Plu_Regalo <> 0 AndAlso RegaloEnTratamientos(Article.Oferta2_Plu_Regalo) > 0 Then
            ActivaError("")
        End If

        ' For a department gift, no product in that department may carry a menu, fast food, pack,
        ' bono or treatment link or be combinable; each query scans Articulos by Cod_Depto_Venta.
        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(21010), New String() {"Tipo_Oferta_Activa", "Oferta2_Dep_Regalo"}) AndAlso Article.Tipo_Oferta_Activa = 2 AndAlso Article.Oferta2_Dep_Regalo <> 0 AndAlso DepartamentoRegaloConMenus(Article.Oferta2_Dep_Regalo) Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(21011), New String() {"Tipo_Oferta_Activa", "Oferta2_Dep_Regalo"}) AndAlso Article.Tipo_Oferta_Activa = 2 AndAlso Article.Oferta2_Dep_Regalo <> 0 AndAlso DepartamentoRegaloConFastFood(Article.Oferta2_Dep_Regalo) Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(21012), New String() {"Tipo_Oferta_Activa", "Oferta2_Dep_Regalo"}) AndAlso Article.Tipo_Oferta_Activa = 2 AndAlso Article.Oferta2_Dep_Regalo <> 0 AndAlso DepartamentoRegaloConPacks(Article.Oferta2_Dep_Regalo) Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(21016), New String() {"Tipo_Oferta_Activa", "Oferta2_Dep_Regalo"}) AndAlso Article.Tipo_Oferta_Activa = 2 AndAlso Article.Oferta2_Dep_Regalo <> 0 AndAlso DepartamentoRegaloConBonos(Article.Oferta2_Dep_Regalo) Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(21014), New String() {"Tipo_Oferta_Activa", "Oferta2_Dep_Regalo"}) AndAlso Article.Tipo_Oferta_Activa = 2 AndAlso Article.Oferta2_Dep_Regalo <> 0 AndAlso DepartamentoRegaloConTratamientos(Article.Oferta2_Dep_Regalo) Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(21015), New String() {"Tipo_Oferta_Activa", "Oferta2_Dep_Regalo"}) AndAlso Article.Tipo_Oferta_Activa = 2 AndAlso Article.Oferta2_Dep_Regalo <> 0 AndAlso DepartamentoRegaloConCombinados(Article.Oferta2_Dep_Regalo) Then
            ActivaError("")
        End If

        ' Each of the four type 5 tiers takes a price or a discount, not both, and reuses the type
        ' 1 message.
        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5764), New String() {"Oferta5_Precio_1", "Oferta5_Descuento_1"}) AndAlso Article.Tipo_Oferta_Activa = 5 AndAlso Article.Oferta5_Precio_1 <> 0 AndAlso Article.Oferta5_Descuento_1 <> 0 Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5764), New String() {"Oferta5_Precio_2", "Oferta5_Descuento_2"}) AndAlso Article.Tipo_Oferta_Activa = 5 AndAlso Article.Oferta5_Precio_2 <> 0 AndAlso Article.Oferta5_Descuento_2 <> 0 Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5764), New String() {"Oferta5_Precio_3", "Oferta5_Descuento_3"}) AndAlso Article.Tipo_Oferta_Activa = 5 AndAlso Article.Oferta5_Precio_3 <> 0 AndAlso Article.Oferta5_Descuento_3 <> 0 Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5764), New String() {"Oferta5_Precio_4", "Oferta5_Descuento_4"}) AndAlso Article.Tipo_Oferta_Activa = 5 AndAlso Article.Oferta5_Precio_4 <> 0 AndAlso Article.Oferta5_Descuento_4 <> 0 Then
            ActivaError("")
        End If

        ' Within a tier the lower bound may not exceed the upper: from 10 to 5 fails, from 5 to 5
        ' passes.
        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(14566), New String() {"Oferta5_Desde_x_Uds_1", "Oferta5_Hasta_x_Uds_1"}) AndAlso Article.Tipo_Oferta_Activa = 5 AndAlso Article.Oferta5_Desde_x_Uds_1 > Article.Oferta5_Hasta_x_Uds_1 Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(14566), New String() {"Oferta5_Desde_x_Uds_2", "Oferta5_Hasta_x_Uds_2"}) AndAlso Article.Tipo_Oferta_Activa = 5 AndAlso Article.Oferta5_Desde_x_Uds_2 > Article.Oferta5_Hasta_x_Uds_2 Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(14566), New String() {"Oferta5_Desde_x_Uds_3", "Oferta5_Hasta_x_Uds_3"}) AndAlso Article.Tipo_Oferta_Activa = 5 AndAlso Article.Oferta5_Desde_x_Uds_3 > Article.Oferta5_Hasta_x_Uds_3 Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(14566), New String() {"Oferta5_Desde_x_Uds_4", "Oferta5_Hasta_x_Uds_4"}) AndAlso Article.Tipo_Oferta_Activa = 5 AndAlso Article.Oferta5_Desde_x_Uds_4 > Article.Oferta5_Hasta_x_Uds_4 Then
            ActivaError("")
        End If

        ' Each tier must start above the end of the previous one, checked only when it has both
        ' bounds above 0. Example: tier 1 from 1 to 5 and tier 2 from 5 fails; tier 2 from 6
        ' passes.
        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(14567), New String() {"Oferta5_Desde_x_Uds_2", "Oferta5_Hasta_x_Uds_1", "Oferta5_Hasta_x_Uds_2"}) AndAlso Article.Tipo_Oferta_Activa = 5 AndAlso Article.Oferta5_Desde_x_Uds_2 > 0 AndAlso Article.Oferta5_Hasta_x_Uds_2 > 0 AndAlso Article.Oferta5_Desde_x_Uds_2 <= Article.Oferta5_Hasta_x_Uds_1 Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(14567), New String() {"Oferta5_Desde_x_Uds_3", "Oferta5_Hasta_x_Uds_2", "Oferta5_Hasta_x_Uds_3"}) AndAlso Article.Tipo_Oferta_Activa = 5 AndAlso Article.Oferta5_Desde_x_Uds_3 > 0 AndAlso Article.Oferta5_Hasta_x_Uds_3 > 0 AndAlso Article.Oferta5_Desde_x_Uds_3 <= Article.Oferta5_Hasta_x_Uds_2 Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(14567), New String() {"Oferta5_Desde_x_Uds_4", "Oferta5_Hasta_x_Uds_3", "Oferta5_Hasta_x_Uds_4"}) AndAlso Article.Tipo_Oferta_Activa = 5 AndAlso Article.Oferta5_Desde_x_Uds_4 > 0 AndAlso Article.Oferta5_Hasta_x_Uds_4 > 0 AndAlso Article.Oferta5_Desde_x_Uds_4 <= Article.Oferta5_Hasta_x_Uds_3 Then
            ActivaError("")
        End If

        ' For tiers 2 to 4, an upper bound above 0 with no lower bound above 0 fails.
        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(14567), New String() {"Oferta5_Desde_x_Uds_2", "Oferta5_Hasta_x_Uds_2"}) AndAlso Article.Tipo_Oferta_Activa = 5 AndAlso Article.Oferta5_Desde_x_Uds_2 <= 0 AndAlso Article.Oferta5_Hasta_x_Uds_2 > 0 Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(14567), New String() {"Oferta5_Desde_x_Uds_3", "Oferta5_Hasta_x_Uds_3"}) AndAlso Article.Tipo_Oferta_Activa = 5 AndAlso Article.Oferta5_Desde_x_Uds_3 <= 0 AndAlso Article.Oferta5_Hasta_x_Uds_3 > 0 Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(14567), New String() {"Oferta5_Desde_x_Uds_4", "Oferta5_Hasta_x_Uds_4"}) AndAlso Article.Tipo_Oferta_Activa = 5 AndAlso Article.Oferta5_Desde_x_Uds_4 <= 0 AndAlso Article.Oferta5_Hasta_x_Uds_4 > 0 Then
            ActivaError("")
        End If

        ' A tier whose upper bound is above 0 needs a price or a discount: up to 5 units with
        ' price 0 and discount 0 fails.
        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(14568), New String() {"Oferta5_Desde_x_Uds_1", "Oferta5_Hasta_x_Uds_1", "Oferta5_Precio_1", "Oferta5_Descuento_1"}) AndAlso Article.Tipo_Oferta_Activa = 5 AndAlso Article.Oferta5_Hasta_x_Uds_1 > 0 AndAlso (Article.Oferta5_Precio_1 = 0 And Article.Oferta5_Descuento_1 = 0) Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(14568), New String() {"Oferta5_Desde_x_Uds_2", "Oferta5_Hasta_x_Uds_2", "Oferta5_Precio_2", "Oferta5_Descuento_2"}) AndAlso Article.Tipo_Oferta_Activa = 5 AndAlso Article.Oferta5_Hasta_x_Uds_2 > 0 AndAlso (Article.Oferta5_Precio_2 = 0 And Article.Oferta5_Descuento_2 = 0) Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(14568), New String() {"Oferta5_Desde_x_Uds_3", "Oferta5_Hasta_x_Uds_3", "Oferta5_Precio_3", "Oferta5_Descuento_3"}) AndAlso Article.Tipo_Oferta_Activa = 5 AndAlso Article.Oferta5_Hasta_x_Uds_3 > 0 AndAlso (Article.Oferta5_Precio_3 = 0 And Article.Oferta5_Descuento_3 = 0) Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(14568), New String() {"Oferta5_Desde_x_Uds_4", "Oferta5_Hasta_x_Uds_4", "Oferta5_Precio_4", "Oferta5_Descuento_4"}) AndAlso Article.Tipo_Oferta_Activa = 5 AndAlso Article.Oferta5_Hasta_x_Uds_4 > 0 AndAlso (Article.Oferta5_Precio_4 = 0 And Article.Oferta5_Descuento_4 = 0) Then
            ActivaError("")
        End If

    End Sub

    ''' <summary>
    ''' Checks on TPV-side columns: the auxiliary printer, kitchen text, the PLU each proportion
    ''' deducts, combined-product associations, the menu, fast food and pack links that exclude each
    ''' other, and the graphic path.
    ''' </summary>
    Public Sub ValidarCamposComplementarios(ByRef pColumna As DataColumn, ByRef pFila As DataRow, ByRef pValor As Object, ByRef pError As String)

        ' ResponseParser.Instancia() decides whether the printer name is acceptable; an
        ' unacceptable name replaces pError.
        If pColumna.ColumnName = "Impresora_Aux" AndAlso Not ResponseParser.Instancia().ImpresoraValida(Article.Impresora_Aux) Then
            pError = Traducs.Traducs.Traduc(16085)
        End If

        ' A blank kitchen text takes the main description instead of failing. Example: Descripcion
        ' "CAFE" and Descripcion_Cocina "  " leave "CAFE" in the kitchen text; with both blank
        ' nothing changes.
        If pColumna.ColumnName = "Descripcion_Cocina" AndAlso (Article.Descripcion_Cocina.ToString().Trim() = "" And Article.Descripcion.ToString().Trim() <> "") Then
            Article.Descripcion_Cocina = Article.Descripcion
        End If

        ' Created on the first call only, with every line table off, so each proportion lookup
        ' reads just a header.
        If mArticuloAuxiliar Is Nothing Then
            mArticuloAuxiliar = New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)
        End If

        ' Same pattern for proportions 2 to 9: a nonzero PLU must be readable, and only then is it
        ' checked for active proportions of its own on disk, so a deduction target cannot itself
        ' deduct. Example: PLU 50 with proportion 3 active is refused as a target.
        If pColumna.ColumnName = "PLU_Descontar_Proporcion_2" Then
            If Article.PLU_Descontar_Proporcion_2 <> 0 AndAlso Not mArticuloAuxiliar.Leer(New Object() {Article.PLU_Descontar_Proporcion_2}) Then
                pError = Traducs.Traducs.Traduc(5788)
            End If
            If pError = "" AndAlso Article.PLU_Descontar_Proporcion_2 <> 0 AndAlso TieneProporciones(Article.PLU_Descontar_Proporcion_2) Then
                pError = Traducs.Traducs.Traduc(14883)
            End If
        End If

        If pColumna.ColumnName = "PLU_Descontar_Proporcion_3" Then
            If Article.PLU_Descontar_Proporcion_3 <> 0 AndAlso Not mArticuloAuxiliar.Leer(New Object() {Article.PLU_Descontar_Proporcion_3}) Then
                pError = Traducs.Traducs.Traduc(5788)
            End If
            If pError = "" AndAlso Article.PLU_Descontar_Proporcion_3 <> 0 AndAlso TieneProporciones(Article.PLU_Descontar_Proporcion_3) Then
                pError = Traducs.Traducs.Traduc(14883)
            End If
        End If

        If pColumna.ColumnName = "PLU_Descontar_Proporcion_4" Then
            If Article.PLU_Descontar_Proporcion_4 <> 0 AndAlso Not mArticuloAuxiliar.Leer(New Object() {Article.PLU_Descontar_Proporcion_4}) Then
                pError = Traducs.Traducs.Traduc(5788)
            End If
            If pError = "" AndAlso Article.PLU_Descontar_Proporcion_4 <> 0 AndAlso TieneProporciones(Article.PLU_Descontar_Proporcion_4) Then
                pError = Traducs.Traducs.Traduc(14883)
            End If
        End If

        If pColumna.ColumnName = "PLU_Descontar_Proporcion_5" Then
            If Article.PLU_Descontar_Proporcion_5 <> 0 AndAlso Not mArticuloAuxiliar.Leer(New Object() {Article.PLU_Descontar_Proporcion_5}) Then
                pError = Traducs.Traducs.Traduc(5788)
            End If
            If pError = "" AndAlso Article.PLU_Descontar_Proporcion_5 <> 0 AndAlso TieneProporciones(Article.PLU_Descontar_Proporcion_5) Then
                pError = Traducs.Traducs.Traduc(14883)
            End If
        End If

        If pColumna.ColumnName = "PLU_Descontar_Proporcion_6" Then
            If Article.PLU_Descontar_Proporcion_6 <> 0 AndAlso Not mArticuloAuxiliar.Leer(New Object() {Article.PLU_Descontar_Proporcion_6}) Then
                pError = Traducs.Traducs.Traduc(5788)
            End If
            If pError = "" AndAlso Article.PLU_Descontar_Proporcion_6 <> 0 AndAlso TieneProporciones(Article.PLU_Descontar_Proporcion_6) Then
                pError = Traducs.Traducs.Traduc(14883)
            End If
        End If

        If pColumna.ColumnName = "PLU_Descontar_Proporcion_7" Then
            If Article.PLU_Descontar_Proporcion_7 <> 0 AndAlso Not mArticuloAuxiliar.Leer(New Object() {Article.PLU_Descontar_Proporcion_7}) Then
                pError = Traducs.Traducs.Traduc(5788)
            End If
            If pError = "" AndAlso Article.PLU_Descontar_Proporcion_7 <> 0 AndAlso TieneProporciones(Article.PLU_Descontar_Proporcion_7) Then
                pError = Traducs.Traducs.Traduc(14883)
            End If
        End If

        If pColumna.ColumnName = "PLU_Descontar_Proporcion_8" Then
            If Article.PLU_Descontar_Proporcion_8 <> 0 AndAlso Not mArticuloAuxiliar.Leer(New Object() {Article.PLU_Descontar_Proporcion_8}) Then
                pError = Traducs.Traducs.Traduc(5788)
            End If
            If pError = "" AndAlso Article.PLU_Descontar_Proporcion_8 <> 0 AndAlso TieneProporciones(Article.PLU_Descontar_Proporcion_8) Then
                pError = Traducs.Traducs.Traduc(14883)
            End If
        End If

        If pColumna.ColumnName = "PLU_Descontar_Proporcion_9" Then
            If Article.PLU_Descontar_Proporcion_9 <> 0 AndAlso Not mArticuloAuxiliar.Leer(New Object() {Article.PLU_Descontar_Proporcion_9}) Then
                pError = Traducs.Traducs.Traduc(5788)
            End If
            If pError = "" AndAlso Article.PLU_Descontar_Proporcion_9 <> 0 AndAlso TieneProporciones(Article.PLU_Descontar_Proporcion_9) Then
                pError = Traducs.Traducs.Traduc(14883)
            End If
        End If

        ' An active proportion may not deduct from the product itself; slots 2 to 9 each repeat
        ' this rule.
        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5789), New String() {"Es_Activar_Proporcion_2", "PLU_Descontar_Proporcion_2"}) AndAlso (Article.Es_Activar_Proporcion_2 AndAlso Article.PLU_Descontar_Proporcion_2 = Article.Codigo) Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5789), New String() {"Es_Activar_Proporcion_3", "PLU_Descontar_Proporcion_3"}) AndAlso (Article.Es_Activar_Proporcion_3 AndAlso Article.PLU_Descontar_Proporcion_3 = Article.Codigo) Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5789), New String() {"Es_Activar_Proporcion_4", "PLU_Descontar_Proporcion_4"}) AndAlso (Article.Es_Activar_Proporcion_4 AndAlso Article.PLU_Descontar_Proporcion_4 = Article.Codigo) Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5789), New String() {"Es_Activar_Proporcion_5", "PLU_Descontar_Proporcion_5"}) AndAlso (Article.Es_Activar_Proporcion_5 AndAlso Article.PLU_Descontar_Proporcion_5 = Article.Codigo) Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5789), New String() {"Es_Activar_Proporcion_6", "PLU_Descontar_Proporcion_6"}) AndAlso (Article.Es_Activar_Proporcion_6 AndAlso Article.PLU_Descontar_Proporcion_6 = Article.Codigo) Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5789), New String() {"Es_Activar_Proporcion_7", "PLU_Descontar_Proporcion_7"}) AndAlso (Article.Es_Activar_Proporcion_7 AndAlso Article.PLU_Descontar_Proporcion_7 = Article.Codigo) Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5789), New String() {"Es_Activar_Proporcion_8", "PLU_Descontar_Proporcion_8"}) AndAlso (Article.Es_Activar_Proporcion_8 AndAlso Article.PLU_Descontar_Proporcion_8 = Article.Codigo) Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5789), New String() {"Es_Activar_Proporcion_9", "PLU_Descontar_Proporcion_9"}) AndAlso (Article.Es_Activar_Proporcion_9 AndAlso Article.PLU_Descontar_Proporcion_9 = Article.Codigo) Then
            ActivaError("")
        End If

        ' Association type 2 needs a department and type 3 a MaxiPantallas entry whose description
        ' lookup is not empty; other types are not checked here.
        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5808), New String() {"Tipo_Asociacion_Combinado", "Codigo_Depto_Asoc_Combinado"}) AndAlso Article.Tipo_Asociacion_Combinado = 2 AndAlso DepartmentLookup.ObtenerDescripcion(Article.Codigo_Depto_Asoc_Combinado, True) = "" Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5810), New String() {"Tipo_Asociacion_Combinado", "Codigo_Maxipantalla_Asoc_Combinado"}) AndAlso Article.Tipo_Asociacion_Combinado = 3 AndAlso MaxiPantallas.ObtenerDescripcion(Article.Codigo_Maxipantalla_Asoc_Combinado, True) = "" Then
            ActivaError("")
        End If

        ' At most one of the menu, fast food and pack links may be above 0; each pair is checked
        ' on its own with one shared message.
        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5783), New String() {"CodigoAsocMenu", "CodigoAsocFastFood"}) AndAlso (Article.CodigoAsocMenu > 0 And Article.CodigoAsocFastFood > 0) Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5783), New String() {"CodigoAsocMenu", "CodigoAsocPack"}) AndAlso (Article.CodigoAsocMenu > 0 And Article.CodigoAsocPack > 0) Then
            ActivaError("")
        End If

        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5783), New String() {"CodigoAsocFastFood", "CodigoAsocPack"}) AndAlso (Article.CodigoAsocFastFood > 0 And Article.CodigoAsocPack > 0) Then
            ActivaError("")
        End If

        ' A graphic path, when given, must start with "@": "@logo.png" passes, "logo.png" fails
        ' and a blank path is accepted. The test uses the untrimmed text, so " @logo.png" fails.
        If pColumna.ColumnName = "RutaGrafico_SyleNex" AndAlso Article.RutaGrafico_SyleNex.Trim() <> "" AndAlso Not Article.RutaGrafico_SyleNex.StartsWith("@") Then
            pError = Traducs.Traducs.Traduc(5813)
        End If

    End Sub

    ''' <summary>
    ''' Sales-side checks: description fallbacks, the Producto_Servicio range, traceability and
    ''' serial numbers against stored history, and the department and tax codes a sellable or
    ''' inventoriable product needs.
    ''' </summary>
    Public Sub ValidarCamposVenta(ByRef pColumna As DataColumn, ByRef pFila As DataRow, ByRef pValor As Object, ByRef pError As String)

        ' Same "@" rule as the sylenex graphic. A leading space makes the path fail.
        If pColumna.ColumnName = "Ruta_Grafico" AndAlso Article.Ruta_Grafico.Trim() <> "" AndAlso Not Article.Ruta_Grafico.StartsWith("@") Then
            pError = Traducs.Traducs.Traduc(5813)
        End If

        ' Like the kitchen text, a blank ticket or display description is filled from Descripcion
        ' rather than reported.
        If pColumna.ColumnName = "Descripcion_Ticket" AndAlso (Article.Descripcion_Ticket.ToString().Trim() = "" And Article.Descripcion.ToString().Trim() <> "") Then
            Article.Descripcion_Ticket = Article.Descripcion
        End If

        If pColumna.ColumnName = "Descripcion_Display" AndAlso (Article.Descripcion_Display.ToString().Trim() = "" And Article.Descripcion.ToString().Trim() <> "") Then
            Article.Descripcion_Display = Article.Descripcion
        End If

        ' Only values 0 to 4 are accepted; 5 or -1 fails.
        If pColumna.ColumnName = "Producto_Servicio" Then
            If Article.Producto_Servicio < 0 OrElse Article.Producto_Servicio > 4 Then
                pError = Traducs.Traducs.Traduc(22394)
            End If
        End If

        ' Compares the new flag with the value snapshotted after the read, not with the previous
        ' edit. Turning traceability off is refused while lot lines exist; turning it on is
        ' refused once the stock shows movements. Checked only when traceability is enabled in the
        ' general parameters and database checks are on.
        If mComprobarBD AndAlso AppState.GeneralParams.Activar_Trazabilidad AndAlso pColumna.ColumnName = "Articulo_Trazabilidad" AndAlso PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5815), New String() {"Codigo", "Articulo_Trazabilidad"}) Then
            If mTeniaTrazabilidad AndAlso Not Article.Articulo_Trazabilidad AndAlso TieneLotes(Article.Codigo) Then
                ActivaError("")
            End If
            If Not mTeniaTrazabilidad AndAlso Article.Articulo_Trazabilidad AndAlso TieneMovimientos(Article.Codigo) Then
                ActivaError("")
            End If
        End If

        ' Traceability at the TPV requires traceability on the product.
        If mComprobarBD AndAlso AppState.GeneralParams.Activar_Trazabilidad AndAlso PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(15082), New String() {"Articulo_Trazabilidad", "Trazabilidad_en_TPV"}) AndAlso Not Article.Articulo_Trazabilidad AndAlso Article.Trazabilidad_en_TPV Then
            ActivaError("")
        End If

        ' Same pattern for serial numbers: switching off is refused while serial lines exist,
        ' switching on is refused once the stock has moved.
        If mComprobarBD AndAlso AppState.GeneralParams.Activar_NumerosDeSerie AndAlso pColumna.ColumnName = "Articulo_Con_Num_Serie" AndAlso PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5818), New String() {"Codigo", "Articulo_Con_Num_Serie"}) Then
            If mTeniaNumSerie AndAlso Not Article.Articulo_Con_Num_Serie AndAlso TieneNumerosSerie(Article.Codigo) Then
                ActivaError("")
            End If
            If Not mTeniaNumSerie AndAlso Article.Articulo_Con_Num_Serie AndAlso TieneMovimientos(Article.Codigo) Then
                ActivaError("")
            End If
        End If

        ' A product sellable at the TPV needs a sales department other than 0.
        If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5820), New String() {"Es_Articulo_Vendible_TPV", "Cod_Depto_Venta"}) AndAlso (Article.Es_Articulo_Vendible_TPV And Article.Cod_Depto_Venta = 0) Then
            ActivaError("")
        End If

        ' A TPV-sellable product needs a positive sale tax code that TaxCalculator can read. Code
        ' 0 fails at the first branch without a lookup.
        If PuedoValidar(pFila, pColumna, String.Format(Traducs.Traducs.Traduc(5822), AppState.GeneralParams.Nombre_Impuesto_Corto), New String() {"Es_Articulo_Vendible_TPV", "Codigo_IVA_Venta"}) AndAlso Article.Es_Articulo_Vendible_TPV Then
            If Article.Codigo_IVA_Venta <= 0 Then
                ActivaError("")
            ElseIf Not New TaxCalculator().Leer(New Object() {Article.Codigo_IVA_Venta}) Then
                ActivaError("")
            End If
        End If

        ' Same rule for the purchase tax code of an inventoriable product, with a fixed message
        ' text in place of a translation.
        If PuedoValidar(pFila, pColumna, String.Format("PARA LOS ARTÍCULOS INVENTARIABLES, DEBE ESPECIFICAR UN CÓDIGO DE {0} DE COMPRA CORRECTO", AppState.GeneralParams.Nombre_Impuesto_Corto), New String() {"Es_Inventariable", "Cod_IVA_Compra"}) AndAlso Article.Es_Inventariable Then
            If Article.Cod_IVA_Compra <= 0 Then
                ActivaError("")
            ElseIf Not New TaxCalculator().Leer(New Object() {Article.Cod_IVA_Compra}) Then
                ActivaError("")
            End If
        End If

        ' With traceability enabled, a traceable product needs a profile above 0, may not use
        ' coefficients and must be inventoriable.
        If AppState.GeneralParams.Activar_Trazabilidad Then
            If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5824), New String() {"Articulo_Trazabilidad", "Perfil_Trazabilidad"}) AndAlso (Article.Articulo_Trazabilidad And Article.Perfil_Trazabilidad <= 0) Then
                ActivaError("")
            End If
            If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5826), New String() {"Articulo_Trazabilidad", "Es_Coeficientes"}) AndAlso (Article.Articulo_Trazabilidad And Article.Es_Coeficientes) Then
                ActivaError("")
            End If
            If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5828), New String() {"Articulo_Trazabilidad", "Es_Inventariable"}) AndAlso (Article.Articulo_Trazabilidad And Not Article.Es_Inventariable) Then
                ActivaError("")
            End If
        End If

        ' A product with serial numbers must be inventoriable.
        If AppState.GeneralParams.Activar_NumerosDeSerie AndAlso PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5830), New String() {"Articulo_Con_Num_Serie", "Es_Inventariable"}) AndAlso (Article.Articulo_Con_Num_Serie And Not Article.Es_Inventariable) Then
            ActivaError("")
        End If

        ' When delivery-note price control is active, Libre1 and Control_Precios_Albaranes may not
        ' both be True.
        If mComprobarBD AndAlso AppConfig.ConfigAlbaranes.Control_Precios_Activo AndAlso PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(22413), New String() {"Libre1", "Control_Precios_Albaranes"}) AndAlso (Article.Libre1 And Article.Control_Precios_Albaranes) Then
            ActivaError("")
        End If

    End Sub

    ''' <summary>
    ''' Line checks switch on the table number from the constructor. Recipe lines pull description
    ''' and costs from the component; most tables check that a referenced code exists; alternative
    ''' codes are normalised and checked for clashes in memory and on disk; billing rates derive the
    ''' price with tax. The package-feature checks run last.
    ''' </summary>
    Protected Overrides Sub ValidarCampoLineas(ByVal pTabla As Integer, ByRef pColumna As DataColumn, ByRef pFila As DataRow, ByRef pValor As Object, ByRef pError As String)

        If pTabla = 1 AndAlso pColumna.ColumnName = "Articulo" Then
            ' A header-only reader for the component, disposed when the block ends.
            Using fArticulo As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)
                ' For a found component the line takes its description, PMC and UPC; when that
                ' component is itself a recipe, its recipe totals per unit replace the plain
                ' costs.
                If fArticulo.Leer(New Object() {LineaEscandallo.Articulo}) Then
                    LineaEscandallo.Descripcion = fArticulo.Article.Descripcion
                    LineaEscandallo.PMC = fArticulo.Article.PMC
                    LineaEscandallo.UPC = fArticulo.Article.UPC
                    If LineaEscandallo.Articulo <> Article.Codigo AndAlso EsArticuloEscandallado(LineaEscandallo.Articulo.ToString()) Then
                        LineaEscandallo.PMC = fArticulo.Article.Total_Escandallo_A_PMC
                        LineaEscandallo.UPC = fArticulo.Article.Total_Escandallo_A_UPC
                    End If
                ElseIf LineaEscandallo.Articulo <> Article.Codigo Then
                    pError = Traducs.Traducs.Traduc(3443)
                Else
                    LineaEscandallo.Descripcion = Article.Descripcion
                    ' Costs are copied from the header only when ValoresValidos accepts the line's
                    ' PMC and UPC.
                    If ValoresValidos(LineaEscandallo, New String() {"PMC", "UPC"}) Then
                        LineaEscandallo.PMC = Article.PMC
                        LineaEscandallo.UPC = Article.UPC
                    End If
                End If
            End Using

            ' The inventory rule runs first; the cycle search, which queries the database per
            ' recipe level, runs only if it passed.
            If pError = "" Then
                pError = ValidarLineaEscandallo(LineaEscandallo)
            End If
            If pError = "" Then
                pError = ValidarEscandalloRecursivo(LineaEscandallo)
            End If
        End If

        ' Minimum stock may not exceed maximum: 10 and 5 fail, 5 and 5 pass.
        If pTabla = 2 AndAlso PuedoValidar(LineaStock, pColumna, Traducs.Traducs.Traduc(5835), New String() {"Stock_Minimo", "Stock_Maximo"}) AndAlso LineaStock.Stock_Minimo > LineaStock.Stock_Maximo Then
            ActivaError("")
        End If

        ' A coefficient must be above 0.
        If pTabla = 3 AndAlso pColumna.ColumnName = "Coeficiente" AndAlso LineaCoeficiente.Coeficiente <= 0 Then
            pError = Traducs.Traducs.Traduc(5837)
        End If

        If pTabla = 4 Then
            If pColumna.ColumnName = "Codigo_Proveedor" AndAlso Not New SupplierReader().Leer(New Object() {LineaProveedor.Codigo_Proveedor}) Then
                pError = Traducs.Traducs.Traduc(5393)
            End If
            ' An agreed price whose end date falls before its start date fails.
            If PuedoValidar(pFila, pColumna, Traducs.Traducs.Traduc(5839), New String() {"Fecha_Inicial", "Fecha_Final"}) AndAlso LineaProveedor.Fecha_Final < LineaProveedor.Fecha_Inicial Then
                ActivaError("")
            End If
        End If

        If pTabla = 5 Then
            Dim fCodigo As String = ""
            If pColumna.ColumnName = "Codigo_Alternativo" Then
                ' A valid code is stored upper case; a purely numeric one also loses its spaces
                ' and leading zeros. Example: a valid " 000123 " becomes "123", while "000"
                ' becomes "" and then fails the required-code check below.
                If CapaUtil.zRutinas.IsAlternativoValido_v31(LineaAlternativo.Codigo_Alternativo) Then
                    LineaAlternativo.Codigo_Alternativo = LineaAlternativo.Codigo_Alternativo.ToUpper()
                    If CapaUtil.zRutinas.IsNumericoPuro(LineaAlternativo.Codigo_Alternativo.Trim()) Then
                        LineaAlternativo.Codigo_Alternativo = LineaAlternativo.Codigo_Alternativo.Trim().TrimStart("0"c)
                    End If
                Else
                    pError = Traducs.Traducs.Traduc(17374)
                End If
            End If

            ' fCodigo stays "" for a null code, which fails the required check and keeps the
            ' length tests below from matching.
            If Not LineaAlternativo.IsNull("Codigo_Alternativo") Then
                fCodigo = LineaAlternativo.Codigo_Alternativo.Trim()
            End If

            If PuedoValidar(LineaAlternativo, Traducs.Traducs.Traduc(5840), New String() {"Codigo_Alternativo"}) AndAlso fCodigo.Length = 0 Then
                ActivaError("")
            End If

            ' Tipo accepts only 1, 2 and 3.
            If pColumna.ColumnName = "Tipo" AndAlso (LineaAlternativo.Tipo <> 1 And LineaAlternativo.Tipo <> 2 And LineaAlternativo.Tipo <> 3) Then
                pError = Traducs.Traducs.Traduc(3893)
            End If

            ' Outside replenishment mode, a 13-digit numeric type 1 code with no supplier may not
            ' equal the product's own code, compared as numbers.
            If Not AppConfiguration.IsReplenishmentMode() AndAlso fCodigo.Length = 13 AndAlso CapaUtil.zRutinas.IsNumericoPuro(fCodigo) AndAlso PuedoValidar(LineaAlternativo, Traducs.Traducs.Traduc(5841), New String() {"Codigo_Alternativo", "Codigo_Proveedor", "Tipo"}) AndAlso (LineaAlternativo.Tipo = 1 And LineaAlternativo.Codigo_Proveedor = 0) AndAlso Val(LineaAlternativo.Codigo_Alternativo) = CDbl(Article.Codigo) Then
                ActivaError("")
            End If

            ' Numeric codes of type 2 or 3 and at most 13 characters may not equal the product's
            ' own code either, again compared as numbers.
            If PuedoValidar(LineaAlternativo, Traducs.Traducs.Traduc(5842), New String() {"Codigo_Alternativo", "Tipo"}) AndAlso (LineaAlternativo.Tipo = 2 Or LineaAlternativo.Tipo = 3) AndAlso CapaUtil.zRutinas.IsNumericoPuro(LineaAlternativo.Codigo_Alternativo) AndAlso fCodigo.Length <= 13 AndAlso Val(LineaAlternativo.Codigo_Alternativo) = CDbl(Article.Codigo) Then
                ActivaError("")
            End If

            ' Unless it is a type 1 code with a supplier, a numeric code of up to 13 characters
            ' may not be the main code of any product that can be read.
            If PuedoValidar(LineaAlternativo, Traducs.Traducs.Traduc(5843), New String() {"Codigo_Proveedor", "Tipo", "Codigo_Alternativo"}) AndAlso Not (LineaAlternativo.Codigo_Proveedor > 0 And LineaAlternativo.Tipo = 1) AndAlso CapaUtil.zRutinas.IsNumericoPuro(LineaAlternativo.Codigo_Alternativo) AndAlso fCodigo.Length <= 13 Then
                Using fArticulo As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)
                    If fArticulo.Leer(New Object() {LineaAlternativo.Codigo_Alternativo}) Then
                        ActivaError("")
                    End If
                End Using
            End If

            ' Codes of type 2 or 3 may not be held by another product on disk; no in-memory lines
            ' are passed to the search.
            If PuedoValidar(LineaAlternativo, Traducs.Traducs.Traduc(5845), New String() {"Codigo_Alternativo", "Tipo"}) AndAlso (LineaAlternativo.Tipo = 2 Or LineaAlternativo.Tipo = 3) AndAlso BuscarAlternativoDuplicado(LineaAlternativo, Nothing) <> "" Then
                ActivaError("")
            End If

            ' The same code with the same supplier may appear only once: first among this
            ' product's other lines, then among other products on disk. Single quotes in the code
            ' are doubled for the filter text. Skipped in replenishment mode.
            If Not AppConfiguration.IsReplenishmentMode() AndAlso PuedoValidar(LineaAlternativo, Traducs.Traducs.Traduc(5846), New String() {"Codigo_Alternativo", "Codigo_Proveedor"}) AndAlso CapaUtil.zRutinas.IsAlternativoValido_v31(LineaAlternativo.Codigo_Alternativo) Then
                Dim fFiltro As String = "Codigo_Alternativo = '" & LineaAlternativo.Codigo_Alternativo.Replace("'", "''") & "' AND Codigo_Proveedor = " & LineaAlternativo.Codigo_Proveedor & " AND Linea <> '" & LineaAlternativo.Linea.ToString() & "'"
                If Lin(5).Select(fFiltro).GetUpperBound(0) >= 0 Then
                    ActivaError("")
                Else
                    Dim fAlternativos As New CapaDatos.DsArticulos.Articulos_AlternativosDataTable
                    Dim ftba_alternativos As New CapaUtil.zTableAdapter
                    ' The disk query leaves out this product's own code, so its stored rows are
                    ' not counted a second time.
                    Dim fwhr_where As String = "Codigo_Alternativo = '" & LineaAlternativo.Codigo_Alternativo.Replace("'", "''") & "' AND Codigo_Proveedor = " & LineaAlternativo.Codigo_Proveedor & " AND Codigo <> '" & LineaAlternativo.Codigo & "'"
                    ftba_alternativos.Fill(fAlternativos, "Codigo,Linea", "Articulos_Alternativos", fwhr_where, "", True, True, "")
                    If fAlternativos.Rows.Count > 0 Then
                        ActivaError("")
                    End If
                End If
            End If
        End If

        If pTabla = 6 Then
            If pColumna.ColumnName = "Codigo_Tarifa" AndAlso Not New PriceList().Leer(New Object() {LineaTarifa.Codigo_Tarifa}) Then
                pError = Traducs.Traducs.Traduc(5847)
            End If

            ' Example: Precio_Sin_IVA 10 with a 21 percent sale tax gives 10 plus 2.10, so 12.10
            ' after bDecPrecio rounding. With no valid tax code, or a 0 percent tax,
            ' Precio_Con_IVA is left as it was.
            If pColumna.ColumnName = "Precio_Sin_IVA" Then
                Dim fPorcentaje As Decimal = 0
                Dim fPrecio As Decimal = 0
                If ValoresValidos(Article, New String() {"Codigo_IVA_Venta"}) Then
                    Dim fRecargo As Decimal = 0
                    TaxCalculator.ObtenerPorcentajes(Article.Codigo_IVA_Venta, fPorcentaje, fRecargo)
                    If fPorcentaje > 0 Then
                        fPrecio = LineaTarifa.Precio_Sin_IVA * fPorcentaje / 100
                        fPrecio = LineaTarifa.Precio_Sin_IVA + fPrecio
                        LineaTarifa.Precio_Con_IVA = CDec(CapaUtil.zDecimales.bDecPrecio(fPrecio))
                    End If
                End If
            End If
        End If

        ' The allergen code must be readable through Alergenos.
        If pTabla = 10 AndAlso pColumna.ColumnName = "Cod_Alergia" AndAlso Not New Alergenos().Leer(New Object() {LineaAlergia.Cod_Alergia}) Then
            pError = Traducs.Traducs.Traduc(15761)
        End If

        ' The supplement profile code must be readable through PerfilesSuplementos.
        If pTabla = 11 AndAlso pColumna.ColumnName = "Codigo_PerfilSuplementos" AndAlso Not New PerfilesSuplementos(False, False).Leer(New Object() {LineaPerfilSuplementos.Codigo_PerfilSuplementos}) Then
            pError = Traducs.Traducs.Traduc(21911)
        End If

        ' The size and colour definition check runs last and only with the package feature on.
        If AppConfiguration.IsPackageFeatureEnabled() Then
            ValidarCampoLineasPaquete(pTabla, pColumna, pFila, pValor, pError)
        End If

    End Sub

    ''' <summary>
    ''' Looks for the PLU in each table below, taking one row at most from each, and appends the
    ''' translated message of every table that holds it to pTextoError after a line break. It does
    ''' not stop at the first hit, so the caller gets every use; the text passed in is kept at the
    ''' front, and the result is True when any table matched.
    ''' </summary>
    Public Shared Function ComprobarArticuloEnUso(ByVal pCodigoPLU As Decimal, ByRef pTextoError As String) As Boolean
        Dim ftba_articulos As New CapaUtil.zTableAdapter
        Dim fdst_tablas As String
        Dim fcjn_joins As String
        Dim fwhr_where As String
        Dim fEsta As Boolean
        Dim fias_articulos As New CapaDatos.DsArticulosIdiomas.Articulos_Idiomas_CabeceraDataTable

        fdst_tablas = "TOP(1) Articulo"
        fcjn_joins = "Articulos_Idiomas_Cabecera"
        ' The Decimal code is turned into text inside the filter; for code 1234 the filter reads
        ' "Articulo = 1234".
        fwhr_where = "Articulo = " & pCodigoPLU

        ftba_articulos.Fill(fias_articulos, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fias_articulos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(14747)
        End If

        Dim fbps_properties As New CapaDatos.DsConfigBalanzas.Config_BalanzasDataTable
        fdst_tablas = "TOP(1) Fichero_PLU_Comentario,Fichero_PLU_Generico"
        fcjn_joins = "Config_Balanzas"
        ' Either scale column may hold the PLU, so the filter joins both with OR.
        fwhr_where = "Fichero_PLU_Comentario = " & pCodigoPLU & " OR " & "Fichero_PLU_Generico = " & pCodigoPLU

        ftba_articulos.Fill(fbps_properties, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fbps_properties.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(5533)
        End If

        Dim fbaa_pesos As New CapaDatos.DsBalanzasAutoventa.BalanzasAutoventa_LineasDataTable
        fdst_tablas = "TOP(1) Codigo_Articulo"
        fcjn_joins = "BalanzasAutoventa_Lineas"
        fwhr_where = "Codigo_Articulo = " & pCodigoPLU

        ftba_articulos.Fill(fbaa_pesos, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fbaa_pesos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(14288)
        End If

        Dim fcfr_recargasmovil As New CapaDatos.DsConfigRecargasMovil.Config_RecargasMovilDataTable
        fdst_tablas = "TOP(1) PLU_Recargas"
        fcjn_joins = "Config_RecargasMovil"
        fwhr_where = "PLU_Recargas = " & pCodigoPLU

        ftba_articulos.Fill(fcfr_recargasmovil, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fcfr_recargasmovil.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17460)
        End If

        Dim fdvt_articulos As New CapaDatos.DsAlmacenes_Virtuales.Almacenes_Virtuales_ArticulosDataTable
        fdst_tablas = "TOP(1) Articulo"
        fcjn_joins = "Almacenes_Virtuales_Articulos"
        fwhr_where = "Articulo = " & pCodigoPLU

        ftba_articulos.Fill(fdvt_articulos, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fdvt_articulos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17461)
        End If

        Dim fdmt_articulos As New CapaDatos.DsDefinicionMenu.DefinicionMenu_PlatosDataTable
        fdst_tablas = "TOP(1) CodPLU"
        fcjn_joins = "DefinicionMenu_Platos"
        fwhr_where = "CodPLU = " & pCodigoPLU

        ftba_articulos.Fill(fdmt_articulos, fdst_tablas, fcjn_joins, fwhr_where, "", True, True, "")
        If fdmt_articulos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17462)
        End If

        Dim forig_Articulos As New CapaDatos.DsDefinicionPacks.DefinicionPacks_LineasDataTable
        fdst_tablas = "TOP(1) Codigo_Articulo"
        fcjn_joins = "DefinicionPacks_Lineas"
        fwhr_where = "Codigo_Articulo = " & pCodigoPLU

        ftba_articulos.Fill(forig_Articulos, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If forig_Articulos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17463)
        End If

        Dim fdst_articulos As New CapaDatos_Stocks.DsPlantillasPedAlba.Plantillas_PedAlba_LineasDataTable
        fdst_tablas = "TOP(1) Cod_Articulo"
        fcjn_joins = "Plantillas_PedAlba_Lineas"
        fwhr_where = "Cod_Articulo = " & pCodigoPLU

        ftba_articulos.Fill(fdst_articulos, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fdst_articulos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17464)
        End If

        Dim fdps_articulos As New CapaDatos.DsPreciosProgramados.PreciosProgramados_LineasDataTable
        fdst_tablas = "TOP(1) Articulo"
        fcjn_joins = "PreciosProgramados_Lineas"
        fwhr_where = "Articulo = " & pCodigoPLU

        ftba_articulos.Fill(fdps_articulos, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fdps_articulos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(13950)
        End If

        Dim fgpa_articulos As New CapaDatos.DsSalones.SalonesPlusAperturaDataTable
        fdst_tablas = "TOP(1) Articulo"
        fcjn_joins = "SalonesPlusApertura"
        fwhr_where = "Articulo = " & pCodigoPLU

        ftba_articulos.Fill(fgpa_articulos, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fgpa_articulos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17465)
        End If

        Dim fgpr_articulos As New CapaDatos.DsSalones.SalonesAperturaPaxDataTable
        fdst_tablas = "TOP(1) Articulo"
        fcjn_joins = "SalonesAperturaPax"
        fwhr_where = "Articulo = " & pCodigoPLU

        ftba_articulos.Fill(fgpr_articulos, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fgpr_articulos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17466)
        End If


        ' Even the general parameters row counts as a use when its Plu_Entregas_Cta_Encargos
        ' points at the PLU.
        Dim fprg_prueba As New CapaDatos.DsParamGenerales.ParamGeneralesDataTable
        fdst_tablas = "TOP(1) Plu_Entregas_Cta_Encargos"
        fcjn_joins = "ParamGenerales"
        fwhr_where = "Plu_Entregas_Cta_Encargos = " & pCodigoPLU

        ftba_articulos.Fill(fprg_prueba, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fprg_prueba.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17467)
        End If

        Dim fppa_articulos As New CapaDatos.DsClientes.Clientes_PreciosPactadosArticulosDataTable
        fdst_tablas = "TOP(1) Articulo"
        fcjn_joins = "Clientes_PreciosPactadosArticulos"
        fwhr_where = "Articulo = " & pCodigoPLU

        ftba_articulos.Fill(fppa_articulos, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fppa_articulos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17468)
        End If

        Dim fdmc_modistas As New CapaDatos.DsModistas.Modistas_LineasDataTable
        fdst_tablas = "TOP(1) Articulo"
        fcjn_joins = "Modistas_Lineas"
        fwhr_where = "Articulo = " & pCodigoPLU

        ftba_articulos.Fill(fdmc_modistas, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fdmc_modistas.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(3591)
        End If

        Dim ffdt_fastfood As New CapaDatos.DsFastFoods.DefinicionFastFood_LineasDataTable
        fdst_tablas = "TOP(1) Cod_articulo"
        fcjn_joins = "DefinicionFastFood_Lineas"
        fwhr_where = "Cod_articulo = " & pCodigoPLU

        ftba_articulos.Fill(ffdt_fastfood, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If ffdt_fastfood.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17469)
        End If

        Dim fdga_articulos As New CapaDatos.DsSugerencias.Sugerencias_ArticulosDataTable
        fdst_tablas = "TOP(1) CodPLU"
        fcjn_joins = "Sugerencias_Articulos"
        fwhr_where = "CodPLU = " & pCodigoPLU

        ftba_articulos.Fill(fdga_articulos, fdst_tablas,
         fcjn_joins, fwhr_where, "", True, True, "")
        If fdga_articulos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17470)
        End If

        Dim fmjs_suplementos As New CapaDatos.DsPerfil_Suplementos.Perfil_Suplementos_LineasDataTable
        fdst_tablas = "TOP(1) Cod_Articulo"
        fcjn_joins = "Perfil_Suplementos_Lineas"
        fwhr_where = "Cod_Articulo = " & pCodigoPLU

        ftba_articulos.Fill(fmjs_suplementos, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fmjs_suplementos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(15441)
        End If

        Dim fdst_plannigcita As New CapaDatos.DsPlanning.Planning_Cita_ArticuloDataTable
        fdst_tablas = "TOP(1) CodArticulo"
        fcjn_joins = "Planning_Cita_Articulo"
        fwhr_where = "CodArticulo = " & pCodigoPLU

        ftba_articulos.Fill(fdst_plannigcita, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fdst_plannigcita.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17471)
        End If

        Dim fdts_Temporadas As New CapaDatos.DsBonos.Bonos_LineasDataTable
        fdst_tablas = "TOP(1) Codigo_Articulo"
        fcjn_joins = "Bonos_Lineas"
        fwhr_where = "Codigo_Articulo = " & pCodigoPLU

        ftba_articulos.Fill(fdts_Temporadas, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fdts_Temporadas.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17472)
        End If

        Dim ffmx_jalterix As New CapaDatos.DsJalterix.Config_JalterixDataTable
        fdst_tablas = "TOP(1) PluRegalo1,PluRegalo2,PluRegalo3,PluRegalo4,PluRegalo5,PluRegalo6,PluRegalo7,PluRegalo8,PluRegalo9,PluRegalo10"
        fcjn_joins = "Config_Jalterix"
        ' All ten PluRegalo columns are tested in one OR filter.
        fwhr_where = "PluRegalo1 = " & pCodigoPLU & " OR " & "PluRegalo2 = " & pCodigoPLU & " OR " & "PluRegalo3 = " & pCodigoPLU & " OR " & "PluRegalo4 = " & pCodigoPLU & " OR " & "PluRegalo5 = " & pCodigoPLU & " OR " & "PluRegalo6 = " & pCodigoPLU & " OR " & "PluRegalo7 = " & pCodigoPLU & " OR " & "PluRegalo8 = " & pCodigoPLU & " OR " & "PluRegalo9 = " & pCodigoPLU & " OR " & "PluRegalo10 = " & pCodigoPLU

        ftba_articulos.Fill(ffmx_jalterix, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If ffmx_jalterix.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17473)
        End If

        Dim firw_articulos As New CapaDatos.DsControl_AlmacenVirtual.Control_AlmacenVirtual_LineasDataTable
        fdst_tablas = "TOP(1) Articulo"
        fcjn_joins = "Control_AlmacenVirtual_Lineas"
        fwhr_where = "Articulo = " & pCodigoPLU

        ftba_articulos.Fill(firw_articulos, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If firw_articulos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17474)
        End If

        Dim fhvn_articulos As New CapaDatos.DsEncargosRapidos.EncargosRapidos_LineasDataTable
        fdst_tablas = "TOP(1) PLU"
        fcjn_joins = "EncargosRapidos_Lineas"
        fwhr_where = "PLU = " & pCodigoPLU

        ftba_articulos.Fill(fhvn_articulos, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fhvn_articulos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17475)
        End If

        Dim fndc_articulos As New CapaDatos.DsLibretaEncargos.LibretaEncargos_LineasDataTable
        fdst_tablas = "TOP(1) PLU"
        fcjn_joins = "LibretaEncargos_Lineas"
        fwhr_where = "PLU = " & pCodigoPLU

        ftba_articulos.Fill(fndc_articulos, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fndc_articulos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(2886)
        End If

        Dim fyal_articulos As New CapaDatos_Gestion.DsPedidosProgramados.PedidosProgramadosVenta_LineasDataTable
        fdst_tablas = "TOP(1) Articulo"
        fcjn_joins = "PedidosProgramadosVenta_Lineas"
        fwhr_where = "Articulo = " & pCodigoPLU

        ftba_articulos.Fill(fyal_articulos, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fyal_articulos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17476)
        End If

        Dim fdao_plantillas_galvonia_lineas As New CapaDatos.DsConfigGalvonia.Plantilla_Galvonia_LineasDataTable
        fdst_tablas = "TOP(1) Codigo"
        fcjn_joins = "Plantilla_Galvonia_Lineas"
        fwhr_where = "Codigo = " & pCodigoPLU

        ftba_articulos.Fill(fdao_plantillas_galvonia_lineas, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fdao_plantillas_galvonia_lineas.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(10419)
        End If

        Dim fdst_plantillas As New CapaDatos_Stocks.DsPlantillasPedCentral.Plantillas_PedCentral_LineasDataTable
        fdst_tablas = "TOP(1) Cod_Articulo"
        fcjn_joins = "Plantillas_PedCentral_Lineas"
        fwhr_where = "Cod_Articulo = " & pCodigoPLU

        ftba_articulos.Fill(fdst_plantillas, fdst_tablas,
         fcjn_joins, fwhr_where, "", True, True, "")
        If fdst_plantillas.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17477)
        End If

        Dim ffrc_articulos As New CapaDatos_Gestion.DsRepresentantes.Representantes_Comision_ArticulosDataTable
        fdst_tablas = "TOP(1) Articulo"
        fcjn_joins = "Representantes_Comision_Articulos"
        fwhr_where = "Articulo = " & pCodigoPLU

        ftba_articulos.Fill(ffrc_articulos, fdst_tablas,
         fcjn_joins, fwhr_where, "", True, True, "")
        If ffrc_articulos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17478)
        End If

        Dim fdrs_reservas As New CapaDatos.DsReservas.Reservas_ProductosDataTable
        fdst_tablas = "TOP(1) Codigo_Articulo"
        fcjn_joins = "Reservas_Productos"
        fwhr_where = "Codigo_Articulo = " & pCodigoPLU

        ftba_articulos.Fill(fdrs_reservas, fdst_tablas,
         fcjn_joins, fwhr_where, "", True, True, "")
        If fdrs_reservas.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17479)
        End If

        Dim fhva_articulos As New CapaDatos.DsMaxiPantallas.MaxiPantalla_PLUSDataTable
        fdst_tablas = "TOP(1) Codigo_PLU"
        fcjn_joins = "MaxiPantalla_PLUS"
        fwhr_where = "Codigo_PLU = " & pCodigoPLU

        ftba_articulos.Fill(fhva_articulos, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fhva_articulos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(1717)
        End If

        Dim fhvb_articulos As New CapaDatos.DsArreglos.Arreglos_LineasDataTable
        fdst_tablas = "TOP(1) PLU"
        fcjn_joins = "Arreglos_Lineas"
        fwhr_where = "PLU = " & pCodigoPLU

        ftba_articulos.Fill(fhvb_articulos, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If fhvb_articulos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(13100)
        End If

        Dim hvab_articulos As New CapaDatos.DsPreciosTemporales.Precios_TemporalesDataTable
        fdst_tablas = "TOP(1) Articulo"
        fcjn_joins = "Precios_Temporales"
        fwhr_where = "Articulo = " & pCodigoPLU

        ftba_articulos.Fill(hvab_articulos, fdst_tablas,
         fcjn_joins, fwhr_where, "", True, True, "")
        If hvab_articulos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(1673)
        End If

        Dim ratac_articulos As New CapaDatos.DsReservaArticulos.ReservaArticulos_LineasDataTable
        fdst_tablas = "TOP(1) PLU"
        fcjn_joins = "ReservaArticulos_Lineas"
        fwhr_where = "PLU = " & pCodigoPLU

        ftba_articulos.Fill(ratac_articulos, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If ratac_articulos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17480)
        End If

        Dim frad_articulos As New CapaDatos.DsTratamientos.Tratamientos_LineasDataTable
        fdst_tablas = "TOP(1) Articulo"
        fcjn_joins = "Tratamientos_Lineas"
        fwhr_where = "Articulo = " & pCodigoPLU

        ftba_articulos.Fill(frad_articulos, fdst_tablas,
        fcjn_joins, fwhr_where, "", True, True, "")
        If frad_articulos.Rows.Count > 0 Then
            fEsta = True
            pTextoError = pTextoError & ControlChars.NewLine & Traducs.Traducs.Traduc(17481)
        End If


        ' fEsta starts False, so the result is False only when every query came back empty.
        Return fEsta

    End Function

#Region "CONSULTAS"

    ' Recipe, offer and proportion checks below read other products straight from the database.
    ' Every value goes in as a parameter.

    Private Shared Function Parametros(ByVal ParamArray pValores() As Object) As List(Of SqlClient.SqlParameter)
        ' Names values by position as @p0, @p1 and so on; Parametros(12, 3) gives @p0 = 12 and @p1
        ' = 3. An empty array has upper bound -1, so the list comes back empty. Each SQL text
        ' using these helpers must number its placeholders in the same order as the values.
        Dim fParametros As New List(Of SqlClient.SqlParameter)
        For fIndice As Integer = 0 To pValores.GetUpperBound(0)
            fParametros.Add(New SqlClient.SqlParameter("@p" & fIndice.ToString(), pValores(fIndice)))
        Next
        Return fParametros
    End Function

    ''' <summary>
    ''' Counts the rows of a COUNT(*) query whose values are @p0, @p1... in order.
    ''' </summary>
    Private Shared Function ContarRegistros(ByVal pConsulta As String, ByVal ParamArray pValores() As Object) As Integer
        Dim ftba_consulta As New CapaUtil.zTableAdapter
        Dim fResultado As Object = ftba_consulta.EjecutarEscalarConParametros(pConsulta, Parametros(pValores))
        ' A missing or null scalar counts as 0, so callers can compare with 0 without further
        ' checks.
        If fResultado Is Nothing OrElse IsDBNull(fResultado) Then Return 0
        Return CInt(fResultado)
    End Function

    ''' <summary>
    ''' Reads the given columns of one product, or Nothing when the code does not exist.
    ''' </summary>
    Private Shared Function LeerCamposArticulo(ByVal pCodigo As Decimal, ByVal pCampos As String) As CapaDatos.DsArticulos.ArticulosRow
        ' Only the listed columns are filled, so callers ask for Codigo plus the column they need
        ' and test IsNull before reading it. When several rows match, the first is returned.
        Dim fArticulos As New CapaDatos.DsArticulos.ArticulosDataTable
        Dim ftba_articulos As New CapaUtil.zTableAdapter
        ftba_articulos.FillConParametros(fArticulos, pCampos, "Articulos", "Codigo = @p0", Parametros(pCodigo), "", True, True)
        If fArticulos.Rows.Count = 0 Then Return Nothing
        Return fArticulos(0)
    End Function

    Public Shared Function ArticleExists(ByVal pCodigo As Decimal) As Boolean
        ' True when a row with this code exists.
        Return ContarRegistros("SELECT COUNT(*) FROM Articulos WHERE Codigo = @p0", pCodigo) > 0
    End Function

    ''' <summary>
    ''' Description of a PLU, empty when it does not exist.
    ''' </summary>
    Public Shared Function ObtenerDescripcionPLU(ByVal pCodigo As Decimal) As String
        Dim fArticulo As CapaDatos.DsArticulos.ArticulosRow = LeerCamposArticulo(pCodigo, "Codigo,Descripcion")
        ' A missing product and a null description both give "".
        If fArticulo Is Nothing OrElse fArticulo.IsNull("Descripcion") Then Return ""
        Return fArticulo.Descripcion
    End Function

    ''' <summary>
    ''' Sales department of a PLU, 0 when it does not exist.
    ''' </summary>
    Public Shared Function ObtenerIdDepartamento(ByVal pCodigo As Decimal) As Decimal
        Dim fArticulo As CapaDatos.DsArticulos.ArticulosRow = LeerCamposArticulo(pCodigo, "Codigo,Cod_Depto_Venta")
        ' A missing product and a null department both give 0.
        If fArticulo Is Nothing OrElse fArticulo.IsNull("Cod_Depto_Venta") Then Return 0
        Return fArticulo.Cod_Depto_Venta
    End Function

    Public Shared Function GetCodigoIvaVenta(ByVal pCodigo As Decimal) As Decimal
        Dim fArticulo As CapaDatos.DsArticulos.ArticulosRow = LeerCamposArticulo(pCodigo, "Codigo,Codigo_IVA_Venta")
        ' A missing product and a null tax code both give 0.
        If fArticulo Is Nothing OrElse fArticulo.IsNull("Codigo_IVA_Venta") Then Return 0
        Return fArticulo.Codigo_IVA_Venta
    End Function

    ' Flags of one product; a product that does not exist answers False.
    Private Shared Function MarcaArticulo(ByVal pCodigo As Decimal, ByVal pCampo As String) As Boolean
        ' The column name is inserted into the SQL text while the code goes as @p0; callers here
        ' pass fixed column names. A null flag does not equal 1, so it answers False like a
        ' missing product.
        Return ContarRegistros("SELECT COUNT(*) FROM Articulos WHERE Codigo = @p0 AND " & pCampo & " = 1", pCodigo) > 0
    End Function

    Public Shared Function IsInactive(ByVal pCodigo As Decimal) As Boolean
        Return MarcaArticulo(pCodigo, "Articulo_Inactivo")
    End Function

    Public Shared Function IsInventoried(ByVal pCodigo As Decimal) As Boolean
        Return MarcaArticulo(pCodigo, "Es_Inventariable")
    End Function

    Public Shared Function IsBlockedForPurchases(ByVal pCodigo As Decimal) As Boolean
        Return MarcaArticulo(pCodigo, "Bloqueo_Compras")
    End Function

    Public Shared Function IsSellableInManagement(ByVal pCodigo As Decimal) As Boolean
        Return MarcaArticulo(pCodigo, "Es_Articulo_Vendible_Gestion")
    End Function

    ''' <summary>
    ''' True for a size and colour (TyC) product.
    ''' </summary>
    Public Shared Function HasSizeAndColour(ByVal pCodigo As Decimal) As Boolean
        Return MarcaArticulo(pCodigo, "Articulo_TyC")
    End Function

    ''' <summary>
    ''' True for a product broken down into a recipe.
    ''' </summary>
    Public Shared Function IsBrokenDown(ByVal pCodigo As Decimal) As Boolean
        Return MarcaArticulo(pCodigo, "Es_Escandallado")
    End Function

    Public Shared Function EsArticuloEscandallado(ByVal pCodigo As String) As Boolean
        ' Same query as IsBrokenDown for a code given as text; CDec throws when the text is not a
        ' number.
        Return MarcaArticulo(CDec(pCodigo), "Es_Escandallado")
    End Function

    ''' <summary>
    ''' Returns whether the product has lot traceability; pEsPack tells whether it is a pack.
    ''' </summary>
    Public Shared Function TieneTrazabilidad(ByVal pCodigo As Decimal, ByRef pEsPack As Boolean) As Boolean
        ' pEsPack is cleared before the read, so a missing product leaves it False and returns
        ' False. A pack is any product with CodigoAsocPack above 0.
        Dim fArticulo As CapaDatos.DsArticulos.ArticulosRow = LeerCamposArticulo(pCodigo, "Codigo,Articulo_Trazabilidad,CodigoAsocPack")
        pEsPack = False
        If fArticulo Is Nothing Then Return False
        pEsPack = Not fArticulo.IsNull("CodigoAsocPack") AndAlso fArticulo.CodigoAsocPack > 0
        Return Not fArticulo.IsNull("Articulo_Trazabilidad") AndAlso fArticulo.Articulo_Trazabilidad
    End Function

    ''' <summary>
    ''' Billing rate line of a product for one rate, or Nothing when it has none.
    ''' </summary>
    Public Shared Function ObtenerTarifaFacturacion(ByVal pCodigo As Decimal, ByVal pTarifa As Decimal) As CapaDatos.DsArticulos.Articulos_TarifasFacturRow
        Dim fTarifas As New CapaDatos.DsArticulos.Articulos_TarifasFacturDataTable
        Dim ftba_tarifas As New CapaUtil.zTableAdapter
        ' Ordered by Linea, so when a product has several lines for one rate the lowest Linea is
        ' returned.
        ftba_tarifas.FillConParametros(fTarifas, "*", "Articulos_TarifasFactur", "Codigo = @p0 AND Codigo_Tarifa = @p1", Parametros(pCodigo, pTarifa), "Linea", True, True)
        If fTarifas.Rows.Count = 0 Then Return Nothing
        Return fTarifas(0)
    End Function

    ''' <summary>
    ''' Adds to pTabla a stock row with every counter at 0 for a product and warehouse that have
    ''' none yet. Linea follows the highest one the product has on disk.
    ''' </summary>
    Public Shared Function NuevaLineaStock(ByVal pTabla As CapaDatos.DsArticulos.Articulos_StockDataTable, ByVal pCodigo As Decimal, ByVal pAlmacen As Decimal) As CapaDatos.DsArticulos.Articulos_StockRow
        Dim ftba_stock As New CapaUtil.zTableAdapter
        Dim fMaximo As Object = ftba_stock.EjecutarEscalarConParametros("SELECT MAX(Linea) FROM Articulos_Stock WHERE Codigo = @p0", Parametros(pCodigo))
        Dim fFila As CapaDatos.DsArticulos.Articulos_StockRow = pTabla.NewArticulos_StockRow()
        For Each fColumna As DataColumn In pTabla.Columns
            ' Every Decimal column starts at 0 before the key and warehouse are written over it,
            ' so counters such as units bought or sold are not left null.
            If fColumna.DataType Is GetType(Decimal) Then fFila(fColumna) = 0D
        Next
        fFila.Codigo = pCodigo
        fFila.Linea = If(fMaximo Is Nothing OrElse IsDBNull(fMaximo), 0D, CDec(fMaximo)) + 1
        fFila.Codigo_Almacen = pAlmacen
        fFila.UltimaFechaUPC = CapaUtil.zSQL.FechaMinima
        pTabla.AddArticulos_StockRow(fFila)
        Return fFila
    End Function

    ''' <summary>
    ''' True when the stock counters of the product show any purchase, sale, regularization,
    ''' transfer or manufacturing in some warehouse.
    ''' </summary>
    Public Shared Function TieneMovimientos(ByVal pCodigo As Decimal) As Boolean
        ' Any warehouse row with a nonzero value in any of the eight counters counts; a product
        ' whose rows are all zero has no movements.
        Return ContarRegistros("SELECT COUNT(*) FROM Articulos_Stock WHERE Codigo = @p0 AND (Uds_Compras <> 0 OR Uds_Ventas <> 0 OR Uds_Regularizacion_In <> 0 OR Uds_Regularizacion_Out <> 0 OR Uds_Traspaso_In <> 0 OR Uds_Traspaso_Out <> 0 OR Uds_Fabricacion_In <> 0 OR Uds_Fabricacion_Out <> 0)", pCodigo) > 0
    End Function

    Public Shared Function TieneLotes(ByVal pCodigo As Decimal) As Boolean
        ' Any lot line for the product counts.
        Return ContarRegistros("SELECT COUNT(*) FROM Lotes_Lineas WHERE Articulo = @p0", pCodigo) > 0
    End Function

    Public Shared Function TieneNumerosSerie(ByVal pCodigo As Decimal) As Boolean
        ' Any serial-number line for the product counts.
        Return ContarRegistros("SELECT COUNT(*) FROM NSerie_Lineas WHERE Articulo = @p0", pCodigo) > 0
    End Function

    ''' <summary>
    ''' True when the PLU has any proportion 2 to 9 active.
    ''' </summary>
    Public Shared Function TieneProporciones(ByVal pCodigo As Decimal) As Boolean
        ' Reads the stored header, unlike TieneProporcionesActivas, which reads the proportion
        ' flags of the header being edited.
        Return ContarRegistros("SELECT COUNT(*) FROM Articulos WHERE Codigo = @p0 AND (Es_Activar_Proporcion_2 = 1 OR Es_Activar_Proporcion_3 = 1 OR Es_Activar_Proporcion_4 = 1 OR Es_Activar_Proporcion_5 = 1 OR Es_Activar_Proporcion_6 = 1 OR Es_Activar_Proporcion_7 = 1 OR Es_Activar_Proporcion_8 = 1 OR Es_Activar_Proporcion_9 = 1)", pCodigo) > 0
    End Function

    Private Function TieneProporcionesActivas() As Boolean
        Return Article.Es_Activar_Proporcion_2 OrElse Article.Es_Activar_Proporcion_3 OrElse Article.Es_Activar_Proporcion_4 OrElse Article.Es_Activar_Proporcion_5 OrElse
               Article.Es_Activar_Proporcion_6 OrElse Article.Es_Activar_Proporcion_7 OrElse Article.Es_Activar_Proporcion_8 OrElse Article.Es_Activar_Proporcion_9
    End Function

    ''' <summary>
    ''' A gift is circular when the gift product has a type 2 offer that gives this product back.
    ''' </summary>
    Public Shared Function EsRegaloCircular(ByVal pRegalo As Decimal, ByVal pCodigo As Decimal) As Boolean
        ' The gift code goes as @p0 and this product as @p1. Example: editing A with gift B is
        ' circular when B is stored with offer type 2 and gift A.
        Return ContarRegistros("SELECT COUNT(*) FROM Articulos WHERE Codigo = @p0 AND Tipo_Oferta_Activa = 2 AND Oferta2_Plu_Regalo = @p1", pRegalo, pCodigo) > 0
    End Function

    ''' <summary>
    ''' A gift PLU must exist and be sellable at the TPV.
    ''' </summary>
    Public Shared Function RegaloNoVendible(ByVal pRegalo As Decimal) As Boolean
        ' A gift PLU that does not exist also counts as not sellable, since MarcaArticulo answers
        ' False for it.
        Return Not MarcaArticulo(pRegalo, "Es_Articulo_Vendible_TPV")
    End Function

    ' Each count is 1 when the PLU is itself associated with that kind of product, 0 otherwise.
    Public Shared Function RegaloEnMenus(ByVal pCodigo As Decimal) As Integer
        Return ContarRegistros("SELECT COUNT(*) FROM Articulos WHERE Codigo = @p0 AND CodigoAsocMenu > 0", pCodigo)
    End Function

    Public Shared Function RegaloEnFastFood(ByVal pCodigo As Decimal) As Integer
        Return ContarRegistros("SELECT COUNT(*) FROM Articulos WHERE Codigo = @p0 AND CodigoAsocFastFood > 0", pCodigo)
    End Function

    Public Shared Function RegaloEnPacks(ByVal pCodigo As Decimal) As Integer
        Return ContarRegistros("SELECT COUNT(*) FROM Articulos WHERE Codigo = @p0 AND CodigoAsocPack > 0", pCodigo)
    End Function

    Public Shared Function RegaloEnBonos(ByVal pCodigo As Decimal) As Integer
        Return ContarRegistros("SELECT COUNT(*) FROM Articulos WHERE Codigo = @p0 AND CodigoAsocBono > 0", pCodigo)
    End Function

    Public Shared Function RegaloEnTratamientos(ByVal pCodigo As Decimal) As Integer
        Return ContarRegistros("SELECT COUNT(*) FROM Articulos WHERE Codigo = @p0 AND CodigoAsocTratamiento > 0", pCodigo)
    End Function

    ''' <summary>
    ''' A gift department must exist.
    ''' </summary>
    Public Shared Function DepartamentoRegaloNoValido(ByVal pDepartamento As Decimal) As Boolean
        ' A department of 0 or below is not looked up and passes.
        Return pDepartamento > 0 AndAlso ContarRegistros("SELECT COUNT(*) FROM Departamentos WHERE Codigo = @p0", pDepartamento) = 0
    End Function

    ' A gift department may not hold products associated with menus, fast food, packs, bonos or
    ' treatments, nor combined products.
    Public Shared Function DepartamentoRegaloConMenus(ByVal pDepartamento As Decimal) As Boolean
        Return ContarRegistros("SELECT COUNT(*) FROM Articulos WHERE Cod_Depto_Venta = @p0 AND CodigoAsocMenu > 0", pDepartamento) > 0
    End Function

    Public Shared Function DepartamentoRegaloConFastFood(ByVal pDepartamento As Decimal) As Boolean
        Return ContarRegistros("SELECT COUNT(*) FROM Articulos WHERE Cod_Depto_Venta = @p0 AND CodigoAsocFastFood > 0", pDepartamento) > 0
    End Function

    Public Shared Function DepartamentoRegaloConPacks(ByVal pDepartamento As Decimal) As Boolean
        Return ContarRegistros("SELECT COUNT(*) FROM Articulos WHERE Cod_Depto_Venta = @p0 AND CodigoAsocPack > 0", pDepartamento) > 0
    End Function

    Public Shared Function DepartamentoRegaloConBonos(ByVal pDepartamento As Decimal) As Boolean
        Return ContarRegistros("SELECT COUNT(*) FROM Articulos WHERE Cod_Depto_Venta = @p0 AND CodigoAsocBono > 0", pDepartamento) > 0
    End Function

    Public Shared Function DepartamentoRegaloConTratamientos(ByVal pDepartamento As Decimal) As Boolean
        Return ContarRegistros("SELECT COUNT(*) FROM Articulos WHERE Cod_Depto_Venta = @p0 AND CodigoAsocTratamiento > 0", pDepartamento) > 0
    End Function

    Public Shared Function DepartamentoRegaloConCombinados(ByVal pDepartamento As Decimal) As Boolean
        ' Combinable means Es_Combinable stored as 1.
        Return ContarRegistros("SELECT COUNT(*) FROM Articulos WHERE Cod_Depto_Venta = @p0 AND Es_Combinable = 1", pDepartamento) > 0
    End Function

#End Region

#Region "ESCANDALLOS"

    ''' <summary>
    ''' True when the product held is a recipe.
    ''' </summary>
    Public Function TieneEscandallo() As Boolean
        ' Reads the in-memory header, not the stored one.
        Return Article.Es_Escandallado
    End Function

    ''' <summary>
    ''' A self-recipe (type 2) holds a fixed part of itself: its first line gives the fixed
    ''' quantity, which is shared out over Uds_Escandalladas.
    ''' </summary>
    Public Function TieneParteFija() As Boolean
        Return Article.Es_Escandallado AndAlso Article.Es_Autoescandallado
    End Function

    ''' <summary>
    ''' A type 4 recipe keeps a variable part of its own, so it is not broken down into its lines.
    ''' </summary>
    Public Function TieneParteVariable() As Boolean
        Return Article.Es_Escandallado AndAlso Article.Tipo_Escandallo = 4
    End Function

    Private Function HayLineasEscandallo() As Boolean
        ' Select() without a filter returns current rows, so recipe lines deleted in memory do not
        ' count.
        Return Lin(1) IsNot Nothing AndAlso Lin(1).Select().Length > 0
    End Function

    ''' <summary>
    ''' True when the product is a component of some other product's recipe.
    ''' </summary>
    Public Shared Function EstaEnEscandallos(ByVal pCodigo As String) As Boolean
        ' The same @p0 fills both places, so lines where a product lists itself are left out and
        ' only other products' recipes count.
        Return ContarRegistros("SELECT COUNT(*) FROM Articulos_Escandallos WHERE Articulo = @p0 AND Codigo <> @p0", CDec(pCodigo)) > 0
    End Function

    ''' <summary>
    ''' Recipe totals per unit made: the sum of units by cost of the lines over Uds_Escandalladas.
    ''' Each line's totals are brought up to date on the way.
    ''' </summary>
    Public Sub RecalcularEscandallo()
        ' With table 1 unlinked nothing changes, header totals included. Example: lines of 2 units
        ' at PMC 1.50 and 1 unit at 3.00 give line totals 3.00 and 3.00, a sum of 6.00, and with
        ' Uds_Escandalladas 4 a header total of 1.50 per unit. Line totals are refreshed even when
        ' the header is not a recipe.
        If Lin(1) Is Nothing Then Exit Sub
        Dim fTotalPMC As Decimal = 0
        Dim fTotalUPC As Decimal = 0
        For Each fLinea As CapaDatos.DsArticulos.Articulos_EscandallosRow In Lin(1).Select()
            fLinea.Total_A_PMC = CapaUtil.zDecimales.FPrecioAlmacen(fLinea.Unidades * fLinea.PMC)
            fLinea.Total_A_UPC = CapaUtil.zDecimales.FPrecioAlmacen(fLinea.Unidades * fLinea.UPC)
            fTotalPMC += fLinea.Total_A_PMC
            fTotalUPC += fLinea.Total_A_UPC
        Next
        ' A header that is not a recipe, or makes 0 or fewer units, gets totals of 0, which also
        ' keeps the division away from zero.
        If Article.Es_Escandallado AndAlso Article.Uds_Escandalladas > 0 Then
            Article.Total_Escandallo_A_PMC = CapaUtil.zDecimales.FPrecioAlmacen(fTotalPMC / Article.Uds_Escandalladas)
            Article.Total_Escandallo_A_UPC = CapaUtil.zDecimales.FPrecioAlmacen(fTotalUPC / Article.Uds_Escandalladas)
        Else
            Article.Total_Escandallo_A_PMC = 0
            Article.Total_Escandallo_A_UPC = 0
        End If
    End Sub

    ''' <summary>
    ''' A product that is not inventoriable takes its stock from its components, so each
    ''' component must then be inventoriable or a recipe itself. Returns the error text, or "".
    ''' </summary>
    Private Function ValidarLineaEscandallo(ByVal pLinea As CapaDatos.DsArticulos.Articulos_EscandallosRow) As String
        ' Nothing to check when this product is inventoriable, when the line has no component, or
        ' when it names the product itself.
        If Article.Es_Inventariable OrElse pLinea.IsNull("Articulo") OrElse pLinea.Articulo = Article.Codigo Then Return ""
        ' Both flags are read from disk, so a component changed but not yet saved is judged by its
        ' stored state.
        If IsInventoried(pLinea.Articulo) OrElse IsBrokenDown(pLinea.Articulo) Then Return ""
        Return String.Format("EL ARTÍCULO {0} DEL ESCANDALLO NO ES INVENTARIABLE NI ESCANDALLADO", pLinea.Articulo)
    End Function

    ''' <summary>
    ''' A component may not contain this product anywhere down its own recipe.
    ''' </summary>
    Private Function ValidarEscandalloRecursivo(ByVal pLinea As CapaDatos.DsArticulos.Articulos_EscandallosRow) As String
        ' Walks the stored recipes breadth first from the new component. fVistos stops loops
        ' already present in stored data, self-lines are skipped, and the first path that reaches
        ' this product ends the walk. Example: adding B to A, where B's recipe holds C and C's
        ' holds A, returns the message naming B.
        If pLinea.IsNull("Articulo") OrElse pLinea.Articulo = Article.Codigo Then Return ""
        Dim fVistos As New List(Of Decimal)
        Dim fPendientes As New Queue(Of Decimal)
        fPendientes.Enqueue(pLinea.Articulo)
        Dim ftba_escandallos As New CapaUtil.zTableAdapter
        Do While fPendientes.Count > 0
            Dim fCodigo As Decimal = fPendientes.Dequeue()
            If fVistos.Contains(fCodigo) Then Continue Do
            fVistos.Add(fCodigo)
            Dim fLineas As New CapaDatos.DsArticulos.Articulos_EscandallosDataTable
            ftba_escandallos.FillConParametros(fLineas, "Codigo,Linea,Articulo", "Articulos_Escandallos", "Codigo = @p0", Parametros(fCodigo), "", True, True)
            For Each fLinea As CapaDatos.DsArticulos.Articulos_EscandallosRow In fLineas.Select()
                If fLinea.IsNull("Articulo") OrElse fLinea.Articulo = fCodigo Then Continue For
                If fLinea.Articulo = Article.Codigo Then
                    Return String.Format("EL ESCANDALLO DEL ARTÍCULO {0} CONTIENE ESTE ARTÍCULO", pLinea.Articulo)
                End If
                fPendientes.Enqueue(fLinea.Articulo)
            Next
        Loop
        Return ""
    End Function

    ''' <summary>
    ''' Sets the units a recipe makes and the unit proportion shown on labels.
    ''' </summary>
    Public Sub Establecer_UdsEscandalladas_UdsEtiquetas(ByVal pUnidades As Decimal)
        ' Both columns receive the same value, so the label proportion matches the units made when
        ' set through here.
        Article.Uds_Escandalladas = pUnidades
        Article.Proporcion_Ud_Superior = pUnidades
    End Sub

#End Region

    ''' <summary>
    ''' The pre-order coefficient multiplies ordered quantities, so a value of 0 or less goes back
    ''' to 1.
    ''' </summary>
    Private Sub ActualizarCoeficientePrePedidos()
        ' Example: null, 0 or -1 become 1; positive values are kept.
        If Article.IsNull("Coeficiente_PrePedidos") OrElse Article.Coeficiente_PrePedidos <= 0 Then
            Article.Coeficiente_PrePedidos = 1
        End If
    End Sub

    ''' <summary>
    ''' Brings the price increment of level pNivel (1 to 5) into line with that sale price and
    ''' the last purchase cost.
    ''' </summary>
    Public Sub Act_Calculo_Márgenes(ByVal pNivel As Integer)
        ' Example: PVP2 15 with UPC 10 sets Por_Increm_Precio_2 to 50.00; a UPC of 0 leaves the
        ' increment unchanged. A level with no matching PVP column makes the DataRow lookup throw,
        ' and Math.Round rounds halves to even.
        If Article.UPC = 0 Then Exit Sub
        Dim fPrecio As Decimal = CDec(Article("PVP" & pNivel.ToString()))
        Article("Por_Increm_Precio_" & pNivel.ToString()) = Math.Round((fPrecio / Article.UPC - 1) * 100, 2)
    End Sub

    ''' <summary>
    ''' Another product holding the same alternative code, as a list of product codes; "" when
    ''' there is none. pLineas, when given, is searched as well, leaving out pLinea.
    ''' </summary>
    Private Function BuscarAlternativoDuplicado(ByVal pLinea As CapaDatos.DsArticulos.Articulos_AlternativosRow, ByVal pLineas As DataTable) As String
        ' Example: lines for products 12 and 40 give "12,40". In-memory rows are scanned first,
        ' then the stored rows of other products, and each product code appears once.
        Dim fCodigos As New List(Of String)
        If pLineas IsNot Nothing Then
            For Each fFila As CapaDatos.DsArticulos.Articulos_AlternativosRow In pLineas.Select()
                If fFila IsNot pLinea AndAlso fFila.Codigo_Alternativo = pLinea.Codigo_Alternativo AndAlso Not fCodigos.Contains(fFila.Codigo.ToString()) Then fCodigos.Add(fFila.Codigo.ToString())
            Next
        End If
        Dim fAlternativos As New CapaDatos.DsArticulos.Articulos_AlternativosDataTable
        Dim ftba_alternativos As New CapaUtil.zTableAdapter
        ftba_alternativos.FillConParametros(fAlternativos, "Codigo,Linea", "Articulos_Alternativos", "Codigo_Alternativo = @p0 AND Codigo <> @p1", Parametros(pLinea.Codigo_Alternativo, pLinea.Codigo), "", True, True)
        For Each fFila As CapaDatos.DsArticulos.Articulos_AlternativosRow In fAlternativos.Select()
            If Not fCodigos.Contains(fFila.Codigo.ToString()) Then fCodigos.Add(fFila.Codigo.ToString())
        Next
        Return String.Join(",", fCodigos)
    End Function

    ''' <summary>
    ''' A manually typed product code must be numeric, 1 to 13 digits, and may not be an
    ''' alternative code of another product when pComprobarAlternativos is set. Returns the error
    ''' text, or "".
    ''' </summary>
    Public Function ValidarCodigoManual(ByVal pTexto As String, ByVal pCodigo As Decimal, ByVal pComprobarAlternativos As Boolean) As String
        ' Example: "00123" with code 123 passes, "12A" or a 14-digit text fails, and any code
        ' below 1 fails.
        If Not CapaUtil.zRutinas.IsNumericoPuro(pTexto.Trim()) OrElse pTexto.Trim().Length > 13 OrElse pCodigo < 1 Then
            Return Traducs.Traducs.Traduc(8252)
        End If
        ' The trimmed text is compared, so "00123" is looked up as typed, not as 123.
        If pComprobarAlternativos AndAlso ContarRegistros("SELECT COUNT(*) FROM Articulos_Alternativos WHERE Codigo_Alternativo = @p0 AND Codigo <> @p1", pTexto.Trim(), pCodigo) > 0 Then
            Return Traducs.Traducs.Traduc(5843)
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Size and colour (TyC) lines: a definition value needs a description, unique within its
    ''' dimension, since the values are looked up by description.
    ''' </summary>
    Private Sub ValidarCampoLineasPaquete(ByVal pTabla As Integer, ByRef pColumna As DataColumn, ByRef pFila As DataRow, ByRef pValor As Object, ByRef pError As String)
        ' Only Descripcion of table 7 is checked; every other table and column returns at once.
        If pTabla <> 7 OrElse pColumna.ColumnName <> "Descripcion" Then Exit Sub
        Dim fDefinicion As CapaDatos.DsArticulos.Articulos_TyC_DefinicionRow = CType(pFila, CapaDatos.DsArticulos.Articulos_TyC_DefinicionRow)
        If fDefinicion.IsNull("Descripcion") OrElse fDefinicion.Descripcion.Trim() = "" Then
            pError = "DEBE INDICAR UNA DESCRIPCIÓN"
            Exit Sub
        End If
        ' Only rows with the same NumD are compared, so one description may repeat across
        ' dimensions. The match is exact, and null descriptions and the row itself are skipped.
        For Each fOtra As CapaDatos.DsArticulos.Articulos_TyC_DefinicionRow In Lin(7).Select("NumD = " & fDefinicion.NumD.ToString())
            If fOtra IsNot fDefinicion AndAlso Not fOtra.IsNull("Descripcion") AndAlso fOtra.Descripcion = fDefinicion.Descripcion Then
                pError = "LA DESCRIPCIÓN YA EXISTE"
                Exit Sub
            End If
        Next
    End Sub

End Class
