' Sets up the article form's controls: it links each code field to its lookup helpers, captions
' and sizes the data grids, sets decimal formats and centres the UPC calculation labels. Most code
' fields get up to three helpers that share one link control: a search helper given a table, a
' column list and sometimes a WHERE filter; a maintenance helper given a form type; and a label
' helper given a read table, a key column and a display column. Which grid bands are touched
' depends on Articulo.BAND_TIPOS and the FeatureFlags AUTOSERVICIO checks. Grid columns are
' reached by key, so every key used must already exist in its band unless the code adds it first.
Partial Public Class ArticleForm3
    Inherits CapaUtil.zFormBase
    Implements IArticleOfferFormTranslatable

    ''' <summary>
    ''' Works almost entirely by assignment. The stock and product grids are gated by
    ''' Articulo.BAND_TIPOS and AUTOSERVICIO_ES_ARTICULOS, and tariffs by
    ''' AUTOSERVICIO_ES_CON_BONOS_TARIFAS. The allergy and size grids, the lookup wiring, the label
    ''' layout and the decimal formats are set on every call.
    ''' </summary>
    Private Sub ConfigureControls()
        ' The two IVA-regime labels share one DisplayFlags setting and the two
        ' remove-configuration buttons share another, so each pair is always shown or hidden
        ' together.
        LblRegimenIVA_Forzado.Visible = DisplayFlags.RegimenIVA_Visualizar_Etiqueta
        Bt_QuitarConfiguracion.Visible = DisplayFlags.RegimenIVA_Visualizar_Boton_Formas_Operar
        LblRegimenIVA_ForzadoDos.Visible = DisplayFlags.RegimenIVA_Visualizar_Etiqueta
        Bt_QuitarConfiguracionDos.Visible = DisplayFlags.RegimenIVA_Visualizar_Boton_Formas_Operar
        ' RecolocarControl runs after the Visible assignments above, so each button already has
        ' its final visibility for this call when it is passed in.
        DisplayFlags.RecolocarControl(Bt_QuitarConfiguracion)
        DisplayFlags.RecolocarControl(Bt_QuitarConfiguracionDos)

        ' Temporada is the link control for TemporadaBuscar, MtoTemporadas and
        ' Temporada_CodigoBuscarLabelEdit below, so all three work with an upper-cased season
        ' code. Lower-case letters are converted as they are typed.
        Me.Temporada.CharacterCasing = CharacterCasing.Upper

        ' Main article search: it writes into txtCodigo and reads Articulos. The
        ' AUTOSERVICIO_ES_ARTICULOS flag adds Modelo and Temporada to the column list, giving six
        ' columns instead of four.
        Me.CodigoBuscar.Cfg01_ControlEnlace = Me.txtCodigo
        Me.CodigoBuscar.Cfg02_TablaSQL = "Articulos"
        If FeatureFlags.AUTOSERVICIO_ES_ARTICULOS() Then
            Me.CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada,Cod_Depto_Venta,Modelo,Temporada"
        Else
            Me.CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada,Cod_Depto_Venta"
        End If
        ' Compares Articulo_Inactivo with the literal text 'False'. Art2Buscar to Art9Buscar
        ' repeat the same filter string, so change them together if it changes.
        Me.CodigoBuscar.Cfg04_WhereSQL = "Articulo_Inactivo='False'"

        ' Search helpers follow one pattern: Cfg01 is the field that receives the chosen code,
        ' Cfg02 the table and Cfg03 a comma-separated column list. The family and subfamily
        ' searches list only Codigo and Descripcion.
        Me.Familia.Cfg01_ControlEnlace = Me.Codigo_Familia
        Me.Familia.Cfg02_TablaSQL = "Familias"
        Me.Familia.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        Me.SubfamBuscar.Cfg01_ControlEnlace = Me.Codigo_SubFamilia
        Me.SubfamBuscar.Cfg02_TablaSQL = "SubFamilias"
        Me.SubfamBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        ' Four separate IVA fields are each linked to the Iva table with Codigo, Iva and Recargo:
        ' IvaC and Codigo_IVA_Compra here, IvaV and Codigo_IVA_Venta further down. Each field has
        ' its own helpers, so changing one IVA field does not carry over to the others.
        Me.IVACBuscar.Cfg01_ControlEnlace = Me.IvaC
        Me.IVACBuscar.Cfg02_TablaSQL = "Iva"
        Me.IVACBuscar.Cfg03_ColumnasSQL = "Codigo,Iva,Recargo"
        Me.IvaCompraBuscar.Cfg01_ControlEnlace = Me.Codigo_IVA_Compra
        Me.IvaCompraBuscar.Cfg02_TablaSQL = "Iva"
        Me.IvaCompraBuscar.Cfg03_ColumnasSQL = "Codigo,Iva,Recargo"
        Me.TemporadaBuscar.Cfg01_ControlEnlace = Me.Temporada
        Me.TemporadaBuscar.Cfg02_TablaSQL = "Temporadas"
        Me.TemporadaBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        ' The bono and treatment maintenance and label helpers further down point at the same
        ' CodigoAsocBono and CodigoAsocTratamiento fields. Renaming one of these link controls
        ' means updating all three helpers.
        Me.BuscarAsocBono.Cfg01_ControlEnlace = Me.CodigoAsocBono
        Me.BuscarAsocBono.Cfg02_TablaSQL = "Bonos_Cabecera"
        Me.BuscarAsocBono.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        Me.BuscarAsocTratamiento.Cfg01_ControlEnlace = Me.CodigoAsocTratamiento
        Me.BuscarAsocTratamiento.Cfg02_TablaSQL = "Tratamientos"
        Me.BuscarAsocTratamiento.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' The usual-supplier search lists Codigo, Nombre and Poblacion. Its label helper further
        ' down displays Nombre, which matches this list.
        Me.ZoomBuscar.Cfg01_ControlEnlace = Me.Codigo_Proveedor_Habitual
        Me.ZoomBuscar.Cfg02_TablaSQL = "Proveedores"
        Me.ZoomBuscar.Cfg03_ColumnasSQL = "Codigo,Nombre,Poblacion"
        Me.IVAVBuscar.Cfg01_ControlEnlace = Me.IvaV
        Me.IVAVBuscar.Cfg02_TablaSQL = "Iva"
        Me.IVAVBuscar.Cfg03_ColumnasSQL = "Codigo,Iva,Recargo"
        ' Eight lookups, Art2Buscar to Art9Buscar, feed PLU_Descontar_Proporcion_2 to _9
        ' one-to-one. Each uses the same three-column article list and the same inactive filter.
        Me.Art2Buscar.Cfg01_ControlEnlace = Me.PLU_Descontar_Proporcion_2UltraMaskedEdit
        Me.Art2Buscar.Cfg02_TablaSQL = "Articulos"
        Me.Art2Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada"
        Me.Art2Buscar.Cfg04_WhereSQL = "Articulo_Inactivo='False'"
        Me.Art3Buscar.Cfg01_ControlEnlace = Me.PLU_Descontar_Proporcion_3UltraMaskedEdit
        Me.Art3Buscar.Cfg02_TablaSQL = "Articulos"
        Me.Art3Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada"
        Me.Art3Buscar.Cfg04_WhereSQL = "Articulo_Inactivo='False'"
        Me.Art4Buscar.Cfg01_ControlEnlace = Me.PLU_Descontar_Proporcion_4UltraMaskedEdit
        Me.Art4Buscar.Cfg02_TablaSQL = "Articulos"
        Me.Art4Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada"
        Me.Art4Buscar.Cfg04_WhereSQL = "Articulo_Inactivo='False'"
        Me.Art5Buscar.Cfg01_ControlEnlace = Me.PLU_Descontar_Proporcion_5UltraMaskedEdit
        Me.Art5Buscar.Cfg02_TablaSQL = "Articulos"
        Me.Art5Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada"
        Me.Art5Buscar.Cfg04_WhereSQL = "Articulo_Inactivo='False'"
        Me.Art6Buscar.Cfg01_ControlEnlace = Me.PLU_Descontar_Proporcion_6UltraMaskedEdit
        Me.Art6Buscar.Cfg02_TablaSQL = "Articulos"
        Me.Art6Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada"
        Me.Art6Buscar.Cfg04_WhereSQL = "Articulo_Inactivo='False'"
        Me.Art7Buscar.Cfg01_ControlEnlace = Me.PLU_Descontar_Proporcion_7UltraMaskedEdit
        Me.Art7Buscar.Cfg02_TablaSQL = "Articulos"
        Me.Art7Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada"
        Me.Art7Buscar.Cfg04_WhereSQL = "Articulo_Inactivo='False'"
        Me.Art8Buscar.Cfg01_ControlEnlace = Me.PLU_Descontar_Proporcion_8UltraMaskedEdit
        Me.Art8Buscar.Cfg02_TablaSQL = "Articulos"
        Me.Art8Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada"
        Me.Art8Buscar.Cfg04_WhereSQL = "Articulo_Inactivo='False'"
        Me.Art9Buscar.Cfg01_ControlEnlace = Me.PLU_Descontar_Proporcion_9UltraMaskedEdit
        Me.Art9Buscar.Cfg02_TablaSQL = "Articulos"
        Me.Art9Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada"
        Me.Art9Buscar.Cfg04_WhereSQL = "Articulo_Inactivo='False'"
        ' Sales-department search with the abbreviated description as a third column. The other
        ' department fields (Cod_Depto_InOut, SDO_Depar_Aplicar, Oferta2_Dep_Regalo and the
        ' MaxiPantalla line department) get their own helpers further down, with either two or
        ' three columns.
        Me.DeptoBuscar.Cfg01_ControlEnlace = Me.Cod_Depto_Venta
        Me.DeptoBuscar.Cfg02_TablaSQL = "Departamentos"
        Me.DeptoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada"
        ' Menus, packs and supplement profiles are searched in DefinicionMenu, DefinicionPacks and
        ' Perfil_Suplementos_Cabecera. The _CAF variants below read the same tables but are linked
        ' to separate fields, so the form keeps two independent pack codes and two
        ' supplement-profile codes.
        Me.BuscarRestaurantes.Cfg01_ControlEnlace = Me.CodigoRestaurante
        Me.BuscarRestaurantes.Cfg02_TablaSQL = "DefinicionMenu"
        Me.BuscarRestaurantes.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        Me.BuscarAsocPack.Cfg01_ControlEnlace = Me.CodigoAsocPack
        Me.BuscarAsocPack.Cfg02_TablaSQL = "DefinicionPacks"
        Me.BuscarAsocPack.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        Me.BuscarAsocPerfilSuplementos.Cfg01_ControlEnlace = Me.CodigoAsocPerfilSuplementos
        Me.BuscarAsocPerfilSuplementos.Cfg02_TablaSQL = "Perfil_Suplementos_Cabecera"
        Me.BuscarAsocPerfilSuplementos.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        ' PerfilSuplementos_Jalsavelnda, PackToBuscarPA_CAF and FastFoodToBuscarFF_CAF are the
        ' link controls of the _CAF group. Each also gets a maintenance helper and a label helper
        ' below, and all helpers of one field must name the same control.
        Me.BuscarPerfilSuplementos_CAF.Cfg01_ControlEnlace = Me.PerfilSuplementos_Jalsavelnda
        Me.BuscarPerfilSuplementos_CAF.Cfg02_TablaSQL = "Perfil_Suplementos_Cabecera"
        Me.BuscarPerfilSuplementos_CAF.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        Me.BuscarPack_CAF.Cfg01_ControlEnlace = Me.PackToBuscarPA_CAF
        Me.BuscarPack_CAF.Cfg02_TablaSQL = "DefinicionPacks"
        Me.BuscarPack_CAF.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        Me.BuscarFastFood_CAF.Cfg01_ControlEnlace = Me.FastFoodToBuscarFF_CAF
        Me.BuscarFastFood_CAF.Cfg02_TablaSQL = "DefinicionFastFood"
        Me.BuscarFastFood_CAF.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        Me.BuscarSugerencia.Cfg01_ControlEnlace = Me.CodigoAsocSugerencias
        Me.BuscarSugerencia.Cfg02_TablaSQL = "Sugerencias"
        Me.BuscarSugerencia.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        ' Brand, wardrobe configuration and article type each get a search here, a maintenance
        ' helper a few lines down and a label helper after that. They are linked through
        ' Codigo_Marca, Codigo_ConfigGuardarropa and Codigo_TipoArticulo respectively.
        Me.MarcaBuscar.Cfg01_ControlEnlace = Me.Codigo_Marca
        Me.MarcaBuscar.Cfg02_TablaSQL = "Marcas"
        Me.MarcaBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        Me.ConfigGuardarropaBuscar.Cfg01_ControlEnlace = Me.Codigo_ConfigGuardarropa
        Me.ConfigGuardarropaBuscar.Cfg02_TablaSQL = "ConfigGuardarropa"
        Me.ConfigGuardarropaBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        Me.TipoArticuloBuscar.Cfg01_ControlEnlace = Me.Codigo_TipoArticulo
        Me.TipoArticuloBuscar.Cfg02_TablaSQL = "Tipos_Articulos"
        Me.TipoArticuloBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        Me.IvaVentaBuscar.Cfg01_ControlEnlace = Me.Codigo_IVA_Venta
        Me.IvaVentaBuscar.Cfg02_TablaSQL = "Iva"
        Me.IvaVentaBuscar.Cfg03_ColumnasSQL = "Codigo,Iva,Recargo"
        ' Maintenance helpers are given a form type through GetType, not a form object. Each is
        ' paired with the same link control as the matching search.
        Me.MtoMarca.Cfg01_ControlEnlace = Me.Codigo_Marca
        Me.MtoMarca.Cfg02_FormMto = GetType(MarcasForm)
        Me.MtoTemporadas.Cfg01_ControlEnlace = Me.Temporada
        Me.MtoTemporadas.Cfg02_FormMto = GetType(SeasonsForm)
        Me.MtoConfigGuardarropa.Cfg01_ControlEnlace = Me.Codigo_ConfigGuardarropa
        Me.MtoConfigGuardarropa.Cfg02_FormMto = GetType(ConfigWardrobeForm)
        Me.MtoTipoArticulo.Cfg01_ControlEnlace = Me.Codigo_TipoArticulo
        Me.MtoTipoArticulo.Cfg02_FormMto = GetType(ArticleTypesForm)
        Me.MtoIVAV.Cfg01_ControlEnlace = Me.Codigo_IVA_Venta
        Me.MtoIVAV.Cfg02_FormMto = GetType(IvaForm)
        ' Label helpers use a different property set: cfg02_TablaLectura names the table,
        ' cfg03_ColumnaLectura the key column and cfg04_ColumnaMostrar the column to display. For
        ' Codigo_Marca that means reading Marcas by Codigo and showing Descripcion.
        Me.Marca_CodigoBuscarLabelEdit.Cfg01_ControlEnlace = Me.Codigo_Marca
        Me.Marca_CodigoBuscarLabelEdit.cfg02_TablaLectura = "Marcas"
        Me.Marca_CodigoBuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.Marca_CodigoBuscarLabelEdit.cfg04_ColumnaMostrar = "Descripcion"
        Me.Temporada_CodigoBuscarLabelEdit.Cfg01_ControlEnlace = Me.Temporada
        Me.Temporada_CodigoBuscarLabelEdit.cfg02_TablaLectura = "Temporadas"
        Me.Temporada_CodigoBuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.Temporada_CodigoBuscarLabelEdit.cfg04_ColumnaMostrar = "Descripcion"
        Me.AsocBono_CodigoBuscarLabelEdit.Cfg01_ControlEnlace = Me.CodigoAsocBono
        Me.AsocBono_CodigoBuscarLabelEdit.cfg02_TablaLectura = "Bonos_Cabecera"
        Me.AsocBono_CodigoBuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.AsocBono_CodigoBuscarLabelEdit.cfg04_ColumnaMostrar = "Descripcion"
        Me.AsocTratamiento_CodigoBuscarLabelEdit.Cfg01_ControlEnlace = Me.CodigoAsocTratamiento
        Me.AsocTratamiento_CodigoBuscarLabelEdit.cfg02_TablaLectura = "Tratamientos"
        Me.AsocTratamiento_CodigoBuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.AsocTratamiento_CodigoBuscarLabelEdit.cfg04_ColumnaMostrar = "Descripcion"
        Me.ConfigGuardarropa_CodigoBuscarLabelEdit.Cfg01_ControlEnlace = Me.Codigo_ConfigGuardarropa
        Me.ConfigGuardarropa_CodigoBuscarLabelEdit.cfg02_TablaLectura = "ConfigGuardarropa"
        Me.ConfigGuardarropa_CodigoBuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.ConfigGuardarropa_CodigoBuscarLabelEdit.cfg04_ColumnaMostrar = "Descripcion"
        Me.TipoArticulo_CodigoBuscarLabelEdit.Cfg01_ControlEnlace = Me.Codigo_TipoArticulo
        Me.TipoArticulo_CodigoBuscarLabelEdit.cfg02_TablaLectura = "Tipos_Articulos"
        Me.TipoArticulo_CodigoBuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.TipoArticulo_CodigoBuscarLabelEdit.cfg04_ColumnaMostrar = "Descripcion"
        ' The IVA labels show the Iva column rather than Descripcion, which matches the
        ' Codigo,Iva,Recargo list of the IVA searches. The purchase IVA label below is set the
        ' same way.
        Me.IvaVenta_CodigoBuscarLabelEdit.Cfg01_ControlEnlace = Me.Codigo_IVA_Venta
        Me.IvaVenta_CodigoBuscarLabelEdit.cfg02_TablaLectura = "Iva"
        Me.IvaVenta_CodigoBuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.IvaVenta_CodigoBuscarLabelEdit.cfg04_ColumnaMostrar = "Iva"

        Me.IvaCompra_CodigoBuscarLabelEdit.Cfg01_ControlEnlace = Me.Codigo_IVA_Compra
        Me.IvaCompra_CodigoBuscarLabelEdit.cfg02_TablaLectura = "Iva"
        Me.IvaCompra_CodigoBuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.IvaCompra_CodigoBuscarLabelEdit.cfg04_ColumnaMostrar = "Iva"

        ' Comment profiles use the full trio on CodigoPerfilComentarios: a search on
        ' PerfilesDeComentarios, maintenance through CommentProfilesForm and a label that shows
        ' Descripcion.
        Me.ComentariosBuscar.Cfg01_ControlEnlace = Me.CodigoPerfilComentarios
        Me.ComentariosBuscar.Cfg02_TablaSQL = "PerfilesDeComentarios"
        Me.ComentariosBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        Me.MtoPerfilComentarios.Cfg01_ControlEnlace = Me.CodigoPerfilComentarios
        Me.MtoPerfilComentarios.Cfg02_FormMto = GetType(CommentProfilesForm)
        Me.ComentariosBuscarLabelEdit.Cfg01_ControlEnlace = Me.CodigoPerfilComentarios
        Me.ComentariosBuscarLabelEdit.cfg02_TablaLectura = "PerfilesDeComentarios"
        Me.ComentariosBuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.ComentariosBuscarLabelEdit.cfg04_ColumnaMostrar = "Descripcion"
        ' Despite the LabelEdit name, these two are configured as lookups through TablaSQL and
        ' ColumnasSQL. The description labels for the same two fields are the
        ' CodigoBuscarLabelEdit pair further down. The CAF and SyleNex settings are
        ' interleaved, so edit both lines of each pair together.
        Me.PerfilComentarios_CAF_BuscarLabelEdit.Cfg01_ControlEnlace = Me.PerfilComentarios_Jalsavelnda
        Me.PerfilComentarios_SyleNex_BuscarLabelEdit.Cfg01_ControlEnlace = Me.PerfilComentarios_SyleNex
        Me.PerfilComentarios_CAF_BuscarLabelEdit.Cfg02_TablaSQL = "PerfilesDeComentarios"
        Me.PerfilComentarios_SyleNex_BuscarLabelEdit.Cfg02_TablaSQL = "PerfilesDeComentarios"
        Me.PerfilComentarios_CAF_BuscarLabelEdit.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        Me.PerfilComentarios_SyleNex_BuscarLabelEdit.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        ' Both maintenance labels open the same CommentProfilesForm type; only the link control
        ' differs, so the CAF and SyleNex profile fields stay bound separately.
        Me.PerfilComentarios_CAF_MtoLabel.Cfg01_ControlEnlace = Me.PerfilComentarios_Jalsavelnda
        Me.PerfilComentarios_SyleNex_MtoLabel.Cfg01_ControlEnlace = Me.PerfilComentarios_SyleNex
        Me.PerfilComentarios_CAF_MtoLabel.Cfg02_FormMto = GetType(CommentProfilesForm)
        Me.PerfilComentarios_SyleNex_MtoLabel.Cfg02_FormMto = GetType(CommentProfilesForm)
        ' Each label uses the same table as its lookup above, so the chosen code and the displayed
        ' description come from one PerfilesDeComentarios table. Change both if the table changes.
        Me.PerfilComentarios_CAF_CodigoBuscarLabelEdit.Cfg01_ControlEnlace = Me.PerfilComentarios_Jalsavelnda
        Me.PerfilComentarios_CAF_CodigoBuscarLabelEdit.cfg02_TablaLectura = "PerfilesDeComentarios"
        Me.PerfilComentarios_CAF_CodigoBuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.PerfilComentarios_CAF_CodigoBuscarLabelEdit.cfg04_ColumnaMostrar = "Descripcion"
        Me.PerfilComentarios_SyleNex_CodigoBuscarLabelEdit.Cfg01_ControlEnlace = Me.PerfilComentarios_SyleNex
        Me.PerfilComentarios_SyleNex_CodigoBuscarLabelEdit.cfg02_TablaLectura = "PerfilesDeComentarios"
        Me.PerfilComentarios_SyleNex_CodigoBuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.PerfilComentarios_SyleNex_CodigoBuscarLabelEdit.cfg04_ColumnaMostrar = "Descripcion"
        ' Several helpers named Buscar from here on (family, subfamily, IvaC, IvaV, usual
        ' supplier, department, supplement profile) are set up as maintenance helpers with
        ' Cfg02_FormMto, not as searches. Go by the properties set, not by the name.
        Me.BuscarFamilia.Cfg01_ControlEnlace = Me.Codigo_Familia
        Me.BuscarFamilia.Cfg02_FormMto = GetType(FamiliasForm)
        Me.MtoAsocBono.Cfg01_ControlEnlace = Me.CodigoAsocBono
        Me.MtoAsocBono.Cfg02_FormMto = GetType(BonosForm)
        Me.MtoAsocTratamiento.Cfg01_ControlEnlace = Me.CodigoAsocTratamiento
        Me.MtoAsocTratamiento.Cfg02_FormMto = GetType(TratamientosForm)
        Me.BuscarSubFamilia.Cfg01_ControlEnlace = Me.Codigo_SubFamilia
        Me.BuscarSubFamilia.Cfg02_FormMto = GetType(SubFamiliasForm)
        ' IvaForm serves as the maintenance form for all four IVA fields: IvaC, IvaV,
        ' Codigo_IVA_Compra and Codigo_IVA_Venta.
        Me.BuscarIVAC.Cfg01_ControlEnlace = Me.IvaC
        Me.BuscarIVAC.Cfg02_FormMto = GetType(IvaForm)
        Me.BuscarIVAV.Cfg01_ControlEnlace = Me.IvaV
        Me.BuscarIVAV.Cfg02_FormMto = GetType(IvaForm)
        Me.MtoIvaCompra.Cfg01_ControlEnlace = Me.Codigo_IVA_Compra
        Me.MtoIvaCompra.Cfg02_FormMto = GetType(IvaForm)
        Me.BuscarProvHabitual.Cfg01_ControlEnlace = Me.Codigo_Proveedor_Habitual
        Me.BuscarProvHabitual.Cfg02_FormMto = GetType(ProveedoresForm)
        Me.BuscarDepartamento.Cfg01_ControlEnlace = Me.Cod_Depto_Venta
        Me.BuscarDepartamento.Cfg02_FormMto = GetType(DepartmentEditorForm)
        ' BuscarDpto_OFS_ScanGo shares its link control SDO_Depar_Aplicar with
        ' BuscarDpto_SDO_Aplicar, which is set near the end of the method.
        Me.BuscarDpto_OFS_ScanGo.Cfg01_ControlEnlace = Me.SDO_Depar_Aplicar
        Me.BuscarDpto_OFS_ScanGo.Cfg02_FormMto = GetType(DepartmentEditorForm)
        ' The pack and supplement-profile maintenance helpers come in plain and _CAF pairs that
        ' differ only in link control. PackDefinitionForm and SupplementProfileForm are each used
        ' twice.
        Me.MtoRestaurantes.Cfg01_ControlEnlace = Me.CodigoRestaurante
        Me.MtoRestaurantes.Cfg02_FormMto = GetType(MenuDefinitionForm)
        Me.PackMto.Cfg01_ControlEnlace = Me.CodigoAsocPack
        Me.PackMto.Cfg02_FormMto = GetType(PackDefinitionForm)
        Me.MtoPack_CAF.Cfg01_ControlEnlace = Me.PackToBuscarPA_CAF
        Me.MtoPack_CAF.Cfg02_FormMto = GetType(PackDefinitionForm)
        Me.BuscarPerfilSuplementos.Cfg01_ControlEnlace = Me.CodigoAsocPerfilSuplementos
        Me.BuscarPerfilSuplementos.Cfg02_FormMto = GetType(SupplementProfileForm)
        Me.MtoPerfilSuplementos_CAF.Cfg01_ControlEnlace = Me.PerfilSuplementos_Jalsavelnda
        Me.MtoPerfilSuplementos_CAF.Cfg02_FormMto = GetType(SupplementProfileForm)
        Me.FastFoodMto.Cfg01_ControlEnlace = Me.FastFoodToBuscarFF_CAF
        Me.FastFoodMto.Cfg02_FormMto = GetType(FastFoodsForm)
        Me.MtoSugerencia.Cfg01_ControlEnlace = Me.CodigoAsocSugerencias
        Me.MtoSugerencia.Cfg02_FormMto = GetType(SuggestionsForm)
        ' The family and subfamily labels show Descripcion from Familias and SubFamilias, keyed on
        ' Codigo. They pair with the Familia and SubfamBuscar searches at the top.
        Me.FamiliaCodigoBuscarLabelEdit.Cfg01_ControlEnlace = Me.Codigo_Familia
        Me.FamiliaCodigoBuscarLabelEdit.cfg02_TablaLectura = "Familias"
        Me.FamiliaCodigoBuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.FamiliaCodigoBuscarLabelEdit.cfg04_ColumnaMostrar = "Descripcion"
        Me.SubfamiliaCodigoBuscarLabelEdit.Cfg01_ControlEnlace = Me.Codigo_SubFamilia
        Me.SubfamiliaCodigoBuscarLabelEdit.cfg02_TablaLectura = "SubFamilias"
        Me.SubfamiliaCodigoBuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.SubfamiliaCodigoBuscarLabelEdit.cfg04_ColumnaMostrar = "Descripcion"
        Me.IVAC_CodigoBuscarLabelEdit.Cfg01_ControlEnlace = Me.IvaC
        Me.IVAC_CodigoBuscarLabelEdit.cfg02_TablaLectura = "Iva"
        Me.IVAC_CodigoBuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.IVAC_CodigoBuscarLabelEdit.cfg04_ColumnaMostrar = "Iva"
        ' The usual-supplier label displays Nombre, the column ZoomBuscar lists right after
        ' Codigo.
        Me.ProveedorHabitualCodigoBuscarLabelEdit.Cfg01_ControlEnlace = Me.Codigo_Proveedor_Habitual
        Me.ProveedorHabitualCodigoBuscarLabelEdit.cfg02_TablaLectura = "Proveedores"
        Me.ProveedorHabitualCodigoBuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.ProveedorHabitualCodigoBuscarLabelEdit.cfg04_ColumnaMostrar = "Nombre"
        Me.IVAV_CodigoBuscarLabelEdit.Cfg01_ControlEnlace = Me.IvaV
        Me.IVAV_CodigoBuscarLabelEdit.cfg02_TablaLectura = "Iva"
        Me.IVAV_CodigoBuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.IVAV_CodigoBuscarLabelEdit.cfg04_ColumnaMostrar = "Iva"
        ' CADepartamento, CaMenu and CaSugerencia are set up as labels, with a read table, key
        ' column and display column, even though their names do not end in LabelEdit.
        Me.CADepartamento.Cfg01_ControlEnlace = Me.Cod_Depto_Venta
        Me.CADepartamento.cfg02_TablaLectura = "Departamentos"
        Me.CADepartamento.cfg03_ColumnaLectura = "Codigo"
        Me.CADepartamento.cfg04_ColumnaMostrar = "Descripcion"
        Me.CaMenu.Cfg01_ControlEnlace = Me.CodigoRestaurante
        Me.CaMenu.cfg02_TablaLectura = "DefinicionMenu"
        Me.CaMenu.cfg03_ColumnaLectura = "Codigo"
        Me.CaMenu.cfg04_ColumnaMostrar = "Descripcion"
        ' Pack_BuscarLabelEdit and PerfilSuplementos_BuscarLabelEdit are set up as labels through
        ' cfg02_TablaLectura. The PerfilComentarios _BuscarLabelEdit pair above is set up as
        ' lookups instead, so the properties assigned, not the name, decide the role.
        Me.Pack_BuscarLabelEdit.Cfg01_ControlEnlace = Me.CodigoAsocPack
        Me.Pack_BuscarLabelEdit.cfg02_TablaLectura = "DefinicionPacks"
        Me.Pack_BuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.Pack_BuscarLabelEdit.cfg04_ColumnaMostrar = "Descripcion"
        ' Pack_CodigoBuscarLabelEdit shows the description for the _CAF pack field, while
        ' Pack_BuscarLabelEdit serves CodigoAsocPack. Both read DefinicionPacks.
        Me.Pack_CodigoBuscarLabelEdit.Cfg01_ControlEnlace = Me.PackToBuscarPA_CAF
        Me.Pack_CodigoBuscarLabelEdit.cfg02_TablaLectura = "DefinicionPacks"
        Me.Pack_CodigoBuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.Pack_CodigoBuscarLabelEdit.cfg04_ColumnaMostrar = "Descripcion"
        Me.PerfilSuplementos_BuscarLabelEdit.Cfg01_ControlEnlace = Me.CodigoAsocPerfilSuplementos
        Me.PerfilSuplementos_BuscarLabelEdit.cfg02_TablaLectura = "Perfil_Suplementos_Cabecera"
        Me.PerfilSuplementos_BuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.PerfilSuplementos_BuscarLabelEdit.cfg04_ColumnaMostrar = "Descripcion"
        Me.FastFood_CodigoBuscarLabelEdit.Cfg01_ControlEnlace = Me.FastFoodToBuscarFF_CAF
        Me.FastFood_CodigoBuscarLabelEdit.cfg02_TablaLectura = "DefinicionFastFood"
        Me.FastFood_CodigoBuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.FastFood_CodigoBuscarLabelEdit.cfg04_ColumnaMostrar = "Descripcion"
        Me.CaSugerencia.Cfg01_ControlEnlace = Me.CodigoAsocSugerencias
        Me.CaSugerencia.cfg02_TablaLectura = "Sugerencias"
        Me.CaSugerencia.cfg03_ColumnaLectura = "Codigo"
        Me.CaSugerencia.cfg04_ColumnaMostrar = "Descripcion"
        ' Completes the trio for PerfilSuplementos_Jalsavelnda, begun by
        ' BuscarPerfilSuplementos_CAF and MtoPerfilSuplementos_CAF.
        Me.PerfilSuplementos_CAF_BuscarLabelEdit.Cfg01_ControlEnlace = Me.PerfilSuplementos_Jalsavelnda
        Me.PerfilSuplementos_CAF_BuscarLabelEdit.cfg02_TablaLectura = "Perfil_Suplementos_Cabecera"
        Me.PerfilSuplementos_CAF_BuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.PerfilSuplementos_CAF_BuscarLabelEdit.cfg04_ColumnaMostrar = "Descripcion"

        ' The in/out department field gets search, maintenance and label helpers in turn, all
        ' linked through Cod_Depto_InOut. Its search lists three columns, like DeptoBuscar.
        Me.BuscarDeptoInOut.Cfg01_ControlEnlace = Me.Cod_Depto_InOut
        Me.BuscarDeptoInOut.Cfg02_TablaSQL = "Departamentos"
        Me.BuscarDeptoInOut.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada"

        Me.BuscarDeptoInOutEnlace.Cfg01_ControlEnlace = Me.Cod_Depto_InOut
        Me.BuscarDeptoInOutEnlace.Cfg02_FormMto = GetType(DepartmentEditorForm)

        Me.Lbl_CodigoDepto_InOut_Codigo.Cfg01_ControlEnlace = Me.Cod_Depto_InOut
        Me.Lbl_CodigoDepto_InOut_Codigo.cfg02_TablaLectura = "Departamentos"
        Me.Lbl_CodigoDepto_InOut_Codigo.cfg03_ColumnaLectura = "Codigo"
        Me.Lbl_CodigoDepto_InOut_Codigo.cfg04_ColumnaMostrar = "Descripcion"

        ' The MaxiPantalla configuration uses the same trio on MaxiPantalla_Cfg_VC_CB, with
        ' MaxiPantalla_Cabecera as the table for both the search and the label.
        Me.LblMaxiPantalla_Buscar.Cfg01_ControlEnlace = Me.MaxiPantalla_Cfg_VC_CB
        Me.LblMaxiPantalla_Buscar.Cfg02_TablaSQL = "MaxiPantalla_Cabecera"
        Me.LblMaxiPantalla_Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        Me.LblMaxiPantalla_MTO.Cfg01_ControlEnlace = Me.MaxiPantalla_Cfg_VC_CB
        Me.LblMaxiPantalla_MTO.Cfg02_FormMto = GetType(MaxiPantallaEditorForm)

        Me.LblMaxiPantalla_CodigoBuscarLabelEdit.Cfg01_ControlEnlace = Me.MaxiPantalla_Cfg_VC_CB
        Me.LblMaxiPantalla_CodigoBuscarLabelEdit.cfg02_TablaLectura = "MaxiPantalla_Cabecera"
        Me.LblMaxiPantalla_CodigoBuscarLabelEdit.cfg03_ColumnaLectura = "Codigo"
        Me.LblMaxiPantalla_CodigoBuscarLabelEdit.cfg04_ColumnaMostrar = "Descripcion"

        ' Each band variable below is assigned only inside the flag-gated block that uses it.
        ' BandaBarrasProveedores is reused for both the supplier grid and the stock grid.
        Dim LayoutAlternativos As Infragistics.Win.UltraWinGrid.UltraGridLayout
        Dim BandaBarrasArticulos As Infragistics.Win.UltraWinGrid.UltraGridBand
        Dim BandaBarrasKits As Infragistics.Win.UltraWinGrid.UltraGridBand
        Dim BandaBarrasProveedores As Infragistics.Win.UltraWinGrid.UltraGridBand
        Dim BandaBarrasAlmacenes As Infragistics.Win.UltraWinGrid.UltraGridBand
        Dim BandaBarrasAlternativos As Infragistics.Win.UltraWinGrid.UltraGridBand

        Dim BandaArtTarifas As Infragistics.Win.UltraWinGrid.UltraGridBand

        Dim BandaArtAlergiasPerfilAlergias As Infragistics.Win.UltraWinGrid.UltraGridBand

        Dim BandaArtTamanyosPerfilSuplementos As Infragistics.Win.UltraWinGrid.UltraGridBand

        'tipo de articulo
        If Not Articulo.BAND_TIPOS Then

            ' Everything up to the matching End If is skipped when Articulo.BAND_TIPOS is True:
            ' the alternatives value list, the warehouse and alternatives captions, and, under a
            ' second flag, the product, kit, supplier and stock captions.
            LayoutAlternativos = Me.UltraGrid_ArticulosAlternativos.DisplayLayout
            With LayoutAlternativos
                ' The Tipo column of the alternatives grid holds 1, 2 or 3 and shows the matching
                ' text; with DisplayText a row holding 3 shows Compra/Venta. The list is added
                ' under the key Lista1 and fetched by that key on each following line.
                ' DropDownList limits the choice to these three entries, and the style is applied
                ' only if the band already has Tipo.
                .ValueLists.Add("Lista1")
                .ValueLists("Lista1").ValueListItems.Add(1, "Compra")
                .ValueLists("Lista1").ValueListItems.Add(2, "Venta")
                .ValueLists("Lista1").ValueListItems.Add(3, "Compra/Venta")

                .ValueLists("Lista1").DisplayStyle = Infragistics.Win.ValueListDisplayStyle.DisplayText

                If .Bands(0).Columns.Exists("Tipo") Then
                    .Bands(0).Columns("Tipo").ValueList = .ValueLists("Lista1")
                    .Bands(0).Columns("Tipo").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
                End If
            End With

            ' The product, kit, supplier and stock grids are captioned only when
            ' AUTOSERVICIO_ES_ARTICULOS is False. The warehouse and alternatives grids below are
            ' captioned regardless of that flag.
            If Not FeatureFlags.AUTOSERVICIO_ES_ARTICULOS() Then
                'traducciones

                BandaBarrasArticulos = Me.UltraGrid_Productos.DisplayLayout.Bands(0)
                ' Captions come from Traducs.Traducs.Traduc by numeric index, so they follow the
                ' active translation. These column keys are used without an Exists check, so the
                ' band must already contain each of them.
                With BandaBarrasArticulos
                    .Columns("Articulo").Header.Caption = Traducs.Traducs.Traduc(407)
                    .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(51)
                    .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(2663)
                    .Columns("PMC").Header.Caption = Traducs.Traducs.Traduc(2469)
                    .Columns("UPC").Header.Caption = Traducs.Traducs.Traduc(2473)
                    .Columns("Total_A_PMC").Header.Caption = Traducs.Traducs.Traduc(3268)
                    .Columns("Total_A_UPC").Header.Caption = Traducs.Traducs.Traduc(3270)

                    .Columns("Articulo").Width = 150
                    .Columns("Descripcion").Width = 300
                End With

                ' The kits band must already have Numero, Descripcion, Coeficiente, UPC and UDto.
                ' Only Descripcion gets an explicit width, 225.
                BandaBarrasKits = Me.UltraGrid_LineasKits.DisplayLayout.Bands(0)
                With BandaBarrasKits
                    .Columns("Numero").Header.Caption = Traducs.Traducs.Traduc(1462)
                    .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(51)
                    .Columns("Coeficiente").Header.Caption = Traducs.Traducs.Traduc(3259)
                    .Columns("UPC").Header.Caption = Traducs.Traducs.Traduc(2473)
                    .Columns("UDto").Header.Caption = Traducs.Traducs.Traduc(3273)
                    .Columns("Descripcion").Width = 225
                End With

                'proveedores
                BandaBarrasProveedores = Me.UltraGrid_LineasProveedores.DisplayLayout.Bands(0)

                ' Nombre_Proveedor is added as an unbound column when the band lacks it, so the
                ' caption line below can index it. The stock, warehouse, alternatives, tariff,
                ' allergy and sizes bands repeat this add-if-missing step.
                If Not BandaBarrasProveedores.Columns.Exists("Nombre_Proveedor") Then
                    BandaBarrasProveedores.Columns.Add("Nombre_Proveedor")
                End If

                With BandaBarrasProveedores
                    .Columns("Codigo_Proveedor").Header.Caption = Traducs.Traducs.Traduc(1036)
                    .Columns("Nombre_Proveedor").Header.Caption = Traducs.Traducs.Traduc(3276)
                    .Columns("Precio").Header.Caption = Traducs.Traducs.Traduc(1565)
                    .Columns("Dto").Header.Caption = Traducs.Traducs.Traduc(116)
                    .Columns("Uds_Regaladas").Header.Caption = Traducs.Traducs.Traduc(3279)
                    .Columns("Intervalo_Uds_Regaladas").Header.Caption = Traducs.Traducs.Traduc(3281)
                    .Columns("Fecha_Inicial").Header.Caption = Traducs.Traducs.Traduc(3282)
                    .Columns("Fecha_Final").Header.Caption = Traducs.Traducs.Traduc(3283)
                End With

                'stocks
                BandaBarrasProveedores = Me.UltraGrid_Stock.DisplayLayout.Bands(0)

                ' The variable now holds the stock grid's band. That band gets its own
                ' Nombre_Proveedor column and a different caption set, which includes
                ' Precio_Final, Fecha, Uds and UdsRegalo.
                If Not BandaBarrasProveedores.Columns.Exists("Nombre_Proveedor") Then
                    BandaBarrasProveedores.Columns.Add("Nombre_Proveedor")
                End If

                With BandaBarrasProveedores
                    .Columns("Codigo_Proveedor").Header.Caption = Traducs.Traducs.Traduc(1036)
                    .Columns("Nombre_Proveedor").Header.Caption = Traducs.Traducs.Traduc(3276)
                    .Columns("Precio").Header.Caption = Traducs.Traducs.Traduc(1565)
                    .Columns("Dto").Header.Caption = Traducs.Traducs.Traduc(116)
                    .Columns("Precio_Final").Header.Caption = Traducs.Traducs.Traduc(3284)
                    .Columns("Fecha").Header.Caption = Traducs.Traducs.Traduc(24)
                    .Columns("Uds").Header.Caption = Traducs.Traducs.Traduc(2663)
                    .Columns("UdsRegalo").Header.Caption = Traducs.Traducs.Traduc(3287)
                End With

            End If

            'almacenes
            BandaBarrasAlmacenes = Me.UltraGrid_Almacenes.DisplayLayout.Bands(0)

            ' Nombre_Almacen is added if missing and widened to 300. The other thirteen captioned
            ' columns in this band must already exist.
            If Not BandaBarrasAlmacenes.Columns.Exists("Nombre_Almacen") Then
                BandaBarrasAlmacenes.Columns.Add("Nombre_Almacen")
            End If

            With BandaBarrasAlmacenes
                .Columns("Codigo_Almacen").Header.Caption = Traducs.Traducs.Traduc(3289)
                .Columns("Nombre_Almacen").Header.Caption = Traducs.Traducs.Traduc(3290)
                .Columns("Stock_Minimo").Header.Caption = Traducs.Traducs.Traduc(3291)
                .Columns("Stock_Maximo").Header.Caption = Traducs.Traducs.Traduc(3293)
                .Columns("Uds_Iniciales").Header.Caption = Traducs.Traducs.Traduc(3294)
                .Columns("Uds_Compras").Header.Caption = Traducs.Traducs.Traduc(3295)
                .Columns("Uds_Ventas").Header.Caption = Traducs.Traducs.Traduc(3296)
                .Columns("Uds_Regularizacion_In").Header.Caption = Traducs.Traducs.Traduc(3297)
                .Columns("Uds_Regularizacion_Out").Header.Caption = Traducs.Traducs.Traduc(3299)
                .Columns("Uds_Traspaso_In").Header.Caption = Traducs.Traducs.Traduc(3302)
                .Columns("Uds_Traspaso_Out").Header.Caption = Traducs.Traducs.Traduc(3303)
                .Columns("Uds_Fabricacion_In").Header.Caption = Traducs.Traducs.Traduc(3306)
                .Columns("Uds_Fabricacion_Out").Header.Caption = Traducs.Traducs.Traduc(3309)
                .Columns("Stock_Actual").Header.Caption = Traducs.Traducs.Traduc(3313)

                .Columns("Nombre_Almacen").Width = 300
            End With

            'artículos alternativos
            BandaBarrasAlternativos = Me.UltraGrid_ArticulosAlternativos.DisplayLayout.Bands(0)

            ' This is the same band that received the Tipo value list above. Its Nombre_Proveedor
            ' column is added if missing and widened to 300.
            If Not BandaBarrasAlternativos.Columns.Exists("Nombre_Proveedor") Then
                BandaBarrasAlternativos.Columns.Add("Nombre_Proveedor")
            End If

            With BandaBarrasAlternativos
                .Columns("Codigo_Alternativo").Header.Caption = Traducs.Traducs.Traduc(3314)
                .Columns("Codigo_Proveedor").Header.Caption = Traducs.Traducs.Traduc(1036)
                .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(2663)
                .Columns("Tipo").Header.Caption = Traducs.Traducs.Traduc(747)
                .Columns("Nombre_Proveedor").Header.Caption = Traducs.Traducs.Traduc(2775)

                .Columns("Nombre_Proveedor").Width = 300
            End With

        End If

        '###########
        ' Tarifas
        '###########
        If FeatureFlags.AUTOSERVICIO_ES_CON_BONOS_TARIFAS() Then
            ' The tariff grid is set up whenever AUTOSERVICIO_ES_CON_BONOS_TARIFAS is True,
            ' whatever the value of Articulo.BAND_TIPOS.
            BandaArtTarifas = Me.UltraGrid_Tarifas.DisplayLayout.Bands(0)

            If Not BandaArtTarifas.Columns.Exists("Nombre_Tarifa") Then
                BandaArtTarifas.Columns.Add("Nombre_Tarifa")
            End If

            With BandaArtTarifas
                .Columns("Codigo_Tarifa").Header.Caption = Traducs.Traducs.Traduc(2561)
                .Columns("Nombre_Tarifa").Header.Caption = Traducs.Traducs.Traduc(51)
                ' The translated text is used as a format string and receives the short tax name
                ' from the general parameters at {0}. For example, the text 'Price excl. {0}' with
                ' the short name 'VAT' gives 'Price excl. VAT'. A text with unmatched braces would
                ' make String.Format throw.
                .Columns("Precio_Sin_IVA").Header.Caption = String.Format(Traducs.Traducs.Traduc(2574), AppState.GeneralParams.Nombre_Impuesto_Corto)
                .Columns("Precio_Con_IVA").Header.Caption = String.Format(Traducs.Traducs.Traduc(2573), AppState.GeneralParams.Nombre_Impuesto_Corto)
                .Columns("Dto1").Header.Caption = Traducs.Traducs.Traduc(3317)
                .Columns("Dto2").Header.Caption = Traducs.Traducs.Traduc(3318)
                ' The five commission captions share one translated text with the digit appended
                ' directly and no space, so Comision3 reads as that text followed by 3.
                .Columns("Comision1").Header.Caption = Traducs.Traducs.Traduc(3323) & "1"
                .Columns("Comision2").Header.Caption = Traducs.Traducs.Traduc(3323) & "2"
                .Columns("Comision3").Header.Caption = Traducs.Traducs.Traduc(3323) & "3"
                .Columns("Comision4").Header.Caption = Traducs.Traducs.Traduc(3323) & "4"
                .Columns("Comision5").Header.Caption = Traducs.Traducs.Traduc(3323) & "5"

                ' Widths in this band add up to 775: 50 for the code, 200 for the name, 90 and 85
                ' for the two prices and 50 for each of the seven discount and commission columns.
                .Columns("Codigo_Tarifa").Width = 50
                .Columns("Nombre_Tarifa").Width = 200
                .Columns("Precio_Sin_IVA").Width = 90
                .Columns("Precio_Con_IVA").Width = 85
                .Columns("Dto1").Width = 50
                .Columns("Dto2").Width = 50
                .Columns("Comision1").Width = 50
                .Columns("Comision2").Width = 50
                .Columns("Comision3").Width = 50
                .Columns("Comision4").Width = 50
                .Columns("Comision5").Width = 50

            End With
        End If

        '###########
        ' Autoservicio
        '###########
        '1-Alergias
        'Caso SyleNex; tenemos que modificar la descripción que sale por pantalla de esta rejilla,
        'sacándolo del perfil de alergias de esta ficha y no de la rejilla original
        '------------------------------------------
        BandaArtAlergiasPerfilAlergias = Me.UltraGrid_ArticulosAlergias.DisplayLayout.Bands(0)
        ' The allergy band is set up on every call, without a flag. Descripcion must be added
        ' before the lines below, which index it by key.
        If Not BandaArtAlergiasPerfilAlergias.Columns.Exists("Descripcion") Then
            BandaArtAlergiasPerfilAlergias.Columns.Add("Descripcion")
        End If

        Dim i As Integer
        ' All columns are hidden first and then only Cod_Alergia and Descripcion are shown again.
        ' Swapping the loop and the two unhide lines would leave the grid with no visible columns.
        For i = 0 To BandaArtAlergiasPerfilAlergias.Columns.Count - 1
            BandaArtAlergiasPerfilAlergias.Columns(i).Hidden = True
        Next
        BandaArtAlergiasPerfilAlergias.Columns("Cod_Alergia").Hidden = False
        BandaArtAlergiasPerfilAlergias.Columns("Descripcion").Hidden = False

        ' Cod_Alergia gets 90 and Descripcion 700, so the description takes most of the visible
        ' width.
        BandaArtAlergiasPerfilAlergias.Columns("Cod_Alergia").Width = 90
        BandaArtAlergiasPerfilAlergias.Columns("Descripcion").Width = 700

        With BandaArtAlergiasPerfilAlergias
            .Columns("Cod_Alergia").Header.Caption = Traducs.Traducs.Traduc(15763)
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(51)
        End With

        '------------------------------------------
        BandaArtTamanyosPerfilSuplementos = Me.UltraGrid_ArticulosTamanyos.DisplayLayout.Bands(0)
        ' The sizes band repeats the allergy pattern: add Descripcion if missing, hide every
        ' column, then show only Codigo_PerfilSuplementos at width 70 and Descripcion at 400.
        If Not BandaArtTamanyosPerfilSuplementos.Columns.Exists("Descripcion") Then
            BandaArtTamanyosPerfilSuplementos.Columns.Add("Descripcion")
        End If

        Dim j As Integer
        For j = 0 To BandaArtTamanyosPerfilSuplementos.Columns.Count - 1
            BandaArtTamanyosPerfilSuplementos.Columns(j).Hidden = True
        Next
        BandaArtTamanyosPerfilSuplementos.Columns("Codigo_PerfilSuplementos").Hidden = False
        BandaArtTamanyosPerfilSuplementos.Columns("Descripcion").Hidden = False

        BandaArtTamanyosPerfilSuplementos.Columns("Codigo_PerfilSuplementos").Width = 70
        BandaArtTamanyosPerfilSuplementos.Columns("Descripcion").Width = 400

        With BandaArtTamanyosPerfilSuplementos
            .Columns("Codigo_PerfilSuplementos").Header.Caption = Traducs.Traducs.Traduc(22577)
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(51)
        End With

        ' The PLU to apply is searched in Articulos with two columns. Unlike CodigoBuscar and
        ' Art2Buscar to Art9Buscar, it is given no Cfg04_WhereSQL.
        Me.BuscarPlu1.Cfg01_ControlEnlace = Me.SDO_Plu_Aplicar
        Me.BuscarPlu1.Cfg02_TablaSQL = "Articulos"
        Me.BuscarPlu1.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' Second helper on SDO_Depar_Aplicar, which is also the link control of
        ' BuscarDpto_OFS_ScanGo set earlier.
        Me.BuscarDpto_SDO_Aplicar.Cfg01_ControlEnlace = Me.SDO_Depar_Aplicar
        Me.BuscarDpto_SDO_Aplicar.Cfg02_TablaSQL = "Departamentos"
        Me.BuscarDpto_SDO_Aplicar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        '#####
        ' Perfiles de Ventas
        '#####

        Me.Buscar001_RVAP.Cfg01_ControlEnlace = Me.RVAP_CB_Lote
        ' Lot profiles use Perfil as the key column and Nombre as the display column, in both the
        ' search list and the label helper below, instead of Codigo and Descripcion.
        Me.Buscar001_RVAP.Cfg02_TablaSQL = "Lotes_Perfiles"
        Me.Buscar001_RVAP.Cfg03_ColumnasSQL = "Perfil,Nombre"
        Me.Manto001_RVAP.Cfg01_ControlEnlace = Me.RVAP_CB_Lote
        Me.Manto001_RVAP.Cfg02_FormMto = GetType(LotesPerfilesForm)
        Me.BuscarLabelEdit_RVAP.Cfg01_ControlEnlace = Me.RVAP_CB_Lote
        Me.BuscarLabelEdit_RVAP.cfg02_TablaLectura = "Lotes_Perfiles"
        Me.BuscarLabelEdit_RVAP.cfg03_ColumnaLectura = "Perfil"
        Me.BuscarLabelEdit_RVAP.cfg04_ColumnaMostrar = "Nombre"

        '#####
        ' Oferta 2x1
        '#####
        Me.BuscarPlu_Ofer2_1.Cfg01_ControlEnlace = Me.Oferta2_Plu_Regalo
        ' The 2x1 gift PLU and the gift department each get a search and a label.
        ' BuscarDepto_Ofer2_1_Manto is set up as a label through cfg02_TablaLectura, despite its
        ' name.
        Me.BuscarPlu_Ofer2_1.Cfg02_TablaSQL = "Articulos"
        Me.BuscarPlu_Ofer2_1.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        Me.BuscarLabelEdit_Ofer2_1.Cfg01_ControlEnlace = Me.Oferta2_Plu_Regalo
        Me.BuscarLabelEdit_Ofer2_1.cfg02_TablaLectura = "Articulos"
        Me.BuscarLabelEdit_Ofer2_1.cfg03_ColumnaLectura = "Codigo"
        Me.BuscarLabelEdit_Ofer2_1.cfg04_ColumnaMostrar = "Descripcion"

        Me.BuscarDepto_Ofer2_1.Cfg01_ControlEnlace = Me.Oferta2_Dep_Regalo
        Me.BuscarDepto_Ofer2_1.Cfg02_TablaSQL = "Departamentos"
        Me.BuscarDepto_Ofer2_1.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        Me.BuscarDepto_Ofer2_1_Manto.Cfg01_ControlEnlace = Me.Oferta2_Dep_Regalo
        Me.BuscarDepto_Ofer2_1_Manto.cfg02_TablaLectura = "Departamentos"
        Me.BuscarDepto_Ofer2_1_Manto.cfg03_ColumnaLectura = "Codigo"
        Me.BuscarDepto_Ofer2_1_Manto.cfg04_ColumnaMostrar = "Descripcion"

        ' The MaxiPantalla line department has a search and a label, both reading Departamentos
        ' and linked through MaxiPantalla_ConfigLinea_OFS_Codigo_Depto.
        Me.Depto_OFS_Prep_MaxiPantalla.Cfg01_ControlEnlace = Me.MaxiPantalla_ConfigLinea_OFS_Codigo_Depto
        Me.Depto_OFS_Prep_MaxiPantalla.Cfg02_TablaSQL = "Departamentos"
        Me.Depto_OFS_Prep_MaxiPantalla.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        Me.Depto_OFS_Prep_MaxiPantalla_label.Cfg01_ControlEnlace = Me.MaxiPantalla_ConfigLinea_OFS_Codigo_Depto
        Me.Depto_OFS_Prep_MaxiPantalla_label.cfg02_TablaLectura = "Departamentos"
        Me.Depto_OFS_Prep_MaxiPantalla_label.cfg03_ColumnaLectura = "Codigo"
        Me.Depto_OFS_Prep_MaxiPantalla_label.cfg04_ColumnaMostrar = "Descripcion"

        ' Each label is centred horizontally in its group box: x is Int of half the spare width,
        ' so a 401-wide box and a 100-wide label give Int(150.5) = 150. The y value is 220 times
        ' CapaUtil.ClsAutoScale.ProporcionHeight, so with a factor of 1.5 it is 330; all six
        ' controls share that y.
        Me.Lab_Calc1_UPC.Location = New Point(Int((Me.GroupBoxUPC_Calculo.Width - Me.Lab_Calc1_UPC.Width) / 2), CapaUtil.ClsAutoScale.ProporcionHeight * 220)
        Me.Lab_Total_Calc2_UPC.Location = New Point(Int((Me.GroupBoxUPC_Calculo.Width - Me.Lab_Total_Calc2_UPC.Width) / 2), CapaUtil.ClsAutoScale.ProporcionHeight * 220)
        Me.Lab_Total_Calc3_UPC.Location = New Point(Int((Me.GroupBoxUPC_Calculo.Width - Me.Lab_Total_Calc3_UPC.Width) / 2), CapaUtil.ClsAutoScale.ProporcionHeight * 220)
        Me.Lab_Total_Proporcion_Tarifa_5_UPC.Location = New Point(Int((Me.GroupBoxUPC_Calculo.Width - Me.Lab_Total_Proporcion_Tarifa_5_UPC.Width) / 2), CapaUtil.ClsAutoScale.ProporcionHeight * 220)
        ' GroupBoxOferta5 is placed the same way, centred against the width of
        ' GroupBoxUPC_Calculo.
        Me.GroupBoxOferta5.Location = New Point(Int((Me.GroupBoxUPC_Calculo.Width - Me.GroupBoxOferta5.Width) / 2), CapaUtil.ClsAutoScale.ProporcionHeight * 220)
        ' This label is centred against GroupBoxOfertasHOS, not GroupBoxUPC_Calculo, so it follows
        ' that box's width.
        Me.Lab_Total_OfertasHOS_UPC.Location = New Point(Int((Me.GroupBoxOfertasHOS.Width - Me.Lab_Total_OfertasHOS_UPC.Width) / 2), CapaUtil.ClsAutoScale.ProporcionHeight * 220)

        ' The two Porcentaje fields pass False as the last argument, and every PrecioAlmacen and
        ' PrecioVenta field passes True. All of them pass -1 and False for the middle arguments.
        Me.NumD_TellaNoLabelFormat.ConfigurarDecimales(CapaUtil.zFormatStr.TipoDecimales.Porcentaje, -1, False, False)
        Me.Importe_InicialTellaNoLabelFormat.ConfigurarDecimales(CapaUtil.zFormatStr.TipoDecimales.PrecioAlmacen, -1, False, True)
        Me.UD1_TellaNoLabelFormat.ConfigurarDecimales(CapaUtil.zFormatStr.TipoDecimales.Porcentaje, -1, False, False)
        Me.UD2_TellaNoLabelFormat.ConfigurarDecimales(CapaUtil.zFormatStr.TipoDecimales.PrecioAlmacen, -1, False, True)
        Me.UD3_TellaNoLabelFormat.ConfigurarDecimales(CapaUtil.zFormatStr.TipoDecimales.PrecioVenta, -1, False, True)
        Me.UPCCMtoLabelFormat.ConfigurarDecimales(CapaUtil.zFormatStr.TipoDecimales.PrecioVenta, -1, False, True)
        Me.PR4_TellaNoLabelFormat.ConfigurarDecimales(CapaUtil.zFormatStr.TipoDecimales.PrecioVenta, -1, False, True)
        Me.Total_Escandallo_A_UPCCMtoLabelFormat.ConfigurarDecimales(CapaUtil.zFormatStr.TipoDecimales.PrecioVenta, -1, False, True)

        ' Self-service article setup: three prep grids are filtered and activated in a loop, then
        ' the PVP and rebate captions and the IgnorarDescartadoLineas flags are set.
        If FeatureFlags.AUTOSERVICIO_ES_ARTICULOS() Then
            ' ContadorOferta4 starts at 0, the default for a Decimal local, and is incremented
            ' before each use, so the first grid filters on 1.
            Dim ContadorOferta4 As Decimal
            ' The array order fixes the NumD value each grid is filtered on:
            ' GridItems_OFS_Prep_TellaNo gets 1, itemsMOD_Prep4_TellaNo gets 2 and itemsMOD_Prep5_TellaNo
            ' gets 3. Reordering or inserting a grid shifts the value for every grid after it.
            Dim UIGridItems_OFS_Prep As CapaUtil.TellaNoGrid() = {Me.GridItems_OFS_Prep_TellaNo, Me.itemsMOD_Prep4_TellaNo, Me.itemsMOD_Prep5_TellaNo}
            For Each UIGrid_OFS_Prep In UIGridItems_OFS_Prep
                ' Descripcion is captioned and narrowed to 100 in each of the three bands, so that
                ' key must exist in all of them.
                Dim BandaBandaasdas = UIGrid_OFS_Prep.DisplayLayout.Bands(0)

                BandaBandaasdas.Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(51)
                BandaBandaasdas.Columns("Descripcion").Width = 100

                ' Clearing before adding leaves exactly one NumD condition on each grid. The
                ' condition uses operator code 7 and the counter's current value, for example 2 on
                ' the second pass.
                BandaBandaasdas.ColumnFilters.Item("NumD").ClearFilterConditions()
                ContadorOferta4 = ContadorOferta4 + 1
                BandaBandaasdas.ColumnFilters.Item("NumD").FilterConditions.Add(7, ContadorOferta4)
                ' LinEd_Activar receives Articulo with the same 7 and NumD key as the filter, plus
                ' Posicion_Visual. The grid is then linked to Articulo for deletion and has
                ' ArribaAbajo switched on.
                UIGrid_OFS_Prep.LinEd_Activar(0, Articulo, 7, "NumD", "Posicion_Visual", False)
                UIGrid_OFS_Prep.ActivaControlBorradoDesdeClaseMto(Articulo)
                UIGrid_OFS_Prep.ArribaAbajo = True
            Next

            ' The PVP captions put a space before the number, so PVP1 reads as the text followed
            ' by ' 1'. The rebate and rebate-discount captions append the digit with no space.
            Dim BandaPVPsTarifas = Me.UGridTarifasPreciosVentaYReventa.DisplayLayout.Bands(0)

            BandaPVPsTarifas.Columns("PVP1").Header.Caption = String.Concat(Traducs.Traducs.Traduc(2837), " 1")
            BandaPVPsTarifas.Columns("PVP2").Header.Caption = String.Concat(Traducs.Traducs.Traduc(2837), " 2")
            BandaPVPsTarifas.Columns("PVP3").Header.Caption = String.Concat(Traducs.Traducs.Traduc(2837), " 3")
            BandaPVPsTarifas.Columns("PVP4").Header.Caption = String.Concat(Traducs.Traducs.Traduc(2837), " 4")
            BandaPVPsTarifas.Columns("PVP5").Header.Caption = String.Concat(Traducs.Traducs.Traduc(2837), " 5")
            BandaPVPsTarifas.Columns("PReb1").Header.Caption = String.Concat(Traducs.Traducs.Traduc(3330), "1")
            BandaPVPsTarifas.Columns("DtoReb1").Header.Caption = String.Concat(Traducs.Traducs.Traduc(3331), "1")
            BandaPVPsTarifas.Columns("PReb2").Header.Caption = String.Concat(Traducs.Traducs.Traduc(3330), "2")
            BandaPVPsTarifas.Columns("DtoReb2").Header.Caption = String.Concat(Traducs.Traducs.Traduc(3331), "2")
            BandaPVPsTarifas.Columns("PReb3").Header.Caption = String.Concat(Traducs.Traducs.Traduc(3330), "3")
            BandaPVPsTarifas.Columns("DtoReb3").Header.Caption = String.Concat(Traducs.Traducs.Traduc(3331), "3")
            ' CodigoAlternativo gets its own translated caption with no suffix.
            BandaPVPsTarifas.Columns("CodigoAlternativo").Header.Caption = Traducs.Traducs.Traduc(21059)

            ' IgnorarDescartadoLineas is set on all four grids in this block: the three prep grids
            ' and the tariff price grid.
            Me.GridItems_OFS_Prep_TellaNo.IgnorarDescartadoLineas = True
            Me.itemsMOD_Prep4_TellaNo.IgnorarDescartadoLineas = True
            Me.itemsMOD_Prep5_TellaNo.IgnorarDescartadoLineas = True
            Me.UGridTarifasPreciosVentaYReventa.IgnorarDescartadoLineas = True
        End If

    End Sub

End Class
