Imports Traducs.Traducs

Partial Public Class ExportColumnCatalog

  ''' <summary>
  ''' Field initializers run when an instance is created, so every Traduc call and every read of
  ''' Nombre_Impuesto_Corto below is fixed at that moment. A later change of language or tax name
  ''' needs a new instance.
  ''' </summary>
  Public Sub New()
  End Sub

  ''' <summary>
  ''' Customer export names. CustomerCaptions labels each name at the same position, so entries are
  ''' added, removed or reordered in both arrays together.
  ''' </summary>
  Private ReadOnly CustomerColumns() As String = {"Codigo",
"Nombre_Fiscal",
"Nombre_Comercial",
"Alias",
"Direccion",
"Codigo_Postal",
"Poblacion",
"Provincia",
"Tel_Fijo",
"Tel_Movil",
"Nif",
"E_Mail",
"Observaciones",
"Descuento",
"Cliente_Habitual",
"Tipo_Precio",
"Forma_Pago",
"Recargo_Equiv",
"Dia_Pago1",
"Dia_Pago2",
"Cuenta_Corriente",
"Albaranes_No_Valorados",
"Aplicar_Tarifa_En_Venta",
"Credito",
"Imp_Pendiente_Cobrar",
"Imp_Pendiente_Facturar",
"Total_Credito_Pendiente",
"Imp_Max_Credito",
"Avisar_Credito_Superado",
"Cuenta_PGC",
"Deshabilitar_Sin_Empleado",
"NoEnviar_Documentacion_Email",
"Numero_Identificacion_Local_TarjetasPrepago"}

  ''' <summary>
  ''' The last two entries are fixed Spanish text, not Traduc lookups, so they do not follow the
  ''' selected language.
  ''' </summary>
  Private ReadOnly CustomerCaptions() As String = {Traduc(3428),
Traduc(5629),
Traduc(3748),
Traduc(9183),
Traduc(3993),
Traduc(9185),
Traduc(3996),
Traduc(8025),
Traduc(10805),
Traduc(10806),
Traduc(9191),
Traduc(3983),
Traduc(4006),
Traduc(1723),
Traduc(9196),
Traduc(9199),
Traduc(5251),
Traduc(10807),
Traduc(10808),
Traduc(10809),
Traduc(9205),
Traduc(9344),
Traduc(9215),
Traduc(9207),
Traduc(10810),
Traduc(10811),
Traduc(10812),
Traduc(10813),
Traduc(10814),
Traduc(9212),
Traduc(10815),
"Enviar Documentación x Email",
"Id Local tarjetas Prepago"}

  ''' <summary>
  ''' The first 31 names match CustomerColumns. Then come the SDO street, delivery-address and
  ''' order-note fields, and last the two trailing fields shared with CustomerColumns.
  ''' </summary>
  Private ReadOnly CustomerOrderColumns() As String = {"Codigo",
"Nombre_Fiscal",
"Nombre_Comercial",
"Alias",
"Direccion",
"Codigo_Postal",
"Poblacion",
"Provincia",
"Tel_Fijo",
"Tel_Movil",
"Nif",
"E_Mail",
"Observaciones",
"Descuento",
"Cliente_Habitual",
"Tipo_Precio",
"Forma_Pago",
"Recargo_Equiv",
"Dia_Pago1",
"Dia_Pago2",
"Cuenta_Corriente",
"Albaranes_No_Valorados",
"Aplicar_Tarifa_En_Venta",
"Credito",
"Imp_Pendiente_Cobrar",
"Imp_Pendiente_Facturar",
"Total_Credito_Pendiente",
"Imp_Max_Credito",
"Avisar_Credito_Superado",
"Cuenta_PGC",
"Deshabilitar_Sin_Empleado",
"Codigo_Calle_SDO",
"Numero_SDO",
"Codigo_Calle_Envio_SDO",
"Direccion_Envio_SDO",
"Numero_Envio_SDO",
"Codigo_Postal_Envio_SDO",
"Poblacion_Envio_SDO",
"Tel_Fijo_Envio_SDO",
"Tel_Movil_Envio_SDO",
"Nota_Ultimo_Pedido1_SDO",
"Nota_Ultimo_Pedido2_SDO",
"Nota_Ultimo_Pedido3_SDO",
"Nota_Ultimo_Pedido4_SDO",
"NoEnviar_Documentacion_Email",
"Numero_Identificacion_Local_TarjetasPrepago"}

  ''' <summary>
  ''' The SDO captions reuse the translation numbers of the home-delivery captions (10822, 5032,
  ''' 10824 onward).
  ''' </summary>
  Private ReadOnly CustomerOrderCaptions() As String = {Traduc(3428),
Traduc(5629),
Traduc(3748),
Traduc(9183),
Traduc(3993),
Traduc(9185),
Traduc(3996),
Traduc(8025),
Traduc(10805),
Traduc(10806),
Traduc(9191),
Traduc(3983),
Traduc(4006),
Traduc(1723),
Traduc(9196),
Traduc(9199),
Traduc(5251),
Traduc(10807),
Traduc(10808),
Traduc(10809),
Traduc(9205),
Traduc(9344),
Traduc(9215),
Traduc(9207),
Traduc(10810),
Traduc(10811),
Traduc(10812),
Traduc(10813),
Traduc(10814),
Traduc(9212),
Traduc(10815),
Traduc(10822),
Traduc(5032),
Traduc(10824),
Traduc(10825),
Traduc(10826),
Traduc(10827),
Traduc(10828),
Traduc(10829),
Traduc(10834),
Traduc(10836),
Traduc(10837),
Traduc(10838),
Traduc(10839),
"Enviar Documentación x Email",
"Id Local tarjetas Prepago"}

  ''' <summary>
  ''' Home-delivery names. HomeDeliveryCaptions labels each by position.
  ''' </summary>
  Private ReadOnly HomeDeliveryColumns() As String = {"Codigo",
"Nombre",
"Codigo_Calle",
"Direccion",
"Numero",
"Codigo_Postal",
"Poblacion",
"Tel_Fijo",
"Tel_Movil",
"Nif",
"Notas",
"Codigo_Calle_Envio",
"Direccion_Envio",
"Numero_Envio",
"Codigo_Postal_Envio",
"Poblacion_Envio",
"Tel_Fijo_Envio",
"Tel_Movil_Envio",
"Entrega_Cliente",
"Nota_Ultimo_Pedido1",
"Nota_Ultimo_Pedido2",
"Nota_Ultimo_Pedido3",
"Nota_Ultimo_Pedido4"}

  ''' <summary>
  ''' Twenty-three captions, one for each of the twenty-three names above. The delivery-address
  ''' numbers here (10824 to 10829, 10834 and 10836 to 10839) are the same ones
  ''' CustomerOrderCaptions and CustomerEditOrderCaptions use for their SDO fields. Traduc(10835)
  ''' labels Entrega_Cliente and appears only in this list. Nif uses Traduc(10823) here, as in
  ''' SupplierCaptions, and not the 9191 of the customer lists.
  ''' </summary>
  Private ReadOnly HomeDeliveryCaptions() As String = {Traduc(3428),
Traduc(7),
Traduc(10822),
Traduc(3993),
Traduc(5032),
Traduc(9185),
Traduc(3996),
Traduc(10805),
Traduc(10806),
Traduc(10823),
Traduc(4877),
Traduc(10824),
Traduc(10825),
Traduc(10826),
Traduc(10827),
Traduc(10828),
Traduc(10829),
Traduc(10834),
Traduc(10835),
Traduc(10836),
Traduc(10837),
Traduc(10838),
Traduc(10839)}

  ''' <summary>
  ''' Forty-nine names ending with the five retail prices PVP1 to PVP5.
  ''' </summary>
  Private ReadOnly ArticleColumns() As String = {"Codigo",
"Descripcion",
"CodFamilia",
"CodSubfamilia",
"Es_Inventariable",
"Cod_IVA_Compra",
"Uds_Iniciales",
"Importe_Inicial",
"Uds_Compra",
"Importe_Compra",
"PMC",
"UPC",
"Proveedor_Por_Defecto",
"Tipo_Envase_Unidad",
"Uds_Por_Caja",
"Precio_Por_Caja",
"Emitir_Etiqueta",
"Descrip_Etiqueta_1",
"Descrip_Etiqueta_2",
"Descrip_Etiqueta_3",
"Proporcion_Ud_Superior",
"Precio_Venta_Ud_Superior",
"Cod_Depto_Venta",
"Ruta_Grafico",
"Descripcion_Abreviada",
"Descripcion_Ticket",
"Descripcion_Display",
"Descripcion_Cocina",
"Descripcion_Graf_Lin_1",
"Descripcion_Graf_Lin_2",
"Descripcion_Graf_Lin_3",
"Color_Fondo",
"Color_Letra",
"Codigo_IVA_Venta",
"Impresora_Aux",
"Es_Vendible",
"Es_Descripcion_Libre",
"Es_Confirmacion_Precio",
"Es_Peso",
"Es_Comisionable",
"Es_Articulo_Dos_Por_Uno",
"Es_No_Imprimir_Ticket_Si_Cero",
"Es_No_Avisar_Si_Precio_O_Uds_Cero",
"Es_Avisar_Modific_Precio_Peso",
"PVP1",
"PVP2",
"PVP3",
"PVP4",
"PVP5"}

  ''' <summary>
  ''' String.Format treats the translated text as a format string, and {0} receives the short tax
  ''' name.
  ''' </summary>
  Private ReadOnly ArticleCaptions() As String = {Traduc(10840),
Traduc(3794),
Traduc(4292),
Traduc(8540),
Traduc(8541),
String.Format(Traduc(10841), AppState.GeneralParams.Nombre_Impuesto_Corto),
Traduc(5208),
Traduc(10842),
Traduc(4299),
Traduc(10843),
Traduc(10844),
Traduc(10845),
Traduc(8369),
Traduc(10846),
Traduc(10847),
Traduc(10848),
Traduc(8372),
Traduc(10849),
Traduc(10850),
Traduc(10851),
Traduc(10852),
Traduc(10868),
Traduc(10869),
Traduc(3715),
Traduc(10873),
Traduc(10876),
Traduc(10878),
Traduc(10880),
Traduc(10882),
Traduc(10884),
Traduc(10886),
Traduc(3719),
Traduc(3720),
String.Format(Traduc(10891), AppState.GeneralParams.Nombre_Impuesto_Corto),
Traduc(10893),
Traduc(10896),
Traduc(10898),
Traduc(10900),
Traduc(10902),
Traduc(10903),
Traduc(10904),
Traduc(10905),
Traduc(10906),
Traduc(10907),
Traduc(10908),
Traduc(10910),
Traduc(10911),
Traduc(10912),
Traduc(10913)}

  ''' <summary>
  ''' Five tax bands, each holding code, rate, surcharge rate, base, tax amount and surcharge
  ''' amount, followed by the totals. Adding a band needs six names here and six captions in
  ''' PurchaseNoteCaptions.
  ''' </summary>
  Private ReadOnly PurchaseNoteColumns() As String = {"Cod_Proveedor",
"Nom_Proveedor",
"Fecha_Albaran",
"Fecha_Entrega",
"Cod_Alba_Proveedor",
"Cod_Almacen",
"Tipo_Albaran",
"IVA_Exento",
"Cod_IVA_1",
"Por_IVA_1",
"Por_RE_1",
"Total_Base_1",
"Total_IVA_1",
"Total_RE_1",
"Cod_IVA_2",
"Por_IVA_2",
"Por_RE_2",
"Total_Base_2",
"Total_IVA_2",
"Total_RE_2",
"Cod_IVA_3",
"Por_IVA_3",
"Por_RE_3",
"Total_Base_3",
"Total_IVA_3",
"Total_RE_3",
"Cod_IVA_4",
"Por_IVA_4",
"Por_RE_4",
"Total_Base_4",
"Total_IVA_4",
"Total_RE_4",
"Cod_IVA_5",
"Por_IVA_5",
"Por_RE_5",
"Total_Base_5",
"Total_IVA_5",
"Total_RE_5",
"Total_Base",
"Total_IVA",
"Total_RE",
"Total_Albaran"}

  ''' <summary>
  ''' Band captions are built from translation 1 or 13046, the short tax name and the band number.
  ''' For example, with a short tax name of IVA, the rate caption of band 2 reads "% IVA 2".
  ''' </summary>
  Private ReadOnly PurchaseNoteCaptions() As String = {Traduc(10934),
Traduc(10937),
Traduc(3792),
Traduc(4056),
Traduc(10941),
Traduc(10945),
Traduc(10946),
String.Format(Traduc(10947), AppState.GeneralParams.Nombre_Impuesto_Corto),
$"{Traduc(1)}{" "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" "}1",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" "}1",
Traduc(10950),
Traduc(10951),
$"{Traduc(13046)}{" "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" "}1",
Traduc(10953),
$"{Traduc(1)}{" "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" "}2",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" "}2",
Traduc(10956),
Traduc(10958),
$"{Traduc(13046)}{" "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" "}2",
Traduc(10960),
$"{Traduc(1)}{" "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" "}3",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" "}3",
Traduc(10963),
Traduc(10964),
$"{Traduc(13046)}{" "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" "}3",
Traduc(10966),
$"{Traduc(1)}{" "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" "}4",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" "}4",
Traduc(10970),
Traduc(10972),
$"{Traduc(13046)}{" "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" "}4",
Traduc(10988),
$"{Traduc(1)}{" "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" "}5",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" "}5",
Traduc(10996),
Traduc(10998),
$"{Traduc(13046)}{" "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" "}5",
Traduc(11000),
Traduc(4057),
$"{Traduc(13046)}{" "}{AppState.GeneralParams.Nombre_Impuesto_Corto}",
Traduc(11002),
Traduc(3793)}

  ''' <summary>
  ''' Purchase-note line names. PurchaseNoteLineCaptions labels each by position.
  ''' </summary>
  Private ReadOnly PurchaseNoteLineColumns() As String = {"Cod_Articulo",
"Descripcion_Articulo",
"Uds",
"Coeficiente",
"Precio",
"Dto",
"Total",
"Uds_Regaladas",
"Cod_IVA",
"Por_IVA",
"Por_RE",
"Fecha",
"Cod_Proveedor",
"Cod_Almacen"}

  ''' <summary>
  ''' The code and rate captions carry the short tax name in force when the instance was created.
  ''' </summary>
  Private ReadOnly PurchaseNoteLineCaptions() As String = {Traduc(3355),
Traduc(3855),
Traduc(3813),
Traduc(4436),
Traduc(3530),
Traduc(4161),
Traduc(3777),
Traduc(11034),
$"{Traduc(1)}{" "}{AppState.GeneralParams.Nombre_Impuesto_Corto}",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}",
Traduc(11035),
Traduc(3792),
Traduc(10934),
Traduc(10945)}

  ''' <summary>
  ''' Each of the five bands lists rate, surcharge rate, base, tax amount and surcharge amount, in
  ''' that order.
  ''' </summary>
  Private ReadOnly SalesInvoiceColumns() As String = {"Fecha_Factura",
"Forma_Pago",
"Porcen_Iva1",
"Porcen_Rec1",
"Base1",
"Impor_Iva1",
"Impor_Rec1",
"Porcen_Iva2",
"Porcen_Rec2",
"Base2",
"Impor_Iva2",
"Impor_Rec2",
"Porcen_Iva3",
"Porcen_Rec3",
"Base3",
"Impor_Iva3",
"Impor_Rec3",
"Porcen_Iva4",
"Porcen_Rec4",
"Base4",
"Impor_Iva4",
"Impor_Rec4",
"Porcen_Iva5",
"Porcen_Rec5",
"Base5",
"Impor_Iva5",
"Impor_Rec5",
"Total_Bases",
"Total_Ivas",
"Total_Rec",
"Total_Factura",
"Codigo_Cliente",
"Nombre_Fiscal",
"Nombre_Comercial",
"Nif_Cliente",
"Direccion1_Cliente",
"Direccion2_Cliente",
"CP_Cliente",
"Poblacion_Cliente",
"Provincia_Cliente",
"Telefono1",
"Telefono2",
"TelefonoMovil",
"Fax",
"E_Mail",
"Porcen_Dto",
"Importe_Dto",
"Porcen_Reten_Fiscal",
"Base_Reten_Fiscal",
"Importe_Reten_Fiscal",
"Porcen_Reten_Comercial",
"Base_Reten_Comercial",
"Importe_Reten_Comercial",
"Total_A_Liquidar",
"Porcen_Dto_ProntoPago",
"Base_Dto_ProntoPago",
"Importe_Dto_ProntoPago",
"Porcen_Financiacion",
"Base_Financiacion",
"Importe_Financiacion",
"Inicio_Cta_IBAN",
"Cuenta_Corriente",
"Tipo_Remesa",
"Es_FraRectificada",
"Fra_Rectidicada_Serie",
"Fra_Rectificada_NumFactura",
"Fra_Rectificada_Fecha",
"Fra_Rectificada_Importe",
"Fra_Rectificada_Concepto1",
"Fra_Rectificada_Concepto2",
"Fra_Rectificada_concepto3"}

  ''' <summary>
  ''' Fixed Spanish text apart from the short tax name, so these captions do not follow the selected
  ''' language.
  ''' </summary>
  Private ReadOnly SalesInvoiceCaptions() As String = {"Fecha Factura",
"Forma de Pago",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 1"}",
"% Recargo 1",
"Base 1",
$"{"Importe "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 1"}",
"Importe Recargo 1",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 2"}",
"% Recargo 2",
"Base 2",
$"{"Importe "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 2"}",
"Importe Recargo 2",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 3"}",
"% Recargo 3",
"Base 3",
$"{"Importe "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 3"}",
"Importe Recargo 3",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 4"}",
"% Recargo 4",
"Base 4",
$"{"Importe "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 4"}",
"Importe Recargo 4",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 5"}",
"% Recargo 5",
"Base 5",
$"{"Importe "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 5"}",
"Importe Recargo 5",
"Total Base",
$"{"Total "}{AppState.GeneralParams.Nombre_Impuesto_Corto}",
"Total Recargo",
"Total Factura",
"Código Cliente",
"Nombre Fiscal",
"Nombre Comercial",
"Nif",
"Dirección 1",
"Dirección 2",
"Código Postal",
"Población",
"Provincia",
"Teléfono 1",
"Teléfono 2",
"Teléfono Móvil",
"Fax",
"E-mail",
"% Dto.",
"Importe Dto",
"% Retención Fiscal",
"Base Retención Fiscal",
"Importe Retención Fiscal",
"% Retención Comercial",
"Base Retención Comercial",
"Importe Retención Comercial",
"Total a Liquidar",
"% Dto. Pronto Pago",
"Base Dto. Pronto Pago",
"Importe Dto. Pronto Pago",
"% Financiación",
"Base Financiación",
"Importe Financiación",
"Inicio Cta. IBAN",
"Cuenta Corriente",
"Tipo de Remesa",
"Fra. Rectificada",
"Serie Fra. Rectificada",
"Nº Fra. Rectificada",
"Fecha Fra. Rectificada",
"Importe Fra. Rectificada",
"Concepto 1 Fra. Rectificada",
"Concepto 2 Fra. Rectificada",
"Concepto 3 Fra. Rectificada"}

  ''' <summary>
  ''' Grouped by field across the bands (Base1 to Base5, then the five rates, and so on), not band
  ''' by band. The captions follow the same grouping.
  ''' </summary>
  Private ReadOnly InvoicedNoteColumns() As String = {"Serie_Albaran",
"Num_Albaran",
"Fecha_Albaran",
"Total_Bases",
"Total_Ivas",
"Total_Recargos",
"Total",
"Base1",
"Base2",
"Base3",
"Base4",
"Base5",
"Porcen_Iva1",
"Porcen_Iva2",
"Porcen_Iva3",
"Porcen_Iva4",
"Porcen_Iva5",
"Impor_Iva1",
"Impor_Iva2",
"Impor_Iva3",
"Impor_Iva4",
"Impor_Iva5",
"Porcen_Rec1",
"Porcen_Rec2",
"Porcen_Rec3",
"Porcen_Rec4",
"Porcen_Rec5",
"Impor_Rec1",
"Impor_Rec2",
"Impor_Rec3",
"Impor_Rec4",
"Impor_Rec5",
"Total_1",
"Total_2",
"Total_3",
"Total_4",
"Total_5"}

  ''' <summary>
  ''' Every caption here is fixed Spanish text apart from the short tax name.
  ''' </summary>
  Private ReadOnly InvoicedNoteCaptions() As String = {"Serie Albarán",
"Número Albarán",
"Fecha Albarán",
"Total Bases",
$"{"Total "}{AppState.GeneralParams.Nombre_Impuesto_Corto}",
"Total Recargos",
"Total",
"Base 1",
"Base 2",
"Base 3",
"Base 4",
"Base 5",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 1"}",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 2"}",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 3"}",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 4"}",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 5"}",
$"{"Importe "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 1"}",
$"{"Importe "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 2"}",
$"{"Importe "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 3"}",
$"{"Importe "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 4"}",
$"{"Importe "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 5"}",
"% Recargo 1",
"% Recargo 2",
"% Recargo 3",
"% Recargo 4",
"% Recargo 5",
"Importe Recargo 1",
"Importe Recargo 2",
"Importe Recargo 3",
"Importe Recargo 4",
"Importe Recargo 5",
"Total 1",
"Total 2",
"Total 3",
"Total 4",
"Total 5"}

  ''' <summary>
  ''' Receipt names. ReceiptCaptions labels each by position.
  ''' </summary>
  Private ReadOnly ReceiptColumns() As String = {"Fecha",
"Importe",
"Recibo",
"Medio_De_Cobro",
"Num_Remesa",
"Pagado",
"Fecha_Pago",
"Devolucion",
"Comentario_Devolucion",
"Cobro_Desde_Tpv",
"Forma_Pago",
"Terminal",
"Cuenta_Bancaria"}

  ''' <summary>
  ''' Thirteen fixed Spanish captions, one per name in ReceiptColumns. None is a Traduc lookup and
  ''' none carries the short tax name, so every instance gets exactly these strings, whatever the
  ''' language or tax settings.
  ''' </summary>
  Private ReadOnly ReceiptCaptions() As String = {"Fecha",
"Importe",
"Recibo",
"Medio de Cobro",
"Nª Remesa",
"Pagado",
"Fecha Pago",
"Devolución",
"Comentario Devolución",
"Cobro desde Tpv",
"Forma Pago",
"Terminal",
"Cuenta Bancaria"}

  ''' <summary>
  ''' Header names for sales notes. The five bands follow the same order as in SalesInvoiceColumns,
  ''' with the band's tax code added first.
  ''' </summary>
  Private ReadOnly SalesNoteColumns() As String = {"Codigo_Cliente",
"Nombre_Cliente",
"Direccion1_Cliente",
"Direccion2_Cliente",
"CP_Cliente",
"Poblacion_Cliente",
"Provincia_Cliente",
"Fecha_Albaran",
"Representante",
"Albaran_NO_Valorado",
"Forma_Pago",
"Facturado",
"Cod_Iva1",
"Porcen_Iva1",
"Porcen_Rec1",
"Base1",
"Impor_Iva1",
"Impor_Rec1",
"Cod_Iva2",
"Porcen_Iva2",
"Porcen_Rec2",
"Base2",
"Impor_Iva2",
"Impor_Rec2",
"Cod_Iva3",
"Porcen_Iva3",
"Porcen_Rec3",
"Base3",
"Impor_Iva3",
"Impor_Rec3",
"Cod_Iva4",
"Porcen_Iva4",
"Porcen_Rec4",
"Base4",
"Impor_Iva4",
"Impor_Rec4",
"Cod_Iva5",
"Porcen_Iva5",
"Porcen_Rec5",
"Base5",
"Impor_Iva5",
"Impor_Rec5",
"Total_Bases",
"Total_Ivas",
"Total_Rec",
"Total_Albaran"}

  ''' <summary>
  ''' Forty-six captions for the forty-six names. The text is fixed Spanish except that the short
  ''' tax name is inserted into the tax-code, tax-rate, tax-amount and tax-total captions. The
  ''' surcharge captions such as "% Recargo 1" carry no tax name. For example, with a short tax name
  ''' of IVA, the code caption of band 3 reads "Código IVA 3".
  ''' </summary>
  Private ReadOnly SalesNoteCaptions() As String = {"Código Cliente",
"Nombre Cliente",
"Dirección 1 Cliente",
"Dirección 2 Cliente",
"Código Postal Cliente",
"Población Cliente",
"Provincia Cliente",
"Fecha Albarán",
"Representante",
"Albarán NO Valorado",
"Forma de Pago",
"Albarán Facturado",
$"{"Código "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 1"}",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 1"}",
"% Recargo 1",
"Base 1",
$"{"Importe "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 1"}",
"Importe Recargo 1",
$"{"Código "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 2"}",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 2"}",
"% Recargo 2",
"Base 2",
$"{"Importe "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 2"}",
"Importe Recargo 2",
$"{"Código "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 3"}",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 3"}",
"% Recargo 3",
"Base 3",
$"{"Importe "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 3"}",
"Importe Recargo 3",
$"{"Código "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 4"}",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 4"}",
"% Recargo 4",
"Base 4",
$"{"Importe "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 4"}",
"Importe Recargo 4",
$"{"Código "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 5"}",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 5"}",
"% Recargo 5",
"Base 5",
$"{"Importe "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 5"}",
"Importe Recargo 5",
"Total Bases",
$"{"Total "}{AppState.GeneralParams.Nombre_Impuesto_Corto}",
"Total Recargo",
"Total Albarán"}

  ''' <summary>
  ''' Sales-note line names. SalesNoteLineCaptions labels each by position.
  ''' </summary>
  Private ReadOnly SalesNoteLineColumns() As String = {"Articulo",
"Descripcion",
"Unidades",
"Precio",
"Dto1",
"Dto2",
"Total",
"Porcen_Iva",
"Porcen_Recargo",
"Representante",
"Almacen",
"Fecha",
"Precio_Coste_UPC",
"Precio_Coste_PMC",
"Fecha_Sistema",
"Hora_Sistema"}

  ''' <summary>
  ''' Sixteen captions. Only the Porcen_Iva caption uses the short tax name. Line rows carry a
  ''' single rate and surcharge, so no band number appears here.
  ''' </summary>
  Private ReadOnly SalesNoteLineCaptions() As String = {"Código Artículo",
"Descripción",
"Unidades",
"Precio",
"%Dto 1",
"%Dto 2",
"Total",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}",
"% Recargo",
"Representante",
"Almacén",
"Fecha",
"Precio Coste UPC",
"Precio Coste PMC",
"Fecha Sistema",
"Hora Sistema"}

  ''' <summary>
  ''' Grouped by field across the five bands, like InvoicedNoteColumns.
  ''' </summary>
  Private ReadOnly PurchaseInvoiceColumns() As String = {"Cod_Proveedor",
"Fecha_FRA_Prov",
"Fecha_Recepcion",
"N_FRA_Proveedor",
"Forma_De_Pago",
"Total_Base",
"Total_IVA",
"Total_RE",
"Total_Factura",
"Importe_Total",
"Dto_Por",
"Importe_Dto",
"Dto_Por_PP",
"Importe_Dto_PP",
"Financiacion_Por",
"Importe_Financiacion",
"Base_1",
"Base_2",
"Base_3",
"Base_4",
"Base_5",
"IVA_Por_1",
"IVA_Por_2",
"IVA_Por_3",
"IVA_Por_4",
"IVA_Por_5",
"Cuota_1",
"Cuota_2",
"Cuota_3",
"Cuota_4",
"Cuota_5",
"RE_Por_1",
"RE_Por_2",
"RE_Por_3",
"RE_Por_4",
"RE_Por_5",
"RE_1",
"RE_2",
"RE_3",
"RE_4",
"RE_5",
"Nombre_Proveedor",
"Factura_Pagada",
"Importe_Pendiente"}

  ''' <summary>
  ''' Forty-four captions for the forty-four names. Several reuse purchase-note numbers: 10934 for
  ''' the supplier code, 4057 for the base total, 11002 for the surcharge total, 10937 for the
  ''' supplier name, and 10950, 10956, 10963, 10970 and 10996 for the five surcharge rates. The
  ''' tax-total caption is built the same way as in PurchaseNoteCaptions, from Traduc(13046), a
  ''' space and the short tax name.
  ''' </summary>
  Private ReadOnly PurchaseInvoiceCaptions() As String = {Traduc(10934),
Traduc(11044),
Traduc(11045),
Traduc(11046),
Traduc(5251),
Traduc(4057),
$"{Traduc(13046)}{" "}{AppState.GeneralParams.Nombre_Impuesto_Corto}",
Traduc(11002),
Traduc(3805),
Traduc(11050),
Traduc(9133),
Traduc(11051),
Traduc(11052),
Traduc(11053),
Traduc(11055),
Traduc(11056),
Traduc(11057),
Traduc(11058),
Traduc(11059),
Traduc(11060),
Traduc(11061),
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 1"}",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 2"}",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 3"}",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 4"}",
$"{"% "}{AppState.GeneralParams.Nombre_Impuesto_Corto}{" 5"}",
Traduc(11066),
Traduc(11067),
Traduc(11068),
Traduc(11069),
Traduc(11070),
Traduc(10950),
Traduc(10956),
Traduc(10963),
Traduc(10970),
Traduc(10996),
Traduc(11075),
Traduc(11076),
Traduc(11078),
Traduc(11079),
Traduc(11083),
Traduc(10937),
Traduc(11091),
Traduc(11113)}

  ''' <summary>
  ''' Payment names. PaymentCaptions labels each by position.
  ''' </summary>
  Private ReadOnly PaymentColumns() As String = {"Fecha",
"Importe",
"Transferencia",
"Medio_De_Pago",
"Num_Transferencia",
"Pagado",
"Fecha_Pago",
"Devolucion",
"Comentario_Devolucion",
"Cuenta_Bancaria"}

  ''' <summary>
  ''' Ten fixed Spanish captions, one per name in PaymentColumns. They do not follow the selected
  ''' language, and none depends on the short tax name.
  ''' </summary>
  Private ReadOnly PaymentCaptions() As String = {"Fecha",
"Importe",
"Transferencia",
"Medio de Pago",
"Nª Transferencia",
"Pagado",
"Fecha Pago",
"Devolución",
"Comentario Devolución",
"Cuenta Bancaria"}

  ''' <summary>
  ''' Supplier names. SupplierCaptions labels each by position.
  ''' </summary>
  Private ReadOnly SupplierColumns() As String = {"Codigo",
"Nombre",
"Direccion",
"Codigo_Postal",
"Poblacion",
"Provincia",
"Nif",
"Telefono",
"Fax",
"E_Mail",
"Dto_Factura",
"Forma_Pago",
"Observaciones",
"Recargo_Equivalencia",
"Cuenta_PGC"}

  ''' <summary>
  ''' Fifteen captions. Most numbers match the customer export captions for the same field (3428,
  ''' 3993, 9185, 3996, 8025, 3983, 4006, 9212). Nif uses 10823, as in HomeDeliveryCaptions, and
  ''' Recargo_Equivalencia shares 10807 with Recargo_Equiv in CustomerCaptions.
  ''' </summary>
  Private ReadOnly SupplierCaptions() As String = {Traduc(3428),
Traduc(7),
Traduc(3993),
Traduc(9185),
Traduc(3996),
Traduc(8025),
Traduc(10823),
Traduc(3986),
Traduc(8024),
Traduc(3983),
Traduc(11343),
Traduc(9201),
Traduc(4006),
Traduc(10807),
Traduc(9212)}

  ''' <summary>
  ''' Department names. DepartmentCaptions labels each by position.
  ''' </summary>
  Private ReadOnly DepartmentColumns() As String = {"Codigo",
"Descripcion",
"Descripcion_Abreviada",
"Ruta_Grafico",
"Desc_Grafico_Lin1",
"Desc_Grafico_Lin2",
"Desc_Grafico_Lin3",
"Nivel_Impresion",
"Tipo_Agrupacion_General",
"Color_Fondo",
"Color_Letra",
"Con_SubDepartamentos"}

  ''' <summary>
  ''' Twelve captions. Descripcion_Abreviada uses 5874, the same number as in ArticleEditCaptions.
  ''' Ruta_Grafico, Color_Fondo and Color_Letra use 3715, 3719 and 3720, the same numbers as in
  ''' ArticleCaptions.
  ''' </summary>
  Private ReadOnly DepartmentCaptions() As String = {Traduc(3428),
Traduc(3794),
Traduc(5874),
Traduc(3715),
Traduc(11346),
Traduc(11347),
Traduc(11348),
Traduc(11349),
Traduc(11350),
Traduc(3719),
Traduc(3720),
Traduc(11351)}

  ''' <summary>
  ''' FamilyColumns, SubfamilyColumns and GroupColumns hold the same two names, and their caption
  ''' lists hold the same two numbers. Each is a separate array, so changing one does not change the
  ''' others.
  ''' </summary>
  Private ReadOnly FamilyColumns() As String = {"Codigo",
"Descripcion"}

  ''' <summary>
  ''' Traduc(3428) and Traduc(3794) are the code and description captions used by most lists in this
  ''' class.
  ''' </summary>
  Private ReadOnly FamilyCaptions() As String = {Traduc(3428),
Traduc(3794)}

  ''' <summary>
  ''' Same two names as FamilyColumns.
  ''' </summary>
  Private ReadOnly SubfamilyColumns() As String = {"Codigo",
"Descripcion"}

  ''' <summary>
  ''' Same two captions as FamilyCaptions, at the same positions.
  ''' </summary>
  Private ReadOnly SubfamilyCaptions() As String = {Traduc(3428),
Traduc(3794)}

  ''' <summary>
  ''' Alternative-code names. AlternativeCodeCaptions labels each by position.
  ''' </summary>
  Private ReadOnly AlternativeCodeColumns() As String = {"Codigo",
"Linea",
"Codigo_Alternativo",
"Codigo_Proveedor",
"Unidades",
"Tipo"}

  ''' <summary>
  ''' Six captions. Codigo_Proveedor is labelled with 10934, the number that labels the supplier
  ''' code in the purchase-note and purchase-invoice lists.
  ''' </summary>
  Private ReadOnly AlternativeCodeCaptions() As String = {Traduc(3428),
Traduc(11370),
Traduc(11371),
Traduc(10934),
Traduc(3759),
Traduc(3910)}

  ''' <summary>
  ''' Loyalty-point balance names. PointsCaptions labels each by position.
  ''' </summary>
  Private ReadOnly PointsColumns() As String = {"Cod_Cliente",
"Nombre",
"Total_Puntos",
"Ult_Fecha_Mov_Puntos",
"Ult_Terminal"}

  ''' <summary>
  ''' Five captions. Cod_Cliente uses 10041 rather than the 3428 used for Codigo elsewhere, and
  ''' Nombre uses 4043 rather than the Traduc(7) of the home-delivery and supplier lists.
  ''' </summary>
  Private ReadOnly PointsCaptions() As String = {Traduc(10041),
Traduc(4043),
Traduc(10151),
Traduc(11377),
Traduc(11378)}
  ''' <summary>
  ''' Used together with DepartmentPriceColumns when absg is enabled.
  ''' </summary>
  Private DepartmentArticleColumns() As String = {"Cod_Depto_Venta",
"Descripcion_Abreviada",
"Descripcion_Ticket",
"Descripcion_Display",
"Descripcion_Graf_Lin_1",
"Descripcion_Graf_Lin_2",
"Descripcion_Graf_Lin_3",
"Color_Fondo",
"Color_Letra",
"Codigo_IVA_Venta",
"Descripcion_Cocina",
"Impresora_Aux",
"Es_Descripcion_Libre",
"Es_Confirmacion_Precio",
"Es_Peso",
"Es_No_Imprimir_Ticket_Si_Cero",
"Precio_Modificable",
"Codigo_Perfil_Comentario",
"ActivarComentAuto",
"Producto_Servicio",
"Descripcion_Proporcion_1",
"Descripcion_Proporcion_2",
"Descripcion_Proporcion_3",
"Descripcion_Proporcion_4",
"Descripcion_Proporcion_5",
"Descripcion_Proporcion_6",
"Descripcion_Proporcion_7",
"Descripcion_Proporcion_8",
"Descripcion_Proporcion_9",
"Es_Activar_Proporcion_2",
"Es_Activar_Proporcion_3",
"Es_Activar_Proporcion_4",
"Es_Activar_Proporcion_5",
"Es_Activar_Proporcion_6",
"Es_Activar_Proporcion_7",
"Es_Activar_Proporcion_8",
"Es_Activar_Proporcion_9",
"Es_Combinable",
"Es_Activar_Siempre_Combinado",
"Obligatoriedad_Combinado",
"Tipo_Asociacion_Combinado",
"Codigo_Depto_Asoc_Combinado",
"Codigo_Maxipantalla_Asoc_Combinado"}
  ''' <summary>
  ''' Forty-three fixed Spanish captions for the forty-three names in DepartmentArticleColumns. They
  ''' follow neither the selected language nor the short tax name, so "IVA Venta" is literal text.
  ''' The absg block of BuildArticleColumns copies this array as it stands.
  ''' </summary>
  Private DepartmentArticleCaptions() As String = {"Departamento",
"Descripción Abreviada",
"Descripción Ticket",
"Descripción Display",
"Desc. Gráfica Lin.1",
"Desc. Gráfica Lin.2",
"Desc. Gráfica Lin.3",
"Color de Fondo",
"Color de Letra",
"IVA Venta",
"Descripción Cocina",
"Impresora Auxiliar",
"Art. Descripción Libre",
"Art. Confirmación de Precio",
"Art. Peso",
"No Imp. en Ticket si valor 0",
"Precio Modificable",
"Perfil Comentario",
"Activar Comentario Auto",
"Producto o Servicio",
"Descripción Proporción 1",
"Descripción Proporción 2",
"Descripción Proporción 3",
"Descripción Proporción 4",
"Descripción Proporción 5",
"Descripción Proporción 6",
"Descripción Proporción 7",
"Descripción Proporción 8",
"Descripción Proporción 9",
"Activar Proporción 2",
"Activar Proporción 3",
"Activar Proporción 4",
"Activar Proporción 5",
"Activar Proporción 6",
"Activar Proporción 7",
"Activar Proporción 8",
"Activar Proporción 9",
"Art. Combinable",
"Activar Siempre Combinado",
"Obligatoriedad Combinado",
"Asociación Combinado",
"Departamento Asociado Combinado",
"Maxipantalla Asociada Combinado"}
  ''' <summary>
  ''' Not ReadOnly because BuildArticleColumns grows this array in place when loyalty is enabled.
  ''' </summary>
  Private ArticleEditColumns() As String = {"CodFamilia",
"CodSubfamilia",
"Es_Inventariable",
"Es_Articulo_Vendible_TPV",
"Cod_IVA_Compra",
"Proveedor_Por_Defecto",
"Tipo_Envase_Unidad",
"Emitir_Etiqueta",
"Cambiar_PVP_Entrar_AlbaC",
"Por_Increm_Precio_1",
"Por_Increm_Precio_2",
"Por_Increm_Precio_3",
"Por_Increm_Precio_4",
"Por_Increm_Precio_5",
"Tipo_Redondeo",
"Multiplo_Redondeo",
"No_Dto_Compra_Calculo_Coste",
"Cambiar_Precio_Si_Result_Mayor_Actual",
"Cod_Depto_Venta",
"Descripcion_Abreviada",
"Descripcion_Ticket",
"Descripcion_Display",
"Descripcion_Graf_Lin_1",
"Descripcion_Graf_Lin_2",
"Descripcion_Graf_Lin_3",
"Color_Fondo",
"Color_Letra",
"Codigo_IVA_Venta",
"Es_Vendible",
"Es_Descripcion_Libre",
"Es_Confirmacion_Precio",
"Es_Peso",
"Es_Comisionable",
"Es_No_Imprimir_Ticket_Si_Cero",
"Precio_Modificable",
"Producto_Servicio",
"Por_Comision1",
"Por_Comision2",
"Por_Comision3",
"Por_Comision4",
"Por_Comision5",
"Bloqueo_Compras",
"Motivo_Bloqueo_Compras",
"Activar_Coste_Manual_En_Ventas",
"Coste_Manual",
"Descrip_Etiqueta_1",
"Descrip_Etiqueta_2",
"Descrip_Etiqueta_3",
"Descrip_Etiqueta_4",
"Descrip_Etiqueta_5",
"Descrip_Etiqueta_6",
"Articulo_Inactivo",
"Articulo_Web",
"ArticuloDestacable_Web",
"Dto1",
"Dto2",
"Dto3",
"Dto4",
"Dto5",
"Anyadir_Incremento_IVA",
"Control_Precios_Albaranes",
"Cuenta_PGC_Compras",
"Cuenta_PGC_Ventas",
"Sumar_Restar_AlFinal",
"Libre1"}

  ''' <summary>
  ''' Sixty-five captions matching the sixty-five names. The weight caption is Traduc(8400).
  ''' </summary>
  Private ArticleEditCaptions() As String = {Traduc(8354),
Traduc(8359),
Traduc(2764),
Traduc(8367),
String.Format(Traduc(8368), AppState.GeneralParams.Nombre_Impuesto_Corto),
Traduc(8369),
Traduc(8370),
Traduc(8372),
Traduc(8375),
Traduc(8377),
Traduc(8378),
Traduc(8381),
Traduc(8382),
Traduc(8384),
Traduc(8385),
Traduc(8386),
Traduc(8387),
Traduc(8388),
Traduc(5873),
Traduc(5874),
Traduc(8389),
Traduc(8390),
Traduc(8391),
Traduc(8392),
Traduc(8393),
Traduc(8394),
Traduc(8395),
String.Format(Traduc(8396), AppState.GeneralParams.Nombre_Impuesto_Corto),
Traduc(8397),
Traduc(8398),
Traduc(8399),
Traduc(8400),
Traduc(8401),
Traduc(8402),
Traduc(8403),
Traduc(8543),
Traduc(8404),
Traduc(8405),
Traduc(8406),
Traduc(8408),
Traduc(8409),
Traduc(8410),
Traduc(8411),
Traduc(8414),
Traduc(8415),
$"{Traduc(15822)}{" 1"}",
$"{Traduc(15822)}{" 2"}",
$"{Traduc(15822)}{" 3"}",
$"{Traduc(15822)}{" 4"}",
$"{Traduc(15822)}{" 5"}",
$"{Traduc(15822)}{" 6"}",
Traduc(14882),
Traduc(15820),
Traduc(16330),
$"{"% Descuento 1"}",
$"{"% Descuento 2"}",
$"{"% Descuento 3"}",
$"{"% Descuento 4"}",
$"{"% Descuento 5"}",
$"{"Añadir los Incrementos del % IVA Venta"}",
$"{"Parar Actualización para Verificar"}",
$"{"Cuenta Contable Compras"}",
$"{"Cuenta Contable Ventas"}",
$"{"Sumar o Restar al Final del Proceso"}",
$"{"No Parar Actualiz. si Coste no Varía"}"}
  ''' <summary>
  ''' Appended after the edit list when abnz is enabled.
  ''' </summary>
  Private ReadOnly HospitalityColumns() As String = {"Descripcion_Cocina",
"Impresora_Aux",
"Es_Articulo_Dos_Por_Uno",
"Es_No_Avisar_Si_Precio_O_Uds_Cero",
"Es_Avisar_Modific_Precio_Peso",
"Es_Combinable",
"Es_Activar_Siempre_Combinado",
"Obligatoriedad_Combinado",
"Tipo_Asociacion_Combinado",
"Codigo_Depto_Asoc_Combinado",
"Codigo_Maxipantalla_Asoc_Combinado",
"Es_PlatoDeMenu",
"CodigoAsocMenu",
"CodigoAsocFastFood",
"Descripcion_Combinado",
"Codigo_Perfil_Comentario",
"ActivarComentAuto",
"Descripcion_Proporcion_1",
"Descripcion_Proporcion_2",
"Descripcion_Proporcion_3",
"Descripcion_Proporcion_4",
"Descripcion_Proporcion_5",
"Descripcion_Proporcion_6",
"Descripcion_Proporcion_7",
"Descripcion_Proporcion_8",
"Descripcion_Proporcion_9",
"Es_Activar_Proporcion_2",
"Es_Activar_Proporcion_3",
"Es_Activar_Proporcion_4",
"Es_Activar_Proporcion_5",
"Es_Activar_Proporcion_6",
"Es_Activar_Proporcion_7",
"Es_Activar_Proporcion_8",
"Es_Activar_Proporcion_9",
"Cantidad_Descontar_Proporcion_2",
"Cantidad_Descontar_Proporcion_3",
"Cantidad_Descontar_Proporcion_4",
"Cantidad_Descontar_Proporcion_5",
"Cantidad_Descontar_Proporcion_6",
"Cantidad_Descontar_Proporcion_7",
"Cantidad_Descontar_Proporcion_8",
"Cantidad_Descontar_Proporcion_9",
"PLU_Descontar_Proporcion_2",
"PLU_Descontar_Proporcion_3",
"PLU_Descontar_Proporcion_4",
"PLU_Descontar_Proporcion_5",
"PLU_Descontar_Proporcion_6",
"PLU_Descontar_Proporcion_7",
"PLU_Descontar_Proporcion_8",
"PLU_Descontar_Proporcion_9",
"CodigoAsocSugerencias",
"CodigoAsocPack",
"CodigoAsocPerfilSuplementos",
"AplicarDtosDelArticuloEn_Proporciones",
"AplicarDtosDelArticuloEn_Combinados",
"PerfilComentarios_Jalsavelnda",
"PerfilSuplementos_Jalsavelnda",
"PerfilComentarios_SyleNex",
"ForzarComentarioLibre_SyleNex",
"NO_VenderComoInvitacion"}
  ''' <summary>
  ''' The last seven captions are fixed Spanish text.
  ''' </summary>
  Private ReadOnly HospitalityCaptions() As String = {Traduc(8420),
Traduc(8421),
Traduc(8422),
Traduc(8430),
Traduc(8431),
Traduc(8432),
Traduc(8433),
Traduc(8435),
Traduc(8436),
Traduc(8437),
Traduc(8438),
Traduc(8439),
Traduc(8440),
Traduc(8441),
Traduc(8442),
Traduc(8443),
Traduc(8444),
Traduc(8445),
Traduc(8446),
Traduc(8447),
Traduc(8448),
Traduc(8449),
Traduc(8450),
Traduc(8451),
Traduc(8452),
Traduc(8453),
Traduc(8454),
Traduc(8455),
Traduc(8457),
Traduc(8461),
Traduc(8464),
Traduc(8465),
Traduc(8466),
Traduc(8467),
Traduc(8468),
Traduc(8469),
Traduc(8470),
Traduc(8471),
Traduc(8472),
Traduc(8473),
Traduc(8474),
Traduc(8475),
Traduc(8476),
Traduc(8477),
Traduc(8478),
Traduc(8479),
Traduc(8480),
Traduc(8481),
Traduc(8482),
Traduc(8483),
Traduc(15222),
Traduc(15223),
Traduc(15441),
$"{"Aplicar Dtos del artículo en Proporciones"}",
$"{"Aplicar Dtos del Artículo en Combinados"}",
$"{"Perfil Comentarios Servicios Web"}",
$"{"Perfil Suplementos Servicios Web"}",
$"{"Perfil Comentarios Cuestomer & Food"}",
$"{"Forzar Comentario Libre Customer & Food"}",
$"{"No permitir vender como invitación"}"}
  ''' <summary>
  ''' Appended after the hospitality block when abnk is enabled.
  ''' </summary>
  Private ReadOnly OfferColumns() As String = {"SDO_Por_Cada_Unidad",
"SDO_Aplicar_x_Unidades",
"SDO_Tipo_Aplicar",
"SDO_Plu_Aplicar",
"SDO_Depar_Aplicar",
"SDO_Tipo_Precio_Aplicar",
"SDO_Desc_Texto_Oferta"}
  ''' <summary>
  ''' Seven captions, 8484 to 8490 in order. PriceEditOfferCaptions holds the same seven numbers.
  ''' </summary>
  Private ReadOnly OfferCaptions() As String = {Traduc(8484),
Traduc(8485),
Traduc(8486),
Traduc(8487),
Traduc(8488),
Traduc(8489),
Traduc(8490)}
  ''' <summary>
  ''' A single name, appended after the hospitality block when abnl is enabled.
  ''' </summary>
  Private ReadOnly MinorsColumns() As String = {"Articulo_Apto_Menores"}
  ''' <summary>
  ''' One caption for the one name. The abnl branch sizes names from MinorsColumns.Length and
  ''' captions from MinorsCaptions.Length separately, so the two arrays must change together to stay
  ''' aligned.
  ''' </summary>
  Private ReadOnly MinorsCaptions() As String = {Traduc(8491)}
  ''' <summary>
  ''' Two captions. The first uses 15820, the same number that labels Articulo_Web in
  ''' ArticleEditCaptions, BeautyCaptions and FashionCaptions.
  ''' </summary>
  Private ReadOnly WebCaptions() As String = {Traduc(15820),
Traduc(15821)}
  ''' <summary>
  ''' The traceability profile comes first, then the brand fields, then the serial-number flag.
  ''' </summary>
  Private ReadOnly TraceSerialColumns() As String = {"Perfil_Trazabilidad",
"Codigo_Marca",
"Codigo_TipoArticulo",
"Bloqueo_Ventas",
"Motivo_Bloqueo_Ventas",
"Es_Articulo_Vendible_Gestion",
"PuntoVerde_Por_Importe_Porcentaje",
"PuntoVerde_Importe",
"PuntoVerde_Porcentaje",
"PuntoVerde_IncluirEnElPrecio",
"Articulo_Con_Num_Serie"}
  ''' <summary>
  ''' Eleven captions: 8497 for the traceability profile, then the nine captions of BrandCaptions,
  ''' then 8512 for the serial-number flag. AppendColumns adds this list only when serial numbers
  ''' and traceability are both enabled.
  ''' </summary>
  Private ReadOnly TraceSerialCaptions() As String = {Traduc(8497),
Traduc(8499),
Traduc(8501),
Traduc(8502),
Traduc(8503),
Traduc(8505),
Traduc(8508),
Traduc(8509),
Traduc(8510),
Traduc(8511),
Traduc(8512)}
  ''' <summary>
  ''' Same nine names as SerialBrandColumns. TraceBrandColumns adds the traceability profile in
  ''' front.
  ''' </summary>
  Private ReadOnly BrandColumns() As String = {"Codigo_Marca",
"Codigo_TipoArticulo",
"Bloqueo_Ventas",
"Motivo_Bloqueo_Ventas",
"Es_Articulo_Vendible_Gestion",
"PuntoVerde_Por_Importe_Porcentaje",
"PuntoVerde_Importe",
"PuntoVerde_Porcentaje",
"PuntoVerde_IncluirEnElPrecio"}
  ''' <summary>
  ''' Nine captions, identical to SerialBrandCaptions and to the last nine of TraceBrandCaptions.
  ''' This pair is appended when neither serial numbers nor traceability is enabled.
  ''' </summary>
  Private ReadOnly BrandCaptions() As String = {Traduc(8499),
Traduc(8501),
Traduc(8502),
Traduc(8503),
Traduc(8505),
Traduc(8508),
Traduc(8509),
Traduc(8510),
Traduc(8511)}
  ''' <summary>
  ''' Appended when serial numbers are on and traceability is off. It has no Articulo_Con_Num_Serie
  ''' entry, so that name reaches the result only through TraceSerialColumns, when both flags are
  ''' on.
  ''' </summary>
  Private ReadOnly SerialBrandColumns() As String = {"Codigo_Marca",
"Codigo_TipoArticulo",
"Bloqueo_Ventas",
"Motivo_Bloqueo_Ventas",
"Es_Articulo_Vendible_Gestion",
"PuntoVerde_Por_Importe_Porcentaje",
"PuntoVerde_Importe",
"PuntoVerde_Porcentaje",
"PuntoVerde_IncluirEnElPrecio"}
  ''' <summary>
  ''' Nine captions matching SerialBrandColumns position by position, the same numbers as
  ''' BrandCaptions.
  ''' </summary>
  Private ReadOnly SerialBrandCaptions() As String = {Traduc(8499),
Traduc(8501),
Traduc(8502),
Traduc(8503),
Traduc(8505),
Traduc(8508),
Traduc(8509),
Traduc(8510),
Traduc(8511)}
  ''' <summary>
  ''' Appended when traceability is on and serial numbers are off: Perfil_Trazabilidad followed by
  ''' the nine brand names, ten entries in all.
  ''' </summary>
  Private ReadOnly TraceBrandColumns() As String = {"Perfil_Trazabilidad",
"Codigo_Marca",
"Codigo_TipoArticulo",
"Bloqueo_Ventas",
"Motivo_Bloqueo_Ventas",
"Es_Articulo_Vendible_Gestion",
"PuntoVerde_Por_Importe_Porcentaje",
"PuntoVerde_Importe",
"PuntoVerde_Porcentaje",
"PuntoVerde_IncluirEnElPrecio"}
  ''' <summary>
  ''' Ten captions. The profile caption is 8497, as in TraceSerialCaptions, and the nine brand
  ''' captions follow.
  ''' </summary>
  Private ReadOnly TraceBrandCaptions() As String = {Traduc(8497),
Traduc(8499),
Traduc(8501),
Traduc(8502),
Traduc(8503),
Traduc(8505),
Traduc(8508),
Traduc(8509),
Traduc(8510),
Traduc(8511)}
  ''' <summary>
  ''' Used by the aboe block in BuildArticleColumns together with the retail prices.
  ''' </summary>
  Private ReadOnly BeautyColumns() As String = {"CodFamilia",
"CodSubfamilia",
"Es_Inventariable",
"Es_Articulo_Vendible_TPV",
"Cod_IVA_Compra",
"Proveedor_Por_Defecto",
"Tipo_Envase_Unidad",
"Emitir_Etiqueta",
"Cambiar_PVP_Entrar_AlbaC",
"Por_Increm_Precio_1",
"Por_Increm_Precio_2",
"Por_Increm_Precio_3",
"Por_Increm_Precio_4",
"Por_Increm_Precio_5",
"Tipo_Redondeo",
"Multiplo_Redondeo",
"No_Dto_Compra_Calculo_Coste",
"Cambiar_Precio_Si_Result_Mayor_Actual",
"Cod_Depto_Venta",
"Descripcion_Abreviada",
"Descripcion_Ticket",
"Descripcion_Display",
"Descripcion_Graf_Lin_1",
"Descripcion_Graf_Lin_2",
"Descripcion_Graf_Lin_3",
"Color_Fondo",
"Color_Letra",
"Codigo_IVA_Venta",
"Es_Vendible",
"Es_Descripcion_Libre",
"Es_Confirmacion_Precio",
"Es_Comisionable",
"Es_No_Imprimir_Ticket_Si_Cero",
"Precio_Modificable",
"Producto_Servicio",
"CodigoAsocTratamiento",
"CodigoAsocBono",
"Por_Comision1",
"Por_Comision2",
"Por_Comision3",
"Por_Comision4",
"Por_Comision5",
"Bloqueo_Compras",
"Motivo_Bloqueo_Compras",
"Activar_Coste_Manual_En_Ventas",
"Coste_Manual",
"Codigo_Marca",
"Codigo_TipoArticulo",
"Bloqueo_Ventas",
"Motivo_Bloqueo_Ventas",
"Es_Articulo_Vendible_Gestion",
"Articulo_Inactivo",
"Articulo_Web",
"ArticuloDestacable_Web",
"Dto1",
"Dto2",
"Dto3",
"Dto4",
"Dto5",
"Anyadir_Incremento_IVA",
"Control_Precios_Albaranes",
"Cuenta_PGC_Compras",
"Cuenta_PGC_Ventas",
"Sumar_Restar_AlFinal",
"Libre1"}
  ''' <summary>
  ''' The last eleven captions are fixed Spanish text.
  ''' </summary>
  Private ReadOnly BeautyCaptions() As String = {Traduc(4292),
Traduc(8540),
Traduc(8541),
Traduc(8367),
String.Format(Traduc(8368), AppState.GeneralParams.Nombre_Impuesto_Corto),
Traduc(8369),
Traduc(8370),
Traduc(8372),
Traduc(8375),
Traduc(8377),
Traduc(8378),
Traduc(8381),
Traduc(8382),
Traduc(8384),
Traduc(8385),
Traduc(8386),
Traduc(8387),
Traduc(8388),
Traduc(5873),
Traduc(5874),
Traduc(8389),
Traduc(8390),
Traduc(8391),
Traduc(8392),
Traduc(8393),
Traduc(8394),
Traduc(8395),
String.Format(Traduc(8396), AppState.GeneralParams.Nombre_Impuesto_Corto),
Traduc(8397),
Traduc(8398),
Traduc(8399),
Traduc(8401),
Traduc(8402),
Traduc(8403),
Traduc(8543),
Traduc(8544),
Traduc(8545),
Traduc(8404),
Traduc(8405),
Traduc(8406),
Traduc(8408),
Traduc(8409),
Traduc(8410),
Traduc(8411),
Traduc(8414),
Traduc(8415),
Traduc(8499),
Traduc(8501),
Traduc(8502),
Traduc(8503),
Traduc(8505),
Traduc(14882),
Traduc(15820),
Traduc(16330),
$"{"% Descuento 1"}",
$"{"% Descuento 2"}",
$"{"% Descuento 3"}",
$"{"% Descuento 4"}",
$"{"% Descuento 5"}",
$"{"Añadir los Incrementos del % IVA Venta"}",
$"{"Parar Actualización para Verificar"}",
$"{"Cuenta Contable Compras"}",
$"{"Cuenta Contable Ventas"}",
$"{"Sumar o Restar al Final del Proceso"}",
$"{"No Parar Acturalz. si Coste no Varía"}"}
  ''' <summary>
  ''' Used by the package block together with FashionPriceColumns. The sale discounts and season
  ''' fields sit between the brand fields and the inactive flag.
  ''' </summary>
  Private ReadOnly FashionColumns() As String = {"CodFamilia",
"CodSubfamilia",
"Es_Inventariable",
"Es_Articulo_Vendible_TPV",
"Cod_IVA_Compra",
"Proveedor_Por_Defecto",
"Emitir_Etiqueta",
"Descrip_Etiqueta_1",
"Descrip_Etiqueta_2",
"Descrip_Etiqueta_3",
"Descrip_Etiqueta_4",
"Descrip_Etiqueta_5",
"Descrip_Etiqueta_6",
"Cambiar_PVP_Entrar_AlbaC",
"Por_Increm_Precio_1",
"Por_Increm_Precio_2",
"Por_Increm_Precio_3",
"Por_Increm_Precio_4",
"Por_Increm_Precio_5",
"Tipo_Redondeo",
"Multiplo_Redondeo",
"No_Dto_Compra_Calculo_Coste",
"Cambiar_Precio_Si_Result_Mayor_Actual",
"Cod_Depto_Venta",
"Descripcion_Abreviada",
"Descripcion_Ticket",
"Descripcion_Display",
"Descripcion_Graf_Lin_1",
"Descripcion_Graf_Lin_2",
"Descripcion_Graf_Lin_3",
"Color_Fondo",
"Color_Letra",
"Codigo_IVA_Venta",
"Es_Vendible",
"Es_Peso",
"Es_Descripcion_Libre",
"Es_Confirmacion_Precio",
"Es_Comisionable",
"Es_No_Imprimir_Ticket_Si_Cero",
"Precio_Modificable",
"Producto_Servicio",
"Por_Comision1",
"Por_Comision2",
"Por_Comision3",
"Por_Comision4",
"Por_Comision5",
"Bloqueo_Compras",
"Motivo_Bloqueo_Compras",
"Activar_Coste_Manual_En_Ventas",
"Coste_Manual",
"Codigo_Marca",
"Codigo_TipoArticulo",
"Bloqueo_Ventas",
"Motivo_Bloqueo_Ventas",
"Es_Articulo_Vendible_Gestion",
"Dto_Rebajas_1",
"Dto_Rebajas_2",
"Dto_Rebajas_3",
"Temporada",
"Articulo_ConRebajas",
"Articulo_Inactivo",
"Articulo_Web",
"ArticuloDestacable_Web",
"Dto1",
"Dto2",
"Dto3",
"Dto4",
"Dto5",
"AplicarDtosDelArticuloEn_TyC",
"Anyadir_Incremento_IVA",
"Control_Precios_Albaranes",
"Cuenta_PGC_Compras",
"Cuenta_PGC_Ventas",
"Sumar_Restar_AlFinal",
"Libre1"}
  ''' <summary>
  ''' Seventy-five captions for the seventy-five names. Es_Peso comes right after Es_Vendible in
  ''' this list, so Traduc(8400) sits there too; in ArticleEditCaptions it follows the
  ''' price-confirmation caption instead. The six label captions use 8571 to 8576, not the
  ''' Traduc(15822) forms of the edit list. The last twelve captions are fixed Spanish text.
  ''' </summary>
  Private ReadOnly FashionCaptions() As String = {Traduc(4292),
Traduc(8540),
Traduc(8541),
Traduc(8367),
String.Format(Traduc(8368), AppState.GeneralParams.Nombre_Impuesto_Corto),
Traduc(8369),
Traduc(8372),
Traduc(8571),
Traduc(8572),
Traduc(8573),
Traduc(8574),
Traduc(8575),
Traduc(8576),
Traduc(8375),
Traduc(8377),
Traduc(8378),
Traduc(8381),
Traduc(8382),
Traduc(8384),
Traduc(8385),
Traduc(8386),
Traduc(8387),
Traduc(8388),
Traduc(5873),
Traduc(5874),
Traduc(8389),
Traduc(8390),
Traduc(8391),
Traduc(8392),
Traduc(8393),
Traduc(8394),
Traduc(8395),
String.Format(Traduc(8396), AppState.GeneralParams.Nombre_Impuesto_Corto),
Traduc(8397),
Traduc(8400),
Traduc(8398),
Traduc(8399),
Traduc(8401),
Traduc(8402),
Traduc(8403),
Traduc(8543),
Traduc(8404),
Traduc(8405),
Traduc(8406),
Traduc(8408),
Traduc(8409),
Traduc(8410),
Traduc(8411),
Traduc(8414),
Traduc(8415),
Traduc(8499),
Traduc(8501),
Traduc(8502),
Traduc(8503),
Traduc(8505),
Traduc(8577),
Traduc(8578),
Traduc(8579),
Traduc(8580),
Traduc(8581),
Traduc(14882),
Traduc(15820),
Traduc(16330),
$"{"% Descuento 1"}",
$"{"% Descuento 2"}",
$"{"% Descuento 3"}",
$"{"% Descuento 4"}",
$"{"% Descuento 5"}",
$"{"Aplicar Dtos del Artículo por Talla y Color"}",
$"{"Añadir los Incrementos del % IVA Venta"}",
$"{"Parar Actualización para Verificar"}",
$"{"Cuenta Contable Compras"}",
$"{"Cuenta Contable Ventas"}",
$"{"Sumar o Restar al Final del Proceso"}",
$"{"No Parar Actualiz. si Coste no Varía"}"}
  ''' <summary>
  ''' Retail prices 1 to 5, used for the beauty package.
  ''' </summary>
  Private ReadOnly RetailPriceColumns() As String = {"PVP1",
"PVP2",
"PVP3",
"PVP4",
"PVP5"}

  ''' <summary>
  ''' Five captions for PVP1 to PVP5: 3914 for the first and 8582 to 8585 for the rest. Every other
  ''' price caption list in this class opens with these same five.
  ''' </summary>
  Private ReadOnly RetailPriceCaptions() As String = {Traduc(3914),
Traduc(8582),
Traduc(8583),
Traduc(8584),
Traduc(8585)}
  ''' <summary>
  ''' The five retail prices plus three sale prices.
  ''' </summary>
  Private ReadOnly FashionPriceColumns() As String = {"PVP1",
"PVP2",
"PVP3",
"PVP4",
"PVP5",
"Precio_Rebajas_1",
"Precio_Rebajas_2",
"Precio_Rebajas_3"}
  ''' <summary>
  ''' Eight captions. The three sale prices take 8587 to 8589. The package block of
  ''' BuildArticleColumns copies this array into the price captions.
  ''' </summary>
  Private ReadOnly FashionPriceCaptions() As String = {Traduc(3914),
Traduc(8582),
Traduc(8583),
Traduc(8584),
Traduc(8585),
Traduc(8587),
Traduc(8588),
Traduc(8589)}

  ''' <summary>
  ''' Five prices, then proportions 2 to 9 for each price level (5 × 8 = 40), then five base and
  ''' five auxiliary combined prices. That gives 5 + 40 + 10 = 55 names.
  ''' </summary>
  Private ReadOnly DepartmentPriceColumns() As String = {"PVP1",
"PVP2",
"PVP3",
"PVP4",
"PVP5",
"PVP1_Proporcion_2",
"PVP1_Proporcion_3",
"PVP1_Proporcion_4",
"PVP1_Proporcion_5",
"PVP1_Proporcion_6",
"PVP1_Proporcion_7",
"PVP1_Proporcion_8",
"PVP1_Proporcion_9",
"PVP2_Proporcion_2",
"PVP2_Proporcion_3",
"PVP2_Proporcion_4",
"PVP2_Proporcion_5",
"PVP2_Proporcion_6",
"PVP2_Proporcion_7",
"PVP2_Proporcion_8",
"PVP2_Proporcion_9",
"PVP3_Proporcion_2",
"PVP3_Proporcion_3",
"PVP3_Proporcion_4",
"PVP3_Proporcion_5",
"PVP3_Proporcion_6",
"PVP3_Proporcion_7",
"PVP3_Proporcion_8",
"PVP3_Proporcion_9",
"PVP4_Proporcion_2",
"PVP4_Proporcion_3",
"PVP4_Proporcion_4",
"PVP4_Proporcion_5",
"PVP4_Proporcion_6",
"PVP4_Proporcion_7",
"PVP4_Proporcion_8",
"PVP4_Proporcion_9",
"PVP5_Proporcion_2",
"PVP5_Proporcion_3",
"PVP5_Proporcion_4",
"PVP5_Proporcion_5",
"PVP5_Proporcion_6",
"PVP5_Proporcion_7",
"PVP5_Proporcion_8",
"PVP5_Proporcion_9",
"Precio_Base_Combinado_1",
"Precio_Base_Combinado_2",
"Precio_Base_Combinado_3",
"Precio_Base_Combinado_4",
"Precio_Base_Combinado_5",
"Precio_Aux_Combinado_1",
"Precio_Aux_Combinado_2",
"Precio_Aux_Combinado_3",
"Precio_Aux_Combinado_4",
"Precio_Aux_Combinado_5"}
  ''' <summary>
  ''' Fifty-five captions in the same order as DepartmentPriceColumns. The numbers rise but skip
  ''' 8612, 8622 and 8638, so a caption cannot be found by adding its position to a base number.
  ''' </summary>
  Private ReadOnly DepartmentPriceCaptions() As String = {Traduc(3914),
Traduc(8582),
Traduc(8583),
Traduc(8584),
Traduc(8585),
Traduc(8592),
Traduc(8593),
Traduc(8594),
Traduc(8595),
Traduc(8596),
Traduc(8597),
Traduc(8598),
Traduc(8599),
Traduc(8600),
Traduc(8601),
Traduc(8602),
Traduc(8603),
Traduc(8604),
Traduc(8605),
Traduc(8606),
Traduc(8607),
Traduc(8608),
Traduc(8609),
Traduc(8610),
Traduc(8611),
Traduc(8613),
Traduc(8614),
Traduc(8615),
Traduc(8616),
Traduc(8617),
Traduc(8618),
Traduc(8619),
Traduc(8620),
Traduc(8621),
Traduc(8623),
Traduc(8624),
Traduc(8625),
Traduc(8626),
Traduc(8627),
Traduc(8628),
Traduc(8629),
Traduc(8630),
Traduc(8631),
Traduc(8632),
Traduc(8633),
Traduc(8634),
Traduc(8635),
Traduc(8636),
Traduc(8637),
Traduc(8639),
Traduc(8640),
Traduc(8641),
Traduc(8642),
Traduc(8643),
Traduc(8644)}

  ''' <summary>
  ''' Same 55 names as DepartmentPriceColumns. Used by the abnz block in BuildArticleColumns.
  ''' </summary>
  Private ReadOnly HospitalityPriceColumns() As String = {"PVP1",
"PVP2",
"PVP3",
"PVP4",
"PVP5",
"PVP1_Proporcion_2",
"PVP1_Proporcion_3",
"PVP1_Proporcion_4",
"PVP1_Proporcion_5",
"PVP1_Proporcion_6",
"PVP1_Proporcion_7",
"PVP1_Proporcion_8",
"PVP1_Proporcion_9",
"PVP2_Proporcion_2",
"PVP2_Proporcion_3",
"PVP2_Proporcion_4",
"PVP2_Proporcion_5",
"PVP2_Proporcion_6",
"PVP2_Proporcion_7",
"PVP2_Proporcion_8",
"PVP2_Proporcion_9",
"PVP3_Proporcion_2",
"PVP3_Proporcion_3",
"PVP3_Proporcion_4",
"PVP3_Proporcion_5",
"PVP3_Proporcion_6",
"PVP3_Proporcion_7",
"PVP3_Proporcion_8",
"PVP3_Proporcion_9",
"PVP4_Proporcion_2",
"PVP4_Proporcion_3",
"PVP4_Proporcion_4",
"PVP4_Proporcion_5",
"PVP4_Proporcion_6",
"PVP4_Proporcion_7",
"PVP4_Proporcion_8",
"PVP4_Proporcion_9",
"PVP5_Proporcion_2",
"PVP5_Proporcion_3",
"PVP5_Proporcion_4",
"PVP5_Proporcion_5",
"PVP5_Proporcion_6",
"PVP5_Proporcion_7",
"PVP5_Proporcion_8",
"PVP5_Proporcion_9",
"Precio_Base_Combinado_1",
"Precio_Base_Combinado_2",
"Precio_Base_Combinado_3",
"Precio_Base_Combinado_4",
"Precio_Base_Combinado_5",
"Precio_Aux_Combinado_1",
"Precio_Aux_Combinado_2",
"Precio_Aux_Combinado_3",
"Precio_Aux_Combinado_4",
"Precio_Aux_Combinado_5"}

  ''' <summary>
  ''' The same fifty-five numbers as DepartmentPriceCaptions, in the same order. The abnz block of
  ''' BuildArticleColumns copies this array into the price captions.
  ''' </summary>
  Private ReadOnly HospitalityPriceCaptions() As String = {Traduc(3914),
Traduc(8582),
Traduc(8583),
Traduc(8584),
Traduc(8585),
Traduc(8592),
Traduc(8593),
Traduc(8594),
Traduc(8595),
Traduc(8596),
Traduc(8597),
Traduc(8598),
Traduc(8599),
Traduc(8600),
Traduc(8601),
Traduc(8602),
Traduc(8603),
Traduc(8604),
Traduc(8605),
Traduc(8606),
Traduc(8607),
Traduc(8608),
Traduc(8609),
Traduc(8610),
Traduc(8611),
Traduc(8613),
Traduc(8614),
Traduc(8615),
Traduc(8616),
Traduc(8617),
Traduc(8618),
Traduc(8619),
Traduc(8620),
Traduc(8621),
Traduc(8623),
Traduc(8624),
Traduc(8625),
Traduc(8626),
Traduc(8627),
Traduc(8628),
Traduc(8629),
Traduc(8630),
Traduc(8631),
Traduc(8632),
Traduc(8633),
Traduc(8634),
Traduc(8635),
Traduc(8636),
Traduc(8637),
Traduc(8639),
Traduc(8640),
Traduc(8641),
Traduc(8642),
Traduc(8643),
Traduc(8644)}

  ''' <summary>
  ''' Not ReadOnly because BuildPriceColumns grows it in place. Several names differ from
  ''' ArticleEditColumns (Cod_Iva_Venta, Vendible, Comision1…), so the two lists are not
  ''' interchangeable.
  ''' </summary>
  Private PriceEditColumns() As String = {"Descripcion_Abreviada",
"Descripcion_Ticket",
"Descripcion_Display",
"Descripcion_Graf_Lin_1",
"Descripcion_Graf_Lin_2",
"Descripcion_Graf_Lin_3",
"Color_Fondo",
"Color_Letra",
"Cod_Iva_Venta",
"Vendible",
"Descripcion_Libre",
"Confimacion_Precio",
"Es_Peso",
"Comisionable",
"No_Imprimir_Ticket_Si_Valor_Cero",
"Precio_Modificable",
"Comision1",
"Comision2",
"Comision3",
"Comision4",
"Comision5",
"Activar_Coste_Manual_En_Ventas",
"Coste_Manual",
"Dto1",
"Dto2",
"Dto3",
"Dto4",
"Dto5"}

  ''' <summary>
  ''' The thirteenth caption, Traduc(8400), matches "Es_Peso". The aboe block removes both by value.
  ''' </summary>
  Private PriceEditCaptions() As String = {Traduc(5874),
Traduc(8389),
Traduc(8390),
Traduc(8391),
Traduc(8392),
Traduc(8393),
Traduc(8394),
Traduc(8395),
String.Format(Traduc(8396), AppState.GeneralParams.Nombre_Impuesto_Corto),
Traduc(8397),
Traduc(8398),
Traduc(8399),
Traduc(8400),
Traduc(8401),
Traduc(8402),
Traduc(8403),
Traduc(8404),
Traduc(8405),
Traduc(8406),
Traduc(8408),
Traduc(8409),
Traduc(8414),
Traduc(8415),
$"{"% Descuento 1"}",
$"{"% Descuento 2"}",
$"{"% Descuento 3"}",
$"{"% Descuento 4"}",
$"{"% Descuento 5"}"}

  ''' <summary>
  ''' Appended after PriceEditColumns by the abnz and abod blocks.
  ''' </summary>
  Private ReadOnly PriceEditHospitalityColumns() As String = {"Descripcion_Cocina",
"Impresoras_Aux",
"Articulo_Dos_Por_Uno",
"No_Avisar_Si_Precio_O_Unid_Cero",
"Avisar_Modif_Precio_Peso",
"Combinable",
"Activar_Siempre_Combinado",
"Obligatoriedad_Combinado",
"Tipo_Asociacion_Combinado",
"Depto_Asoc_Combinado",
"Maxipantalla_Asoc_Combinado",
"Descripcion_Combinado",
"Cod_Perfil_Comentario",
"Activar_Coment_Auto",
"Descripcion_Proporcion_1",
"Descripcion_Proporcion_2",
"Descripcion_Proporcion_3",
"Descripcion_Proporcion_4",
"Descripcion_Proporcion_5",
"Descripcion_Proporcion_6",
"Descripcion_Proporcion_7",
"Descripcion_Proporcion_8",
"Descripcion_Proporcion_9",
"Activar_Proporcion_2",
"Activar_Proporcion_3",
"Activar_Proporcion_4",
"Activar_Proporcion_5",
"Activar_Proporcion_6",
"Activar_Proporcion_7",
"Activar_Proporcion_8",
"Activar_Proporcion_9",
"Cantidad_Descontar_Proporcion_2",
"Cantidad_Descontar_Proporcion_3",
"Cantidad_Descontar_Proporcion_4",
"Cantidad_Descontar_Proporcion_5",
"Cantidad_Descontar_Proporcion_6",
"Cantidad_Descontar_Proporcion_7",
"Cantidad_Descontar_Proporcion_8",
"Cantidad_Descontar_Proporcion_9",
"PLU_Descontar_Proporcion_2",
"PLU_Descontar_Proporcion_3",
"PLU_Descontar_Proporcion_4",
"PLU_Descontar_Proporcion_5",
"PLU_Descontar_Proporcion_6",
"PLU_Descontar_Proporcion_7",
"PLU_Descontar_Proporcion_8",
"PLU_Descontar_Proporcion_9",
"CodigoAsocSugerencias",
"AplicarDtosDelArticuloEn_Proporciones",
"AplicarDtosDelArticuloEn_Combinados",
"NO_VenderComoInvitacion"}

  ''' <summary>
  ''' The last four captions are fixed Spanish text.
  ''' </summary>
  Private ReadOnly PriceEditHospitalityCaptions() As String = {Traduc(8420),
Traduc(8421),
Traduc(8422),
Traduc(8430),
Traduc(8431),
Traduc(8432),
Traduc(8433),
Traduc(8435),
Traduc(8436),
Traduc(8437),
Traduc(8438),
Traduc(8442),
Traduc(8443),
Traduc(8444),
Traduc(8445),
Traduc(8446),
Traduc(8447),
Traduc(8448),
Traduc(8449),
Traduc(8450),
Traduc(8451),
Traduc(8452),
Traduc(8453),
Traduc(8454),
Traduc(8455),
Traduc(8457),
Traduc(8461),
Traduc(8464),
Traduc(8465),
Traduc(8466),
Traduc(8467),
Traduc(8468),
Traduc(8469),
Traduc(8470),
Traduc(8471),
Traduc(8472),
Traduc(8473),
Traduc(8474),
Traduc(8475),
Traduc(8476),
Traduc(8477),
Traduc(8478),
Traduc(8479),
Traduc(8480),
Traduc(8481),
Traduc(8482),
Traduc(8483),
$"{"Sugerencias Para Radio Comanda"}",
$"{"Aplicar Dtos del Artículo en Proporciones"}",
$"{"Aplicar Dtos del Artículos en Combinados"}",
$"{"No permitir vender como invitación"}"}

  ''' <summary>
  ''' Appended after the hospitality block when abnz and abnk are both enabled.
  ''' </summary>
  Private ReadOnly PriceEditOfferColumns() As String = {"SDO_Por_Cada_Unidad",
"SDO_Aplicar_x_Unidades",
"SDO_Tipo_Aplicar",
"SDO_Plu_Aplicar",
"SDO_Depar_Aplicar",
"SDO_Tipo_Precio_Aplicar",
"SDO_Desc_Texto_Oferta"}

  ''' <summary>
  ''' Seven captions, the same numbers as OfferCaptions. BuildPriceColumns copies them to
  ''' captionCount + hospitalityCaptionCount, right after the hospitality captions.
  ''' </summary>
  Private ReadOnly PriceEditOfferCaptions() As String = {Traduc(8484),
Traduc(8485),
Traduc(8486),
Traduc(8487),
Traduc(8488),
Traduc(8489),
Traduc(8490)}

  ''' <summary>
  ''' Appended after PriceEditColumns by the package block.
  ''' </summary>
  Private ReadOnly PriceEditSaleColumns() As String = {"Dto_Rebajas_1",
"Dto_Rebajas_2",
"Dto_Rebajas_3"}

  ''' <summary>
  ''' Three captions, the same numbers as the Dto_Rebajas captions in FashionCaptions.
  ''' </summary>
  Private ReadOnly PriceEditSaleCaptions() As String = {Traduc(8577),
Traduc(8578),
Traduc(8579)}

  ''' <summary>
  ''' The five retail prices that the aboa and aboe blocks of BuildPriceColumns copy into the price
  ''' names.
  ''' </summary>
  Private ReadOnly PriceEditRetailPriceColumns() As String = {"PVP1",
"PVP2",
"PVP3",
"PVP4",
"PVP5"}

  ''' <summary>
  ''' Captions for those five prices, the same numbers as RetailPriceCaptions.
  ''' </summary>
  Private ReadOnly PriceEditRetailPriceCaptions() As String = {Traduc(3914),
Traduc(8582),
Traduc(8583),
Traduc(8584),
Traduc(8585)}

  ''' <summary>
  ''' Five retail prices and three sale prices, which the package block of BuildPriceColumns copies
  ''' into the price names.
  ''' </summary>
  Private ReadOnly PriceEditFashionPriceColumns() As String = {"PVP1",
"PVP2",
"PVP3",
"PVP4",
"PVP5",
"Precio_Rebajas_1",
"Precio_Rebajas_2",
"Precio_Rebajas_3"}
  ''' <summary>
  ''' Eight captions, the same numbers as FashionPriceCaptions.
  ''' </summary>
  Private ReadOnly PriceEditFashionPriceCaptions() As String = {Traduc(3914),
Traduc(8582),
Traduc(8583),
Traduc(8584),
Traduc(8585),
Traduc(8587),
Traduc(8588),
Traduc(8589)}

  ''' <summary>
  ''' The same fifty-five names as DepartmentPriceColumns. The abnz and abod blocks of
  ''' BuildPriceColumns copy this array into the price names.
  ''' </summary>
  Private ReadOnly PriceEditHospitalityPriceColumns() As String = {"PVP1",
"PVP2",
"PVP3",
"PVP4",
"PVP5",
"PVP1_Proporcion_2",
"PVP1_Proporcion_3",
"PVP1_Proporcion_4",
"PVP1_Proporcion_5",
"PVP1_Proporcion_6",
"PVP1_Proporcion_7",
"PVP1_Proporcion_8",
"PVP1_Proporcion_9",
"PVP2_Proporcion_2",
"PVP2_Proporcion_3",
"PVP2_Proporcion_4",
"PVP2_Proporcion_5",
"PVP2_Proporcion_6",
"PVP2_Proporcion_7",
"PVP2_Proporcion_8",
"PVP2_Proporcion_9",
"PVP3_Proporcion_2",
"PVP3_Proporcion_3",
"PVP3_Proporcion_4",
"PVP3_Proporcion_5",
"PVP3_Proporcion_6",
"PVP3_Proporcion_7",
"PVP3_Proporcion_8",
"PVP3_Proporcion_9",
"PVP4_Proporcion_2",
"PVP4_Proporcion_3",
"PVP4_Proporcion_4",
"PVP4_Proporcion_5",
"PVP4_Proporcion_6",
"PVP4_Proporcion_7",
"PVP4_Proporcion_8",
"PVP4_Proporcion_9",
"PVP5_Proporcion_2",
"PVP5_Proporcion_3",
"PVP5_Proporcion_4",
"PVP5_Proporcion_5",
"PVP5_Proporcion_6",
"PVP5_Proporcion_7",
"PVP5_Proporcion_8",
"PVP5_Proporcion_9",
"Precio_Base_Combinado_1",
"Precio_Base_Combinado_2",
"Precio_Base_Combinado_3",
"Precio_Base_Combinado_4",
"Precio_Base_Combinado_5",
"Precio_Aux_Combinado_1",
"Precio_Aux_Combinado_2",
"Precio_Aux_Combinado_3",
"Precio_Aux_Combinado_4",
"Precio_Aux_Combinado_5"}

  ''' <summary>
  ''' The same fifty-five caption numbers as DepartmentPriceCaptions, in the same order.
  ''' </summary>
  Private ReadOnly PriceEditHospitalityPriceCaptions() As String = {Traduc(3914),
Traduc(8582),
Traduc(8583),
Traduc(8584),
Traduc(8585),
Traduc(8592),
Traduc(8593),
Traduc(8594),
Traduc(8595),
Traduc(8596),
Traduc(8597),
Traduc(8598),
Traduc(8599),
Traduc(8600),
Traduc(8601),
Traduc(8602),
Traduc(8603),
Traduc(8604),
Traduc(8605),
Traduc(8606),
Traduc(8607),
Traduc(8608),
Traduc(8609),
Traduc(8610),
Traduc(8611),
Traduc(8613),
Traduc(8614),
Traduc(8615),
Traduc(8616),
Traduc(8617),
Traduc(8618),
Traduc(8619),
Traduc(8620),
Traduc(8621),
Traduc(8623),
Traduc(8624),
Traduc(8625),
Traduc(8626),
Traduc(8627),
Traduc(8628),
Traduc(8629),
Traduc(8630),
Traduc(8631),
Traduc(8632),
Traduc(8633),
Traduc(8634),
Traduc(8635),
Traduc(8636),
Traduc(8637),
Traduc(8639),
Traduc(8640),
Traduc(8641),
Traduc(8642),
Traduc(8643),
Traduc(8644)}

  ''' <summary>
  ''' The same two names as FamilyColumns and SubfamilyColumns.
  ''' </summary>
  Private ReadOnly GroupColumns() As String = {"Codigo",
"Descripcion"}

  ''' <summary>
  ''' Code and description captions, 3428 and 3794, as in FamilyCaptions.
  ''' </summary>
  Private ReadOnly GroupCaptions() As String = {Traduc(3428),
Traduc(3794)}

  ''' <summary>
  ''' The five offer lists share the first five fields and end with Prefijo_Texto_Oferta. Only the
  ''' middle fields depend on the offer type.
  ''' </summary>
  Private ReadOnly Offer1Columns() As String = {"Codigo",
"Descripcion",
"Fecha_Inicial_Oferta",
"Fecha_Final_Oferta",
"Tipo_Oferta_Activa",
"Oferta1_Precio",
"Oferta1_Dto",
"Prefijo_Texto_Oferta"}

  ''' <summary>
  ''' Eight captions. Oferta1_Precio uses 3530, the price caption of PurchaseNoteLineCaptions, and
  ''' Oferta1_Dto uses 9133, the discount-rate caption of PurchaseInvoiceCaptions. All five offer
  ''' caption lists share the first five captions and the last one, 15560.
  ''' </summary>
  Private ReadOnly Offer1Captions() As String = {Traduc(3428),
Traduc(3794),
Traduc(6511),
Traduc(5890),
Traduc(8526),
Traduc(3530),
Traduc(9133),
Traduc(15560)}

  Private ReadOnly Offer2Columns() As String = {"Codigo",
"Descripcion",
"Fecha_Inicial_Oferta",
"Fecha_Final_Oferta",
"Tipo_Oferta_Activa",
"Oferta2_Cada_x_Uds",
"Oferta2_x_Uds_Regalo",
"Oferta2_Plu_Regalo",
"Oferta2_Dep_Regalo",
"Oferta2_Descrip_Regalo",
"Prefijo_Texto_Oferta"}

  ''' <summary>
  ''' Eleven captions for the eleven names. The five captions for the gift offer sit at positions
  ''' six to ten, between the shared header and Prefijo_Texto_Oferta.
  ''' </summary>
  Private ReadOnly Offer2Captions() As String = {Traduc(3428),
Traduc(3794),
Traduc(6511),
Traduc(5890),
Traduc(8526),
Traduc(9143),
Traduc(9145),
Traduc(9146),
Traduc(21087),
Traduc(9148),
Traduc(15560)}

  Private ReadOnly Offer3Columns() As String = {"Codigo",
"Descripcion",
"Fecha_Inicial_Oferta",
"Fecha_Final_Oferta",
"Tipo_Oferta_Activa",
"Oferta3_Primeras_x_Uds",
"Oferta3_TipoPrecio_Primeras",
"Oferta3_Precio_Primeras",
"Oferta3_Siguientes_x_Uds",
"Oferta3_Precio_Siguientes",
"Prefijo_Texto_Oferta"}

  ''' <summary>
  ''' Eleven captions. Positions six to ten label the first-units count, their price type and price,
  ''' then the following-units count and its price, in the same order as Offer3Columns.
  ''' </summary>
  Private ReadOnly Offer3Captions() As String = {Traduc(3428),
Traduc(3794),
Traduc(6511),
Traduc(5890),
Traduc(8526),
Traduc(9156),
Traduc(9157),
Traduc(9158),
Traduc(9159),
Traduc(9164),
Traduc(15560)}

  Private ReadOnly Offer4Columns() As String = {"Codigo",
"Descripcion",
"Fecha_Inicial_Oferta",
"Fecha_Final_Oferta",
"Tipo_Oferta_Activa",
"Oferta4_Cada_x_Uds",
"Oferta4_Precio",
"Prefijo_Texto_Oferta"}

  ''' <summary>
  ''' Eight captions. Oferta4_Cada_x_Uds shares 9143 with Oferta2_Cada_x_Uds, and Oferta4_Precio
  ''' shares 3530 with Oferta1_Precio.
  ''' </summary>
  Private ReadOnly Offer4Captions() As String = {Traduc(3428),
Traduc(3794),
Traduc(6511),
Traduc(5890),
Traduc(8526),
Traduc(9143),
Traduc(3530),
Traduc(15560)}
  ''' <summary>
  ''' Four quantity tiers, each with from, to, price and discount.
  ''' </summary>
  Private ReadOnly Offer5Columns() As String = {"Codigo",
"Descripcion",
"Fecha_Inicial_Oferta",
"Fecha_Final_Oferta",
"Tipo_Oferta_Activa",
"Oferta5_Desde_x_Uds_1",
"Oferta5_Hasta_x_Uds_1",
"Oferta5_Precio_1",
"Oferta5_Descuento_1",
"Oferta5_Desde_x_Uds_2",
"Oferta5_Hasta_x_Uds_2",
"Oferta5_Precio_2",
"Oferta5_Descuento_2",
"Oferta5_Desde_x_Uds_3",
"Oferta5_Hasta_x_Uds_3",
"Oferta5_Precio_3",
"Oferta5_Descuento_3",
"Oferta5_Desde_x_Uds_4",
"Oferta5_Hasta_x_Uds_4",
"Oferta5_Precio_4",
"Oferta5_Descuento_4",
"Prefijo_Texto_Oferta"}
  ''' <summary>
  ''' All four tiers reuse the same four captions, so the tier number does not appear in the
  ''' caption.
  ''' </summary>
  Private ReadOnly Offer5Captions() As String = {Traduc(3428),
Traduc(3794),
Traduc(6511),
Traduc(5890),
Traduc(8526),
Traduc(14559),
Traduc(14558),
Traduc(1565),
Traduc(14561),
Traduc(14559),
Traduc(14558),
Traduc(1565),
Traduc(14561),
Traduc(14559),
Traduc(14558),
Traduc(1565),
Traduc(14561),
Traduc(14559),
Traduc(14558),
Traduc(1565),
Traduc(14561),
Traduc(15560)}
  ''' <summary>
  ''' Has no Codigo entry, unlike CustomerColumns.
  ''' </summary>
  Private ReadOnly CustomerEditColumns() As String = {"Nombre_Fiscal",
"Nombre_Comercial",
"Alias",
"Direccion",
"Codigo_Postal",
"Poblacion",
"Provincia",
"Tel_Fijo",
"Tel_Movil",
"Nif",
"E_Mail",
"Descuento",
"Cliente_Habitual",
"Tipo_Precio",
"Forma_Pago",
"Dia_Pago1",
"Dia_Pago2",
"Cuenta_Corriente",
"Credito",
"Imp_Max_Credito",
"Avisar_Credito_Superado",
"No_Pend_Si_Credito_Superado",
"Cuenta_PGC",
"Tipo_Cliente",
"Aplicar_Tarifa_En_Venta",
"Enviar_Email_Publicidad",
"Deshabilitar_Sin_Empleado",
"Fecha_CaducidadTarjeta",
"NoEnviar_Documentacion_Email",
"Numero_Identificacion_Local_TarjetasPrepago"}

  ''' <summary>
  ''' Thirty captions for the thirty names. This list uses its own numbers for several fields: 9188
  ''' and 9189 for the phones, 9192 for E_Mail and 9201 for Forma_Pago, where CustomerCaptions uses
  ''' 10805, 10806, 3983 and 5251. The two caption lists are therefore not interchangeable.
  ''' </summary>
  Private ReadOnly CustomerEditCaptions() As String = {Traduc(5629),
Traduc(3748),
Traduc(9183),
Traduc(3993),
Traduc(9185),
Traduc(3996),
Traduc(8025),
Traduc(9188),
Traduc(9189),
Traduc(9191),
Traduc(9192),
Traduc(9194),
Traduc(9196),
Traduc(9199),
Traduc(9201),
Traduc(9203),
Traduc(9204),
Traduc(9205),
Traduc(9207),
Traduc(9209),
Traduc(9210),
Traduc(9211),
Traduc(9212),
Traduc(9213),
Traduc(9215),
Traduc(9216),
Traduc(9217),
"Fecha Caducidad Tarjeta",
"Enviar Documentación x Email",
"Id Local tarjetas Prepago"}
  ''' <summary>
  ''' The CustomerEditColumns list plus the SDO address fields before the two trailing fields.
  ''' </summary>
  Private ReadOnly CustomerEditOrderColumns() As String = {"Nombre_Fiscal",
"Nombre_Comercial",
"Alias",
"Direccion",
"Codigo_Postal",
"Poblacion",
"Provincia",
"Tel_Fijo",
"Tel_Movil",
"Nif",
"E_Mail",
"Descuento",
"Cliente_Habitual",
"Tipo_Precio",
"Forma_Pago",
"Dia_Pago1",
"Dia_Pago2",
"Cuenta_Corriente",
"Credito",
"Imp_Max_Credito",
"Avisar_Credito_Superado",
"No_Pend_Si_Credito_Superado",
"Cuenta_PGC",
"Tipo_Cliente",
"Aplicar_Tarifa_En_Venta",
"Enviar_Email_Publicidad",
"Deshabilitar_Sin_Empleado",
"Codigo_Calle_SDO",
"Numero_SDO",
"Codigo_Calle_Envio_SDO",
"Direccion_Envio_SDO",
"Numero_Envio_SDO",
"Codigo_Postal_Envio_SDO",
"Poblacion_Envio_SDO",
"Tel_Fijo_Envio_SDO",
"Tel_Movil_Envio_SDO",
"NoEnviar_Documentacion_Email",
"Numero_Identificacion_Local_TarjetasPrepago"}

  ''' <summary>
  ''' Thirty-eight captions. The first twenty-seven match CustomerEditCaptions, the nine SDO
  ''' captions reuse 10822, 5032, 10824 to 10829 and 10834, and the last two are fixed text. Neither
  ''' this list nor its names have Fecha_CaducidadTarjeta or the order-note fields, so the positions
  ''' still line up.
  ''' </summary>
  Private ReadOnly CustomerEditOrderCaptions() As String = {Traduc(5629),
Traduc(3748),
Traduc(9183),
Traduc(3993),
Traduc(9185),
Traduc(3996),
Traduc(8025),
Traduc(9188),
Traduc(9189),
Traduc(9191),
Traduc(9192),
Traduc(9194),
Traduc(9196),
Traduc(9199),
Traduc(9201),
Traduc(9203),
Traduc(9204),
Traduc(9205),
Traduc(9207),
Traduc(9209),
Traduc(9210),
Traduc(9211),
Traduc(9212),
Traduc(9213),
Traduc(9215),
Traduc(9216),
Traduc(9217),
Traduc(10822),
Traduc(5032),
Traduc(10824),
Traduc(10825),
Traduc(10826),
Traduc(10827),
Traduc(10828),
Traduc(10829),
Traduc(10834),
"Enviar Documentación x Email",
"Id Local tarjetas Prepago"}
  ''' <summary>
  ''' A shorter list for hospitality, including Relaciones_Publicas.
  ''' </summary>
  Private ReadOnly CustomerEditHospitalityColumns() As String = {"Nombre_Fiscal",
"Nombre_Comercial",
"Alias",
"Direccion",
"Codigo_Postal",
"Poblacion",
"Provincia",
"Tel_Fijo",
"Tel_Movil",
"Nif",
"E_Mail",
"Descuento",
"Cliente_Habitual",
"Tipo_Precio",
"Credito",
"Cuenta_PGC",
"Tipo_Cliente",
"Aplicar_Tarifa_En_Venta",
"Relaciones_Publicas",
"Enviar_Email_Publicidad",
"Fecha_CaducidadTarjeta",
"NoEnviar_Documentacion_Email",
"Numero_Identificacion_Local_TarjetasPrepago"}

  ''' <summary>
  ''' Twenty-three captions. Relaciones_Publicas is labelled with 9236, which appears only in this
  ''' list. The other entries reuse numbers from CustomerEditCaptions, each placed at this list's
  ''' own position.
  ''' </summary>
  Private ReadOnly CustomerEditHospitalityCaptions() As String = {Traduc(5629),
Traduc(3748),
Traduc(9183),
Traduc(3993),
Traduc(9185),
Traduc(3996),
Traduc(8025),
Traduc(9188),
Traduc(9189),
Traduc(9191),
Traduc(9192),
Traduc(9194),
Traduc(9196),
Traduc(9199),
Traduc(9207),
Traduc(9212),
Traduc(9213),
Traduc(9215),
Traduc(9236),
Traduc(9216),
"Fecha Caducidad Tarjeta",
"Enviar Documentación x Email",
"Id Local tarjetas Prepago"}

  ''' <summary>
  ''' Mixes Traduc lookups, the short tax name and fixed Spanish text in
  ''' CustomerEditManagementCaptions. Keep the positions in step.
  ''' </summary>
  Private ReadOnly CustomerEditManagementColumns() As String = {"Nombre_Fiscal",
"Nombre_Comercial",
"Direccion",
"Codigo_Postal",
"Poblacion",
"Provincia",
"Direccion2",
"Telefono2",
"Fax",
"Web",
"Tel_Fijo",
"Tel_Movil",
"Nif",
"E_Mail",
"Descuento",
"Cliente_Habitual",
"Tipo_Precio",
"Forma_Pago",
"Recargo_Equiv",
"Dia_Pago1",
"Dia_Pago2",
"Cuenta_Corriente",
"Albaranes_No_Valorados",
"Facturar_Desde_Tpv_Que_Hacer",
"Imp_Max_Credito",
"Cuenta_PGC",
"Num_Copias_Fra",
"Bloquear_Si_Credito_Superado",
"Representante",
"Porcen_Comision",
"Zona",
"Una_Fra_Por_Albaran",
"Minimo_A_Facturar",
"Codigo_Iva",
"NoEnviar_Documentacion_Email",
"Tipo_Cliente",
"Tpv_QueTarifaAplicar",
"Tipo_Remesa",
"Aplicar_Ofertas_En_TPV",
"Tarifa_Cliente",
"Serie_Venta_Tpv",
"Opcion_Documentos_Tpv",
"Enviar_Email_Publicidad",
"Serie_Venta_Tpv2",
"Serie_Venta_Tpv3",
"Fecha_CaducidadTarjeta",
"Numero_Identificacion_Local_TarjetasPrepago"}

  ''' <summary>
  ''' Forty-seven captions for the forty-seven names. Codigo_Iva is labelled with Traduc(1), a space
  ''' and the short tax name, the same form as the tax-code captions of the purchase lists.
  ''' NoEnviar_Documentacion_Email sits in the middle of the list, and its caption is fixed Spanish
  ''' text at that same position.
  ''' </summary>
  Private ReadOnly CustomerEditManagementCaptions() As String = {Traduc(5629),
Traduc(3748),
Traduc(3993),
Traduc(9185),
Traduc(3996),
Traduc(8025),
Traduc(9339),
Traduc(9340),
Traduc(8024),
Traduc(9341),
Traduc(9188),
Traduc(9189),
Traduc(9191),
Traduc(9192),
Traduc(9194),
Traduc(9196),
Traduc(9199),
Traduc(9201),
Traduc(9342),
Traduc(9203),
Traduc(9204),
Traduc(9205),
Traduc(9344),
Traduc(9346),
Traduc(9209),
Traduc(9212),
Traduc(9347),
Traduc(9348),
Traduc(9350),
Traduc(9352),
Traduc(4386),
Traduc(9353),
Traduc(9354),
$"{Traduc(1)}{" "}{AppState.GeneralParams.Nombre_Impuesto_Corto}",
"Enviar Documentación x Email",
Traduc(9213),
Traduc(9357),
Traduc(9359),
Traduc(9360),
Traduc(9361),
Traduc(15847),
Traduc(9362),
Traduc(9216),
Traduc(15848),
Traduc(15849),
"Fecha Caducidad Tarjeta",
"Id Local tarjetas Prepago"}

  ''' <summary>
  ''' Twenty-one names. This list has no payment, credit or invoicing fields, and Direccion2 comes
  ''' after Tipo_Precio rather than after Provincia.
  ''' </summary>
  Private ReadOnly CustomerEditRetailColumns() As String = {"Nombre_Fiscal",
"Nombre_Comercial",
"Direccion",
"Codigo_Postal",
"Poblacion",
"Provincia",
"Tel_Fijo",
"Tel_Movil",
"Nif",
"E_Mail",
"Descuento",
"Cliente_Habitual",
"Tipo_Precio",
"Direccion2",
"Tipo_Cliente",
"Aplicar_Tarifa_En_Venta",
"Enviar_Email_Publicidad",
"Fecha_CaducidadTarjeta",
"Aplicar_Ofertas_En_TPV",
"NoEnviar_Documentacion_Email",
"Numero_Identificacion_Local_TarjetasPrepago"}

  ''' <summary>
  ''' Twenty-one captions. Direccion2 is labelled with 9380 here, not the 9339 of the management
  ''' list, and Aplicar_Ofertas_En_TPV has fixed text rather than Traduc(9360).
  ''' </summary>
  Private ReadOnly CustomerEditRetailCaptions() As String = {Traduc(5629),
Traduc(3748),
Traduc(3993),
Traduc(9185),
Traduc(3996),
Traduc(8025),
Traduc(9188),
Traduc(9189),
Traduc(9191),
Traduc(9192),
Traduc(9194),
Traduc(9196),
Traduc(9199),
Traduc(9380),
Traduc(9213),
Traduc(9215),
Traduc(9216),
"Fecha Caducidad Tarjeta",
"Aplicar Ofertas",
"Enviar Documentación x Email",
"Id Local tarjetas Prepago"}

  ''' <summary>
  ''' Like the management list but with Hombre_Mujer and without credit and surcharge fields.
  ''' </summary>
  Private ReadOnly CustomerEditFashionColumns() As String = {"Nombre_Fiscal",
"Nombre_Comercial",
"Direccion",
"Codigo_Postal",
"Poblacion",
"Provincia",
"Direccion2",
"Telefono2",
"Fax",
"Web",
"Tel_Fijo",
"Tel_Movil",
"Nif",
"E_Mail",
"Descuento",
"Cliente_Habitual",
"Tipo_Precio",
"Forma_Pago",
"Dia_Pago1",
"Dia_Pago2",
"Cuenta_Corriente",
"Albaranes_No_Valorados",
"Facturar_Desde_Tpv_Que_Hacer",
"Cuenta_PGC",
"Num_Copias_Fra",
"Representante",
"Porcen_Comision",
"Zona",
"Una_Fra_Por_Albaran",
"Codigo_Iva",
"NoEnviar_Documentacion_Email",
"Tipo_Cliente",
"Hombre_Mujer",
"Tpv_QueTarifaAplicar",
"Tipo_Remesa",
"Aplicar_Ofertas_En_TPV",
"Tarifa_Cliente",
"Serie_Venta_Tpv",
"Opcion_Documentos_Tpv",
"Enviar_Email_Publicidad",
"Serie_Venta_Tpv2",
"Serie_Venta_Tpv3",
"Fecha_CaducidadTarjeta",
"Numero_Identificacion_Local_TarjetasPrepago"}

  ''' <summary>
  ''' Forty-four captions. Compared with CustomerEditManagementCaptions, this list drops 9342, 9209,
  ''' 9348 and 9354 along with their fields. It adds 9417 for Hombre_Mujer, between the Tipo_Cliente
  ''' caption and the TPV tariff caption.
  ''' </summary>
  Private ReadOnly CustomerEditFashionCaptions() As String = {Traduc(5629),
Traduc(3748),
Traduc(3993),
Traduc(9185),
Traduc(3996),
Traduc(8025),
Traduc(9339),
Traduc(9340),
Traduc(8024),
Traduc(9341),
Traduc(9188),
Traduc(9189),
Traduc(9191),
Traduc(9192),
Traduc(9194),
Traduc(9196),
Traduc(9199),
Traduc(9201),
Traduc(9203),
Traduc(9204),
Traduc(9205),
Traduc(9344),
Traduc(9346),
Traduc(9212),
Traduc(9347),
Traduc(9350),
Traduc(9352),
Traduc(4386),
Traduc(9353),
$"{Traduc(1)}{" "}{AppState.GeneralParams.Nombre_Impuesto_Corto}",
"Enviar Documentación x Email",
Traduc(9213),
Traduc(9417),
Traduc(9357),
Traduc(9359),
Traduc(9360),
Traduc(9361),
Traduc(15847),
Traduc(9362),
Traduc(9216),
Traduc(15848),
Traduc(15849),
"Fecha Caducidad Tarjeta",
"Id Local tarjetas Prepago"}

  ''' <summary>
  ''' Recargo_Equiv sits after Enviar_Email_Publicidad here, and its caption is Traduc(204) at the
  ''' same position.
  ''' </summary>
  Private ReadOnly CustomerEditBeautyColumns() As String = {"Nombre_Fiscal",
"Nombre_Comercial",
"Direccion",
"Codigo_Postal",
"Poblacion",
"Provincia",
"Direccion2",
"Telefono2",
"Fax",
"Web",
"Tel_Fijo",
"Tel_Movil",
"Nif",
"E_Mail",
"Descuento",
"Cliente_Habitual",
"Tipo_Precio",
"Forma_Pago",
"Dia_Pago1",
"Dia_Pago2",
"Cuenta_Corriente",
"Albaranes_No_Valorados",
"Facturar_Desde_Tpv_Que_Hacer",
"Cuenta_PGC",
"Num_Copias_Fra",
"Representante",
"Porcen_Comision",
"Zona",
"Una_Fra_Por_Albaran",
"Codigo_Iva",
"NoEnviar_Documentacion_Email",
"Tipo_Cliente",
"Tpv_QueTarifaAplicar",
"Tipo_Remesa",
"Tarifa_Cliente",
"Serie_Venta_Tpv",
"Opcion_Documentos_Tpv",
"Enviar_Email_Publicidad",
"Recargo_Equiv",
"Serie_Venta_Tpv2",
"Serie_Venta_Tpv3",
"Fecha_CaducidadTarjeta",
"Numero_Identificacion_Local_TarjetasPrepago"}

  ''' <summary>
  ''' Forty-three captions. Unlike the management and fashion lists, this one has no
  ''' Aplicar_Ofertas_En_TPV entry, so 9360 is absent and 9359 is followed directly by 9361.
  ''' </summary>
  Private ReadOnly CustomerEditBeautyCaptions() As String = {Traduc(5629),
Traduc(3748),
Traduc(3993),
Traduc(9185),
Traduc(3996),
Traduc(8025),
Traduc(9339),
Traduc(9340),
Traduc(8024),
Traduc(9341),
Traduc(9188),
Traduc(9189),
Traduc(9191),
Traduc(9192),
Traduc(9194),
Traduc(9196),
Traduc(9199),
Traduc(9201),
Traduc(9203),
Traduc(9204),
Traduc(9205),
Traduc(9344),
Traduc(9346),
Traduc(9212),
Traduc(9347),
Traduc(9350),
Traduc(9352),
Traduc(4386),
Traduc(9353),
$"{Traduc(1)}{" "}{AppState.GeneralParams.Nombre_Impuesto_Corto}",
"Enviar Documentación x Email",
Traduc(9213),
Traduc(9357),
Traduc(9359),
Traduc(9361),
Traduc(15847),
Traduc(9362),
Traduc(9216),
Traduc(204),
Traduc(15848),
Traduc(15849),
"Fecha Caducidad Tarjeta",
"Id Local tarjetas Prepago"}

  ''' <summary>
  ''' Fills the four ByRef arrays with article column names, their captions, price column names and
  ''' their captions, according to the enabled modules. The aboe, package and absg blocks each
  ''' rebuild all four arrays with ReDim and no Preserve, so when several are on, the last one
  ''' tested decides the result, and the loyalty names added above are lost.
  ''' </summary>
  Private Sub BuildArticleColumns(ByRef names() As String, ByRef captions() As String, ByRef priceNames() As String, ByRef priceCaptions() As String)
    ' Fidelización

    If AppState.GeneralParams.Activar_Fidelizacion = True Then
      ' ArticleEditColumns is the field itself, so the six loyalty names stay appended for the
      ' life of this instance, and each further call with loyalty enabled appends six more. ReDim
      ' Preserve assigns a new array to the field, which is why it cannot be ReadOnly.
      ReDim Preserve ArticleEditColumns(ArticleEditColumns.Length + 6 - 1)
      ' Length is read after the ReDim, so Length - 6 is the first new slot. For example, 65 names
      ' grow to 71, and the loyalty names fill slots 65 to 70.
      ArticleEditColumns(ArticleEditColumns.Length - 6) = "Es_Articulo_Con_Puntos"
      ' Each offset counts back from the new length, so the six names fill exactly the six slots
      ' that the ReDim added, in this order.
      ArticleEditColumns(ArticleEditColumns.Length - 5) = "Puntos_Extra"
      ArticleEditColumns(ArticleEditColumns.Length - 4) = "Puntos_Por_Cada_X_Importe"
      ArticleEditColumns(ArticleEditColumns.Length - 3) = "Puntos_Regalar_Y_Puntos"
      ArticleEditColumns(ArticleEditColumns.Length - 2) = "Es_Articulo_Regalo"
      ' This name ends the grown field, so in the abnz block it sits just before the first
      ' hospitality name.
      ArticleEditColumns(ArticleEditColumns.Length - 1) = "Puntos_Necesarios_Articulo_Regalo"

      ' Grown by the same six so each loyalty caption stays at the index of its name.
      ReDim Preserve ArticleEditCaptions(ArticleEditCaptions.Length + 6 - 1)
      ' Each caption is written at the same offset as its name above, so Traduc(2687) pairs with
      ' Es_Articulo_Con_Puntos, and so on down to Traduc(2813).
      ArticleEditCaptions(ArticleEditCaptions.Length - 6) = Traduc(2687)
      ' Puntos_Extra is labelled with Traduc(2812) here. The price-edit list in BuildPriceColumns
      ' uses Traduc(943) for its matching entry.
      ArticleEditCaptions(ArticleEditCaptions.Length - 5) = Traduc(2812)
      ' Two or three translations are joined with single spaces to form one caption.
      ArticleEditCaptions(ArticleEditCaptions.Length - 4) = Traduc(2814) & " " & Traduc(2756)
      ' Both points-rule captions begin with Traduc(2814) and differ only in the translations
      ' joined after it.
      ArticleEditCaptions(ArticleEditCaptions.Length - 3) = Traduc(2814) & " " & Traduc(946) & " " & Traduc(267)
      ArticleEditCaptions(ArticleEditCaptions.Length - 2) = Traduc(2691)
      ' Traduc(2813) closes the six and pairs with Puntos_Necesarios_Articulo_Regalo.
      ArticleEditCaptions(ArticleEditCaptions.Length - 1) = Traduc(2813)
    End If


    ' This is the only block in the method that copies ArticleEditColumns into names. The loyalty
    ' names therefore reach the caller only when abnz is on and no later block replaces the
    ' arrays. With abnz off, names and captions stay as the caller passed them until the brand
    ' append below.
    If AppConfiguration.abnz = True Then

      ' Counts are taken after the loyalty growth, so the copies below include the loyalty names.
      Dim editCount As Integer = ArticleEditColumns.Length
      ' HospitalityColumns holds 60 names, so in the abnk branch the offer names start 60 past
      ' editCount.
      Dim hospitalityCount As Integer = HospitalityColumns.Length
      Dim offerCount As Integer = OfferColumns.Length
      ' Both minors lists hold one entry, so the abnl branch adds exactly one slot to each array.
      Dim minorsCount As Integer = MinorsColumns.Length
      ' Name and caption counts are kept apart, and each array is sized and filled from its own
      ' counts. The two arrays end up the same length only because each name list and its caption
      ' list have equal lengths.
      Dim editCaptionCount As Integer = ArticleEditCaptions.Length
      Dim hospitalityCaptionCount As Integer = HospitalityCaptions.Length
      Dim offerCaptionCount As Integer = OfferCaptions.Length
      Dim minorsCaptionCount As Integer = MinorsCaptions.Length

      ' New String(n - 1) {} gives n slots. For example, 65 edit names plus 60 hospitality names
      ' give 125 slots.
      names = New String(editCount + hospitalityCount - 1) {}
      ' For example, with loyalty on, 71 edit captions plus 60 hospitality captions give 131
      ' caption slots.
      captions = New String(editCaptionCount + hospitalityCaptionCount - 1) {}
      ' The price names come only from the hospitality price list: 55 slots holding PVP1 to PVP5,
      ' their proportion prices and the combined prices.
      priceNames = New String(HospitalityPriceColumns.Length - 1) {}
      priceCaptions = New String(HospitalityPriceCaptions.Length - 1) {}

      ' Edit names come first. Hospitality names start at index editCount. Captions use their own
      ' counts as offsets.
      ArticleEditColumns.CopyTo(names, 0)
      ArticleEditCaptions.CopyTo(captions, 0)
      ' That start index is 65 without loyalty and 71 with it, so the last hospitality name lands
      ' at 124 or 130.
      HospitalityColumns.CopyTo(names, editCount)
      HospitalityCaptions.CopyTo(captions, editCaptionCount)
      ' The price arrays are replaced whole, and nothing from the edit or hospitality lists goes
      ' into them.
      HospitalityPriceColumns.CopyTo(priceNames, 0)
      HospitalityPriceCaptions.CopyTo(priceCaptions, 0)

      ' ReDim Preserve keeps the copied entries and adds room after the hospitality block. For
      ' example, 125 + 7 = 132 slots.
      If AppConfiguration.abnk = True Then
        ' abnk and abnl are tested only inside the abnz block, so offer and minors names never
        ' appear without abnz.
        ReDim Preserve names(editCount + hospitalityCount + offerCount - 1)
        ReDim Preserve captions(editCaptionCount + hospitalityCaptionCount + offerCaptionCount - 1)
        ' The offer names start where the hospitality block ends: index 125 without loyalty, or
        ' 131 with it.
        OfferColumns.CopyTo(names, editCount + hospitalityCount)
        OfferCaptions.CopyTo(captions, editCaptionCount + hospitalityCaptionCount)
      End If

      ' Sizes and offsets come from the current array lengths, so the minors entry goes after
      ' the hospitality block and any offer names.
      If AppConfiguration.abnl = True Then
        ' For example, with offers on, 132 slots grow to 133 and Articulo_Apto_Menores lands at
        ' index 132. Without offers it lands at 125.
        ReDim Preserve names(names.Length + minorsCount - 1)
        ReDim Preserve captions(captions.Length + minorsCaptionCount - 1)
        ' names.Length is read after the ReDim, so names.Length - minorsCount is the first new
        ' slot.
        MinorsColumns.CopyTo(names, names.Length - minorsCount)
        MinorsCaptions.CopyTo(captions, captions.Length - minorsCaptionCount)
      End If

    End If
    ' Números de serie
    If AppState.GeneralParams.Activar_NumerosDeSerie = True AndAlso AppState.GeneralParams.Activar_Trazabilidad = True Then
      ' The four tests cover every combination of the two flags, so exactly one of these calls
      ' runs, and it receives the arrays as built so far.
      AppendColumns(names, captions, TraceSerialColumns, TraceSerialCaptions)
    End If
    If AppState.GeneralParams.Activar_NumerosDeSerie = True AndAlso AppState.GeneralParams.Activar_Trazabilidad = False Then

      ' Only the nine brand names are appended in this case, so neither Perfil_Trazabilidad nor
      ' Articulo_Con_Num_Serie is added.
      AppendColumns(names, captions, SerialBrandColumns, SerialBrandCaptions)

    End If
    If AppState.GeneralParams.Activar_Trazabilidad = True AndAlso AppState.GeneralParams.Activar_NumerosDeSerie = False Then

      ' Perfil_Trazabilidad goes first, then the nine brand names, so ten entries are appended.
      AppendColumns(names, captions, TraceBrandColumns, TraceBrandCaptions)

    End If
    If AppState.GeneralParams.Activar_Trazabilidad = False AndAlso AppState.GeneralParams.Activar_NumerosDeSerie = False Then

      ' The nine brand names are appended. For example, after the 125 names of the abnz block the
      ' result holds 134. With abnz off and the caller passing Nothing, it holds just these nine.
      AppendColumns(names, captions, BrandColumns, BrandCaptions)

    End If


    ' Replaces all four arrays with the beauty list and the retail prices, discarding whatever the
    ' blocks above produced.
    If AppConfiguration.aboe = True Then
      ' BeautyColumns already carries Codigo_Marca through Es_Articulo_Vendible_Gestion. It has no
      ' Perfil_Trazabilidad, Articulo_Con_Num_Serie, loyalty names or Es_Peso, so none of those is
      ' in the result, whatever the flags.
      Dim columnCount As Integer = BeautyColumns.Length
      Dim captionCount As Integer = BeautyCaptions.Length

      ' ReDim without Preserve assigns a new array of Nothing entries to the caller's variable.
      ' The CopyTo calls then fill every slot, because each size equals its source length. For
      ' example, 65 beauty names give ReDim names(64).
      ReDim names(columnCount - 1)
      ReDim captions(captionCount - 1)
      ' Five retail prices only: no proportion prices and no sale prices.
      ReDim priceNames(RetailPriceColumns.Length - 1)
      ReDim priceCaptions(RetailPriceCaptions.Length - 1)
      BeautyColumns.CopyTo(names, 0)
      BeautyCaptions.CopyTo(captions, 0)
      RetailPriceColumns.CopyTo(priceNames, 0)
      RetailPriceCaptions.CopyTo(priceCaptions, 0)
    End If

    ' Tested after aboe, so the fashion lists win when both are on.
    If AppConfiguration.IsPackageFeatureEnabled = True Then
      ' FashionColumns also carries the brand fields inline, along with the sale discounts and
      ' season fields, so it has 75 names and 75 captions.
      Dim columnCount As Integer = FashionColumns.Length
      Dim captionCount As Integer = FashionCaptions.Length

      ReDim names(columnCount - 1)
      ReDim captions(captionCount - 1)
      ' Eight price names: PVP1 to PVP5 and the three sale prices.
      ReDim priceNames(FashionPriceColumns.Length - 1)
      ReDim priceCaptions(FashionPriceCaptions.Length - 1)
      FashionColumns.CopyTo(names, 0)
      FashionCaptions.CopyTo(captions, 0)
      FashionPriceColumns.CopyTo(priceNames, 0)
      FashionPriceCaptions.CopyTo(priceCaptions, 0)
    End If

    ' Tested last, so the department lists win over every other block in this method.
    If AppConfiguration.absg = True Then
      ' DepartmentArticleColumns has no brand, loyalty, traceability or serial-number names, so
      ' with absg on none of them reaches the caller. It has 43 names and 43 captions.
      Dim columnCount As Integer = DepartmentArticleColumns.Length
      Dim captionCount As Integer = DepartmentArticleCaptions.Length

      ReDim names(columnCount - 1)
      ReDim captions(captionCount - 1)
      ' Fifty-five price names, the same list the abnz block uses, taken here from
      ' DepartmentPriceColumns.
      ReDim priceNames(DepartmentPriceColumns.Length - 1)
      ReDim priceCaptions(DepartmentPriceCaptions.Length - 1)
      DepartmentArticleColumns.CopyTo(names, 0)
      DepartmentArticleCaptions.CopyTo(captions, 0)
      DepartmentPriceColumns.CopyTo(priceNames, 0)
      DepartmentPriceCaptions.CopyTo(priceCaptions, 0)
    End If
  End Sub

  ''' <summary>
  ''' Adds a list of columns and their captions after the names and captions built so far (the
  ''' brand, traceability and serial-number fields of the enabled modules).
  ''' </summary>
  Private Sub AppendColumns(ByRef names() As String, ByRef captions() As String, ByVal extraNames() As String, ByVal extraCaptions() As String)
    ' VB's three-argument If evaluates only the branch it picks, so names.Length is not read when
    ' names is Nothing.
    Dim nameCount As Integer = If(names Is Nothing, 0, names.Length)
    Dim captionCount As Integer = If(captions Is Nothing, 0, captions.Length)
    ' ReDim Preserve keeps the existing entries and adds room after them. When names was Nothing,
    ' the result holds only the extra length. For example, 125 names plus the nine brand names
    ' give ReDim Preserve names(133), which is 134 slots.
    ReDim Preserve names(nameCount + extraNames.Length - 1)
    ReDim Preserve captions(captionCount + extraCaptions.Length - 1)
    ' The extra names start at nameCount, the old length, so they follow the last existing entry
    ' with no gap. Names and captions use their own counts, so each extra list lines up with its
    ' own array.
    extraNames.CopyTo(names, nameCount)
    extraCaptions.CopyTo(captions, captionCount)
  End Sub
End Class

#Region "DOCUMENTOS"
Partial Public Class ExportColumnCatalog

  ''' <summary>
  ''' Builds the bulk price-edit columns for the enabled modules. Each later block below rebuilds
  ''' all four arrays with ReDim and no Preserve, so the last enabled one wins. When none is
  ''' enabled, the caller's arrays are left as passed.
  ''' </summary>
  Public Sub BuildPriceColumns(ByRef names() As String, ByRef captions() As String, ByRef priceNames() As String, ByRef priceCaptions() As String)

    ' Array.IndexOf returns -1 when the name is absent. Only Articulo_Con_Puntos is looked for,
    ' and both lists grow inside this one branch, so names and captions gain their six loyalty
    ' entries together, once per instance.
    If AppState.GeneralParams.Activar_Fidelizacion = True AndAlso Array.IndexOf(PriceEditColumns, "Articulo_Con_Puntos") < 0 Then
      ' PriceEditColumns is the field itself, not a copy. The six loyalty names stay appended for
      ' the life of this instance, and later calls find them already present and add nothing.
      ' For example, 28 entries grow to 34, and the new names land in slots 28 to 33.
      ReDim Preserve PriceEditColumns(PriceEditColumns.Length + 6 - 1)
      ' These loyalty names differ from the article-edit ones (Articulo_Con_Puntos, Puntos_Extras,
      ' Articulo_Regalo, Puntos_Necesarios_Art_Regalo), so the two sets are not interchangeable.
      PriceEditColumns(PriceEditColumns.Length - 6) = "Articulo_Con_Puntos"
      PriceEditColumns(PriceEditColumns.Length - 5) = "Puntos_Extras"
      PriceEditColumns(PriceEditColumns.Length - 4) = "Puntos_Por_Cada_X_Importe"
      PriceEditColumns(PriceEditColumns.Length - 3) = "Puntos_Regalar_Y_Puntos"
      PriceEditColumns(PriceEditColumns.Length - 2) = "Articulo_Regalo"
      PriceEditColumns(PriceEditColumns.Length - 1) = "Puntos_Necesarios_Art_Regalo"

      ' The captions grow by the same six, so each new caption sits at the same index as its name.
      ReDim Preserve PriceEditCaptions(PriceEditCaptions.Length + 6 - 1)
      ' Each caption is written at the offset of its name above. Traduc(2687), Traduc(2691) and
      ' Traduc(2813) match the article-edit loyalty captions.
      PriceEditCaptions(PriceEditCaptions.Length - 6) = Traduc(2687)
      ' The extra-points caption is Traduc(943) here, where BuildArticleColumns uses Traduc(2812).
      PriceEditCaptions(PriceEditCaptions.Length - 5) = Traduc(943)
      ' Traduc(2814) joined to Traduc(2756) with a space, the same caption as the matching
      ' article-edit entry.
      PriceEditCaptions(PriceEditCaptions.Length - 4) = Traduc(2814) & " " & Traduc(2756)
      PriceEditCaptions(PriceEditCaptions.Length - 3) = Traduc(2814) & " " & Traduc(946) & " " & Traduc(267)
      PriceEditCaptions(PriceEditCaptions.Length - 2) = Traduc(2691)
      PriceEditCaptions(PriceEditCaptions.Length - 1) = Traduc(2813)
    End If

    ' Edit list, then hospitality list. For example, 28 + 51 = 79 names without loyalty, and 86
    ' once the seven offer names are added.
    If AppConfiguration.abnz = True Then
      ' columnCount is read after the loyalty growth, so it is 28 or 34, and the hospitality names
      ' start at that index.
      Dim columnCount As Integer = PriceEditColumns.Length
      Dim hospitalityCount As Integer = PriceEditHospitalityColumns.Length
      Dim offerCount As Integer = PriceEditOfferColumns.Length

      ' The caption counts are read separately and serve as the caption offsets, so the captions
      ' align with the names only while each list pair has equal lengths.
      Dim captionCount As Integer = PriceEditCaptions.Length
      Dim hospitalityCaptionCount As Integer = PriceEditHospitalityCaptions.Length
      Dim offerCaptionCount As Integer = PriceEditOfferCaptions.Length

      ' ReDim without Preserve assigns new arrays to the caller's variables. For example, with
      ' loyalty, 34 + 51 - 1 gives ReDim names(84), which is 85 slots.
      ReDim names(columnCount + hospitalityCount - 1)
      ReDim captions(captionCount + hospitalityCaptionCount - 1)
      ' Fifty-five price names: PVP1 to PVP5, their proportion prices and the combined prices.
      ReDim priceNames(PriceEditHospitalityPriceColumns.Length - 1)
      ReDim priceCaptions(PriceEditHospitalityPriceCaptions.Length - 1)
      ' Hospitality names start at index columnCount. Captions use captionCount as their offset.
      PriceEditColumns.CopyTo(names, 0)
      PriceEditCaptions.CopyTo(captions, 0)
      PriceEditHospitalityColumns.CopyTo(names, columnCount)
      PriceEditHospitalityCaptions.CopyTo(captions, captionCount)
      PriceEditHospitalityPriceColumns.CopyTo(priceNames, 0)
      PriceEditHospitalityPriceCaptions.CopyTo(priceCaptions, 0)
      ' Offer names go after the hospitality block. ReDim Preserve keeps what was copied.
      If AppConfiguration.abnk = True Then
        ' For example, with loyalty the 85 slots grow to 92, and the offer names land at indexes
        ' 85 to 91.
        ReDim Preserve names(columnCount + hospitalityCount + offerCount - 1)
        ReDim Preserve captions(captionCount + hospitalityCaptionCount + offerCaptionCount - 1)
        ' The offer names start right after the last hospitality name, at columnCount +
        ' hospitalityCount.
        PriceEditOfferColumns.CopyTo(names, columnCount + hospitalityCount)
        PriceEditOfferCaptions.CopyTo(captions, captionCount + hospitalityCaptionCount)
      End If
    End If

    ' Plain edit list with the five retail prices.
    If AppConfiguration.aboa = True Then
      ' This block runs after the abnz block, so with aboa on, the hospitality and offer names
      ' built above are replaced by the plain edit list.
      Dim columnCount As Integer = PriceEditColumns.Length
      Dim captionCount As Integer = PriceEditCaptions.Length
      ' For example, 28 names give ReDim names(27), and CopyTo fills all 28 slots.
      ReDim names(columnCount - 1)
      ReDim captions(captionCount - 1)
      ' Five retail prices only, with no proportion or combined prices.
      ReDim priceNames(PriceEditRetailPriceColumns.Length - 1)
      ReDim priceCaptions(PriceEditRetailPriceCaptions.Length - 1)
      PriceEditColumns.CopyTo(names, 0)
      PriceEditCaptions.CopyTo(captions, 0)
      PriceEditRetailPriceColumns.CopyTo(priceNames, 0)
      PriceEditRetailPriceCaptions.CopyTo(priceCaptions, 0)
    End If

    ' Same layout as the abnz block but never adds offers.
    If AppConfiguration.abod = True Then

      ' This block runs after the abnz and aboa blocks and replaces their results. With abnz, abnk
      ' and abod all on, the offer names added above do not reach the caller.
      Dim columnCount As Integer = PriceEditColumns.Length
      Dim hospitalityCount As Integer = PriceEditHospitalityColumns.Length

      Dim captionCount As Integer = PriceEditCaptions.Length
      Dim hospitalityCaptionCount As Integer = PriceEditHospitalityCaptions.Length

      ' The same sizes as the abnz block without offers: 79 names without loyalty, 85 with it.
      ReDim names(columnCount + hospitalityCount - 1)
      ReDim captions(captionCount + hospitalityCaptionCount - 1)
      ' Fifty-five price names, the same hospitality price list the abnz block uses.
      ReDim priceNames(PriceEditHospitalityPriceColumns.Length - 1)
      ReDim priceCaptions(PriceEditHospitalityPriceCaptions.Length - 1)

      PriceEditColumns.CopyTo(names, 0)
      PriceEditCaptions.CopyTo(captions, 0)
      PriceEditHospitalityColumns.CopyTo(names, columnCount)
      PriceEditHospitalityCaptions.CopyTo(captions, captionCount)
      PriceEditHospitalityPriceColumns.CopyTo(priceNames, 0)
      PriceEditHospitalityPriceCaptions.CopyTo(priceCaptions, 0)
    End If

    ' This variant drops the weight column. The arrays are sized one short, which assumes exactly
    ' one entry equals "Es_Peso". For example, 28 entries give ReDim names(26), which is 27 slots.
    ' With no match, the loop writes 28 entries into 27 slots and throws IndexOutOfRangeException.
    ' With two matches, the last slot stays Nothing.
    If AppConfiguration.aboe = True Then
      ' As declared, PriceEditColumns and PriceEditCaptions each hold Es_Peso and Traduc(8400)
      ' once, as their thirteenth entry, and the loyalty growth adds no entry named Es_Peso.
      Dim columnCount As Integer = PriceEditColumns.Length
      Dim captionCount As Integer = PriceEditCaptions.Length

      ' An upper bound of columnCount - 2 gives columnCount - 1 slots. For example, 34 entries
      ' with loyalty give ReDim names(32), which is 33 slots.
      ReDim names(columnCount - 2) 'pq quita peso
      ReDim captions(captionCount - 2)
      ReDim priceNames(PriceEditRetailPriceColumns.Length - 1)
      ReDim priceCaptions(PriceEditRetailPriceCaptions.Length - 1)

      ' cont counts the names written so far and is the next free index. Without loyalty it ends
      ' at 27, exactly the array length.
      Dim cont As Integer = 0
      For Each sp As String In PriceEditColumns
        ' Entries before Es_Peso keep their index, and those after it move down by one. For
        ' example, Comisionable moves from index 13 to 12.
        If sp <> "Es_Peso" Then
          names(cont) = sp
          cont += 1
        End If
      Next

      ' cont2 does the same for captions, so once both weight entries are dropped, each caption
      ' lands at the index of its name.
      Dim cont2 As Integer = 0
      For Each sp As String In PriceEditCaptions
        ' The weight caption is found by its translated text, so it must stay exactly
        ' Traduc(8400), and no other caption may translate to the same text. Traduc is called
        ' again on every pass.
        If sp <> Traduc(8400) Then
          captions(cont2) = sp
          cont2 += 1
        End If
      Next

      ' Five retail prices only, as in the aboa block.
      PriceEditRetailPriceColumns.CopyTo(priceNames, 0)
      PriceEditRetailPriceCaptions.CopyTo(priceCaptions, 0)
    End If

    ' Edit list plus the three sale discounts. It runs last, so it overrides every block above.
    ' For example, 28 + 3 = 31 names without loyalty.
    If AppConfiguration.IsPackageFeatureEnabled = True Then
      ' columnCount is 28 or 34 depending on loyalty, and the sale discounts start at that index.
      Dim columnCount As Integer = PriceEditColumns.Length
      Dim saleCount As Integer = PriceEditSaleColumns.Length

      Dim captionCount As Integer = PriceEditCaptions.Length
      Dim saleCaptionCount As Integer = PriceEditSaleCaptions.Length

      ' For example, with loyalty 34 + 3 - 1 gives ReDim names(36), which is 37 slots, and
      ' Dto_Rebajas_1 to Dto_Rebajas_3 land at indexes 34 to 36.
      ReDim names(columnCount + saleCount - 1)
      ReDim captions(captionCount + saleCaptionCount - 1)
      ' Eight price names: the five retail prices and the three sale prices.
      ReDim priceNames(PriceEditFashionPriceColumns.Length - 1)
      ReDim priceCaptions(PriceEditFashionPriceCaptions.Length - 1)

      PriceEditColumns.CopyTo(names, 0)
      PriceEditCaptions.CopyTo(captions, 0)
      PriceEditSaleColumns.CopyTo(names, columnCount)
      PriceEditSaleCaptions.CopyTo(captions, captionCount)
      PriceEditFashionPriceColumns.CopyTo(priceNames, 0)
      PriceEditFashionPriceCaptions.CopyTo(priceCaptions, 0)

    End If

  End Sub

End Class
#End Region
