Partial Class CheckedItemsForm : Inherits CapaUtil.FormBaseVisualConPie

	''' <summary>
	''' Fills each option checklist in a fixed order, and passing False leaves every entry
	''' unchecked. Nothing is cleared first, so a second call appends another copy of every entry.
	''' An item's index is the order of its Add call within its list. Inserting one entry at index 3
	''' moves every entry after it up by one, so the old index 3 becomes 4. Appending at the end of
	''' a list keeps the earlier indices unchanged.
	''' </summary>
	Private Sub PopulateItems()

		' Menu Datos Generales
		Me.CheckedList2.Items.Add(Traducs.Traducs.Traduc(5484), False)		'Tipos de Documentos
		Me.CheckedList2.Items.Add(Traducs.Traducs.Traduc(5485), False)		'Formas de Pago
		Me.CheckedList2.Items.Add(Traducs.Traducs.Traduc(14346), False)		'Puntos Entrega
		Me.CheckedList2.Items.Add(Traducs.Traducs.Traduc(14348), False)		'Incentivos 
		Me.CheckedList2.Items.Add(Traducs.Traducs.Traduc(20441), False)		'Familias Extras

		'Menu Clientes
		Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(764), False)				'Clientes
		' The label joins translation 1429 with the configured short tax name, so its text changes
		' with the tax configuration. A Nothing tax name is formatted as an empty string. A stray
		' brace in the translation throws FormatException before any later list is filled.
		Me.CheckedList1.Items.Add(String.Format(Traducs.Traducs.Traduc(1429), AppState.GeneralParams.Nombre_Impuesto_Corto), False)	'Gestion CReb + Recargo
		Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(1426), False)				'Gestion Grupos de Clientes
		Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(3557), False)				'Gestion Codigo Postal
		Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(2228), False) 			'Gestion Condiciones Pago
		Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(5486), False)				'Alergenos Clientes
		Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(1914), False)				'Gestion Ofertas
		Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(1901), False) 			'Gestion Tarifas
		Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(988), False) 				'Loyalty Program
		Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(237), False) 				'Facturas de Clientes
		Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(1904), False) 			'Envío de Facturas
		Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(5487), False)				'Gestión Pagos
		Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(2911), False)				'Gestion Vencimientos 
		Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(1906), False) 			'Utilidades Clientes
		Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(213), False)		      	'Reglas Recepcion
		Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(5488), False)				'Gestion Atada - Desatada
		Me.CheckedList1.Items.Add(Traducs.Traducs.Traduc(14752), False)				'Obsoletos

		'Menu Articulos
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(242), False)					'Articulos
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(1567), False)					'Familias de Articulos
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(1572), False)					'Ingredientes
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(3702), False)					'Formatos de Articulos
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(229), False)					'Precios
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(5489), False)					'Componentes (Síntesis)
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(5490), False)					'Stocks Síntesis
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(1249), False)					'Gestion del Coste
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(5491), False)					'Movimientos de Artículos
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(3062), False)					'Traspasos
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(2532), False)					'Activación Recepciones SC
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(5492), False)					'Ofertas de Artículos
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(5493), False)					'Unificación de Artículos
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(3600), False)					'Manufactura
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(13950), False)					'Kit Digital EtiquetasV2
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(13934), False)					'Configuración Etiquetas
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(14745), False)					'Listas de Precios
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(14747), False)					'Listas de Artículos
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(15207), False)					'Informe de Inventarios
		' This is fixed text, not a translation, so it reads the same in every language.
		Me.CheckedList5.Items.Add("Packs", False)'15365										'Packs
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(15462), False)					'Avisos de Productos
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(15441), False)					'Descatalogar
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(15622), False)					'Trazabilidad Interna
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(15623), False)					'Trazabilidad Externa
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(15624), False)					'Generador de Etiquetas SGA
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(16285), False)					'Informe SGA
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(20437), False)					'Inventarios
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(20692), False)					'Artículos Obsoletos
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(21020), False)					'Etiquetas Packing List
		Me.CheckedList5.Items.Add(Traducs.Traducs.Traduc(15755), False)					'Buscador de Atributos
		' This is also fixed Spanish text and is not translated for other languages.
		Me.CheckedList5.Items.Add("Modificación Precios Artículo/Perfil", False)	'Modificacion Precios por Articulo/Perfil

		'Menu Proveedores
		Me.CheckedList4.Items.Add(Traducs.Traducs.Traduc(2379), False)					'Proveedores
		Me.CheckedList4.Items.Add(Traducs.Traducs.Traduc(14343), False)					'Cuentas Bancarias de Proveedores
		Me.CheckedList4.Items.Add(Traducs.Traducs.Traduc(14344), False)					'Condiciones de Pago de Proveedores

		'Menu Compras
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(266), False)		 			'Cargar Albaran
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(3254), False)					'Facturar Albaranes
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(3669), False)		 			'Facturar Albaranes Interproveedores
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(245), False)					'Albaranes Pendientes de Facturar
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(269), False)					'Facturas de Compra
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5498), False)					'Reglas Albaranes
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5499), False)					'Reglas Facturas
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5500), False)					'Líneas de Facturas
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(1137), False)					'Vencimientos de Facturas
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5501), False)					'Fechas Vencimiento
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5502), False)					'Reglas Vencimientos
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(628), False)					'Reclamaciones
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(123), False)					'Diferencias de Costes
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(1224), False)					'Regularización de Costes
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5503), False)					'Informe Albaranes Pendientes
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(584), False)					'Albaranes Valorados
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(1061), False)					'Facturas a Revisión
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5504), False)					'Facturas a Validar
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5505), False)					'Albaranes a Revisión
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5506), False)					'Informes de Ventas Proveedor
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5507), False)					'Informe de Ingredientes Memorizados
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5508), False)					'Informe Proveedor de Facturas
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5509), False)					'Exportación de Albaranes de Proveedor
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(929), False)					'Pagos Facturas Compra
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5510), False)					'Ajustes de Pagos de Compra
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5511), False)					'Cartas de Pago a Proveedores
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(2390), False)					'Informe de Diferencias de Costes Completo
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5512), False)					'Facturas Rectificativas
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5513), False)					'Recargo Equivalencia en Compras
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5514), False)					'Informe Conceptos en Proveedores
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(19183), False)					'Lista de Facturas Electrónicas importadas
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5516), False)					'Facturas en papel (sin formato)
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(5517), False)					'Mapeo de Codigos de Barras
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(13658), False)					'Cargo Automático
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(13783), False)					'Extracto Bancario
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(15714), False)					'Diferencias de Precio
		Me.CheckedList7.Items.Add(Traducs.Traducs.Traduc(20323), False)					'Informe Coste de Artículos
		' This label is fixed Spanish text, while the translated entry 929 higher in this list can
		' show the same words. CheckedListBox accepts duplicate text, so the two entries are told
		' apart only by position.
		Me.CheckedList7.Items.Add("Pagos Facturas Compra", False)'20447					'Pagos Compras


		'Menu Gastos
		Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(5518), False)		 			'Facturas Nómina
		Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(2637), False)		 			'Retenciones Trabajadores
		Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(2634), False)					'Seguro Social Trabajadores
		Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(2635), False)					'Remuneración Empresa
		Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(5519), False)					'Informe Nóminas
		Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(2498), False)					'Devolución de IVAS
		Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(13606), False)					'Modelo 111
		Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(16076), False)					'Modelo 115
		Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(22818), False)					'Modelo 303
		Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(20438), False)					'Informe Pagos
		Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(21868), False)					'Modelo 190
		Me.CheckedList8.Items.Add(Traducs.Traducs.Traduc(22819), False)					'Modelo Acreedor

		'Menu Configuracion
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5520), False)				'Configuracion General
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5521), False)				'Ficheros Informes
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5522), False)				'Visor
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5523), False)				'Visor Backoffice
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5524), False)				'Gestion de Ventas
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5525), False)				'Gestion de Compras
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(2372), False)				'Gestión de Stocks
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5527), False)				'Publicación Tienda Internet
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5528), False)				'Articulos Tienda Internet
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5529), False)				'Barra Web
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(3247), False)				'Visual
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5530), False)				'Botones Posicion
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5531), False)				'Automatizaciones
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5532), False)				'Tipos de Envases
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5533), False)				'Editor Etiquetas
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5534), False)				'Utilidades Nestor
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5535), False)				'Razones Sociales
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5536), False)				'Gestion de Clientes
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5537), False)				'Gestión Condiciones Pago
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(176), False)				'Balances
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5538), False)				'Gestion de Registros
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5539), False)				'Terminal Móvil
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5540), False)				'Tickets Compensacion
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5541), False)				'Buscadores
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5542), False)				'Gestor de Correo
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5543), False)				'Reenviar Facturas Email
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(1201), False)				'Campos Específicos
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5544), False)				'Configuración Kardex
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(2322), False)				'Configuracion Avisos
		' This entry shows as a single space, but it is still a real item with a position and a
		' checkbox. Removing it moves every later entry in this list down by one index.
		Me.CheckedList6.Items.Add(" ", False)	'15355								'Agenda
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5546), False)				'E-Mail Líneas Pedido
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(1814), False)				'Ediprinter
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5547), False)				'Facturas Huérfanas
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5548), False)				'Gestión de Tandas (Visor Farmacias)
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5549), False)				'Pending Orders
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5550), False)				'Control de Accessos
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5551), False)				'Usuarios y Permisos
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5552), False)				'Acciones de Accesos
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5553), False)				'Check List
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5554), False)				'Reporter Permisos
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5555), False)				'Reporter Registros
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5556), False)				'Incid. Tecnicas Nestor
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5557), False)				'Tarificación
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(5558), False)				'Publicidad de Nestor
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(13505), False)				'Descuentos Cuota Socios
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(13664), False)				'Modulo Contable
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(14116), False)				'Configuración SII
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(14297), False)			'Configuración BackOffice Web
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(14288), False)			'Configuración Homer Payment
		' Translation 22822 is a template. In every language its text needs a {0} placeholder for
		' the name passed here, or the name does not appear in the label. A brace in the
		' translation that is not part of a placeholder makes String.Format throw FormatException.
		' The Sub then stops, and the rest of this list and the maintenance and logistics lists
		' stay unfilled.
		Me.CheckedList6.Items.Add(String.Format(Traducs.Traducs.Traduc(22822), "4ipnet"), False)			'Configuración 4ipnet SORT
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(14482), False)			'Ixverencion 4ipnet
		' Like the earlier single-space entry in this list, this one takes a slot, and the entries
		' after it depend on it for their positions.
		Me.CheckedList6.Items.Add(" ", False)'20549									'Backoffice Web
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(15123), False)			'Informacion Transferencia
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(15388), False)			'Progressive Web-Apps
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(15282), False)			'Usuarios 4ipnet
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(15724), False)			'Pantallas Visor
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(15836), False)			'Customizer
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(15971), False)			'Ofertas Destacadas
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(16286), False)			'Wordpress Dorvevio
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(16287), False)			'DNS Admin
		Me.CheckedList6.Items.Add(String.Format(Traducs.Traducs.Traduc(22822), "Lapsopay"), False)			'Lapsopay
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(20698), False)			'Gestor Tickets
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(20699), False)			'Intentos HomerPay
		Me.CheckedList6.Items.Add(String.Format(Traducs.Traducs.Traduc(22822), "Recever"), False)			'Llave de Recever
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(22820), False)			'Mantenimiento Carpeteado
		' The slash and asterisk in this argument are plain characters to String.Format and need
		' no escaping. Only braces in the template are significant.
		Me.CheckedList6.Items.Add(String.Format(Traducs.Traducs.Traduc(22822), "TicketBAI/Veri*Factu"), False)			'Llave TicketBAI/VERI*FACTU
		' Templates 22823 and 22824 follow the same rule as 22822: each translation needs a {0}
		' placeholder for the argument given here.
		Me.CheckedList6.Items.Add(String.Format(Traducs.Traducs.Traduc(22823), "TicketBAI"), False)			'Custodiado
		Me.CheckedList6.Items.Add(String.Format(Traducs.Traducs.Traduc(22824), "TicketBAI/Veri*Factu"), False)			'Registro Intentos Facturas
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(22821), False)			'Fiskalyzer
		' This entry and the AutoFactura and Adhoc entries below it are fixed text. They do not
		' change with the user's language.
		Me.CheckedList6.Items.Add("Gstock", False)'22723
		Me.CheckedList6.Items.Add("CoverManager", False)'23065
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(22472), False)			'Config. Mailing
		Me.CheckedList6.Items.Add(Traducs.Traducs.Traduc(22725), False)			'Mismatchs
		Me.CheckedList6.Items.Add("Configuración AutoFactura", False) '23199
		Me.CheckedList6.Items.Add("Publicar AutoFactura", False) '23199
		Me.CheckedList6.Items.Add("Procesar AutoFactura", False) '23199
		Me.CheckedList6.Items.Add("Visor AutoFactura", False) '23199
		Me.CheckedList6.Items.Add("Configuración Adhoc", False) '23370

		'Menu Mantenimiento
		Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5559), False)				'Control de Integridad
		Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5560), False)				'Comprobar Integridad
		Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5561), False)				'Reparar Integridad Facturas
		Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5562), False)				'Reparar Integridad Stocks
		Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5563), False)				'Reparar Integridad Sumatorios
		Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5564), False)				'Reparar Integridad General
		Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(15945), False)				'Comprobar Integridad Accesos
		' This spacer visually separates the integrity group from the consistency group. It is a
		' real item with its own index and checkbox.
		Me.CheckedList3.Items.Add(" ", False)
		Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5567), False)				'Consistencia de la Aplicacion
		Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5568), False)				'Consistencia Servidor Central <-> Nestor <-> N2K
		Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5569), False)				'Consistencia N2K <-> Nestor
		Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5570), False)				'Consistencia Servidor SQL <-> SandBox
		Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5571), False)				'Consistencia Tienda Internet <-> Servidor
		' This second spacer comes before the updates group and follows the same rule as the
		' first: it counts toward every later index.
		Me.CheckedList3.Items.Add(" ", False)
		Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5572), False)				'Arreglos y Actualizaciones
		Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(5573), False)				'Actualizaciones
		Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(20439), False)			'Recalculo de Stocks
		Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(20658), False)			'Impresoras
		Me.CheckedList3.Items.Add(Traducs.Traducs.Traduc(22825), False)			'Listos para versión

		' Operadores Logisticos
		Me.CheckedList10.Items.Add("Medios de Pago", False)
		Me.CheckedList10.Items.Add("Tipos de Gastos", False)
		Me.CheckedList10.Items.Add("Facturas de Gastos", False)
		Me.CheckedList10.Items.Add("Transferencias SEPA", False)
	End Sub

End Class
