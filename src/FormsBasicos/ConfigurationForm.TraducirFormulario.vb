Partial Class ConfigurationForm
    Inherits CapaUtil.zFormBase
''' <summary>
''' Sets every visible caption on the form from the translation catalogue. Captions are assigned by
''' control name, tab position or item index. A few captions are formatted with the configured short
''' tax name, and some are fixed literals.
''' </summary>
Protected Overrides Sub TraducirFormulario()
    ' The base class runs first. Any caption it sets on a control that is also set below is then
    ' replaced by the value set here. Moving this call to the end would reverse that.
    MyBase.TraducirFormulario()
    ' Tabs are addressed by position, not by key. Tabs(12) needs at least 13 tabs in the designer,
    ' or it throws and the remaining captions are never set. Adding, removing or reordering tabs
    ' in the designer shifts which caption lands on which page.
    TabEditor.Tabs(0).Text = Traducs.Traducs.Traduc(3) 'Traducir "General"
    TabEditor.Tabs(1).Text = Traducs.Traducs.Traduc(1197) 'Traducir "Punto Venta"
    ' Tabs 1 and 2 both use entry 1197, so two pages carry the same caption and can only be told
    ' apart by where they sit.
    TabEditor.Tabs(2).Text = Traducs.Traducs.Traduc(1197) 'Traducir "Punto Venta"
    TabEditor.Tabs(3).Text = Traducs.Traducs.Traduc(20658)
    TabEditor.Tabs(4).Text = Traducs.Traducs.Traduc(1292) 'Traducir "Comunicación"
    TabEditor.Tabs(5).Text = Traducs.Traducs.Traduc(1196) 'Traducir "Plus"
    ' Tabs 6 through 10 all use entry 1263 and show one identical caption.
    TabEditor.Tabs(6).Text = Traducs.Traducs.Traduc(1263) 'Traducir "Informes"
    TabEditor.Tabs(7).Text = Traducs.Traducs.Traduc(1263) 'Traducir "Informes"
    TabEditor.Tabs(8).Text = Traducs.Traducs.Traduc(1263) 'Traducir "Informes"
    TabEditor.Tabs(9).Text = Traducs.Traducs.Traduc(1263) 'Traducir "Informes"
    TabEditor.Tabs(10).Text = Traducs.Traducs.Traduc(1263) 'Traducir "Informes"
    TabEditor.Tabs(11).Text = Traducs.Traducs.Traduc(1190) 'Traducir "Printer"
    TabEditor.Tabs(12).Text = Traducs.Traducs.Traduc(1147) 'Traducir "Hostelería"
    ' Option set items are also addressed by index. Each index follows the order the items were
    ' added in the designer. Reordering items there attaches these texts to different choices,
    ' while the stored values stay on the items themselves. An index past the last item throws and
    ' stops the rest of the method.
    Al_Cerrar_Dia_Con_Turno.Items(0).DisplayText = Traducs.Traducs.Traduc(1237) 'Traducir "Continuar"
    Al_Cerrar_Dia_Con_Turno.Items(1).DisplayText = Traducs.Traducs.Traduc(1238) 'Traducir "Cambiar"
    Al_Cerrar_Dia_Con_Turno.Items(2).DisplayText = Traducs.Traducs.Traduc(1236) 'Traducir "Anular Turno"
    Al_Cerrar_Dia_Con_Turno.Items(3).DisplayText = Traducs.Traducs.Traduc(1256) 'Traducir "Nuevo Día"
    ' This set has only two items. The texts that are items 0 and 3 in Al_Cerrar_Dia_Con_Turno are
    ' items 0 and 1 here, so one caption does not mean one index across the two sets.
    Al_Cerrar_Dia_Sin_Turno.Items(0).DisplayText = Traducs.Traducs.Traduc(1237) 'Traducir "Continuar"
    Al_Cerrar_Dia_Sin_Turno.Items(1).DisplayText = Traducs.Traducs.Traduc(1256) 'Traducir "Nuevo Día"
    ' Items 0 and 1 take entries 1233 and 1232, which run in the opposite order to their ids. Keep
    ' that order if the entries are renumbered.
    Tipo_Impresion_Informes.Items(0).DisplayText = Traducs.Traducs.Traduc(1233) 'Traducir "Detallado"
    Tipo_Impresion_Informes.Items(1).DisplayText = Traducs.Traducs.Traduc(1232) 'Traducir "Resumido"
    Informes_Codigo_Desc.Items(0).DisplayText = Traducs.Traducs.Traduc(1240) 'Traducir "Codigo"
    Informes_Codigo_Desc.Items(1).DisplayText = Traducs.Traducs.Traduc(1241) 'Traducir "Descripcion"
    Usar_ParamGeneral_ParamTerminal.Items(0).DisplayText = Traducs.Traducs.Traduc(1307) 'Traducir "Por Artículo"
    Usar_ParamGeneral_ParamTerminal.Items(1).DisplayText = Traducs.Traducs.Traduc(1308) 'Traducir "Por Terminal"
    Tipo_Control_Stock.Items(0).DisplayText = Traducs.Traducs.Traduc(1296) 'Traducir "Por Almacén"
    Tipo_Control_Stock.Items(1).DisplayText = Traducs.Traducs.Traduc(1295) 'Traducir "Por Terminal"
    Tipo_Control_Stock.Items(2).DisplayText = Traducs.Traducs.Traduc(1257) 'Traducir "Ninguno"
    ' Both cost price sets are captioned from the same pair, 1228 then 609. Editing either
    ' catalogue entry changes both sets.
    PrecioCosteAlbaCompra_PorArticulo_PorAlmacen.Items(0).DisplayText = Traducs.Traducs.Traduc(1228) 'Traducir "Por Artículo"
    PrecioCosteAlbaCompra_PorArticulo_PorAlmacen.Items(1).DisplayText = Traducs.Traducs.Traduc(609) 'Traducir "Por Almacén"
    PrecioCosteBeneficio_PorArticulo_PorAlmacen.Items(0).DisplayText = Traducs.Traducs.Traduc(1228) 'Traducir "Por Artículo"
    PrecioCosteBeneficio_PorArticulo_PorAlmacen.Items(1).DisplayText = Traducs.Traducs.Traduc(609) 'Traducir "Por Almacén"
    Exportar_ComprobacionStock.Items(0).DisplayText = Traducs.Traducs.Traduc(1255) 'Traducir "Ninguna"
    Exportar_ComprobacionStock.Items(1).DisplayText = Traducs.Traducs.Traduc(1221) 'Traducir "Todos"
    Exportar_ComprobacionStock.Items(2).DisplayText = Traducs.Traducs.Traduc(1222) 'Traducir "Productos con diferencias"
    ' Precio_Mitades_Fastfood is captioned with exactly two items. A third item added in the
    ' designer keeps its designer text.
    Precio_Mitades_Fastfood.Items(0).DisplayText = Traducs.Traducs.Traduc(1164) 'Traducir "Completo"
    Precio_Mitades_Fastfood.Items(1).DisplayText = Traducs.Traducs.Traduc(1297)
    ' Avisar_Salida_Handy and SettingOption1 get the same four entries in the same order, 1294,
    ' 1293, 1267, 22494. Both sets need at least four items, in matching order, for the captions
    ' to line up.
    Avisar_Salida_Handy.Items(0).DisplayText = Traducs.Traducs.Traduc(1294) 'Traducir "Activo/Obligado"
    Avisar_Salida_Handy.Items(1).DisplayText = Traducs.Traducs.Traduc(1293) 'Traducir "Inactivo"
    Avisar_Salida_Handy.Items(2).DisplayText = Traducs.Traducs.Traduc(1267) 'Traducir "En cada envío"
    Avisar_Salida_Handy.Items(3).DisplayText = Traducs.Traducs.Traduc(22494) 'Traducir "Cada X min"
    SettingOption1.Items(0).DisplayText = Traducs.Traducs.Traduc(1294) 'Traducir "Activo/Obligado"
    SettingOption1.Items(1).DisplayText = Traducs.Traducs.Traduc(1293) 'Traducir "Inactivo"
    SettingOption1.Items(2).DisplayText = Traducs.Traducs.Traduc(1267) 'Traducir "En cada envío"
    SettingOption1.Items(3).DisplayText = Traducs.Traducs.Traduc(22494) 'Traducir "Cada X min"
    ' Four offer types are captioned here. Tipo_Oferta_SDO needs at least four items.
    Tipo_Oferta_SDO.Items(0).DisplayText = Traducs.Traducs.Traduc(1252) 'Traducir "Todas"
    Tipo_Oferta_SDO.Items(1).DisplayText = Traducs.Traducs.Traduc(1271) 'Traducir "Todas Menos Gratis"
    Tipo_Oferta_SDO.Items(2).DisplayText = Traducs.Traducs.Traduc(1269) 'Traducir "Todas Menos Retirar"
    Tipo_Oferta_SDO.Items(3).DisplayText = Traducs.Traducs.Traduc(1268) 'Traducir "Solo Retirar"

    ' This set uses the same two entries, 1240 and 1241, as Informes_Codigo_Desc. Both lists offer
    ' code and description in the same order.
    CierreCentralizado_ListarInformesPor.Items(0).DisplayText = Traducs.Traducs.Traduc(1240)  'Traducir "Codigo"
    CierreCentralizado_ListarInformesPor.Items(1).DisplayText = Traducs.Traducs.Traduc(1241)  'Traducir "Descripcion"


  ' From here on, check boxes, labels, group boxes and buttons get their Text straight from the
  ' catalogue. Many controls share one entry id, so editing an entry changes every control that
  ' uses it.
  Albaranes.Text = Traducs.Traducs.Traduc(123) 'Traducir "Albaranes"
  ' Entries 14325 and 14326 are each used by two controls. Both pairs show identical captions.
  OptionCheck12.Text = Traducs.Traducs.Traduc(14325) 'Traducir "Tickets de Barra"
  FeatureToggle47.Text = Traducs.Traducs.Traduc(14326)  'Traducir "Albaranes Pedidos"
  OptionCheck35.Text = Traducs.Traducs.Traduc(14325) 'Traducir "Tickets de Barra"
  OptionCheck34.Text = Traducs.Traducs.Traduc(14326) 'Traducir "Albaranes Pedidos"
  ' Entry 509 captions four controls in different sections. Each section repeats the same setting
  ' name.
  Comisiones.Text = Traducs.Traducs.Traduc(509) 'Traducir "Comisiones"
  OptionCheck02.Text = Traducs.Traducs.Traduc(509) 'Traducir "Comisiones"
  OptionCheck53.Text = Traducs.Traducs.Traduc(509) 'Traducir "Comisiones"
  ExtraFlag07.Text = Traducs.Traducs.Traduc(509) 'Traducir "Comisiones"
  ' Entry 601 captions four buttons and entry 606 the other four. Each button pair, across the
  ' price, fast food, action and primary/secondary groups, reads the same.
  PriceButtonOne.Text = Traducs.Traducs.Traduc(601)
  FastfoodButtonOne.Text = Traducs.Traducs.Traduc(601)
  ActionButton1.Text = Traducs.Traducs.Traduc(601)
  PrimaryButton.Text = Traducs.Traducs.Traduc(601)
  PriceButtonTwo.Text = Traducs.Traducs.Traduc(606)
  FastfoodButtonTwo.Text = Traducs.Traducs.Traduc(606)
  ActionButton2.Text = Traducs.Traducs.Traduc(606)
  SecondaryButton.Text = Traducs.Traducs.Traduc(606)
  Facturas_Albaranes.Text = Traducs.Traducs.Traduc(634) 'Traducir "Facturas Albaranes"
  Tickets_Barra.Text = Traducs.Traducs.Traduc(14325) 'Traducir "Tickets de barra"
  Empleados.Text = Traducs.Traducs.Traduc(988) 'Traducir "Empleados"
  ExtraFlag25.Text = Traducs.Traducs.Traduc(988) 'Traducir "Empleados"
  OptionCheck48.Text = Traducs.Traducs.Traduc(988) 'Traducir "Empleados"
  ExtraFlag10.Text = Traducs.Traducs.Traduc(988) 'Traducir "Empleados"
  Dto_OfertaLabel.Text = Traducs.Traducs.Traduc(1143) 'Traducir "Activar Dto. Oferta"
  ' Entry 1144 captions five controls, and entry 22028 further down is a separate entry with a
  ' similar comment. Changing one of them does not change the other.
  Abc_Plus.Text = Traducs.Traducs.Traduc(1144) 'Traducir "ABC Plus"
  InfAbc_Plus.Text = Traducs.Traducs.Traduc(1144) 'Traducir "ABC Plus"
  ExtraFlag27.Text = Traducs.Traducs.Traduc(1144) 'Traducir "ABC Plus"
  CheckSetting3.Text = Traducs.Traducs.Traduc(1144) 'Traducir "ABC Plus"
  ExtraFlag02.Text = Traducs.Traducs.Traduc(1144) 'Traducir "ABC Plus"
  Abonos.Text = Traducs.Traducs.Traduc(1145) 'Traducir "Abonos"
  OptionCheck18.Text = Traducs.Traducs.Traduc(1145) 'Traducir "Abonos"
  OptionCheck54.Text = Traducs.Traducs.Traduc(1145) 'Traducir "Abonos"
  ExtraFlag08.Text = Traducs.Traducs.Traduc(1145) 'Traducir "Abonos"
  Abonos_Documentos.Text = Traducs.Traducs.Traduc(1146) 'Traducir "Abonos Documentos"
  OptionCheck27.Text = Traducs.Traducs.Traduc(1146) 'Traducir "Abonos Documentos"
  OptionCheck52.Text = Traducs.Traducs.Traduc(1146) 'Traducir "Abonos Documentos"
  ExtraFlag13.Text = Traducs.Traducs.Traduc(1146) 'Traducir "Abonos Documentos"
  Control_Acceso_Clientes.Text = Traducs.Traducs.Traduc(1148) 'Traducir "Control de Acceso de Clientes"
  Activar_Fidelizacion.Text = Traducs.Traducs.Traduc(1149) 'Traducir "Activar Fidelización"
  Activar_NumerosDeSerie.Text = Traducs.Traducs.Traduc(1150) 'Traducir "Activar números de serie"
  Activar_Trazabilidad.Text = Traducs.Traducs.Traduc(1151) 'Traducir "Activar Trazabilidad"
  Act_Stock_Recibir_Comunicaciones.Text = Traducs.Traducs.Traduc(1152) 'Traducir "Actualizar Stock al Recibir desde Comunicaciones"
  Agrupacion_Plus.Text = Traducs.Traducs.Traduc(1153) 'Traducir "Agrupacion1,2.. ->Plus"
  OptionCheck24.Text = Traducs.Traducs.Traduc(1153)   'Traducir "Agrupacion1,2.. ->Plus"
  OptionCheck67.Text = Traducs.Traducs.Traduc(1153)   'Traducir "Agrupacion1,2.. ->Plus"
  ExtraFlag21.Text = Traducs.Traducs.Traduc(1153)   'Traducir "Agrupacion1,2.. ->Plus"
  MesasTiempoGroupBox.Text = Traducs.Traducs.Traduc(1154) ' "Alfabético"
  Al_Cerrar_Dia_Con_TurnoLabel.Text = Traducs.Traducs.Traduc(1155) 'Traducir "Al cerrar el día CON Turno"
  Al_Cerrar_Dia_Sin_TurnoLabel.Text = Traducs.Traducs.Traduc(1156) 'Traducir "Al cerrar el día Sin Turno"
  Label5.Text = Traducs.Traducs.Traduc(1157)
  Anulaciones.Text = Traducs.Traducs.Traduc(1158) 'Traducir "Anulaciones"
  OptionCheck17.Text = Traducs.Traducs.Traduc(1158) ' "Anulaciones"
  OptionCheck49.Text = Traducs.Traducs.Traduc(1158) ' "Anulaciones"
  ExtraFlag11.Text = Traducs.Traducs.Traduc(1158) ' "Anulaciones"
  OptionCheck16.Text = Traducs.Traducs.Traduc(1159) 'Traducir "Anulaciones plazo en dias"
  Anulaciones_Mesas.Text = Traducs.Traducs.Traduc(1160) 'Traducir "Anular mesa en caja"
  CheckSetting1.Text = Traducs.Traducs.Traduc(1160) ' "Anular mesa en caja"
  CheckSetting27.Text = Traducs.Traducs.Traduc(1162) 'Traducir "Número de Aperturas Cajón"
  ActivarAbonos.Text = Traducs.Traducs.Traduc(1225) 'Traducir "Facturas Rectificativas"
  ' This control uses entry 1162, the same entry as CheckSetting27, CheckSetting30 and
  ' CheckSetting32. Its caption is identical to theirs.
  Num_AperturasCajon_Detallado.Text = Traducs.Traducs.Traduc(1162) 'Traducir "Número de Aperturas de Cajón (Detallado)"
  InvitacionesMotivos.Text = Traducs.Traducs.Traduc(14610)  'Traducir "Num Inv por motivos"
  InvitacionesMotivosAgrupado.Text = Traducs.Traducs.Traduc(14877)  'Traducir "Num Inv por motivos agrupados"
  CheckSetting30.Text = Traducs.Traducs.Traduc(1162) 'Traducir "Número de Aperturas Cajón"
  CheckSetting32.Text = Traducs.Traducs.Traduc(1162) 'Traducir "Número de Aperturas Cajón"
  Aperturas_Cajon.Text = Traducs.Traducs.Traduc(1163) 'Traducir "Aperturas Cajón"
  CheckSetting16.Text = Traducs.Traducs.Traduc(1163) 'Traducir "Aperturas Cajón"
  CheckSetting21.Text = Traducs.Traducs.Traduc(1163) 'Traducir "Aperturas Cajón"
  CheckSetting8.Text = Traducs.Traducs.Traduc(1163) 'Traducir "Aperturas Cajón"
  Aplicar_OfertaSDO_En_Tickets.Text = Traducs.Traducs.Traduc(1165) 'Traducir "Aplicar Oferta SDO en Tickets"
  Arqueo_Caja.Text = Traducs.Traducs.Traduc(1166) ' "Arqueo de Caja"
  OptionCheck19.Text = Traducs.Traducs.Traduc(1166) ' "Arqueo de Caja"
  OptionCheck55.Text = Traducs.Traducs.Traduc(1166) ' "Arqueo de Caja"
  ExtraFlag09.Text = Traducs.Traducs.Traduc(1166) ' "Arqueo de Caja"
  ExtraFlag14.Text = Traducs.Traducs.Traduc(1168) ' "Departamentos General"
  InfPlus_Depar_General.Text = Traducs.Traducs.Traduc(1168) ' "Departamentos General"
  OptionCheck03.Text = Traducs.Traducs.Traduc(1168) ' "Departamentos General"
  InfPlus_Depar_Personal.Text = Traducs.Traducs.Traduc(1169) 'Personal
  OptionCheck04.Text = Traducs.Traducs.Traduc(1169) 'Personal
  InfPlus_Depar_Ventas.Text = Traducs.Traducs.Traduc(1170) 'Ventas
  OptionCheck05.Text = Traducs.Traducs.Traduc(1170) 'Ventas
  ExtraFlag15.Text = Traducs.Traducs.Traduc(1170) 'Ventas
  OptionCheck37.Text = Traducs.Traducs.Traduc(1171) ' "Detallado"
  OptionCheck38.Text = Traducs.Traducs.Traduc(1172) ' "Normal"
  OptionCheck39.Text = Traducs.Traducs.Traduc(1173)
  Plu_Entregas_Cta_EncargosLabel.Text = Traducs.Traducs.Traduc(1174) 'Traducir "Plus Entregas a Cta. de Encargos"
  Plus_Depar_General.Text = Traducs.Traducs.Traduc(1175)
  Plus_Depar_Personal.Text = Traducs.Traducs.Traduc(1176)
  Plus_Depar_Venta.Text = Traducs.Traducs.Traduc(1177)
  InfPlus_Desglosados.Text = Traducs.Traducs.Traduc(1178)                  ' "Desglosados"
  CheckSetting24.Text = Traducs.Traducs.Traduc(1178)                                 ' "Desglosados"
  CheckSetting26.Text = Traducs.Traducs.Traduc(1178)                                 ' "Desglosados"
  InfPlus_General.Text = Traducs.Traducs.Traduc(1179)                          '  "General"
  OptionCheck06.Text = Traducs.Traducs.Traduc(1179)                          '  "General"
  OptionCheck40.Text = Traducs.Traducs.Traduc(1179)                          '  "General"
  ExtraFlag16.Text = Traducs.Traducs.Traduc(1179)                          '  "General"
  Plus_General.Text = Traducs.Traducs.Traduc(1179)                        ' "General"
  InfPlus_Personal.Text = Traducs.Traducs.Traduc(1180)                       ' "Personal"
  OptionCheck07.Text = Traducs.Traducs.Traduc(1180)                       ' "Personal"
  OptionCheck41.Text = Traducs.Traducs.Traduc(1180)                       ' "Personal"
  Plus_Personal.Text = Traducs.Traducs.Traduc(1180)                       ' "Personal"
  Plus_Empleados.Text = Traducs.Traducs.Traduc(1181)
  Departamentos_Empleados.Text = Traducs.Traducs.Traduc(15295) ' Traducir "Departamentos de Empleados"
  Articulos_Horas.Text = Traducs.Traducs.Traduc(1182)
  ExtraFlag22.Text = Traducs.Traducs.Traduc(1182)                                 ' "Articulos Horas"
  Num_Plus_por_Salon.Text = Traducs.Traducs.Traduc(1183)
  CheckSetting31.Text = Traducs.Traducs.Traduc(1183)                                 ' "Numero Plus por Salon"
  ActivarReservas2.Text = Traducs.Traducs.Traduc(1225)                                 ' "Facturas Rectificativas"
  CheckSetting34.Text = Traducs.Traducs.Traduc(1183)                                 ' "Numero Plus por Salon"
  Plus_Por_Salones.Text = Traducs.Traducs.Traduc(1184)                    ' "Plus por Salones"
  InfPlus_Venta.Text = Traducs.Traducs.Traduc(1185)                       ' "Venta"
  OptionCheck08.Text = Traducs.Traducs.Traduc(1185)                       ' "Venta"
  OptionCheck42.Text = Traducs.Traducs.Traduc(1185)                       ' "Venta"
  ExtraFlag17.Text = Traducs.Traducs.Traduc(1185)                       ' "Venta"
  Plus_Venta.Text = Traducs.Traducs.Traduc(1185)                       ' "Venta"
  InfPlus_Empleados.Text = Traducs.Traducs.Traduc(1186)
  InfDepartamentos_Empleados.Text = Traducs.Traducs.Traduc(15295)
  ExtraFlag04.Text = Traducs.Traducs.Traduc(1186)                           ' "Empleados"
  BudgetCheck.Text = Traducs.Traducs.Traduc(15295)
  EmailCheckA.Text = Traducs.Traducs.Traduc(20428)
  ExtraFlag26.Text = Traducs.Traducs.Traduc(1187)
  OrderCheck.Text = Traducs.Traducs.Traduc(15295)
  AutoCheckA.Text = Traducs.Traducs.Traduc(20235)
  CheckSetting5.Text = Traducs.Traducs.Traduc(1187)                           ' "Ventas/Camareros"
  StockCheck.Text = Traducs.Traducs.Traduc(15295)
  OptionCheck25.Text = Traducs.Traducs.Traduc(1188)
  OptionCheck68.Text = Traducs.Traducs.Traduc(1188) ' "Fecha Hora"
  SettingsGroupBoxA.Text = Traducs.Traducs.Traduc(1189)
  SettingsGroupBoxB.Text = Traducs.Traducs.Traduc(1189)                           ' "Declaraciones Impuestos"
  ReportsGroupBox.Text = Traducs.Traducs.Traduc(1190)                           ' " Printer"
  GroupBox6.Text = Traducs.Traducs.Traduc(1191)                           ' " Tickets por Grupos: Nombre"
  Combinados.Text = Traducs.Traducs.Traduc(1192)                               ' "Visualización de todos los tickets combinados"
  OptionCheck21.Text = Traducs.Traducs.Traduc(1192)                               ' "Visualización de todos los tickets combinados"
  CheckSetting2.Text = Traducs.Traducs.Traduc(1192)                               ' "Visualización de todos los tickets combinados"
  Comisiones_Plus.Text = Traducs.Traducs.Traduc(1193)                    ' "Comisiones Plus"
  ExtraFlag06.Text = Traducs.Traducs.Traduc(1193)            ' "Comisiones Plus"
  OptionCheck01.Text = Traducs.Traducs.Traduc(1194)                    ' "Sin Detalle"
  OptionCheck66.Text = Traducs.Traducs.Traduc(1194)                    ' "Sin Detalle"
  Caja_Por_Conceptos.Text = Traducs.Traducs.Traduc(1195)     ' "Caja por Conceptos"
  OptionCheck28.Text = Traducs.Traducs.Traduc(1195)     ' "Caja por Conceptos"
  OptionCheck70.Text = Traducs.Traducs.Traduc(1195)     ' "Caja por Conceptos"
  ExtraFlag01.Text = Traducs.Traducs.Traduc(1195)     ' "Caja por Conceptos"
  CierreDiaGroupBox.Text = Traducs.Traducs.Traduc(1198)    'Definir Totales: Detallados por Departamentos
  GroupBox21.Text = Traducs.Traducs.Traduc(1199)    'Definir Totales: Parte SDO
  FastfoodGroupBox.Text = Traducs.Traducs.Traduc(1200)           'Definir Totales: Parte SDO Detallado
  CuentasGroupBox.Text = Traducs.Traducs.Traduc(1201)           'Definir Totales: Parte SDO Resumido
  CheckSetting6.Text = Traducs.Traducs.Traduc(1202)  'Opción de Consumiciones: En Tickets de Restauración
  Opc_Consumiciones.Text = Traducs.Traducs.Traduc(1202)  'Opción de Consumiciones: En Tickets de Restauración
  Control_Numeracion_Vales.Text = Traducs.Traducs.Traduc(1203)
  Departamentos_General.Text = Traducs.Traducs.Traduc(1204)
  InfDepar_General.Text = Traducs.Traducs.Traduc(1204)  ' General
  OptionCheck09.Text = Traducs.Traducs.Traduc(1204)  ' General
  OptionCheck43.Text = Traducs.Traducs.Traduc(1204)  ' General
  ExtraFlag18.Text = Traducs.Traducs.Traduc(1204)  ' General
  Departamentos_Personal.Text = Traducs.Traducs.Traduc(1205)
  InfDepar_Personal.Text = Traducs.Traducs.Traduc(1205)  ' Personal
  OptionCheck10.Text = Traducs.Traducs.Traduc(1205)  ' Personal
  OptionCheck44.Text = Traducs.Traducs.Traduc(1205)  ' Personal
  Departamento_Ventas.Text = Traducs.Traducs.Traduc(1206)
  InfDepar_Ventas.Text = Traducs.Traducs.Traduc(1206)  ' Ventas
  OptionCheck11.Text = Traducs.Traducs.Traduc(1206)  ' Ventas
  OptionCheck45.Text = Traducs.Traducs.Traduc(1206)  ' Ventas
  ExtraFlag19.Text = Traducs.Traducs.Traduc(1206)  ' Ventas
  Plus_Descuentos.Text = Traducs.Traducs.Traduc(1207)
  OptionCheck23.Text = Traducs.Traducs.Traduc(1207)
  OptionCheck61.Text = Traducs.Traducs.Traduc(1207)
  ExtraFlag24.Text = Traducs.Traducs.Traduc(1207)
  Descuentos.Text = Traducs.Traducs.Traduc(1208)
  OptionCheck51.Text = Traducs.Traducs.Traduc(1208)
  Detalle_PlusTyC.Text = Traducs.Traducs.Traduc(1209)
  OptionCheck62.Text = Traducs.Traducs.Traduc(1210)
  Detalle_Horas.Text = Traducs.Traducs.Traduc(1211)
  OptionCheck26.Text = Traducs.Traducs.Traduc(1211)
  ExtraFlag23.Text = Traducs.Traducs.Traduc(1211)
  Num_DiasSemana.Text = Traducs.Traducs.Traduc(1212)  'Numero de Dias de la Semana: Para Informes y Cierres
  CheckSetting29.Text = Traducs.Traducs.Traduc(1212)  'Numero de Dias de la Semana: Para Informes y Cierres
  CheckSetting33.Text = Traducs.Traducs.Traduc(1212)  'Numero de Dias de la Semana: Para Informes y Cierres
  InvitacionesCortesia.Text = Traducs.Traducs.Traduc(14610)
  ActivarBandejaPedidos.Text = Traducs.Traducs.Traduc(14877)
  CheckSetting28.Text = Traducs.Traducs.Traduc(1212)  'Numero de Dias de la Semana: Para Informes y Cierres
  LblDigitos_Numero_Cocina.Text = Traducs.Traducs.Traduc(1213)  'Digitos del numero de cocina en Tickets de Restauración
  CheckSetting12.Text = Traducs.Traducs.Traduc(1214)  'Doc. Empleado en Restauración
  CheckSetting18.Text = Traducs.Traducs.Traduc(1214)  'Doc. Empleado en Restauración
  Doc_Empleado_Resumido.Text = Traducs.Traducs.Traduc(1215)  'Doc. Empleado en Resumido
  CheckSetting4.Text = Traducs.Traducs.Traduc(1216)
  Tickets_Empleados.Text = Traducs.Traducs.Traduc(1217)
  OptionCheck30.Text = Traducs.Traducs.Traduc(1217)
  ExtraFlag03.Text = Traducs.Traducs.Traduc(1217)
  Label4.Text = Traducs.Traducs.Traduc(1218)  ' "Declaraciones: Tipo de Declaracion"
  ' String.Format puts the configured short tax name into catalogue text 1219 wherever that text
  ' has the placeholder {0}. If the text has no placeholder, the tax name is left out and nothing
  ' fails. If the text has any other unmatched brace, String.Format throws a FormatException. That
  ' exception ends this method, so every caption after this line keeps its designer text. A null
  ' tax name is formatted as an empty string.
  Label1.Text = String.Format(Traducs.Traducs.Traduc(1219), AppState.GeneralParams.Nombre_Impuesto_Corto)  ' "Plus Prepago por % de Impuesto"
  CheckSetting7.Text = Traducs.Traducs.Traduc(1220)  ' "Plus por prepago: Incluido o no en pago SDO"
  InfoLabel6.Text = Traducs.Traducs.Traduc(1223)  ' "Detallar Alfabeticamente/Cronológicamente"
  Facturas_Rectificativas.Text = Traducs.Traducs.Traduc(1225)
  OptionCheck46.Text = Traducs.Traducs.Traduc(1225)
  FastFood.Text = Traducs.Traducs.Traduc(1226)     '"Fast-Food"
  OptionCheck31.Text = Traducs.Traducs.Traduc(1226)     '"Fast-Food"
  OptionCheck57.Text = Traducs.Traducs.Traduc(1226)     '"Fast-Food"
  StockGroupBox.Text = Traducs.Traducs.Traduc(1227)  'Definir totales a imprimir al Cerrar Día
  CierreCentralizado_HoraInformes.Text = Traducs.Traducs.Traduc(1229)  'Activar Hora de Informes para llamadas externas.
  Hora_Informes.Text = Traducs.Traducs.Traduc(1229)  'Activar Hora de Informes para llamadas externas.
  Horas.Text = Traducs.Traducs.Traduc(1230)
  OptionCheck29.Text = Traducs.Traducs.Traduc(1230)
  OptionCheck50.Text = Traducs.Traducs.Traduc(1230)
  ExtraFlag12.Text = Traducs.Traducs.Traduc(1230)
  CierreCentralizado_ImpresionDINA4.Text = Traducs.Traducs.Traduc(1231)
  LblImpresora_Cajon.Text = Traducs.Traducs.Traduc(1234)
  CierreCentralizado_ImpresoraInformesLabel.Text = Traducs.Traducs.Traduc(1235)
  LblImpresora_Informes.Text = Traducs.Traducs.Traduc(1235)
  GroupBox1.Text = Traducs.Traducs.Traduc(1239)
  SerieFacturacionCaption.Text = Traducs.Traducs.Traduc(1242)
  InfoLabel3.Text = Traducs.Traducs.Traduc(1243)
  Invitaciones.Text = Traducs.Traducs.Traduc(1244) ' "Invitaciones"
  OptionCheck22.Text = Traducs.Traducs.Traduc(1244) ' "Invitaciones"
  OptionCheck64.Text = Traducs.Traducs.Traduc(1244) ' "Invitaciones"
  OptionCheck14.Text = Traducs.Traducs.Traduc(1245)
  OptionCheck59.Text = Traducs.Traducs.Traduc(1245)
  Invitaciones_Mesas.Text = Traducs.Traducs.Traduc(1246)
  ' Label2 and Label3 both format catalogue text 1247 with the short tax name, so they always show
  ' the same caption. A brace error in that one entry breaks both lines and everything after them.
  Label2.Text = String.Format(Traducs.Traducs.Traduc(1247), AppState.GeneralParams.Nombre_Impuesto_Corto)
  Label3.Text = String.Format(Traducs.Traducs.Traduc(1247), AppState.GeneralParams.Nombre_Impuesto_Corto)
  Margenes.Text = Traducs.Traducs.Traduc(1248)
  CheckSetting13.Text = Traducs.Traducs.Traduc(1248)
  CheckSetting19.Text = Traducs.Traducs.Traduc(1248)
  CheckSetting9.Text = Traducs.Traducs.Traduc(1248)
  Menus.Text = Traducs.Traducs.Traduc(1249)
  ' This caption is a literal string. It is the same in every language and is not looked up in the
  ' catalogue. DeliveryCheck, ReturnCheck and ProductCheck get the same literal below.
  Packs.Text = "Packs"
  OptionCheck32.Text = Traducs.Traducs.Traduc(1249)
  DeliveryCheck.Text = "Packs"
  EmailCheckB.Text = Traducs.Traducs.Traduc(20428)
  ReturnCheck.Text = "Packs"
  OptionCheck58.Text = Traducs.Traducs.Traduc(1249)
  ProductCheck.Text = "Packs"
  Mesas.Text = Traducs.Traducs.Traduc(1250)
  OptionCheck15.Text = Traducs.Traducs.Traduc(1250)
  OptionCheck65.Text = Traducs.Traducs.Traduc(1250)
  Contadores.Text = Traducs.Traducs.Traduc(1251)
  InfoLabel2.Text = Traducs.Traducs.Traduc(1253)
  SerieComprasCaption.Text = Traducs.Traducs.Traduc(1254)
  ' This label names the field that holds the short tax name. It is set from plain entry 1258, not
  ' formatted with the current value.
  LblNombre_Impuesto_Corto.Text = Traducs.Traducs.Traduc(1258)
  ImpuestoLabel.Text = Traducs.Traducs.Traduc(1259)
  DecimalesLabel.Text = Traducs.Traducs.Traduc(1260) 'Factura Detallada con el precio del impuesto Incluido
  InfoLabel4.Text = Traducs.Traducs.Traduc(1261)    ' "su Tipo de Operacion"
  GroupBox19.Text = Traducs.Traducs.Traduc(1262)
  GroupBox3.Text = Traducs.Traducs.Traduc(1262)
  ClosingGroupBox.Text = Traducs.Traducs.Traduc(1263)
  GroupBox8.Text = Traducs.Traducs.Traduc(1263)
  InfoLabel8.Text = Traducs.Traducs.Traduc(1264)
  Num_Comanda_SDOLabel.Text = Traducs.Traducs.Traduc(1265)
  InfoLabel1.Text = Traducs.Traducs.Traduc(1266)  ' Dimesiones del boton "SDO"
  Tipo_Oferta_SDOLabel.Text = Traducs.Traducs.Traduc(1270)  ' "Tipo de Oferta SDO"
  Omitir_Unid_Act_Almacen.Text = Traducs.Traducs.Traduc(1272)  ' Omitir Unidades en Actualizaciones de almacen si A=D
  GroupBox10.Text = Traducs.Traducs.Traduc(1273)
  GroupBox4.Text = Traducs.Traducs.Traduc(1274)
  Personal.Text = Traducs.Traducs.Traduc(1275)
  OptionCheck33.Text = Traducs.Traducs.Traduc(1275)
  OptionCheck63.Text = Traducs.Traducs.Traduc(1275)
  Label6.Text = Traducs.Traducs.Traduc(1276)
  Precio_Mitades_FastfoodLabel.Text = Traducs.Traducs.Traduc(1277)
  Total_Ventas.Text = Traducs.Traducs.Traduc(1278)  ' Informe Plu
  CheckSetting11.Text = Traducs.Traducs.Traduc(1278)  ' Informe Plu
  OptionCheck47.Text = Traducs.Traducs.Traduc(1278)  ' Informe Plu
  Plus_Productos_Servicios.Text = Traducs.Traducs.Traduc(1279)     ' Informe Plus_Peluqueria
  Propinas.Text = Traducs.Traducs.Traduc(1280)
  OptionCheck60.Text = Traducs.Traducs.Traduc(1280)
  Proporciones.Text = Traducs.Traducs.Traduc(1281)
  CheckSetting14.Text = Traducs.Traducs.Traduc(1281)
  CheckSetting20.Text = Traducs.Traducs.Traduc(1281)
  Punto_Verde_En_Ventas.Text = Traducs.Traducs.Traduc(1282) 'Punto Verde
  GroupBox5.Text = Traducs.Traducs.Traduc(1283)
  Apuntes_Caja.Text = Traducs.Traducs.Traduc(1284)
  OptionCheck13.Text = Traducs.Traducs.Traduc(1284)
  OptionCheck36.Text = Traducs.Traducs.Traduc(1284)
  ExtraFlag20.Text = Traducs.Traducs.Traduc(1284)
  OptionCheck69.Text = Traducs.Traducs.Traduc(13924)
  Caja_Fra_Detallado.Text = Traducs.Traducs.Traduc(13923) ' "Apuntes Caja Factura Detallado"
  Resumen_Diario.Text = Traducs.Traducs.Traduc(1287)
  CheckSetting15.Text = Traducs.Traducs.Traduc(1287) 'Resumen Diario
  CheckSetting22.Text = Traducs.Traducs.Traduc(1287) 'Resumen Diario
  CheckSetting10.Text = Traducs.Traducs.Traduc(1287) 'Resumen Diario
  ' Four controls format catalogue text 1288 with the short tax name, under the same placeholder
  ' rules as Label1. The tax name is read each time this method runs. A change to the tax name
  ' after the form opens only shows up once the captions are set again.
  Resumen_Iva.Text = String.Format(Traducs.Traducs.Traduc(1288), AppState.GeneralParams.Nombre_Impuesto_Corto)
  OptionCheck20.Text = String.Format(Traducs.Traducs.Traduc(1288), AppState.GeneralParams.Nombre_Impuesto_Corto)
  OptionCheck56.Text = String.Format(Traducs.Traducs.Traduc(1288), AppState.GeneralParams.Nombre_Impuesto_Corto)
  ExtraFlag05.Text = String.Format(Traducs.Traducs.Traduc(1288), AppState.GeneralParams.Nombre_Impuesto_Corto)
  Seguimiento_Articulo.Text = Traducs.Traducs.Traduc(1289)
  CheckSetting23.Text = Traducs.Traducs.Traduc(1289) 'Seguimiento de un Articulo
  CheckSetting25.Text = Traducs.Traducs.Traduc(1289) 'Seguimiento de un Articulo
  InfoLabel5.Text = Traducs.Traducs.Traduc(1290) 'SDO: Omitir actualizaciones de Almacen
  SerieFacturacion_Por_DefectoLabel.Text = Traducs.Traducs.Traduc(1291)
  Traspasos.Text = Traducs.Traducs.Traduc(13153)
  Traspasos_Mesas.Text = Traducs.Traducs.Traduc(16057)
  LineasDetalle_CajonAutom.Text = Traducs.Traducs.Traduc(20235)
  Suplementos.Text = Traducs.Traducs.Traduc(1298)  'Suplementos
  CheckSetting17.Text = Traducs.Traducs.Traduc(1298) 'Suplementos
  CheckSetting35.Text = Traducs.Traducs.Traduc(1298) 'Suplementos
  Tickets_Mesas.Text = Traducs.Traducs.Traduc(1299)
  LblTiempo_Apertura_Mesas_Anterior.Text = Traducs.Traducs.Traduc(1300) 'Tiempo cobrar aper. mesa anteriores
  InfoLabel7.Text = Traducs.Traducs.Traduc(1301)  'Bloqueo Clientes
  ' The three grouping labels share entry 747. The suffixes " -1-", " -2-" and " -3-" are fixed
  ' text added after the translation, so they keep the labels apart in every language.
  Agrupacion1Label.Text = Traducs.Traducs.Traduc(747) + " -1-"     'Traducir "Familia"
  Agrupacion2Label.Text = Traducs.Traducs.Traduc(747) + " -2-"     'Traducir "Familia"
  Agrupacion3Label.Text = Traducs.Traducs.Traduc(747) + " -3-"     'Traducir "Familia"
  Tipo_Precio_OfertaLabel.Text = Traducs.Traducs.Traduc(1305)  ' "Tipo de Precio de Oferta"
  Usar_DirecTel_En_Comandas_SDO.Text = Traducs.Traducs.Traduc(1306)
  Visualizar_Beneficio_EnVenta.Text = Traducs.Traducs.Traduc(1309)  ' "Visualizar Beneficio en Ventas"
  Visualizar_Coste_EnVenta.Text = Traducs.Traducs.Traduc(1310)  ' "Visualizar Coste en Ventas"
  Visualizar_Unidades_EnComprobacionStock.Text = Traducs.Traducs.Traduc(1311)  'Visualizar Unidades en Comprobación Stock
  TotalVentas.Text = Traducs.Traducs.Traduc(1366) 'Traducir "Total de Ventas:"
  TotalVentasActivo.Text = Traducs.Traducs.Traduc(1366)
  Label8.Text = Traducs.Traducs.Traduc(13101)
  IvaAbonos.Text = Traducs.Traducs.Traduc(1145) 'Traducir "Iva Abonos"
  DocumentosConComprobante.Text = Traducs.Traducs.Traduc(20428)
  FeatureToggle42.Text = Traducs.Traducs.Traduc(22705)  'Traducir "Impresión Informes código del articulo"
  Activar_Idioma_Venta_Carta.Text = Traducs.Traducs.Traduc(13772)
  ' The four language check boxes share entry 13702 and differ only by the appended digit 1 to 4.
  ' For example, with entry 13702 reading "Idioma", the first box shows "Idioma 1".
  Idioma1_Activo.Text = Traducs.Traducs.Traduc(13702) + " 1"
  Idioma2_Activo.Text = Traducs.Traducs.Traduc(13702) + " 2"
  Idioma3_Activo.Text = Traducs.Traducs.Traduc(13702) + " 3"
  Idioma4_Activo.Text = Traducs.Traducs.Traduc(13702) + " 4"
  ' Each language block reuses entries 13703 and 13704. The four blocks differ only in which
  ' fields they sit next to.
  Descripcion_Idioma1Label.Text = Traducs.Traducs.Traduc(13703)
  Descripcion_Idioma2Label.Text = Traducs.Traducs.Traduc(13703)
  Descripcion_Idioma3Label.Text = Traducs.Traducs.Traduc(13703)
  Descripcion_Idioma4Label.Text = Traducs.Traducs.Traduc(13703)
  EtiquetaIdioma1.Text = Traducs.Traducs.Traduc(13704)
  EtiquetaIdioma2.Text = Traducs.Traducs.Traduc(13704)
  EtiquetaIdioma3.Text = Traducs.Traducs.Traduc(13704)
  EtiquetaIdioma4.Text = Traducs.Traducs.Traduc(13704)
  CajaTerminales.Text = Traducs.Traducs.Traduc(13725) ' "Caja por Terminal"
  ActivarTerminales.Text = Traducs.Traducs.Traduc(13725) ' "Caja por Terminal"
  ActivarComandas.Text = Traducs.Traducs.Traduc(13725) ' "Caja por Terminal"
  InvitacionesPorMotivo.Text = Traducs.Traducs.Traduc(14610) 'Traducir "Invitaciones por Motivo"
  ActivarStockAlmacen.Text = Traducs.Traducs.Traduc(14877) 'Traducir "Invitaciones por Motivo Agrupado"
  ActivarFacturas.Text = Traducs.Traducs.Traduc(13725) ' "Caja por Terminal"
  Activar_Idiomas_EnDocumentos.Text = Traducs.Traducs.Traduc(14757) ' Idiomas en Documentos
  Activar_Demo_Vending.Text = Traducs.Traducs.Traduc(15627) ' Activar Demo Vending
  Activar_Demo_Jalsavelnda.Text = Traducs.Traducs.Traduc(15879) ' Activar Demo Jalsavelnda
  AvisarEnTpv_StockNegativo.Text = Traducs.Traducs.Traduc(14872) ' "Avisar Stock Negativo en el Tpv"
  EnPlus_HeredarColorDepar.Text = Traducs.Traducs.Traduc(16041) ' "Heredar el color del departamento si no se informa en Plus"
  NoSumarImporteEnCaja_ValesRecibidos.Text = Traducs.Traducs.Traduc(15198) ' "No sumar el importe de los vales recibidos en la caja"
  Label10.Text = Traducs.Traducs.Traduc(15472)  '"Arqueo"
  DiferenciaPrecios.Text = Traducs.Traducs.Traduc(15567)
  DiscountCheck.Text = Traducs.Traducs.Traduc(15567)
  CashDrawerCheck.Text = Traducs.Traducs.Traduc(20235)
  CouponCheck.Text = Traducs.Traducs.Traduc(15567)
  VoucherCheck.Text = Traducs.Traducs.Traduc(15567)
  AutoCheckB.Text = Traducs.Traducs.Traduc(20235)
  EmailCheckC.Text = Traducs.Traducs.Traduc(20428)
  PrintCheck.Text = Traducs.Traducs.Traduc(15567)
  AutoCheckC.Text = Traducs.Traducs.Traduc(20235)
  TableTransferCheck.Text = Traducs.Traducs.Traduc(13153)
  TransferCheck.Text = Traducs.Traducs.Traduc(16057)
  Opcion_Buscador.Items(0).DisplayText = Traducs.Traducs.Traduc(1110) 'Traducir "Precio > Imp. > A-Z"
  Opcion_Buscador.Items(1).DisplayText = Traducs.Traducs.Traduc(1109) 'Traducir "A-Z > Precio > Imp. "
  Opcion_Buscador.Items(2).DisplayText = Traducs.Traducs.Traduc(1108) 'Traducir "Codigo"
  SearchOption.Items(0).DisplayText = Traducs.Traducs.Traduc(1110) 'Traducir "Precio > Imp. > A-Z"
  SearchOption.Items(1).DisplayText = Traducs.Traducs.Traduc(1109) 'Traducir "A-Z > Precio > Imp. "
  SearchOption.Items(2).DisplayText = Traducs.Traducs.Traduc(1108) 'Traducir "Codigo"
  NoVerderBonos_SinClienteAsignado.Text = Traducs.Traducs.Traduc(15693) ' "No Verder Bonos si no tienen un cliente asignado"
  GroupBox28.Text = Traducs.Traducs.Traduc(15703) 'Al Canjear Bonos
  SearchGroup.Text = Traducs.Traducs.Traduc(15703) 'Al Canjear Bonos
  DemoGroup.Text = Traducs.Traducs.Traduc(15701) ' Al Abonar un Bono
  BondsGroup.Text = Traducs.Traducs.Traduc(15701) ' Al Abonar un Bono
  BondsOption.Items(0).DisplayText = Traducs.Traducs.Traduc(15704)
  BondsOption.Items(1).DisplayText = Traducs.Traducs.Traduc(15705)
  BondsOption.Items(2).DisplayText = Traducs.Traducs.Traduc(15706)
  DemoOption.Items(0).DisplayText = Traducs.Traducs.Traduc(15704)
  DemoOption.Items(1).DisplayText = Traducs.Traducs.Traduc(15705)
  DemoOption.Items(2).DisplayText = Traducs.Traducs.Traduc(15706)
  BondsCheck.Text = Traducs.Traducs.Traduc(15709)
  PedirFechaEncargosPan.Text = Traducs.Traducs.Traduc(15800) ' Pedir Fecha Encargos Pan
  Label11.Text = Traducs.Traducs.Traduc(17584)
  UnificarClientesSDO.Text = Traducs.Traducs.Traduc(15831)  'Traducir "Unificar Clientes en SDO y Tpv de Campo"
  ' Two catalogue entries are joined with a single carriage return (vbCr), not a carriage return
  ' plus line feed. The two translations stay separate entries, each translated on its own.
  Label7.Text = Traducs.Traducs.Traduc(15829) + vbCr + Traducs.Traducs.Traduc(15832)
  Label9.Text = Traducs.Traducs.Traduc(17585)
  ColorGroupHos.Text = Traducs.Traducs.Traduc(19743) ' "Borrar"
  LabelColorHos.Text = Traducs.Traducs.Traduc(19745) ' "Color Fondo"
  LabelColor_Tecla_Texto_HOS.Text = Traducs.Traducs.Traduc(19746)
  ZLaTecla_HOS.Text = Traducs.Traducs.Traduc(19744) ' "Teclas"
  ColorGroupTdf.Text = Traducs.Traducs.Traduc(19743) ' "Borrar"
  LabelColorTdf.Text = Traducs.Traducs.Traduc(19745) ' "Color Fondo"
  LabelColor_Tecla_Texto_TDF.Text = Traducs.Traducs.Traduc(19746)
  ZLaTecla_TDF.Text = Traducs.Traducs.Traduc(19744) ' "Teclas"

  PreguntarEnviarEmail_AlCrearCliente_Pel.Text = Traducs.Traducs.Traduc(20429) 'Traducir "Pedir Enviar EMail al crear Cliente Peluqueria"
  TableGroup.Text = Traducs.Traducs.Traduc(20430) 'Traducir "Obligatorio poner el EMAIL al crear Cliente"
  TableSeparationGroup.Text = Traducs.Traducs.Traduc(20431) 'Traducir "Obligar al crear Cliente el Flujo 3"
  ' Both table split sets take the same two entries, 20432 and 20433, in the same order. Each set
  ' needs at least two items.
  EnSeparacionDeMesas_Tpv.Items(0).DisplayText = Traducs.Traducs.Traduc(20432) ' Vender para llevar
  EnSeparacionDeMesas_Tpv.Items(1).DisplayText = Traducs.Traducs.Traduc(20433) ' No Vender para llevar
  EnDivisionDeMesas_Tpv.Items(0).DisplayText = Traducs.Traducs.Traduc(20432) ' Vender para llevar
  EnDivisionDeMesas_Tpv.Items(1).DisplayText = Traducs.Traducs.Traduc(20433) ' No Vender para llevar
  Label12.Text = Traducs.Traducs.Traduc(20717)
  ' ActivarReservas is captioned with three items. Items 0 and 1 come from the catalogue. Item 2
  ' is a fixed literal that stays the same in every language.
  ActivarReservas.Items(0).DisplayText = Traducs.Traducs.Traduc(20718) ' Todo Apagado
  ActivarReservas.Items(1).DisplayText = Traducs.Traducs.Traduc(20719) ' Todo encendido
  ActivarReservas.Items(2).DisplayText = "CoverManager" ' Sincronzación con webservice temporal con CoverManager
  ' Labels 13 to 20 are captioned in the order of their entry ids, 20720 to 20728. Their control
  ' numbers do not follow that order.
  Label13.Text = Traducs.Traducs.Traduc(20720) ' Activar reservas
  Label14.Text = Traducs.Traducs.Traduc(20721) ' Web Service
  Label15.Text = Traducs.Traducs.Traduc(20722) ' Número AppCode Interno WebService
  Label17.Text = Traducs.Traducs.Traduc(20723) ' Número AppCode Externo WebService
  Label16.Text = Traducs.Traducs.Traduc(20724) ' Código Seguridad WebService
  Sincronizacion_Activar.Text = Traducs.Traducs.Traduc(20725) ' Sincronización Facebook/Instagram/Web
  Label20.Text = Traducs.Traducs.Traduc(20726) ' Id Aplicación FB/Inst/Web
  Label18.Text = Traducs.Traducs.Traduc(20727) ' Dominio Aplicación FB/Inst/Web
  Label19.Text = Traducs.Traducs.Traduc(20728) ' Nivel Seguridad FB/Inst/Web
  ' Entry 2954 captions this button.
  ButtonAction.Text = Traducs.Traducs.Traduc(2954) 'Traducir "Copiar Parámetros"

  ' Entry 23062 is used only here.
  ControlFiscalActivo.Text = Traducs.Traducs.Traduc(23062) 'Traducir "Control Fiscal Activo"

  ' Entry 22029 captions this control and four feature toggles. All five show the same department
  ' caption.
  ABC_PlusDepartamentos.Text = Traducs.Traducs.Traduc(22029) ' Departamentos
  FeatureToggle01.Text = Traducs.Traducs.Traduc(22028) 'Traducir "ABC Plus"
  FeatureToggle02.Text = Traducs.Traducs.Traduc(22029) 'Traducir "Departamento"
  FeatureToggle03.Text = Traducs.Traducs.Traduc(22029) 'Traducir "Departamento"
  FeatureToggle04.Text = Traducs.Traducs.Traduc(22029) 'Traducir "Departamento"
  FeatureToggle05.Text = Traducs.Traducs.Traduc(22029) 'Traducir "Departamento"
  ' Toggles 7, 9 and 8 share entry 22025. The assignment order does not matter, since each line
  ' sets a different control.
  FeatureToggle07.Text = Traducs.Traducs.Traduc(22025) 'Traducir "Listar"
  FeatureToggle09.Text = Traducs.Traducs.Traduc(22025) 'Traducir "Listar"
  FeatureToggle08.Text = Traducs.Traducs.Traduc(22025) 'Traducir "Listar"
  Agrupacion_Articulos.Text = Traducs.Traducs.Traduc(3067) ' Agrupacion Familias.
  FeatureToggle10.Text = Traducs.Traducs.Traduc(22026) 'Traducir "Resumido"
  FeatureToggle11.Text = Traducs.Traducs.Traduc(22026) 'Traducir "Resumido"
  FeatureToggle12.Text = Traducs.Traducs.Traduc(22026) 'Traducir "Resumido"
  FeatureToggle13.Text = Traducs.Traducs.Traduc(22026) 'Traducir "Resumido"
  FeatureToggle14.Text = Traducs.Traducs.Traduc(22027) 'Traducir "Ordenacion"
  FeatureToggle15.Text = Traducs.Traducs.Traduc(22027) 'Traducir "Ordenacion"
  FeatureToggle16.Text = Traducs.Traducs.Traduc(22027) 'Traducir "Ordenacion"
  FeatureToggle17.Text = Traducs.Traducs.Traduc(22027) 'Traducir "Ordenacion"
  FeatureToggle18.Text = Traducs.Traducs.Traduc(22027) 'Traducir "Ordenacion"
  FeatureToggle19.Text = Traducs.Traducs.Traduc(22190) 'Traducir "Documentos Informes"
  FeatureToggle20.Text = Traducs.Traducs.Traduc(22190) 'Traducir "Documentos Informes"
  FeatureToggle21.Text = Traducs.Traducs.Traduc(22190) 'Traducir "Documentos Informes"
  FeatureToggle22.Text = Traducs.Traducs.Traduc(22190) 'Traducir "Documentos Informes"
  FeatureToggle23.Text = Traducs.Traducs.Traduc(22190) 'Traducir "Documentos Informes"
  ' Entries 22188, 22189, 22190 and 22705 each caption several toggles. Each group shows one
  ' shared text per entry.
  FeatureToggle24.Text = Traducs.Traducs.Traduc(22188) 'Traducir "ticke preview"
  FeatureToggle25.Text = Traducs.Traducs.Traduc(22188) 'Traducir "ticke preview"
  FeatureToggle43.Text = Traducs.Traducs.Traduc(22705)
  FeatureToggle26.Text = Traducs.Traducs.Traduc(22188) 'Traducir "ticke preview"
  FeatureToggle44.Text = Traducs.Traducs.Traduc(22705)
  FeatureToggle27.Text = Traducs.Traducs.Traduc(22188) 'Traducir "ticke preview"
  FeatureToggle28.Text = Traducs.Traducs.Traduc(22188) 'Traducir "ticke preview"
  FeatureToggle29.Text = Traducs.Traducs.Traduc(22189) 'Traducir "ticke preview con iva"
  FeatureToggle30.Text = Traducs.Traducs.Traduc(22189) 'Traducir "ticke preview con iva"
  FeatureToggle31.Text = Traducs.Traducs.Traduc(22189) 'Traducir "ticke preview con iva"
  FeatureToggle32.Text = Traducs.Traducs.Traduc(22189) 'Traducir "ticke preview con iva"
  Activar_Demo_SyleNex.Text = Traducs.Traducs.Traduc(22192) 'Traducir "Activar modo Demo SyleNex"
  ' These toggles reuse entries already used above: 1280, 123, 22028 and 634. They match the
  ' captions of the corresponding report check boxes.
  FeatureToggle33.Text = Traducs.Traducs.Traduc(1280) 'Traducir "Propinas"
  FeatureToggle34.Text = Traducs.Traducs.Traduc(123) 'Traducir "Albaranes"
  FeatureToggle35.Text = Traducs.Traducs.Traduc(22028) ' Traducir "ABC Plus"
  FeatureToggle36.Text = Traducs.Traducs.Traduc(634) ' Traducir "FacturasAlbaran"
  FeatureToggle45.Text = Traducs.Traducs.Traduc(22705) ' Traducir "Imprimir codigo articulo"
  FeatureToggle37.Text = Traducs.Traducs.Traduc(22493)
  FeatureToggle38.Text = Traducs.Traducs.Traduc(22493)
  FeatureToggle39.Text = Traducs.Traducs.Traduc(22493)
  FeatureToggle46.Text = Traducs.Traducs.Traduc(22705)
  FeatureToggle40.Text = Traducs.Traducs.Traduc(22493)
  FeatureToggle41.Text = Traducs.Traducs.Traduc(22493)
  Label21.Text = Traducs.Traducs.Traduc(22706)
  FeatureToggle48.Text = Traducs.Traducs.Traduc(23050) 'Traducir "No Comprobar fecha"
  FeatureToggle49.Text = Traducs.Traducs.Traduc(23050) 'Traducir "No Comprobar fecha"
  FeatureToggle50.Text = Traducs.Traducs.Traduc(23050) 'Traducir "No Comprobar fecha"
  FeatureToggle51.Text = Traducs.Traducs.Traduc(23050) 'Traducir "No Comprobar fecha"
  FeatureToggle52.Text = Traducs.Traducs.Traduc(23050) 'Traducir "No Comprobar fecha"
  FeatureToggle53.Text = Traducs.Traducs.Traduc(23051) 'Traducir "Tiquet en pantalla"
  FeatureToggle54.Text = Traducs.Traducs.Traduc(23051) 'Traducir "Tiquet en pantalla"
  GroupSectionA.Text = Traducs.Traducs.Traduc(23056)
  ' OptionChoiceA and OptionChoiceD are captioned identically: item 0 from entry 2169, then 23057
  ' and 23058. Each needs three items.
  OptionChoiceA.Items(0).DisplayText = Traducs.Traducs.Traduc(2169) ' "No"
  OptionChoiceA.Items(1).DisplayText = Traducs.Traducs.Traduc(23057)
  OptionChoiceA.Items(2).DisplayText = Traducs.Traducs.Traduc(23058)
  GroupSectionB.Text = Traducs.Traducs.Traduc(23059)
  ' OptionChoiceB and OptionChoiceC get two items each, from entries 23060 and 23061.
  OptionChoiceB.Items(0).DisplayText = Traducs.Traducs.Traduc(23060)
  OptionChoiceB.Items(1).DisplayText = Traducs.Traducs.Traduc(23061)   ' "Inferior-Izquierda"

  ' GroupSectionD and GroupSectionC reuse the group captions of GroupSectionA and GroupSectionB,
  ' entries 23056 and 23059.
  GroupSectionD.Text = Traducs.Traducs.Traduc(23056)
  OptionChoiceD.Items(0).DisplayText = Traducs.Traducs.Traduc(2169) ' "No"
  OptionChoiceD.Items(1).DisplayText = Traducs.Traducs.Traduc(23057)
  OptionChoiceD.Items(2).DisplayText = Traducs.Traducs.Traduc(23058)
  GroupSectionC.Text = Traducs.Traducs.Traduc(23059)
  OptionChoiceC.Items(0).DisplayText = Traducs.Traducs.Traduc(23060)
  OptionChoiceC.Items(1).DisplayText = Traducs.Traducs.Traduc(23061)   ' "Inferior-Izquierda"
  ' These two captions are fixed literals. They are not looked up in the catalogue and read the
  ' same in every language.
  FeatureToggle55.Text = "Albaranes Balanza Emisor"
  FeatureToggle56.Text = "Albaranes Balanza Emisor"
End Sub


End Class
