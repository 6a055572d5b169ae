Partial Public Class ArticleForm3
    Inherits CapaUtil.zFormBase
    Implements IDesignedForm

    ''' <summary>
    ''' Runs when the base form raises cfg_ActivarTabla. It hands c three things from this form:
    ''' Articulo as Ref_Mto, DsArticulos as Ref_DataSet and ArticulosBindingSource through AddBs.
    ''' Nothing here is conditional, so every feature mode gets the same maintenance object, DataSet
    ''' and binding source. The feature checks that drive the field list are made only in
    ''' ConfigureFields.
    ''' </summary>
    Private Sub ActivateTable(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        ' The form edits the article maintenance object over its DataSet and header binding source.
        c.Ref_Mto = Articulo
        ' Ref_Mto and Ref_DataSet are both plain assignments. If this handler ran a second time,
        ' the second run would overwrite them with the same two objects.
        c.Ref_DataSet = DsArticulos
        ' The binding source goes in through a method call, not a property. Only the header
        ' binding source is passed in this handler. The grids registered in ConfigureFields get
        ' nothing from this method.
        c.AddBs(ArticulosBindingSource)
    End Sub

    ''' <summary>
    ''' Registers every control of the article screen with T, giving each one a TipoRes, an optional
    ''' third value and an optional restriction. EsIdioma and the FeatureFlags modes decide which
    ''' controls are registered. A control added inside a mode block gets no type from T when that
    ''' mode is off. T must not be Nothing, or the first T.Add throws a NullReferenceException. All
    ''' restriction objects here are locals or form fields that several controls can share, so
    ''' changing one object changes every control that receives it.
    ''' </summary>
    Private Sub ConfigureFields(ByVal T As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles
        Dim Restriccion_Precision5 As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Unidades)
        Restriccion_Precision5.Precision = 5
        ' Sets only the search over Articulos and no GridInfo_ values. Picking a code in
        ' CodProveedor therefore fills no description column, and that grid has none to fill.
        Dim Restriccion_Codigos_ArticuloBtn As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda)
        ' The constructor already receives TipoRes.ColumnaBotonBusqueda, and this flag is set on
        ' top of that. The article column at CodProveedor's Articulo is also added with
        ' ColumnaBotonBusqueda, so the column type and the restriction type agree there.
        Restriccion_Codigos_ArticuloBtn.ColumnaBotonBusqueda = True
        ' SQL_Tabla names the table to search. SQL_Columnas is a single comma-separated string,
        ' here the two columns Codigo and Descripcion. The same two-column form is used by the
        ' warehouse, rate and supplement-profile restrictions below.
        Restriccion_Codigos_ArticuloBtn.SQL_Tabla = "Articulos"
        Restriccion_Codigos_ArticuloBtn.SQL_Columnas = "Codigo,Descripcion"
        ' The GridInfo_ values name a table, a key column, a shown column and a target grid
        ' column. Every target used in this method (Nombre_Almacen, Nombre_Tarifa,
        ' Nombre_Proveedor, Descripcion) is registered as a Texto_No_Editable column right after
        ' its code column in the same grid. Renaming either the target here or the grid column
        ' means changing both.
        Dim Restriccion_Codigos_AlmacenBtn As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda)
        Restriccion_Codigos_AlmacenBtn.ColumnaBotonBusqueda = True
        Restriccion_Codigos_AlmacenBtn.SQL_Tabla = "Almacenes"
        Restriccion_Codigos_AlmacenBtn.SQL_Columnas = "Codigo,Descripcion"
        ' Trace for a CodAlm row: its Codigo_Almacen cell is matched against Almacenes.Codigo, and
        ' the Descripcion of the matching row is written into that row's Nombre_Almacen cell.
        ' SQL_Tabla and GridInfo_Tabla hold the same table name here. Changing one without the
        ' other would make the search list and the name lookup read different tables.
        Restriccion_Codigos_AlmacenBtn.GridInfo_Tabla = "Almacenes"
        Restriccion_Codigos_AlmacenBtn.GridInfo_Buscar = "Codigo"
        Restriccion_Codigos_AlmacenBtn.GridInfo_Mostrar = "Descripcion"
        Restriccion_Codigos_AlmacenBtn.GridInfo_ColumnaDestino = "Nombre_Almacen"
        ' Only the Codigo_Tarifa column of CodTrfValLin receives this object, so changes to it
        ' touch no other grid. Its four GridInfo_ values follow the warehouse pattern:
        ' Tarifas.Codigo is the key, and Descripcion is copied into Nombre_Tarifa.
        Dim Restriccion_Codigos_TarifaBtn As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda)
        Restriccion_Codigos_TarifaBtn.ColumnaBotonBusqueda = True
        Restriccion_Codigos_TarifaBtn.SQL_Tabla = "Tarifas"
        Restriccion_Codigos_TarifaBtn.SQL_Columnas = "Codigo,Descripcion"
        Restriccion_Codigos_TarifaBtn.GridInfo_Tabla = "Tarifas"
        Restriccion_Codigos_TarifaBtn.GridInfo_Buscar = "Codigo"
        Restriccion_Codigos_TarifaBtn.GridInfo_Mostrar = "Descripcion"
        Restriccion_Codigos_TarifaBtn.GridInfo_ColumnaDestino = "Nombre_Tarifa"
        ' This one object is passed to both CodTrf and CodPvs, so any change to it applies to both
        ' grids. Each grid must keep a Nombre_Proveedor column to match GridInfo_ColumnaDestino.
        Dim Restriccion_Codigos_ProveedorBtn As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda)
        Restriccion_Codigos_ProveedorBtn.ColumnaBotonBusqueda = True
        Restriccion_Codigos_ProveedorBtn.SQL_Tabla = "Proveedores"
        ' Proveedores is searched and displayed by Nombre rather than Descripcion. SQL_Columnas
        ' and GridInfo_Mostrar both say Nombre, and the label restriction below repeats Nombre as
        ' well. If the provider table's name column changes, all three strings must change
        ' together.
        Restriccion_Codigos_ProveedorBtn.SQL_Columnas = "Codigo,Nombre"
        Restriccion_Codigos_ProveedorBtn.GridInfo_Tabla = "Proveedores"
        Restriccion_Codigos_ProveedorBtn.GridInfo_Buscar = "Codigo"
        Restriccion_Codigos_ProveedorBtn.GridInfo_Mostrar = "Nombre"
        Restriccion_Codigos_ProveedorBtn.GridInfo_ColumnaDestino = "Nombre_Proveedor"
        ' Built with no TipoRes and no search button, it carries only the name lookup. It is used
        ' on CodSubTrf, whose Codigo_Proveedor column is plain Texto in a
        ' Grid_No_Editable_No_Insertar grid, so the name is filled in without offering a search.
        Dim Restriccion_Codigos_ProveedorLabel As New CapaUtil.zClsRestriccion
        ' These four GridInfo_ values copy those of the provider button restriction. A change to
        ' either object must be copied to the other, or CodSubTrf would fill Nombre_Proveedor
        ' differently from CodTrf and CodPvs.
        Restriccion_Codigos_ProveedorLabel.GridInfo_Tabla = "Proveedores"
        Restriccion_Codigos_ProveedorLabel.GridInfo_Buscar = "Codigo"
        Restriccion_Codigos_ProveedorLabel.GridInfo_Mostrar = "Nombre"
        Restriccion_Codigos_ProveedorLabel.GridInfo_ColumnaDestino = "Nombre_Proveedor"
        ' SQL_Columnas and GridInfo_Mostrar use Descripcion_Idioma1 from the table, but the target
        ' is the grid's Descripcion column, so the source and grid column names differ. Only the
        ' allergy grid uses it, and that grid exists only in restaurant or fast-food mode.
        Dim Restriccion_Codigos_CE_AlergiasBtn As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda)
        Restriccion_Codigos_CE_AlergiasBtn.ColumnaBotonBusqueda = True
        Restriccion_Codigos_CE_AlergiasBtn.SQL_Tabla = "CartaElectronica_Alergias"
        Restriccion_Codigos_CE_AlergiasBtn.SQL_Columnas = "Codigo,Descripcion_Idioma1"
        ' As in the other search restrictions here, GridInfo_Tabla repeats SQL_Tabla. The search
        ' list and the name lookup therefore read the same allergy table.
        Restriccion_Codigos_CE_AlergiasBtn.GridInfo_Tabla = "CartaElectronica_Alergias"
        Restriccion_Codigos_CE_AlergiasBtn.GridInfo_Buscar = "Codigo"
        Restriccion_Codigos_CE_AlergiasBtn.GridInfo_Mostrar = "Descripcion_Idioma1"
        Restriccion_Codigos_CE_AlergiasBtn.GridInfo_ColumnaDestino = "Descripcion"
        ' Its target is also Descripcion. Only CodPerfilSuplementos uses it, and that grid is
        ' registered only in restaurant or fast-food mode.
        Dim Restriccion_Codigos_PerfilSuplementosBtn As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda)
        Restriccion_Codigos_PerfilSuplementosBtn.ColumnaBotonBusqueda = True
        Restriccion_Codigos_PerfilSuplementosBtn.SQL_Tabla = "Perfil_Suplementos_Cabecera"
        Restriccion_Codigos_PerfilSuplementosBtn.SQL_Columnas = "Codigo,Descripcion"
        Restriccion_Codigos_PerfilSuplementosBtn.GridInfo_Tabla = "Perfil_Suplementos_Cabecera"
        Restriccion_Codigos_PerfilSuplementosBtn.GridInfo_Buscar = "Codigo"
        Restriccion_Codigos_PerfilSuplementosBtn.GridInfo_Mostrar = "Descripcion"
        ' GridInfo_Mostrar and GridInfo_ColumnaDestino are both Descripcion. The table column read
        ' and the grid column written share a name here, whereas the allergy restriction reads
        ' Descripcion_Idioma1 and writes Descripcion.
        Restriccion_Codigos_PerfilSuplementosBtn.GridInfo_ColumnaDestino = "Descripcion"
        Dim Restriccion_Cantidad_Deshabilitado As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Unidades)
        Restriccion_Cantidad_Deshabilitado.ColumnaEditable = False
        ' Shared by CodProveedor's Total_A_PMC and Total_A_UPC and by CodAux's UPC. Those columns
        ' are registered as Texto and get Moneda_Precision and ColumnaEditable = False from this
        ' object.
        Dim Restriccion_Numero_Deshabilitado As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.PrecioCalculoPreciso)
        Restriccion_Numero_Deshabilitado.ColumnaEditable = False
        ' Same pattern for CodAux's UDto column, with Numero_Decimales in place of
        ' Moneda_Precision.
        Dim Restriccion_Dto_Deshabilitado As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Unidades)
        Restriccion_Dto_Deshabilitado.ColumnaEditable = False
        Dim Restriccion_Grid_SinBorrarLineas As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Grid)
        Restriccion_Grid_SinBorrarLineas.GridPermitirBorrarLineas = False
        ' Shared by Puntos_Regalar, Puntos_Regalar_Y_Puntos and Puntos_Canje, which are registered
        ' as Texto and shown without the currency. Importe_Regalar_Y_Puntos sits between them but
        ' is registered as Moneda, so it does not use this object.
        Dim Restriccion_Puntos As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Unidades)
        Restriccion_Puntos.MostrarMoneda = False
        ' Scale 3 allows three digits after the decimal point, e.g. 0.125 or 2.500.
        ' Unidades_Minimas and Unidades_Multiplo are registered as Texto and take their numeric
        ' type from this object.
        Dim Restriccion_Numero_DecimalesUds As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Numerico9)
        Restriccion_Numero_DecimalesUds.Scale = 3

        ' The calls below run in source order, which is also the order in which the controls reach
        ' T.Add, T.AddGrid and T.AddGridR. Moving a line changes its position in that sequence.
        ' Removing a line leaves the control with no type from this method.
        T.Add(Codigo, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Descripcion_ProductoUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Codigo_FamiliaCombo, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Codigo_SubfamiliaCombo, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' The PLU editor passes 1 as its third argument while the neighbouring text fields pass
        ' Nothing. The option sets and combos further down pass 1 in the same position.
        T.Add(Codigo_PluUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, 1, Nothing)
        T.Add(NOUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Numero_VisibleUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Articulo_Con_Num_Serie, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(cFechas, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Bloqueo_Compras, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Motivo_Bloqueo_Compras, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Emitir_Etiqueta, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Descrip_Etiqueta_1, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Descrip_Etiqueta_2, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Descrip_Etiqueta_3, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Descrip_Etiqueta_4, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Descrip_Etiqueta_5, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Descrip_Etiqueta_6, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' The packaging fields (Tipo_Envase, Proporcion_Ud_Superior, Precio_Ud_Superior) are
        ' registered only outside textile mode. In textile mode these controls get no type from T.
        If Not FeatureFlags.IsTextileMode() Then
            ' The packaging unit type is Texto, the proportion to the upper unit is also Texto,
            ' and only the upper-unit price gets Precio. None of the three receives a restriction.
            T.Add(Tipo_Envase_UnidadUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.Add(Proporcion_Ud_SuperiorUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.Add(Precio_Ud_SuperiorUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        End If
        T.Add(Es_EscandalladoUltraCheckEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' Unidades_Envase is outside the textile check, so it is registered in every mode even
        ' though the packaging fields just above are not.
        T.Add(Unidades_EnvaseUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        ' Each grid is added with AddGrid before its columns are added with AddGridR, and this
        ' method keeps that order for every grid.
        T.AddGrid(CodProveedor, CapaUtil.zModTipos.TipoRes.Grid, Nothing)
        ' In every grid that has a Codigo column, this method gives it Ninguna, and the same holds
        ' for every Linea column. In none of these grids does this method give those columns a
        ' typed format.
        T.AddGridR(CodProveedor, "Codigo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodProveedor, "Linea", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' Unidades here is Unidades with no restriction. It is the only CodProveedor column before
        ' Articulo that gets a numeric type.
        T.AddGridR(CodProveedor, "Unidades", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.AddGridR(CodProveedor, "Articulo", CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda, Nothing, Restriccion_Codigos_ArticuloBtn)
        ' PMC and UPC take PrecioCalculoPreciso directly and carry no restriction. In this grid,
        ' only Total_A_PMC and Total_A_UPC are the columns whose editing the code turns off.
        T.AddGridR(CodProveedor, "PMC", CapaUtil.zModTipos.TipoRes.PrecioCalculoPreciso, Nothing, Nothing)
        T.AddGridR(CodProveedor, "UPC", CapaUtil.zModTipos.TipoRes.PrecioCalculoPreciso, Nothing, Nothing)
        T.AddGridR(CodProveedor, "Total_A_PMC", CapaUtil.zModTipos.TipoRes.Texto, Nothing, Restriccion_Numero_Deshabilitado)
        T.AddGridR(CodProveedor, "Total_A_UPC", CapaUtil.zModTipos.TipoRes.Texto, Nothing, Restriccion_Numero_Deshabilitado)
        T.Add(Cambiar_PVP_Entrar_AlbaCUltraCheckEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Descrip_CoccionUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Descrip_CorteUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Descrip_PlatoUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Descrip_SalsaUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Descrip_ColorUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' The option sets pass an integer as the third argument: 1 here, and 3, 0 or -1 elsewhere.
        ' Impresora_Cocina and Tipo_Servicio are the only controls passing -1.
        T.Add(Tipo_RedondeoUltraOptionSet, CapaUtil.zModTipos.TipoRes.Texto, 1, Nothing)
        ' The rounding multiple and the amount added or subtracted at the end are typed Precio.
        ' The rounding selector before them and the check editors after them stay Texto.
        T.Add(Multiplo_RedondeoUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(Sumar_Restar_AlFinal, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(PromocionUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Aplicar_RedondeoUltraCheckEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Cambiar_Precio_Si_Result_Mayor_ActualUltraCheckEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Control_Precios_Albaranes, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Libre1, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(PedirComentarioCombo, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' CodAux is the only grid in which this method types a Numero column as ColumnaNoEditable.
        ' CodTrf and CodSubTrf give their Numero columns Ninguna. UltimaFecha is Ninguna too,
        ' although the form's two offer dates further down get FechaCorta.
        T.AddGrid(CodAux, CapaUtil.zModTipos.TipoRes.Grid, Nothing)
        T.AddGridR(CodAux, "Numero", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        T.AddGridR(CodAux, "Codigo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' UPC and UDto are added as Texto. Their numeric type and the ColumnaEditable = False
        ' setting come only from the two restrictions passed here.
        T.AddGridR(CodAux, "UPC", CapaUtil.zModTipos.TipoRes.Texto, Nothing, Restriccion_Numero_Deshabilitado)
        T.AddGridR(CodAux, "UDto", CapaUtil.zModTipos.TipoRes.Texto, Nothing, Restriccion_Dto_Deshabilitado)
        T.AddGridR(CodAux, "UltimaFecha", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' The discount and final-cost editors are Texto with no restriction. The header Dto1 to
        ' Dto5 fields registered later are typed Unidades instead.
        T.Add(DescuentoUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(CostoFinalUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' Codigo_Proveedor has a search button and fills Nombre_Proveedor through the shared
        ' provider restriction. Precio uses Moneda_Precision and Dto uses Numero_Decimales, the
        ' same as in CodSubTrf.
        T.AddGrid(CodTrf, CapaUtil.zModTipos.TipoRes.Grid, Nothing)
        ' This is the same provider restriction object that CodPvs receives at its
        ' Codigo_Proveedor column. The Nombre_Proveedor column registered right after it is the
        ' lookup's target.
        T.AddGridR(CodTrf, "Codigo_Proveedor", CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda, Nothing, Restriccion_Codigos_ProveedorBtn)
        T.AddGridR(CodTrf, "Nombre_Proveedor", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        T.AddGridR(CodTrf, "Codigo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodTrf, "Numero", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodTrf, "Linea", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' Precio and Dto have no restriction of their own, so their format comes from the TipoRes
        ' passed here.
        T.AddGridR(CodTrf, "Precio", CapaUtil.zModTipos.TipoRes.PrecioCalculoPreciso, Nothing, Nothing)
        T.AddGridR(CodTrf, "Dto", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        ' Uds_Regaladas and Intervalo_Uds_Regaladas close CodTrf's list, both as Unidades.
        ' CodSubTrf below ends with Precio_Final, Uds and UdsRegalo instead, so the two grids'
        ' columns differ after Dto.
        T.AddGridR(CodTrf, "Uds_Regaladas", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.AddGridR(CodTrf, "Intervalo_Uds_Regaladas", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        ' CodSubTrf rows can be neither edited nor inserted. Its Codigo_Proveedor column uses the
        ' label restriction, so it gets a provider name but no search button, unlike CodTrf above.
        T.AddGrid(CodSubTrf, CapaUtil.zModTipos.TipoRes.GridNoEditable, Nothing)
        ' The column is Texto, and the restriction carries only the GridInfo_ lookup and no search
        ' table. So, for example, a row holding a provider code still shows that provider's Nombre
        ' in Nombre_Proveedor.
        T.AddGridR(CodSubTrf, "Codigo_Proveedor", CapaUtil.zModTipos.TipoRes.Texto, Nothing, Restriccion_Codigos_ProveedorLabel)
        T.AddGridR(CodSubTrf, "Nombre_Proveedor", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        T.AddGridR(CodSubTrf, "Codigo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodSubTrf, "Numero", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodSubTrf, "Linea", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodSubTrf, "Precio", CapaUtil.zModTipos.TipoRes.PrecioCalculoPreciso, Nothing, Nothing)
        T.AddGridR(CodSubTrf, "Dto", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        ' Precio_Final takes the same PrecioCalculoPreciso type as Precio. Uds and UdsRegalo take
        ' Unidades, matching the unit columns of CodTrf.
        T.AddGridR(CodSubTrf, "Precio_Final", CapaUtil.zModTipos.TipoRes.PrecioCalculoPreciso, Nothing, Nothing)
        T.AddGridR(CodSubTrf, "Uds", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.AddGridR(CodSubTrf, "UdsRegalo", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        ' CodAlm is read-only at grid level. Codigo_Almacen is typed Texto but carries the
        ' warehouse lookup, which fills Nombre_Almacen. The movement and amount columns are
        ' Texto_Codigos. Only Stock_Minimo, Stock_Maximo and Stock_Actual are Cantidad.
        T.AddGrid(CodAlm, CapaUtil.zModTipos.TipoRes.GridNoEditable, Nothing)
        T.AddGridR(CodAlm, "Codigo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodAlm, "Linea", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' The TipoRes passed here is Texto, while the restriction object was built with
        ' ColumnaBotonBusqueda and has ColumnaBotonBusqueda = True. Both values reach AddGridR for
        ' this column.
        T.AddGridR(CodAlm, "Codigo_Almacen", CapaUtil.zModTipos.TipoRes.Texto, Nothing, Restriccion_Codigos_AlmacenBtn)
        T.AddGridR(CodAlm, "Nombre_Almacen", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        T.AddGridR(CodAlm, "Stock_Minimo", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.AddGridR(CodAlm, "Stock_Maximo", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        ' Nine columns, from Uds_Iniciales to Uds_Fabricacion_Out, take Ninguna. Stock_Actual
        ' after them goes back to Unidades, the same type as Stock_Minimo and Stock_Maximo.
        T.AddGridR(CodAlm, "Uds_Iniciales", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodAlm, "Uds_Compras", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodAlm, "Uds_Ventas", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodAlm, "Uds_Regularizacion_In", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodAlm, "Uds_Regularizacion_Out", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodAlm, "Uds_Traspaso_In", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodAlm, "Uds_Traspaso_Out", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodAlm, "Uds_Fabricacion_In", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodAlm, "Uds_Fabricacion_Out", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodAlm, "Stock_Actual", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        ' The seven columns from Importe_Inicial to Importe_Traspasos all take Ninguna. That
        ' includes this grid's own PMC, UPC and UDto, whereas CodProveedor types PMC and UPC as
        ' PrecioCalculoPreciso and CodAux gives UPC and UDto restrictions.
        T.AddGridR(CodAlm, "Importe_Inicial", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodAlm, "Importe_Compras", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodAlm, "PMC", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodAlm, "UPC", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodAlm, "UltimaFechaUPC", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodAlm, "UDto", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodAlm, "Importe_Traspasos", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' CodPvs is an editable Grid, unlike CodSubTrf and CodAlm. Its Codigo_Proveedor column
        ' gets a search button and the shared provider lookup.
        T.AddGrid(CodPvs, CapaUtil.zModTipos.TipoRes.Grid, Nothing)
        T.AddGridR(CodPvs, "Codigo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodPvs, "Linea", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodPvs, "Codigo_Proveedor", CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda, Nothing, Restriccion_Codigos_ProveedorBtn)
        T.AddGridR(CodPvs, "Nombre_Proveedor", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        ' Unidades passes 1 and Tipo passes 3. These are the only two AddGridR calls in this
        ' method whose third argument is not Nothing.
        T.AddGridR(CodPvs, "Unidades", CapaUtil.zModTipos.TipoRes.Unidades, 1, Nothing)
        T.AddGridR(CodPvs, "Tipo", CapaUtil.zModTipos.TipoRes.Texto, 3, Nothing)
        ' The usual-provider code and name editors are plain Texto with no lookup restriction. The
        ' provider-name filling set up for the grid columns does not apply to these two header
        ' fields.
        T.Add(Proveedor_HabitualUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Nombre_Proveedor_HabitualUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Trazabilidad_TPV_TellaNoEditorCheck, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Es_Articulo_Vendible_Gestion, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Codigo_Marca, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Codigo_TipoArticulo, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' The sales VAT code and the manufacturer, generic and season combos are registered as
        ' Texto with no restriction, like the brand and article-type fields before them.
        T.Add(Codigo_IVA_Venta, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Codigo_FabricanteCombo, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Codigo_GenericoCombo, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Codigo_TemporadaCombo, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' The amount-or-percentage selector passes 1. The amount editor is typed Precio and the
        ' percentage editor Unidades. Both are registered in every mode whatever the selector
        ' holds, because this method does not link either one to the selector.
        T.Add(PuntoVerde_Por_Importe_Porcentaje, CapaUtil.zModTipos.TipoRes.Texto, 1, Nothing)
        T.Add(PuntoVerde_Importe, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(PuntoVerde_Porcentaje, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.Add(PuntoVerde_IncluirEnElPrecio, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' The Codigo_Tarifa lookup fills Nombre_Tarifa. Precio_Sin_IVA and Precio_Con_IVA are
        ' plain Moneda, unlike the Moneda_Precision prices in the provider grids.
        T.AddGrid(CodTrfValLin, CapaUtil.zModTipos.TipoRes.Grid, Nothing)
        T.AddGridR(CodTrfValLin, "Codigo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        T.AddGridR(CodTrfValLin, "Linea", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' Codigo_Tarifa gets the rate search button, and Nombre_Tarifa after it is registered as
        ' the lookup target.
        T.AddGridR(CodTrfValLin, "Codigo_Tarifa", CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda, Nothing, Restriccion_Codigos_TarifaBtn)
        T.AddGridR(CodTrfValLin, "Nombre_Tarifa", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        T.AddGridR(CodTrfValLin, "Precio_Sin_IVA", CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.AddGridR(CodTrfValLin, "Precio_Con_IVA", CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        ' Dto1, Dto2 and Comision1 to Comision5 in this grid are Unidades with no restriction.
        ' That is the same type this method gives the header Dto and Por_Comision fields.
        T.AddGridR(CodTrfValLin, "Dto1", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.AddGridR(CodTrfValLin, "Dto2", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.AddGridR(CodTrfValLin, "Comision1", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.AddGridR(CodTrfValLin, "Comision2", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.AddGridR(CodTrfValLin, "Comision3", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.AddGridR(CodTrfValLin, "Comision4", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.AddGridR(CodTrfValLin, "Comision5", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.Add(Es_Articulo_Vendible_TPV, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' The sale-mode combo and the Updated_PPV field are Texto. Unlike the selectors that pass
        ' 1, 3, 0 or -1, the combo passes Nothing as its third argument.
        T.Add(Modo_VentaUltraCombo, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Updated_PPV, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Descripcion_AbreviadaUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Descripcion_TicketUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' The abbreviated, ticket and display descriptions are registered in every mode. Only the
        ' kitchen description right after them depends on EsIdioma.
        T.Add(Descripcion_DisplayUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' Skipped in EsIdioma mode, like the barcode editor below.
        If Not EsIdioma Then
            T.Add(Descripcion_CocinaUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        End If
        T.Add(Descripcion_TeclaUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Descripcion_Abrev_ProductoUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Descripcion_Ampliada2UltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Descripcion_Etiq_BalanzaUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Color_LetraUltraColorPicker, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(PVP1UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        ' PVP2 to PVP5 are registered as Texto and share the form's RestriccionPVP object, while
        ' PVP1 is typed as Moneda directly. One change to RestriccionPVP reaches all four. The
        ' same split repeats for each proportion, the combo, the combo supplement and the
        ' size/colour grid, each with its own restriction field.
        T.Add(PVP2UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP)
        T.Add(PVP3UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP)
        T.Add(PVP4UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP)
        T.Add(PVP5UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP)
        ' Header discounts Dto1 to Dto5 are Unidades. These form fields are separate from the Dto1
        ' and Dto2 column names of CodTrfValLin, although they share the names.
        T.Add(Dto1, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.Add(Dto2, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.Add(Dto3, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.Add(Dto4, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.Add(Dto5, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)

        ' Exactly one branch runs. Textile mode registers the three sale prices, their discounts
        ' and the sale flags. Every other mode registers PVP1SinIVA instead.
        If FeatureFlags.IsTextileMode() Then
            ' The three sale prices are Precio and their three discounts are Unidades, the same
            ' pairing used later for the PReb and DtoReb columns of the combinations grid.
            T.Add(Precio_Rebajas_1, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
            T.Add(Precio_Rebajas_2, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
            T.Add(Precio_Rebajas_3, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
            T.Add(Dto_Rebajas_1, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
            T.Add(Dto_Rebajas_2, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
            T.Add(Dto_Rebajas_3, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
            T.Add(Articulo_ConRebajas, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            ' The sale combo passes 1 as its third argument, like the option sets.
            T.Add(Articulo_RebajadoUltraCombo, CapaUtil.zModTipos.TipoRes.Texto, 1, Nothing)
        Else
            ' Outside textile mode, the price-without-VAT editor is registered as Texto with 1 as
            ' the third argument. PVP1 above is typed Precio directly.
            T.Add(PVP1SinIVAUltraMaskedEditor, CapaUtil.zModTipos.TipoRes.Texto, 1, Nothing)
        End If

        ' In EsIdioma mode neither the barcode nor the kitchen description is registered. Upper
        ' casing is set only in this branch. Once set, it turns every letter typed into the
        ' barcode editor into upper case.
        If Not EsIdioma Then
            T.Add(CodigoBarrasUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            ' This is the only place in the method that sets a property on a control directly
            ' rather than passing it to T. In EsIdioma mode this line is skipped, and the editor's
            ' casing is left as set elsewhere.
            CodigoBarrasUltraTextEditor.CharacterCasing = CharacterCasing.Upper
        End If

        T.Add(IncidenciaUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(ADevolucionUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(TextoUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(RubricaUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Unidades_MinimasUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Restriccion_Numero_DecimalesUds)
        T.Add(BloqueoUltraCombo, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Articulo_Apto_Menores, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' The menu, combo, proportion and offer checks are plain Texto. Their names match the
        ' sections registered further down, starting at the proportion descriptions, the combo
        ' check and the offer dates.
        T.Add(Es_MenuUltraCheckEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Es_CombinadoUltraCheckEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Es_ProporcionUltraCheckEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Es_OfertaUltraCheckEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Es_Precio_AbiertoUltraCheckEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Precio_Modificable, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(NO_VenderComoInvitacion, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' These five commission editors are all Unidades. A second set of five fields,
        ' Por_Comision1 to Por_Comision5, is registered further down with the same type, so the
        ' method registers ten commission controls.
        T.Add(Por_Comision1UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.Add(Por_Comision2UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.Add(Por_Comision3UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.Add(Por_Comision4UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.Add(Por_Comision5UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        ' The menu, comments, pack and supplement-profile association codes are plain Texto
        ' without search restrictions. The beauty-mode treatment and voucher codes later follow
        ' the same pattern.
        T.Add(CodigoAsocMenu, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(CodigoAsocComentarios, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(CodigoAsocPack, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(CodigoAsocPerfilSuplementos, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' The kitchen print type selector passes 1. The kitchen printer selector right after it
        ' passes -1.
        T.Add(Tipo_Impresion_CocinaUltraOptionSet, CapaUtil.zModTipos.TipoRes.Texto, 1, Nothing)
        T.Add(Impresora_CocinaUltraOptionSet, CapaUtil.zModTipos.TipoRes.Texto, -1, Nothing)
        T.Add(Perfil_ComentariosUltraCombo, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Perfil_SuplementosUltraCombo, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(CodigoAsocSugerencias, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Es_Descripcion_Libre, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Es_Confirmacion_Precio, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Es_Peso, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Unidades_MultiploUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Restriccion_Numero_DecimalesUds)
        T.Add(Es_Comisionable, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Es_No_Imprimir_Ticket_Si_Cero, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Precio_ModificableTellaNoEditorCheck, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Es_Vendible, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Es_No_Avisar_Si_Precio_O_Uds_Cero, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' This second set of commission fields repeats the Unidades typing of the editors
        ' registered earlier, with no restriction.
        T.Add(Por_Comision1, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.Add(Por_Comision2, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.Add(Por_Comision3, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.Add(Por_Comision4, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.Add(Por_Comision5, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.Add(Producto_Servicio, CapaUtil.zModTipos.TipoRes.Texto, 1, Nothing)
        T.Add(Tipo_ServicioUltraOptionSet, CapaUtil.zModTipos.TipoRes.Texto, -1, Nothing)
        ' The treatment and voucher associations are registered only in beauty mode.
        If FeatureFlags.IsBeautyMode() Then
            ' In any mode other than beauty, neither association code is passed to T here.
            T.Add(CodigoAsocTratamiento, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.Add(CodigoAsocBono, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        End If
        ' Registered only in retail mode, and skipped when beauty and textile mode are both on.
        ' Retail with just one of those two modes still gets the section combo. The plain And
        ' means all three flag calls run every time.
        If FeatureFlags.IsRetailMode() And (Not FeatureFlags.IsBeautyMode() OrElse Not FeatureFlags.IsTextileMode()) Then
            ' Trace: with retail, beauty and textile all True, Not beauty OrElse Not textile is
            ' False OrElse False, which is False, so the combo is not registered. With retail
            ' False the outer And yields False whatever the other two return.
            T.Add(Codigo_SeccionUltraCombo, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        End If
        T.Add(Descripcion_Proporcion_1UltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' One local type serves all eight Cantidad_Descontar_Proporcion_N fields (2 to 9), so
        ' changing it retypes them together. Proportion 1 has only a description. Proportions 2 to
        ' 9 each add an activation check, a quantity, a description, PVP1 to PVP5 and a PLU, in
        ' the same order.
        Dim TipoCantidad As CapaUtil.zModTipos.TipoRes = CapaUtil.zModTipos.TipoRes.Unidades
        ' Each of the eight proportion blocks from 2 to 9 makes nine Add calls, so together they
        ' make 72 registrations, with identical types in the same positions.
        T.Add(Es_Activar_Proporcion_2UltraCheckEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Cantidad_Descontar_Proporcion_2UltraMaskedEdit, TipoCantidad, Nothing, Nothing)
        T.Add(Descripcion_Proporcion_2UltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' PVP1 of each proportion is Precio. PVP2 to PVP5 of that proportion share its own field,
        ' so, for example, changing RestriccionPVP_Proporcion_3 reaches PVP2 to PVP5 of proportion
        ' 3 only, and not proportion 2 or the main PVP fields.
        T.Add(PVP1_Proporcion_2UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(PVP2_Proporcion_2UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_2)
        T.Add(PVP3_Proporcion_2UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_2)
        T.Add(PVP4_Proporcion_2UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_2)
        T.Add(PVP5_Proporcion_2UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_2)
        ' The PLU to deduct is Texto with no restriction, in this block and in each of the blocks
        ' for proportions 3 to 9.
        T.Add(PLU_Descontar_Proporcion_2UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' Proportion 3 repeats proportion 2 call by call. Only the controls change and the
        ' restriction field becomes RestriccionPVP_Proporcion_3.
        T.Add(Es_Activar_Proporcion_3UltraCheckEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Cantidad_Descontar_Proporcion_3UltraMaskedEdit, TipoCantidad, Nothing, Nothing)
        T.Add(Descripcion_Proporcion_3UltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(PVP1_Proporcion_3UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(PVP2_Proporcion_3UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_3)
        T.Add(PVP3_Proporcion_3UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_3)
        T.Add(PVP4_Proporcion_3UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_3)
        T.Add(PVP5_Proporcion_3UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_3)
        T.Add(PLU_Descontar_Proporcion_3UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Es_Activar_Proporcion_4UltraCheckEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Cantidad_Descontar_Proporcion_4UltraMaskedEdit, TipoCantidad, Nothing, Nothing)
        T.Add(Descripcion_Proporcion_4UltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(PVP1_Proporcion_4UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(PVP2_Proporcion_4UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_4)
        T.Add(PVP3_Proporcion_4UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_4)
        T.Add(PVP4_Proporcion_4UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_4)
        T.Add(PVP5_Proporcion_4UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_4)
        T.Add(PLU_Descontar_Proporcion_4UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Es_Activar_Proporcion_5UltraCheckEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Cantidad_Descontar_Proporcion_5UltraMaskedEdit, TipoCantidad, Nothing, Nothing)
        T.Add(Descripcion_Proporcion_5UltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(PVP1_Proporcion_5UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(PVP2_Proporcion_5UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_5)
        T.Add(PVP3_Proporcion_5UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_5)
        T.Add(PVP4_Proporcion_5UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_5)
        T.Add(PVP5_Proporcion_5UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_5)
        T.Add(PLU_Descontar_Proporcion_5UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Es_Activar_Proporcion_6UltraCheckEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Cantidad_Descontar_Proporcion_6UltraMaskedEdit, TipoCantidad, Nothing, Nothing)
        T.Add(Descripcion_Proporcion_6UltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(PVP1_Proporcion_6UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(PVP2_Proporcion_6UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_6)
        T.Add(PVP3_Proporcion_6UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_6)
        T.Add(PVP4_Proporcion_6UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_6)
        T.Add(PVP5_Proporcion_6UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_6)
        T.Add(PLU_Descontar_Proporcion_6UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Es_Activar_Proporcion_7UltraCheckEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Cantidad_Descontar_Proporcion_7UltraMaskedEdit, TipoCantidad, Nothing, Nothing)
        T.Add(Descripcion_Proporcion_7UltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(PVP1_Proporcion_7UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(PVP2_Proporcion_7UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_7)
        T.Add(PVP3_Proporcion_7UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_7)
        T.Add(PVP4_Proporcion_7UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_7)
        T.Add(PVP5_Proporcion_7UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_7)
        T.Add(PLU_Descontar_Proporcion_7UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Es_Activar_Proporcion_8UltraCheckEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Cantidad_Descontar_Proporcion_8UltraMaskedEdit, TipoCantidad, Nothing, Nothing)
        T.Add(Descripcion_Proporcion_8UltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(PVP1_Proporcion_8UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(PVP2_Proporcion_8UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_8)
        T.Add(PVP3_Proporcion_8UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_8)
        T.Add(PVP4_Proporcion_8UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_8)
        T.Add(PVP5_Proporcion_8UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_8)
        T.Add(PLU_Descontar_Proporcion_8UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' Proportion 9 is the last block. After it comes the flag for applying the article's
        ' discounts to proportions, before the combo fields begin.
        T.Add(Es_Activar_Proporcion_9UltraCheckEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Cantidad_Descontar_Proporcion_9UltraMaskedEdit, TipoCantidad, Nothing, Nothing)
        T.Add(Descripcion_Proporcion_9UltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(PVP1_Proporcion_9UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(PVP2_Proporcion_9UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_9)
        T.Add(PVP3_Proporcion_9UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_9)
        T.Add(PVP4_Proporcion_9UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_9)
        T.Add(PVP5_Proporcion_9UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Proporcion_9)
        T.Add(PLU_Descontar_Proporcion_9UltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' Three similar flags are registered: this one for proportions, one for combos after the
        ' combo fields, and one for TyC inside the textile block. Only the TyC one depends on a
        ' mode.
        T.Add(AplicarDtosDelArticuloEn_Proporciones, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Es_Activar_CombinadoUltraCheckEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Descripcion_CombinadoUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' PVP1 of the combo is Precio. PVP2 to PVP5 share RestriccionPVP_Combinado, which no other
        ' control here receives.
        T.Add(PVP1_CombinadoUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(PVP2_CombinadoUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Combinado)
        T.Add(PVP3_CombinadoUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Combinado)
        T.Add(PVP4_CombinadoUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Combinado)
        T.Add(PVP5_CombinadoUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Combinado)
        ' The supplement prices use RestriccionPVP_Suplemento_Combinado, a different object from
        ' the combo prices just above. A change to the supplement restriction therefore leaves the
        ' combo's PVP2 to PVP5 as they are.
        T.Add(PVP1_Suplemento_CombinadoUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(PVP2_Suplemento_CombinadoUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Suplemento_Combinado)
        T.Add(PVP3_Suplemento_CombinadoUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Suplemento_Combinado)
        T.Add(PVP4_Suplemento_CombinadoUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Suplemento_Combinado)
        T.Add(PVP5_Suplemento_CombinadoUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_Suplemento_Combinado)
        ' The mandatory-choice selector passes 3. It is the only T.Add call in the method with
        ' that value. The association-type selector two lines below passes 1.
        T.Add(Obligatoriedad_CombinadoUltraOptionSet, CapaUtil.zModTipos.TipoRes.Texto, 3, Nothing)
        T.Add(Maximo_Articulos_CombinadoUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Tipo_Asociacion_CombinadoUltraOptionSet, CapaUtil.zModTipos.TipoRes.Texto, 1, Nothing)
        ' The combo's family combo and article code editor are Texto with no search or lookup
        ' restriction, unlike the grid code columns.
        T.Add(Codigo_Familia_CombinadoUltraCombo, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Codigo_Articulo_CombinadoUltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(AplicarDtosDelArticuloEn_Combinados, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' The two per-unit counts are Numerico9. The type, department and PLU fields are Texto, so
        ' SDO_Plu_Aplicar is Texto while the offer PLU fields below are Numerico9.
        T.Add(SDO_Por_Cada_Unidad, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        T.Add(SDO_Aplicar_x_Unidades, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        T.Add(SDO_Tipo_Aplicar, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(SDO_Depar_Aplicar, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(SDO_Plu_Aplicar, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(SDO_Tipo_Precio_Aplicar, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(SDO_Desc_Texto_Oferta, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' The entrance fields are Texto throughout, including Numero_Consumiciones_Entrada, even
        ' though the offer unit counts further down use Numerico9.
        T.Add(Articulo_Entrada, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Comentario_TipoEntrada1, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Comentario_TipoEntrada2, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Comentario_TipoEntrada3, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Numero_Consumiciones_Entrada, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Tipo_Precio_Consumicion, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Pedir_Relaciones_Publicas, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' The adult-or-minor selector and the two printing options pass 1, like the other
        ' selectors that pass 1.
        T.Add(Adulto_Menos, CapaUtil.zModTipos.TipoRes.Texto, 1, Nothing)
        T.Add(Opcion_Impresion_Entradas, CapaUtil.zModTipos.TipoRes.Texto, 1, Nothing)
        T.Add(Opcion_Impresion_Consumiciones, CapaUtil.zModTipos.TipoRes.Texto, 1, Nothing)
        ' The cloakroom fields, including the garment count and the number of prints, are
        ' registered as Texto with no numeric type.
        T.Add(Es_Guardarropa, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Numero_Prendas, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Num_Impresiones_Guardarropa, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Codigo_ConfigGuardarropa, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' Both offer dates receive the same zSQL.FechaMinima() value as their third argument.
        ' They are the only Fecha fields on the form.
        T.Add(Fecha_Inicial_Oferta, CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima(), Nothing)
        T.Add(Fecha_Final_Oferta, CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima(), Nothing)
        T.Add(Prefijo_Texto_Oferta, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Tipo_Oferta_Activa, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' Offer 1 pairs a Precio price with a Unidades discount. Offers 3, 4 and 5 use the same
        ' Precio type for their prices.
        T.Add(Oferta1_Precio, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(Oferta1_Dto, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        ' Offer 2 types its unit counts, gift PLU and gift department as Numerico9, and only the
        ' gift description as Texto.
        T.Add(Oferta2_Cada_x_Uds, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        T.Add(Oferta2_x_Uds_Regalo, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        T.Add(Oferta2_Plu_Regalo, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        T.Add(Oferta2_Dep_Regalo, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        T.Add(Oferta2_Descrip_Regalo, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' Offer 3 has Numerico9 counts and Precio prices. Between them, its price-type field for
        ' the first units is Texto.
        T.Add(Oferta3_Primeras_x_Uds, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        T.Add(Oferta3_TipoPrecio_Primeras, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Oferta3_Precio_Primeras, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(Oferta3_Siguientes_x_Uds, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        T.Add(Oferta3_Precio_Siguientes, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(Oferta4_Cada_x_Uds, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        T.Add(Oferta4_Precio, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        ' Offer 5 has four tiers. Each tier is four calls in the order from, to, price and
        ' discount, typed Numerico9, Numerico9, Precio and Unidades, so tiers 1 to 4 make 16
        ' registrations.
        T.Add(Oferta5_Desde_x_Uds_1, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        T.Add(Oferta5_Hasta_x_Uds_1, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        T.Add(Oferta5_Precio_1, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(Oferta5_Descuento_1, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.Add(Oferta5_Desde_x_Uds_2, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        T.Add(Oferta5_Hasta_x_Uds_2, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        T.Add(Oferta5_Precio_2, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(Oferta5_Descuento_2, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.Add(Oferta5_Desde_x_Uds_3, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        T.Add(Oferta5_Hasta_x_Uds_3, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        T.Add(Oferta5_Precio_3, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(Oferta5_Descuento_3, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        T.Add(Oferta5_Desde_x_Uds_4, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        T.Add(Oferta5_Hasta_x_Uds_4, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        T.Add(Oferta5_Precio_4, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(Oferta5_Descuento_4, CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        ' Offer 6 has an active check, then the same count, gift-units, gift PLU and description
        ' fields as Offer 2, but no gift department field.
        T.Add(Oferta6_Activa, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Oferta6_Cada_x_Uds, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        T.Add(Oferta6_x_Uds_Regalo, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        T.Add(Oferta6_Plu_Regalo, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        T.Add(Oferta6_Descrip_Regalo, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' Restaurant and fast-food modes get the Jalsavelnda profiles and the allergy grid.
        ' Descripcion_Ampliada appears in both branches, so it is registered exactly once in every
        ' mode.
        If FeatureFlags.IsRestaurantMode() OrElse FeatureFlags.IsFastFoodMode() Then
            ' The two profile fields here are Texto, and they are added only when restaurant or
            ' fast-food mode is on.
            T.Add(PerfilComentarios_Jalsavelnda, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.Add(PerfilSuplementos_Jalsavelnda, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.Add(Descripcion_Ampliada, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            ' The allergy flag is registered just before the allergy grid. Both are in the same
            ' branch, so neither is registered in other modes.
            T.Add(Articulo_Con_Alergias, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.AddGrid(CodAlergias, CapaUtil.zModTipos.TipoRes.Grid, Nothing)
            T.AddGridR(CodAlergias, "Codigo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            T.AddGridR(CodAlergias, "Linea", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            ' Cod_Alergia gets the allergy search, and the Descripcion column after it is
            ' registered as the lookup target.
            T.AddGridR(CodAlergias, "Cod_Alergia", CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda, Nothing, Restriccion_Codigos_CE_AlergiasBtn)
            T.AddGridR(CodAlergias, "Descripcion", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        Else
            ' This call is the same as the one in the mode branch. In that branch,
            ' Descripcion_Ampliada follows the two profile fields. Here it follows Offer 6's
            ' description directly.
            T.Add(Descripcion_Ampliada, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        End If
        ' Same condition as the block above, checked again. The SyleNex fields and the
        ' supplement-profile grid exist only in those modes.
        If FeatureFlags.IsRestaurantMode() OrElse FeatureFlags.IsFastFoodMode() Then
            ' These profile and forced-comment fields and Descripcion_Adicional are Texto. Like
            ' everything in this block, they are skipped outside restaurant and fast-food modes.
            T.Add(PerfilComentarios_SyleNex, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.Add(ForzarComentarioLibre_SyleNex, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.Add(Descripcion_Adicional, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.AddGrid(CodPerfilSuplementos, CapaUtil.zModTipos.TipoRes.Grid, Nothing)
            T.AddGridR(CodPerfilSuplementos, "Codigo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            T.AddGridR(CodPerfilSuplementos, "Linea", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            ' Codigo_PerfilSuplementos gets the supplement-profile search, and the Descripcion
            ' column after it is the lookup target.
            T.AddGridR(CodPerfilSuplementos, "Codigo_PerfilSuplementos", CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda, Nothing, Restriccion_Codigos_PerfilSuplementosBtn)
            T.AddGridR(CodPerfilSuplementos, "Descripcion", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
            T.Add(RutaGrafico_SyleNexTellaNoLabelAsociado, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        End If
        ' The web, outlet and keyword fields are outside every mode check, so they are registered
        ' in all modes.
        T.Add(Articulo_Web, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(ArticuloDestacable_Web, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Producto_Outlet, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(KeyWords, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' The size/colour (TyC) section exists only in textile mode. The three definition grids
        ' share one layout, with Codigo, NumD, IdLinea and Posicion_Visual as Texto_Codigos and
        ' only Descripcion as Texto.
        If FeatureFlags.IsTextileMode() Then
            ' The textile header fields are Texto, and this group includes the flag for applying
            ' the article's discounts to TyC.
            T.Add(Articulo_TyC, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.Add(Modelo, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.Add(Aplicar_Precio_PorTyc, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.Add(AplicarDtosDelArticuloEn_Tyc, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.Add(Temporada, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            ' Each of the three definitions makes seven calls: an activate check, a name, the
            ' grid, then five columns. Definitions 1 to 3 therefore make 21 registrations.
            T.Add(Activar_DefinicionTyC_1, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.Add(Nombre_DefinicionTyC_1, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.AddGrid(CodDefinicionTyC_1, CapaUtil.zModTipos.TipoRes.Grid, Nothing)
            T.AddGridR(CodDefinicionTyC_1, "Codigo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            T.AddGridR(CodDefinicionTyC_1, "NumD", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            T.AddGridR(CodDefinicionTyC_1, "IdLinea", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            T.AddGridR(CodDefinicionTyC_1, "Posicion_Visual", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            T.AddGridR(CodDefinicionTyC_1, "Descripcion", CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.Add(Activar_DefinicionTyC_2, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.Add(Nombre_DefinicionTyC_2, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.AddGrid(CodDefinicionTyC_2, CapaUtil.zModTipos.TipoRes.Grid, Nothing)
            T.AddGridR(CodDefinicionTyC_2, "Codigo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            T.AddGridR(CodDefinicionTyC_2, "NumD", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            T.AddGridR(CodDefinicionTyC_2, "IdLinea", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            T.AddGridR(CodDefinicionTyC_2, "Posicion_Visual", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            T.AddGridR(CodDefinicionTyC_2, "Descripcion", CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.Add(Activar_DefinicionTyC_3, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.Add(Nombre_DefinicionTyC_3, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.AddGrid(CodDefinicionTyC_3, CapaUtil.zModTipos.TipoRes.Grid, Nothing)
            T.AddGridR(CodDefinicionTyC_3, "Codigo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            T.AddGridR(CodDefinicionTyC_3, "NumD", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            T.AddGridR(CodDefinicionTyC_3, "IdLinea", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            T.AddGridR(CodDefinicionTyC_3, "Posicion_Visual", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            T.AddGridR(CodDefinicionTyC_3, "Descripcion", CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            ' Declared here because only the combinations grid uses it. With
            ' GridPermitirNuevasLineas = False the user cannot add rows to CodCombinacionesTyC,
            ' and D1 to D3 are also non-editable.
            Dim Restriccion_Grid_SinNuevasLineas As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Grid)
            Restriccion_Grid_SinNuevasLineas.GridPermitirNuevasLineas = False
            ' This is the only AddGrid call in the method that passes a restriction as its third
            ' argument. All other grids pass Nothing there.
            T.AddGrid(CodCombinacionesTyC, CapaUtil.zModTipos.TipoRes.Grid, Restriccion_Grid_SinNuevasLineas)
            ' The combinations grid is keyed by Articulo rather than Codigo, and it has no Linea
            ' column.
            T.AddGridR(CodCombinacionesTyC, "Articulo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            T.AddGridR(CodCombinacionesTyC, "D1", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
            T.AddGridR(CodCombinacionesTyC, "D2", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
            T.AddGridR(CodCombinacionesTyC, "D3", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
            ' The prices repeat the header split: PVP1 is Precio, and PVP2 to PVP5 share
            ' RestriccionPVP_TyC, which only this grid receives.
            T.AddGridR(CodCombinacionesTyC, "PVP1", CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
            T.AddGridR(CodCombinacionesTyC, "PVP2", CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_TyC)
            T.AddGridR(CodCombinacionesTyC, "PVP3", CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_TyC)
            T.AddGridR(CodCombinacionesTyC, "PVP4", CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_TyC)
            T.AddGridR(CodCombinacionesTyC, "PVP5", CapaUtil.zModTipos.TipoRes.Texto, Nothing, RestriccionPVP_TyC)
            ' The three PReb and DtoReb pairs use the same Precio and Unidades types as the header
            ' sale prices and discounts. Both sets are registered only in textile mode.
            T.AddGridR(CodCombinacionesTyC, "PReb1", CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
            T.AddGridR(CodCombinacionesTyC, "DtoReb1", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
            T.AddGridR(CodCombinacionesTyC, "PReb2", CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
            T.AddGridR(CodCombinacionesTyC, "DtoReb2", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
            T.AddGridR(CodCombinacionesTyC, "PReb3", CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
            T.AddGridR(CodCombinacionesTyC, "DtoReb3", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
            ' CodigoAlternativo is Texto. CodigoAlternativoRENVEREL takes Ninguna, like the key
            ' columns.
            T.AddGridR(CodCombinacionesTyC, "CodigoAlternativo", CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
            T.AddGridR(CodCombinacionesTyC, "CodigoAlternativoRENVEREL", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        End If
        ' The manual-cost check and value are registered after the textile block in every mode.
        ' Coste_Manual is Texto, not Precio.
        T.Add(Activar_Coste_Manual_En_Ventas, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Coste_Manual, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' The cost-type selector passes 0. It is the only call in the method that uses that value
        ' as the third argument.
        T.Add(Tipo_CosteUltraOptionSet, CapaUtil.zModTipos.TipoRes.Texto, 0, Nothing)
        ' The five additional-info editors are plain Texto with no restriction.
        T.Add(Info_Adicional_1UltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Info_Adicional_2UltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Info_Adicional_3UltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Info_Adicional_4UltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Info_Adicional_5UltraTextEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Acumula_PuntosUltraCheckEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        ' The points fields and the amount field between them follow the pattern described above.
        ' The two check editors in this group stay plain Texto.
        T.Add(Puntos_RegalarUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Restriccion_Puntos)
        T.Add(Importe_Regalar_Y_PuntosUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        T.Add(Puntos_Regalar_Y_PuntosUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Restriccion_Puntos)
        T.Add(Canjeable_PuntosUltraCheckEditor, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Puntos_CanjeUltraMaskedEdit, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Restriccion_Puntos)
        ' The purchase and sales accounts are the last two registrations. Any control added after
        ' them would be the last one passed to T in this method.
        T.Add(Cuenta_PGC_Compras, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
        T.Add(Cuenta_PGC_Ventas, CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)
    End Sub
End Class
