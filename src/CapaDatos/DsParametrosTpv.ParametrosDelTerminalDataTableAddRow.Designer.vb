Option Strict Off
Option Explicit On

Partial Public Class DsParametrosTpv
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ParametrosDelTerminalDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParametrosDelTerminalRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddParametrosDelTerminalRow(ByVal row As ParametrosDelTerminalRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddParametrosDelTerminalRow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Impresora_Comprobante_Tic_Aparc As Decimal,  _
                    ByVal Diseno_Comprobante_Tic_Aparc As String,  _
                    ByVal Impresora_Cajon As Decimal,  _
                    ByVal Impresora_Informes As Decimal,  _
                    ByVal Impresora_Display As Decimal,  _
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
                    ByVal Sistema_Accesos As Decimal,  _
                    ByVal Pago_Directo As Decimal,  _
                    ByVal Forma_Pago_Directo_Tarjeta As Decimal,  _
                    ByVal Cerrar_Sin_Imprimir As Boolean,  _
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
                    ByVal Imprimir_Ticket As Boolean,  _
                    ByVal Impresora_Auxiliar As Boolean,  _
                    ByVal Impresion_Cocina_En_Todas_Las_Impresoras As Boolean,  _
                    ByVal Destacar_Articulos_En_Cocina As Boolean,  _
                    ByVal Recuperar_Empleado_Ultima_Linea As Boolean,  _
                    ByVal No_Permitir_Cambio_Empleado_Por_Operacion As Boolean,  _
                    ByVal Control_Empleados As Boolean,  _
                    ByVal Empleados_Solo_Con_Dispositivo As Boolean,  _
                    ByVal Activar_HoraFeliz As Boolean,  _
                    ByVal OmitirPrecio_ActivarDosxUno As Boolean,  _
                    ByVal Activar_Diseno_Barra As Boolean,  _
                    ByVal Diseno_Barra As String,  _
                    ByVal Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy As Boolean,  _
                    ByVal Utilizar_Conf_ImpAux_DeSalones_Para_Handys As Boolean,  _
                    ByVal AlRecuperar_TicAparcado As Decimal,  _
                    ByVal Referencia_TicAparcado As Decimal,  _
                    ByVal Con_Suplementos As Boolean,  _
                    ByVal Con_Dto_Linea As Boolean,  _
                    ByVal Peticion_Cambio As Decimal,  _
                    ByVal Peticion_Cambio_Mesas As Decimal,  _
                    ByVal Tipo_Agrupacion As Decimal,  _
                    ByVal Almacen_Salida As Decimal,  _
                    ByVal Numero_Identificacion_Local As String,  _
                    ByVal Depar_Defecto_Suplementos As Decimal,  _
                    ByVal Tipo_Precio_Regalo As Decimal,  _
                    ByVal Tipo_Precio_SDO As Decimal,  _
                    ByVal Pedir_Motivo_Abonos As Boolean,  _
                    ByVal Pedir_Motivo_Anulaciones As Boolean,  _
                    ByVal Diseno_Vales As String,  _
                    ByVal Ticket_Regalo_Tda As Boolean,  _
                    ByVal Diseno_Ticket_Regalo_Tda As String,  _
                    ByVal Nombre_Precio1 As String,  _
                    ByVal Nombre_Precio2 As String,  _
                    ByVal Nombre_Precio3 As String,  _
                    ByVal Nombre_Precio4 As String,  _
                    ByVal Nombre_Precio5 As String,  _
                    ByVal Motivo_Regularizacion As Decimal,  _
                    ByVal VisualizacionDisplayPeso As Boolean,  _
                    ByVal Modo_Balanza As Decimal,  _
                    ByVal Informes_Nombre_Empresa As String,  _
                    ByVal Informes_Direccion As String,  _
                    ByVal Informes_Poblacion As String,  _
                    ByVal Informes_Nif As String,  _
                    ByVal Mantener_PrecioManual_Barra As Boolean,  _
                    ByVal Mantener_PrecioManual_Salon As Boolean,  _
                    ByVal Tipo_Precio_Entradas As Decimal,  _
                    ByVal Activar_Control_Consumiciones As Boolean,  _
                    ByVal Diseno_Entradas As String,  _
                    ByVal Diseno_Consumiciones As String,  _
                    ByVal Lunes_HoraIni_NoMenores As Date,  _
                    ByVal Lunes_HoraFin_NoMenores As Date,  _
                    ByVal Martes_HoraIni_NoMenores As Date,  _
                    ByVal Martes_HoraFin_NoMenores As Date,  _
                    ByVal Miercoles_HoraIni_NoMenores As Date,  _
                    ByVal Miercoles_HoraFin_NoMenores As Date,  _
                    ByVal Jueves_HoraIni_NoMenores As Date,  _
                    ByVal Jueves_HoraFin_NoMenores As Date,  _
                    ByVal Viernes_HoraIni_NoMenores As Date,  _
                    ByVal Viernes_HoraFin_NoMenores As Date,  _
                    ByVal Sabado_HoraIni_NoMenores As Date,  _
                    ByVal Sabado_HoraFin_NoMenores As Date,  _
                    ByVal Domingo_HoraIni_NoMenores As Date,  _
                    ByVal Domingo_HoraFin_NoMenores As Date,  _
                    ByVal Serie_Albaranes As String,  _
                    ByVal Iva_Incluido_Albaranes_Gestion As Boolean,  _
                    ByVal IvaArticulo_IvaCliente_Albaranes_Gestion As Decimal,  _
                    ByVal Num_Copias_Facturas_Gestion As Decimal,  _
                    ByVal Diseno_Albaranes_Gestion As String,  _
                    ByVal Diseno_Albaranes_NoValorados_Gestion As String,  _
                    ByVal Diseno_Facturas_Gestion As String,  _
                    ByVal Diseno_Guardarropa As String,  _
                    ByVal Diseno_Bonos As String,  _
                    ByVal Repartidor_PorDefecto As Decimal,  _
                    ByVal Diseno_ChequeRegalo As String,  _
                    ByVal DevoluIVA As Boolean,  _
                    ByVal Impresora_Pedidos_Almacen As Decimal,  _
                    ByVal Imp_Aux_AgruparPLUS As Boolean,  _
                    ByVal Codigo_Plantilla_Com As Decimal,  _
                    ByVal Tipo_Iva_Albaranes_Gestion As Decimal,  _
                    ByVal Impresora_DocumentosGestion As Decimal,  _
                    ByVal AvisarSiClienteConTicketsPendientes As Boolean,  _
                    ByVal BorrarDisplayDespuesDeTicket As Boolean,  _
                    ByVal Imp_Aux_GenerarCambioAlModificarUnidades As Boolean,  _
                    ByVal Pedir_Motivo_Invitaciones As Boolean,  _
                    ByVal Perfil_SuTurno As Decimal,  _
                    ByVal Diseno_Encargos As String,  _
                    ByVal Esperar_Avisos_Jalsavelnda As Boolean,  _
                    ByVal Codigo_Local As Decimal,  _
                    ByVal Diseno_Avisos_Cocina As String,  _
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
                    ByVal Codigo_Config_Email As Decimal,  _
                    ByVal Obligatorio_EntrarComensales As Boolean,  _
                    ByVal VisualizarOpcion_EnviosEmail As Boolean,  _
                    ByVal TipoOrdenacion_Empleados As Decimal,  _
                    ByVal Pedir_Motivo_AnulacionesComprobante As Boolean,  _
                    ByVal Pedir_Motivo_AnulacionesCocina As Boolean,  _
                    ByVal ImpAux_Imprimir_BaseFF As Boolean,  _
                    ByVal TipoOrdenacion_ImpAux As Decimal,  _
                    ByVal Almacen_Salida_Comandas_Externas As Decimal,  _
                    ByVal Pedir_Cod_Informativo As Boolean,  _
                    ByVal Asignar_CPCli_A_CodInformativo As Boolean,  _
                    ByVal ConCliente_FS As Boolean,  _
                    ByVal ConCliente_AL As Boolean,  _
                    ByVal ConCliente_FA As Boolean,  _
                    ByVal Nombre_Almacen_Salida As String,  _
                    ByVal Nombre_Almacen_Salida_Externas As String,  _
                    ByVal ImpAux_TipoRecepcionAvisosMonitor As Integer,  _
                    ByVal MonitorDeEntrega_Activo As Boolean,  _
                    ByVal Direccion_MonitorDeEntrega As String,  _
                    ByVal AvisoBarra_MonitorDeEntrega As Decimal,  _
                    ByVal AvisoMesas_MonitorDeEntrega As Decimal,  _
                    ByVal FormaPago_ParaErrores As Decimal,  _
                    ByVal OpcionParaCerrarAlCobrar As Integer,  _
                    ByVal AbrirCajonDespuesDeCerrar As Boolean,  _
                    ByVal DesactivarPagoDirectoConsumoPersonal As Boolean,  _
                    ByVal VisualizarEtiquetaComprobanteEnTpv As Boolean,  _
                    ByVal ImpAux_PresupuestosTpv As Decimal,  _
                    ByVal Diseno_PresupuestosTpv As String) As ParametrosDelTerminalRow
            Dim rowParametrosDelTerminalRow As ParametrosDelTerminalRow = CType(Me.NewRow,ParametrosDelTerminalRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Impresora_Comprobante_Tic_Aparc, Diseno_Comprobante_Tic_Aparc, Impresora_Cajon, Impresora_Informes, Impresora_Display, Forma_Pago1, Forma_Pago2, Forma_Pago3, Forma_Pago4, Forma_Pago5, Forma_Pago6, Forma_Pago7, Forma_Pago8, Forma_Pago9, Forma_Pago10, Perfil_Plus, Descuento, Tipo_Precio_Personal, Camarero_Defecto, Salon_Defecto, MaxiPantalla_Defecto, Desactivar_Combinado_Auto, NoDesactivar_Combinado_AL_Cerrar_Ticket, Visualizar_Camarero_Comanda, Visualizar_Nivel_Comandas, CamarerosTerminal_CamarerosGeneral, Sistema_Accesos, Pago_Directo, Forma_Pago_Directo_Tarjeta, Cerrar_Sin_Imprimir, Empleado_Grafico, Imp_Aviso_Caja1, Imp_Aviso_Caja2, Imp_Aviso_Caja3, Mejor_Precio_Cliente, Pedir_Comensales, Cantidad_Sola, Aparca_Tic_Empleado, Coment_Tic_Aparcados, Imprimir_Comprobante_Aparcar, Activar_Menus_Auto, Activar_FastFood_Auto, Comentario_Repeticiones_TicFac, Numero_Max_Repeticiones_TicFac, Texto_Emision_Comprobante, Texto_Display_Linea_Inicial1, Texto_Display_Linea_Inicial2, Texto_Display_Cortesia_Linea1, Texto_Display_Cortesia_Linea2, Texto_Display_Linea_Final1, Texto_Display_Linea_Final2, Tiempo_Display_Mensaje_Cortesia, Activar_Fondo_Espera, Fondo_Espera_Salon_Imagen, Fondo_Espera_Tiempo_Activacion, Fondo_Espera_Ruta_Imagen, Tiempo_Bloqueo_Automatico, Password_Bloqueo, Imprimir_Ticket, Impresora_Auxiliar, Impresion_Cocina_En_Todas_Las_Impresoras, Destacar_Articulos_En_Cocina, Recuperar_Empleado_Ultima_Linea, No_Permitir_Cambio_Empleado_Por_Operacion, Control_Empleados, Empleados_Solo_Con_Dispositivo, Activar_HoraFeliz, OmitirPrecio_ActivarDosxUno, Activar_Diseno_Barra, Diseno_Barra, Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy, Utilizar_Conf_ImpAux_DeSalones_Para_Handys, AlRecuperar_TicAparcado, Referencia_TicAparcado, Con_Suplementos, Con_Dto_Linea, Peticion_Cambio, Peticion_Cambio_Mesas, Tipo_Agrupacion, Almacen_Salida, Numero_Identificacion_Local, Depar_Defecto_Suplementos, Tipo_Precio_Regalo, Tipo_Precio_SDO, Pedir_Motivo_Abonos, Pedir_Motivo_Anulaciones, Diseno_Vales, Ticket_Regalo_Tda, Diseno_Ticket_Regalo_Tda, Nombre_Precio1, Nombre_Precio2, Nombre_Precio3, Nombre_Precio4, Nombre_Precio5, Motivo_Regularizacion, VisualizacionDisplayPeso, Modo_Balanza, Informes_Nombre_Empresa, Informes_Direccion, Informes_Poblacion, Informes_Nif, Mantener_PrecioManual_Barra, Mantener_PrecioManual_Salon, Tipo_Precio_Entradas, Activar_Control_Consumiciones, Diseno_Entradas, Diseno_Consumiciones, Lunes_HoraIni_NoMenores, Lunes_HoraFin_NoMenores, Martes_HoraIni_NoMenores, Martes_HoraFin_NoMenores, Miercoles_HoraIni_NoMenores, Miercoles_HoraFin_NoMenores, Jueves_HoraIni_NoMenores, Jueves_HoraFin_NoMenores, Viernes_HoraIni_NoMenores, Viernes_HoraFin_NoMenores, Sabado_HoraIni_NoMenores, Sabado_HoraFin_NoMenores, Domingo_HoraIni_NoMenores, Domingo_HoraFin_NoMenores, Serie_Albaranes, Iva_Incluido_Albaranes_Gestion, IvaArticulo_IvaCliente_Albaranes_Gestion, Num_Copias_Facturas_Gestion, Diseno_Albaranes_Gestion, Diseno_Albaranes_NoValorados_Gestion, Diseno_Facturas_Gestion, Diseno_Guardarropa, Diseno_Bonos, Repartidor_PorDefecto, Diseno_ChequeRegalo, DevoluIVA, Impresora_Pedidos_Almacen, Imp_Aux_AgruparPLUS, Codigo_Plantilla_Com, Tipo_Iva_Albaranes_Gestion, Impresora_DocumentosGestion, AvisarSiClienteConTicketsPendientes, BorrarDisplayDespuesDeTicket, Imp_Aux_GenerarCambioAlModificarUnidades, Pedir_Motivo_Invitaciones, Perfil_SuTurno, Diseno_Encargos, Esperar_Avisos_Jalsavelnda, Codigo_Local, Diseno_Avisos_Cocina, Salon_Utilizable1, Salon_Utilizable2, Salon_Utilizable3, Salon_Utilizable4, Salon_Utilizable5, Trabajar_ConTodosLosSalones, Multiseleccion_Lineas, ImpAux_Imprimir_Aviso_Traspaso, ImpAux_Diseno_Aviso_Traspaso, Perfil_ColoresTPV, Codigo_Config_Email, Obligatorio_EntrarComensales, VisualizarOpcion_EnviosEmail, TipoOrdenacion_Empleados, Pedir_Motivo_AnulacionesComprobante, Pedir_Motivo_AnulacionesCocina, ImpAux_Imprimir_BaseFF, TipoOrdenacion_ImpAux, Almacen_Salida_Comandas_Externas, Pedir_Cod_Informativo, Asignar_CPCli_A_CodInformativo, ConCliente_FS, ConCliente_AL, ConCliente_FA, Nombre_Almacen_Salida, Nombre_Almacen_Salida_Externas, ImpAux_TipoRecepcionAvisosMonitor, MonitorDeEntrega_Activo, Direccion_MonitorDeEntrega, AvisoBarra_MonitorDeEntrega, AvisoMesas_MonitorDeEntrega, FormaPago_ParaErrores, OpcionParaCerrarAlCobrar, AbrirCajonDespuesDeCerrar, DesactivarPagoDirectoConsumoPersonal, VisualizarEtiquetaComprobanteEnTpv, ImpAux_PresupuestosTpv, Diseno_PresupuestosTpv}
            rowParametrosDelTerminalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowParametrosDelTerminalRow)
            Return rowParametrosDelTerminalRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodigo(ByVal Codigo As Decimal) As ParametrosDelTerminalRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ParametrosDelTerminalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ParametrosDelTerminalDataTable = CType(MyBase.Clone,ParametrosDelTerminalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ParametrosDelTerminalDataTable()
        End Function
        
    End Class
    
End Class
