' Describes the customer edit screen to its CapaUtil.zFormBase base through two event handlers
' that share the form's controls, grids and the DsClientes data set. AddCustomerFields runs on
' cfg_OrdenControles and passes every customer field to the zClsFoco it receives. For each field
' it gives a TipoRes kind and a third value, and for the three editable grids it also passes their
' columns. Some grid columns get a lookup restriction built at the top of that method.
' ActivarTabla runs on cfg_ActivarTabla and hands the base form a new
' CapaDatosProcesos.CustomerMaintenance, the DsClientes data set and four binding sources.
Partial Public Class CustomerEditForm
    Inherits CapaUtil.zFormBase

#Region "Código fuente"
    ''' <summary>
    ''' Works in one pass from top to bottom. It first builds the lookup restrictions, then calls
    ''' x.Add for each single control and x.AddGrid followed by x.AddGridR for each grid's columns.
    ''' Last come two groups that are added only when a condition holds. The calls run in the order
    ''' written, so moving a line changes where that control falls in the sequence x receives. Grid
    ''' columns are named by strings, so the compiler does not check them against the grid or the
    ''' data set.
    ''' </summary>
    Private Sub AddCustomerFields(ByVal x As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles

        ' The restrictions are built and filled in before any AddGridR call because those calls
        ' take them as their last argument. Each one is created with the same ColumnaBotonBusqueda
        ' kind that its grid column is registered with, and it also sets the ColumnaBotonBusqueda
        ' flag.
        Dim restriccionArticulo As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda)
        restriccionArticulo.ColumnaBotonBusqueda = True
        restriccionArticulo.SQL_Tabla = "Articulos"
        ' SQL_Tabla and SQL_Columnas are plain strings, and every restriction here lists Codigo
        ' first. A misspelt table or column name only shows up at run time when the lookup is
        ' used.
        restriccionArticulo.SQL_Columnas = "Codigo,Descripcion,Descripcion_Abreviada,Cod_Depto_Venta"
        restriccionArticulo.GridInfo_Tabla = "Articulos"
        ' The lookup searches Articulos by Codigo and writes the matching Descripcion into the
        ' grid column named Descripcion, so that column name must stay in step with the one
        ' registered for GridClientes_PreciosPactadosArticulos.
        restriccionArticulo.GridInfo_Buscar = "Codigo"
        restriccionArticulo.GridInfo_Mostrar = "Descripcion"
        restriccionArticulo.GridInfo_ColumnaDestino = "Descripcion"

        ' Passed at the Codigo_Agencia column of the branches grid; it sets only the table and the
        ' column list, with no GridInfo_ settings, unlike the article restriction.
        Dim restriccionAgencia As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda)
        restriccionAgencia.ColumnaBotonBusqueda = True
        restriccionAgencia.SQL_Tabla = "Agencias_Transporte"
        restriccionAgencia.SQL_Columnas = "Codigo,Nombre"

        ' Passed at the Codigo_Postal column of the branches grid, so a postal code in that grid
        ' is looked up against Poblaciones with the columns Codigo, Poblacion and Provincia.
        Dim restriccionPoblacion As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda)
        restriccionPoblacion.ColumnaBotonBusqueda = True
        restriccionPoblacion.SQL_Tabla = "Poblaciones"
        restriccionPoblacion.SQL_Columnas = "Codigo,Poblacion,Provincia"

        Dim restriccionDepartamento As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda)
        restriccionDepartamento.ColumnaBotonBusqueda = True
        restriccionDepartamento.SQL_Tabla = "Departamentos"
        restriccionDepartamento.SQL_Columnas = "Codigo,Descripcion,Descripcion_Abreviada"

        ' Codigo is the first control handed to x and uses the Numerico9 kind, the same kind used
        ' below for counts such as Num_Copias_Fra and the vacation day fields.
        x.Add(Codigo, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing)

        'Sección 1 Datos Corresponden Factura
        x.Add(Nombre_Fiscal, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(Nombre_Comercial, CapaUtil.zModTipos.TipoRes.Texto, Nothing)    ' Puede ser vacio => Import Dic 2010

        x.Add(Direccion, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(Direccion2, CapaUtil.zModTipos.TipoRes.Texto, Nothing)

        x.Add(Codigo_Postal, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        ' Ninguna with Nothing is the pairing this method uses for the yes/no flags and for the
        ' Codigo and Linea key columns of every grid.
        x.Add(Enviar_Email_Publicidad, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)

        x.Add(Poblacion, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(Provincia, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(Pais, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(E_Mail, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(Web, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(Tel_Fijo, CapaUtil.zModTipos.TipoRes.Texto, Nothing)                          ' IMPORT DIC 2010
        x.Add(Telefono2, CapaUtil.zModTipos.TipoRes.Texto, Nothing)                         ' IMPORT FEB 2015
        x.Add(Tel_Movil, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(Fax, CapaUtil.zModTipos.TipoRes.Texto, Nothing)

        ' Entero fields get a plain integer as the third argument: 0 here, 1 for
        ' TipoDocumento_Cliente, and later 1 or 3 for the SEPA and TPV options.
        x.Add(CodigoPaisResidencia_Cliente, CapaUtil.zModTipos.TipoRes.Entero, 0)
        x.Add(TipoDocumento_Cliente, CapaUtil.zModTipos.TipoRes.Entero, 1)
        x.Add(Nif, CapaUtil.zModTipos.TipoRes.Texto, Nothing)                                  ' Puede ser vacio => Import Dic 2010
        ' Date.Now is read when the handler runs, not when the record is saved. Every time
        ' cfg_OrdenControles is raised, this field is handed the current date and time.
        x.Add(Fecha_Alta, CapaUtil.zModTipos.TipoRes.FechaCorta, Date.Now)
        ' CapaUtil.zSQL.FechaMinima() is the third argument for the date fields with no natural
        ' value. The same call is used for the blocking dates, vacation dates, card expiry and the
        ' grid date columns.
        x.Add(Fecha_Nacimiento, CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima())
        x.Add(NoEnviar_Documentacion_Email, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        x.Add(Tipo_Cliente, CapaUtil.zModTipos.TipoRes.Texto, Nothing)                       ' Puede ser vacio => Import Dic 2010

        x.Add(Numero_Identificacion_Local_TarjetasPrepago, CapaUtil.zModTipos.TipoRes.Texto, Nothing)

        'Sección 2 Multiples Direcciones de Envio
        x.AddGrid(GridPersonasContacto, CapaUtil.zModTipos.TipoRes.GridEditable)
        ' Only the Codigo and Linea key columns of the contacts grid are registered; its other
        ' columns are not passed to x.
        x.AddGridR(GridPersonasContacto, "Codigo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        x.AddGridR(GridPersonasContacto, "Linea", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)

        x.Add(Nombre_Fiscal_Largo, CapaUtil.zModTipos.TipoRes.Texto, Nothing)

        x.Add(Direccion1_Envio, CapaUtil.zModTipos.TipoRes.Texto, Nothing)  ' Puede ser vacio => Import Dic 2010
        x.Add(Direccion2_Envio, CapaUtil.zModTipos.TipoRes.Texto, Nothing)

        x.Add(Codigo_Postal_Envio, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(Poblacion_Envio, CapaUtil.zModTipos.TipoRes.Texto, Nothing) ' Puede ser vacio => Import Dic 2010
        x.Add(Provincia_Envio, CapaUtil.zModTipos.TipoRes.Texto, Nothing)

        x.Add(EMail_Envio, CapaUtil.zModTipos.TipoRes.Texto, Nothing)

        x.Add(Forma_Envio, CapaUtil.zModTipos.TipoRes.Texto, Nothing)

        x.Add(Codigo_Agencia_Transporte, CapaUtil.zModTipos.TipoRes.Texto, Nothing)

        x.Add(Telefono1_Envio, CapaUtil.zModTipos.TipoRes.Texto, Nothing) ' Puede ser vacio => Import Dic 2010
        x.Add(Telefono2_Envio, CapaUtil.zModTipos.TipoRes.Texto, Nothing)  ' Puede ser vacio => Import Dic 2010
        x.Add(Fax_Envio, CapaUtil.zModTipos.TipoRes.Texto, Nothing)      ' Puede ser vacio => Import Dic 2010

        ' The branches grid registers its two key columns first, then the two lookup columns that
        ' take the population and agency restrictions built above.
        x.AddGrid(GridClientes_Delegaciones, CapaUtil.zModTipos.TipoRes.GridEditable)
        x.AddGridR(GridClientes_Delegaciones, "Codigo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        x.AddGridR(GridClientes_Delegaciones, "Linea", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        x.AddGridR(GridClientes_Delegaciones, "Codigo_Postal", CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda, Nothing, restriccionPoblacion)
        x.AddGridR(GridClientes_Delegaciones, "Codigo_Agencia", CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda, Nothing, restriccionAgencia)

        'Sección 3 Condiciones Comerciales: Numerico
        x.Add(Num_Copias_Fra, CapaUtil.zModTipos.TipoRes.Numerico9, 1)
        x.Add(Tarifa_Cliente, CapaUtil.zModTipos.TipoRes.Numerico9, 1)
        x.Add(Descuento, CapaUtil.zModTipos.TipoRes.Porcentaje, Nothing)
        x.Add(Minimo_A_Facturar, CapaUtil.zModTipos.TipoRes.Precio, Nothing)
        'Sección 3 Condiciones Comerciales: Numerico, Fecha y Sí/No
        x.Add(Codigo_Iva, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(Zona, CapaUtil.zModTipos.TipoRes.Texto, Nothing)

        x.Add(Representante, CapaUtil.zModTipos.TipoRes.Texto, Nothing)  ' Puede ser vacio => Import Dic 2010
        x.Add(Porcen_Comision, CapaUtil.zModTipos.TipoRes.Porcentaje, Nothing)
        x.Add(Albaranes_No_Valorados, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        x.Add(Recargo_Equiv, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        x.Add(Una_Fra_Por_Albaran, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        x.Add(UnaFra_Por_Delegacion, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)

        x.Add(UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)

        x.Add(Bloquear_Ventas, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        ' The blocking start and end dates use FechaMinima like the other dates. They sit next to
        ' the Bloquear_Ventas flag, the reason and the person fields in the order passed to x.
        x.Add(Fecha_Inicio_Bloqueo, CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima())
        x.Add(Fecha_Final_Bloqueo, CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima())
        x.Add(Motivo_Bloqueo, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(Persona_QueEfectua_BloqueoVentas, CapaUtil.zModTipos.TipoRes.Texto, Nothing)

        x.Add(Forma_Pago, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(Tipo_Remesa, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(Cuenta_PGC, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(Dia_Pago1, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(Dia_Pago2, CapaUtil.zModTipos.TipoRes.Texto, Nothing)

        x.Add(Retencion, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        x.Add(Porcen_Retencion, CapaUtil.zModTipos.TipoRes.Porcentaje, Nothing)
        x.Add(Porcen_Retencion_Comercial, CapaUtil.zModTipos.TipoRes.Porcentaje, Nothing)

        x.Add(Imp_Max_Credito, CapaUtil.zModTipos.TipoRes.Precio, Nothing)
        x.Add(Bloquear_Si_Credito_Superado, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)

        x.Add(RiesgoEnEmpresaDeCredito, CapaUtil.zModTipos.TipoRes.Precio, Nothing)

        ' The vacation blocks 1 to 4 repeat the same four calls: start, end and due dates with
        ' FechaMinima, then a Numerico9 day count with Nothing. A new block would need the same
        ' four calls.
        x.Add(Fecha_Inicio_Vacaciones1, CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima())
        x.Add(Fecha_Final_Vacaciones1, CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima())
        x.Add(Fecha_Vto_Vacaciones1, CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima())
        x.Add(Dias_Vto_Vacaciones1, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing)

        x.Add(Fecha_Inicio_Vacaciones2, CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima())
        x.Add(Fecha_Final_Vacaciones2, CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima())
        x.Add(Fecha_Vto_Vacaciones2, CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima())
        x.Add(Dias_Vto_Vacaciones2, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing)

        x.Add(Fecha_Inicio_Vacaciones3, CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima())
        x.Add(Fecha_Final_Vacaciones3, CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima())
        x.Add(Fecha_Vto_Vacaciones3, CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima())
        x.Add(Dias_Vto_Vacaciones3, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing)

        x.Add(Fecha_Inicio_Vacaciones4, CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima())
        x.Add(Fecha_Final_Vacaciones4, CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima())
        x.Add(Fecha_Vto_Vacaciones4, CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima())
        x.Add(Dias_Vto_Vacaciones4, CapaUtil.zModTipos.TipoRes.Numerico9, Nothing)

        x.Add(En_Vacaciones_No_Pedidos, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        x.Add(En_Vacaciones_No_Albaranes, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        x.Add(En_Vacaciones_No_Facturas, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)

        x.Add(Inicio_Cta_IBAN, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(Cuenta_Corriente, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(SEPA_IBAM_Anterior, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(SEPA_Cta_Corriente_Anterior, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        ' SEPA_Estado_Recibos is an Entero field given 1. The account, BIC and mandate fields
        ' around it are Texto and the notification flags are Ninguna.
        x.Add(SEPA_Estado_Recibos, CapaUtil.zModTipos.TipoRes.Entero, 1)
        x.Add(SEPA_Notificar_Cambio_Cuenta, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        x.Add(SEPA_BIC, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(SEPA_Notificar_cambio_Banco, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        x.Add(SEPA_Codigo_Mandato, CapaUtil.zModTipos.TipoRes.Texto, Nothing)

        x.Add(SEPA_Fecha_Mandato, CapaUtil.zModTipos.TipoRes.FechaCorta, Nothing)
        x.Add(SEPA_Comunicar_Ref_Mandato, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)

        x.Add(Nombre_Banco, CapaUtil.zModTipos.TipoRes.Texto, Nothing)   ' Puede ser vacio => Import Dic 2010
        x.Add(Direccion_Banco, CapaUtil.zModTipos.TipoRes.Texto, Nothing) ' Puede ser vacio => Import Dic 2010
        x.Add(Poblacion_Banco, CapaUtil.zModTipos.TipoRes.Texto, Nothing) ' Puede ser vacio => Import Dic 2010
        x.Add(Telefono_Banco, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(EMail_Banco, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(SEPA_Codigo_Pais, CapaUtil.zModTipos.TipoRes.Texto, Nothing)    ' Puede ser vacio => Import Dic 2010

        ' The agreed-price grid registers Codigo and Linea, then Articulo with the article lookup.
        ' After that come the Descripcion target column, two prices, two discounts, a date range
        ' and a commission percentage.
        x.AddGrid(GridClientes_PreciosPactadosArticulos, CapaUtil.zModTipos.TipoRes.GridEditable)
        x.AddGridR(GridClientes_PreciosPactadosArticulos, "Codigo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.AddGridR(GridClientes_PreciosPactadosArticulos, "Linea", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.AddGridR(GridClientes_PreciosPactadosArticulos, "Articulo", CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda, Nothing, restriccionArticulo)

        x.AddGridR(GridClientes_PreciosPactadosArticulos, "Descripcion", CapaUtil.zModTipos.TipoRes.Texto, Nothing, Nothing)

        x.AddGridR(GridClientes_PreciosPactadosArticulos, "Precio_Con_Iva", CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)
        x.AddGridR(GridClientes_PreciosPactadosArticulos, "Precio_Sin_Iva", CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)

        x.AddGridR(GridClientes_PreciosPactadosArticulos, "Dto1", CapaUtil.zModTipos.TipoRes.Porcentaje, Nothing, Nothing)
        x.AddGridR(GridClientes_PreciosPactadosArticulos, "Dto2", CapaUtil.zModTipos.TipoRes.Porcentaje, Nothing, Nothing)

        ' Grid date columns are given the same FechaMinima value as the single date fields,
        ' through the fourth argument of AddGridR.
        x.AddGridR(GridClientes_PreciosPactadosArticulos, "Fecha_Inicial", CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima(), Nothing)
        x.AddGridR(GridClientes_PreciosPactadosArticulos, "Fecha_Final", CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima(), Nothing)

        x.AddGridR(GridClientes_PreciosPactadosArticulos, "Porcen_Comision", CapaUtil.zModTipos.TipoRes.Porcentaje, Nothing, Nothing)

        x.Add(Observaciones, CapaUtil.zModTipos.TipoRes.Texto, Nothing)

        x.Add(AvisosEnAlbaranes, CapaUtil.zModTipos.TipoRes.Texto, Nothing)

        x.Add(CodigoAlternativoCliente, CapaUtil.zModTipos.TipoRes.Texto, Nothing)

        x.Add(Serie_Venta_Tpv, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(Serie_Venta_Tpv2, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        x.Add(Serie_Venta_Tpv3, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        ' Opcion_Documentos_Tpv is the only Entero field here given 3. The TPV tariff and
        ' price-type fields that follow are given 1.
        x.Add(Opcion_Documentos_Tpv, CapaUtil.zModTipos.TipoRes.Entero, 3)
        x.Add(Facturar_Desde_Tpv_Que_Hacer, CapaUtil.zModTipos.TipoRes.Texto, Nothing)

        x.Add(Tpv_QueTarifaAplicar, CapaUtil.zModTipos.TipoRes.Entero, 1)
        x.Add(Tipo_Precio, CapaUtil.zModTipos.TipoRes.Entero, 1)

        x.Add(Aplicar_Ofertas_En_TPV, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)

        x.Add(Cliente_Habitual, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)

        ' Visual Basic lets a parameterless method be called without parentheses, so this passes
        ' the same FechaMinima value as the calls written with ().
        x.Add(Fecha_CaducidadTarjeta, CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima)

        ' The D suffix makes this a Decimal zero, unlike the Integer literals passed to the Entero
        ' fields.
        x.Add(Num_Perfil_DepArt, CapaUtil.zModTipos.TipoRes.Numerico9, 0D)

        x.Add(Cliente_Inactivo, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing)
        x.Add(Motivo_Cliente_Inactivo, CapaUtil.zModTipos.TipoRes.Texto, Nothing)

        ' Activación de codigo trazabilidad
        If CapaDatosProcesos.AppState.GeneralParams.Activar_Trazabilidad = True Then
            x.Add(Responsable_Trazabilidad, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
            x.Add(Direccion_Trazabilidad, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
            x.Add(Codigo_Postal_Trazabilidad, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
            x.Add(Poblacion_Trazabilidad, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
            x.Add(Telefono1_Trazabilidad, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
            x.Add(Telefono2_Trazabilidad, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
            x.Add(EMail_Trazabilidad, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
        End If

        ' The two FechaAltaLabelFormat controls are passed to x only when
        ' Clientes._TipoEstablecimientoPorDefecto is True. They come last in the sequence, after
        ' any traceability fields.
        If Clientes._TipoEstablecimientoPorDefecto = True Then
            x.Add(FechaAltaLabelFormat, CapaUtil.zModTipos.TipoRes.Texto, Nothing)
            x.Add(FechaAltaLabelFormat2, CapaUtil.zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima())
        End If
    End Sub
#End Region


    ''' <summary>
    ''' The screen edits the customers (CapaDatosProcesos's CustomerMaintenance) over its DataSet: the customer,
    ''' its agreed prices (Lin(2)), branches (Lin(3)) and contacts (Lin(4)).
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        ' A new CustomerMaintenance is created each time cfg_ActivarTabla is raised. Its five
        ' Boolean constructor arguments are passed as False, True, True, True, False.
        c.Ref_Mto = New CapaDatosProcesos.CustomerMaintenance(False, True, True, True, False)
        ' The DsClientes data set given here is the one the binding sources below belong to on
        ' this form.
        c.Ref_DataSet = DsClientes
        ' Four binding sources are added one after another with AddBs, starting with the client
        ' source.
        c.AddBs(ClientBindingSource)
        c.AddBs(BloqueoBindingSource)
        c.AddBs(ShippingBindingSource)
        c.AddBs(DiscountBindingSource)
    End Sub

End Class
