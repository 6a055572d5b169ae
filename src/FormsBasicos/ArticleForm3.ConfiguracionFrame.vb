' Wires the article form's code fields to their helper controls and lays out its grids, all from
' one handler that runs when the form raises cfg_ConfigurarControles. Most fields get up to three
' companions that share the same linked control: a search control given a table, a column list and
' sometimes a filter; a maintenance control given a form type; and a lookup given a table, a code
' column and a column to show. Feature flags decide which grid set-ups run. EsCanada adds search
' columns, skips the four purchase grids and sets up the TyC grids. IsReducedVersion skips the
' alternative-code, purchase and warehouse grids, and UsaTarifasVenta gates the sales tariff grid.
' The handler ends by centring the price labels and setting decimal formats.
Imports CapaUtil
Imports Infragistics.Win.UltraWinGrid
Imports Traducs.Traducs

Partial Public Class ArticleForm3
    Inherits CapaUtil.zFormBase
    Implements IDesignedForm

    ''' <summary>
    ''' Runs in response to the form's own cfg_ConfigurarControles event, so the base form decides
    ''' when it runs. Every control it touches must already exist by then, and the bound grids must
    ''' already carry the columns that are indexed directly by name.
    ''' </summary>
    Private Sub ConfiguracionFrame() Handles Me.cfg_ConfigurarControles

        ' Labels and combos follow different flags. Each label depends on EsModoBaresOHosteleria
        ' and each combo on PermitirForzarIVA, so a label can be visible while its combo is
        ' hidden, or the other way round.
        LblRegimenIVA_Forzado.Visible = ControlLayoutHelper.EsModoBaresOHosteleria
        cmbRegimenIvaForzado.Visible = ControlLayoutHelper.PermitirForzarIVA
        LblRegimenIVA_ForzadoDos.Visible = ControlLayoutHelper.EsModoBaresOHosteleria
        CmbRegimenIvaForzadoDos.Visible = ControlLayoutHelper.PermitirForzarIVA

        '15/06/2012-> [10180]
        ControlLayoutHelper.Combo(cmbRegimenIvaForzado)
        ' Both combos are configured through ControlLayoutHelper.Combo whether or not they were
        ' made visible above.
        ControlLayoutHelper.Combo(CmbRegimenIvaForzadoDos)

        'propiedades a los controles de codigos de la seccion principal
        Temporada.CharacterCasing = CharacterCasing.Upper

        ' The main article search writes its pick into Codigo. Only the column list depends on the
        ' country flag: Canada adds Modelo and Temporada to the four base columns.
        CodigoBuscar.Cfg01_ControlEnlace = Codigo
        CodigoBuscar.Cfg02_TablaSQL = "Articulos"
        If FeatureFlags.EsCanada() Then
            CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada,Cod_Depto_Venta,Modelo,Temporada"
        Else
            CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada,Cod_Depto_Venta"
        End If
        ' Only rows whose Articulo_Inactivo holds the text 'False' are offered. The same filter is
        ' repeated on Art2Buscar to Art10Buscar, but BuscarPlu1 and Oferta2_Plu_RegaloBuscar
        ' further down have no filter.
        CodigoBuscar.Cfg04_WhereSQL = "Articulo_Inactivo='False'"

        FamiliaBuscar.Cfg01_ControlEnlace = Cod_Familia
        FamiliaBuscar.Cfg02_TablaSQL = "Familias"
        FamiliaBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SubfamBuscar.Cfg01_ControlEnlace = Cod_SubFamilia
        SubfamBuscar.Cfg02_TablaSQL = "SubFamilias"
        SubfamBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' Four separate fields (Cod_Iva, Codigo_IVA_HosteleriaDos, Cod_IvaVentaTPV and
        ' Codigo_IVA_Venta) all search the Iva table with Codigo, Iva and Recargo. Each field has
        ' its own search, maintenance and lookup controls, so changing one field's set-up leaves
        ' the others untouched.
        IVABuscar.Cfg01_ControlEnlace = Cod_Iva
        IVABuscar.Cfg02_TablaSQL = "Iva"
        IVABuscar.Cfg03_ColumnasSQL = "Codigo,Iva,Recargo"

        IVA2Buscar.Cfg01_ControlEnlace = Codigo_IVA_HosteleriaDos
        IVA2Buscar.Cfg02_TablaSQL = "Iva"
        IVA2Buscar.Cfg03_ColumnasSQL = "Codigo,Iva,Recargo"

        TemporadaBuscar.Cfg01_ControlEnlace = Temporada
        TemporadaBuscar.Cfg02_TablaSQL = "Temporadas"
        TemporadaBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        CodigoAsocBonoBuscar.Cfg01_ControlEnlace = CodigoAsocBono
        CodigoAsocBonoBuscar.Cfg02_TablaSQL = "Bonos_Cabecera"
        CodigoAsocBonoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        CodigoAsocTratamientoBuscar.Cfg01_ControlEnlace = CodigoAsocTratamiento
        CodigoAsocTratamientoBuscar.Cfg02_TablaSQL = "Tratamientos"
        CodigoAsocTratamientoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ProveedorBuscar.Cfg01_ControlEnlace = CodigoProveedor
        ProveedorBuscar.Cfg02_TablaSQL = "Proveedores"
        ProveedorBuscar.Cfg03_ColumnasSQL = "Codigo,Nombre,Poblacion"

        IVAVBuscar.Cfg01_ControlEnlace = Cod_IvaVentaTPV
        IVAVBuscar.Cfg02_TablaSQL = "Iva"
        IVAVBuscar.Cfg03_ColumnasSQL = "Codigo,Iva,Recargo"

        ' Art2Buscar to Art5Buscar fill the PLU_Descontar_Proporcion fields with the same number
        ' (Art3Buscar fills _3UltraMaskedEdit). No Art6Buscar is configured.
        Art2Buscar.Cfg01_ControlEnlace = PLU_Descontar_Proporcion_2UltraMaskedEdit
        Art2Buscar.Cfg02_TablaSQL = "Articulos"
        Art2Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada"
        Art2Buscar.Cfg04_WhereSQL = "Articulo_Inactivo='False'"
        Art3Buscar.Cfg01_ControlEnlace = PLU_Descontar_Proporcion_3UltraMaskedEdit
        Art3Buscar.Cfg02_TablaSQL = "Articulos"
        Art3Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada"
        Art3Buscar.Cfg04_WhereSQL = "Articulo_Inactivo='False'"
        Art4Buscar.Cfg01_ControlEnlace = PLU_Descontar_Proporcion_4UltraMaskedEdit
        Art4Buscar.Cfg02_TablaSQL = "Articulos"
        Art4Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada"
        Art4Buscar.Cfg04_WhereSQL = "Articulo_Inactivo='False'"
        Art5Buscar.Cfg01_ControlEnlace = PLU_Descontar_Proporcion_5UltraMaskedEdit
        Art5Buscar.Cfg02_TablaSQL = "Articulos"
        Art5Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada"
        Art5Buscar.Cfg04_WhereSQL = "Articulo_Inactivo='False'"
        ' From here the search number runs one above the field number: Art7Buscar fills _6,
        ' Art8Buscar _7, Art9Buscar _8 and Art10Buscar _9. Keep this pairing in mind when adding
        ' or renaming a proportion field.
        Art7Buscar.Cfg01_ControlEnlace = PLU_Descontar_Proporcion_6UltraMaskedEdit
        Art7Buscar.Cfg02_TablaSQL = "Articulos"
        Art7Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada"
        Art7Buscar.Cfg04_WhereSQL = "Articulo_Inactivo='False'"
        Art8Buscar.Cfg01_ControlEnlace = PLU_Descontar_Proporcion_7UltraMaskedEdit
        Art8Buscar.Cfg02_TablaSQL = "Articulos"
        Art8Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada"
        Art8Buscar.Cfg04_WhereSQL = "Articulo_Inactivo='False'"
        Art9Buscar.Cfg01_ControlEnlace = PLU_Descontar_Proporcion_8UltraMaskedEdit
        Art9Buscar.Cfg02_TablaSQL = "Articulos"
        Art9Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada"
        Art9Buscar.Cfg04_WhereSQL = "Articulo_Inactivo='False'"
        Art10Buscar.Cfg01_ControlEnlace = PLU_Descontar_Proporcion_9UltraMaskedEdit
        Art10Buscar.Cfg02_TablaSQL = "Articulos"
        Art10Buscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada"
        Art10Buscar.Cfg04_WhereSQL = "Articulo_Inactivo='False'"
        ' The sales department search lists the short description as well as the long one. Its
        ' maintenance control DeptoMto and its lookup CADepartamento are set further down.
        DeptoBuscar.Cfg01_ControlEnlace = Cod_Depto_Venta
        DeptoBuscar.Cfg02_TablaSQL = "Departamentos"
        DeptoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada"
        TipoMenuBuscar.Cfg01_ControlEnlace = CodigoAsocTipoMenu
        TipoMenuBuscar.Cfg02_TablaSQL = "DefinicionMenu"
        TipoMenuBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        CodigoAsocPackBuscar.Cfg01_ControlEnlace = CodigoAsocPack
        CodigoAsocPackBuscar.Cfg02_TablaSQL = "DefinicionPacks"
        CodigoAsocPackBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        CodigoAsocPerfilSuplementosBuscar.Cfg01_ControlEnlace = CodigoAsocPerfilSuplementos
        CodigoAsocPerfilSuplementosBuscar.Cfg02_TablaSQL = "Perfil_Suplementos_Cabecera"
        CodigoAsocPerfilSuplementosBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        ' The Jalsavelnda supplement profile is a separate field from CodigoAsocPerfilSuplementos,
        ' reading the same Perfil_Suplementos_Cabecera table.
        CodigoAsocPerfilSuplementosBuscarAc.Cfg01_ControlEnlace = PerfilSuplementos_Jalsavelnda
        CodigoAsocPerfilSuplementosBuscarAc.Cfg02_TablaSQL = "Perfil_Suplementos_Cabecera"
        CodigoAsocPerfilSuplementosBuscarAc.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        ' This is a second pack field, CodigoAsocPackReceta, on the same DefinicionPacks table. It
        ' has its own maintenance control (PackMto2) and lookup (CaPack2) further down.
        CodigoAsocPackBuscar2.Cfg01_ControlEnlace = CodigoAsocPackReceta
        CodigoAsocPackBuscar2.Cfg02_TablaSQL = "DefinicionPacks"
        CodigoAsocPackBuscar2.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        FastFoodBuscar.Cfg01_ControlEnlace = CodigoAsocFastFood
        FastFoodBuscar.Cfg02_TablaSQL = "DefinicionFastFood"
        FastFoodBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        CaSugerenciaBuscar.Cfg01_ControlEnlace = CodigoAsocSugerencias
        CaSugerenciaBuscar.Cfg02_TablaSQL = "Sugerencias"
        CaSugerenciaBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        MarcaBuscar.Cfg01_ControlEnlace = Codigo_Marca
        MarcaBuscar.Cfg02_TablaSQL = "Marcas"
        MarcaBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        Codigo_ConfigGuardarropaBuscar.Cfg01_ControlEnlace = Codigo_ConfigGuardarropa
        Codigo_ConfigGuardarropaBuscar.Cfg02_TablaSQL = "ConfigGuardarropa"
        Codigo_ConfigGuardarropaBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        Codigo_TipoArticuloBuscar.Cfg01_ControlEnlace = Codigo_TipoArticulo
        Codigo_TipoArticuloBuscar.Cfg02_TablaSQL = "Tipos_Articulos"
        Codigo_TipoArticuloBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        Codigo_IVA_VentaBuscar.Cfg01_ControlEnlace = Codigo_IVA_Venta
        Codigo_IVA_VentaBuscar.Cfg02_TablaSQL = "Iva"
        Codigo_IVA_VentaBuscar.Cfg03_ColumnasSQL = "Codigo,Iva,Recargo"

        'Tablas colgadas
        MtoMarca.Cfg01_ControlEnlace = Codigo_Marca
        ' Maintenance controls receive a Type object from GetType, not a form instance, so no
        ' maintenance form is created by this handler.
        MtoMarca.Cfg02_FormMto = GetType(MarcasForm)

        MtoTemporada.Cfg01_ControlEnlace = Temporada
        MtoTemporada.Cfg02_FormMto = GetType(SeasonsForm)
        MtoConfigGuardarropa.Cfg01_ControlEnlace = Codigo_ConfigGuardarropa
        MtoConfigGuardarropa.Cfg02_FormMto = GetType(ConfigWardrobeForm)
        MtoTipoArticulo.Cfg01_ControlEnlace = Codigo_TipoArticulo
        MtoTipoArticulo.Cfg02_FormMto = GetType(ArticleTypesForm)
        MtoIVA_Venta.Cfg01_ControlEnlace = Codigo_IVA_Venta
        MtoIVA_Venta.Cfg02_FormMto = GetType(IvaForm)

        'Mapeo de tablas colgadas con lookups SQL
        Codigo_MarcaLabelLookup.Cfg01_ControlEnlace = Codigo_Marca
        ' Lookups take four settings: the linked field, the table to read, the column holding the
        ' code and the column whose value is shown. Here a code typed in Codigo_Marca is matched
        ' on Marcas.Codigo and Marcas.Descripcion is displayed.
        Codigo_MarcaLabelLookup.cfg02_TablaLectura = "Marcas"
        Codigo_MarcaLabelLookup.cfg03_ColumnaLectura = "Codigo"
        Codigo_MarcaLabelLookup.cfg04_ColumnaMostrar = "Descripcion"
        TemporadaLabelLookup.Cfg01_ControlEnlace = Temporada
        TemporadaLabelLookup.cfg02_TablaLectura = "Temporadas"
        TemporadaLabelLookup.cfg03_ColumnaLectura = "Codigo"
        TemporadaLabelLookup.cfg04_ColumnaMostrar = "Descripcion"
        COdigoBonoLabelLookup.Cfg01_ControlEnlace = CodigoAsocBono
        COdigoBonoLabelLookup.cfg02_TablaLectura = "Bonos_Cabecera"
        COdigoBonoLabelLookup.cfg03_ColumnaLectura = "Codigo"
        COdigoBonoLabelLookup.cfg04_ColumnaMostrar = "Descripcion"
        CodigoTratamientoLabelLookup.Cfg01_ControlEnlace = CodigoAsocTratamiento
        CodigoTratamientoLabelLookup.cfg02_TablaLectura = "Tratamientos"
        CodigoTratamientoLabelLookup.cfg03_ColumnaLectura = "Codigo"
        CodigoTratamientoLabelLookup.cfg04_ColumnaMostrar = "Descripcion"
        Codigo_ConfigGuardarropaLabelLookup.Cfg01_ControlEnlace = Codigo_ConfigGuardarropa
        Codigo_ConfigGuardarropaLabelLookup.cfg02_TablaLectura = "ConfigGuardarropa"
        Codigo_ConfigGuardarropaLabelLookup.cfg03_ColumnaLectura = "Codigo"
        Codigo_ConfigGuardarropaLabelLookup.cfg04_ColumnaMostrar = "Descripcion"
        Codigo_TipoArticuloLabelLookup.Cfg01_ControlEnlace = Codigo_TipoArticulo
        Codigo_TipoArticuloLabelLookup.cfg02_TablaLectura = "Tipos_Articulos"
        Codigo_TipoArticuloLabelLookup.cfg03_ColumnaLectura = "Codigo"
        Codigo_TipoArticuloLabelLookup.cfg04_ColumnaMostrar = "Descripcion"
        Codigo_IVA_VentaLabelLookup.Cfg01_ControlEnlace = Codigo_IVA_Venta
        Codigo_IVA_VentaLabelLookup.cfg02_TablaLectura = "Iva"
        Codigo_IVA_VentaLabelLookup.cfg03_ColumnaLectura = "Codigo"
        ' The sales tax lookups show the Iva column instead of a description. IVA_2LabelLookup,
        ' IVALookup and IVAVLookup do the same for their fields.
        Codigo_IVA_VentaLabelLookup.cfg04_ColumnaMostrar = "Iva"
        IVA_2LabelLookup.Cfg01_ControlEnlace = Codigo_IVA_HosteleriaDos
        IVA_2LabelLookup.cfg02_TablaLectura = "Iva"
        IVA_2LabelLookup.cfg03_ColumnaLectura = "Codigo"
        IVA_2LabelLookup.cfg04_ColumnaMostrar = "Iva"

        Comentario_TactilLabelLookup.Cfg01_ControlEnlace = Comentario_Tactil
        ' Despite its name, Comentario_TactilLabelLookup gets the search-style TablaSQL and
        ' ColumnasSQL settings. Comentario_TactilLookup gets the lookup-style settings for the
        ' same field.
        Comentario_TactilLabelLookup.Cfg02_TablaSQL = "PerfilesDeComentarios"
        Comentario_TactilLabelLookup.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        Comentario_TactilMto.Cfg01_ControlEnlace = Comentario_Tactil
        Comentario_TactilMto.Cfg02_FormMto = GetType(CommentProfilesForm)
        Comentario_TactilLookup.Cfg01_ControlEnlace = Comentario_Tactil
        Comentario_TactilLookup.cfg02_TablaLectura = "PerfilesDeComentarios"
        Comentario_TactilLookup.cfg03_ColumnaLectura = "Codigo"
        Comentario_TactilLookup.cfg04_ColumnaMostrar = "Descripcion"

        ' The Jalsavelnda, SyleNex and tactile comment fields all read PerfilesDeComentarios
        ' and open CommentProfileForm.
        ComentariosJalsavelnda.Cfg01_ControlEnlace = PerfilComentarios_Jalsavelnda
        ComentariosJalsavelnda.Cfg02_TablaSQL = "PerfilesDeComentarios"
        ComentariosJalsavelnda.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        ComentariosSyleNex.Cfg01_ControlEnlace = PerfilComentarios_SyleNex
        ComentariosSyleNex.Cfg02_TablaSQL = "PerfilesDeComentarios"
        ComentariosSyleNex.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        ' Each comment-profile field gets its own maintenance control. Both use the same form type
        ' as Comentario_TactilMto.
        ComentariosJalsavelndaMto.Cfg01_ControlEnlace = PerfilComentarios_Jalsavelnda
        ComentariosJalsavelndaMto.Cfg02_FormMto = GetType(CommentProfilesForm)
        ComentariosSyleNexMto.Cfg01_ControlEnlace = PerfilComentarios_SyleNex
        ComentariosSyleNexMto.Cfg02_FormMto = GetType(CommentProfilesForm)
        ComentariosJalsavelndaLookup.Cfg01_ControlEnlace = PerfilComentarios_Jalsavelnda
        ComentariosJalsavelndaLookup.cfg02_TablaLectura = "PerfilesDeComentarios"
        ComentariosJalsavelndaLookup.cfg03_ColumnaLectura = "Codigo"
        ComentariosJalsavelndaLookup.cfg04_ColumnaMostrar = "Descripcion"
        ComentariosSyleNexLookup.Cfg01_ControlEnlace = PerfilComentarios_SyleNex
        ComentariosSyleNexLookup.cfg02_TablaLectura = "PerfilesDeComentarios"
        ComentariosSyleNexLookup.cfg03_ColumnaLectura = "Codigo"
        ComentariosSyleNexLookup.cfg04_ColumnaMostrar = "Descripcion"

        ' Family and subfamily each get a maintenance control here, with their lookups set further
        ' down. The subfamily's maintenance control is the one named PriraRex.
        FamiliaMto.Cfg01_ControlEnlace = Cod_Familia
        FamiliaMto.Cfg02_FormMto = GetType(FamiliasForm)

        CodigoAsocBonoMto.Cfg01_ControlEnlace = CodigoAsocBono
        CodigoAsocBonoMto.Cfg02_FormMto = GetType(BonosForm)
        CodigoAsocTratamientoMto.Cfg01_ControlEnlace = CodigoAsocTratamiento
        CodigoAsocTratamientoMto.Cfg02_FormMto = GetType(TratamientosForm)

        ' PriraRex is linked to Cod_SubFamilia and opens SubFamiliasForm, which pairs it with
        ' SubfamBuscar and SubFamiliaLookup.
        PriraRex.Cfg01_ControlEnlace = Cod_SubFamilia
        PriraRex.Cfg02_FormMto = GetType(SubFamiliasForm)
        IVAMto.Cfg01_ControlEnlace = Cod_Iva
        IVAMto.Cfg02_FormMto = GetType(IvaForm)
        IVAVMto.Cfg01_ControlEnlace = Cod_IvaVentaTPV
        IVAVMto.Cfg02_FormMto = GetType(IvaForm)
        IVA2Mto.Cfg01_ControlEnlace = Codigo_IVA_HosteleriaDos
        IVA2Mto.Cfg02_FormMto = GetType(IvaForm)
        ProveedorMto.Cfg01_ControlEnlace = CodigoProveedor
        ProveedorMto.Cfg02_FormMto = GetType(ProveedoresForm)
        DeptoMto.Cfg01_ControlEnlace = Cod_Depto_Venta
        DeptoMto.Cfg02_FormMto = GetType(DepartmentEditorForm)
        ' SDODEptoMto is the only maintenance control on SDO_Depar_Aplicar. That field's search is
        ' BuscarDepartamento1, set further down.
        SDODEptoMto.Cfg01_ControlEnlace = SDO_Depar_Aplicar
        SDODEptoMto.Cfg02_FormMto = GetType(DepartmentEditorForm)
        TipoMenuMto.Cfg01_ControlEnlace = CodigoAsocTipoMenu
        TipoMenuMto.Cfg02_FormMto = GetType(MenuDefinitionForm)
        PackMto.Cfg01_ControlEnlace = CodigoAsocPack
        PackMto.Cfg02_FormMto = GetType(PackDefinitionForm)
        PackMto2.Cfg01_ControlEnlace = CodigoAsocPackReceta
        PackMto2.Cfg02_FormMto = GetType(PackDefinitionForm)
        PerfilSuplementosMto.Cfg01_ControlEnlace = CodigoAsocPerfilSuplementos
        PerfilSuplementosMto.Cfg02_FormMto = GetType(SupplementProfileForm)
        PerfilSuplementosMtoAc.Cfg01_ControlEnlace = PerfilSuplementos_Jalsavelnda
        PerfilSuplementosMtoAc.Cfg02_FormMto = GetType(SupplementProfileForm)

        FastFoodMto.Cfg01_ControlEnlace = CodigoAsocFastFood
        FastFoodMto.Cfg02_FormMto = GetType(FastFoodsForm)
        SugerenciasMto.Cfg01_ControlEnlace = CodigoAsocSugerencias
        SugerenciasMto.Cfg02_FormMto = GetType(SuggestionsForm)

        ' Lookups for family, subfamily, tax, supplier and the associated codes. Each lookup is
        ' linked to the same field as the search and maintenance controls configured above.
        FamiliaLookup.Cfg01_ControlEnlace = Cod_Familia
        FamiliaLookup.cfg02_TablaLectura = "Familias"
        FamiliaLookup.cfg03_ColumnaLectura = "Codigo"
        FamiliaLookup.cfg04_ColumnaMostrar = "Descripcion"
        SubFamiliaLookup.Cfg01_ControlEnlace = Cod_SubFamilia
        SubFamiliaLookup.cfg02_TablaLectura = "SubFamilias"
        SubFamiliaLookup.cfg03_ColumnaLectura = "Codigo"
        SubFamiliaLookup.cfg04_ColumnaMostrar = "Descripcion"
        IVALookup.Cfg01_ControlEnlace = Cod_Iva
        IVALookup.cfg02_TablaLectura = "Iva"
        IVALookup.cfg03_ColumnaLectura = "Codigo"
        IVALookup.cfg04_ColumnaMostrar = "Iva"
        ProveedorLookup.Cfg01_ControlEnlace = CodigoProveedor
        ProveedorLookup.cfg02_TablaLectura = "Proveedores"
        ProveedorLookup.cfg03_ColumnaLectura = "Codigo"
        ' The supplier lookup shows Nombre rather than a description, in line with the supplier
        ' search columns (Codigo, Nombre, Poblacion).
        ProveedorLookup.cfg04_ColumnaMostrar = "Nombre"
        IVAVLookup.Cfg01_ControlEnlace = Cod_IvaVentaTPV
        IVAVLookup.cfg02_TablaLectura = "Iva"
        IVAVLookup.cfg03_ColumnaLectura = "Codigo"
        IVAVLookup.cfg04_ColumnaMostrar = "Iva"
        CADepartamento.Cfg01_ControlEnlace = Cod_Depto_Venta
        CADepartamento.cfg02_TablaLectura = "Departamentos"
        CADepartamento.cfg03_ColumnaLectura = "Codigo"
        CADepartamento.cfg04_ColumnaMostrar = "Descripcion"
        CaMenu.Cfg01_ControlEnlace = CodigoAsocTipoMenu
        CaMenu.cfg02_TablaLectura = "DefinicionMenu"
        CaMenu.cfg03_ColumnaLectura = "Codigo"
        CaMenu.cfg04_ColumnaMostrar = "Descripcion"
        CaPack.Cfg01_ControlEnlace = CodigoAsocPack
        CaPack.cfg02_TablaLectura = "DefinicionPacks"
        CaPack.cfg03_ColumnaLectura = "Codigo"
        CaPack.cfg04_ColumnaMostrar = "Descripcion"
        CaPack2.Cfg01_ControlEnlace = CodigoAsocPackReceta
        CaPack2.cfg02_TablaLectura = "DefinicionPacks"
        CaPack2.cfg03_ColumnaLectura = "Codigo"
        CaPack2.cfg04_ColumnaMostrar = "Descripcion"
        CaPerfilSuplemento.Cfg01_ControlEnlace = CodigoAsocPerfilSuplementos
        CaPerfilSuplemento.cfg02_TablaLectura = "Perfil_Suplementos_Cabecera"
        CaPerfilSuplemento.cfg03_ColumnaLectura = "Codigo"
        CaPerfilSuplemento.cfg04_ColumnaMostrar = "Descripcion"
        CaFastFood.Cfg01_ControlEnlace = CodigoAsocFastFood
        CaFastFood.cfg02_TablaLectura = "DefinicionFastFood"
        CaFastFood.cfg03_ColumnaLectura = "Codigo"
        CaFastFood.cfg04_ColumnaMostrar = "Descripcion"
        CaSugerencia.Cfg01_ControlEnlace = CodigoAsocSugerencias
        CaSugerencia.cfg02_TablaLectura = "Sugerencias"
        CaSugerencia.cfg03_ColumnaLectura = "Codigo"
        CaSugerencia.cfg04_ColumnaMostrar = "Descripcion"
        ' Lookup for the second supplement-profile field, PerfilSuplementos_Jalsavelnda. It reads
        ' the same table and columns as CaPerfilSuplemento but is linked to a different field.
        CaPerfilSuplementoAc.Cfg01_ControlEnlace = PerfilSuplementos_Jalsavelnda
        CaPerfilSuplementoAc.cfg02_TablaLectura = "Perfil_Suplementos_Cabecera"
        CaPerfilSuplementoAc.cfg03_ColumnaLectura = "Codigo"
        CaPerfilSuplementoAc.cfg04_ColumnaMostrar = "Descripcion"

        '21/01/2011-> [8816]
        SDO_Depar_AplicarBuscar.Cfg01_ControlEnlace = Cod_Depto_Aplicar
        ' Despite their prefix, the three SDO_Depar_Aplicar controls here are linked to
        ' Cod_Depto_Aplicar, not to SDO_Depar_Aplicar.
        SDO_Depar_AplicarBuscar.Cfg02_TablaSQL = "Departamentos"
        SDO_Depar_AplicarBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion,Descripcion_Abreviada"
        SDO_Depar_AplicarMantenimiento.Cfg01_ControlEnlace = Cod_Depto_Aplicar
        SDO_Depar_AplicarMantenimiento.Cfg02_FormMto = GetType(DepartmentEditorForm)
        SDO_Depar_AplicarLabelLookup.Cfg01_ControlEnlace = Cod_Depto_Aplicar
        SDO_Depar_AplicarLabelLookup.cfg02_TablaLectura = "Departamentos"
        SDO_Depar_AplicarLabelLookup.cfg03_ColumnaLectura = "Codigo"
        SDO_Depar_AplicarLabelLookup.cfg04_ColumnaMostrar = "Descripcion"
        ' The PApoyo_Tactil_SetaMaxiPantalla field follows the same three-control pattern on
        ' MaxiPantalla_Cabecera.
        PApoyo_Tactil_SetaBuscar.Cfg01_ControlEnlace = PApoyo_Tactil_SetaMaxiPantalla
        PApoyo_Tactil_SetaBuscar.Cfg02_TablaSQL = "MaxiPantalla_Cabecera"
        PApoyo_Tactil_SetaBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        PApoyo_Tactil_SetaMantenimiento.Cfg01_ControlEnlace = PApoyo_Tactil_SetaMaxiPantalla
        PApoyo_Tactil_SetaMantenimiento.Cfg02_FormMto = GetType(MaxiPantallaEditorForm)
        PApoyo_Tactil_SetaLabelLookup.Cfg01_ControlEnlace = PApoyo_Tactil_SetaMaxiPantalla
        PApoyo_Tactil_SetaLabelLookup.cfg02_TablaLectura = "MaxiPantalla_Cabecera"
        PApoyo_Tactil_SetaLabelLookup.cfg03_ColumnaLectura = "Codigo"
        PApoyo_Tactil_SetaLabelLookup.cfg04_ColumnaMostrar = "Descripcion"

        ' In the reduced version this whole block is skipped. The alternative-code, purchase and
        ' warehouse grids then keep their default captions, widths and Tipo editor.
        If Not FeatureFlags.IsReducedVersion() Then

            'setas lista de tipos del grid de codigos alternativos
            With CodPvs.DisplayLayout
                ' A value list keyed "Lista1" maps stored type codes to text: a row whose Tipo is
                ' 2 shows "Venta", and 3 shows "Compra/Venta".
                .ValueLists.Add("Lista1")
                .ValueLists("Lista1").ValueListItems.Add(1, "Compra")
                .ValueLists("Lista1").ValueListItems.Add(2, "Venta")
                .ValueLists("Lista1").ValueListItems.Add(3, "Compra/Venta")

                ' DisplayText makes the cell show the item's text instead of the stored number.
                .ValueLists("Lista1").DisplayStyle = Infragistics.Win.ValueListDisplayStyle.DisplayText

                ' Tipo is checked before use because, unlike the captions below, a missing column
                ' here would break the binding. DropDownList limits edits to the three list items.
                If .Bands(0).Columns.Exists("Tipo") Then
                    .Bands(0).Columns("Tipo").ValueList = .ValueLists("Lista1")
                    .Bands(0).Columns("Tipo").Style = ColumnStyle.DropDownList
                End If
            End With

            'setas dataGridPedidosPendientes
            If Not FeatureFlags.EsCanada() Then
                ' Purchase grids, skipped for Canada. Their columns are indexed by name with no
                ' existence check, so each bound band must already contain every column named
                ' here.
                With CodProveedor.DisplayLayout.Bands(0)
                    .Columns("Articulo").Header.Caption = Traduc(407)
                    .Columns("Descripcion").Header.Caption = Traduc(51)
                    .Columns("Unidades").Header.Caption = Traduc(2663)
                    .Columns("PMC").Header.Caption = Traduc(2469)
                    .Columns("UPC").Header.Caption = Traduc(2473)
                    .Columns("Total_A_PMC").Header.Caption = Traduc(3268)
                    .Columns("Total_A_UPC").Header.Caption = Traduc(3270)
                    .Columns("Articulo").Width = 150
                    .Columns("Descripcion").Width = 300
                End With
                'setas dgCapaLineasTarifasPromociones
                With CodAux.DisplayLayout.Bands(0)
                    .Columns("Numero").Header.Caption = Traduc(1462)
                    .Columns("Descripcion").Header.Caption = Traduc(51)
                    .Columns("Coeficiente").Header.Caption = Traduc(3259)
                    .Columns("UPC").Header.Caption = Traduc(2473)
                    .Columns("UDto").Header.Caption = Traduc(3273)
                    .Columns("Descripcion").Width = 225
                End With
                'setas datagridLineasTarifaComprasOfertas
                With CodTrf.DisplayLayout.Bands(0)
                    ' Nombre_Proveedor is added as an unbound column when the data does not supply
                    ' it, so that the caption lookup just below finds it.
                    If .Columns.Exists("Nombre_Proveedor") = False Then .Columns.Add("Nombre_Proveedor")

                    .Columns("Codigo_Proveedor").Header.Caption = Traduc(1036)
                    .Columns("Nombre_Proveedor").Header.Caption = Traduc(3276)
                    .Columns("Precio").Header.Caption = Traduc(1565)
                    .Columns("Dto").Header.Caption = Traduc(116)
                    .Columns("Uds_Regaladas").Header.Caption = Traduc(3279)
                    .Columns("Intervalo_Uds_Regaladas").Header.Caption = Traduc(3281)
                    .Columns("Fecha_Inicial").Header.Caption = Traduc(3282)
                    .Columns("Fecha_Final").Header.Caption = Traduc(3283)
                End With
                'setas DataGridLineasTarifasProveedor
                With CodSubTrf.DisplayLayout.Bands(0)
                    If .Columns.Exists("Nombre_Proveedor") = False Then .Columns.Add("Nombre_Proveedor")

                    .Columns("Codigo_Proveedor").Header.Caption = Traduc(1036)
                    .Columns("Nombre_Proveedor").Header.Caption = Traduc(3276)
                    .Columns("Precio").Header.Caption = Traduc(1565)
                    .Columns("Dto").Header.Caption = Traduc(116)
                    .Columns("Precio_Final").Header.Caption = Traduc(3284)
                    .Columns("Fecha").Header.Caption = Traduc(24)
                    .Columns("Uds").Header.Caption = Traduc(2663)
                    .Columns("UdsRegalo").Header.Caption = Traduc(3287)
                End With
            End If
            'setas DataGridStockAlmacenes
            With CodAlm.DisplayLayout.Bands(0)
                ' The warehouse grid runs for Canada too (it sits outside the EsCanada test).
                ' Nombre_Almacen is added when missing, for the same reason as Nombre_Proveedor
                ' above.
                If .Columns.Exists("Nombre_Almacen") = False Then .Columns.Add("Nombre_Almacen")

                .Columns("Codigo_Almacen").Header.Caption = Traduc(3289)
                .Columns("Nombre_Almacen").Header.Caption = Traduc(3290)
                .Columns("Stock_Minimo").Header.Caption = Traduc(3291)
                .Columns("Stock_Maximo").Header.Caption = Traduc(3293)
                .Columns("Uds_Iniciales").Header.Caption = Traduc(3294)
                .Columns("Uds_Compras").Header.Caption = Traduc(3295)
                .Columns("Uds_Ventas").Header.Caption = Traduc(3296)
                .Columns("Uds_Regularizacion_In").Header.Caption = Traduc(3297)
                .Columns("Uds_Regularizacion_Out").Header.Caption = Traduc(3299)
                .Columns("Uds_Traspaso_In").Header.Caption = Traduc(3302)
                .Columns("Uds_Traspaso_Out").Header.Caption = Traduc(3303)
                .Columns("Uds_Fabricacion_In").Header.Caption = Traduc(3306)
                .Columns("Uds_Fabricacion_Out").Header.Caption = Traduc(3309)
                .Columns("Stock_Actual").Header.Caption = Traduc(3313)
                .Columns("Nombre_Almacen").Width = 300
            End With


            'setas grid de codigos alternativos
            With CodPvs.DisplayLayout.Bands(0)
                ' This is a second pass over the CodPvs band, after the Tipo value list was
                ' attached above. Only Nombre_Proveedor is guarded; the other four columns must
                ' already be present.
                If .Columns.Exists("Nombre_Proveedor") = False Then .Columns.Add("Nombre_Proveedor")

                .Columns("Codigo_Alternativo").Header.Caption = Traduc(3314)
                .Columns("Codigo_Proveedor").Header.Caption = Traduc(1036)
                .Columns("Unidades").Header.Caption = Traduc(2663)
                .Columns("Tipo").Header.Caption = Traduc(747)
                .Columns("Nombre_Proveedor").Header.Caption = Traduc(2775)
                .Columns("Nombre_Proveedor").Width = 300

            End With

        End If

        ' The sales tariff grid is configured only when sales tariffs are in use. Otherwise it
        ' keeps its default layout.
        If FeatureFlags.UsaTarifasVenta() Then
            'gridLineasTarifasVenta
            With CodTrfValLin.DisplayLayout.Bands(0)
                If .Columns.Exists("Nombre_Tarifa") = False Then .Columns.Add("Nombre_Tarifa")

                .Columns("Codigo_Tarifa").Header.Caption = Traduc(2561)
                .Columns("Nombre_Tarifa").Header.Caption = Traduc(51)
                ' The tax short name from the general parameters is inserted at the {0}
                ' placeholder of the text returned by Traduc(2574) or Traduc(2573). If that text
                ' has no placeholder, the name is simply dropped.
                .Columns("Precio_Sin_IVA").Header.Caption = String.Format(Traduc(2574), AppState.GeneralParams.Nombre_Impuesto_Corto)
                .Columns("Precio_Con_IVA").Header.Caption = String.Format(Traduc(2573), AppState.GeneralParams.Nombre_Impuesto_Corto)
                .Columns("Dto1").Header.Caption = Traduc(3317)
                .Columns("Dto2").Header.Caption = Traduc(3318)
                ' The five commission columns share one text and differ only by the digit appended
                ' to it, for example Traduc(3323) followed by "3" for Comision3.
                .Columns("Comision1").Header.Caption = Traduc(3323) + "1" '"Comisión 1"
                .Columns("Comision2").Header.Caption = Traduc(3323) + "2" '"Comisión 2"
                .Columns("Comision3").Header.Caption = Traduc(3323) + "3" '"Comisión 3"
                .Columns("Comision4").Header.Caption = Traduc(3323) + "4" '"Comisión 4"
                .Columns("Comision5").Header.Caption = Traduc(3323) + "5" '"Comisión 5"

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

        'setas gr capa alergenos.
        With CodAlergias.DisplayLayout.Bands(0)
            ' Descripcion is added first so that the hide loop also covers it, and it is then
            ' shown again by name.
            If Not (.Columns.Exists("Descripcion")) Then
                .Columns.Add("Descripcion")
            End If

            ' Every column, whether bound or added, is hidden. Only the two shown just below stay
            ' visible, whatever else the data source brings.
            For I As Integer = 0 To .Columns.Count - 1
                .Columns(I).Hidden = True
            Next

            .Columns("Cod_Alergia").Hidden = False
            .Columns("Descripcion").Hidden = False

            .Columns("Cod_Alergia").Width = 90
            .Columns("Descripcion").Width = 700

            .Columns("Cod_Alergia").Header.Caption = Traduc(15763)

            .Columns("Descripcion").Header.Caption = Traduc(51)
        End With

        'setas de formato del grid de perfil de suplementos
        With CodPerfilSuplementos.DisplayLayout.Bands(0)
            ' The supplement profile grid uses the same hide-everything-then-show-two pattern as
            ' the allergen grid, with Codigo_PerfilSuplementos as the code column.
            If Not (.Columns.Exists("Descripcion")) Then
                .Columns.Add("Descripcion")
            End If

            For I As Integer = 0 To .Columns.Count - 1
                .Columns(I).Hidden = True
            Next

            .Columns("Codigo_PerfilSuplementos").Hidden = False
            .Columns("Descripcion").Hidden = False

            .Columns("Codigo_PerfilSuplementos").Width = 70
            .Columns("Descripcion").Width = 400

            .Columns("Codigo_PerfilSuplementos").Header.Caption = Traduc(22577)

            .Columns("Descripcion").Header.Caption = Traduc(51)
        End With


        '05/04/2011-> [4120]
        BuscarPlu1.Cfg01_ControlEnlace = SDO_Plu_Aplicar
        ' Unlike the article searches above, this one has no Articulo_Inactivo filter, so inactive
        ' articles are listed too.
        BuscarPlu1.Cfg02_TablaSQL = "Articulos"
        BuscarPlu1.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        '21/07/2014-> [11321]
        BuscarDepartamento1.Cfg01_ControlEnlace = SDO_Depar_Aplicar
        ' This search fills SDO_Depar_Aplicar, the same field served by SDODEptoMto above.
        BuscarDepartamento1.Cfg02_TablaSQL = "Departamentos"
        BuscarDepartamento1.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        'Manteniemiento y lookup colgado de la tabla de Perfiles de LOTES
        BuscarLotesPerfiles.Cfg01_ControlEnlace = ULote_Trazabilidad_Origen
        ' Lot profiles are keyed on Perfil and shown by Nombre rather than Codigo and Descripcion.
        ' The search, maintenance and lookup controls all use that pair.
        BuscarLotesPerfiles.Cfg02_TablaSQL = "Lotes_Perfiles"
        BuscarLotesPerfiles.Cfg03_ColumnasSQL = "Perfil,Nombre"
        Mto_Lote_Trazabilidad_Perfil.Cfg01_ControlEnlace = ULote_Trazabilidad_Origen
        Mto_Lote_Trazabilidad_Perfil.Cfg02_FormMto = GetType(LotesPerfilesForm)
        Lkp_Lote_Trazabilidad_Perfil.Cfg01_ControlEnlace = ULote_Trazabilidad_Origen
        Lkp_Lote_Trazabilidad_Perfil.cfg02_TablaLectura = "Lotes_Perfiles"
        Lkp_Lote_Trazabilidad_Perfil.cfg03_ColumnaLectura = "Perfil"
        Lkp_Lote_Trazabilidad_Perfil.cfg04_ColumnaMostrar = "Nombre"

        '27/09/2012-> [10644]
        Oferta2_Plu_RegaloBuscar.Cfg01_ControlEnlace = Oferta2_Plu_Regalo
        ' The gift article search has no inactive filter either. Its lookup just below reads
        ' Descripcion from Articulos.
        Oferta2_Plu_RegaloBuscar.Cfg02_TablaSQL = "Articulos"
        Oferta2_Plu_RegaloBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        Oferta2_Plu_RegaloLookupLabel.Cfg01_ControlEnlace = Oferta2_Plu_Regalo
        Oferta2_Plu_RegaloLookupLabel.cfg02_TablaLectura = "Articulos"
        Oferta2_Plu_RegaloLookupLabel.cfg03_ColumnaLectura = "Codigo"
        Oferta2_Plu_RegaloLookupLabel.cfg04_ColumnaMostrar = "Descripcion"

        '27/09/2012-> [10644]
        Oferta2_Dep_RegaloBuscar.Cfg01_ControlEnlace = Oferta2_Dep_Regalo
        Oferta2_Dep_RegaloBuscar.Cfg02_TablaSQL = "Departamentos"
        Oferta2_Dep_RegaloBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        Oferta2_Dep_RegaloLookupLabel.Cfg01_ControlEnlace = Oferta2_Dep_Regalo
        Oferta2_Dep_RegaloLookupLabel.cfg02_TablaLectura = "Departamentos"
        Oferta2_Dep_RegaloLookupLabel.cfg03_ColumnaLectura = "Codigo"
        Oferta2_Dep_RegaloLookupLabel.cfg04_ColumnaMostrar = "Descripcion"

        '31/01/2019-> [11032]
        SDO_Depar_Aplicar_PromoBuscar.Cfg01_ControlEnlace = SDO_Depar_Aplicar_Promo
        ' Promotion department field, with the same search and lookup pair as the gift department
        ' above.
        SDO_Depar_Aplicar_PromoBuscar.Cfg02_TablaSQL = "Departamentos"
        SDO_Depar_Aplicar_PromoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SDO_Depar_Aplicar_PromoLookupLabel.Cfg01_ControlEnlace = SDO_Depar_Aplicar_Promo
        SDO_Depar_Aplicar_PromoLookupLabel.cfg02_TablaLectura = "Departamentos"
        SDO_Depar_Aplicar_PromoLookupLabel.cfg03_ColumnaLectura = "Codigo"
        SDO_Depar_Aplicar_PromoLookupLabel.cfg04_ColumnaMostrar = "Descripcion"


        'Proporciones
        Lbl_Precio_Por_Unidad.Location = New System.Drawing.Point(CInt(Math.Floor((CalculoTotalesProporcionGroupBox.Width - Lbl_Precio_Por_Unidad.Width) / 2)), CInt(220 * ClsAutoScale.ProporcionHeight()))
        ' Each control is centred horizontally inside its group box and placed at a fixed height
        ' that is scaled by ClsAutoScale.ProporcionHeight. With a box width of 401 and a label
        ' width of 150, X = Floor(251 / 2) = 125. With a scale of 1.25, Y = 275. A control wider
        ' than its box gets a negative X. Widths are read only now, so a later size change keeps
        ' the old X.
        Lbl_Precio_Por_Unidad_1.Location = New System.Drawing.Point(CInt(Math.Floor((CalculoTotalesProporcionGroupBox.Width - Lbl_Precio_Por_Unidad_1.Width) / 2)), CInt(220 * ClsAutoScale.ProporcionHeight()))
        Lbl_Precio_Por_Unidad_2.Location = New System.Drawing.Point(CInt(Math.Floor((CalculoTotalesProporcionGroupBox.Width - Lbl_Precio_Por_Unidad_2.Width) / 2)), CInt(220 * ClsAutoScale.ProporcionHeight()))
        Lbl_Precio_Por_Unidad_3.Location = New System.Drawing.Point(CInt(Math.Floor((CalculoTotalesProporcionGroupBox.Width - Lbl_Precio_Por_Unidad_3.Width) / 2)), CInt(220 * ClsAutoScale.ProporcionHeight()))
        GroupBoxOferta5.Location = New System.Drawing.Point(CInt(Math.Floor((CalculoTotalesProporcionGroupBox.Width - GroupBoxOferta5.Width) / 2)), CInt(220 * ClsAutoScale.ProporcionHeight()))
        ' This label is centred inside GroupBoxOfertasHOS, not inside
        ' CalculoTotalesProporcionGroupBox like the five controls above.
        Lbl_Precio_Por_Unidad_4.Location = New System.Drawing.Point(CInt(Math.Floor((GroupBoxOfertasHOS.Width - Lbl_Precio_Por_Unidad_4.Width) / 2)), CInt(220 * ClsAutoScale.ProporcionHeight()))

        '27-04-2017-> [11883]
        'F.Critica.:  Se Modifica el formato de decimales: 2-->4; para evitar error/desconocimiento
        TellaNoTCU.ConfigurarDecimales(zFormatStr.TipoDecimales.Basico, -1, False, False)
        ' TellaNoTCU and TellaNoPMP show 4 decimals, Importe_Inicial and TellaNoPMS show 6, and the rest
        ' show 2. The other arguments match across all calls except the last flag.
        Importe_InicialTellaNoLabelFormat.ConfigurarDecimales(zFormatStr.TipoDecimales.Basico, -1, False, True)
        TellaNoPMP.ConfigurarDecimales(zFormatStr.TipoDecimales.Basico, -1, False, False)
        ' From TellaNoPMS down, every call passes True as the last flag. Only TellaNoTCU and
        ' TellaNoPMP pass False.
        TellaNoPMS.ConfigurarDecimales(zFormatStr.TipoDecimales.Basico, -1, False, True)
        TellaNoUCUPC.ConfigurarDecimales(zFormatStr.TipoDecimales.Basico, -1, False, True)
        UPCCMtoLabelFormat.ConfigurarDecimales(zFormatStr.TipoDecimales.Basico, -1, False, True)
        TellaNoPAFN.ConfigurarDecimales(zFormatStr.TipoDecimales.Basico, -1, False, True)
        Total_Escandallo_A_UPCCMtoLabelFormat.ConfigurarDecimales(zFormatStr.TipoDecimales.Basico, -1, False, True)

        '11/02/2019
        If FeatureFlags.EsCanada() Then

            ' Contador starts at zero and is incremented before use, so the three grids get the
            ' values 1, 2 and 3 in array order.
            Dim Contador As Decimal
            Dim cms() As CapaUtil.TellaNoGrid = {CodDefinicionTyC_1, CodDefinicionTyC_2, CodDefinicionTyC_3}

            ' Each TyC definition grid gets the same caption, filter and line-edit set-up. Only
            ' its NumD value differs, and that value comes from the grid's position in the array.
            For Each cm As CapaUtil.TellaNoGrid In cms
                With cm.DisplayLayout.Bands(0)
                    .Columns("Descripcion").Header.Caption = Traduc(51)
                    .Columns("Descripcion").Width = 100
                    Contador = Contador + 1
                    ' The old conditions are cleared before the new one is added, so rerunning
                    ' this leaves a single NumD condition per grid instead of piling them up.
                    .ColumnFilters("NumD").ClearFilterConditions()
                    .ColumnFilters("NumD").FilterConditions.Add(FilterComparisionOperator.Match, Contador)
                End With
                ' Line editing is turned on after the filter, and the column names NumD and
                ' Posicion_Visual are passed along with Articulo.
                cm.LinEd_Activar(0, Articulo, 7, "NumD", "Posicion_Visual", False)
                cm.ActivaControlBorradoDesdeClaseMto(Articulo)
                ' ArribaAbajo is set on all three grids, together with deletion control bound to
                ' Articulo on the line before.
                cm.ArribaAbajo = True
            Next

            'Material por Alternativos
            With CodCombinacionesTyC.DisplayLayout.Bands(0)
                ' The five price columns share Traduc(2837) and are told apart by a space and a
                ' digit.
                .Columns("PVP1").Header.Caption = Traduc(2837) + " 1"
                .Columns("PVP2").Header.Caption = Traduc(2837) + " 2"
                .Columns("PVP3").Header.Caption = Traduc(2837) + " 3"
                .Columns("PVP4").Header.Caption = Traduc(2837) + " 4"
                .Columns("PVP5").Header.Caption = Traduc(2837) + " 5"
                '05/04/2022
                .Columns("PReb1").Header.Caption = Traduc(3330) + "1"
                ' The rebate price and rebate discount columns are paired by their appended digit,
                ' 1 to 3. Unlike the PVP captions, these have no space before the digit.
                .Columns("DtoReb1").Header.Caption = Traduc(3331) + "1"

                .Columns("PReb2").Header.Caption = Traduc(3330) + "2"
                .Columns("DtoReb2").Header.Caption = Traduc(3331) + "2"

                .Columns("PReb3").Header.Caption = Traduc(3330) + "3"
                .Columns("DtoReb3").Header.Caption = Traduc(3331) + "3"

                .Columns("CodigoAlternativo").Header.Caption = Traduc(21059)
            End With

            ' IgnorarDescartadoLineas is set on all four TyC grids, so the three definition grids
            ' and the combinations grid behave alike.
            CodDefinicionTyC_1.IgnorarDescartadoLineas = True
            CodDefinicionTyC_2.IgnorarDescartadoLineas = True
            CodDefinicionTyC_3.IgnorarDescartadoLineas = True
            CodCombinacionesTyC.IgnorarDescartadoLineas = True

        End If

    End Sub

End Class
