' Configures the article editing form on top of zFormBase through two event handlers.
' ActivateTable hands the base form the Articulo maintenance object, the DsArticulos DataSet and
' the header binding source. AddFormFields registers every editor, option set and the combination
' lines grid in one fixed sequence. Prices come in rows of five: the first is registered by the
' plain price type, and the other four in the row point to one restriction object held in a field.
' As a result, the later prices in a row share settings while separate rows stay independent.
' Nothing here calls either handler directly; both run only when the base form raises its
' configuration events.
Imports CapaUtil

Partial Public Class ProductEditForm
    Inherits zFormBase

#Region " Atributos "
#Region "Atributos No visuales"
    ' Price restrictions shared by the second to fifth price of each row (sale prices, each
    ' portion, the combination's base and optional prices).
    Private RestriccionPVP As New zClsRestriccion(zModTipos.TipoRes.Precio)
    ''' <summary>
    ''' Used only by the second to fifth prices of portion 2; portions 3 to 9 each get their own
    ''' instance on the lines below, so a change to one portion's restriction never reaches another
    ''' portion.
    ''' </summary>
    Private RestriccionProporcion2 As New zClsRestriccion(zModTipos.TipoRes.Precio)
    Private RestriccionProporcion3 As New zClsRestriccion(zModTipos.TipoRes.Precio)
    Private RestriccionProporcion4 As New zClsRestriccion(zModTipos.TipoRes.Precio)
    Private RestriccionProporcion5 As New zClsRestriccion(zModTipos.TipoRes.Precio)
    Private RestriccionProporcion6 As New zClsRestriccion(zModTipos.TipoRes.Precio)
    Private RestriccionProporcion7 As New zClsRestriccion(zModTipos.TipoRes.Precio)
    Private RestriccionProporcion8 As New zClsRestriccion(zModTipos.TipoRes.Precio)
    Private RestriccionProporcion9 As New zClsRestriccion(zModTipos.TipoRes.Precio)
    ''' <summary>
    ''' Shared by Precio_Base_Combinado_2 to Precio_Base_Combinado_5.
    ''' </summary>
    Private RestriccionCombinado As New zClsRestriccion(zModTipos.TipoRes.Precio)
    ''' <summary>
    ''' Shared by Precio_Aux_Combinado_2 to Precio_Aux_Combinado_5, and kept as an instance separate
    ''' from RestriccionCombinado, so changing one does not affect the other row.
    ''' </summary>
    Private RestriccionCombinadoOpcional As New zClsRestriccion(zModTipos.TipoRes.Precio)
    ' The article being edited, with the line tables the form's grids show.
    Private Articulo As New ArticuloMantenimiento(True, True, True, True, True, True, True, True, True, True, True)

#End Region

#End Region

#Region " Métodos "
#Region " Private "
#Region "Coherencias"
    ''' <summary>
    ''' Runs when the base form raises cfg_ActivarTabla. Articulo is created once together with the
    ''' form, so every activation hands over the same instance and its line tables.
    ''' </summary>
    Private Sub ActivateTable(ByVal c As zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        ' The form edits the article maintenance object over its DataSet and header binding source.
        c.Ref_Mto = Articulo
        c.Ref_DataSet = DsArticulos
        c.AddBs(ArticulosBindingSource)
    End Sub

    ''' <summary>
    ''' Runs on the base form's cfg_OrdenControles event and registers controls in exactly the
    ''' sequence written: header fields, sale prices, type and option flags, the portion rows 1 to
    ''' 9, the combination section, then the lines grid. A new control's Add call belongs at the
    ''' point where it should fall in that sequence.
    ''' </summary>
    Private Sub AddFormFields(ByVal af As zClsFoco) Handles Me.cfg_OrdenControles

        af.Add(CodigoUltraMaskedEdit)
        af.Add(DescripcionUltraMaskedEdit)
        af.Add(Codigo_FamiliaUltraTextEditor)
        af.Add(Codigo_SubfamiliaUltraTextEditor)
        af.Add(Descripcion_AbreviadaUltraTextEditor)
        af.Add(Descripcion_TicketUltraTextEditor)
        af.Add(Descripcion_DisplayUltraTextEditor)
        af.Add(Descripcion_CocinaUltraTextEditor)
        af.Add(Codigo_IVA_VentaUltraMaskedEdit)
        af.Add(Impresora_AuxEditorTexto)
        af.Add(Orden_CocinaUltraTextEditor)
        af.Add(Color_FondoUltraColorPicker)
        af.Add(Color_LetraUltraColorPicker)

        'Nuevos
        af.Add(PVP1UltraMaskedEdit, zModTipos.TipoRes.Precio)
        ' PVP1 just above is registered by price type alone, while PVP2 to PVP5 pass Nothing for
        ' the type and rely on the shared RestriccionPVP instead.
        af.Add(PVP2UltraMaskedEdit, Nothing, , RestriccionPVP)
        af.Add(PVP3UltraMaskedEdit, Nothing, , RestriccionPVP)
        af.Add(PVP4UltraMaskedEdit, Nothing, , RestriccionPVP)
        af.Add(PVP5UltraMaskedEdit, Nothing, , RestriccionPVP)
        ' The third argument differs per option set and is passed through unchanged: 1 here and
        ' for Tipo_Receta and Tipo_Asociacion_Combinado, -1 for Tipo_Pedido, and 3 for
        ' Obligatoriedad_Combinado.
        af.Add(TipoUltraOptionSet, , 1) 'Campos Corresponden a tablas.

        ' Registered first and then switched to upper-case casing on the same line, so any text
        ' typed into the reference editor is converted to capitals as it is entered.
        af.Add(ReferenciaUltraTextEditor) : ReferenciaUltraTextEditor.CharacterCasing = CharacterCasing.Upper
        af.Add(Es_Opcion_1UltraCheckEditor)
        af.Add(Es_Opcion_2UltraCheckEditor)
        af.Add(Es_Opcion_3UltraCheckEditor)
        af.Add(Es_Opcion_4UltraCheckEditor)
        af.Add(Precio_Modificable)

        af.Add(Codigo_GrupoUltraTextEditor)
        af.Add(Codigo_SeccionUltraTextEditor)

        af.Add(Tipo_RecetaUltraOptionSet, , 1) 'Campos Corresponden a tablas
        af.Add(Tipo_PedidoUltraOptionSet, , -1) 'Campos Corresponden a tablas

        'PROPORCIONES DE RECETA
        af.Add(Descripcion_Proporcion_1UltraTextEditor)

        'Nuevos
        af.Add(Es_Activar_Proporcion_2UltraCheckEditor)
        ' Portion 1 has only a description, but portions 2 to 9 each add an activation check box,
        ' a description and five prices. In each of these rows, PVP1 is registered by price type
        ' and PVP2 to PVP5 use that portion's own restriction field.
        af.Add(Descripcion_Proporcion_2UltraTextEditor)
        af.Add(PVP1_Proporcion_2UltraMaskedEdit, zModTipos.TipoRes.Precio)
        af.Add(PVP2_Proporcion_2UltraMaskedEdit, Nothing, , RestriccionProporcion2)
        af.Add(PVP3_Proporcion_2UltraMaskedEdit, Nothing, , RestriccionProporcion2)
        af.Add(PVP4_Proporcion_2UltraMaskedEdit, Nothing, , RestriccionProporcion2)
        af.Add(PVP5_Proporcion_2UltraMaskedEdit, Nothing, , RestriccionProporcion2)

        ' Same layout as portion 2, but on RestriccionProporcion3. When copying a portion block,
        ' all four restriction references must change together; a missed one would tie that price
        ' to another portion's restriction object.
        af.Add(Es_Activar_Proporcion_3UltraCheckEditor)
        af.Add(Descripcion_Proporcion_3UltraTextEditor)
        af.Add(PVP1_Proporcion_3UltraMaskedEdit, zModTipos.TipoRes.Precio)
        af.Add(PVP2_Proporcion_3UltraMaskedEdit, Nothing, , RestriccionProporcion3)
        af.Add(PVP3_Proporcion_3UltraMaskedEdit, Nothing, , RestriccionProporcion3)
        af.Add(PVP4_Proporcion_3UltraMaskedEdit, Nothing, , RestriccionProporcion3)
        af.Add(PVP5_Proporcion_3UltraMaskedEdit, Nothing, , RestriccionProporcion3)

        af.Add(Es_Activar_Proporcion_4UltraCheckEditor)
        af.Add(Descripcion_Proporcion_4UltraTextEditor)
        af.Add(PVP1_Proporcion_4UltraMaskedEdit, zModTipos.TipoRes.Precio)
        af.Add(PVP2_Proporcion_4UltraMaskedEdit, Nothing, , RestriccionProporcion4)
        af.Add(PVP3_Proporcion_4UltraMaskedEdit, Nothing, , RestriccionProporcion4)
        af.Add(PVP4_Proporcion_4UltraMaskedEdit, Nothing, , RestriccionProporcion4)
        af.Add(PVP5_Proporcion_4UltraMaskedEdit, Nothing, , RestriccionProporcion4)

        af.Add(Es_Activar_Proporcion_5UltraCheckEditor)
        af.Add(Descripcion_Proporcion_5UltraTextEditor)
        af.Add(PVP1_Proporcion_5UltraMaskedEdit, zModTipos.TipoRes.Precio)
        af.Add(PVP2_Proporcion_5UltraMaskedEdit, Nothing, , RestriccionProporcion5)
        af.Add(PVP3_Proporcion_5UltraMaskedEdit, Nothing, , RestriccionProporcion5)
        af.Add(PVP4_Proporcion_5UltraMaskedEdit, Nothing, , RestriccionProporcion5)
        af.Add(PVP5_Proporcion_5UltraMaskedEdit, Nothing, , RestriccionProporcion5)

        af.Add(Es_Activar_Proporcion_6UltraCheckEditor)
        af.Add(Descripcion_Proporcion_6UltraTextEditor)
        af.Add(PVP1_Proporcion_6UltraMaskedEdit, zModTipos.TipoRes.Precio)
        af.Add(PVP2_Proporcion_6UltraMaskedEdit, Nothing, , RestriccionProporcion6)
        af.Add(PVP3_Proporcion_6UltraMaskedEdit, Nothing, , RestriccionProporcion6)
        af.Add(PVP4_Proporcion_6UltraMaskedEdit, Nothing, , RestriccionProporcion6)
        af.Add(PVP5_Proporcion_6UltraMaskedEdit, Nothing, , RestriccionProporcion6)

        af.Add(Es_Activar_Proporcion_7UltraCheckEditor)
        af.Add(Descripcion_Proporcion_7UltraTextEditor)
        af.Add(PVP1_Proporcion_7UltraMaskedEdit, zModTipos.TipoRes.Precio)
        af.Add(PVP2_Proporcion_7UltraMaskedEdit, Nothing, , RestriccionProporcion7)
        af.Add(PVP3_Proporcion_7UltraMaskedEdit, Nothing, , RestriccionProporcion7)
        af.Add(PVP4_Proporcion_7UltraMaskedEdit, Nothing, , RestriccionProporcion7)
        af.Add(PVP5_Proporcion_7UltraMaskedEdit, Nothing, , RestriccionProporcion7)

        af.Add(Es_Activar_Proporcion_8UltraCheckEditor)
        af.Add(Descripcion_Proporcion_8UltraTextEditor)
        af.Add(PVP1_Proporcion_8UltraMaskedEdit, zModTipos.TipoRes.Precio)
        af.Add(PVP2_Proporcion_8UltraMaskedEdit, Nothing, , RestriccionProporcion8)
        af.Add(PVP3_Proporcion_8UltraMaskedEdit, Nothing, , RestriccionProporcion8)
        af.Add(PVP4_Proporcion_8UltraMaskedEdit, Nothing, , RestriccionProporcion8)
        af.Add(PVP5_Proporcion_8UltraMaskedEdit, Nothing, , RestriccionProporcion8)

        af.Add(Es_Activar_Proporcion_9UltraCheckEditor)
        af.Add(Descripcion_Proporcion_9UltraTextEditor)
        af.Add(PVP1_Proporcion_9UltraMaskedEdit, zModTipos.TipoRes.Precio)
        af.Add(PVP2_Proporcion_9UltraMaskedEdit, Nothing, , RestriccionProporcion9)
        af.Add(PVP3_Proporcion_9UltraMaskedEdit, Nothing, , RestriccionProporcion9)
        af.Add(PVP4_Proporcion_9UltraMaskedEdit, Nothing, , RestriccionProporcion9)
        af.Add(PVP5_Proporcion_9UltraMaskedEdit, Nothing, , RestriccionProporcion9)

        ' The combination section follows, with a check box and description ahead of the two price
        ' rows.
        af.Add(Es_CombinableUltraCheckEditor)
        af.Add(Descripcion_CombinadoUltraTextEditor)

        ' The base and auxiliary combination rows mirror the sale price row: the first price of
        ' each is registered by type, and the other four use RestriccionCombinado or
        ' RestriccionCombinadoOpcional respectively.
        af.Add(Precio_Base_Combinado_1UltraMaskedEdit, zModTipos.TipoRes.Precio)
        af.Add(Precio_Base_Combinado_2UltraMaskedEdit, Nothing, , RestriccionCombinado)
        af.Add(Precio_Base_Combinado_3UltraMaskedEdit, Nothing, , RestriccionCombinado)
        af.Add(Precio_Base_Combinado_4UltraMaskedEdit, Nothing, , RestriccionCombinado)
        af.Add(Precio_Base_Combinado_5UltraMaskedEdit, Nothing, , RestriccionCombinado)

        af.Add(Precio_Aux_Combinado_1UltraMaskedEdit, zModTipos.TipoRes.Precio)
        af.Add(Precio_Aux_Combinado_2UltraMaskedEdit, Nothing, , RestriccionCombinadoOpcional)
        af.Add(Precio_Aux_Combinado_3UltraMaskedEdit, Nothing, , RestriccionCombinadoOpcional)
        af.Add(Precio_Aux_Combinado_4UltraMaskedEdit, Nothing, , RestriccionCombinadoOpcional)
        af.Add(Precio_Aux_Combinado_5UltraMaskedEdit, Nothing, , RestriccionCombinadoOpcional)

        af.Add(Obligatoriedad_CombinadoUltraOptionSet, , 3)
        af.Add(Es_Modificable_CombinadoUltraCheckEditor)
        af.Add(Tipo_Asociacion_CombinadoUltraOptionSet, , 1)
        af.Add(Codigo_Asociacion_CombinadoUltraTextEditor)
        af.Add(Descripcion_Asociacion_CombinadoUltraTextEditor)

        ' The whole grid is registered as editable first, and the per-column calls below then
        ' narrow that editability column by column.
        af.AddGrid(Lineas_CombinadoUltraGrid, zModTipos.TipoRes.GridEditable)   'Líneas obligatorias 5
        ' The column names are strings and are not checked here against the grid's bound table, so
        ' renaming a line-table column requires renaming it in these calls as well.
        af.AddGridR(Lineas_CombinadoUltraGrid, "Codigo", zModTipos.TipoRes.ColumnaNoEditable)
        af.AddGridR(Lineas_CombinadoUltraGrid, "Linea", zModTipos.TipoRes.ColumnaNoEditable)
        af.AddGridR(Lineas_CombinadoUltraGrid, "Codigo_Proveedor", zModTipos.TipoRes.ColumnaNoEditable)
        af.AddGridR(Lineas_CombinadoUltraGrid, "Nombre_Proveedor", zModTipos.TipoRes.ColumnaNoEditable)
        ' Of the six columns registered here, only Unidades is not given ColumnaNoEditable; it
        ' gets TipoRes.Ninguna plus an extra argument of 1, leaving it as the one registered
        ' column the user can change.
        af.AddGridR(Lineas_CombinadoUltraGrid, "Unidades", zModTipos.TipoRes.Ninguna, 1)
        af.AddGridR(Lineas_CombinadoUltraGrid, "Tipo", zModTipos.TipoRes.ColumnaNoEditable)

    End Sub
#End Region

#End Region

#End Region

End Class
