Namespace DsTerminalesTableAdapters
    
    Partial Public Class TerminalesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.CapaDatos.My.MySettings.Default.CapaDatosConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Descripcion, Codigo_Local, Almacen_Salida, Codigo_Comunic"& _ 
                "aciones, Codigo_TerminalComunicaciones, Direccion_Mail_Propio, Impresora_Comprob"& _ 
                "ante_Tic_Aparc, Diseno_Comprobante_Tic_Aparc, Forma_Pago1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Forma_Pago2, Forma_Pag"& _ 
                "o3, Forma_Pago4, Forma_Pago5, Forma_Pago6, Forma_Pago7, Forma_Pago8, Forma_Pago"& _ 
                "9, Forma_Pago10, Impresora_Cajon, Impresora_Informes, Impresora_Display, Perfil_"& _ 
                "Plus, Descuento, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tipo_Precio_Personal, Camarero_Defecto, Salon_Defect"& _ 
                "o, MaxiPantalla_Defecto, Desactivar_Combinado_Auto, NoDesactivar_Combinado_AL_Ce"& _ 
                "rrar_Ticket, Visualizar_Camarero_Comanda, Visualizar_Nivel_Comandas, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                     "& _ 
                "    CamarerosTerminal_CamarerosGeneral, Sistema_Acsesos, Pago_Directo, Empleado_Gr"& _ 
                "afico, Imp_Aviso_Caja1, Imp_Aviso_Caja2, Imp_Aviso_Caja3, Mejor_Precio_Cliente, "& _ 
                "Pedir_Comensales, Cantidad_Sola, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Aparca_Tic_Empleado, Coment_Tic_Aparcados, Imprimi"& _ 
                "r_Comprobante_Aparcar, Activar_Menus_Auto, Activar_FastFood_Auto, Enviar_Recauda"& _ 
                "cion_Cierre_Dia, Exportar_Datos_Cierre_Dia, Codigo_Plantilla_Export_Datos, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "   Comentario_Repeticiones_TicFac, Numero_Max_Repeticiones_TicFac, Texto_Emision_"& _ 
                "Comprobante, Texto_Display_Linea_Inicial1, Texto_Display_Linea_Inicial2, Texto_"& _ 
                "Display_Cortesia_Linea1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Texto_Display_Cortesia_Linea2, Texto_Display_Lin"& _ 
                "ea_Final1, Texto_Display_Linea_Final2, Tiempo_Display_Mensaje_Cortesia, Activar_"& _ 
                "Fondo_Espera, Fondo_Espera_Salon_Imagen, Fondo_Espera_Tiempo_Activacion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            "& _ 
                "             Fondo_Espera_Ruta_Imagen, Tiempo_Bloqueo_Automatico, Password_Bloqueo, Act"& _ 
                "ivar_Segunda_Pantalla, Imprimir_Ticket, Impresora_Auxiliar, Impresion_Cocina_En_"& _ 
                "Todas_Las_Impresoras, Imp_Aux_AgruparPLUS, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Destacar_Articulos_En_Cocin"& _ 
                "a, Recuperar_Empleado_Ultima_Linea, No_Permitir_Cambio_Empleado_Por_Operacion, Co"& _ 
                "ntrol_Empleados, Entrada_Deposito, No_Cerrar_Turno_Si_Mesa_Con_Saldo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "No_Cerrar_Turno_Si_Tickets_Aparcados, Informes_Nombre_Empresa, Informes_Direccion"& _ 
                ", Informes_Poblacion, Informes_Nif, Activar_HoraFeliz, Activar_Diseno_Barra, Dise"& _ 
                "no_Barra, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy, Utilizar_Co"& _ 
                "nf_ImpAux_DeSalones_Para_Handys, AlRecuperar_TicAparcado, Referencia_TicAparcado"& _ 
                ", Actualizar_Almacen_En_Cierre, Apagar_Ordenador, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Enviar_D"& _ 
                "atos_Por_Red_AlCierre, Codigo_Plantilla_Red, Enviar_Datos_Comunicaciones_Cierre,"& _ 
                " Codigo_Plantilla_Com, No_Enviar_Roturas_Generar_Fichero, Informes_Codigo_Desc, "& _ 
                "Hora_Informes, Numeracion_Informes, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Con_Suplementos, Con_Dto_Linea, Peti"& _ 
                "cion_Cambio, Tipo_Agrupacion, Depar_Defecto_Suplementos, Tipo_Precio_Regalo, Omi"& _ 
                "tirPrecio_ActivarDosxUno, Tipo_Precio_SDO, Forma_Pago_Directo_Tarjeta, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Peticio"& _ 
                "n_Cambio_Mesas, Pedir_Motivo_Abonos, Pedir_Motivo_Anulaciones, Empleados_Solo_Co"& _ 
                "n_Dispositivo, Numeracion_Vales, Diseno_Vales, Serie_Albaranes, Ticket_Regalo_Td"& _ 
                "a, Nombre_Precio1, Nombre_Precio2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Nombre_Precio3, Nombre_Precio4, Nombre_Precio"& _ 
                "5, Motivo_Regularizacion, ServidorSQLCAT, OpcionesAvanCAT, InstanciaSQLCAT, Usuar"& _ 
                "ioCAT, PasswordCAT, ServidorSQLTAC, OpcionesAvanTAC, InstanciaSQLTAC, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "          UsuarioTAC, PasswordTAC, VisualizacionDisplayPeso, Codigo_Segunda_Pantalla, "& _ 
                "Modo_Balanza, Mantener_PrecioManual_Barra, Mantener_PrecioManual_Salon, Tipo_Prec"& _ 
                "io_Entradas, Disenyo_Entradas, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Disenyo_Consumicion, Entradas_Para_Todos_Ter"& _ 
                "minales, Lunes_HoraInicial, Lunes_horaFinal, Martes_HoraInicial, Martes_HoraFinal"& _ 
                ", Miercoles_HoraInicial, Miercoles_HoraFinal, Jueves_HoraInicial, Jueves_HoraFin"& _ 
                "al, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Viernes_HoraInicial, Viernes_HoraFinal, Sabado_HoraIn"& _ 
                "icial, Sabado_HoraFinal, Domingo_HoraInicial, Domingo_HoraFinal, Enviar_Recaudac"& _ 
                "ion_PorEmail_AlCierre, Codigo_Config_Email, Email_Destinatario, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " Texto_Consumicion, Diseno_Guardarropa, Tipo_Impresion_Informes, Opcion_PuestaACe"& _ 
                "ro_Perchas, Opcion_PuestaACero_Consumiciones, Repartidor_PorDefecto, Diseno_Bono"& _ 
                "s, Peticion_FPEnTicketsSDO, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Numero_Max_Repeticiones_Justif"& _ 
                "icantes, Diseno_ChequeRegalo, DevoluIVA, Impresora_Pedidos_Almacen, Forzar_Clien"& _ 
                "te_Empleado, Terminal_Bloqueado, Motivo_Bloqueo, AvisarSiClienteConTicketsPendie"& _ 
                "ntes, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Impresora_DocumentosGestion, BorrarDisplayDespues"& _ 
                "DeTicket, Opcion_AnularApuntesCaja, Imp_Aux_GenerarCambioAlModificarUnidades, Pe"& _ 
                "dir_Motivo_Invitaciones, TerminalMasterCaja, Vending_TipoCierre, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "   Vending_HoraCierreAutomatico, Perfil_SuTurno, Diseno_Encargos, Esperar_Avisos_Au"& _ 
                "tocomanda, Diseno_Avisos_Cocina, Enviar_Datos_Comunicaciones_Cierre_Turno, Envia"& _ 
                "r_Datos_Red_Cierre_Turno, Salon_Utilizable1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Salon_Utilizable2, Salon_U"& _ 
                "tilizable3, Salon_Utilizable4, Salon_Utilizable5, Trabajar_ConTodosLosSalones, M"& _ 
                "ultiseleccion_Lineas, ImpAux_Imprimir_Aviso_Traspaso, ImpAux_Diseno_Aviso_Traspa"& _ 
                "so, Perfil_ColoresTPV, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         VisualizarOpcion_EnviosEmail, Obligatorio_EntrarC"& _ 
                "omensales, TipoOrdenacion_Empleados, Pedir_Motivo_AnulacionesComprobante, Pedir_M"& _ 
                "otivo_AnulacionesCocina, ImpAux_Imprimir_BaseFF, TipoOrdenacion_ImpAux, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                     "& _ 
                "    Almacen_Salida_Comandas_Externas, Pedir_Cod_Informativo, Asignar_CPCli_A_CodIn"& _ 
                "formativo, Cerrar_Sin_Imprimir, ConCliente_PermitirFacSim, ConCliente_PermitirAl"& _ 
                "baran, ConCliente_PermitirFacAlbaran, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         NumDias_AbrirCaja, BloquearAperturaSiDias"& _ 
                "Superiores, ImpAux_TipoRecepcionAvisosMonitor, MonitorDeEntrega_Activo, Direccio"& _ 
                "n_MonitorDeEntrega, AvisoBarra_MonitorDeEntrega, AvisoMesas_MonitorDeEntrega, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           "& _ 
                "              FormaPago_ParaErrores, OpcionParaCerrarAlCobrar, AbrirCajonDespuesDeCerr"& _ 
                "ar, PuertoSQLCAT, TipoConexionSQLCAT, PuertoSQLTAC, TipoConexionSQLTAC, Desactiva"& _ 
                "rPagoDirectoConsumoPersonal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         No_Cerrar_Turno_Si_Tickets_SDO_Pendien"& _ 
                "tes, No_Cerrar_Dia_Si_Mesa_Con_Saldo, No_Cerrar_Dias_Si_Tickets_Aparcados, No_Cer"& _ 
                "rar_Dia_Si_Tickets_SDO_Pendientes, VisualizarEtiquetaComprobanteEnTpv, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "       ImpAux_PresupuestosTpv, Diseno_PresupuestosTpv"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Terminales"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsTerminales.TerminalesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DsTerminales.TerminalesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsTerminales.TerminalesDataTable = New DsTerminales.TerminalesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsTerminales.TerminalesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsTerminales) As Integer
            Return Me.Adapter.Update(dataSet, "Terminales")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
