Option Strict Off
Option Explicit On

Partial Public Class DsTerminales
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TerminalesDataTable
        Inherits Global.System.Data.TypedTableBase(Of TerminalesRow)
        
        Private columnTipoConexionSQLTAC As Global.System.Data.DataColumn
        
        Private columnDesactivarPagoDirectoConsumoPersonal As Global.System.Data.DataColumn
        
        Private columnNo_Cerrar_Turno_Si_Tickets_SDO_Pendientes As Global.System.Data.DataColumn
        
        Private columnNo_Cerrar_Dia_Si_Mesa_Con_Saldo As Global.System.Data.DataColumn
        
        Private columnNo_Cerrar_Dias_Si_Tickets_Aparcados As Global.System.Data.DataColumn
        
        Private columnNo_Cerrar_Dia_Si_Tickets_SDO_Pendientes As Global.System.Data.DataColumn
        
        Private columnVisualizarEtiquetaComprobanteEnTpv As Global.System.Data.DataColumn
        
        Private columnImpAux_PresupuestosTpv As Global.System.Data.DataColumn
        
        Private columnDiseno_PresupuestosTpv As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TipoConexionSQLTACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoConexionSQLTAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DesactivarPagoDirectoConsumoPersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesactivarPagoDirectoConsumoPersonal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property No_Cerrar_Turno_Si_Tickets_SDO_PendientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Cerrar_Turno_Si_Tickets_SDO_Pendientes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property No_Cerrar_Dia_Si_Mesa_Con_SaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Cerrar_Dia_Si_Mesa_Con_Saldo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property No_Cerrar_Dias_Si_Tickets_AparcadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Cerrar_Dias_Si_Tickets_Aparcados
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property No_Cerrar_Dia_Si_Tickets_SDO_PendientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Cerrar_Dia_Si_Tickets_SDO_Pendientes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VisualizarEtiquetaComprobanteEnTpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisualizarEtiquetaComprobanteEnTpv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpAux_PresupuestosTpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpAux_PresupuestosTpv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Diseno_PresupuestosTpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_PresupuestosTpv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TerminalesRow
            Get
                Return CType(Me.Rows(index),TerminalesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TerminalesRowChanging As TerminalesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TerminalesRowChanged As TerminalesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TerminalesRowDeleting As TerminalesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TerminalesRowDeleted As TerminalesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddTerminalesRow(ByVal row As TerminalesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddTerminalesRow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Codigo_Local As Decimal,  _
                    ByVal Almacen_Salida As Decimal,  _
                    ByVal Codigo_Comunicaciones As Decimal,  _
                    ByVal Codigo_TerminalComunicaciones As Decimal,  _
                    ByVal Direccion_Mail_Propio As String,  _
                    ByVal Impresora_Comprobante_Tic_Aparc As Decimal,  _
                    ByVal Diseno_Comprobante_Tic_Aparc As String,  _
                    ByVal Forma_Pago1 As Decimal,  _
                    ByVal Forma_Pago2 As Decimal,  _
                    ByVal Forma_Pago3 As Decimal,  _
                    ByVal Forma_Pago4 As Decimal,  _
                    ByVal Forma_Pago5 As Decimal,  _
                    ByVal Forma_Pago6 As Decimal,  _
                    ByVal Forma_Pago7 As Decimal,  _
                    ByVal Forma_Pago8 As Decimal,  _
                    ByVal Forma_Pago9 As Decimal,  _
                    ByVal Forma_Pago10 As Decimal,  _
                    ByVal Impresora_Cajon As Decimal,  _
                    ByVal Impresora_Informes As Decimal,  _
                    ByVal Impresora_Display As Decimal,  _
                    ByVal Perfil_Plus As Decimal,  _
                    ByVal Descuento As Decimal,  _
                    ByVal Tipo_Precio_Personal As Decimal,  _
                    ByVal Camarero_Defecto As Decimal,  _
                    ByVal Salon_Defecto As Decimal,  _
                    ByVal MaxiPantalla_Defecto As Decimal,  _
                    ByVal Desactivar_Combinado_Auto As Boolean,  _
                    ByVal NoDesactivar_Combinado_AL_Cerrar_Ticket As Boolean,  _
                    ByVal Visualizar_Camarero_Comanda As Boolean,  _
                    ByVal Visualizar_Nivel_Comandas As Boolean,  _
                    ByVal CamarerosTerminal_CamarerosGeneral As Decimal,  _
                    ByVal Sistema_Acsesos As Decimal,  _
                    ByVal Pago_Directo As Decimal,  _
                    ByVal Empleado_Grafico As Boolean,  _
                    ByVal Imp_Aviso_Caja1 As Decimal,  _
                    ByVal Imp_Aviso_Caja2 As Decimal,  _
                    ByVal Imp_Aviso_Caja3 As Decimal,  _
                    ByVal Mejor_Precio_Cliente As Boolean,  _
                    ByVal Pedir_Comensales As Boolean,  _
                    ByVal Cantidad_Sola As Decimal,  _
                    ByVal Aparca_Tic_Empleado As Boolean,  _
                    ByVal Coment_Tic_Aparcados As Boolean,  _
                    ByVal Imprimir_Comprobante_Aparcar As Boolean,  _
                    ByVal Activar_Menus_Auto As Boolean,  _
                    ByVal Activar_FastFood_Auto As Boolean,  _
                    ByVal Enviar_Recaudacion_Cierre_Dia As Decimal,  _
                    ByVal Exportar_Datos_Cierre_Dia As Boolean,  _
                    ByVal Codigo_Plantilla_Export_Datos As Decimal,  _
                    ByVal Comentario_Repeticiones_TicFac As String,  _
                    ByVal Numero_Max_Repeticiones_TicFac As Decimal,  _
                    ByVal Texto_Emision_Comprobante As String,  _
                    ByVal Texto_Display_Linea_Inicial1 As String,  _
                    ByVal Texto_Display_Linea_Inicial2 As String,  _
                    ByVal Texto_Display_Cortesia_Linea1 As String,  _
                    ByVal Texto_Display_Cortesia_Linea2 As String,  _
                    ByVal Texto_Display_Linea_Final1 As String,  _
                    ByVal Texto_Display_Linea_Final2 As String,  _
                    ByVal Tiempo_Display_Mensaje_Cortesia As Date,  _
                    ByVal Activar_Fondo_Espera As Boolean,  _
                    ByVal Fondo_Espera_Salon_Imagen As Decimal,  _
                    ByVal Fondo_Espera_Tiempo_Activacion As Date,  _
                    ByVal Fondo_Espera_Ruta_Imagen As String,  _
                    ByVal Tiempo_Bloqueo_Automatico As Date,  _
                    ByVal Password_Bloqueo As String,  _
                    ByVal Activar_Segunda_Pantalla As Boolean,  _
                    ByVal Imprimir_Ticket As Boolean,  _
                    ByVal Impresora_Auxiliar As Boolean,  _
                    ByVal Impresion_Cocina_En_Todas_Las_Impresoras As Boolean,  _
                    ByVal Imp_Aux_AgruparPLUS As Boolean,  _
                    ByVal Destacar_Articulos_En_Cocina As Boolean,  _
                    ByVal Recuperar_Empleado_Ultima_Linea As Boolean,  _
                    ByVal No_Permitir_Cambio_Empleado_Por_Operacion As Boolean,  _
                    ByVal Control_Empleados As Boolean,  _
                    ByVal Entrada_Deposito As Boolean,  _
                    ByVal No_Cerrar_Turno_Si_Mesa_Con_Saldo As Boolean,  _
                    ByVal No_Cerrar_Turno_Si_Tickets_Aparcados As Boolean,  _
                    ByVal Informes_Nombre_Empresa As String,  _
                    ByVal Informes_Direccion As String,  _
                    ByVal Informes_Poblacion As String,  _
                    ByVal Informes_Nif As String,  _
                    ByVal Activar_HoraFeliz As Boolean,  _
                    ByVal Activar_Diseno_Barra As Boolean,  _
                    ByVal Diseno_Barra As String,  _
                    ByVal Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy As Boolean,  _
                    ByVal Utilizar_Conf_ImpAux_DeSalones_Para_Handys As Boolean,  _
                    ByVal AlRecuperar_TicAparcado As Decimal,  _
                    ByVal Referencia_TicAparcado As Decimal,  _
                    ByVal Actualizar_Almacen_En_Cierre As Boolean,  _
                    ByVal Apagar_Ordenador As Decimal,  _
                    ByVal Enviar_Datos_Por_Red_AlCierre As Boolean,  _
                    ByVal Codigo_Plantilla_Red As Decimal,  _
                    ByVal Enviar_Datos_Comunicaciones_Cierre As Boolean,  _
                    ByVal Codigo_Plantilla_Com As Decimal,  _
                    ByVal No_Enviar_Roturas_Generar_Fichero As Boolean,  _
                    ByVal Informes_Codigo_Desc As Decimal,  _
                    ByVal Hora_Informes As Boolean,  _
                    ByVal Numeracion_Informes As Decimal,  _
                    ByVal Con_Suplementos As Boolean,  _
                    ByVal Con_Dto_Linea As Boolean,  _
                    ByVal Peticion_Cambio As Decimal,  _
                    ByVal Tipo_Agrupacion As Decimal,  _
                    ByVal Depar_Defecto_Suplementos As Decimal,  _
                    ByVal Tipo_Precio_Regalo As Decimal,  _
                    ByVal OmitirPrecio_ActivarDosxUno As Boolean,  _
                    ByVal Tipo_Precio_SDO As Decimal,  _
                    ByVal Forma_Pago_Directo_Tarjeta As Decimal,  _
                    ByVal Peticion_Cambio_Mesas As Decimal,  _
                    ByVal Pedir_Motivo_Abonos As Boolean,  _
                    ByVal Pedir_Motivo_Anulaciones As Boolean,  _
                    ByVal Empleados_Solo_Con_Dispositivo As Boolean,  _
                    ByVal Numeracion_Vales As Decimal,  _
                    ByVal Diseno_Vales As String,  _
                    ByVal Serie_Albaranes As String,  _
                    ByVal Ticket_Regalo_Tda As Boolean,  _
                    ByVal Nombre_Precio1 As String,  _
                    ByVal Nombre_Precio2 As String,  _
                    ByVal Nombre_Precio3 As String,  _
                    ByVal Nombre_Precio4 As String,  _
                    ByVal Nombre_Precio5 As String,  _
                    ByVal Motivo_Regularizacion As Decimal,  _
                    ByVal ServidorSQLCAT As String,  _
                    ByVal OpcionesAvanCAT As Boolean,  _
                    ByVal InstanciaSQLCAT As String,  _
                    ByVal UsuarioCAT As String,  _
                    ByVal PasswordCAT As String,  _
                    ByVal ServidorSQLTAC As String,  _
                    ByVal OpcionesAvanTAC As Boolean,  _
                    ByVal InstanciaSQLTAC As String,  _
                    ByVal UsuarioTAC As String,  _
                    ByVal PasswordTAC As String,  _
                    ByVal VisualizacionDisplayPeso As Boolean,  _
                    ByVal Codigo_Segunda_Pantalla As Decimal,  _
                    ByVal Modo_Balanza As Decimal,  _
                    ByVal Mantener_PrecioManual_Barra As Boolean,  _
                    ByVal Mantener_PrecioManual_Salon As Boolean,  _
                    ByVal Tipo_Precio_Entradas As Decimal,  _
                    ByVal Disenyo_Entradas As String,  _
                    ByVal Disenyo_Consumicion As String,  _
                    ByVal Entradas_Para_Todos_Terminales As Boolean,  _
                    ByVal Lunes_HoraInicial As Date,  _
                    ByVal Lunes_horaFinal As Date,  _
                    ByVal Martes_HoraInicial As Date,  _
                    ByVal Martes_HoraFinal As Date,  _
                    ByVal Miercoles_HoraInicial As Date,  _
                    ByVal Miercoles_HoraFinal As Date,  _
                    ByVal Jueves_HoraInicial As Date,  _
                    ByVal Jueves_HoraFinal As Date,  _
                    ByVal Viernes_HoraInicial As Date,  _
                    ByVal Viernes_HoraFinal As Date,  _
                    ByVal Sabado_HoraInicial As Date,  _
                    ByVal Sabado_HoraFinal As Date,  _
                    ByVal Domingo_HoraInicial As Date,  _
                    ByVal Domingo_HoraFinal As Date,  _
                    ByVal Enviar_Recaudacion_PorEmail_AlCierre As Decimal,  _
                    ByVal Codigo_Config_Email As Decimal,  _
                    ByVal Email_Destinatario As String,  _
                    ByVal Texto_Consumicion As String,  _
                    ByVal Diseno_Guardarropa As String,  _
                    ByVal Tipo_Impresion_Informes As Decimal,  _
                    ByVal Opcion_PuestaACero_Perchas As Decimal,  _
                    ByVal Opcion_PuestaACero_Consumiciones As Decimal,  _
                    ByVal Repartidor_PorDefecto As Decimal,  _
                    ByVal Diseno_Bonos As String,  _
                    ByVal Peticion_FPEnTicketsSDO As Boolean,  _
                    ByVal Numero_Max_Repeticiones_Justificantes As Decimal,  _
                    ByVal Diseno_ChequeRegalo As String,  _
                    ByVal DevoluIVA As Boolean,  _
                    ByVal Impresora_Pedidos_Almacen As Decimal,  _
                    ByVal Forzar_Cliente_Empleado As Boolean,  _
                    ByVal Terminal_Bloqueado As Boolean,  _
                    ByVal Motivo_Bloqueo As String,  _
                    ByVal AvisarSiClienteConTicketsPendientes As Boolean,  _
                    ByVal Impresora_DocumentosGestion As Decimal,  _
                    ByVal BorrarDisplayDespuesDeTicket As Boolean,  _
                    ByVal Opcion_AnularApuntesCaja As Decimal,  _
                    ByVal Imp_Aux_GenerarCambioAlModificarUnidades As Boolean,  _
                    ByVal Pedir_Motivo_Invitaciones As Boolean,  _
                    ByVal TerminalMasterCaja As Decimal,  _
                    ByVal Vending_TipoCierre As Decimal,  _
                    ByVal Vending_HoraCierreAutomatico As Date,  _
                    ByVal Perfil_SuTurno As Decimal,  _
                    ByVal Diseno_Encargos As String,  _
                    ByVal Esperar_Avisos_Jalsavelnda As Boolean,  _
                    ByVal Diseno_Avisos_Cocina As String,  _
                    ByVal Enviar_Datos_Comunicaciones_Cierre_Turno As Boolean,  _
                    ByVal Enviar_Datos_Red_Cierre_Turno As Boolean,  _
                    ByVal Salon_Utilizable1 As Decimal,  _
                    ByVal Salon_Utilizable2 As Decimal,  _
                    ByVal Salon_Utilizable3 As Decimal,  _
                    ByVal Salon_Utilizable4 As Decimal,  _
                    ByVal Salon_Utilizable5 As Decimal,  _
                    ByVal Trabajar_ConTodosLosSalones As Boolean,  _
                    ByVal Multiseleccion_Lineas As Boolean,  _
                    ByVal ImpAux_Imprimir_Aviso_Traspaso As Boolean,  _
                    ByVal ImpAux_Diseno_Aviso_Traspaso As String,  _
                    ByVal Perfil_ColoresTPV As Decimal,  _
                    ByVal VisualizarOpcion_EnviosEmail As Boolean,  _
                    ByVal Obligatorio_EntrarComensales As Boolean,  _
                    ByVal TipoOrdenacion_Empleados As Decimal,  _
                    ByVal Pedir_Motivo_AnulacionesComprobante As Boolean,  _
                    ByVal Pedir_Motivo_AnulacionesCocina As Boolean,  _
                    ByVal ImpAux_Imprimir_BaseFF As Boolean,  _
                    ByVal TipoOrdenacion_ImpAux As Decimal,  _
                    ByVal Almacen_Salida_Comandas_Externas As Decimal,  _
                    ByVal Pedir_Cod_Informativo As Boolean,  _
                    ByVal Asignar_CPCli_A_CodInformativo As Boolean,  _
                    ByVal Cerrar_Sin_Imprimir As Boolean,  _
                    ByVal ConCliente_PermitirFacSim As Boolean,  _
                    ByVal ConCliente_PermitirAlbaran As Boolean,  _
                    ByVal ConCliente_PermitirFacAlbaran As Boolean,  _
                    ByVal NumDias_AbrirCaja As Decimal,  _
                    ByVal BloquearAperturaSiDiasSuperiores As Boolean,  _
                    ByVal ImpAux_TipoRecepcionAvisosMonitor As Decimal,  _
                    ByVal MonitorDeEntrega_Activo As Boolean,  _
                    ByVal Direccion_MonitorDeEntrega As String,  _
                    ByVal AvisoBarra_MonitorDeEntrega As Decimal,  _
                    ByVal AvisoMesas_MonitorDeEntrega As Decimal,  _
                    ByVal FormaPago_ParaErrores As Decimal,  _
                    ByVal OpcionParaCerrarAlCobrar As Integer,  _
                    ByVal AbrirCajonDespuesDeCerrar As Boolean,  _
                    ByVal PuertoSQLCAT As Decimal,  _
                    ByVal TipoConexionSQLCAT As Decimal,  _
                    ByVal PuertoSQLTAC As Decimal,  _
                    ByVal TipoConexionSQLTAC As Decimal,  _
                    ByVal DesactivarPagoDirectoConsumoPersonal As Boolean,  _
                    ByVal No_Cerrar_Turno_Si_Tickets_SDO_Pendientes As Boolean,  _
                    ByVal No_Cerrar_Dia_Si_Mesa_Con_Saldo As Boolean,  _
                    ByVal No_Cerrar_Dias_Si_Tickets_Aparcados As Boolean,  _
                    ByVal No_Cerrar_Dia_Si_Tickets_SDO_Pendientes As Boolean,  _
                    ByVal VisualizarEtiquetaComprobanteEnTpv As Boolean,  _
                    ByVal ImpAux_PresupuestosTpv As Decimal,  _
                    ByVal Diseno_PresupuestosTpv As String) As TerminalesRow
            Dim rowTerminalesRow As TerminalesRow = CType(Me.NewRow,TerminalesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Codigo_Local, Almacen_Salida, Codigo_Comunicaciones, Codigo_TerminalComunicaciones, Direccion_Mail_Propio, Impresora_Comprobante_Tic_Aparc, Diseno_Comprobante_Tic_Aparc, Forma_Pago1, Forma_Pago2, Forma_Pago3, Forma_Pago4, Forma_Pago5, Forma_Pago6, Forma_Pago7, Forma_Pago8, Forma_Pago9, Forma_Pago10, Impresora_Cajon, Impresora_Informes, Impresora_Display, Perfil_Plus, Descuento, Tipo_Precio_Personal, Camarero_Defecto, Salon_Defecto, MaxiPantalla_Defecto, Desactivar_Combinado_Auto, NoDesactivar_Combinado_AL_Cerrar_Ticket, Visualizar_Camarero_Comanda, Visualizar_Nivel_Comandas, CamarerosTerminal_CamarerosGeneral, Sistema_Acsesos, Pago_Directo, Empleado_Grafico, Imp_Aviso_Caja1, Imp_Aviso_Caja2, Imp_Aviso_Caja3, Mejor_Precio_Cliente, Pedir_Comensales, Cantidad_Sola, Aparca_Tic_Empleado, Coment_Tic_Aparcados, Imprimir_Comprobante_Aparcar, Activar_Menus_Auto, Activar_FastFood_Auto, Enviar_Recaudacion_Cierre_Dia, Exportar_Datos_Cierre_Dia, Codigo_Plantilla_Export_Datos, Comentario_Repeticiones_TicFac, Numero_Max_Repeticiones_TicFac, Texto_Emision_Comprobante, Texto_Display_Linea_Inicial1, Texto_Display_Linea_Inicial2, Texto_Display_Cortesia_Linea1, Texto_Display_Cortesia_Linea2, Texto_Display_Linea_Final1, Texto_Display_Linea_Final2, Tiempo_Display_Mensaje_Cortesia, Activar_Fondo_Espera, Fondo_Espera_Salon_Imagen, Fondo_Espera_Tiempo_Activacion, Fondo_Espera_Ruta_Imagen, Tiempo_Bloqueo_Automatico, Password_Bloqueo, Activar_Segunda_Pantalla, Imprimir_Ticket, Impresora_Auxiliar, Impresion_Cocina_En_Todas_Las_Impresoras, Imp_Aux_AgruparPLUS, Destacar_Articulos_En_Cocina, Recuperar_Empleado_Ultima_Linea, No_Permitir_Cambio_Empleado_Por_Operacion, Control_Empleados, Entrada_Deposito, No_Cerrar_Turno_Si_Mesa_Con_Saldo, No_Cerrar_Turno_Si_Tickets_Aparcados, Informes_Nombre_Empresa, Informes_Direccion, Informes_Poblacion, Informes_Nif, Activar_HoraFeliz, Activar_Diseno_Barra, Diseno_Barra, Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy, Utilizar_Conf_ImpAux_DeSalones_Para_Handys, AlRecuperar_TicAparcado, Referencia_TicAparcado, Actualizar_Almacen_En_Cierre, Apagar_Ordenador, Enviar_Datos_Por_Red_AlCierre, Codigo_Plantilla_Red, Enviar_Datos_Comunicaciones_Cierre, Codigo_Plantilla_Com, No_Enviar_Roturas_Generar_Fichero, Informes_Codigo_Desc, Hora_Informes, Numeracion_Informes, Con_Suplementos, Con_Dto_Linea, Peticion_Cambio, Tipo_Agrupacion, Depar_Defecto_Suplementos, Tipo_Precio_Regalo, OmitirPrecio_ActivarDosxUno, Tipo_Precio_SDO, Forma_Pago_Directo_Tarjeta, Peticion_Cambio_Mesas, Pedir_Motivo_Abonos, Pedir_Motivo_Anulaciones, Empleados_Solo_Con_Dispositivo, Numeracion_Vales, Diseno_Vales, Serie_Albaranes, Ticket_Regalo_Tda, Nombre_Precio1, Nombre_Precio2, Nombre_Precio3, Nombre_Precio4, Nombre_Precio5, Motivo_Regularizacion, ServidorSQLCAT, OpcionesAvanCAT, InstanciaSQLCAT, UsuarioCAT, PasswordCAT, ServidorSQLTAC, OpcionesAvanTAC, InstanciaSQLTAC, UsuarioTAC, PasswordTAC, VisualizacionDisplayPeso, Codigo_Segunda_Pantalla, Modo_Balanza, Mantener_PrecioManual_Barra, Mantener_PrecioManual_Salon, Tipo_Precio_Entradas, Disenyo_Entradas, Disenyo_Consumicion, Entradas_Para_Todos_Terminales, Lunes_HoraInicial, Lunes_horaFinal, Martes_HoraInicial, Martes_HoraFinal, Miercoles_HoraInicial, Miercoles_HoraFinal, Jueves_HoraInicial, Jueves_HoraFinal, Viernes_HoraInicial, Viernes_HoraFinal, Sabado_HoraInicial, Sabado_HoraFinal, Domingo_HoraInicial, Domingo_HoraFinal, Enviar_Recaudacion_PorEmail_AlCierre, Codigo_Config_Email, Email_Destinatario, Texto_Consumicion, Diseno_Guardarropa, Tipo_Impresion_Informes, Opcion_PuestaACero_Perchas, Opcion_PuestaACero_Consumiciones, Repartidor_PorDefecto, Diseno_Bonos, Peticion_FPEnTicketsSDO, Numero_Max_Repeticiones_Justificantes, Diseno_ChequeRegalo, DevoluIVA, Impresora_Pedidos_Almacen, Forzar_Cliente_Empleado, Terminal_Bloqueado, Motivo_Bloqueo, AvisarSiClienteConTicketsPendientes, Impresora_DocumentosGestion, BorrarDisplayDespuesDeTicket, Opcion_AnularApuntesCaja, Imp_Aux_GenerarCambioAlModificarUnidades, Pedir_Motivo_Invitaciones, TerminalMasterCaja, Vending_TipoCierre, Vending_HoraCierreAutomatico, Perfil_SuTurno, Diseno_Encargos, Esperar_Avisos_Jalsavelnda, Diseno_Avisos_Cocina, Enviar_Datos_Comunicaciones_Cierre_Turno, Enviar_Datos_Red_Cierre_Turno, Salon_Utilizable1, Salon_Utilizable2, Salon_Utilizable3, Salon_Utilizable4, Salon_Utilizable5, Trabajar_ConTodosLosSalones, Multiseleccion_Lineas, ImpAux_Imprimir_Aviso_Traspaso, ImpAux_Diseno_Aviso_Traspaso, Perfil_ColoresTPV, VisualizarOpcion_EnviosEmail, Obligatorio_EntrarComensales, TipoOrdenacion_Empleados, Pedir_Motivo_AnulacionesComprobante, Pedir_Motivo_AnulacionesCocina, ImpAux_Imprimir_BaseFF, TipoOrdenacion_ImpAux, Almacen_Salida_Comandas_Externas, Pedir_Cod_Informativo, Asignar_CPCli_A_CodInformativo, Cerrar_Sin_Imprimir, ConCliente_PermitirFacSim, ConCliente_PermitirAlbaran, ConCliente_PermitirFacAlbaran, NumDias_AbrirCaja, BloquearAperturaSiDiasSuperiores, ImpAux_TipoRecepcionAvisosMonitor, MonitorDeEntrega_Activo, Direccion_MonitorDeEntrega, AvisoBarra_MonitorDeEntrega, AvisoMesas_MonitorDeEntrega, FormaPago_ParaErrores, OpcionParaCerrarAlCobrar, AbrirCajonDespuesDeCerrar, PuertoSQLCAT, TipoConexionSQLCAT, PuertoSQLTAC, TipoConexionSQLTAC, DesactivarPagoDirectoConsumoPersonal, No_Cerrar_Turno_Si_Tickets_SDO_Pendientes, No_Cerrar_Dia_Si_Mesa_Con_Saldo, No_Cerrar_Dias_Si_Tickets_Aparcados, No_Cerrar_Dia_Si_Tickets_SDO_Pendientes, VisualizarEtiquetaComprobanteEnTpv, ImpAux_PresupuestosTpv, Diseno_PresupuestosTpv}
            rowTerminalesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTerminalesRow)
            Return rowTerminalesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodigo(ByVal Codigo As Decimal) As TerminalesRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),TerminalesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TerminalesDataTable = CType(MyBase.Clone,TerminalesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TerminalesDataTable()
        End Function
        
    End Class
    
End Class
