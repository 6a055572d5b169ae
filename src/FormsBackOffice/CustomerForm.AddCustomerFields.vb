' Registers the customer form's controls and grid columns with the zClsFoco passed to the
' cfg_OrdenControles event, in the order the Add calls run. Each call pairs a control with a
' zModTipos.TipoRes kind, an optional value and an optional zClsRestriccion. Four restriction
' objects are built first so they exist before any column that uses them is registered. Two shared
' flags on Clientes decide which blocks are added: _NO_PROCESOS_VENTANAS_TRABAJO switches between
' the commercial, bank and price-grid fields and a single NumericValueEditor, and _IMPORTACIONES
' adds two label-format controls at the end.
Imports CapaUtil

Partial Public Class CustomerForm
    Inherits zFormBase

    ''' <summary>
    ''' Runs as the handler of this form's cfg_OrdenControles event and only adds entries to x, so
    ''' the sequence of calls below is the sequence x receives; moving a call changes that order.
    ''' </summary>
    Private Sub AddCustomerFields(ByVal x As zClsFoco) Handles Me.cfg_OrdenControles

        ' A search-button restriction over the Articulos table. SQL_Columnas lists the four
        ' columns used for the lookup. This object is attached to the Articulo column of
        ' uGrid_Clientes_Precios further down.
        Dim R_Articulo As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        With R_Articulo
            .ColumnaBotonBusqueda = True
            .SQL_Tabla = "Articulos"
            .SQL_Columnas = "Codigo,Descripcion,Descripcion_Abreviada,Cod_Depto_Venta"

            ' The GridInfo settings link the lookup to the grid: a match is searched by Codigo,
            ' and its Descripcion is written into the grid column named by
            ' GridInfo_ColumnaDestino, which is the Descripcion column registered below as not
            ' editable.
            .GridInfo_Tabla = "Articulos"
            .GridInfo_Buscar = "Codigo"
            .GridInfo_Mostrar = "Descripcion"
            .GridInfo_ColumnaDestino = "Descripcion"
        End With

        ' The same pattern as R_Articulo for transport agencies, towns and departments, but with
        ' no GridInfo settings, so only the table and the columns to list are set.
        Dim RAgencias As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        With RAgencias
            .ColumnaBotonBusqueda = True
            .SQL_Tabla = "Agencias_Transporte"
            .SQL_Columnas = "Codigo,Nombre"
        End With

        Dim RPob As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        With RPob
            .ColumnaBotonBusqueda = True
            .SQL_Tabla = "Poblaciones"
            .SQL_Columnas = "Codigo,Poblacion,Provincia"
        End With

        Dim RDepto As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        With RDepto
            .ColumnaBotonBusqueda = True
            .SQL_Tabla = "Departamentos"
            .SQL_Columnas = "Codigo,Descripcion,Descripcion_Abreviada"
        End With

        ' General customer fields registered for every configuration. TipoRes.Ninguna with two
        ' Nothing arguments means no special kind, no value and no restriction.
        x.Add(Me.Codigo, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Nombre_Fiscal, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Nombre_Comercial, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Direccion, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Direccion2, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Codigo_Postal, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Enviar_Email_Publicidad, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Poblacion, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Provincia, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Pais, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.E_Mail, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Web, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Tel_Fijo, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Telefono2, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Tel_Movil, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Fax, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' Where the third argument is not Nothing, a fixed value goes with the control, here 0 and
        ' on the next call 1; later calls pass 1, 2 or 3 in the same position.
        x.Add(Me.CodigoPaisResidencia_Cliente, zModTipos.TipoRes.Ninguna, 0, Nothing)

        x.Add(Me.TipoDocumento_Cliente, zModTipos.TipoRes.Ninguna, 1, Nothing)

        x.Add(Me.Nif, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' Date.Now is evaluated each time this handler runs, so Fecha_Alta is given the date and
        ' time of that run, under the FechaCorta kind.
        x.Add(Me.Fecha_Alta, zModTipos.TipoRes.FechaCorta, Date.Now, Nothing)

        x.Add(Me.NoEnviar_Documentacion_Email, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Tipo_Cliente, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Numero_Identificacion_Local_TarjetasPrepago, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' A grid is registered with AddGrid first and its columns with AddGridR afterwards, each
        ' column addressed by its name as a string, so these names must match the grid's column
        ' keys.
        x.AddGrid(Me.uGrid_Clientes_CCC, zModTipos.TipoRes.GridEditable, Nothing)

        x.AddGridR(Me.uGrid_Clientes_CCC, "Codigo", zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.AddGridR(Me.uGrid_Clientes_CCC, "Linea", zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Nombre_Fiscal_Largo, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' Everything up to End If is registered only while _NO_PROCESOS_VENTANAS_TRABAJO is False:
        ' sales agent, tax, billing, SEPA, bank data and the customer price grid.
        If Not Clientes._NO_PROCESOS_VENTANAS_TRABAJO Then

            x.Add(Me.Representante, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            ' Commission, retention and discount fields use the Porcentaje kind; the other fields
            ' in this block use Ninguna, except SEPA_Fecha_Mandato, which uses FechaCorta.
            x.Add(Me.Porcen_Comision, zModTipos.TipoRes.Porcentaje, Nothing, Nothing)

            x.Add(Me.Zona, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.Codigo_Iva, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.Tarifa_Cliente, zModTipos.TipoRes.Ninguna, 1, Nothing)

            x.Add(Me.Forma_Pago, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.Tipo_Remesa, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.Una_Fra_Por_Albaran, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.Albaranes_No_Valorados, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.Retencion, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.Porcen_Retencion, zModTipos.TipoRes.Porcentaje, Nothing, Nothing)

            x.Add(Me.Porcen_Retencion_Comercial, zModTipos.TipoRes.Porcentaje, Nothing, Nothing)

            x.Add(Me.Cuenta_PGC, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.Num_Copias_Fra, zModTipos.TipoRes.Ninguna, 1, Nothing)

            x.Add(Me.Descuento, zModTipos.TipoRes.Porcentaje, Nothing, Nothing)

            x.Add(Me.Dia_Pago1, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.Dia_Pago2, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.Inicio_Cta_IBAN, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.Cuenta_Corriente, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.SEPA_IBAM_Anterior, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.SEPA_Cta_Corriente_Anterior, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.SEPA_Estado_Recibos, zModTipos.TipoRes.Ninguna, 1, Nothing)

            x.Add(Me.SEPA_Notificar_Cambio_Cuenta, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.SEPA_BIC, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.SEPA_Notificar_cambio_Banco, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.SEPA_Codigo_Mandato, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.SEPA_Fecha_Mandato, zModTipos.TipoRes.FechaCorta, Nothing, Nothing)

            x.Add(Me.SEPA_Comunicar_Ref_Mandato, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.Nombre_Banco, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.Direccion_Banco, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.Poblacion_Banco, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.Telefono_Banco, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.EMail_Banco, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.Add(Me.SEPA_Codigo_Pais, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            ' The price grid follows the same AddGrid then AddGridR sequence as
            ' uGrid_Clientes_CCC, with Codigo and Linea again registered as plain columns.
            x.AddGrid(Me.uGrid_Clientes_Precios, zModTipos.TipoRes.GridEditable, Nothing)

            x.AddGridR(Me.uGrid_Clientes_Precios, "Codigo", zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            x.AddGridR(Me.uGrid_Clientes_Precios, "Linea", zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            ' The only column given a restriction object; R_Articulo supplies the Articulos search
            ' behind its button.
            x.AddGridR(Me.uGrid_Clientes_Precios, "Articulo", zModTipos.TipoRes.ColumnaBotonBusqueda, Nothing, R_Articulo)

            ' Registered as ColumnaNoEditable because its value comes from the Articulo lookup
            ' through GridInfo_ColumnaDestino.
            x.AddGridR(Me.uGrid_Clientes_Precios, "Descripcion", zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)

            ' Both price columns use the Precio kind, and the two discount columns and the
            ' commission column below use Porcentaje.
            x.AddGridR(Me.uGrid_Clientes_Precios, "Precio_Con_Iva", zModTipos.TipoRes.Precio, Nothing, Nothing)

            x.AddGridR(Me.uGrid_Clientes_Precios, "Precio_Sin_Iva", zModTipos.TipoRes.Precio, Nothing, Nothing)

            x.AddGridR(Me.uGrid_Clientes_Precios, "Dto1", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)

            x.AddGridR(Me.uGrid_Clientes_Precios, "Dto2", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)

            ' Both validity-date columns receive zSQL.FechaMinima() as their value instead of
            ' Nothing.
            x.AddGridR(Me.uGrid_Clientes_Precios, "Fecha_Inicial", zModTipos.TipoRes.FechaCorta, zSQL.FechaMinima(), Nothing)

            x.AddGridR(Me.uGrid_Clientes_Precios, "Fecha_Final", zModTipos.TipoRes.FechaCorta, zSQL.FechaMinima(), Nothing)

            x.AddGridR(Me.uGrid_Clientes_Precios, "Porcen_Comision", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)

        End If

        ' From here the fields are registered again regardless of _NO_PROCESOS_VENTANAS_TRABAJO.
        x.Add(Me.ClienteDePago_EnTicketsPendientes, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' Registered with kind Ninguna rather than FechaCorta, unlike Fecha_Alta, but still given
        ' zSQL.FechaMinima() as its value.
        x.Add(Me.Fecha_Nacimiento, zModTipos.TipoRes.Ninguna, zSQL.FechaMinima(), Nothing)

        x.Add(Me.Hombre_Mujer, zModTipos.TipoRes.Ninguna, 2, Nothing)

        x.Add(Me.Cliente_Habitual, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' The inverse of the earlier condition, so NumericValueEditor is registered only in the
        ' configuration that skips the block above, and the two sets never appear together.
        If Clientes._NO_PROCESOS_VENTANAS_TRABAJO Then
            x.Add(Me.NumericValueEditor, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        End If

        x.Add(Me.Ficha_Entrada1, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Ficha_Entrada2, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Ficha_Entrada3, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Ficha_Entrada4, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Ficha_Entrada5, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' The three reminder dates take zSQL.FechaMinima(), while their descriptions and the
        ' day-of-month and day fields that follow take Nothing.
        x.Add(Me.Recordatorio_Fecha1, zModTipos.TipoRes.Ninguna, zSQL.FechaMinima(), Nothing)

        x.Add(Me.Recordatorio_Descripcion1, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Recordatorio_Fecha2, zModTipos.TipoRes.Ninguna, zSQL.FechaMinima(), Nothing)

        x.Add(Me.Recordatorio_Descripcion2, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Recordatorio_Fecha3, zModTipos.TipoRes.Ninguna, zSQL.FechaMinima(), Nothing)

        x.Add(Me.Recordatorio_Descripcion3, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Recordatorio_DiaMes1, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Recordatorio_DiaMes2, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Recordatorio_DescDiaMes1, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Recordatorio_DiaMes3, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Recordatorio_DiaMes4, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Recordatorio_DescDiaMes2, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Recordatorio_DiaMes5, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Recordatorio_DiaMes6, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Recordatorio_DescDiaMes3, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Recordatorio_Dia1, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Recordatorio_DescDia1, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Recordatorio_Dia2, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Recordatorio_DescDia2, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Recordatorio_Dia3, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Recordatorio_DescDia3, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.CodigoAlternativoCliente, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Serie_Venta_Tpv, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Serie_Venta_Tpv2, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Serie_Venta_Tpv3, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' Point-of-sale options carrying fixed values: 3 here, and 1 for Tpv_QueTarifaAplicar and
        ' Tipo_Precio.
        x.Add(Me.Opcion_Documentos_Tpv, zModTipos.TipoRes.Ninguna, 3, Nothing)

        x.Add(Me.Facturar_Desde_Tpv_Que_Hacer, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Tpv_QueTarifaAplicar, zModTipos.TipoRes.Ninguna, 1, Nothing)

        x.Add(Me.Tipo_Precio, zModTipos.TipoRes.Ninguna, 1, Nothing)

        x.Add(Me.Aplicar_Ofertas_En_TPV, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Fecha_CaducidadTarjeta, zModTipos.TipoRes.FechaCorta, zSQL.FechaMinima(), Nothing)

        ' CDec(0) passes a Decimal zero rather than the Integer literals used elsewhere, so this
        ' control's value has Decimal type.
        x.Add(Me.Num_Perfil_DepArt, zModTipos.TipoRes.Ninguna, CDec(0), Nothing)

        x.Add(Me.Cliente_Inactivo, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Motivo_Cliente_Inactivo, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.Observaciones, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(Me.AvisosEnAlbaranes, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' The last two controls are added only when _IMPORTACIONES is True, and always after every
        ' other field.
        If Clientes._IMPORTACIONES Then

            x.Add(Me.LabelFormatPrimary, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            x.Add(Me.LabelFormatSecondary, zModTipos.TipoRes.Ninguna, zSQL.FechaMinima(), Nothing)

        End If

    End Sub

End Class
