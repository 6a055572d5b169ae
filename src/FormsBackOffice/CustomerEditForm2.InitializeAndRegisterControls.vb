' Registers this customer form's editors and grids with the zClsFoco object that arrives through
' the form's cfg_OrdenControles event, each one tagged with a zModTipos.TipoRes kind and, for
' some, a third argument. The handler first builds a lookup restriction for article codes, then
' hands controls to x one at a time in a fixed sequence. zGlobal.BaseDatosCliente decides which
' groups are included: ObneVan adds LimiteCredito and skips the commercial, bank, SEPA and
' agreed-price blocks, while ClientePelvaRel adds two controls at the very end. Each grid is
' passed to AddGrid before its columns are passed to AddGridR.
Imports CapaUtil

Partial Public Class CustomerEditForm2
	Inherits CapaUtil.zFormBase

	''' <summary>
	''' WithEvents lets handlers in this class attach to these controls with Handles clauses. Of the
	''' fields declared here, the caption labels, AssociatedLabelEditor and ToolbarSaveButton are
	''' never passed to x below; only the editors are registered.
	''' </summary>
	Friend WithEvents AssociatedLabelEditor As CapaUtil.TellaNoLabelAsociado
	Friend WithEvents CaptionLabelOne As System.Windows.Forms.Label
	Friend WithEvents Num_Perfil_DepArt As CapaUtil.TellaNoEditorNumerico
	Friend WithEvents Fecha_CaducidadTarjeta As CapaUtil.TellaNoEditorFecha
	''' <summary>
	''' The numbered labels are Private, so unlike the Friend editors they can only be reached from
	''' inside CustomerEditForm2.
	''' </summary>
	Private WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents Motivo_Cliente_Inactivo As CapaUtil.TellaNoEditorTexto
	Friend WithEvents CaptionLabelTwo As System.Windows.Forms.Label
	Friend WithEvents Cliente_Inactivo As CapaUtil.TellaNoEditorCheck
	Friend WithEvents Numero_Identificacion_Local_TarjetasPrepago As CapaUtil.TellaNoEditorTexto
	Friend WithEvents CaptionLabelThree As System.Windows.Forms.Label
	Private WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents TipoDocumento_Cliente As CapaUtil.TellaNoEditorCombo
	Private WithEvents Label29 As System.Windows.Forms.Label
	Friend WithEvents CodigoAlternativoCliente As CapaUtil.TellaNoEditorTexto
	Private WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents CodigoPaisResidencia_Cliente As CapaUtil.TellaNoEditorCombo
	Private WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents Fecha_Nacimiento As CapaUtil.TellaNoEditorFecha
	Friend WithEvents ToolbarSaveButton As System.Windows.Forms.ToolStripButton
	Friend WithEvents Codigo_Postal As CapaUtil.TellaNoEditorTexto
	Friend WithEvents Tipo_Cliente As CapaUtil.TellaNoEditorNumerico
	Friend WithEvents Zona As CapaUtil.TellaNoEditorNumerico
	Friend WithEvents Codigo_Iva As CapaUtil.TellaNoEditorNumerico
	Friend WithEvents Tarifa_Cliente As CapaUtil.TellaNoEditorNumerico
	Friend WithEvents Forma_Pago As CapaUtil.TellaNoEditorNumerico
	Friend WithEvents Tipo_Remesa As CapaUtil.TellaNoEditorNumerico
	Friend WithEvents Label31 As System.Windows.Forms.Label
	Friend WithEvents Nombre_Fiscal_Largo As CapaUtil.TellaNoEditorTexto

    ''' <summary>
    ''' Runs whenever the form raises cfg_OrdenControles. The sequence of Add, AddGrid and AddGridR
    ''' calls is the only ordering this code expresses, so moving a call changes where that control
    ''' sits in what x receives. Each run builds a fresh lrep and registers everything again.
    ''' </summary>
    Private Sub RegisterFocusControls(ByVal x As zClsFoco) Handles Me.cfg_OrdenControles
        ' Lookup over Articulos, used only by the Articulo column of GridClientes_PreciosPactadosArticulos. Codigo is searched, and
        ' Descripcion is both displayed and written back into the grid.
        Dim lrep As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        ' ColumnaBotonBusqueda is passed both to the constructor and to the property, so the
        ' restriction carries that kind either way.
        lrep.ColumnaBotonBusqueda = True
        lrep.SQL_Tabla = "Articulos"
        lrep.SQL_Columnas = "Codigo,Descripcion,Descripcion_Abreviada,Cod_Depto_Venta"
        lrep.GridInfo_Tabla = "Articulos"
        lrep.GridInfo_Buscar = "Codigo"
        lrep.GridInfo_Mostrar = "Descripcion"
        lrep.GridInfo_ColumnaDestino = "Descripcion"

        Dim lagencia As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        lagencia.ColumnaBotonBusqueda = True
        lagencia.SQL_Tabla = "Agencias_Transporte"
        lagencia.SQL_Columnas = "Codigo,Nombre"

        Dim lPob As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        lPob.ColumnaBotonBusqueda = True
        lPob.SQL_Tabla = "Poblaciones"
        lPob.SQL_Columnas = "Codigo,Poblacion,Provincia"

        Dim lDepartamentos As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        lDepartamentos.ColumnaBotonBusqueda = True
        lDepartamentos.SQL_Tabla = "Departamentos"
        lDepartamentos.SQL_Columnas = "Codigo,Descripcion,Descripcion_Abreviada"

        x.Add(Me.Codigo, zModTipos.TipoRes.Ninguna)  'NOTA: Dependiendo de los valores del combo el Codigo puede ser obligatorio (p.e. asignarle un codigo automaticamente) o bien podria ser opcional
        x.Add(Me.Nombre_Fiscal, zModTipos.TipoRes.Ninguna)
        x.Add(Me.Nombre_Comercial, zModTipos.TipoRes.Ninguna)
        x.Add(Me.Direccion, zModTipos.TipoRes.Ninguna)
        x.Add(Me.Direccion2, zModTipos.TipoRes.Ninguna)
        x.Add(Me.Codigo_Postal, zModTipos.TipoRes.Ninguna)
        x.Add(Me.Poblacion, zModTipos.TipoRes.Ninguna)
        x.Add(Me.Provincia, zModTipos.TipoRes.Ninguna)
        x.Add(Me.Pais, zModTipos.TipoRes.Ninguna)
        x.Add(Me.E_Mail, zModTipos.TipoRes.Ninguna)
        x.Add(Me.Web, zModTipos.TipoRes.Ninguna)
        ' Only the ObneVan installation registers LimiteCredito. Its other differences are
        ' handled by the negated test further down.
        If zGlobal.BaseDatosCliente = zGlobal.IDCliente.ClientePais_ObneVan Then
            x.Add(Me.LimiteCredito, zModTipos.TipoRes.Ninguna)
        End If
        x.Add(Me.Cliente_Habitual, zModTipos.TipoRes.Ninguna)
        x.Add(Me.Tel_Fijo, zModTipos.TipoRes.Ninguna)
        x.Add(Me.Telefono2, zModTipos.TipoRes.Ninguna)
        x.Add(Me.Tel_Movil, zModTipos.TipoRes.Ninguna)
        x.Add(Me.Fax, zModTipos.TipoRes.Ninguna)
        ' The two combos get 0 and 1 as their third argument, while the plain text and check
        ' editors around them get none.
        x.Add(Me.CodigoPaisResidencia_Cliente, zModTipos.TipoRes.Ninguna, 0)
        x.Add(Me.TipoDocumento_Cliente, zModTipos.TipoRes.Ninguna, 1)
        x.Add(Me.Nif, zModTipos.TipoRes.Ninguna)

        ' Date.Now is evaluated when this handler runs, so Fecha_Alta receives the moment of
        ' registration, not the moment a record is later saved.
        x.Add(Me.Fecha_Alta, zModTipos.TipoRes.FechaCorta, Date.Now)
        ' Fecha_Nacimiento gets zSQL.FechaMinima instead of the current date.
        ' Fecha_CaducidadTarjeta and the two agreed-price date columns use the same pattern.
        x.Add(Me.Fecha_Nacimiento, zModTipos.TipoRes.FechaCorta, zSQL.FechaMinima)
        x.Add(Me.NoEnviar_Documentacion_Email, zModTipos.TipoRes.Ninguna)
        x.Add(Me.Enviar_Email_Publicidad, zModTipos.TipoRes.Ninguna)
        x.Add(Me.Tipo_Cliente, zModTipos.TipoRes.Ninguna)
        x.Add(Me.Numero_Identificacion_Local_TarjetasPrepago, zModTipos.TipoRes.Ninguna)


        ' Only the key columns Codigo and Linea of GridPersonasContacto are registered. Unlike GridClientes_PreciosPactadosArticulos, this grid is
        ' added for every installation.
        x.AddGrid(Me.GridPersonasContacto, zModTipos.TipoRes.GridEditable)
        x.AddGridR(Me.GridPersonasContacto, "Codigo", zModTipos.TipoRes.Ninguna)
        x.AddGridR(Me.GridPersonasContacto, "Linea", zModTipos.TipoRes.Ninguna)

        ' Registered for every installation, so for ObneVan this comes directly before
        ' CodigoAlternativoCliente. Anywhere else, Representante follows it.
        x.Add(Me.Nombre_Fiscal_Largo, zModTipos.TipoRes.Ninguna)

        ' This test is the exact complement of the one around LimiteCredito. A ObneVan
        ' installation gets LimiteCredito but none of the commercial, bank or SEPA fields, and no
        ' GridClientes_PreciosPactadosArticulos grid. Every other installation gets the reverse.
        If zGlobal.BaseDatosCliente <> zGlobal.IDCliente.ClientePais_ObneVan Then
            'Datos Comerciales
            x.Add(Me.Representante, zModTipos.TipoRes.Ninguna)
            ' The percentage fields and Descuento use TipoRes.Numerico, while coded numeric
            ' editors such as Zona or Codigo_Iva stay at Ninguna.
            x.Add(Me.Porcen_Comision, zModTipos.TipoRes.Numerico)

            x.Add(Me.Zona, zModTipos.TipoRes.Ninguna)

            x.Add(Me.Codigo_Iva, zModTipos.TipoRes.Ninguna)
            x.Add(Me.Tarifa_Cliente, zModTipos.TipoRes.Ninguna, 1)
            x.Add(Me.Forma_Pago, zModTipos.TipoRes.Ninguna)
            x.Add(Me.Tipo_Remesa, zModTipos.TipoRes.Ninguna)
            x.Add(Me.Recargo_Equiv, zModTipos.TipoRes.Ninguna)
            x.Add(Me.Retencion, zModTipos.TipoRes.Ninguna)
            x.Add(Me.Porcen_Retencion, zModTipos.TipoRes.Numerico)
            x.Add(Me.Porcen_Retencion_Comercial, zModTipos.TipoRes.Numerico)

            x.Add(Me.Cuenta_PGC, zModTipos.TipoRes.Ninguna)
            x.Add(Me.Una_Fra_Por_Albaran, zModTipos.TipoRes.Ninguna)
            x.Add(Me.Albaranes_No_Valorados, zModTipos.TipoRes.Ninguna)
            ' Num_Copias_Fra, Tarifa_Cliente and SEPA_Estado_Recibos all pass 1 as the third
            ' argument. The other commercial and bank fields pass nothing.
            x.Add(Me.Num_Copias_Fra, zModTipos.TipoRes.Ninguna, 1)
            x.Add(Me.Descuento, zModTipos.TipoRes.Numerico)

            x.Add(Me.Dia_Pago1, zModTipos.TipoRes.Ninguna)
            x.Add(Me.Dia_Pago2, zModTipos.TipoRes.Ninguna)

            'Datos Banco
            x.Add(Me.Inicio_Cta_IBAN, zModTipos.TipoRes.Ninguna)
            'NO-SEPA
            x.Add(Me.Cuenta_Corriente, zModTipos.TipoRes.Ninguna)

            'SEPA
            x.Add(Me.SEPA_IBAM_Anterior, zModTipos.TipoRes.Ninguna)
            'NO-SEPA
            x.Add(Me.SEPA_Cta_Corriente_Anterior, zModTipos.TipoRes.Ninguna)
            x.Add(Me.SEPA_Estado_Recibos, zModTipos.TipoRes.Ninguna, 1)
            x.Add(Me.SEPA_Notificar_Cambio_Cuenta, zModTipos.TipoRes.Ninguna)
            x.Add(Me.SEPA_BIC, zModTipos.TipoRes.Ninguna)
            x.Add(Me.SEPA_Notificar_cambio_Banco, zModTipos.TipoRes.Ninguna)
            x.Add(Me.SEPA_Codigo_Mandato, zModTipos.TipoRes.Ninguna)
            ' SEPA_Fecha_Mandato is a short-date field with no third argument, unlike Fecha_Alta
            ' and Fecha_Nacimiento.
            x.Add(Me.SEPA_Fecha_Mandato, zModTipos.TipoRes.FechaCorta)
            x.Add(Me.SEPA_Comunicar_Ref_Mandato, zModTipos.TipoRes.Ninguna)

            x.Add(Me.Nombre_Banco, zModTipos.TipoRes.Ninguna)
            x.Add(Me.Direccion_Banco, zModTipos.TipoRes.Ninguna)
            x.Add(Me.Poblacion_Banco, zModTipos.TipoRes.Ninguna)
            x.Add(Me.Telefono_Banco, zModTipos.TipoRes.Ninguna)
            x.Add(Me.EMail_Banco, zModTipos.TipoRes.Ninguna)

            x.Add(Me.SEPA_Codigo_Pais, zModTipos.TipoRes.Ninguna)

            ' AddGrid comes first and marks the whole grid GridEditable. The AddGridR calls after
            ' it each name one column of that grid by its string name, so those strings must match
            ' the grid's column names.
            x.AddGrid(Me.GridClientes_PreciosPactadosArticulos, zModTipos.TipoRes.GridEditable)
            x.AddGridR(Me.GridClientes_PreciosPactadosArticulos, "Codigo", zModTipos.TipoRes.Ninguna)
            x.AddGridR(Me.GridClientes_PreciosPactadosArticulos, "Linea", zModTipos.TipoRes.Ninguna)
            ' The Nothing fills the third slot so that lrep, built at the top of the handler, can
            ' go fifth. It is the only registration here that passes a restriction object.
            x.AddGridR(Me.GridClientes_PreciosPactadosArticulos, "Articulo", zModTipos.TipoRes.ColumnaBotonBusqueda, Nothing, lrep)
            ' Descripcion is ColumnaNoEditable and is also lrep's GridInfo_ColumnaDestino.
            ' Renaming this column without changing lrep would break that link.
            x.AddGridR(Me.GridClientes_PreciosPactadosArticulos, "Descripcion", zModTipos.TipoRes.ColumnaNoEditable)
            ' Both price columns use TipoRes.Precio, a kind that is not used anywhere else in this
            ' handler.
            x.AddGridR(Me.GridClientes_PreciosPactadosArticulos, "Precio_Con_Iva", zModTipos.TipoRes.Precio)
            x.AddGridR(Me.GridClientes_PreciosPactadosArticulos, "Precio_Sin_Iva", zModTipos.TipoRes.Precio)
            x.AddGridR(Me.GridClientes_PreciosPactadosArticulos, "Dto1", zModTipos.TipoRes.Numerico)
            x.AddGridR(Me.GridClientes_PreciosPactadosArticulos, "Dto2", zModTipos.TipoRes.Numerico)
            ' Both validity dates get zSQL.FechaMinima, the same value used for the single-field
            ' dates above.
            x.AddGridR(Me.GridClientes_PreciosPactadosArticulos, "Fecha_Inicial", zModTipos.TipoRes.FechaCorta, zSQL.FechaMinima)
            x.AddGridR(Me.GridClientes_PreciosPactadosArticulos, "Fecha_Final", zModTipos.TipoRes.FechaCorta, zSQL.FechaMinima)
            x.AddGridR(Me.GridClientes_PreciosPactadosArticulos, "Porcen_Comision", zModTipos.TipoRes.Numerico)
        End If

        'Cliente con Configuraciones logicas diferentes y con opcion LOV activa, en representacion ponemos Codigo alternativo
        x.Add(Me.CodigoAlternativoCliente, zModTipos.TipoRes.Ninguna)

        x.Add(Me.Serie_Venta_Tpv, zModTipos.TipoRes.Ninguna)
        x.Add(Me.Serie_Venta_Tpv2, zModTipos.TipoRes.Ninguna)
        x.Add(Me.Serie_Venta_Tpv3, zModTipos.TipoRes.Ninguna)
        ' Opcion_Documentos_Tpv passes 3, the only third argument of that value.
        ' Tpv_QueTarifaAplicar and Tipo_Precio below pass 1.
        x.Add(Me.Opcion_Documentos_Tpv, zModTipos.TipoRes.Ninguna, 3)
        x.Add(Me.Facturar_Desde_Tpv_Que_Hacer, zModTipos.TipoRes.Ninguna)
        x.Add(Me.Tpv_QueTarifaAplicar, zModTipos.TipoRes.Ninguna, 1)

        'Equipos o Particulares cambio los valores del combo para tener 3 TipoPrecio,este Campo de compatibilidad HCo
        x.Add(Me.Tipo_Precio, zModTipos.TipoRes.Ninguna, 1)


        'Solo activo en PDVs Particulares, igualmente en el campo tambien queda implicito al tenerlo en PrecioPorCantidad que depende de este
        x.Add(Me.Num_Perfil_DepArt, zModTipos.TipoRes.Ninguna, 0D)
        x.Add(Me.Fecha_CaducidadTarjeta, zModTipos.TipoRes.FechaCorta, zSQL.FechaMinima)

        ' Cliente_Inactivo and Motivo_Cliente_Inactivo are registered one after the other for
        ' every installation.
        x.Add(Me.Cliente_Inactivo, zModTipos.TipoRes.Ninguna)
        x.Add(Me.Motivo_Cliente_Inactivo, zModTipos.TipoRes.Ninguna)
        x.Add(Me.Observaciones, zModTipos.TipoRes.Ninguna)
        x.Add(Me.AvisosEnAlbaranes, zModTipos.TipoRes.Ninguna)

        'NOta:Este engordado duplica las lineas del pedido 
        If zGlobal.BaseDatosCliente = zGlobal.IDCliente.ClientePelvaRel Then
            ' This pair is registered only for the ClientePelvaRel installation.
            x.Add(Me.FormatLabelLeft, zModTipos.TipoRes.Ninguna)
            x.Add(Me.FormatLabelRight, zModTipos.TipoRes.Ninguna, zSQL.FechaMinima)
        End If


    End Sub

End Class
