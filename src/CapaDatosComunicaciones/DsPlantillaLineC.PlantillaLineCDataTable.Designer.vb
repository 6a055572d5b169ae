Option Strict Off
Option Explicit On

Partial Public Class DsPlantillaLineC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PlantillaLineCDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlantillaLineCRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnEs_envio = New Global.System.Data.DataColumn("Es_envio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_envio)
            Me.columnER_semanal = New Global.System.Data.DataColumn("ER_semanal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnER_semanal)
            Me.columnER_unico = New Global.System.Data.DataColumn("ER_unico", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnER_unico)
            Me.columnHora_ini = New Global.System.Data.DataColumn("Hora_ini", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_ini)
            Me.columnHora_fin = New Global.System.Data.DataColumn("Hora_fin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_fin)
            Me.columnRecibir_dia_marcado = New Global.System.Data.DataColumn("Recibir_dia_marcado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibir_dia_marcado)
            Me.columnNum_dias_anteriores = New Global.System.Data.DataColumn("Num_dias_anteriores", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_dias_anteriores)
            Me.columnIntervalo = New Global.System.Data.DataColumn("Intervalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntervalo)
            Me.columnFecha_proximoEnvio = New Global.System.Data.DataColumn("Fecha_proximoEnvio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_proximoEnvio)
            Me.columnPendiente = New Global.System.Data.DataColumn("Pendiente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendiente)
            Me.columnDG_iva = New Global.System.Data.DataColumn("DG_iva", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG_iva)
            Me.columnDG_formas_pago = New Global.System.Data.DataColumn("DG_formas_pago", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG_formas_pago)
            Me.columnDG_poblaciones = New Global.System.Data.DataColumn("DG_poblaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG_poblaciones)
            Me.columnDG_salones = New Global.System.Data.DataColumn("DG_salones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG_salones)
            Me.columnDG_clientes = New Global.System.Data.DataColumn("DG_clientes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG_clientes)
            Me.columnDG_calles = New Global.System.Data.DataColumn("DG_calles", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG_calles)
            Me.columnDP_empleados = New Global.System.Data.DataColumn("DP_empleados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDP_empleados)
            Me.columnDP_turnos = New Global.System.Data.DataColumn("DP_turnos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDP_turnos)
            Me.columnDA_art_generales = New Global.System.Data.DataColumn("DA_art_generales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_art_generales)
            Me.columnDA_art_mod = New Global.System.Data.DataColumn("DA_art_mod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_art_mod)
            Me.columnDA_art_alter = New Global.System.Data.DataColumn("DA_art_alter", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_art_alter)
            Me.columnDA_art_coef = New Global.System.Data.DataColumn("DA_art_coef", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_art_coef)
            Me.columnDA_art_escandallos = New Global.System.Data.DataColumn("DA_art_escandallos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_art_escandallos)
            Me.columnDA_art_preciospactados = New Global.System.Data.DataColumn("DA_art_preciospactados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_art_preciospactados)
            Me.columnDA_art_stock = New Global.System.Data.DataColumn("DA_art_stock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_art_stock)
            Me.columnDA_art_tarifas = New Global.System.Data.DataColumn("DA_art_tarifas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_art_tarifas)
            Me.columnDA_departamentos = New Global.System.Data.DataColumn("DA_departamentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_departamentos)
            Me.columnDA_perfiles_term = New Global.System.Data.DataColumn("DA_perfiles_term", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_perfiles_term)
            Me.columnDA_comentarios = New Global.System.Data.DataColumn("DA_comentarios", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_comentarios)
            Me.columnDA_perfiles_com = New Global.System.Data.DataColumn("DA_perfiles_com", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_perfiles_com)
            Me.columnDA_menus = New Global.System.Data.DataColumn("DA_menus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_menus)
            Me.columnDA_fastfoods = New Global.System.Data.DataColumn("DA_fastfoods", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_fastfoods)
            Me.columnDA_Maxipantallas = New Global.System.Data.DataColumn("DA_Maxipantallas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_Maxipantallas)
            Me.columnDS_familias = New Global.System.Data.DataColumn("DS_familias", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_familias)
            Me.columnDS_Proveedores = New Global.System.Data.DataColumn("DS_Proveedores", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS_Proveedores)
            Me.columnCT_teclado = New Global.System.Data.DataColumn("CT_teclado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCT_teclado)
            Me.columnDGes_Agencias = New Global.System.Data.DataColumn("DGes_Agencias", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDGes_Agencias)
            Me.columnDGes_Marcas = New Global.System.Data.DataColumn("DGes_Marcas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDGes_Marcas)
            Me.columnDGes_MediosCobro = New Global.System.Data.DataColumn("DGes_MediosCobro", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDGes_MediosCobro)
            Me.columnDGes_Representantes = New Global.System.Data.DataColumn("DGes_Representantes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDGes_Representantes)
            Me.columnDGes_Series = New Global.System.Data.DataColumn("DGes_Series", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDGes_Series)
            Me.columnDGes_Tarifas = New Global.System.Data.DataColumn("DGes_Tarifas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDGes_Tarifas)
            Me.columnDGes_Tipos_Articulos = New Global.System.Data.DataColumn("DGes_Tipos_Articulos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDGes_Tipos_Articulos)
            Me.columnDGes_Tipos_Clientes = New Global.System.Data.DataColumn("DGes_Tipos_Clientes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDGes_Tipos_Clientes)
            Me.columnDGes_Tipos_Remesas = New Global.System.Data.DataColumn("DGes_Tipos_Remesas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDGes_Tipos_Remesas)
            Me.columnDGes_Zonas = New Global.System.Data.DataColumn("DGes_Zonas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDGes_Zonas)
            Me.columnDGes_Zonas_Facturacion = New Global.System.Data.DataColumn("DGes_Zonas_Facturacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDGes_Zonas_Facturacion)
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnD4 = New Global.System.Data.DataColumn("D4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD4)
            Me.columnD5 = New Global.System.Data.DataColumn("D5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD5)
            Me.columnD6 = New Global.System.Data.DataColumn("D6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD6)
            Me.columnD7 = New Global.System.Data.DataColumn("D7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD7)
            Me.columnD8 = New Global.System.Data.DataColumn("D8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD8)
            Me.columnD9 = New Global.System.Data.DataColumn("D9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD9)
            Me.columnD10 = New Global.System.Data.DataColumn("D10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD10)
            Me.columnD11 = New Global.System.Data.DataColumn("D11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD11)
            Me.columnD12 = New Global.System.Data.DataColumn("D12", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD12)
            Me.columnD13 = New Global.System.Data.DataColumn("D13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD13)
            Me.columnD14 = New Global.System.Data.DataColumn("D14", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD14)
            Me.columnD15 = New Global.System.Data.DataColumn("D15", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD15)
            Me.columnD16 = New Global.System.Data.DataColumn("D16", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD16)
            Me.columnD17 = New Global.System.Data.DataColumn("D17", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD17)
            Me.columnD18 = New Global.System.Data.DataColumn("D18", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD18)
            Me.columnD19 = New Global.System.Data.DataColumn("D19", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD19)
            Me.columnD20 = New Global.System.Data.DataColumn("D20", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD20)
            Me.columnD21 = New Global.System.Data.DataColumn("D21", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD21)
            Me.columnD22 = New Global.System.Data.DataColumn("D22", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD22)
            Me.columnD23 = New Global.System.Data.DataColumn("D23", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD23)
            Me.columnD24 = New Global.System.Data.DataColumn("D24", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD24)
            Me.columnD25 = New Global.System.Data.DataColumn("D25", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD25)
            Me.columnD26 = New Global.System.Data.DataColumn("D26", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD26)
            Me.columnD27 = New Global.System.Data.DataColumn("D27", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD27)
            Me.columnD28 = New Global.System.Data.DataColumn("D28", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD28)
            Me.columnD29 = New Global.System.Data.DataColumn("D29", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD29)
            Me.columnD30 = New Global.System.Data.DataColumn("D30", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD30)
            Me.columnD31 = New Global.System.Data.DataColumn("D31", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD31)
            Me.columnPerfiles_Auto = New Global.System.Data.DataColumn("Perfiles_Auto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfiles_Auto)
            Me.columnDA_perfiles_mod = New Global.System.Data.DataColumn("DA_perfiles_mod", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_perfiles_mod)
            Me.columnDP_RelacionesPublicas = New Global.System.Data.DataColumn("DP_RelacionesPublicas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDP_RelacionesPublicas)
            Me.columnDG_Planning = New Global.System.Data.DataColumn("DG_Planning", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG_Planning)
            Me.columnDG_FichaSalud = New Global.System.Data.DataColumn("DG_FichaSalud", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG_FichaSalud)
            Me.columnDA_Bonos = New Global.System.Data.DataColumn("DA_Bonos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_Bonos)
            Me.columnDA_Tratamientos = New Global.System.Data.DataColumn("DA_Tratamientos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_Tratamientos)
            Me.columnPlantilla_TyC = New Global.System.Data.DataColumn("Plantilla_TyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantilla_TyC)
            Me.columnTemporada = New Global.System.Data.DataColumn("Temporada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporada)
            Me.columnPlantilla_Pedidos = New Global.System.Data.DataColumn("Plantilla_Pedidos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantilla_Pedidos)
            Me.columnDG_Idiomas_Documento = New Global.System.Data.DataColumn("DG_Idiomas_Documento", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG_Idiomas_Documento)
            Me.columnDA_Sugerencias = New Global.System.Data.DataColumn("DA_Sugerencias", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_Sugerencias)
            Me.columnDA_Idiomas_Articulos = New Global.System.Data.DataColumn("DA_Idiomas_Articulos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_Idiomas_Articulos)
            Me.columnDA_Packs = New Global.System.Data.DataColumn("DA_Packs", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_Packs)
            Me.columnDA_ArticulosCartaElectronica = New Global.System.Data.DataColumn("DA_ArticulosCartaElectronica", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_ArticulosCartaElectronica)
            Me.columnDA_PerfilesSuplementos = New Global.System.Data.DataColumn("DA_PerfilesSuplementos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_PerfilesSuplementos)
            Me.columnDG_Alergenos = New Global.System.Data.DataColumn("DG_Alergenos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG_Alergenos)
            Me.columnRecCompras = New Global.System.Data.DataColumn("RecCompras", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecCompras)
            Me.columnRecPedidos = New Global.System.Data.DataColumn("RecPedidos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecPedidos)
            Me.columnRecControlP = New Global.System.Data.DataColumn("RecControlP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecControlP)
            Me.columnRecComStock = New Global.System.Data.DataColumn("RecComStock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecComStock)
            Me.columnRecRegularizaciones = New Global.System.Data.DataColumn("RecRegularizaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecRegularizaciones)
            Me.columnRecTraspasos = New Global.System.Data.DataColumn("RecTraspasos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecTraspasos)
            Me.columnRecPedidosCompra = New Global.System.Data.DataColumn("RecPedidosCompra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecPedidosCompra)
            Me.columnRecFacturasCompra = New Global.System.Data.DataColumn("RecFacturasCompra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecFacturasCompra)
            Me.columnRecFabricacion = New Global.System.Data.DataColumn("RecFabricacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecFabricacion)
            Me.columnRecVentasTPV = New Global.System.Data.DataColumn("RecVentasTPV", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecVentasTPV)
            Me.columnDA_art_alergenos = New Global.System.Data.DataColumn("DA_art_alergenos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_art_alergenos)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnEs_envio.AllowDBNull = false
            Me.columnER_semanal.AllowDBNull = false
            Me.columnER_unico.AllowDBNull = false
            Me.columnHora_ini.AllowDBNull = false
            Me.columnHora_fin.AllowDBNull = false
            Me.columnRecibir_dia_marcado.AllowDBNull = false
            Me.columnNum_dias_anteriores.AllowDBNull = false
            Me.columnIntervalo.AllowDBNull = false
            Me.columnFecha_proximoEnvio.AllowDBNull = false
            Me.columnPendiente.AllowDBNull = false
            Me.columnDG_iva.AllowDBNull = false
            Me.columnDG_formas_pago.AllowDBNull = false
            Me.columnDG_poblaciones.AllowDBNull = false
            Me.columnDG_salones.AllowDBNull = false
            Me.columnDG_clientes.AllowDBNull = false
            Me.columnDG_calles.AllowDBNull = false
            Me.columnDP_empleados.AllowDBNull = false
            Me.columnDP_turnos.AllowDBNull = false
            Me.columnDA_art_generales.AllowDBNull = false
            Me.columnDA_art_mod.AllowDBNull = false
            Me.columnDA_art_alter.AllowDBNull = false
            Me.columnDA_art_coef.AllowDBNull = false
            Me.columnDA_art_escandallos.AllowDBNull = false
            Me.columnDA_art_preciospactados.AllowDBNull = false
            Me.columnDA_art_stock.AllowDBNull = false
            Me.columnDA_art_tarifas.AllowDBNull = false
            Me.columnDA_departamentos.AllowDBNull = false
            Me.columnDA_perfiles_term.AllowDBNull = false
            Me.columnDA_comentarios.AllowDBNull = false
            Me.columnDA_perfiles_com.AllowDBNull = false
            Me.columnDA_menus.AllowDBNull = false
            Me.columnDA_fastfoods.AllowDBNull = false
            Me.columnDA_Maxipantallas.AllowDBNull = false
            Me.columnDS_familias.AllowDBNull = false
            Me.columnDS_Proveedores.AllowDBNull = false
            Me.columnCT_teclado.AllowDBNull = false
            Me.columnDGes_Agencias.AllowDBNull = false
            Me.columnDGes_Marcas.AllowDBNull = false
            Me.columnDGes_MediosCobro.AllowDBNull = false
            Me.columnDGes_Representantes.AllowDBNull = false
            Me.columnDGes_Series.AllowDBNull = false
            Me.columnDGes_Tarifas.AllowDBNull = false
            Me.columnDGes_Tipos_Articulos.AllowDBNull = false
            Me.columnDGes_Tipos_Clientes.AllowDBNull = false
            Me.columnDGes_Tipos_Remesas.AllowDBNull = false
            Me.columnDGes_Zonas.AllowDBNull = false
            Me.columnDGes_Zonas_Facturacion.AllowDBNull = false
            Me.columnD1.AllowDBNull = false
            Me.columnD2.AllowDBNull = false
            Me.columnD3.AllowDBNull = false
            Me.columnD4.AllowDBNull = false
            Me.columnD5.AllowDBNull = false
            Me.columnD6.AllowDBNull = false
            Me.columnD7.AllowDBNull = false
            Me.columnD8.AllowDBNull = false
            Me.columnD9.AllowDBNull = false
            Me.columnD10.AllowDBNull = false
            Me.columnD11.AllowDBNull = false
            Me.columnD12.AllowDBNull = false
            Me.columnD13.AllowDBNull = false
            Me.columnD14.AllowDBNull = false
            Me.columnD15.AllowDBNull = false
            Me.columnD16.AllowDBNull = false
            Me.columnD17.AllowDBNull = false
            Me.columnD18.AllowDBNull = false
            Me.columnD19.AllowDBNull = false
            Me.columnD20.AllowDBNull = false
            Me.columnD21.AllowDBNull = false
            Me.columnD22.AllowDBNull = false
            Me.columnD23.AllowDBNull = false
            Me.columnD24.AllowDBNull = false
            Me.columnD25.AllowDBNull = false
            Me.columnD26.AllowDBNull = false
            Me.columnD27.AllowDBNull = false
            Me.columnD28.AllowDBNull = false
            Me.columnD29.AllowDBNull = false
            Me.columnD30.AllowDBNull = false
            Me.columnD31.AllowDBNull = false
            Me.columnPerfiles_Auto.AllowDBNull = false
            Me.columnDA_perfiles_mod.AllowDBNull = false
            Me.columnDP_RelacionesPublicas.AllowDBNull = false
            Me.columnDG_Planning.AllowDBNull = false
            Me.columnDG_FichaSalud.AllowDBNull = false
            Me.columnDA_Bonos.AllowDBNull = false
            Me.columnDA_Tratamientos.AllowDBNull = false
            Me.columnPlantilla_TyC.AllowDBNull = false
            Me.columnTemporada.AllowDBNull = false
            Me.columnPlantilla_Pedidos.AllowDBNull = false
            Me.columnDG_Idiomas_Documento.AllowDBNull = false
            Me.columnDG_Idiomas_Documento.Caption = "DA_Idiomas_Documento"
            Me.columnDA_Sugerencias.AllowDBNull = false
            Me.columnDA_Idiomas_Articulos.AllowDBNull = false
            Me.columnDA_Packs.AllowDBNull = false
            Me.columnDA_ArticulosCartaElectronica.AllowDBNull = false
            Me.columnDA_PerfilesSuplementos.AllowDBNull = false
            Me.columnDG_Alergenos.AllowDBNull = false
            Me.columnRecCompras.AllowDBNull = false
            Me.columnRecPedidos.AllowDBNull = false
            Me.columnRecControlP.AllowDBNull = false
            Me.columnRecComStock.AllowDBNull = false
            Me.columnRecRegularizaciones.AllowDBNull = false
            Me.columnRecTraspasos.AllowDBNull = false
            Me.columnRecPedidosCompra.AllowDBNull = false
            Me.columnRecFacturasCompra.AllowDBNull = false
            Me.columnRecFabricacion.AllowDBNull = false
            Me.columnRecVentasTPV.AllowDBNull = false
            Me.columnDA_art_alergenos.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewPlantillaLineCRow() As PlantillaLineCRow
            Return CType(Me.NewRow,PlantillaLineCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PlantillaLineCRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PlantillaLineCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PlantillaLineCRowChanged(Me, New PlantillaLineCRowChangeEvent(CType(e.Row,PlantillaLineCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PlantillaLineCRowChanging(Me, New PlantillaLineCRowChangeEvent(CType(e.Row,PlantillaLineCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PlantillaLineCRowDeleted(Me, New PlantillaLineCRowChangeEvent(CType(e.Row,PlantillaLineCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PlantillaLineCRowDeleting(Me, New PlantillaLineCRowChangeEvent(CType(e.Row,PlantillaLineCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovePlantillaLineCRow(ByVal row As PlantillaLineCRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
