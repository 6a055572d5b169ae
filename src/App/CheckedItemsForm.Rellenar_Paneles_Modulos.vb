Imports CapaUtil.Utilidades
Imports System.Windows.Forms
Imports FormsBasicos
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient
Imports CapaDatos
Imports Traducs.Traducs
Imports CapaUtil
Imports CapaUtil.Utilidades.Texto

Partial Public Class CheckedItemsForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region "PARTE PRIVADA"

    ''' <summary>
    ''' Fills every module list for the full edition. Each call only appends items and never clears
    ''' them, so running this filler or the reduced one a second time on the same form adds a second
    ''' copy of every entry. The False argument makes every item start unticked.
    ''' </summary>
    Private Sub Rellenar_Paneles_Modulos_Completo()

        'Seccion
        Me.CheckedList2.Items.Add(Traduc(5484), False) 'Artículos
        ' Items.Add appends to the end, so an item's index is its place in this sequence. Here
        ' Traduc(20441) lands at index 4. In the reduced filler it lands at index 2, because
        ' Traduc(14346) and Traduc(14348) are left out. Inserting or removing a line shifts the
        ' index of every later item in the same list.
        Me.CheckedList2.Items.Add(Traduc(5485), False) 'Gastos/Servicios
        Me.CheckedList2.Items.Add(Traduc(14346), False) 'Recetas compuestas (nuevo)
        Me.CheckedList2.Items.Add(Traduc(14348), False) 'Fichas Técnicas (nuevo)
        Me.CheckedList2.Items.Add(Traduc(20441), False) 'Bateria de Fórmula de Compra
        'Facturación'
        Me.CheckedList1.Items.Add(Traduc(764), False) 'Facturas de Ventas
        ' String.Format puts the short tax name read from AppState.GeneralParams into the {0}
        ' slot of the text from Traduc(1429). For example, the text "Liquidaciones {0}" with the
        ' name "IGIC" gives "Liquidaciones IGIC". If the text has no {0}, the name is silently
        ' dropped. A {1} or higher placeholder, or an unmatched brace, throws FormatException;
        ' filling then stops here and this list and all later lists stay incomplete. The name is
        ' read once, so the label does not follow later changes to it.
        Me.CheckedList1.Items.Add(String.Format(Traduc(1429), AppState.GeneralParams.Nombre_Impuesto_Corto), False) 'Liquidaciones IGIC
        Me.CheckedList1.Items.Add(Traduc(1426), False) 'Libro de Facturas de Ventas
        Me.CheckedList1.Items.Add(Traduc(3557), False) 'Libro Facturas de Compras
        Me.CheckedList1.Items.Add(Traduc(2228), False) 'Recargo de Equivalencia
        Me.CheckedList1.Items.Add(Traduc(5486), False) 'Facturas Rormato Corto
        Me.CheckedList1.Items.Add(Traduc(1914), False) 'Facturación de alquileres
        Me.CheckedList1.Items.Add(Traduc(1901), False) 'Facturas Abonos
        Me.CheckedList1.Items.Add(Traduc(988), False) 'Alquiler
        Me.CheckedList1.Items.Add(Traduc(237), False) 'Servicios
        Me.CheckedList1.Items.Add(Traduc(2911), False) 'Contratos
        Me.CheckedList1.Items.Add(Traduc(1906), False) 'Documentos Imprimibles de Facturación
        Me.CheckedList1.Items.Add(Traduc(213), False) 'Conceptos Fijos
        Me.CheckedList1.Items.Add(Traduc(5488), False) 'Conceptos Recargos
        Me.CheckedList1.Items.Add(Traduc(14752), False) 'Rendimiento IRPF
        'Compras
        Me.CheckedList5.Items.Add(Traduc(242), False) 'Compras
        Me.CheckedList5.Items.Add(Traduc(229), False) 'Documentos imprimibles de Compra
        Me.CheckedList5.Items.Add(Traduc(5489), False) 'Pedidos a proveedor
        Me.CheckedList5.Items.Add(Traduc(3062), False) 'Albaranes Compra
        Me.CheckedList5.Items.Add(Traduc(2532), False) 'Facturas Compra
        Me.CheckedList5.Items.Add(Traduc(5492), False) 'Facturas Compra Calculadora
        Me.CheckedList5.Items.Add(Traduc(5493), False) 'Facturas Compra Formato Corto
        Me.CheckedList5.Items.Add(Traduc(3600), False) 'Abonos de Compra
        Me.CheckedList5.Items.Add(Traduc(13950), False) 'Libro de Facturas de Compra
        Me.CheckedList5.Items.Add(Traduc(13934), False) 'Libro Facturas de Venta/Alquileres/Servicios
        Me.CheckedList5.Items.Add(Traduc(14747), False) 'Retención IRPF
        ' A literal label does not go through Traduc. It shows exactly this text whatever Traduc
        ' returns for the entries around it. The same applies to the other literal entries in
        ' these lists.
        Me.CheckedList5.Items.Add("Packs", False)
        Me.CheckedList5.Items.Add(Traduc(15462), False) 'Revalorizaciones de precios
        Me.CheckedList5.Items.Add(Traduc(15622), False) 'Revalorizaciones Histórico
        Me.CheckedList5.Items.Add(Traduc(15623), False) 'Revalorizaciones a SAT
        Me.CheckedList5.Items.Add(Traduc(15624), False) 'Revalorizaciones a Proveedor/Pedidos
        Me.CheckedList5.Items.Add(Traduc(16285), False) 'Facturas de Gastos
        Me.CheckedList5.Items.Add(Traduc(20692), False) '4.Ordenación de Compra
        Me.CheckedList5.Items.Add(Traduc(21020), False)
        ' This literal is the last entry of CheckedList5 in both editions. Its index still differs
        ' between them, because the entries before it differ.
        Me.CheckedList5.Items.Add("Modificación Precios Artículo/Perfil", False)
        'impagos-Remesas
        Me.CheckedList4.Items.Add(Traduc(2379), False) 'Impagos
        Me.CheckedList4.Items.Add(Traduc(14343), False) 'Remesas
        Me.CheckedList4.Items.Add(Traduc(14344), False) 'Fichero Norma SEPA
        'Tesoreria
        Me.CheckedList7.Items.Add(Traduc(266), False) 'Apuntes Contable de Tesorería
        Me.CheckedList7.Items.Add(Traduc(3254), False) 'Prevision Tesorería
        Me.CheckedList7.Items.Add(Traduc(3669), False) 'Movimientos Periodicos
        Me.CheckedList7.Items.Add(Traduc(245), False) 'Caja
        Me.CheckedList7.Items.Add(Traduc(269), False) 'Efectos
        Me.CheckedList7.Items.Add(Traduc(5498), False) 'Ingresos en Bancos
        Me.CheckedList7.Items.Add(Traduc(5499), False) 'Remesas de Cheques y efectos
        Me.CheckedList7.Items.Add(Traduc(5500), False) 'Nóminas
        Me.CheckedList7.Items.Add(Traduc(1137), False) 'Listados Contables
        Me.CheckedList7.Items.Add(Traduc(5501), False) 'Listados
        Me.CheckedList7.Items.Add(Traduc(5502), False) 'Maestras Contables Tesorería
        Me.CheckedList7.Items.Add(Traduc(628), False) 'Clientes
        Me.CheckedList7.Items.Add(Traduc(123), False) 'Proveedores
        Me.CheckedList7.Items.Add(Traduc(1224), False) 'Proyectos
        Me.CheckedList7.Items.Add(Traduc(5503), False) 'Empresas Colaboradoras
        Me.CheckedList7.Items.Add(Traduc(584), False) 'Bancos
        Me.CheckedList7.Items.Add(Traduc(1061), False) 'Cuentas Bancarias
        Me.CheckedList7.Items.Add(Traduc(5504), False) 'Tipos de Gasto
        Me.CheckedList7.Items.Add(Traduc(5505), False) 'Formas de Pago
        Me.CheckedList7.Items.Add(Traduc(5506), False) 'Configuración Gastos
        Me.CheckedList7.Items.Add(Traduc(5507), False) 'Administración de Gastos
        Me.CheckedList7.Items.Add(Traduc(5508), False) 'Asignación Gastos
        Me.CheckedList7.Items.Add(Traduc(5509), False) 'Facturas de Gastos
        Me.CheckedList7.Items.Add(Traduc(929), False) 'Abono Caja
        Me.CheckedList7.Items.Add(Traduc(5510), False) 'Recibo Caja
        Me.CheckedList7.Items.Add(Traduc(5511), False) 'Gastos I+D
        Me.CheckedList7.Items.Add(Traduc(2390), False) 'Conceptos Contables
        Me.CheckedList7.Items.Add(Traduc(5512), False) 'Ámbitos de Aplicación
        Me.CheckedList7.Items.Add(Traduc(5513), False) 'Estructuras Contables
        Me.CheckedList7.Items.Add(Traduc(5514), False) 'Bases de Reparto
        Me.CheckedList7.Items.Add(Traduc(19183), False) 'Valores por Defecto
        Me.CheckedList7.Items.Add(Traduc(5516), False) 'Ejercicios Contables
        Me.CheckedList7.Items.Add(Traduc(5517), False) 'Balances
        Me.CheckedList7.Items.Add(Traduc(13658), False) 'Regularización IVA
        Me.CheckedList7.Items.Add(Traduc(13783), False) 'CTATran
        Me.CheckedList7.Items.Add(Traduc(15714), False) 'Sugerencias de Pagos
        Me.CheckedList7.Items.Add(Traduc(20323), False) 'Asignación de Gastos
        ' A literal entry, added last in CheckedList7 in both editions, so its index changes with
        ' the number of entries above it.
        Me.CheckedList7.Items.Add("Pagos Facturas Compra", False)
        'Contabilidad
        Me.CheckedList8.Items.Add(Traduc(5518), False) 'Apuntes
        Me.CheckedList8.Items.Add(Traduc(2637), False) 'Regularización
        Me.CheckedList8.Items.Add(Traduc(5519), False) 'Generación Contable
        Me.CheckedList8.Items.Add(Traduc(2498), False) 'Listados Contables
        Me.CheckedList8.Items.Add(Traduc(13606), False) 'Informes de Impuestos
        ' This entry exists only in the full edition, at index 5 of CheckedList8. In the reduced
        ' filler the entries from Traduc(16076) on sit one index lower.
        Me.CheckedList8.Items.Add(Traduc(22826), False) 'Mantenimiento TicketBAI/Veri*Factu
        Me.CheckedList8.Items.Add(Traduc(16076), False) 'Datos generación
        Me.CheckedList8.Items.Add(Traduc(22818), False) 'Pago Multiple Tickets
        Me.CheckedList8.Items.Add(Traduc(20438), False) 'Maestras Contables
        Me.CheckedList8.Items.Add(Traduc(21868), False) 'Control contable Importaciones
        Me.CheckedList8.Items.Add(Traduc(22819), False) 'Dep ósitos
        'Maestras
        Me.CheckedList6.Items.Add(Traduc(5520), False) 'Maestras Fermas Comercio
        Me.CheckedList6.Items.Add(Traduc(5521), False) 'Maestras Generales
        Me.CheckedList6.Items.Add(Traduc(5522), False) 'Maestras Contabilidad/FI
        Me.CheckedList6.Items.Add(Traduc(5523), False) 'Maestras Control Caja
        Me.CheckedList6.Items.Add(Traduc(5524), False) 'Maestras Produccion
        Me.CheckedList6.Items.Add(Traduc(5525), False) 'Maestras Repartidores
        Me.CheckedList6.Items.Add(Traduc(2372), False) 'Maestras Exportar/Impotar
        Me.CheckedList6.Items.Add(Traduc(5527), False) 'Maestras Articulos
        Me.CheckedList6.Items.Add(Traduc(5528), False) 'Maestra Familias Articulos
        Me.CheckedList6.Items.Add(Traduc(5529), False) 'Maestra Contadores
        Me.CheckedList6.Items.Add(Traduc(3247), False) 'Maestras Talonarios
        Me.CheckedList6.Items.Add(Traduc(5530), False) 'Plantillas
        Me.CheckedList6.Items.Add(Traduc(5531), False) 'Maestras Presupuestadores
        Me.CheckedList6.Items.Add(Traduc(5532), False) 'Maestras Vendedores
        Me.CheckedList6.Items.Add(Traduc(5533), False) 'Maestras Formpas de Pago
        Me.CheckedList6.Items.Add(Traduc(5534), False) 'Maestras Transportistas
        Me.CheckedList6.Items.Add(Traduc(5535), False) 'Maestras Proveedores
        Me.CheckedList6.Items.Add(Traduc(5536), False) 'Maestras Organización Indsutrial
        Me.CheckedList6.Items.Add(Traduc(5537), False) 'Maestras Perfiles aluminio/Pvc
        Me.CheckedList6.Items.Add(Traduc(176), False) 'Monedas
        Me.CheckedList6.Items.Add(Traduc(5538), False) 'Maestras Formas Calculo precios
        Me.CheckedList6.Items.Add(Traduc(5539), False) 'Maestras Modificar e Incrementar Precios
        Me.CheckedList6.Items.Add(Traduc(5540), False) 'Maestras Descuentos Promociones
        Me.CheckedList6.Items.Add(Traduc(5542), False) 'Maestras Tarifas
        Me.CheckedList6.Items.Add(Traduc(1201), False) 'Maestras Tipos de Iva
        Me.CheckedList6.Items.Add(Traduc(5544), False) 'Maestras Recargo de Equivalencia
        Me.CheckedList6.Items.Add(Traduc(2322), False) 'Pruebas EDI
        Me.CheckedList6.Items.Add(Traduc(5546), False) 'Maestras Recargo de Provincias
        Me.CheckedList6.Items.Add(Traduc(1814), False) 'Maestras Transportistas
        Me.CheckedList6.Items.Add(Traduc(5547), False) 'Maestras Servicios
        Me.CheckedList6.Items.Add(Traduc(5548), False) 'Maestras Calculo Precio Ventas
        Me.CheckedList6.Items.Add(Traduc(5549), False) 'Maestras Máquinas
        Me.CheckedList6.Items.Add(Traduc(5550), False) 'Maestras Tiendas
        Me.CheckedList6.Items.Add(Traduc(5581), False) 'Maestras Impresoras
        Me.CheckedList6.Items.Add(Traduc(5552), False) 'Maestras Externas Descuentos
        Me.CheckedList6.Items.Add(Traduc(5553), False) 'Maestras Externas Recargos de Envio
        Me.CheckedList6.Items.Add(Traduc(5554), False) 'Maestras Externas Margenes
        Me.CheckedList6.Items.Add(Traduc(5555), False) 'Maestras Externas Portes
        Me.CheckedList6.Items.Add(Traduc(5556), False) 'Maestras Externas Distantas de Portes
        Me.CheckedList6.Items.Add(Traduc(5557), False) 'Maestras Externas Envases
        Me.CheckedList6.Items.Add(Traduc(5558), False) 'Plazos Portes
        Me.CheckedList6.Items.Add(Traduc(13505), False) 'Centros Trabajo
        Me.CheckedList6.Items.Add(Traduc(14116), False) 'Ciudades del Pais
        Me.CheckedList6.Items.Add(Traduc(14297), False) 'Secciones de almacén
        Me.CheckedList6.Items.Add(Traduc(14288), False) 'Pasillos de almacén
        Me.CheckedList6.Items.Add(Traduc(14482), False) 'Ubicaciones de almacén
        ' The single-space entry works as a visual spacer, but it is still a normal, tickable item
        ' with its own index. It is index 46 here and index 44 in the reduced filler, which leaves
        ' out Traduc(14297) and Traduc(14288). Removing the spacer shifts every later entry in
        ' CheckedList6 down by one.
        Me.CheckedList6.Items.Add(" ", False)
        Me.CheckedList6.Items.Add(Traduc(15123), False) 'Maestras Mandatos SEPA
        Me.CheckedList6.Items.Add(Traduc(15282), False) 'Modos de Envíos
        Me.CheckedList6.Items.Add(Traduc(15724), False) 'Inventario y Pérdidas
        Me.CheckedList6.Items.Add(Traduc(15836), False) 'Países del Mundo
        Me.CheckedList6.Items.Add(Traduc(15971), False) 'Autofacturación
        Me.CheckedList6.Items.Add(Traduc(16287), False) 'Bancos Autofacturación
        Me.CheckedList6.Items.Add(Traduc(20698), False) 'Ayudas Mantenimientos
        Me.CheckedList6.Items.Add(Traduc(20699), False) 'Ayudas Valores
        ' Traduc(22822) serves as a template twice, here and two lines below, with different
        ' arguments. One text gives two separate entries only if it contains {0}; without it, both
        ' entries come out with identical text.
        Me.CheckedList6.Items.Add(String.Format(Traduc(22822), "Recever"), False) 'Configuración TicketBAI
        Me.CheckedList6.Items.Add(Traduc(22820), False) 'Puntos de Emisión (TicketBAI y Veri*Factu)
        Me.CheckedList6.Items.Add(String.Format(Traduc(22822), "TicketBAI/Veri*Factu"), False) 'Configuración Veri*Factu
        ' Traduc(22823) and Traduc(22824) are formatted the same way. An unexpected placeholder in
        ' either text raises FormatException and stops the rest of this filler.
        Me.CheckedList6.Items.Add(String.Format(Traduc(22823), "TicketBAI"), False) 'Ejercicios Cerrados
        Me.CheckedList6.Items.Add(String.Format(Traduc(22824), "TicketBAI/Veri*Factu"), False) 'Declaraciones
        Me.CheckedList6.Items.Add(Traduc(22821), False) 'Facturas No Emitidas
        Me.CheckedList6.Items.Add(Traduc(22472), False) 'Visor Fichero Seguro
        Me.CheckedList6.Items.Add(Traduc(22725), False) 'Generación Informe Veri*Factu
        ' These five literal entries close CheckedList6 in both editions. They keep their fixed
        ' text whatever Traduc returns.
        Me.CheckedList6.Items.Add("Configuración AutoFactura", False)
        Me.CheckedList6.Items.Add("Publicar AutoFactura", False)
        Me.CheckedList6.Items.Add("Procesar AutoFactura", False)
        Me.CheckedList6.Items.Add("Visor AutoFactura", False)
        Me.CheckedList6.Items.Add("Configuración Adhoc", False)
        'Informacion
        Me.CheckedList3.Items.Add(Traduc(5559), False) 'Pantalla Informacion
        Me.CheckedList3.Items.Add(Traduc(5560), False) 'Kardex
        Me.CheckedList3.Items.Add(Traduc(5561), False) 'Disponibiliades
        Me.CheckedList3.Items.Add(Traduc(5562), False) 'Estados de Pedidos
        Me.CheckedList3.Items.Add(Traduc(5563), False) 'Estados de Presupuestos
        Me.CheckedList3.Items.Add(Traduc(5564), False) 'Expedientes
        Me.CheckedList3.Items.Add(Traduc(15945), False) 'Circuito Envases
        ' This spacer is index 7 and closes the first group. The second spacer, at index 13, comes
        ' before Traduc(5572). Both fillers put the spacers at the same indices, because the
        ' CheckedList3 entries before them are identical.
        Me.CheckedList3.Items.Add(" ", False)
        Me.CheckedList3.Items.Add(Traduc(5567), False)  'Informes de Gestion
        Me.CheckedList3.Items.Add(Traduc(5568), False) 'Clientes
        Me.CheckedList3.Items.Add(Traduc(5569), False) 'Productos
        Me.CheckedList3.Items.Add(Traduc(5570), False) 'Proveedores
        Me.CheckedList3.Items.Add(Traduc(5571), False) 'Desgloses
        Me.CheckedList3.Items.Add(" ", False)
        Me.CheckedList3.Items.Add(Traduc(5572), False) 'Informes Especiales
        Me.CheckedList3.Items.Add(Traduc(5573), False) 'Discrepancias
        Me.CheckedList3.Items.Add(Traduc(20439), False) '3.Recepción de Materiales
        Me.CheckedList3.Items.Add(Traduc(20658), False) 'Planes de Cargas
        Me.CheckedList3.Items.Add(Traduc(22825), False) 'Control Bultos y Camiones
        'Liquidaciones
        Me.CheckedList10.Items.Add("Medios de Pago", False)
        Me.CheckedList10.Items.Add("Tipos de Gastos", False)
        Me.CheckedList10.Items.Add("Facturas de Gastos", False)
        Me.CheckedList10.Items.Add("Transferencias SEPA", False)

    End Sub

    ''' <summary>
    ''' Fills the same lists for the reduced edition. Many labels match the full filler, but their
    ''' positions do not, because several lists leave entries out or add others. The index of a
    ''' given label therefore depends on which edition filled the list. This filler also fills
    ''' CheckedList9, which the full filler never touches.
    ''' </summary>
    Private Sub Rellenar_Paneles_Modulos_Reducido()

        'Seccion
        Me.CheckedList2.Items.Add(Traduc(5484), False) 'Artículos
        Me.CheckedList2.Items.Add(Traduc(5485), False) 'Gastos/Servicios
        ' Traduc(20441) is index 2 here and index 4 in the full edition, since the two entries
        ' before it are not added in this edition.
        Me.CheckedList2.Items.Add(Traduc(20441), False) 'Bateria de Fórmula de Compra
        'Facturación'
        Me.CheckedList1.Items.Add(Traduc(764), False) 'Facturas de Ventas
        ' Same String.Format rule as in the full filler. A FormatException here leaves
        ' CheckedList1 and every list after it only partly filled.
        Me.CheckedList1.Items.Add(String.Format(Traduc(1429), AppState.GeneralParams.Nombre_Impuesto_Corto), False) 'Liquidaciones IGIC
        Me.CheckedList1.Items.Add(Traduc(1426), False) 'Libro de Facturas de Ventas
        Me.CheckedList1.Items.Add(Traduc(3557), False) 'Libro Facturas de Compras
        Me.CheckedList1.Items.Add(Traduc(2228), False) 'Recargo de Equivalencia
        Me.CheckedList1.Items.Add(Traduc(5486), False) 'Facturas Rormato Corto
        Me.CheckedList1.Items.Add(Traduc(1914), False) 'Facturación de alquileres
        Me.CheckedList1.Items.Add(Traduc(988), False) 'Alquiler
        Me.CheckedList1.Items.Add(Traduc(2911), False) 'Contratos
        Me.CheckedList1.Items.Add(Traduc(1906), False) 'Documentos Imprimibles de Facturación
        ' The reduced edition takes this position's text from Traduc(3591), where the full filler
        ' uses Traduc(213). Matching the two editions by label text rather than key must allow for
        ' this.
        Me.CheckedList1.Items.Add(Traduc(3591), False) 'Conceptos Fijos
        Me.CheckedList1.Items.Add(Traduc(14752), False) 'Rendimiento IRPF
        'Compras
        Me.CheckedList5.Items.Add(Traduc(242), False) 'Compras
        Me.CheckedList5.Items.Add(Traduc(229), False) 'Documentos imprimibles de Compra
        Me.CheckedList5.Items.Add(Traduc(5489), False) 'Pedidos a proveedor
        Me.CheckedList5.Items.Add(Traduc(3062), False) 'Albaranes Compra
        Me.CheckedList5.Items.Add(Traduc(2532), False) 'Facturas Compra
        Me.CheckedList5.Items.Add(Traduc(5492), False) 'Facturas Compra Calculadora
        Me.CheckedList5.Items.Add(Traduc(5493), False) 'Facturas Compra Formato Corto
        Me.CheckedList5.Items.Add(Traduc(3600), False) 'Abonos de Compra
        ' From here to Traduc(2584) are entries that only the reduced edition adds to
        ' CheckedList5. Every later entry in this list therefore sits at a different index than in
        ' the full filler.
        Me.CheckedList5.Items.Add(Traduc(3766), False) 'Importar Facturas de Compra
        Me.CheckedList5.Items.Add(Traduc(5582), False) 'Renovar Facturas de Proveedores
        Me.CheckedList5.Items.Add(Traduc(2939), False) 'Mantenimiento
        Me.CheckedList5.Items.Add(Traduc(1895), False) 'Pagos de Albaranes de Compra
        Me.CheckedList5.Items.Add(Traduc(1908), False) 'Pago de Facturas de Compra
        Me.CheckedList5.Items.Add(Traduc(1910), False) 'Pago de Facturas de Compra
        Me.CheckedList5.Items.Add(Traduc(2584), False) 'Facturas de Compra 2002
        Me.CheckedList5.Items.Add(Traduc(13950), False) 'Libro de Facturas de Compra
        Me.CheckedList5.Items.Add(Traduc(13934), False) 'Libro Facturas de Venta/Alquileres/Servicios
        Me.CheckedList5.Items.Add(Traduc(14747), False) 'Retención IRPF
        Me.CheckedList5.Items.Add(Traduc(15462), False) 'Revalorizaciones de precios
        Me.CheckedList5.Items.Add(Traduc(15622), False) 'Revalorizaciones Histórico
        Me.CheckedList5.Items.Add(Traduc(15623), False) 'Revalorizaciones a SAT
        Me.CheckedList5.Items.Add(Traduc(15624), False) 'Revalorizaciones a Proveedor/Pedidos
        Me.CheckedList5.Items.Add(Traduc(20692), False) '4.Ordenación de Compra
        Me.CheckedList5.Items.Add("Modificación Precios Artículo/Perfil", False)
        'impagos-Remesas
        Me.CheckedList4.Items.Add(Traduc(2379), False) 'Impagos
        'Tesoreria
        Me.CheckedList7.Items.Add(Traduc(266), False) 'Apuntes Contable de Tesorería
        Me.CheckedList7.Items.Add(Traduc(3254), False) 'Prevision Tesorería
        Me.CheckedList7.Items.Add(Traduc(3669), False) 'Movimientos Periodicos
        Me.CheckedList7.Items.Add(Traduc(245), False) 'Caja
        Me.CheckedList7.Items.Add(Traduc(269), False) 'Efectos
        Me.CheckedList7.Items.Add(Traduc(5498), False) 'Ingresos en Bancos
        Me.CheckedList7.Items.Add(Traduc(5499), False) 'Remesas de Cheques y efectos
        Me.CheckedList7.Items.Add(Traduc(5500), False) 'Nóminas
        Me.CheckedList7.Items.Add(Traduc(5501), False) 'Listados
        Me.CheckedList7.Items.Add(Traduc(5502), False) 'Maestras Contables Tesorería
        Me.CheckedList7.Items.Add(Traduc(628), False) 'Clientes
        Me.CheckedList7.Items.Add(Traduc(123), False) 'Proveedores
        Me.CheckedList7.Items.Add(Traduc(1224), False) 'Proyectos
        Me.CheckedList7.Items.Add(Traduc(5503), False) 'Empresas Colaboradoras
        Me.CheckedList7.Items.Add(Traduc(584), False) 'Bancos
        Me.CheckedList7.Items.Add(Traduc(1061), False) 'Cuentas Bancarias
        Me.CheckedList7.Items.Add(Traduc(5504), False) 'Tipos de Gasto
        Me.CheckedList7.Items.Add(Traduc(5505), False) 'Formas de Pago
        Me.CheckedList7.Items.Add(Traduc(5506), False) 'Configuración Gastos
        Me.CheckedList7.Items.Add(Traduc(5507), False) 'Administración de Gastos
        Me.CheckedList7.Items.Add(Traduc(5508), False) 'Asignación Gastos
        Me.CheckedList7.Items.Add(Traduc(5509), False) 'Facturas de Gastos
        Me.CheckedList7.Items.Add(Traduc(929), False) 'Abono Caja
        Me.CheckedList7.Items.Add(Traduc(5510), False) 'Recibo Caja
        Me.CheckedList7.Items.Add(Traduc(5511), False) 'Gastos I+D
        Me.CheckedList7.Items.Add(Traduc(5512), False) 'Ámbitos de Aplicación
        Me.CheckedList7.Items.Add(Traduc(5513), False) 'Estructuras Contables
        Me.CheckedList7.Items.Add(Traduc(5514), False) 'Bases de Reparto
        Me.CheckedList7.Items.Add(Traduc(19183), False) 'Valores por Defecto
        Me.CheckedList7.Items.Add(Traduc(5516), False) 'Ejercicios Contables
        Me.CheckedList7.Items.Add(Traduc(5517), False) 'Balances
        Me.CheckedList7.Items.Add(Traduc(13658), False) 'Regularización IVA
        Me.CheckedList7.Items.Add(Traduc(15714), False) 'Sugerencias de Pagos
        Me.CheckedList7.Items.Add(Traduc(20323), False) 'Asignación de Gastos
        Me.CheckedList7.Items.Add("Pagos Facturas Compra", False)
        'Contabilidad
        Me.CheckedList8.Items.Add(Traduc(5518), False) 'Apuntes
        Me.CheckedList8.Items.Add(Traduc(2637), False) 'Regularización
        Me.CheckedList8.Items.Add(Traduc(5519), False) 'Generación Contable
        Me.CheckedList8.Items.Add(Traduc(2498), False) 'Listados Contables
        Me.CheckedList8.Items.Add(Traduc(13606), False) 'Informes de Impuestos
        Me.CheckedList8.Items.Add(Traduc(16076), False) 'Datos generación
        Me.CheckedList8.Items.Add(Traduc(22818), False) 'Pago Multiple Tickets
        Me.CheckedList8.Items.Add(Traduc(20438), False) 'Maestras Contables
        Me.CheckedList8.Items.Add(Traduc(21868), False) 'Control contable Importaciones
        Me.CheckedList8.Items.Add(Traduc(22819), False) 'Dep ósitos
        'Liquidaciones
        Me.CheckedList9.Items.Add(Traduc(1915), False) 'Liquidaciones IVA
        Me.CheckedList9.Items.Add(Traduc(1903), False) 'Documentos Imprimibles
        Me.CheckedList9.Items.Add(Traduc(1912), False) 'Balance de Situacion
        Me.CheckedList9.Items.Add(Traduc(5583), False) 'Gastos_Beneficios
        Me.CheckedList9.Items.Add(Traduc(1896), False) 'Cuenta de explotacion
        Me.CheckedList9.Items.Add(Traduc(237), False) 'Servicios
        ' Traduc(628), Traduc(123) and Traduc(1224) also appear in CheckedList7. Identical text in
        ' two lists means an entry is identified by its list as well as its label.
        Me.CheckedList9.Items.Add(Traduc(628), False) 'Clientes
        Me.CheckedList9.Items.Add(Traduc(123), False) 'Proveedores
        Me.CheckedList9.Items.Add(Traduc(1224), False) 'Proyectos
        Me.CheckedList9.Items.Add(Traduc(5584), False) 'Familias
        Me.CheckedList9.Items.Add(Traduc(5585), False) 'Comerciales
        Me.CheckedList9.Items.Add(Traduc(4573), False) 'Colaboradores
        Me.CheckedList9.Items.Add(Traduc(598), False) 'Centros de Coste
        Me.CheckedList9.Items.Add(Traduc(5586), False) 'Secciones
        Me.CheckedList9.Items.Add(Traduc(5587), False) 'Ejercicios
        Me.CheckedList9.Items.Add(Traduc(5588), False) 'Balances
        Me.CheckedList9.Items.Add(Traduc(1901), False) 'Facturas de Abono
        'Maestras
        Me.CheckedList6.Items.Add(Traduc(5520), False) 'Maestras Fermas Comercio
        Me.CheckedList6.Items.Add(Traduc(5521), False) 'Maestras Generales
        Me.CheckedList6.Items.Add(Traduc(5522), False) 'Maestras Contabilidad/FI
        Me.CheckedList6.Items.Add(Traduc(5523), False) 'Maestras Control Caja
        Me.CheckedList6.Items.Add(Traduc(5524), False) 'Maestras Produccion
        Me.CheckedList6.Items.Add(Traduc(5525), False) 'Maestras Repartidores
        Me.CheckedList6.Items.Add(Traduc(2372), False) 'Maestras Exportar/Impotar
        Me.CheckedList6.Items.Add(Traduc(5527), False) 'Maestras Articulos
        Me.CheckedList6.Items.Add(Traduc(5528), False) 'Maestra Familias Articulos
        Me.CheckedList6.Items.Add(Traduc(5529), False) 'Maestra Contadores
        Me.CheckedList6.Items.Add(Traduc(3247), False) 'Maestras Talonarios
        Me.CheckedList6.Items.Add(Traduc(5530), False) 'Plantillas
        Me.CheckedList6.Items.Add(Traduc(5531), False) 'Maestras Presupuestadores
        Me.CheckedList6.Items.Add(Traduc(5532), False) 'Maestras Vendedores
        Me.CheckedList6.Items.Add(Traduc(5533), False) 'Maestras Formpas de Pago
        Me.CheckedList6.Items.Add(Traduc(5534), False) 'Maestras Transportistas
        Me.CheckedList6.Items.Add(Traduc(5535), False) 'Maestras Proveedores
        Me.CheckedList6.Items.Add(Traduc(5536), False) 'Maestras Organización Indsutrial
        Me.CheckedList6.Items.Add(Traduc(5537), False) 'Maestras Perfiles aluminio/Pvc
        Me.CheckedList6.Items.Add(Traduc(176), False) 'Monedas
        Me.CheckedList6.Items.Add(Traduc(5538), False) 'Maestras Formas Calculo precios
        Me.CheckedList6.Items.Add(Traduc(5539), False) 'Maestras Modificar e Incrementar Precios
        Me.CheckedList6.Items.Add(Traduc(5540), False) 'Maestras Descuentos Promociones
        Me.CheckedList6.Items.Add(Traduc(5542), False) 'Maestras Tarifas
        Me.CheckedList6.Items.Add(Traduc(1201), False) 'Maestras Tipos de Iva
        Me.CheckedList6.Items.Add(Traduc(5544), False) 'Maestras Recargo de Equivalencia
        Me.CheckedList6.Items.Add(Traduc(2322), False) 'Pruebas EDI
        Me.CheckedList6.Items.Add(Traduc(5546), False) 'Maestras Recargo de Provincias
        Me.CheckedList6.Items.Add(Traduc(1814), False) 'Maestras Transportistas
        Me.CheckedList6.Items.Add(Traduc(5547), False) 'Maestras Servicios
        Me.CheckedList6.Items.Add(Traduc(5548), False) 'Maestras Calculo Precio Ventas
        Me.CheckedList6.Items.Add(Traduc(5549), False) 'Maestras Máquinas
        Me.CheckedList6.Items.Add(Traduc(5550), False) 'Maestras Tiendas
        Me.CheckedList6.Items.Add(Traduc(5581), False) 'Maestras Impresoras
        Me.CheckedList6.Items.Add(Traduc(5552), False) 'Maestras Externas Descuentos
        Me.CheckedList6.Items.Add(Traduc(5553), False) 'Maestras Externas Recargos de Envio
        Me.CheckedList6.Items.Add(Traduc(5554), False) 'Maestras Externas Margenes
        Me.CheckedList6.Items.Add(Traduc(5555), False) 'Maestras Externas Portes
        Me.CheckedList6.Items.Add(Traduc(5556), False) 'Maestras Externas Distantas de Portes
        Me.CheckedList6.Items.Add(Traduc(5557), False) 'Maestras Externas Envases
        Me.CheckedList6.Items.Add(Traduc(5558), False) 'Plazos Portes
        Me.CheckedList6.Items.Add(Traduc(13505), False) 'Centros Trabajo
        Me.CheckedList6.Items.Add(Traduc(14116), False) 'Ciudades del Pais
        Me.CheckedList6.Items.Add(Traduc(14482), False) 'Ubicaciones de almacén
        ' The spacer sits at index 44 here, two lower than in the full edition, because the two
        ' warehouse entries before it are left out.
        Me.CheckedList6.Items.Add(" ", False)
        Me.CheckedList6.Items.Add(Traduc(15123), False) 'Maestras Mandatos SEPA
        Me.CheckedList6.Items.Add(Traduc(15724), False) 'Inventario y Pérdidas
        Me.CheckedList6.Items.Add(Traduc(15836), False) 'Países del Mundo
        Me.CheckedList6.Items.Add(Traduc(15971), False) 'Autofacturación
        Me.CheckedList6.Items.Add(Traduc(16287), False) 'Bancos Autofacturación
        Me.CheckedList6.Items.Add(Traduc(20698), False) 'Ayudas Mantenimientos
        Me.CheckedList6.Items.Add(Traduc(20699), False) 'Ayudas Valores
        ' Traduc(22822) is used as a template twice in this edition as well. The two entries
        ' differ only through the inserted argument, so the text needs a {0} for them to be told
        ' apart.
        Me.CheckedList6.Items.Add(String.Format(Traduc(22822), "Recever"), False) 'Configuración TicketBAI
        Me.CheckedList6.Items.Add(Traduc(22820), False) 'Puntos de Emisión (TicketBAI y Veri*Factu)
        Me.CheckedList6.Items.Add(String.Format(Traduc(22822), "TicketBAI/Veri*Factu"), False) 'Configuración Veri*Factu
        Me.CheckedList6.Items.Add(String.Format(Traduc(22823), "TicketBAI"), False) 'Ejercicios Cerrados
        Me.CheckedList6.Items.Add(String.Format(Traduc(22824), "TicketBAI/Veri*Factu"), False) 'Declaraciones
        Me.CheckedList6.Items.Add(Traduc(22821), False) 'Facturas No Emitidas
        Me.CheckedList6.Items.Add(Traduc(22472), False) 'Visor Fichero Seguro
        Me.CheckedList6.Items.Add(Traduc(22725), False) 'Generación Informe Veri*Factu
        Me.CheckedList6.Items.Add("Configuración AutoFactura", False)
        Me.CheckedList6.Items.Add("Publicar AutoFactura", False)
        Me.CheckedList6.Items.Add("Procesar AutoFactura", False)
        Me.CheckedList6.Items.Add("Visor AutoFactura", False)
        Me.CheckedList6.Items.Add("Configuración Adhoc", False)
        'Informacion
        Me.CheckedList3.Items.Add(Traduc(5559), False) 'Pantalla Informacion
        Me.CheckedList3.Items.Add(Traduc(5560), False) 'Kardex
        Me.CheckedList3.Items.Add(Traduc(5561), False) 'Disponibiliades
        Me.CheckedList3.Items.Add(Traduc(5562), False) 'Estados de Pedidos
        Me.CheckedList3.Items.Add(Traduc(5563), False) 'Estados de Presupuestos
        Me.CheckedList3.Items.Add(Traduc(5564), False) 'Expedientes
        Me.CheckedList3.Items.Add(Traduc(15945), False) 'Circuito Envases
        Me.CheckedList3.Items.Add(" ", False)
        Me.CheckedList3.Items.Add(Traduc(5567), False)  'Informes de Gestion
        Me.CheckedList3.Items.Add(Traduc(5568), False) 'Clientes
        Me.CheckedList3.Items.Add(Traduc(5569), False) 'Productos
        Me.CheckedList3.Items.Add(Traduc(5570), False) 'Proveedores
        Me.CheckedList3.Items.Add(Traduc(5571), False) 'Desgloses
        Me.CheckedList3.Items.Add(" ", False)
        Me.CheckedList3.Items.Add(Traduc(5572), False) 'Informes Especiales
        Me.CheckedList3.Items.Add(Traduc(5573), False) 'Discrepancias
        Me.CheckedList3.Items.Add(Traduc(20439), False) '3.Recepción de Materiales
        Me.CheckedList3.Items.Add(Traduc(20658), False) 'Planes de Cargas
        Me.CheckedList3.Items.Add(Traduc(22825), False) 'Control Bultos y Camiones
        'Liquidaciones
        Me.CheckedList10.Items.Add("Medios de Pago", False)
        Me.CheckedList10.Items.Add("Tipos de Gastos", False)
        Me.CheckedList10.Items.Add("Facturas de Gastos", False)
        Me.CheckedList10.Items.Add("Transferencias SEPA", False)

    End Sub

#End Region

End Class
