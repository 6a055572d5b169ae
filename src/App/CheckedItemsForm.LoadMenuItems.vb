Imports Traducs.Traducs

Partial Public Class CheckedItemsForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Fills each checklist with one entry per menu option, grouped by area. Items.Add appends, so
    ''' an entry's index in its list follows the order of these lines. Inserting, removing or moving
    ''' a line shifts the index of every later entry in that same list. Nothing is cleared first, so
    ''' a second call would append a second copy of every entry. Every entry starts unchecked.
    ''' </summary>
    Private Sub LoadMenuItems()

        ' CheckedList2 gets only these five entries, so its indexes run from 0 to 4.
        CheckedList2.Items.Add(Traduc(5484), False) 'ultimos ventas
        CheckedList2.Items.Add(Traduc(5485), False) 'financiado clientes
        CheckedList2.Items.Add(Traduc(14346), False) 'Últimos Pedidos Venta
        CheckedList2.Items.Add(Traduc(14348), False) 'últimos albaranes de Compra
        CheckedList2.Items.Add(Traduc(20441), False) 'Últimas Facturas de Compra
        CheckedList1.Items.Add(Traduc(764), False)  'seleccion de registros facurados
        ' The translated text 1429 is used as a composite format string, and the short tax name
        ' from AppState.GeneralParams is its only argument, so {0} in the text becomes that
        ' name. If a translation holds a placeholder such as {1} or an unescaped brace,
        ' String.Format throws a FormatException and none of the later entries or lists get
        ' filled.
        CheckedList1.Items.Add(String.Format(Traduc(1429), AppState.GeneralParams.Nombre_Impuesto_Corto), False) 'Liquidación de impuestos
        CheckedList1.Items.Add(Traduc(1426), False) 'Informes de liquidación de impuestos
        CheckedList1.Items.Add(Traduc(3557), False) 'Errores en el Cálculo del Impuesto
        CheckedList1.Items.Add(Traduc(2228), False) 'Ventas por Provincia de Destino
        CheckedList1.Items.Add(Traduc(5486), False)  'Plataformas Digitales OSS
        CheckedList1.Items.Add(Traduc(1914), False) 'Exportación Libros IVA
        CheckedList1.Items.Add(Traduc(988), False)  'Preregistros IVA
        CheckedList1.Items.Add(Traduc(2911), False) 'Liquidación de Licencias TPV
        CheckedList1.Items.Add(Traduc(1906), False)  'Liquidación de IVA
        CheckedList1.Items.Add(Traduc(14752), False) 'Liquidación Punto Verde
        CheckedList5.Items.Add(Traduc(242), False) 'articulos
        CheckedList5.Items.Add(Traduc(229), False) 'perfil
        CheckedList5.Items.Add(Traduc(5489), False)  'Clientes de Ventas
        CheckedList5.Items.Add(Traduc(3062), False)   'capitulos presupuestos (proveedores
        CheckedList5.Items.Add(Traduc(2532), False)   'Posibles Clientes
        CheckedList5.Items.Add(Traduc(5492), False)  'contactos Telefonicos de Clientes
        CheckedList5.Items.Add(Traduc(5493), False)   'consultas listas
        CheckedList5.Items.Add(Traduc(2584), False) 'copiar datos cliente
        CheckedList5.Items.Add(Traduc(3600), False)   'Artículos Instalados
        CheckedList5.Items.Add(Traduc(13950), False) 'Mailing
        CheckedList5.Items.Add(Traduc(13934), False) 'Cambio Rápido Precios Avanzados
        CheckedList5.Items.Add(Traduc(14747), False) 'Clientes Finales
        ' This label is literal text rather than a Traduc number, so it reads the same whatever
        ' the user's language. The same holds for the other quoted labels in these lists.
        CheckedList5.Items.Add("Packs", False)
        CheckedList5.Items.Add(Traduc(15462), False)  ' Contratos de Mantenimiento
        CheckedList5.Items.Add(Traduc(15622), False)  ' Inventario de CESPA
        CheckedList5.Items.Add(Traduc(15623), False) 'Inventario de Cobros Revisiones Anuales
        CheckedList5.Items.Add(Traduc(15624), False) 'Inventario de Mantenimiento y Servicios
        CheckedList5.Items.Add(Traduc(16118), False) 'Cambiar código de comercial asociado a artículos
        CheckedList5.Items.Add(Traduc(20692), False) 'Orden de los artículos en las categorías
        CheckedList5.Items.Add(Traduc(21020), False)
        CheckedList5.Items.Add("Modificación Precios Artículo/Perfil", False) 'Modificación Precios Artículo/Perfil

        ' Everything from here through the untranslated "Plantillas Recurrentes" entry goes into
        ' the single CheckedList9. The blank line in between does not start a new list.
        CheckedList9.Items.Add(Traduc(1836), False)   'cobros en neto
        CheckedList9.Items.Add(Traduc(1915), False)  'pagos
        CheckedList9.Items.Add(Traduc(1903), False) ' CONFIRMING 20/4/2010
        CheckedList9.Items.Add(Traduc(1912), False)   'usuarios con cuenta en banco
        CheckedList9.Items.Add(Traduc(5583), False)   'Descuentos de Confirming
        CheckedList9.Items.Add(Traduc(1896), False)   'efectos recibidos de clientes
        CheckedList9.Items.Add(Traduc(1908), False)   ' efectos a pagar
        CheckedList9.Items.Add(Traduc(1910), False)   'efectos cerrados o ya descontados
        CheckedList9.Items.Add(Traduc(1895), False)    'bancos
        CheckedList9.Items.Add(Traduc(237), False)    'remesas de facturas de venta de efectos
        CheckedList9.Items.Add(Traduc(5589), False)    'Domiciliaciones Bancarias de Cobro (brasil)
        CheckedList9.Items.Add(Traduc(628), False) 'Remesas de Confirmings
        CheckedList9.Items.Add(Traduc(471), False) ' Pagarés Emitidos

        CheckedList9.Items.Add(Traduc(123), False)    'cuentas bancarias
        CheckedList9.Items.Add(Traduc(1224), False)      'cajas
        CheckedList9.Items.Add(Traduc(5584), False)    'libro ventas
        CheckedList9.Items.Add(Traduc(5585), False)    'libro compras
        CheckedList9.Items.Add(Traduc(4573), False)    ' informe facturas recibidas
        CheckedList9.Items.Add(Traduc(598), False)    'cobros en mano
        CheckedList9.Items.Add(Traduc(5586), False)    'Efectos Excluidos del Libro Riesgo (Reclamaciones Judiciales)
        CheckedList9.Items.Add(Traduc(5587), False)    'Efectos Excluidos del Libro Riesgo (Dudoso Cobro)
        CheckedList9.Items.Add(Traduc(5588), False)    'Efectos Excluidos del Libro Riesgo (Vencidos Posting Device)
        CheckedList9.Items.Add("Plantillas Recurrentes", False)

        CheckedList4.Items.Add(Traduc(2379), False)
        CheckedList4.Items.Add(Traduc(14343), False)
        CheckedList4.Items.Add(Traduc(14344), False)


        CheckedList7.Items.Add(Traduc(266), False)    'proveedores
        CheckedList7.Items.Add(Traduc(3254), False)    ' Grupos de Proveedores
        CheckedList7.Items.Add(Traduc(3669), False)    ' Tipos de Gasto
        CheckedList7.Items.Add(Traduc(245), False)    'pedidos
        CheckedList7.Items.Add(Traduc(269), False)     '  facuras
        CheckedList7.Items.Add(Traduc(5498), False)    'cliente
        ' This entry uses a different text number from the one above, so it is a separate row with
        ' its own index, whatever the note beside it says.
        CheckedList7.Items.Add(Traduc(5499), False)    'cliente
        CheckedList7.Items.Add(Traduc(5500), False)    'proveedor
        CheckedList7.Items.Add(Traduc(1137), False)    'Contactos con Proveedores
        CheckedList7.Items.Add(Traduc(5501), False)    'Facturación en una Dirección Diferente
        CheckedList7.Items.Add(Traduc(5502), False)    'Enviar Presupuesto por email
        ' Texts 628, 123 and 1224 are also added to CheckedList9. Each list keeps its own entry
        ' and its own check state, so marking the option here does not mark it there.
        CheckedList7.Items.Add(Traduc(628), False)    'Remesas de Confirmings
        CheckedList7.Items.Add(Traduc(123), False)    'banco
        CheckedList7.Items.Add(Traduc(1224), False)    'caja
        CheckedList7.Items.Add(Traduc(5503), False)    'impresión de entregas de artículos marcados como lista
        CheckedList7.Items.Add(Traduc(584), False)    'información capitulo
        CheckedList7.Items.Add(Traduc(1061), False)    'impresion de pedidos, proforma etc
        CheckedList7.Items.Add(Traduc(5504), False)    'Información Vencimientos
        CheckedList7.Items.Add(Traduc(5505), False)    'Información Varios
        CheckedList7.Items.Add(Traduc(5506), False)    'Información Peso Bruto
        CheckedList7.Items.Add(Traduc(5507), False)    'Información Medios de Pago
        CheckedList7.Items.Add(Traduc(5508), False)    'Información Varios Impuestos
        CheckedList7.Items.Add(Traduc(5509), False)    'Información Embalaje
        CheckedList7.Items.Add(Traduc(929), False)
        CheckedList7.Items.Add(Traduc(5510), False)    'Información de Previsión
        CheckedList7.Items.Add(Traduc(5511), False)    'Información Configuracion Ticket
        CheckedList7.Items.Add(Traduc(2390), False)    'directorios
        CheckedList7.Items.Add(Traduc(5512), False)    'Cambio fecha
        CheckedList7.Items.Add(Traduc(5513), False)    'Pagos con retención
        CheckedList7.Items.Add(Traduc(5590), False)    'Pagos por caja
        CheckedList7.Items.Add(Traduc(5591), False)    'Pagos por banco
        CheckedList7.Items.Add(Traduc(5514), False)    'Pagos Por Tarjeta De Credito - 1707
        CheckedList7.Items.Add(Traduc(19183), False)    'Transferencias SEPA
        CheckedList7.Items.Add(Traduc(5516), False)    'Cambio Cuenta Bancaria
        CheckedList7.Items.Add(Traduc(5517), False) 'debe a proveedores
        CheckedList7.Items.Add(Traduc(13658), False) ' Comprometidos
        CheckedList7.Items.Add(Traduc(13783), False) ' Presupuestos
        CheckedList7.Items.Add(Traduc(15714), False) ' Top Compras
        CheckedList7.Items.Add(Traduc(20323), False) ' Importes Pagados
        CheckedList7.Items.Add("Pagos Facturas Compra", False)

        CheckedList8.Items.Add(Traduc(5518), False) ' notas de regalo ventas: clientes (uno sin factura, es un vale regalo)
        CheckedList8.Items.Add(Traduc(2637), False) ' recibir notas de regalo emitidas (vales regalo)
        CheckedList8.Items.Add(Traduc(5519), False) ' facturas sin albaran, que no van a "movimientos clientes
        CheckedList8.Items.Add(Traduc(2498), False) ' traspasos ventas
        CheckedList8.Items.Add(Traduc(13606), False) 'Liquidaciones de Comisiones de Ventas
        CheckedList8.Items.Add(Traduc(22826), False) 'Control de Facturas de Servicio
        CheckedList8.Items.Add(Traduc(16076), False) ' Sorteos
        ' Texts 22818 and 22819 have no note beside them; the row shows whatever the current
        ' translation of that number says.
        CheckedList8.Items.Add(Traduc(22818), False)

        CheckedList8.Items.Add(Traduc(20438), False) ' Ventas Intracomunitarias
        CheckedList8.Items.Add(Traduc(21868), False) 'Ventas Unificadas
        CheckedList8.Items.Add(Traduc(22819), False)

        CheckedList6.Items.Add(Traduc(5520), False)  'Envio de Faxes Automaticos
        CheckedList6.Items.Add(Traduc(5521), False)  'Generación de Codigos de Barras
        CheckedList6.Items.Add(Traduc(5522), False)  'Varios
        CheckedList6.Items.Add(Traduc(5523), False)  'Mantenimiento Registros
        CheckedList6.Items.Add(Traduc(5524), False)     'Tablas Auxiliares
        CheckedList6.Items.Add(Traduc(5525), False)   'copias de seguridad
        CheckedList6.Items.Add(Traduc(2372), False)
        CheckedList6.Items.Add(Traduc(5527), False)   'Compras
        CheckedList6.Items.Add(Traduc(5528), False)   'Comunicaciones
        CheckedList6.Items.Add(Traduc(5529), False)   'Gastos
        CheckedList6.Items.Add(Traduc(3247), False)   'Pedidos
        CheckedList6.Items.Add(Traduc(5530), False)   'Presupestos
        CheckedList6.Items.Add(Traduc(5531), False)   'Remesas
        CheckedList6.Items.Add(Traduc(5532), False)   'Stock
        CheckedList6.Items.Add(Traduc(5533), False)   'Tesoreria
        CheckedList6.Items.Add(Traduc(5534), False)   'Sincronizaciones
        CheckedList6.Items.Add(Traduc(5535), False)    'Ventas
        CheckedList6.Items.Add(Traduc(5536), False)  'Control Documental

        CheckedList6.Items.Add(Traduc(5537), False)  'Asistencia Teléfonica
        CheckedList6.Items.Add(Traduc(176), False)    'Productos/Artículos
        CheckedList6.Items.Add(Traduc(5538), False)   'Consistencia de Datos
        CheckedList6.Items.Add(Traduc(5539), False)   'Tarifas
        CheckedList6.Items.Add(Traduc(5540), False)  'Nóminas

        CheckedList6.Items.Add(Traduc(5542), False)   'Transportes
        CheckedList6.Items.Add(Traduc(1201), False)   'Cierre Ejercicio
        ' The text numbers in CheckedList6 skip several values between neighbouring entries. Only
        ' the numbers passed here decide what each row shows, and the position of each line
        ' decides its index.
        CheckedList6.Items.Add(Traduc(5544), False)
        CheckedList6.Items.Add(Traduc(2322), False)    'actualizar numerador
        CheckedList6.Items.Add(Traduc(5546), False)    'Cambio de numerador
        CheckedList6.Items.Add(Traduc(1814), False)  'opciones
        CheckedList6.Items.Add(Traduc(5547), False)  'configuracion datos empresas
        CheckedList6.Items.Add(Traduc(2366), False)  ' Altas de Usuarios
        CheckedList6.Items.Add(Traduc(5548), False)  'cambios realizados en los projectbases
        CheckedList6.Items.Add(Traduc(5549), False)  'Activar Ejercicio Automaticamente
        CheckedList6.Items.Add(Traduc(5550), False) 'Mantenimiento Base de Datos Stocks
        CheckedList6.Items.Add(Traduc(5581), False)  'webservices
        CheckedList6.Items.Add(Traduc(5552), False) 'Limpieza Registros Facturación
        CheckedList6.Items.Add(Traduc(5553), False)  ' Listado Diferencias en Tablas auxiliares
        CheckedList6.Items.Add(Traduc(5554), False)  'Guardar Datos en TPV
        CheckedList6.Items.Add(Traduc(5555), False)  'Codigos de Barras
        CheckedList6.Items.Add(Traduc(5556), False)  'Precios Validos Ventas
        CheckedList6.Items.Add(Traduc(5557), False)  ' Precios Validos Compras
        CheckedList6.Items.Add(Traduc(5558), False) 'Cambio Base de Datos Facturación
        CheckedList6.Items.Add(Traduc(13505), False) 'Gestión Repercusiones
        CheckedList6.Items.Add(Traduc(14116), False) 'Copias Base de Datos Facturación
        CheckedList6.Items.Add(Traduc(14297), False) 'Cambios Realizados en Valores Tablas Auxiliares
        CheckedList6.Items.Add(Traduc(14288), False) 'Personalizar Campos Clientes Proveedores
        CheckedList6.Items.Add(Traduc(14482), False)   'Colaboradores
        ' This single-space entry shows as an almost blank row but still holds a position.
        ' Dropping it moves every later CheckedList6 entry up by one index.
        CheckedList6.Items.Add(" ", False)
        CheckedList6.Items.Add(Traduc(15123), False) 'Configurar Ventana Apuntes de Gastos
        CheckedList6.Items.Add(Traduc(15282), False) 'Resolver Problemas Perfiles en Presupuestos del Cliente
        CheckedList6.Items.Add(Traduc(15724), False) 'Poner Precios Coste a Otra Empresa
        CheckedList6.Items.Add(Traduc(15836), False) 'Renombrar Comercial
        CheckedList6.Items.Add(Traduc(15971), False) 'Resolución Problemas
        ' This entry uses a different text number from the previous line, so the two are separate
        ' rows even though their notes match.
        CheckedList6.Items.Add(Traduc(16287), False) 'Resolución Problemas
        CheckedList6.Items.Add(Traduc(20698), False) 'Importar Tarifas de Cliente
        CheckedList6.Items.Add(Traduc(20699), False) 'Lista de Tarifas de Cliente
        ' Text 22822 is a template that is filled with a different name here and again two lines
        ' below. One translation therefore yields two distinct rows, and editing that translation
        ' changes both. The same FormatException rule as the tax entry applies to every
        ' String.Format call in these lists.
        CheckedList6.Items.Add(String.Format(Traduc(22822), "Recever"), False)
        CheckedList6.Items.Add(Traduc(22820), False)
        CheckedList6.Items.Add(String.Format(Traduc(22822), "TicketBAI/Veri*Factu"), False)
        ' Texts 22823 and 22824 are templates in the same way. The names passed into them are
        ' plain literals, so they read the same in every language.
        CheckedList6.Items.Add(String.Format(Traduc(22823), "TicketBAI"), False)
        CheckedList6.Items.Add(String.Format(Traduc(22824), "TicketBAI/Veri*Factu"), False)
        CheckedList6.Items.Add(Traduc(22821), False)
        CheckedList6.Items.Add(Traduc(22472), False)
        CheckedList6.Items.Add(Traduc(22725), False)
        CheckedList6.Items.Add("Configuración AutoFactura", False)
        CheckedList6.Items.Add("Publicar AutoFactura", False)
        CheckedList6.Items.Add("Procesar AutoFactura", False)
        CheckedList6.Items.Add("Visor AutoFactura", False)
        CheckedList6.Items.Add("Configuración Adhoc", False)


        CheckedList3.Items.Add(Traduc(5559), False)  'eliminar asociaciones
        CheckedList3.Items.Add(Traduc(5560), False)    'medir toneladas
        CheckedList3.Items.Add(Traduc(5561), False)   'consumo
        CheckedList3.Items.Add(Traduc(5562), False)  'calcular gastos (obras)
        CheckedList3.Items.Add(Traduc(5563), False)  'ver proyecto
        CheckedList3.Items.Add(Traduc(5564), False) ' presupuestos constructor
        CheckedList3.Items.Add(Traduc(15945), False) 'Tarifas de Vacaciones
        ' As with the blank row in CheckedList6, this entry takes an index in CheckedList3, and
        ' every entry after it keeps its position only because this one is here.
        CheckedList3.Items.Add(" ", False)
        CheckedList3.Items.Add(Traduc(5567), False)  'seguimiento del material para la obra desde oficina o taller
        CheckedList3.Items.Add(Traduc(5568), False)  'control material obra
        CheckedList3.Items.Add(Traduc(5569), False)  'pedidos de oficina
        CheckedList3.Items.Add(Traduc(5570), False)  'traspasos de obra
        CheckedList3.Items.Add(Traduc(5571), False)  'movimientos de almacen
        CheckedList3.Items.Add(Traduc(5592), False) 'revision de diferencias de stock de maquinaria
        CheckedList3.Items.Add(Traduc(5572), False)  'costes
        CheckedList3.Items.Add(Traduc(5573), False)  'presupuestos constructor
        CheckedList3.Items.Add(Traduc(20439), False)  'Solicitudes de Material
        CheckedList3.Items.Add(Traduc(20658), False)  'Control Documental de Obra
        CheckedList3.Items.Add(Traduc(22825), False)  'Costes de Operarios

        ' Every CheckedList10 label is fixed text; nothing in this list goes through Traduc.
        CheckedList10.Items.Add("Medios de Pago", False)
        CheckedList10.Items.Add("Tipos de Gastos", False)
        CheckedList10.Items.Add("Facturas de Gastos", False)
        CheckedList10.Items.Add("Transferencias SEPA", False)


    End Sub

End Class
