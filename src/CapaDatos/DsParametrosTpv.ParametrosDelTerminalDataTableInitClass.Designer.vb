Partial Public Class DsParametrosTpv
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ParametrosDelTerminalDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParametrosDelTerminalRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnImpresora_Comprobante_Tic_Aparc = New Global.System.Data.DataColumn("Impresora_Comprobante_Tic_Aparc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora_Comprobante_Tic_Aparc)
            Me.columnDiseno_Comprobante_Tic_Aparc = New Global.System.Data.DataColumn("Diseno_Comprobante_Tic_Aparc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Comprobante_Tic_Aparc)
            Me.columnImpresora_Cajon = New Global.System.Data.DataColumn("Impresora_Cajon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora_Cajon)
            Me.columnImpresora_Informes = New Global.System.Data.DataColumn("Impresora_Informes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora_Informes)
            Me.columnImpresora_Display = New Global.System.Data.DataColumn("Impresora_Display", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora_Display)
            Me.columnForma_Pago1 = New Global.System.Data.DataColumn("Forma_Pago1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago1)
            Me.columnForma_Pago2 = New Global.System.Data.DataColumn("Forma_Pago2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago2)
            Me.columnForma_Pago3 = New Global.System.Data.DataColumn("Forma_Pago3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago3)
            Me.columnForma_Pago4 = New Global.System.Data.DataColumn("Forma_Pago4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago4)
            Me.columnForma_Pago5 = New Global.System.Data.DataColumn("Forma_Pago5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago5)
            Me.columnForma_Pago6 = New Global.System.Data.DataColumn("Forma_Pago6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago6)
            Me.columnForma_Pago7 = New Global.System.Data.DataColumn("Forma_Pago7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago7)
            Me.columnForma_Pago8 = New Global.System.Data.DataColumn("Forma_Pago8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago8)
            Me.columnForma_Pago9 = New Global.System.Data.DataColumn("Forma_Pago9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago9)
            Me.columnForma_Pago10 = New Global.System.Data.DataColumn("Forma_Pago10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago10)
            Me.columnPerfil_Plus = New Global.System.Data.DataColumn("Perfil_Plus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil_Plus)
            Me.columnDescuento = New Global.System.Data.DataColumn("Descuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento)
            Me.columnTipo_Precio_Personal = New Global.System.Data.DataColumn("Tipo_Precio_Personal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio_Personal)
            Me.columnCamarero_Defecto = New Global.System.Data.DataColumn("Camarero_Defecto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Defecto)
            Me.columnSalon_Defecto = New Global.System.Data.DataColumn("Salon_Defecto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Defecto)
            Me.columnMaxiPantalla_Defecto = New Global.System.Data.DataColumn("MaxiPantalla_Defecto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxiPantalla_Defecto)
            Me.columnDesactivar_Combinado_Auto = New Global.System.Data.DataColumn("Desactivar_Combinado_Auto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesactivar_Combinado_Auto)
            Me.columnNoDesactivar_Combinado_AL_Cerrar_Ticket = New Global.System.Data.DataColumn("NoDesactivar_Combinado_AL_Cerrar_Ticket", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoDesactivar_Combinado_AL_Cerrar_Ticket)
            Me.columnVisualizar_Camarero_Comanda = New Global.System.Data.DataColumn("Visualizar_Camarero_Comanda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisualizar_Camarero_Comanda)
            Me.columnVisualizar_Nivel_Comandas = New Global.System.Data.DataColumn("Visualizar_Nivel_Comandas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisualizar_Nivel_Comandas)
            Me.columnCamarerosTerminal_CamarerosGeneral = New Global.System.Data.DataColumn("CamarerosTerminal_CamarerosGeneral", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarerosTerminal_CamarerosGeneral)
            Me.columnSistema_Accesos = New Global.System.Data.DataColumn("Sistema_Accesos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSistema_Accesos)
            Me.columnPago_Directo = New Global.System.Data.DataColumn("Pago_Directo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPago_Directo)
            Me.columnForma_Pago_Directo_Tarjeta = New Global.System.Data.DataColumn("Forma_Pago_Directo_Tarjeta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago_Directo_Tarjeta)
            Me.columnCerrar_Sin_Imprimir = New Global.System.Data.DataColumn("Cerrar_Sin_Imprimir", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCerrar_Sin_Imprimir)
            Me.columnEmpleado_Grafico = New Global.System.Data.DataColumn("Empleado_Grafico", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Grafico)
            Me.columnImp_Aviso_Caja1 = New Global.System.Data.DataColumn("Imp_Aviso_Caja1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp_Aviso_Caja1)
            Me.columnImp_Aviso_Caja2 = New Global.System.Data.DataColumn("Imp_Aviso_Caja2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp_Aviso_Caja2)
            Me.columnImp_Aviso_Caja3 = New Global.System.Data.DataColumn("Imp_Aviso_Caja3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp_Aviso_Caja3)
            Me.columnMejor_Precio_Cliente = New Global.System.Data.DataColumn("Mejor_Precio_Cliente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMejor_Precio_Cliente)
            Me.columnPedir_Comensales = New Global.System.Data.DataColumn("Pedir_Comensales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedir_Comensales)
            Me.columnCantidad_Sola = New Global.System.Data.DataColumn("Cantidad_Sola", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad_Sola)
            Me.columnAparca_Tic_Empleado = New Global.System.Data.DataColumn("Aparca_Tic_Empleado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAparca_Tic_Empleado)
            Me.columnComent_Tic_Aparcados = New Global.System.Data.DataColumn("Coment_Tic_Aparcados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComent_Tic_Aparcados)
            Me.columnImprimir_Comprobante_Aparcar = New Global.System.Data.DataColumn("Imprimir_Comprobante_Aparcar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImprimir_Comprobante_Aparcar)
            Me.columnActivar_Menus_Auto = New Global.System.Data.DataColumn("Activar_Menus_Auto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Menus_Auto)
            Me.columnActivar_FastFood_Auto = New Global.System.Data.DataColumn("Activar_FastFood_Auto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_FastFood_Auto)
            Me.columnComentario_Repeticiones_TicFac = New Global.System.Data.DataColumn("Comentario_Repeticiones_TicFac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_Repeticiones_TicFac)
            Me.columnNumero_Max_Repeticiones_TicFac = New Global.System.Data.DataColumn("Numero_Max_Repeticiones_TicFac", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Max_Repeticiones_TicFac)
            Me.columnTexto_Emision_Comprobante = New Global.System.Data.DataColumn("Texto_Emision_Comprobante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto_Emision_Comprobante)
            Me.columnTexto_Display_Linea_Inicial1 = New Global.System.Data.DataColumn("Texto_Display_Linea_Inicial1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto_Display_Linea_Inicial1)
            Me.columnTexto_Display_Linea_Inicial2 = New Global.System.Data.DataColumn("Texto_Display_Linea_Inicial2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto_Display_Linea_Inicial2)
            Me.columnTexto_Display_Cortesia_Linea1 = New Global.System.Data.DataColumn("Texto_Display_Cortesia_Linea1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto_Display_Cortesia_Linea1)
            Me.columnTexto_Display_Cortesia_Linea2 = New Global.System.Data.DataColumn("Texto_Display_Cortesia_Linea2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto_Display_Cortesia_Linea2)
            Me.columnTexto_Display_Linea_Final1 = New Global.System.Data.DataColumn("Texto_Display_Linea_Final1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto_Display_Linea_Final1)
            Me.columnTexto_Display_Linea_Final2 = New Global.System.Data.DataColumn("Texto_Display_Linea_Final2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto_Display_Linea_Final2)
            Me.columnTiempo_Display_Mensaje_Cortesia = New Global.System.Data.DataColumn("Tiempo_Display_Mensaje_Cortesia", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiempo_Display_Mensaje_Cortesia)
            Me.columnActivar_Fondo_Espera = New Global.System.Data.DataColumn("Activar_Fondo_Espera", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Fondo_Espera)
            Me.columnFondo_Espera_Salon_Imagen = New Global.System.Data.DataColumn("Fondo_Espera_Salon_Imagen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFondo_Espera_Salon_Imagen)
            Me.columnFondo_Espera_Tiempo_Activacion = New Global.System.Data.DataColumn("Fondo_Espera_Tiempo_Activacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFondo_Espera_Tiempo_Activacion)
            Me.columnFondo_Espera_Ruta_Imagen = New Global.System.Data.DataColumn("Fondo_Espera_Ruta_Imagen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFondo_Espera_Ruta_Imagen)
            Me.columnTiempo_Bloqueo_Automatico = New Global.System.Data.DataColumn("Tiempo_Bloqueo_Automatico", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiempo_Bloqueo_Automatico)
            Me.columnPassword_Bloqueo = New Global.System.Data.DataColumn("Password_Bloqueo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword_Bloqueo)
            Me.columnImprimir_Ticket = New Global.System.Data.DataColumn("Imprimir_Ticket", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImprimir_Ticket)
            Me.columnImpresora_Auxiliar = New Global.System.Data.DataColumn("Impresora_Auxiliar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora_Auxiliar)
            Me.columnImpresion_Cocina_En_Todas_Las_Impresoras = New Global.System.Data.DataColumn("Impresion_Cocina_En_Todas_Las_Impresoras", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresion_Cocina_En_Todas_Las_Impresoras)
            Me.columnDestacar_Articulos_En_Cocina = New Global.System.Data.DataColumn("Destacar_Articulos_En_Cocina", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestacar_Articulos_En_Cocina)
            Me.columnRecuperar_Empleado_Ultima_Linea = New Global.System.Data.DataColumn("Recuperar_Empleado_Ultima_Linea", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecuperar_Empleado_Ultima_Linea)
            Me.columnNo_Permitir_Cambio_Empleado_Por_Operacion = New Global.System.Data.DataColumn("No_Permitir_Cambio_Empleado_Por_Operacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo_Permitir_Cambio_Empleado_Por_Operacion)
            Me.columnControl_Empleados = New Global.System.Data.DataColumn("Control_Empleados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Empleados)
            Me.columnEmpleados_Solo_Con_Dispositivo = New Global.System.Data.DataColumn("Empleados_Solo_Con_Dispositivo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleados_Solo_Con_Dispositivo)
            Me.columnActivar_HoraFeliz = New Global.System.Data.DataColumn("Activar_HoraFeliz", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_HoraFeliz)
            Me.columnOmitirPrecio_ActivarDosxUno = New Global.System.Data.DataColumn("OmitirPrecio_ActivarDosxUno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOmitirPrecio_ActivarDosxUno)
            Me.columnActivar_Diseno_Barra = New Global.System.Data.DataColumn("Activar_Diseno_Barra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Diseno_Barra)
            Me.columnDiseno_Barra = New Global.System.Data.DataColumn("Diseno_Barra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Barra)
            Me.columnUtilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy = New Global.System.Data.DataColumn("Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy)
            Me.columnUtilizar_Conf_ImpAux_DeSalones_Para_Handys = New Global.System.Data.DataColumn("Utilizar_Conf_ImpAux_DeSalones_Para_Handys", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilizar_Conf_ImpAux_DeSalones_Para_Handys)
            Me.columnAlRecuperar_TicAparcado = New Global.System.Data.DataColumn("AlRecuperar_TicAparcado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlRecuperar_TicAparcado)
            Me.columnReferencia_TicAparcado = New Global.System.Data.DataColumn("Referencia_TicAparcado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia_TicAparcado)
            Me.columnCon_Suplementos = New Global.System.Data.DataColumn("Con_Suplementos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCon_Suplementos)
            Me.columnCon_Dto_Linea = New Global.System.Data.DataColumn("Con_Dto_Linea", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCon_Dto_Linea)
            Me.columnPeticion_Cambio = New Global.System.Data.DataColumn("Peticion_Cambio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeticion_Cambio)
            Me.columnPeticion_Cambio_Mesas = New Global.System.Data.DataColumn("Peticion_Cambio_Mesas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeticion_Cambio_Mesas)
            Me.columnTipo_Agrupacion = New Global.System.Data.DataColumn("Tipo_Agrupacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Agrupacion)
            Me.columnAlmacen_Salida = New Global.System.Data.DataColumn("Almacen_Salida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen_Salida)
            Me.columnNumero_Identificacion_Local = New Global.System.Data.DataColumn("Numero_Identificacion_Local", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Identificacion_Local)
            Me.columnDepar_Defecto_Suplementos = New Global.System.Data.DataColumn("Depar_Defecto_Suplementos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepar_Defecto_Suplementos)
            Me.columnTipo_Precio_Regalo = New Global.System.Data.DataColumn("Tipo_Precio_Regalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio_Regalo)
            Me.columnTipo_Precio_SDO = New Global.System.Data.DataColumn("Tipo_Precio_SDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio_SDO)
            Me.columnPedir_Motivo_Abonos = New Global.System.Data.DataColumn("Pedir_Motivo_Abonos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedir_Motivo_Abonos)
            Me.columnPedir_Motivo_Anulaciones = New Global.System.Data.DataColumn("Pedir_Motivo_Anulaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedir_Motivo_Anulaciones)
            Me.columnDiseno_Vales = New Global.System.Data.DataColumn("Diseno_Vales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Vales)
            Me.columnTicket_Regalo_Tda = New Global.System.Data.DataColumn("Ticket_Regalo_Tda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicket_Regalo_Tda)
            Me.columnDiseno_Ticket_Regalo_Tda = New Global.System.Data.DataColumn("Diseno_Ticket_Regalo_Tda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Ticket_Regalo_Tda)
            Me.columnNombre_Precio1 = New Global.System.Data.DataColumn("Nombre_Precio1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Precio1)
            Me.columnNombre_Precio2 = New Global.System.Data.DataColumn("Nombre_Precio2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Precio2)
            Me.columnNombre_Precio3 = New Global.System.Data.DataColumn("Nombre_Precio3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Precio3)
            Me.columnNombre_Precio4 = New Global.System.Data.DataColumn("Nombre_Precio4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Precio4)
            Me.columnNombre_Precio5 = New Global.System.Data.DataColumn("Nombre_Precio5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Precio5)
            Me.columnMotivo_Regularizacion = New Global.System.Data.DataColumn("Motivo_Regularizacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivo_Regularizacion)
            Me.columnVisualizacionDisplayPeso = New Global.System.Data.DataColumn("VisualizacionDisplayPeso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisualizacionDisplayPeso)
            Me.columnModo_Balanza = New Global.System.Data.DataColumn("Modo_Balanza", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModo_Balanza)
            Me.columnInformes_Nombre_Empresa = New Global.System.Data.DataColumn("Informes_Nombre_Empresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInformes_Nombre_Empresa)
            Me.columnInformes_Direccion = New Global.System.Data.DataColumn("Informes_Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInformes_Direccion)
            Me.columnInformes_Poblacion = New Global.System.Data.DataColumn("Informes_Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInformes_Poblacion)
            Me.columnInformes_Nif = New Global.System.Data.DataColumn("Informes_Nif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInformes_Nif)
            Me.columnMantener_PrecioManual_Barra = New Global.System.Data.DataColumn("Mantener_PrecioManual_Barra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMantener_PrecioManual_Barra)
            Me.columnMantener_PrecioManual_Salon = New Global.System.Data.DataColumn("Mantener_PrecioManual_Salon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMantener_PrecioManual_Salon)
            Me.columnTipo_Precio_Entradas = New Global.System.Data.DataColumn("Tipo_Precio_Entradas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio_Entradas)
            Me.columnActivar_Control_Consumiciones = New Global.System.Data.DataColumn("Activar_Control_Consumiciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Control_Consumiciones)
            Me.columnDiseno_Entradas = New Global.System.Data.DataColumn("Diseno_Entradas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Entradas)
            Me.columnDiseno_Consumiciones = New Global.System.Data.DataColumn("Diseno_Consumiciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Consumiciones)
            Me.columnLunes_HoraIni_NoMenores = New Global.System.Data.DataColumn("Lunes_HoraIni_NoMenores", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunes_HoraIni_NoMenores)
            Me.columnLunes_HoraFin_NoMenores = New Global.System.Data.DataColumn("Lunes_HoraFin_NoMenores", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLunes_HoraFin_NoMenores)
            Me.columnMartes_HoraIni_NoMenores = New Global.System.Data.DataColumn("Martes_HoraIni_NoMenores", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMartes_HoraIni_NoMenores)
            Me.columnMartes_HoraFin_NoMenores = New Global.System.Data.DataColumn("Martes_HoraFin_NoMenores", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMartes_HoraFin_NoMenores)
            Me.columnMiercoles_HoraIni_NoMenores = New Global.System.Data.DataColumn("Miercoles_HoraIni_NoMenores", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiercoles_HoraIni_NoMenores)
            Me.columnMiercoles_HoraFin_NoMenores = New Global.System.Data.DataColumn("Miercoles_HoraFin_NoMenores", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiercoles_HoraFin_NoMenores)
            Me.columnJueves_HoraIni_NoMenores = New Global.System.Data.DataColumn("Jueves_HoraIni_NoMenores", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJueves_HoraIni_NoMenores)
            Me.columnJueves_HoraFin_NoMenores = New Global.System.Data.DataColumn("Jueves_HoraFin_NoMenores", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJueves_HoraFin_NoMenores)
            Me.columnViernes_HoraIni_NoMenores = New Global.System.Data.DataColumn("Viernes_HoraIni_NoMenores", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnViernes_HoraIni_NoMenores)
            Me.columnViernes_HoraFin_NoMenores = New Global.System.Data.DataColumn("Viernes_HoraFin_NoMenores", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnViernes_HoraFin_NoMenores)
            Me.columnSabado_HoraIni_NoMenores = New Global.System.Data.DataColumn("Sabado_HoraIni_NoMenores", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSabado_HoraIni_NoMenores)
            Me.columnSabado_HoraFin_NoMenores = New Global.System.Data.DataColumn("Sabado_HoraFin_NoMenores", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSabado_HoraFin_NoMenores)
            Me.columnDomingo_HoraIni_NoMenores = New Global.System.Data.DataColumn("Domingo_HoraIni_NoMenores", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomingo_HoraIni_NoMenores)
            Me.columnDomingo_HoraFin_NoMenores = New Global.System.Data.DataColumn("Domingo_HoraFin_NoMenores", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomingo_HoraFin_NoMenores)
            Me.columnSerie_Albaranes = New Global.System.Data.DataColumn("Serie_Albaranes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Albaranes)
            Me.columnIva_Incluido_Albaranes_Gestion = New Global.System.Data.DataColumn("Iva_Incluido_Albaranes_Gestion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva_Incluido_Albaranes_Gestion)
            Me.columnIvaArticulo_IvaCliente_Albaranes_Gestion = New Global.System.Data.DataColumn("IvaArticulo_IvaCliente_Albaranes_Gestion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaArticulo_IvaCliente_Albaranes_Gestion)
            Me.columnNum_Copias_Facturas_Gestion = New Global.System.Data.DataColumn("Num_Copias_Facturas_Gestion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Copias_Facturas_Gestion)
            Me.columnDiseno_Albaranes_Gestion = New Global.System.Data.DataColumn("Diseno_Albaranes_Gestion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Albaranes_Gestion)
            Me.columnDiseno_Albaranes_NoValorados_Gestion = New Global.System.Data.DataColumn("Diseno_Albaranes_NoValorados_Gestion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Albaranes_NoValorados_Gestion)
            Me.columnDiseno_Facturas_Gestion = New Global.System.Data.DataColumn("Diseno_Facturas_Gestion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Facturas_Gestion)
            Me.columnDiseno_Guardarropa = New Global.System.Data.DataColumn("Diseno_Guardarropa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Guardarropa)
            Me.columnDiseno_Bonos = New Global.System.Data.DataColumn("Diseno_Bonos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Bonos)
            Me.columnRepartidor_PorDefecto = New Global.System.Data.DataColumn("Repartidor_PorDefecto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepartidor_PorDefecto)
            Me.columnDiseno_ChequeRegalo = New Global.System.Data.DataColumn("Diseno_ChequeRegalo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_ChequeRegalo)
            Me.columnDevoluIVA = New Global.System.Data.DataColumn("DevoluIVA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevoluIVA)
            Me.columnImpresora_Pedidos_Almacen = New Global.System.Data.DataColumn("Impresora_Pedidos_Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora_Pedidos_Almacen)
            Me.columnImp_Aux_AgruparPLUS = New Global.System.Data.DataColumn("Imp_Aux_AgruparPLUS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp_Aux_AgruparPLUS)
            Me.columnCodigo_Plantilla_Com = New Global.System.Data.DataColumn("Codigo_Plantilla_Com", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Plantilla_Com)
            Me.columnTipo_Iva_Albaranes_Gestion = New Global.System.Data.DataColumn("Tipo_Iva_Albaranes_Gestion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Iva_Albaranes_Gestion)
            Me.columnImpresora_DocumentosGestion = New Global.System.Data.DataColumn("Impresora_DocumentosGestion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora_DocumentosGestion)
            Me.columnAvisarSiClienteConTicketsPendientes = New Global.System.Data.DataColumn("AvisarSiClienteConTicketsPendientes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvisarSiClienteConTicketsPendientes)
            Me.columnBorrarDisplayDespuesDeTicket = New Global.System.Data.DataColumn("BorrarDisplayDespuesDeTicket", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorrarDisplayDespuesDeTicket)
            Me.columnImp_Aux_GenerarCambioAlModificarUnidades = New Global.System.Data.DataColumn("Imp_Aux_GenerarCambioAlModificarUnidades", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp_Aux_GenerarCambioAlModificarUnidades)
            Me.columnPedir_Motivo_Invitaciones = New Global.System.Data.DataColumn("Pedir_Motivo_Invitaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedir_Motivo_Invitaciones)
            Me.columnPerfil_SuTurno = New Global.System.Data.DataColumn("Perfil_SuTurno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil_SuTurno)
            Me.columnDiseno_Encargos = New Global.System.Data.DataColumn("Diseno_Encargos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Encargos)
            Me.columnEsperar_Avisos_Jalsavelnda = New Global.System.Data.DataColumn("Esperar_Avisos_Jalsavelnda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEsperar_Avisos_Jalsavelnda)
            Me.columnCodigo_Local = New Global.System.Data.DataColumn("Codigo_Local", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Local)
            Me.columnDiseno_Avisos_Cocina = New Global.System.Data.DataColumn("Diseno_Avisos_Cocina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Avisos_Cocina)
            Me.columnSalon_Utilizable1 = New Global.System.Data.DataColumn("Salon_Utilizable1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Utilizable1)
            Me.columnSalon_Utilizable2 = New Global.System.Data.DataColumn("Salon_Utilizable2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Utilizable2)
            Me.columnSalon_Utilizable3 = New Global.System.Data.DataColumn("Salon_Utilizable3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Utilizable3)
            Me.columnSalon_Utilizable4 = New Global.System.Data.DataColumn("Salon_Utilizable4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Utilizable4)
            Me.columnSalon_Utilizable5 = New Global.System.Data.DataColumn("Salon_Utilizable5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Utilizable5)
            Me.columnTrabajar_ConTodosLosSalones = New Global.System.Data.DataColumn("Trabajar_ConTodosLosSalones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrabajar_ConTodosLosSalones)
            Me.columnMultiseleccion_Lineas = New Global.System.Data.DataColumn("Multiseleccion_Lineas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMultiseleccion_Lineas)
            Me.columnImpAux_Imprimir_Aviso_Traspaso = New Global.System.Data.DataColumn("ImpAux_Imprimir_Aviso_Traspaso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpAux_Imprimir_Aviso_Traspaso)
            Me.columnImpAux_Diseno_Aviso_Traspaso = New Global.System.Data.DataColumn("ImpAux_Diseno_Aviso_Traspaso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpAux_Diseno_Aviso_Traspaso)
            Me.columnPerfil_ColoresTPV = New Global.System.Data.DataColumn("Perfil_ColoresTPV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil_ColoresTPV)
            Me.columnCodigo_Config_Email = New Global.System.Data.DataColumn("Codigo_Config_Email", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Config_Email)
            Me.columnObligatorio_EntrarComensales = New Global.System.Data.DataColumn("Obligatorio_EntrarComensales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObligatorio_EntrarComensales)
            Me.columnVisualizarOpcion_EnviosEmail = New Global.System.Data.DataColumn("VisualizarOpcion_EnviosEmail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisualizarOpcion_EnviosEmail)
            Me.columnTipoOrdenacion_Empleados = New Global.System.Data.DataColumn("TipoOrdenacion_Empleados", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoOrdenacion_Empleados)
            Me.columnPedir_Motivo_AnulacionesComprobante = New Global.System.Data.DataColumn("Pedir_Motivo_AnulacionesComprobante", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedir_Motivo_AnulacionesComprobante)
            Me.columnPedir_Motivo_AnulacionesCocina = New Global.System.Data.DataColumn("Pedir_Motivo_AnulacionesCocina", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedir_Motivo_AnulacionesCocina)
            Me.columnImpAux_Imprimir_BaseFF = New Global.System.Data.DataColumn("ImpAux_Imprimir_BaseFF", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpAux_Imprimir_BaseFF)
            Me.columnTipoOrdenacion_ImpAux = New Global.System.Data.DataColumn("TipoOrdenacion_ImpAux", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoOrdenacion_ImpAux)
            Me.columnAlmacen_Salida_Comandas_Externas = New Global.System.Data.DataColumn("Almacen_Salida_Comandas_Externas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen_Salida_Comandas_Externas)
            Me.columnPedir_Cod_Informativo = New Global.System.Data.DataColumn("Pedir_Cod_Informativo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedir_Cod_Informativo)
            Me.columnAsignar_CPCli_A_CodInformativo = New Global.System.Data.DataColumn("Asignar_CPCli_A_CodInformativo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsignar_CPCli_A_CodInformativo)
            Me.columnConCliente_FS = New Global.System.Data.DataColumn("ConCliente_FS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConCliente_FS)
            Me.columnConCliente_AL = New Global.System.Data.DataColumn("ConCliente_AL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConCliente_AL)
            Me.columnConCliente_FA = New Global.System.Data.DataColumn("ConCliente_FA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConCliente_FA)
            Me.columnNombre_Almacen_Salida = New Global.System.Data.DataColumn("Nombre_Almacen_Salida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Almacen_Salida)
            Me.columnNombre_Almacen_Salida_Externas = New Global.System.Data.DataColumn("Nombre_Almacen_Salida_Externas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Almacen_Salida_Externas)
            Me.columnImpAux_TipoRecepcionAvisosMonitor = New Global.System.Data.DataColumn("ImpAux_TipoRecepcionAvisosMonitor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpAux_TipoRecepcionAvisosMonitor)
            Me.columnMonitorDeEntrega_Activo = New Global.System.Data.DataColumn("MonitorDeEntrega_Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonitorDeEntrega_Activo)
            Me.columnDireccion_MonitorDeEntrega = New Global.System.Data.DataColumn("Direccion_MonitorDeEntrega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion_MonitorDeEntrega)
            Me.columnAvisoBarra_MonitorDeEntrega = New Global.System.Data.DataColumn("AvisoBarra_MonitorDeEntrega", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvisoBarra_MonitorDeEntrega)
            Me.columnAvisoMesas_MonitorDeEntrega = New Global.System.Data.DataColumn("AvisoMesas_MonitorDeEntrega", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvisoMesas_MonitorDeEntrega)
            Me.columnFormaPago_ParaErrores = New Global.System.Data.DataColumn("FormaPago_ParaErrores", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago_ParaErrores)
            Me.columnOpcionParaCerrarAlCobrar = New Global.System.Data.DataColumn("OpcionParaCerrarAlCobrar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpcionParaCerrarAlCobrar)
            Me.columnAbrirCajonDespuesDeCerrar = New Global.System.Data.DataColumn("AbrirCajonDespuesDeCerrar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbrirCajonDespuesDeCerrar)
            Me.columnDesactivarPagoDirectoConsumoPersonal = New Global.System.Data.DataColumn("DesactivarPagoDirectoConsumoPersonal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesactivarPagoDirectoConsumoPersonal)
            Me.columnVisualizarEtiquetaComprobanteEnTpv = New Global.System.Data.DataColumn("VisualizarEtiquetaComprobanteEnTpv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisualizarEtiquetaComprobanteEnTpv)
            Me.columnImpAux_PresupuestosTpv = New Global.System.Data.DataColumn("ImpAux_PresupuestosTpv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpAux_PresupuestosTpv)
            Me.columnDiseno_PresupuestosTpv = New Global.System.Data.DataColumn("Diseno_PresupuestosTpv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_PresupuestosTpv)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnImpresora_Comprobante_Tic_Aparc.AllowDBNull = false
            Me.columnDiseno_Comprobante_Tic_Aparc.AllowDBNull = false
            Me.columnDiseno_Comprobante_Tic_Aparc.MaxLength = 20
            Me.columnImpresora_Cajon.AllowDBNull = false
            Me.columnImpresora_Informes.AllowDBNull = false
            Me.columnImpresora_Display.AllowDBNull = false
            Me.columnForma_Pago1.AllowDBNull = false
            Me.columnForma_Pago2.AllowDBNull = false
            Me.columnForma_Pago3.AllowDBNull = false
            Me.columnForma_Pago4.AllowDBNull = false
            Me.columnForma_Pago5.AllowDBNull = false
            Me.columnForma_Pago6.AllowDBNull = false
            Me.columnForma_Pago7.AllowDBNull = false
            Me.columnForma_Pago8.AllowDBNull = false
            Me.columnForma_Pago9.AllowDBNull = false
            Me.columnForma_Pago10.AllowDBNull = false
            Me.columnPerfil_Plus.AllowDBNull = false
            Me.columnDescuento.AllowDBNull = false
            Me.columnTipo_Precio_Personal.AllowDBNull = false
            Me.columnCamarero_Defecto.AllowDBNull = false
            Me.columnSalon_Defecto.AllowDBNull = false
            Me.columnMaxiPantalla_Defecto.AllowDBNull = false
            Me.columnDesactivar_Combinado_Auto.AllowDBNull = false
            Me.columnNoDesactivar_Combinado_AL_Cerrar_Ticket.AllowDBNull = false
            Me.columnVisualizar_Camarero_Comanda.AllowDBNull = false
            Me.columnVisualizar_Nivel_Comandas.AllowDBNull = false
            Me.columnCamarerosTerminal_CamarerosGeneral.AllowDBNull = false
            Me.columnSistema_Accesos.AllowDBNull = false
            Me.columnPago_Directo.AllowDBNull = false
            Me.columnForma_Pago_Directo_Tarjeta.AllowDBNull = false
            Me.columnCerrar_Sin_Imprimir.AllowDBNull = false
            Me.columnEmpleado_Grafico.AllowDBNull = false
            Me.columnImp_Aviso_Caja1.AllowDBNull = false
            Me.columnImp_Aviso_Caja2.AllowDBNull = false
            Me.columnImp_Aviso_Caja3.AllowDBNull = false
            Me.columnMejor_Precio_Cliente.AllowDBNull = false
            Me.columnPedir_Comensales.AllowDBNull = false
            Me.columnCantidad_Sola.AllowDBNull = false
            Me.columnAparca_Tic_Empleado.AllowDBNull = false
            Me.columnComent_Tic_Aparcados.AllowDBNull = false
            Me.columnImprimir_Comprobante_Aparcar.AllowDBNull = false
            Me.columnActivar_Menus_Auto.AllowDBNull = false
            Me.columnActivar_FastFood_Auto.AllowDBNull = false
            Me.columnComentario_Repeticiones_TicFac.AllowDBNull = false
            Me.columnComentario_Repeticiones_TicFac.MaxLength = 40
            Me.columnNumero_Max_Repeticiones_TicFac.AllowDBNull = false
            Me.columnTexto_Emision_Comprobante.AllowDBNull = false
            Me.columnTexto_Emision_Comprobante.MaxLength = 40
            Me.columnTexto_Display_Linea_Inicial1.AllowDBNull = false
            Me.columnTexto_Display_Linea_Inicial1.MaxLength = 20
            Me.columnTexto_Display_Linea_Inicial2.AllowDBNull = false
            Me.columnTexto_Display_Linea_Inicial2.MaxLength = 20
            Me.columnTexto_Display_Cortesia_Linea1.AllowDBNull = false
            Me.columnTexto_Display_Cortesia_Linea1.MaxLength = 20
            Me.columnTexto_Display_Cortesia_Linea2.AllowDBNull = false
            Me.columnTexto_Display_Cortesia_Linea2.MaxLength = 20
            Me.columnTexto_Display_Linea_Final1.AllowDBNull = false
            Me.columnTexto_Display_Linea_Final1.MaxLength = 20
            Me.columnTexto_Display_Linea_Final2.AllowDBNull = false
            Me.columnTexto_Display_Linea_Final2.MaxLength = 20
            Me.columnTiempo_Display_Mensaje_Cortesia.AllowDBNull = false
            Me.columnActivar_Fondo_Espera.AllowDBNull = false
            Me.columnFondo_Espera_Salon_Imagen.AllowDBNull = false
            Me.columnFondo_Espera_Tiempo_Activacion.AllowDBNull = false
            Me.columnFondo_Espera_Ruta_Imagen.AllowDBNull = false
            Me.columnFondo_Espera_Ruta_Imagen.MaxLength = 40
            Me.columnTiempo_Bloqueo_Automatico.AllowDBNull = false
            Me.columnPassword_Bloqueo.AllowDBNull = false
            Me.columnPassword_Bloqueo.MaxLength = 4
            Me.columnImprimir_Ticket.AllowDBNull = false
            Me.columnImpresora_Auxiliar.AllowDBNull = false
            Me.columnImpresion_Cocina_En_Todas_Las_Impresoras.AllowDBNull = false
            Me.columnDestacar_Articulos_En_Cocina.AllowDBNull = false
            Me.columnRecuperar_Empleado_Ultima_Linea.AllowDBNull = false
            Me.columnNo_Permitir_Cambio_Empleado_Por_Operacion.AllowDBNull = false
            Me.columnControl_Empleados.AllowDBNull = false
            Me.columnEmpleados_Solo_Con_Dispositivo.AllowDBNull = false
            Me.columnActivar_HoraFeliz.AllowDBNull = false
            Me.columnOmitirPrecio_ActivarDosxUno.AllowDBNull = false
            Me.columnActivar_Diseno_Barra.AllowDBNull = false
            Me.columnDiseno_Barra.AllowDBNull = false
            Me.columnDiseno_Barra.MaxLength = 20
            Me.columnUtilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy.AllowDBNull = false
            Me.columnUtilizar_Conf_ImpAux_DeSalones_Para_Handys.AllowDBNull = false
            Me.columnAlRecuperar_TicAparcado.AllowDBNull = false
            Me.columnReferencia_TicAparcado.AllowDBNull = false
            Me.columnCon_Suplementos.AllowDBNull = false
            Me.columnCon_Dto_Linea.AllowDBNull = false
            Me.columnPeticion_Cambio.AllowDBNull = false
            Me.columnPeticion_Cambio_Mesas.AllowDBNull = false
            Me.columnTipo_Agrupacion.AllowDBNull = false
            Me.columnAlmacen_Salida.AllowDBNull = false
            Me.columnNumero_Identificacion_Local.MaxLength = 5
            Me.columnDepar_Defecto_Suplementos.AllowDBNull = false
            Me.columnTipo_Precio_Regalo.AllowDBNull = false
            Me.columnTipo_Precio_SDO.AllowDBNull = false
            Me.columnPedir_Motivo_Abonos.AllowDBNull = false
            Me.columnPedir_Motivo_Anulaciones.AllowDBNull = false
            Me.columnDiseno_Vales.AllowDBNull = false
            Me.columnDiseno_Vales.MaxLength = 20
            Me.columnTicket_Regalo_Tda.AllowDBNull = false
            Me.columnDiseno_Ticket_Regalo_Tda.AllowDBNull = false
            Me.columnDiseno_Ticket_Regalo_Tda.MaxLength = 20
            Me.columnNombre_Precio1.AllowDBNull = false
            Me.columnNombre_Precio1.MaxLength = 25
            Me.columnNombre_Precio2.AllowDBNull = false
            Me.columnNombre_Precio2.MaxLength = 25
            Me.columnNombre_Precio3.AllowDBNull = false
            Me.columnNombre_Precio3.MaxLength = 25
            Me.columnNombre_Precio4.AllowDBNull = false
            Me.columnNombre_Precio4.MaxLength = 25
            Me.columnNombre_Precio5.AllowDBNull = false
            Me.columnNombre_Precio5.MaxLength = 25
            Me.columnMotivo_Regularizacion.AllowDBNull = false
            Me.columnVisualizacionDisplayPeso.AllowDBNull = false
            Me.columnModo_Balanza.AllowDBNull = false
            Me.columnInformes_Nombre_Empresa.AllowDBNull = false
            Me.columnInformes_Nombre_Empresa.MaxLength = 40
            Me.columnInformes_Direccion.AllowDBNull = false
            Me.columnInformes_Direccion.MaxLength = 40
            Me.columnInformes_Poblacion.AllowDBNull = false
            Me.columnInformes_Poblacion.MaxLength = 40
            Me.columnInformes_Nif.AllowDBNull = false
            Me.columnInformes_Nif.MaxLength = 40
            Me.columnMantener_PrecioManual_Barra.AllowDBNull = false
            Me.columnMantener_PrecioManual_Salon.AllowDBNull = false
            Me.columnTipo_Precio_Entradas.AllowDBNull = false
            Me.columnActivar_Control_Consumiciones.AllowDBNull = false
            Me.columnDiseno_Entradas.AllowDBNull = false
            Me.columnDiseno_Entradas.MaxLength = 20
            Me.columnDiseno_Consumiciones.AllowDBNull = false
            Me.columnDiseno_Consumiciones.MaxLength = 20
            Me.columnLunes_HoraIni_NoMenores.AllowDBNull = false
            Me.columnLunes_HoraFin_NoMenores.AllowDBNull = false
            Me.columnMartes_HoraIni_NoMenores.AllowDBNull = false
            Me.columnMartes_HoraFin_NoMenores.AllowDBNull = false
            Me.columnMiercoles_HoraIni_NoMenores.AllowDBNull = false
            Me.columnMiercoles_HoraFin_NoMenores.AllowDBNull = false
            Me.columnJueves_HoraIni_NoMenores.AllowDBNull = false
            Me.columnJueves_HoraFin_NoMenores.AllowDBNull = false
            Me.columnViernes_HoraIni_NoMenores.AllowDBNull = false
            Me.columnViernes_HoraFin_NoMenores.AllowDBNull = false
            Me.columnSabado_HoraIni_NoMenores.AllowDBNull = false
            Me.columnSabado_HoraFin_NoMenores.AllowDBNull = false
            Me.columnDomingo_HoraIni_NoMenores.AllowDBNull = false
            Me.columnDomingo_HoraFin_NoMenores.AllowDBNull = false
            Me.columnSerie_Albaranes.AllowDBNull = false
            Me.columnSerie_Albaranes.MaxLength = 6
            Me.columnDiseno_Albaranes_Gestion.MaxLength = 20
            Me.columnDiseno_Albaranes_NoValorados_Gestion.MaxLength = 20
            Me.columnDiseno_Facturas_Gestion.MaxLength = 20
            Me.columnDiseno_Guardarropa.AllowDBNull = false
            Me.columnDiseno_Guardarropa.MaxLength = 20
            Me.columnDiseno_Bonos.AllowDBNull = false
            Me.columnDiseno_Bonos.MaxLength = 20
            Me.columnRepartidor_PorDefecto.AllowDBNull = false
            Me.columnDiseno_ChequeRegalo.AllowDBNull = false
            Me.columnDiseno_ChequeRegalo.MaxLength = 20
            Me.columnDevoluIVA.AllowDBNull = false
            Me.columnImpresora_Pedidos_Almacen.AllowDBNull = false
            Me.columnImp_Aux_AgruparPLUS.AllowDBNull = false
            Me.columnCodigo_Plantilla_Com.AllowDBNull = false
            Me.columnImpresora_DocumentosGestion.AllowDBNull = false
            Me.columnAvisarSiClienteConTicketsPendientes.AllowDBNull = false
            Me.columnBorrarDisplayDespuesDeTicket.AllowDBNull = false
            Me.columnImp_Aux_GenerarCambioAlModificarUnidades.AllowDBNull = false
            Me.columnPedir_Motivo_Invitaciones.AllowDBNull = false
            Me.columnPerfil_SuTurno.AllowDBNull = false
            Me.columnDiseno_Encargos.AllowDBNull = false
            Me.columnDiseno_Encargos.MaxLength = 20
            Me.columnEsperar_Avisos_Jalsavelnda.AllowDBNull = false
            Me.columnCodigo_Local.AllowDBNull = false
            Me.columnDiseno_Avisos_Cocina.AllowDBNull = false
            Me.columnDiseno_Avisos_Cocina.MaxLength = 20
            Me.columnSalon_Utilizable1.AllowDBNull = false
            Me.columnSalon_Utilizable2.AllowDBNull = false
            Me.columnSalon_Utilizable3.AllowDBNull = false
            Me.columnSalon_Utilizable4.AllowDBNull = false
            Me.columnSalon_Utilizable5.AllowDBNull = false
            Me.columnTrabajar_ConTodosLosSalones.AllowDBNull = false
            Me.columnMultiseleccion_Lineas.AllowDBNull = false
            Me.columnImpAux_Imprimir_Aviso_Traspaso.AllowDBNull = false
            Me.columnImpAux_Diseno_Aviso_Traspaso.AllowDBNull = false
            Me.columnImpAux_Diseno_Aviso_Traspaso.MaxLength = 20
            Me.columnPerfil_ColoresTPV.AllowDBNull = false
            Me.columnCodigo_Config_Email.AllowDBNull = false
            Me.columnObligatorio_EntrarComensales.AllowDBNull = false
            Me.columnVisualizarOpcion_EnviosEmail.AllowDBNull = false
            Me.columnTipoOrdenacion_Empleados.AllowDBNull = false
            Me.columnPedir_Motivo_AnulacionesComprobante.AllowDBNull = false
            Me.columnPedir_Motivo_AnulacionesCocina.AllowDBNull = false
            Me.columnImpAux_Imprimir_BaseFF.AllowDBNull = false
            Me.columnTipoOrdenacion_ImpAux.AllowDBNull = false
            Me.columnAlmacen_Salida_Comandas_Externas.AllowDBNull = false
            Me.columnPedir_Cod_Informativo.AllowDBNull = false
            Me.columnAsignar_CPCli_A_CodInformativo.AllowDBNull = false
            Me.columnConCliente_FS.AllowDBNull = false
            Me.columnConCliente_FS.Caption = "Pedir_Cod_Informativo"
            Me.columnConCliente_AL.AllowDBNull = false
            Me.columnConCliente_AL.Caption = "Pedir_Cod_Informativo"
            Me.columnConCliente_FA.AllowDBNull = false
            Me.columnConCliente_FA.Caption = "Pedir_Cod_Informativo"
            Me.columnNombre_Almacen_Salida.Caption = ""
            Me.columnNombre_Almacen_Salida.MaxLength = 40
            Me.columnNombre_Almacen_Salida_Externas.MaxLength = 40
            Me.columnImpAux_TipoRecepcionAvisosMonitor.AllowDBNull = false
            Me.columnImpAux_TipoRecepcionAvisosMonitor.DefaultValue = CType(0,Integer)
            Me.columnMonitorDeEntrega_Activo.AllowDBNull = false
            Me.columnMonitorDeEntrega_Activo.DefaultValue = CType(false,Boolean)
            Me.columnDireccion_MonitorDeEntrega.AllowDBNull = false
            Me.columnDireccion_MonitorDeEntrega.DefaultValue = CType("",String)
            Me.columnAvisoBarra_MonitorDeEntrega.AllowDBNull = false
            Me.columnAvisoMesas_MonitorDeEntrega.AllowDBNull = false
            Me.columnFormaPago_ParaErrores.AllowDBNull = false
            Me.columnOpcionParaCerrarAlCobrar.AllowDBNull = false
            Me.columnAbrirCajonDespuesDeCerrar.AllowDBNull = false
            Me.columnDesactivarPagoDirectoConsumoPersonal.AllowDBNull = false
            Me.columnVisualizarEtiquetaComprobanteEnTpv.AllowDBNull = false
            Me.columnDiseno_PresupuestosTpv.MaxLength = 20
        End Sub
        
    End Class
    
End Class
