Imports System.Data.SqlClient
Imports CapaDatos
Imports CapaUtil

Partial Public Class CheckedItemsForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Fills every checkable list with its options, all unchecked. Nothing is cleared first, so a
    ''' second call appends a second copy of each entry; call it once, on lists that start empty.
    ''' Within each list an entry's index is its position here. Inserting, removing or reordering a
    ''' line shifts the index of every later entry in that list, and any code that maps indices to
    ''' options has to change with it. The blocks for different lists are independent of each other
    ''' and can be reordered freely.
    ''' </summary>
    Private Sub PopulateListItems2()
        ' Each Add passes False, so every option starts unchecked. Any checked state has to be
        ' applied after this method has filled the lists.
        Me.CheckedList2.Items.Add(Traducs.Traducs.Traduc(5484), False) ' Facturas de Compra
        Me.CheckedList2.Items.Add(Traducs.Traducs.Traduc(5485), False) ' Proveedores
        Me.CheckedList2.Items.Add(Traducs.Traducs.Traduc(20441), False) ' Tipos Descuentos Pronto Pago

        Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(764), False) 'Agricultores
        ' The translated text is used as a format string, with the short tax name as argument
        ' zero. It needs a {0} placeholder. A higher placeholder such as {1}, or an unescaped
        ' brace, throws a FormatException while the list is being filled. For example, a text of
        ' the form "Facturas {0}" with a short tax name "VAT" gives the entry "Facturas VAT".
        Me.CheckedList1.Items.Add(String.Format(Traducs.Traducs.Traduc(1429), AppState.GeneralParams.Nombre_Impuesto_Corto), False) '"Facturas Emitidas"
        Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(1426), False) ' "Albaranes Emitidos"
        Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(3557), False) ' "Pedidos Emitidos"
        Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(2228), False)     '"Clientes"
        Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(5486), False)     '"Tipos Descuentos Pronto Pago"
        Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(1914), False)     '"Direcciones Envío"
        Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(988), False) ' "Comercial"
        Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(2911), False) ' "Provincia"
        Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(1906), False) 'Directorio Comercial'
        Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(5593), False) 'Contactos Telefónicos'
        Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(5594), False) 'Actividades'
        Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(1383), False) 'Independientes'
        Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(14752), False) 'Extractos Talonario Anticipos

        Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(242), False) ' "Diarios"
        Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(229), False) ' "Asientos Contables"
        Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(5489), False) ' "Plan Contable"
        Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(3062), False) ' "IVA por Referencia"
        Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(2532), False) ' "Tiendas On-Line"
        Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(5492), False) ' "Medios de Pago"
        Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(5493), False) ' "Periodos de Liquidacion"
        Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(2584), False) ' "Pronto Pago"
        Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(3600), False) ' "Tipificacion de Clientes"
        Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(3354), False) '"Vehiculos Comerciales"
        Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(1913), False) '"Convenios"
        Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(13950), False) '"Delegaciones"
        Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(13934), False) '"Empresas"
        Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(14747), False) '"Tipo Vehículo"
        Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(15462), False) '"Censo Provincial por Municipios"
        Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(15622), False) '"Delegaciones/Almacenes Referencia EED"
        Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(15623), False) '"Personal Tiendas Online"
        Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(15624), False) '"Campos Especiales Articulos"
        Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(20692), False) '"Estados de Recepción / Entrega"
        Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(21020), False) '"Códigos de Barras Templates"
        ' This is literal text and is not looked up in the translation library, so it reads the
        ' same in every language.
        Me.CheckedList5.Items.Add("Modificación Precios Artículo/Perfil", False)

        Me.CheckedList9.Items.Add(Traducs.Traducs.Traduc(1915), False) 'Tarjetas Prepago/Sorteos
        Me.CheckedList9.Items.Add(Traducs.Traducs.Traduc(1903), False) 'Albaranes de Venta
        Me.CheckedList9.Items.Add(Traducs.Traducs.Traduc(1912), False) 'Cobros Albaranes
        Me.CheckedList9.Items.Add(Traducs.Traducs.Traduc(5583), False) 'Facturas sin Albaranes
        Me.CheckedList9.Items.Add(Traducs.Traducs.Traduc(1896), False) 'Pedidos Web
        Me.CheckedList9.Items.Add(Traducs.Traducs.Traduc(1908), False) ' "Pedidos Venta"
        Me.CheckedList9.Items.Add(Traducs.Traducs.Traduc(1910), False)     'Consulta Pedidos Servidos
        Me.CheckedList9.Items.Add(Traducs.Traducs.Traduc(1895), False) 'Composición Pedidos
        Me.CheckedList9.Items.Add(Traducs.Traducs.Traduc(237), False) 'Facturas no Servidas
        ' Keys 123 and 1224 are also used in CheckedList7, so both lists share the same
        ' translations. Changing either text relabels the entries in both lists.
        Me.CheckedList9.Items.Add(Traducs.Traducs.Traduc(123), False) ' Presupuestos
        Me.CheckedList9.Items.Add(Traducs.Traducs.Traduc(1224), False) ' Analisis por Vehiculo 
        Me.CheckedList9.Items.Add(Traducs.Traducs.Traduc(5584), False) ' Visor Presupuestos Servicios
        Me.CheckedList9.Items.Add(Traducs.Traducs.Traduc(5585), False) ' Visor Presupuestos Recambios
        Me.CheckedList9.Items.Add(Traducs.Traducs.Traduc(4573), False) ' Pedidos Taller
        Me.CheckedList9.Items.Add(Traducs.Traducs.Traduc(598), False) ' Pasar Pedido Tienda a Cliente
        Me.CheckedList9.Items.Add(Traducs.Traducs.Traduc(5586), False) ' Composicion Pedidos Tiendas
        Me.CheckedList9.Items.Add(Traducs.Traducs.Traduc(5587), False) ' Encargo Productos Proveedores
        Me.CheckedList9.Items.Add(Traducs.Traducs.Traduc(5588), False) ' Calendario Servicios Vehiculos

        ' CheckedList4 gets a single entry, so its only valid index is zero.
        Me.CheckedList4.Items.Add(Traducs.Traducs.Traduc(2379), False)
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(266), False)     ' Facturas de Compra
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(3254), False)     ' Pasar Factura de Compra
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(3669), False)     ' Visor Fact.Compra sin Albaran de  Proveedor
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(245), False)     ' Albaranes de Compra
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(269), False)     ' Pagos Albaranes Compra
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5498), False)     ' Pendientes de Recepcion
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5499), False)     ' Encargo Productos 
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5500), False)     ' Reposición de Almacen
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(1137), False)     ' Pedidos Internos
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5501), False)     ' Pedidos a Tiendas
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5502), False)     ' Pedidos  sin Stock
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(628), False)     ' Devoluciones de Compra
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(123), False)     ' Presupuestos Compra
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(1224), False) ' Analisis por Vehiculo 
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5503), False)     ' Ofertas y Promociones
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(584), False) ' Valoración de Pedidos Compra
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(1061), False)     ' Comparador de Precios Proveedor
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5504), False)     ' Procesos Acuerdos
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5505), False)     ' Listin Tarifas Proveedores
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5506), False)     ' Control de Riesgos
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5507), False)     ' Pedidos de Recambios por Vehiculo
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5508), False)     ' Visor de Recepcion de Albaranes
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5509), False)    ' Solicitud Revision de Facturas
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(929), False)  ' Pedidos Cliente-Taller
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5510), False)     ' Control Visitas Comerciales
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5511), False)     ' Listado Controles Movimientos Almacen
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(2390), False)     ' Encargos a Proveedores
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5512), False)     ' Visor de Recepcion de Furgonetas
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5513), False)     ' Control de Recepcion  de Facturas
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5514), False)     ' Visor de Facturacion Encargos
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(19183), False)  ' Visor de Hojas de Entrada
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5516), False)     ' Valorar Facturas si albarán
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5517), False)     ' Valorar Facturas no albarán
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(13658), False) ' Anular facturas de compra y devolver stock
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(13783), False) ' Pagos Facturas Compra
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(15714), False) ' Pendientes Pago albaranes y hojas entrada
        Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(20323), False) ' Seguimiento Encargos Proveedores
        ' This is literal text. Unlike the translated entries above it, it does not change with
        ' the selected language.
        Me.CheckedList7.Items.Add("Pagos Facturas Compra", False)

        Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(5518), False)    ' Movimientos de almacen
        Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(2637), False)    ' Inventarios
        Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(5519), False)    ' Punto de Pedido
        Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(2498), False)    ' Packing-list
        Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(13606), False) ' preparar envíos
        Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(22826), False) ' Bultos sin albarán
        Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(16076), False) ' Documentos de Despachos
        Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(22818), False) ' Repatelizar BULTOS
        Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(20438), False) ' Esqueletos de Palets
        Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(21868), False) ' Preparación Pedidos
        Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(22819), False) ' Preparación Pedidos OnLine

        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5520), False) ' Pararametros Iniciales
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5521), False) ' Preseleccion del Ejercicio
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5522), False) ' Modificar Cif Empresa 
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5523), False) ' Cables del Sistema 
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5524), False) ' Cajas Abiertas
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5525), False) ' Pararametros Actuales
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(2372), False) ' Parámetros del Stock
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5527), False) ' Clientes Stándard 
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5528), False) ' Proveedores Stándard
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5529), False) ' Tiendas  Stándard 
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(3247), False) ' Tiendas On Line
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5530), False) ' Comparar Datos
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5531), False) ' Comparar Definiciones
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5532), False) ' Control de Stocks
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5534), False) ' Compactar Base de Datos
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5535), False) ' Mantenimiento del Sistema
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5536), False) ' Definicion de Informes
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5537), False) ' Ficheros Tablets
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(176), False) ' Etiquetas
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5538), False) ' Instalar Instantaneas
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5539), False) ' Saldos Iniciales
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5540), False) ' Numeração automática das operações
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5542), False) ' Reseteo de Valores (Stocks y Cajas)
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(1201), False) ' Adicionales
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5544), False) ' Acuerdos Comerciales
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(2322), False) ' Segundos Idimas
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5546), False) ' Enlace con Programas Externos
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(1814), False) ' Presupuestos Pronto-Client
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5547), False) ' Gestion Pronto-Mail
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5548), False) ' Gestion Pronto-Box
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5549), False) ' Gestion Recover
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5550), False) ' Gestion Telegram
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5581), False) ' Pronto-Maps
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5552), False) ' Ap. Pronto-Client
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5553), False) ' Modificar Precios Linea/Ejercicio
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5554), False) ' Estados de los Pedidos
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5595), False) ' Lineas sin número en facturas
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5555), False) ' Información de la BdD
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5556), False) ' Agencias del Sistema
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5557), False) ' Pagos Aplazados de Facturas
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5558), False) ' Fechas Entrega Pedidos       
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(13505), False) ' Pronto-Virtual
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(14116), False) ' Pronto-Web
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(14482), False) ' Enlace con Contabilidad
        ' This blank entry still takes an index and shows a checkbox. Dropping it would move every
        ' later entry in CheckedList6 up by one position.
        Me.CheckedList6.Items.Add(" ", False)
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(15123), False) ' Control ficheros Hacienda
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(15724), False) ' Consulta Cta Corr,Empresa  
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(15836), False) ' Conexion Recover OLD
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(15839), False) ' Conexion Recover NEW
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(15971), False) ' Generar Ficheros Recaudo
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(16287), False) ' Módulos Avanzados Pronto
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(20698), False) ' Rectificación de Precios
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(20699), False)       ' Diseño de Informes/Documentos Word
        ' Key 22822 is a single translated template filled in with a product name, and it is
        ' reused below with a different name. Editing that translation changes both entries. It
        ' must keep its {0} placeholder, or String.Format throws.
        Me.CheckedList6.Items.Add(String.Format(Traducs.Traducs.Traduc(22822), "Recever"), False) ' Configuración CVB Recever
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(22820), False) ' Conexión con Lexon
        Me.CheckedList6.Items.Add(String.Format(Traducs.Traducs.Traduc(22822), "TicketBAI/Veri*Factu"), False) ' Configuración TicketBAI BATUZ
        ' Keys 22823 and 22824 follow the same pattern. The product name is passed in as argument
        ' zero rather than being stored in the translation.
        Me.CheckedList6.Items.Add(String.Format(Traducs.Traducs.Traduc(22823), "TicketBAI"), False) ' Configuración TicketBAI VASCoF
        Me.CheckedList6.Items.Add(String.Format(Traducs.Traducs.Traduc(22824), "TicketBAI/Veri*Factu"), False) ' Configuración Registros Facturación TicketBAI
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(22821), False) ' Configuración Envios Publicidad
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(22472), False) ' Articulos y Tarifas para Condiciones Generales de Venta
        Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(22725), False) ' Cambiar lenguaje Windows
        ' These five entries are literal text and stay the same whatever language is selected.
        Me.CheckedList6.Items.Add("Configuración AutoFactura", False) ' Configuración AutoFactura
        Me.CheckedList6.Items.Add("Publicar AutoFactura", False) ' Publicar AutoFactura
        Me.CheckedList6.Items.Add("Procesar AutoFactura", False) ' Procesar AutoFactura
        Me.CheckedList6.Items.Add("Visor AutoFactura", False) ' Visor AutoFactura
        Me.CheckedList6.Items.Add("Configuración Adhoc", False) ' Configuracion Adhoc

        Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5559), False)    ' Departamentos
        Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5560), False)    ' Productos
        Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5561), False)    ' Marcas
        Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5562), False)    ' Modelos
        Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5563), False)    ' Familias
        Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5564), False)    ' Unidades de Obra
        Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(15945), False)    ' Perfiles Artículos
        ' Like the blank entry in CheckedList6, this one holds a position. Removing it shifts the
        ' indices of every entry below it in CheckedList3.
        Me.CheckedList3.Items.Add(" ", False)
        Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5567), False)    ' Mano de Obra 
        Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5568), False)    ' Materiales
        Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5569), False)    ' Operaciones 
        Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5570), False)    ' Agrupaciones por lineas
        Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5571), False)    ' Agrupaciones por familias
        Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5592), False)    ' Agrupaciones de Familias
        Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5572), False)    ' Agrupaciones de Servicios
        Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5573), False)    ' Unidades logísticas
        Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(20439), False)    ' Bultos Disponibles 
        Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(20658), False)    ' Descargas de Archivos
        Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(22825), False) ' Fechas Pendientes

        ' Every entry in the expenses list is literal text, so none of it is translated.
        Me.CheckedList10.Items.Add("Medios de Pago", False)
        Me.CheckedList10.Items.Add("Tipos de Gastos", False)
        Me.CheckedList10.Items.Add("Facturas de Gastos", False)
        Me.CheckedList10.Items.Add("Transferencias SEPA", False)

    End Sub

End Class
