Option Strict Off
Option Explicit On

Namespace DsTerminalesTableAdapters
    
    Partial Public Class TerminalesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
                    ByVal Original_Codigo As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_Codigo_Local As Decimal,  _
                    ByVal Original_Almacen_Salida As Decimal,  _
                    ByVal Original_Codigo_Comunicaciones As Decimal,  _
                    ByVal Original_Codigo_TerminalComunicaciones As Decimal,  _
                    ByVal Original_Direccion_Mail_Propio As String,  _
                    ByVal Original_Impresora_Comprobante_Tic_Aparc As Decimal,  _
                    ByVal Original_Diseno_Comprobante_Tic_Aparc As String,  _
                    ByVal Original_Forma_Pago1 As Decimal,  _
                    ByVal Original_Forma_Pago2 As Decimal,  _
                    ByVal Original_Forma_Pago3 As Decimal,  _
                    ByVal Original_Forma_Pago4 As Decimal,  _
                    ByVal Original_Forma_Pago5 As Decimal,  _
                    ByVal Original_Forma_Pago6 As Decimal,  _
                    ByVal Original_Forma_Pago7 As Decimal,  _
                    ByVal Original_Forma_Pago8 As Decimal,  _
                    ByVal Original_Forma_Pago9 As Decimal,  _
                    ByVal Original_Forma_Pago10 As Decimal,  _
                    ByVal Original_Impresora_Cajon As Decimal,  _
                    ByVal Original_Impresora_Informes As Decimal,  _
                    ByVal Original_Impresora_Display As Decimal,  _
                    ByVal Original_Perfil_Plus As Decimal,  _
                    ByVal Original_Descuento As Decimal,  _
                    ByVal Original_Tipo_Precio_Personal As Decimal,  _
                    ByVal Original_Camarero_Defecto As Decimal,  _
                    ByVal Original_Salon_Defecto As Decimal,  _
                    ByVal Original_MaxiPantalla_Defecto As Decimal,  _
                    ByVal Original_Desactivar_Combinado_Auto As Boolean,  _
                    ByVal Original_NoDesactivar_Combinado_AL_Cerrar_Ticket As Boolean,  _
                    ByVal Original_Visualizar_Camarero_Comanda As Boolean,  _
                    ByVal Original_Visualizar_Nivel_Comandas As Boolean,  _
                    ByVal Original_CamarerosTerminal_CamarerosGeneral As Decimal,  _
                    ByVal Original_Sistema_Acsesos As Decimal,  _
                    ByVal Original_Pago_Directo As Decimal,  _
                    ByVal Original_Empleado_Grafico As Boolean,  _
                    ByVal Original_Imp_Aviso_Caja1 As Decimal,  _
                    ByVal Original_Imp_Aviso_Caja2 As Decimal,  _
                    ByVal Original_Imp_Aviso_Caja3 As Decimal,  _
                    ByVal Original_Mejor_Precio_Cliente As Boolean,  _
                    ByVal Original_Pedir_Comensales As Boolean,  _
                    ByVal Original_Cantidad_Sola As Decimal,  _
                    ByVal Original_Aparca_Tic_Empleado As Boolean,  _
                    ByVal Original_Coment_Tic_Aparcados As Boolean,  _
                    ByVal Original_Imprimir_Comprobante_Aparcar As Boolean,  _
                    ByVal Original_Activar_Menus_Auto As Boolean,  _
                    ByVal Original_Activar_FastFood_Auto As Boolean,  _
                    ByVal Original_Enviar_Recaudacion_Cierre_Dia As Decimal,  _
                    ByVal Original_Exportar_Datos_Cierre_Dia As Boolean,  _
                    ByVal Original_Codigo_Plantilla_Export_Datos As Decimal,  _
                    ByVal Original_Comentario_Repeticiones_TicFac As String,  _
                    ByVal Original_Numero_Max_Repeticiones_TicFac As Decimal,  _
                    ByVal Original_Texto_Emision_Comprobante As String,  _
                    ByVal Original_Texto_Display_Linea_Inicial1 As String,  _
                    ByVal Original_Texto_Display_Linea_Inicial2 As String,  _
                    ByVal Original_Texto_Display_Cortesia_Linea1 As String,  _
                    ByVal Original_Texto_Display_Cortesia_Linea2 As String,  _
                    ByVal Original_Texto_Display_Linea_Final1 As String,  _
                    ByVal Original_Texto_Display_Linea_Final2 As String,  _
                    ByVal Original_Tiempo_Display_Mensaje_Cortesia As Date,  _
                    ByVal Original_Activar_Fondo_Espera As Boolean,  _
                    ByVal Original_Fondo_Espera_Salon_Imagen As Decimal,  _
                    ByVal Original_Fondo_Espera_Tiempo_Activacion As Date,  _
                    ByVal Original_Fondo_Espera_Ruta_Imagen As String,  _
                    ByVal Original_Tiempo_Bloqueo_Automatico As Date,  _
                    ByVal Original_Password_Bloqueo As String,  _
                    ByVal Original_Activar_Segunda_Pantalla As Boolean,  _
                    ByVal Original_Imprimir_Ticket As Boolean,  _
                    ByVal Original_Impresora_Auxiliar As Boolean,  _
                    ByVal Original_Impresion_Cocina_En_Todas_Las_Impresoras As Boolean,  _
                    ByVal Original_Imp_Aux_AgruparPLUS As Boolean,  _
                    ByVal Original_Destacar_Articulos_En_Cocina As Boolean,  _
                    ByVal Original_Recuperar_Empleado_Ultima_Linea As Boolean,  _
                    ByVal Original_No_Permitir_Cambio_Empleado_Por_Operacion As Boolean,  _
                    ByVal Original_Control_Empleados As Boolean,  _
                    ByVal Original_Entrada_Deposito As Boolean,  _
                    ByVal Original_No_Cerrar_Turno_Si_Mesa_Con_Saldo As Boolean,  _
                    ByVal Original_No_Cerrar_Turno_Si_Tickets_Aparcados As Boolean,  _
                    ByVal Original_Informes_Nombre_Empresa As String,  _
                    ByVal Original_Informes_Direccion As String,  _
                    ByVal Original_Informes_Poblacion As String,  _
                    ByVal Original_Informes_Nif As String,  _
                    ByVal Original_Activar_HoraFeliz As Boolean,  _
                    ByVal Original_Activar_Diseno_Barra As Boolean,  _
                    ByVal Original_Diseno_Barra As String,  _
                    ByVal Original_Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy As Boolean,  _
                    ByVal Original_Utilizar_Conf_ImpAux_DeSalones_Para_Handys As Boolean,  _
                    ByVal Original_AlRecuperar_TicAparcado As Decimal,  _
                    ByVal Original_Referencia_TicAparcado As Decimal,  _
                    ByVal Original_Actualizar_Almacen_En_Cierre As Boolean,  _
                    ByVal Original_Apagar_Ordenador As Decimal,  _
                    ByVal Original_Enviar_Datos_Por_Red_AlCierre As Boolean,  _
                    ByVal Original_Codigo_Plantilla_Red As Decimal,  _
                    ByVal Original_Enviar_Datos_Comunicaciones_Cierre As Boolean,  _
                    ByVal Original_Codigo_Plantilla_Com As Decimal,  _
                    ByVal Original_No_Enviar_Roturas_Generar_Fichero As Boolean,  _
                    ByVal Original_Informes_Codigo_Desc As Decimal,  _
                    ByVal Original_Hora_Informes As Boolean,  _
                    ByVal Original_Numeracion_Informes As Decimal,  _
                    ByVal Original_Con_Suplementos As Boolean,  _
                    ByVal Original_Con_Dto_Linea As Boolean,  _
                    ByVal Original_Peticion_Cambio As Decimal,  _
                    ByVal Original_Tipo_Agrupacion As Decimal,  _
                    ByVal Original_Depar_Defecto_Suplementos As Decimal,  _
                    ByVal Original_Tipo_Precio_Regalo As Decimal,  _
                    ByVal Original_OmitirPrecio_ActivarDosxUno As Boolean,  _
                    ByVal Original_Tipo_Precio_SDO As Decimal,  _
                    ByVal Original_Forma_Pago_Directo_Tarjeta As Decimal,  _
                    ByVal Original_Peticion_Cambio_Mesas As Decimal,  _
                    ByVal Original_Pedir_Motivo_Abonos As Boolean,  _
                    ByVal Original_Pedir_Motivo_Anulaciones As Boolean,  _
                    ByVal Original_Empleados_Solo_Con_Dispositivo As Boolean,  _
                    ByVal Original_Numeracion_Vales As Decimal,  _
                    ByVal Original_Diseno_Vales As String,  _
                    ByVal Original_Serie_Albaranes As String,  _
                    ByVal Original_Ticket_Regalo_Tda As Boolean,  _
                    ByVal Original_Nombre_Precio1 As String,  _
                    ByVal Original_Nombre_Precio2 As String,  _
                    ByVal Original_Nombre_Precio3 As String,  _
                    ByVal Original_Nombre_Precio4 As String,  _
                    ByVal Original_Nombre_Precio5 As String,  _
                    ByVal Original_Motivo_Regularizacion As Decimal,  _
                    ByVal Original_ServidorSQLCAT As String,  _
                    ByVal Original_OpcionesAvanCAT As Boolean,  _
                    ByVal Original_InstanciaSQLCAT As String,  _
                    ByVal Original_UsuarioCAT As String,  _
                    ByVal Original_PasswordCAT As String,  _
                    ByVal Original_ServidorSQLTAC As String,  _
                    ByVal Original_OpcionesAvanTAC As Boolean,  _
                    ByVal Original_InstanciaSQLTAC As String,  _
                    ByVal Original_UsuarioTAC As String,  _
                    ByVal Original_PasswordTAC As String,  _
                    ByVal Original_VisualizacionDisplayPeso As Boolean,  _
                    ByVal Original_Codigo_Segunda_Pantalla As Decimal,  _
                    ByVal Original_Modo_Balanza As Decimal,  _
                    ByVal Original_Mantener_PrecioManual_Barra As Boolean,  _
                    ByVal Original_Mantener_PrecioManual_Salon As Boolean,  _
                    ByVal Original_Tipo_Precio_Entradas As Decimal,  _
                    ByVal Original_Disenyo_Entradas As String,  _
                    ByVal Original_Disenyo_Consumicion As String,  _
                    ByVal Original_Entradas_Para_Todos_Terminales As Boolean,  _
                    ByVal Original_Lunes_HoraInicial As Date,  _
                    ByVal Original_Lunes_horaFinal As Date,  _
                    ByVal Original_Martes_HoraInicial As Date,  _
                    ByVal Original_Martes_HoraFinal As Date,  _
                    ByVal Original_Miercoles_HoraInicial As Date,  _
                    ByVal Original_Miercoles_HoraFinal As Date,  _
                    ByVal Original_Jueves_HoraInicial As Date,  _
                    ByVal Original_Jueves_HoraFinal As Date,  _
                    ByVal Original_Viernes_HoraInicial As Date,  _
                    ByVal Original_Viernes_HoraFinal As Date,  _
                    ByVal Original_Sabado_HoraInicial As Date,  _
                    ByVal Original_Sabado_HoraFinal As Date,  _
                    ByVal Original_Domingo_HoraInicial As Date,  _
                    ByVal Original_Domingo_HoraFinal As Date,  _
                    ByVal Original_Enviar_Recaudacion_PorEmail_AlCierre As Decimal,  _
                    ByVal Original_Codigo_Config_Email As Decimal,  _
                    ByVal Original_Email_Destinatario As String,  _
                    ByVal Original_Texto_Consumicion As String,  _
                    ByVal Original_Diseno_Guardarropa As String,  _
                    ByVal Original_Tipo_Impresion_Informes As Decimal,  _
                    ByVal Original_Opcion_PuestaACero_Perchas As Decimal,  _
                    ByVal Original_Opcion_PuestaACero_Consumiciones As Decimal,  _
                    ByVal Original_Repartidor_PorDefecto As Decimal,  _
                    ByVal Original_Diseno_Bonos As String,  _
                    ByVal Original_Peticion_FPEnTicketsSDO As Boolean,  _
                    ByVal Original_Numero_Max_Repeticiones_Justificantes As Decimal,  _
                    ByVal Original_Diseno_ChequeRegalo As String,  _
                    ByVal Original_DevoluIVA As Boolean,  _
                    ByVal Original_Impresora_Pedidos_Almacen As Decimal,  _
                    ByVal Original_Forzar_Cliente_Empleado As Boolean,  _
                    ByVal Original_Terminal_Bloqueado As Boolean,  _
                    ByVal Original_Motivo_Bloqueo As String,  _
                    ByVal Original_AvisarSiClienteConTicketsPendientes As Boolean,  _
                    ByVal Original_Impresora_DocumentosGestion As Decimal,  _
                    ByVal Original_BorrarDisplayDespuesDeTicket As Boolean,  _
                    ByVal Original_Opcion_AnularApuntesCaja As Decimal,  _
                    ByVal Original_Imp_Aux_GenerarCambioAlModificarUnidades As Boolean,  _
                    ByVal Original_Pedir_Motivo_Invitaciones As Boolean,  _
                    ByVal Original_TerminalMasterCaja As Decimal,  _
                    ByVal Original_Vending_TipoCierre As Decimal,  _
                    ByVal Original_Vending_HoraCierreAutomatico As Date,  _
                    ByVal Original_Perfil_SuTurno As Decimal,  _
                    ByVal Original_Diseno_Encargos As String,  _
                    ByVal Original_Esperar_Avisos_Jalsavelnda As Boolean,  _
                    ByVal Original_Diseno_Avisos_Cocina As String,  _
                    ByVal Original_Enviar_Datos_Comunicaciones_Cierre_Turno As Boolean,  _
                    ByVal Original_Enviar_Datos_Red_Cierre_Turno As Boolean,  _
                    ByVal Original_Salon_Utilizable1 As Decimal,  _
                    ByVal Original_Salon_Utilizable2 As Decimal,  _
                    ByVal Original_Salon_Utilizable3 As Decimal,  _
                    ByVal Original_Salon_Utilizable4 As Decimal,  _
                    ByVal Original_Salon_Utilizable5 As Decimal,  _
                    ByVal Original_Trabajar_ConTodosLosSalones As Boolean,  _
                    ByVal Original_Multiseleccion_Lineas As Boolean,  _
                    ByVal Original_ImpAux_Imprimir_Aviso_Traspaso As Boolean,  _
                    ByVal Original_ImpAux_Diseno_Aviso_Traspaso As String,  _
                    ByVal Original_Perfil_ColoresTPV As Decimal,  _
                    ByVal Original_VisualizarOpcion_EnviosEmail As Boolean,  _
                    ByVal Original_Obligatorio_EntrarComensales As Boolean,  _
                    ByVal Original_TipoOrdenacion_Empleados As Decimal,  _
                    ByVal Original_Pedir_Motivo_AnulacionesComprobante As Boolean,  _
                    ByVal Original_Pedir_Motivo_AnulacionesCocina As Boolean,  _
                    ByVal Original_ImpAux_Imprimir_BaseFF As Boolean,  _
                    ByVal Original_TipoOrdenacion_ImpAux As Decimal,  _
                    ByVal Original_Almacen_Salida_Comandas_Externas As Decimal,  _
                    ByVal Original_Pedir_Cod_Informativo As Boolean,  _
                    ByVal Original_Asignar_CPCli_A_CodInformativo As Boolean,  _
                    ByVal Original_Cerrar_Sin_Imprimir As Boolean,  _
                    ByVal Original_ConCliente_PermitirFacSim As Boolean,  _
                    ByVal Original_ConCliente_PermitirAlbaran As Boolean,  _
                    ByVal Original_ConCliente_PermitirFacAlbaran As Boolean,  _
                    ByVal Original_NumDias_AbrirCaja As Decimal,  _
                    ByVal Original_BloquearAperturaSiDiasSuperiores As Boolean,  _
                    ByVal Original_ImpAux_TipoRecepcionAvisosMonitor As Decimal,  _
                    ByVal Original_MonitorDeEntrega_Activo As Boolean,  _
                    ByVal Original_Direccion_MonitorDeEntrega As String,  _
                    ByVal Original_AvisoBarra_MonitorDeEntrega As Decimal,  _
                    ByVal Original_AvisoMesas_MonitorDeEntrega As Decimal,  _
                    ByVal Original_FormaPago_ParaErrores As Decimal,  _
                    ByVal Original_OpcionParaCerrarAlCobrar As Integer,  _
                    ByVal Original_AbrirCajonDespuesDeCerrar As Boolean,  _
                    ByVal Original_PuertoSQLCAT As Decimal,  _
                    ByVal Original_TipoConexionSQLCAT As Decimal,  _
                    ByVal Original_PuertoSQLTAC As Decimal,  _
                    ByVal Original_TipoConexionSQLTAC As Decimal,  _
                    ByVal Original_DesactivarPagoDirectoConsumoPersonal As Boolean,  _
                    ByVal Original_No_Cerrar_Turno_Si_Tickets_SDO_Pendientes As Boolean,  _
                    ByVal Original_No_Cerrar_Dia_Si_Mesa_Con_Saldo As Boolean,  _
                    ByVal Original_No_Cerrar_Dias_Si_Tickets_Aparcados As Boolean,  _
                    ByVal Original_No_Cerrar_Dia_Si_Tickets_SDO_Pendientes As Boolean,  _
                    ByVal Original_VisualizarEtiquetaComprobanteEnTpv As Boolean,  _
                    ByVal Original_ImpAux_PresupuestosTpv As Decimal,  _
                    ByVal Original_Diseno_PresupuestosTpv As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Codigo_Local,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Almacen_Salida,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Codigo_Comunicaciones,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Codigo_TerminalComunicaciones,Decimal)
            If (Original_Direccion_Mail_Propio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_Mail_Propio")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Direccion_Mail_Propio,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Impresora_Comprobante_Tic_Aparc,Decimal)
            If (Original_Diseno_Comprobante_Tic_Aparc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Comprobante_Tic_Aparc")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Diseno_Comprobante_Tic_Aparc,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Forma_Pago1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Forma_Pago2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Forma_Pago3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Forma_Pago4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Forma_Pago5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Forma_Pago6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Forma_Pago7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Forma_Pago8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Forma_Pago9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Forma_Pago10,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Impresora_Cajon,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Impresora_Informes,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Impresora_Display,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Perfil_Plus,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Descuento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Tipo_Precio_Personal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Camarero_Defecto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Salon_Defecto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_MaxiPantalla_Defecto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Desactivar_Combinado_Auto,Boolean)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_NoDesactivar_Combinado_AL_Cerrar_Ticket,Boolean)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Visualizar_Camarero_Comanda,Boolean)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Visualizar_Nivel_Comandas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_CamarerosTerminal_CamarerosGeneral,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Sistema_Acsesos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Pago_Directo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Empleado_Grafico,Boolean)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Imp_Aviso_Caja1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Imp_Aviso_Caja2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Imp_Aviso_Caja3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Mejor_Precio_Cliente,Boolean)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Pedir_Comensales,Boolean)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Cantidad_Sola,Decimal)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_Aparca_Tic_Empleado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Coment_Tic_Aparcados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_Imprimir_Comprobante_Aparcar,Boolean)
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Activar_Menus_Auto,Boolean)
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Activar_FastFood_Auto,Boolean)
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Enviar_Recaudacion_Cierre_Dia,Decimal)
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_Exportar_Datos_Cierre_Dia,Boolean)
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Codigo_Plantilla_Export_Datos,Decimal)
            If (Original_Comentario_Repeticiones_TicFac Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Repeticiones_TicFac")
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_Comentario_Repeticiones_TicFac,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_Numero_Max_Repeticiones_TicFac,Decimal)
            If (Original_Texto_Emision_Comprobante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_Emision_Comprobante")
            Else
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_Texto_Emision_Comprobante,String)
            End If
            If (Original_Texto_Display_Linea_Inicial1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_Display_Linea_Inicial1")
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_Texto_Display_Linea_Inicial1,String)
            End If
            If (Original_Texto_Display_Linea_Inicial2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_Display_Linea_Inicial2")
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_Texto_Display_Linea_Inicial2,String)
            End If
            If (Original_Texto_Display_Cortesia_Linea1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_Display_Cortesia_Linea1")
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_Texto_Display_Cortesia_Linea1,String)
            End If
            If (Original_Texto_Display_Cortesia_Linea2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_Display_Cortesia_Linea2")
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_Texto_Display_Cortesia_Linea2,String)
            End If
            If (Original_Texto_Display_Linea_Final1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_Display_Linea_Final1")
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_Texto_Display_Linea_Final1,String)
            End If
            If (Original_Texto_Display_Linea_Final2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_Display_Linea_Final2")
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_Texto_Display_Linea_Final2,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_Tiempo_Display_Mensaje_Cortesia,Date)
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_Activar_Fondo_Espera,Boolean)
            Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_Fondo_Espera_Salon_Imagen,Decimal)
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_Fondo_Espera_Tiempo_Activacion,Date)
            If (Original_Fondo_Espera_Ruta_Imagen Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fondo_Espera_Ruta_Imagen")
            Else
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_Fondo_Espera_Ruta_Imagen,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_Tiempo_Bloqueo_Automatico,Date)
            If (Original_Password_Bloqueo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Password_Bloqueo")
            Else
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_Password_Bloqueo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_Activar_Segunda_Pantalla,Boolean)
            Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_Imprimir_Ticket,Boolean)
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_Impresora_Auxiliar,Boolean)
            Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_Impresion_Cocina_En_Todas_Las_Impresoras,Boolean)
            Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_Imp_Aux_AgruparPLUS,Boolean)
            Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_Destacar_Articulos_En_Cocina,Boolean)
            Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_Recuperar_Empleado_Ultima_Linea,Boolean)
            Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_No_Permitir_Cambio_Empleado_Por_Operacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_Control_Empleados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_Entrada_Deposito,Boolean)
            Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_No_Cerrar_Turno_Si_Mesa_Con_Saldo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_No_Cerrar_Turno_Si_Tickets_Aparcados,Boolean)
            If (Original_Informes_Nombre_Empresa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Informes_Nombre_Empresa")
            Else
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_Informes_Nombre_Empresa,String)
            End If
            If (Original_Informes_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Informes_Direccion")
            Else
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_Informes_Direccion,String)
            End If
            If (Original_Informes_Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Informes_Poblacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_Informes_Poblacion,String)
            End If
            If (Original_Informes_Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Informes_Nif")
            Else
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Original_Informes_Nif,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_Activar_HoraFeliz,Boolean)
            Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_Activar_Diseno_Barra,Boolean)
            If (Original_Diseno_Barra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Barra")
            Else
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_Diseno_Barra,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy,Boolean)
            Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_Utilizar_Conf_ImpAux_DeSalones_Para_Handys,Boolean)
            Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_AlRecuperar_TicAparcado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_Referencia_TicAparcado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Original_Actualizar_Almacen_En_Cierre,Boolean)
            Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Original_Apagar_Ordenador,Decimal)
            Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Original_Enviar_Datos_Por_Red_AlCierre,Boolean)
            Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Original_Codigo_Plantilla_Red,Decimal)
            Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Original_Enviar_Datos_Comunicaciones_Cierre,Boolean)
            Me.Adapter.DeleteCommand.Parameters(94).Value = CType(Original_Codigo_Plantilla_Com,Decimal)
            Me.Adapter.DeleteCommand.Parameters(95).Value = CType(Original_No_Enviar_Roturas_Generar_Fichero,Boolean)
            Me.Adapter.DeleteCommand.Parameters(96).Value = CType(Original_Informes_Codigo_Desc,Decimal)
            Me.Adapter.DeleteCommand.Parameters(97).Value = CType(Original_Hora_Informes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(98).Value = CType(Original_Numeracion_Informes,Decimal)
            Me.Adapter.DeleteCommand.Parameters(99).Value = CType(Original_Con_Suplementos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(100).Value = CType(Original_Con_Dto_Linea,Boolean)
            Me.Adapter.DeleteCommand.Parameters(101).Value = CType(Original_Peticion_Cambio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(102).Value = CType(Original_Tipo_Agrupacion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(103).Value = CType(Original_Depar_Defecto_Suplementos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(104).Value = CType(Original_Tipo_Precio_Regalo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(105).Value = CType(Original_OmitirPrecio_ActivarDosxUno,Boolean)
            Me.Adapter.DeleteCommand.Parameters(106).Value = CType(Original_Tipo_Precio_SDO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(107).Value = CType(Original_Forma_Pago_Directo_Tarjeta,Decimal)
            Me.Adapter.DeleteCommand.Parameters(108).Value = CType(Original_Peticion_Cambio_Mesas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(109).Value = CType(Original_Pedir_Motivo_Abonos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(110).Value = CType(Original_Pedir_Motivo_Anulaciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(111).Value = CType(Original_Empleados_Solo_Con_Dispositivo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(112).Value = CType(Original_Numeracion_Vales,Decimal)
            If (Original_Diseno_Vales Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Vales")
            Else
                Me.Adapter.DeleteCommand.Parameters(113).Value = CType(Original_Diseno_Vales,String)
            End If
            If (Original_Serie_Albaranes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Albaranes")
            Else
                Me.Adapter.DeleteCommand.Parameters(114).Value = CType(Original_Serie_Albaranes,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(115).Value = CType(Original_Ticket_Regalo_Tda,Boolean)
            If (Original_Nombre_Precio1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Precio1")
            Else
                Me.Adapter.DeleteCommand.Parameters(116).Value = CType(Original_Nombre_Precio1,String)
            End If
            If (Original_Nombre_Precio2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Precio2")
            Else
                Me.Adapter.DeleteCommand.Parameters(117).Value = CType(Original_Nombre_Precio2,String)
            End If
            If (Original_Nombre_Precio3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Precio3")
            Else
                Me.Adapter.DeleteCommand.Parameters(118).Value = CType(Original_Nombre_Precio3,String)
            End If
            If (Original_Nombre_Precio4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Precio4")
            Else
                Me.Adapter.DeleteCommand.Parameters(119).Value = CType(Original_Nombre_Precio4,String)
            End If
            If (Original_Nombre_Precio5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Precio5")
            Else
                Me.Adapter.DeleteCommand.Parameters(120).Value = CType(Original_Nombre_Precio5,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(121).Value = CType(Original_Motivo_Regularizacion,Decimal)
            If (Original_ServidorSQLCAT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ServidorSQLCAT")
            Else
                Me.Adapter.DeleteCommand.Parameters(122).Value = CType(Original_ServidorSQLCAT,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(123).Value = CType(Original_OpcionesAvanCAT,Boolean)
            If (Original_InstanciaSQLCAT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_InstanciaSQLCAT")
            Else
                Me.Adapter.DeleteCommand.Parameters(124).Value = CType(Original_InstanciaSQLCAT,String)
            End If
            If (Original_UsuarioCAT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UsuarioCAT")
            Else
                Me.Adapter.DeleteCommand.Parameters(125).Value = CType(Original_UsuarioCAT,String)
            End If
            If (Original_PasswordCAT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PasswordCAT")
            Else
                Me.Adapter.DeleteCommand.Parameters(126).Value = CType(Original_PasswordCAT,String)
            End If
            If (Original_ServidorSQLTAC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ServidorSQLTAC")
            Else
                Me.Adapter.DeleteCommand.Parameters(127).Value = CType(Original_ServidorSQLTAC,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(128).Value = CType(Original_OpcionesAvanTAC,Boolean)
            If (Original_InstanciaSQLTAC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_InstanciaSQLTAC")
            Else
                Me.Adapter.DeleteCommand.Parameters(129).Value = CType(Original_InstanciaSQLTAC,String)
            End If
            If (Original_UsuarioTAC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UsuarioTAC")
            Else
                Me.Adapter.DeleteCommand.Parameters(130).Value = CType(Original_UsuarioTAC,String)
            End If
            If (Original_PasswordTAC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PasswordTAC")
            Else
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(Original_PasswordTAC,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(132).Value = CType(Original_VisualizacionDisplayPeso,Boolean)
            Me.Adapter.DeleteCommand.Parameters(133).Value = CType(Original_Codigo_Segunda_Pantalla,Decimal)
            Me.Adapter.DeleteCommand.Parameters(134).Value = CType(Original_Modo_Balanza,Decimal)
            Me.Adapter.DeleteCommand.Parameters(135).Value = CType(Original_Mantener_PrecioManual_Barra,Boolean)
            Me.Adapter.DeleteCommand.Parameters(136).Value = CType(Original_Mantener_PrecioManual_Salon,Boolean)
            Me.Adapter.DeleteCommand.Parameters(137).Value = CType(Original_Tipo_Precio_Entradas,Decimal)
            If (Original_Disenyo_Entradas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyo_Entradas")
            Else
                Me.Adapter.DeleteCommand.Parameters(138).Value = CType(Original_Disenyo_Entradas,String)
            End If
            If (Original_Disenyo_Consumicion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyo_Consumicion")
            Else
                Me.Adapter.DeleteCommand.Parameters(139).Value = CType(Original_Disenyo_Consumicion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(140).Value = CType(Original_Entradas_Para_Todos_Terminales,Boolean)
            Me.Adapter.DeleteCommand.Parameters(141).Value = CType(Original_Lunes_HoraInicial,Date)
            Me.Adapter.DeleteCommand.Parameters(142).Value = CType(Original_Lunes_horaFinal,Date)
            Me.Adapter.DeleteCommand.Parameters(143).Value = CType(Original_Martes_HoraInicial,Date)
            Me.Adapter.DeleteCommand.Parameters(144).Value = CType(Original_Martes_HoraFinal,Date)
            Me.Adapter.DeleteCommand.Parameters(145).Value = CType(Original_Miercoles_HoraInicial,Date)
            Me.Adapter.DeleteCommand.Parameters(146).Value = CType(Original_Miercoles_HoraFinal,Date)
            Me.Adapter.DeleteCommand.Parameters(147).Value = CType(Original_Jueves_HoraInicial,Date)
            Me.Adapter.DeleteCommand.Parameters(148).Value = CType(Original_Jueves_HoraFinal,Date)
            Me.Adapter.DeleteCommand.Parameters(149).Value = CType(Original_Viernes_HoraInicial,Date)
            Me.Adapter.DeleteCommand.Parameters(150).Value = CType(Original_Viernes_HoraFinal,Date)
            Me.Adapter.DeleteCommand.Parameters(151).Value = CType(Original_Sabado_HoraInicial,Date)
            Me.Adapter.DeleteCommand.Parameters(152).Value = CType(Original_Sabado_HoraFinal,Date)
            Me.Adapter.DeleteCommand.Parameters(153).Value = CType(Original_Domingo_HoraInicial,Date)
            Me.Adapter.DeleteCommand.Parameters(154).Value = CType(Original_Domingo_HoraFinal,Date)
            Me.Adapter.DeleteCommand.Parameters(155).Value = CType(Original_Enviar_Recaudacion_PorEmail_AlCierre,Decimal)
            Me.Adapter.DeleteCommand.Parameters(156).Value = CType(Original_Codigo_Config_Email,Decimal)
            If (Original_Email_Destinatario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email_Destinatario")
            Else
                Me.Adapter.DeleteCommand.Parameters(157).Value = CType(Original_Email_Destinatario,String)
            End If
            If (Original_Texto_Consumicion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_Consumicion")
            Else
                Me.Adapter.DeleteCommand.Parameters(158).Value = CType(Original_Texto_Consumicion,String)
            End If
            If (Original_Diseno_Guardarropa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Guardarropa")
            Else
                Me.Adapter.DeleteCommand.Parameters(159).Value = CType(Original_Diseno_Guardarropa,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(160).Value = CType(Original_Tipo_Impresion_Informes,Decimal)
            Me.Adapter.DeleteCommand.Parameters(161).Value = CType(Original_Opcion_PuestaACero_Perchas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(162).Value = CType(Original_Opcion_PuestaACero_Consumiciones,Decimal)
            Me.Adapter.DeleteCommand.Parameters(163).Value = CType(Original_Repartidor_PorDefecto,Decimal)
            If (Original_Diseno_Bonos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Bonos")
            Else
                Me.Adapter.DeleteCommand.Parameters(164).Value = CType(Original_Diseno_Bonos,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(165).Value = CType(Original_Peticion_FPEnTicketsSDO,Boolean)
            Me.Adapter.DeleteCommand.Parameters(166).Value = CType(Original_Numero_Max_Repeticiones_Justificantes,Decimal)
            If (Original_Diseno_ChequeRegalo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_ChequeRegalo")
            Else
                Me.Adapter.DeleteCommand.Parameters(167).Value = CType(Original_Diseno_ChequeRegalo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(168).Value = CType(Original_DevoluIVA,Boolean)
            Me.Adapter.DeleteCommand.Parameters(169).Value = CType(Original_Impresora_Pedidos_Almacen,Decimal)
            Me.Adapter.DeleteCommand.Parameters(170).Value = CType(Original_Forzar_Cliente_Empleado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(171).Value = CType(Original_Terminal_Bloqueado,Boolean)
            If (Original_Motivo_Bloqueo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Motivo_Bloqueo")
            Else
                Me.Adapter.DeleteCommand.Parameters(172).Value = CType(Original_Motivo_Bloqueo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(173).Value = CType(Original_AvisarSiClienteConTicketsPendientes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(174).Value = CType(Original_Impresora_DocumentosGestion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(175).Value = CType(Original_BorrarDisplayDespuesDeTicket,Boolean)
            Me.Adapter.DeleteCommand.Parameters(176).Value = CType(Original_Opcion_AnularApuntesCaja,Decimal)
            Me.Adapter.DeleteCommand.Parameters(177).Value = CType(Original_Imp_Aux_GenerarCambioAlModificarUnidades,Boolean)
            Me.Adapter.DeleteCommand.Parameters(178).Value = CType(Original_Pedir_Motivo_Invitaciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(179).Value = CType(Original_TerminalMasterCaja,Decimal)
            Me.Adapter.DeleteCommand.Parameters(180).Value = CType(Original_Vending_TipoCierre,Decimal)
            Me.Adapter.DeleteCommand.Parameters(181).Value = CType(Original_Vending_HoraCierreAutomatico,Date)
            Me.Adapter.DeleteCommand.Parameters(182).Value = CType(Original_Perfil_SuTurno,Decimal)
            If (Original_Diseno_Encargos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Encargos")
            Else
                Me.Adapter.DeleteCommand.Parameters(183).Value = CType(Original_Diseno_Encargos,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(184).Value = CType(Original_Esperar_Avisos_Jalsavelnda,Boolean)
            If (Original_Diseno_Avisos_Cocina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Avisos_Cocina")
            Else
                Me.Adapter.DeleteCommand.Parameters(185).Value = CType(Original_Diseno_Avisos_Cocina,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(186).Value = CType(Original_Enviar_Datos_Comunicaciones_Cierre_Turno,Boolean)
            Me.Adapter.DeleteCommand.Parameters(187).Value = CType(Original_Enviar_Datos_Red_Cierre_Turno,Boolean)
            Me.Adapter.DeleteCommand.Parameters(188).Value = CType(Original_Salon_Utilizable1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(189).Value = CType(Original_Salon_Utilizable2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(190).Value = CType(Original_Salon_Utilizable3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(191).Value = CType(Original_Salon_Utilizable4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(192).Value = CType(Original_Salon_Utilizable5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(193).Value = CType(Original_Trabajar_ConTodosLosSalones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(194).Value = CType(Original_Multiseleccion_Lineas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(195).Value = CType(Original_ImpAux_Imprimir_Aviso_Traspaso,Boolean)
            If (Original_ImpAux_Diseno_Aviso_Traspaso Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ImpAux_Diseno_Aviso_Traspaso")
            Else
                Me.Adapter.DeleteCommand.Parameters(196).Value = CType(Original_ImpAux_Diseno_Aviso_Traspaso,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(197).Value = CType(Original_Perfil_ColoresTPV,Decimal)
            Me.Adapter.DeleteCommand.Parameters(198).Value = CType(Original_VisualizarOpcion_EnviosEmail,Boolean)
            Me.Adapter.DeleteCommand.Parameters(199).Value = CType(Original_Obligatorio_EntrarComensales,Boolean)
            Me.Adapter.DeleteCommand.Parameters(200).Value = CType(Original_TipoOrdenacion_Empleados,Decimal)
            Me.Adapter.DeleteCommand.Parameters(201).Value = CType(Original_Pedir_Motivo_AnulacionesComprobante,Boolean)
            Me.Adapter.DeleteCommand.Parameters(202).Value = CType(Original_Pedir_Motivo_AnulacionesCocina,Boolean)
            Me.Adapter.DeleteCommand.Parameters(203).Value = CType(Original_ImpAux_Imprimir_BaseFF,Boolean)
            Me.Adapter.DeleteCommand.Parameters(204).Value = CType(Original_TipoOrdenacion_ImpAux,Decimal)
            Me.Adapter.DeleteCommand.Parameters(205).Value = CType(Original_Almacen_Salida_Comandas_Externas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(206).Value = CType(Original_Pedir_Cod_Informativo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(207).Value = CType(Original_Asignar_CPCli_A_CodInformativo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(208).Value = CType(Original_Cerrar_Sin_Imprimir,Boolean)
            Me.Adapter.DeleteCommand.Parameters(209).Value = CType(Original_ConCliente_PermitirFacSim,Boolean)
            Me.Adapter.DeleteCommand.Parameters(210).Value = CType(Original_ConCliente_PermitirAlbaran,Boolean)
            Me.Adapter.DeleteCommand.Parameters(211).Value = CType(Original_ConCliente_PermitirFacAlbaran,Boolean)
            Me.Adapter.DeleteCommand.Parameters(212).Value = CType(Original_NumDias_AbrirCaja,Decimal)
            Me.Adapter.DeleteCommand.Parameters(213).Value = CType(Original_BloquearAperturaSiDiasSuperiores,Boolean)
            Me.Adapter.DeleteCommand.Parameters(214).Value = CType(Original_ImpAux_TipoRecepcionAvisosMonitor,Decimal)
            Me.Adapter.DeleteCommand.Parameters(215).Value = CType(Original_MonitorDeEntrega_Activo,Boolean)
            If (Original_Direccion_MonitorDeEntrega Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_MonitorDeEntrega")
            Else
                Me.Adapter.DeleteCommand.Parameters(216).Value = CType(Original_Direccion_MonitorDeEntrega,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(217).Value = CType(Original_AvisoBarra_MonitorDeEntrega,Decimal)
            Me.Adapter.DeleteCommand.Parameters(218).Value = CType(Original_AvisoMesas_MonitorDeEntrega,Decimal)
            Me.Adapter.DeleteCommand.Parameters(219).Value = CType(Original_FormaPago_ParaErrores,Decimal)
            Me.Adapter.DeleteCommand.Parameters(220).Value = CType(Original_OpcionParaCerrarAlCobrar,Integer)
            Me.Adapter.DeleteCommand.Parameters(221).Value = CType(Original_AbrirCajonDespuesDeCerrar,Boolean)
            Me.Adapter.DeleteCommand.Parameters(222).Value = CType(Original_PuertoSQLCAT,Decimal)
            Me.Adapter.DeleteCommand.Parameters(223).Value = CType(Original_TipoConexionSQLCAT,Decimal)
            Me.Adapter.DeleteCommand.Parameters(224).Value = CType(Original_PuertoSQLTAC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(225).Value = CType(Original_TipoConexionSQLTAC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(226).Value = CType(Original_DesactivarPagoDirectoConsumoPersonal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(227).Value = CType(Original_No_Cerrar_Turno_Si_Tickets_SDO_Pendientes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(228).Value = CType(Original_No_Cerrar_Dia_Si_Mesa_Con_Saldo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(229).Value = CType(Original_No_Cerrar_Dias_Si_Tickets_Aparcados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(230).Value = CType(Original_No_Cerrar_Dia_Si_Tickets_SDO_Pendientes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(231).Value = CType(Original_VisualizarEtiquetaComprobanteEnTpv,Boolean)
            Me.Adapter.DeleteCommand.Parameters(232).Value = CType(Original_ImpAux_PresupuestosTpv,Decimal)
            If (Original_Diseno_PresupuestosTpv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_PresupuestosTpv")
            Else
                Me.Adapter.DeleteCommand.Parameters(233).Value = CType(Original_Diseno_PresupuestosTpv,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
