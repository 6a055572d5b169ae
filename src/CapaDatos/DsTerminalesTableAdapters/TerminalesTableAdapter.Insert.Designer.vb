Option Strict Off
Option Explicit On

Namespace DsTerminalesTableAdapters
    
    Partial Public Class TerminalesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal Diseno_PresupuestosTpv As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Codigo_Local,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Almacen_Salida,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Codigo_Comunicaciones,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Codigo_TerminalComunicaciones,Decimal)
            If (Direccion_Mail_Propio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_Mail_Propio")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Direccion_Mail_Propio,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Impresora_Comprobante_Tic_Aparc,Decimal)
            If (Diseno_Comprobante_Tic_Aparc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Comprobante_Tic_Aparc")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Diseno_Comprobante_Tic_Aparc,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Forma_Pago1,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Forma_Pago2,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Forma_Pago3,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Forma_Pago4,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Forma_Pago5,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Forma_Pago6,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Forma_Pago7,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Forma_Pago8,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Forma_Pago9,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Forma_Pago10,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Impresora_Cajon,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Impresora_Informes,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Impresora_Display,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Perfil_Plus,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Descuento,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Tipo_Precio_Personal,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Camarero_Defecto,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Salon_Defecto,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(MaxiPantalla_Defecto,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Desactivar_Combinado_Auto,Boolean)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(NoDesactivar_Combinado_AL_Cerrar_Ticket,Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Visualizar_Camarero_Comanda,Boolean)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Visualizar_Nivel_Comandas,Boolean)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(CamarerosTerminal_CamarerosGeneral,Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Sistema_Acsesos,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Pago_Directo,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Empleado_Grafico,Boolean)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Imp_Aviso_Caja1,Decimal)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Imp_Aviso_Caja2,Decimal)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Imp_Aviso_Caja3,Decimal)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Mejor_Precio_Cliente,Boolean)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(Pedir_Comensales,Boolean)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(Cantidad_Sola,Decimal)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(Aparca_Tic_Empleado,Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(Coment_Tic_Aparcados,Boolean)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(Imprimir_Comprobante_Aparcar,Boolean)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(Activar_Menus_Auto,Boolean)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(Activar_FastFood_Auto,Boolean)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(Enviar_Recaudacion_Cierre_Dia,Decimal)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(Exportar_Datos_Cierre_Dia,Boolean)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(Codigo_Plantilla_Export_Datos,Decimal)
            If (Comentario_Repeticiones_TicFac Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Repeticiones_TicFac")
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Comentario_Repeticiones_TicFac,String)
            End If
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(Numero_Max_Repeticiones_TicFac,Decimal)
            If (Texto_Emision_Comprobante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_Emision_Comprobante")
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Texto_Emision_Comprobante,String)
            End If
            If (Texto_Display_Linea_Inicial1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_Display_Linea_Inicial1")
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Texto_Display_Linea_Inicial1,String)
            End If
            If (Texto_Display_Linea_Inicial2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_Display_Linea_Inicial2")
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Texto_Display_Linea_Inicial2,String)
            End If
            If (Texto_Display_Cortesia_Linea1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_Display_Cortesia_Linea1")
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Texto_Display_Cortesia_Linea1,String)
            End If
            If (Texto_Display_Cortesia_Linea2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_Display_Cortesia_Linea2")
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Texto_Display_Cortesia_Linea2,String)
            End If
            If (Texto_Display_Linea_Final1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_Display_Linea_Final1")
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Texto_Display_Linea_Final1,String)
            End If
            If (Texto_Display_Linea_Final2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_Display_Linea_Final2")
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Texto_Display_Linea_Final2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(Tiempo_Display_Mensaje_Cortesia,Date)
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(Activar_Fondo_Espera,Boolean)
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(Fondo_Espera_Salon_Imagen,Decimal)
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(Fondo_Espera_Tiempo_Activacion,Date)
            If (Fondo_Espera_Ruta_Imagen Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fondo_Espera_Ruta_Imagen")
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Fondo_Espera_Ruta_Imagen,String)
            End If
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(Tiempo_Bloqueo_Automatico,Date)
            If (Password_Bloqueo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password_Bloqueo")
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(Password_Bloqueo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(Activar_Segunda_Pantalla,Boolean)
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(Imprimir_Ticket,Boolean)
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(Impresora_Auxiliar,Boolean)
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(Impresion_Cocina_En_Todas_Las_Impresoras,Boolean)
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(Imp_Aux_AgruparPLUS,Boolean)
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(Destacar_Articulos_En_Cocina,Boolean)
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(Recuperar_Empleado_Ultima_Linea,Boolean)
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(No_Permitir_Cambio_Empleado_Por_Operacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(74).Value = CType(Control_Empleados,Boolean)
            Me.Adapter.InsertCommand.Parameters(75).Value = CType(Entrada_Deposito,Boolean)
            Me.Adapter.InsertCommand.Parameters(76).Value = CType(No_Cerrar_Turno_Si_Mesa_Con_Saldo,Boolean)
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(No_Cerrar_Turno_Si_Tickets_Aparcados,Boolean)
            If (Informes_Nombre_Empresa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Informes_Nombre_Empresa")
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(Informes_Nombre_Empresa,String)
            End If
            If (Informes_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Informes_Direccion")
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(Informes_Direccion,String)
            End If
            If (Informes_Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Informes_Poblacion")
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(Informes_Poblacion,String)
            End If
            If (Informes_Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Informes_Nif")
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(Informes_Nif,String)
            End If
            Me.Adapter.InsertCommand.Parameters(82).Value = CType(Activar_HoraFeliz,Boolean)
            Me.Adapter.InsertCommand.Parameters(83).Value = CType(Activar_Diseno_Barra,Boolean)
            If (Diseno_Barra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Barra")
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(Diseno_Barra,String)
            End If
            Me.Adapter.InsertCommand.Parameters(85).Value = CType(Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy,Boolean)
            Me.Adapter.InsertCommand.Parameters(86).Value = CType(Utilizar_Conf_ImpAux_DeSalones_Para_Handys,Boolean)
            Me.Adapter.InsertCommand.Parameters(87).Value = CType(AlRecuperar_TicAparcado,Decimal)
            Me.Adapter.InsertCommand.Parameters(88).Value = CType(Referencia_TicAparcado,Decimal)
            Me.Adapter.InsertCommand.Parameters(89).Value = CType(Actualizar_Almacen_En_Cierre,Boolean)
            Me.Adapter.InsertCommand.Parameters(90).Value = CType(Apagar_Ordenador,Decimal)
            Me.Adapter.InsertCommand.Parameters(91).Value = CType(Enviar_Datos_Por_Red_AlCierre,Boolean)
            Me.Adapter.InsertCommand.Parameters(92).Value = CType(Codigo_Plantilla_Red,Decimal)
            Me.Adapter.InsertCommand.Parameters(93).Value = CType(Enviar_Datos_Comunicaciones_Cierre,Boolean)
            Me.Adapter.InsertCommand.Parameters(94).Value = CType(Codigo_Plantilla_Com,Decimal)
            Me.Adapter.InsertCommand.Parameters(95).Value = CType(No_Enviar_Roturas_Generar_Fichero,Boolean)
            Me.Adapter.InsertCommand.Parameters(96).Value = CType(Informes_Codigo_Desc,Decimal)
            Me.Adapter.InsertCommand.Parameters(97).Value = CType(Hora_Informes,Boolean)
            Me.Adapter.InsertCommand.Parameters(98).Value = CType(Numeracion_Informes,Decimal)
            Me.Adapter.InsertCommand.Parameters(99).Value = CType(Con_Suplementos,Boolean)
            Me.Adapter.InsertCommand.Parameters(100).Value = CType(Con_Dto_Linea,Boolean)
            Me.Adapter.InsertCommand.Parameters(101).Value = CType(Peticion_Cambio,Decimal)
            Me.Adapter.InsertCommand.Parameters(102).Value = CType(Tipo_Agrupacion,Decimal)
            Me.Adapter.InsertCommand.Parameters(103).Value = CType(Depar_Defecto_Suplementos,Decimal)
            Me.Adapter.InsertCommand.Parameters(104).Value = CType(Tipo_Precio_Regalo,Decimal)
            Me.Adapter.InsertCommand.Parameters(105).Value = CType(OmitirPrecio_ActivarDosxUno,Boolean)
            Me.Adapter.InsertCommand.Parameters(106).Value = CType(Tipo_Precio_SDO,Decimal)
            Me.Adapter.InsertCommand.Parameters(107).Value = CType(Forma_Pago_Directo_Tarjeta,Decimal)
            Me.Adapter.InsertCommand.Parameters(108).Value = CType(Peticion_Cambio_Mesas,Decimal)
            Me.Adapter.InsertCommand.Parameters(109).Value = CType(Pedir_Motivo_Abonos,Boolean)
            Me.Adapter.InsertCommand.Parameters(110).Value = CType(Pedir_Motivo_Anulaciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(111).Value = CType(Empleados_Solo_Con_Dispositivo,Boolean)
            Me.Adapter.InsertCommand.Parameters(112).Value = CType(Numeracion_Vales,Decimal)
            If (Diseno_Vales Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Vales")
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(Diseno_Vales,String)
            End If
            If (Serie_Albaranes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Albaranes")
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(Serie_Albaranes,String)
            End If
            Me.Adapter.InsertCommand.Parameters(115).Value = CType(Ticket_Regalo_Tda,Boolean)
            If (Nombre_Precio1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Precio1")
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(Nombre_Precio1,String)
            End If
            If (Nombre_Precio2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Precio2")
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(Nombre_Precio2,String)
            End If
            If (Nombre_Precio3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Precio3")
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(Nombre_Precio3,String)
            End If
            If (Nombre_Precio4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Precio4")
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(Nombre_Precio4,String)
            End If
            If (Nombre_Precio5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Precio5")
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(Nombre_Precio5,String)
            End If
            Me.Adapter.InsertCommand.Parameters(121).Value = CType(Motivo_Regularizacion,Decimal)
            If (ServidorSQLCAT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ServidorSQLCAT")
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(ServidorSQLCAT,String)
            End If
            Me.Adapter.InsertCommand.Parameters(123).Value = CType(OpcionesAvanCAT,Boolean)
            If (InstanciaSQLCAT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InstanciaSQLCAT")
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(InstanciaSQLCAT,String)
            End If
            If (UsuarioCAT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UsuarioCAT")
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(UsuarioCAT,String)
            End If
            If (PasswordCAT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PasswordCAT")
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(PasswordCAT,String)
            End If
            If (ServidorSQLTAC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ServidorSQLTAC")
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(ServidorSQLTAC,String)
            End If
            Me.Adapter.InsertCommand.Parameters(128).Value = CType(OpcionesAvanTAC,Boolean)
            If (InstanciaSQLTAC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InstanciaSQLTAC")
            Else
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(InstanciaSQLTAC,String)
            End If
            If (UsuarioTAC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UsuarioTAC")
            Else
                Me.Adapter.InsertCommand.Parameters(130).Value = CType(UsuarioTAC,String)
            End If
            If (PasswordTAC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PasswordTAC")
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(PasswordTAC,String)
            End If
            Me.Adapter.InsertCommand.Parameters(132).Value = CType(VisualizacionDisplayPeso,Boolean)
            Me.Adapter.InsertCommand.Parameters(133).Value = CType(Codigo_Segunda_Pantalla,Decimal)
            Me.Adapter.InsertCommand.Parameters(134).Value = CType(Modo_Balanza,Decimal)
            Me.Adapter.InsertCommand.Parameters(135).Value = CType(Mantener_PrecioManual_Barra,Boolean)
            Me.Adapter.InsertCommand.Parameters(136).Value = CType(Mantener_PrecioManual_Salon,Boolean)
            Me.Adapter.InsertCommand.Parameters(137).Value = CType(Tipo_Precio_Entradas,Decimal)
            If (Disenyo_Entradas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyo_Entradas")
            Else
                Me.Adapter.InsertCommand.Parameters(138).Value = CType(Disenyo_Entradas,String)
            End If
            If (Disenyo_Consumicion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyo_Consumicion")
            Else
                Me.Adapter.InsertCommand.Parameters(139).Value = CType(Disenyo_Consumicion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(140).Value = CType(Entradas_Para_Todos_Terminales,Boolean)
            Me.Adapter.InsertCommand.Parameters(141).Value = CType(Lunes_HoraInicial,Date)
            Me.Adapter.InsertCommand.Parameters(142).Value = CType(Lunes_horaFinal,Date)
            Me.Adapter.InsertCommand.Parameters(143).Value = CType(Martes_HoraInicial,Date)
            Me.Adapter.InsertCommand.Parameters(144).Value = CType(Martes_HoraFinal,Date)
            Me.Adapter.InsertCommand.Parameters(145).Value = CType(Miercoles_HoraInicial,Date)
            Me.Adapter.InsertCommand.Parameters(146).Value = CType(Miercoles_HoraFinal,Date)
            Me.Adapter.InsertCommand.Parameters(147).Value = CType(Jueves_HoraInicial,Date)
            Me.Adapter.InsertCommand.Parameters(148).Value = CType(Jueves_HoraFinal,Date)
            Me.Adapter.InsertCommand.Parameters(149).Value = CType(Viernes_HoraInicial,Date)
            Me.Adapter.InsertCommand.Parameters(150).Value = CType(Viernes_HoraFinal,Date)
            Me.Adapter.InsertCommand.Parameters(151).Value = CType(Sabado_HoraInicial,Date)
            Me.Adapter.InsertCommand.Parameters(152).Value = CType(Sabado_HoraFinal,Date)
            Me.Adapter.InsertCommand.Parameters(153).Value = CType(Domingo_HoraInicial,Date)
            Me.Adapter.InsertCommand.Parameters(154).Value = CType(Domingo_HoraFinal,Date)
            Me.Adapter.InsertCommand.Parameters(155).Value = CType(Enviar_Recaudacion_PorEmail_AlCierre,Decimal)
            Me.Adapter.InsertCommand.Parameters(156).Value = CType(Codigo_Config_Email,Decimal)
            If (Email_Destinatario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email_Destinatario")
            Else
                Me.Adapter.InsertCommand.Parameters(157).Value = CType(Email_Destinatario,String)
            End If
            If (Texto_Consumicion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_Consumicion")
            Else
                Me.Adapter.InsertCommand.Parameters(158).Value = CType(Texto_Consumicion,String)
            End If
            If (Diseno_Guardarropa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Guardarropa")
            Else
                Me.Adapter.InsertCommand.Parameters(159).Value = CType(Diseno_Guardarropa,String)
            End If
            Me.Adapter.InsertCommand.Parameters(160).Value = CType(Tipo_Impresion_Informes,Decimal)
            Me.Adapter.InsertCommand.Parameters(161).Value = CType(Opcion_PuestaACero_Perchas,Decimal)
            Me.Adapter.InsertCommand.Parameters(162).Value = CType(Opcion_PuestaACero_Consumiciones,Decimal)
            Me.Adapter.InsertCommand.Parameters(163).Value = CType(Repartidor_PorDefecto,Decimal)
            If (Diseno_Bonos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Bonos")
            Else
                Me.Adapter.InsertCommand.Parameters(164).Value = CType(Diseno_Bonos,String)
            End If
            Me.Adapter.InsertCommand.Parameters(165).Value = CType(Peticion_FPEnTicketsSDO,Boolean)
            Me.Adapter.InsertCommand.Parameters(166).Value = CType(Numero_Max_Repeticiones_Justificantes,Decimal)
            If (Diseno_ChequeRegalo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_ChequeRegalo")
            Else
                Me.Adapter.InsertCommand.Parameters(167).Value = CType(Diseno_ChequeRegalo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(168).Value = CType(DevoluIVA,Boolean)
            Me.Adapter.InsertCommand.Parameters(169).Value = CType(Impresora_Pedidos_Almacen,Decimal)
            Me.Adapter.InsertCommand.Parameters(170).Value = CType(Forzar_Cliente_Empleado,Boolean)
            Me.Adapter.InsertCommand.Parameters(171).Value = CType(Terminal_Bloqueado,Boolean)
            If (Motivo_Bloqueo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Motivo_Bloqueo")
            Else
                Me.Adapter.InsertCommand.Parameters(172).Value = CType(Motivo_Bloqueo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(173).Value = CType(AvisarSiClienteConTicketsPendientes,Boolean)
            Me.Adapter.InsertCommand.Parameters(174).Value = CType(Impresora_DocumentosGestion,Decimal)
            Me.Adapter.InsertCommand.Parameters(175).Value = CType(BorrarDisplayDespuesDeTicket,Boolean)
            Me.Adapter.InsertCommand.Parameters(176).Value = CType(Opcion_AnularApuntesCaja,Decimal)
            Me.Adapter.InsertCommand.Parameters(177).Value = CType(Imp_Aux_GenerarCambioAlModificarUnidades,Boolean)
            Me.Adapter.InsertCommand.Parameters(178).Value = CType(Pedir_Motivo_Invitaciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(179).Value = CType(TerminalMasterCaja,Decimal)
            Me.Adapter.InsertCommand.Parameters(180).Value = CType(Vending_TipoCierre,Decimal)
            Me.Adapter.InsertCommand.Parameters(181).Value = CType(Vending_HoraCierreAutomatico,Date)
            Me.Adapter.InsertCommand.Parameters(182).Value = CType(Perfil_SuTurno,Decimal)
            If (Diseno_Encargos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Encargos")
            Else
                Me.Adapter.InsertCommand.Parameters(183).Value = CType(Diseno_Encargos,String)
            End If
            Me.Adapter.InsertCommand.Parameters(184).Value = CType(Esperar_Avisos_Jalsavelnda,Boolean)
            If (Diseno_Avisos_Cocina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Avisos_Cocina")
            Else
                Me.Adapter.InsertCommand.Parameters(185).Value = CType(Diseno_Avisos_Cocina,String)
            End If
            Me.Adapter.InsertCommand.Parameters(186).Value = CType(Enviar_Datos_Comunicaciones_Cierre_Turno,Boolean)
            Me.Adapter.InsertCommand.Parameters(187).Value = CType(Enviar_Datos_Red_Cierre_Turno,Boolean)
            Me.Adapter.InsertCommand.Parameters(188).Value = CType(Salon_Utilizable1,Decimal)
            Me.Adapter.InsertCommand.Parameters(189).Value = CType(Salon_Utilizable2,Decimal)
            Me.Adapter.InsertCommand.Parameters(190).Value = CType(Salon_Utilizable3,Decimal)
            Me.Adapter.InsertCommand.Parameters(191).Value = CType(Salon_Utilizable4,Decimal)
            Me.Adapter.InsertCommand.Parameters(192).Value = CType(Salon_Utilizable5,Decimal)
            Me.Adapter.InsertCommand.Parameters(193).Value = CType(Trabajar_ConTodosLosSalones,Boolean)
            Me.Adapter.InsertCommand.Parameters(194).Value = CType(Multiseleccion_Lineas,Boolean)
            Me.Adapter.InsertCommand.Parameters(195).Value = CType(ImpAux_Imprimir_Aviso_Traspaso,Boolean)
            If (ImpAux_Diseno_Aviso_Traspaso Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ImpAux_Diseno_Aviso_Traspaso")
            Else
                Me.Adapter.InsertCommand.Parameters(196).Value = CType(ImpAux_Diseno_Aviso_Traspaso,String)
            End If
            Me.Adapter.InsertCommand.Parameters(197).Value = CType(Perfil_ColoresTPV,Decimal)
            Me.Adapter.InsertCommand.Parameters(198).Value = CType(VisualizarOpcion_EnviosEmail,Boolean)
            Me.Adapter.InsertCommand.Parameters(199).Value = CType(Obligatorio_EntrarComensales,Boolean)
            Me.Adapter.InsertCommand.Parameters(200).Value = CType(TipoOrdenacion_Empleados,Decimal)
            Me.Adapter.InsertCommand.Parameters(201).Value = CType(Pedir_Motivo_AnulacionesComprobante,Boolean)
            Me.Adapter.InsertCommand.Parameters(202).Value = CType(Pedir_Motivo_AnulacionesCocina,Boolean)
            Me.Adapter.InsertCommand.Parameters(203).Value = CType(ImpAux_Imprimir_BaseFF,Boolean)
            Me.Adapter.InsertCommand.Parameters(204).Value = CType(TipoOrdenacion_ImpAux,Decimal)
            Me.Adapter.InsertCommand.Parameters(205).Value = CType(Almacen_Salida_Comandas_Externas,Decimal)
            Me.Adapter.InsertCommand.Parameters(206).Value = CType(Pedir_Cod_Informativo,Boolean)
            Me.Adapter.InsertCommand.Parameters(207).Value = CType(Asignar_CPCli_A_CodInformativo,Boolean)
            Me.Adapter.InsertCommand.Parameters(208).Value = CType(Cerrar_Sin_Imprimir,Boolean)
            Me.Adapter.InsertCommand.Parameters(209).Value = CType(ConCliente_PermitirFacSim,Boolean)
            Me.Adapter.InsertCommand.Parameters(210).Value = CType(ConCliente_PermitirAlbaran,Boolean)
            Me.Adapter.InsertCommand.Parameters(211).Value = CType(ConCliente_PermitirFacAlbaran,Boolean)
            Me.Adapter.InsertCommand.Parameters(212).Value = CType(NumDias_AbrirCaja,Decimal)
            Me.Adapter.InsertCommand.Parameters(213).Value = CType(BloquearAperturaSiDiasSuperiores,Boolean)
            Me.Adapter.InsertCommand.Parameters(214).Value = CType(ImpAux_TipoRecepcionAvisosMonitor,Decimal)
            Me.Adapter.InsertCommand.Parameters(215).Value = CType(MonitorDeEntrega_Activo,Boolean)
            If (Direccion_MonitorDeEntrega Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_MonitorDeEntrega")
            Else
                Me.Adapter.InsertCommand.Parameters(216).Value = CType(Direccion_MonitorDeEntrega,String)
            End If
            Me.Adapter.InsertCommand.Parameters(217).Value = CType(AvisoBarra_MonitorDeEntrega,Decimal)
            Me.Adapter.InsertCommand.Parameters(218).Value = CType(AvisoMesas_MonitorDeEntrega,Decimal)
            Me.Adapter.InsertCommand.Parameters(219).Value = CType(FormaPago_ParaErrores,Decimal)
            Me.Adapter.InsertCommand.Parameters(220).Value = CType(OpcionParaCerrarAlCobrar,Integer)
            Me.Adapter.InsertCommand.Parameters(221).Value = CType(AbrirCajonDespuesDeCerrar,Boolean)
            Me.Adapter.InsertCommand.Parameters(222).Value = CType(PuertoSQLCAT,Decimal)
            Me.Adapter.InsertCommand.Parameters(223).Value = CType(TipoConexionSQLCAT,Decimal)
            Me.Adapter.InsertCommand.Parameters(224).Value = CType(PuertoSQLTAC,Decimal)
            Me.Adapter.InsertCommand.Parameters(225).Value = CType(TipoConexionSQLTAC,Decimal)
            Me.Adapter.InsertCommand.Parameters(226).Value = CType(DesactivarPagoDirectoConsumoPersonal,Boolean)
            Me.Adapter.InsertCommand.Parameters(227).Value = CType(No_Cerrar_Turno_Si_Tickets_SDO_Pendientes,Boolean)
            Me.Adapter.InsertCommand.Parameters(228).Value = CType(No_Cerrar_Dia_Si_Mesa_Con_Saldo,Boolean)
            Me.Adapter.InsertCommand.Parameters(229).Value = CType(No_Cerrar_Dias_Si_Tickets_Aparcados,Boolean)
            Me.Adapter.InsertCommand.Parameters(230).Value = CType(No_Cerrar_Dia_Si_Tickets_SDO_Pendientes,Boolean)
            Me.Adapter.InsertCommand.Parameters(231).Value = CType(VisualizarEtiquetaComprobanteEnTpv,Boolean)
            Me.Adapter.InsertCommand.Parameters(232).Value = CType(ImpAux_PresupuestosTpv,Decimal)
            If (Diseno_PresupuestosTpv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_PresupuestosTpv")
            Else
                Me.Adapter.InsertCommand.Parameters(233).Value = CType(Diseno_PresupuestosTpv,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
