Option Strict Off
Option Explicit On

Partial Public Class DsPlantillaLineC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PlantillaLineCDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlantillaLineCRow)
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnEs_envio As Global.System.Data.DataColumn
        
        Private columnER_semanal As Global.System.Data.DataColumn
        
        Private columnER_unico As Global.System.Data.DataColumn
        
        Private columnHora_ini As Global.System.Data.DataColumn
        
        Private columnHora_fin As Global.System.Data.DataColumn
        
        Private columnRecibir_dia_marcado As Global.System.Data.DataColumn
        
        Private columnNum_dias_anteriores As Global.System.Data.DataColumn
        
        Private columnIntervalo As Global.System.Data.DataColumn
        
        Private columnFecha_proximoEnvio As Global.System.Data.DataColumn
        
        Private columnPendiente As Global.System.Data.DataColumn
        
        Private columnDG_iva As Global.System.Data.DataColumn
        
        Private columnDG_formas_pago As Global.System.Data.DataColumn
        
        Private columnDG_poblaciones As Global.System.Data.DataColumn
        
        Private columnDG_salones As Global.System.Data.DataColumn
        
        Private columnDG_clientes As Global.System.Data.DataColumn
        
        Private columnDG_calles As Global.System.Data.DataColumn
        
        Private columnDP_empleados As Global.System.Data.DataColumn
        
        Private columnDP_turnos As Global.System.Data.DataColumn
        
        Private columnDA_art_generales As Global.System.Data.DataColumn
        
        Private columnDA_art_mod As Global.System.Data.DataColumn
        
        Private columnDA_art_alter As Global.System.Data.DataColumn
        
        Private columnDA_art_coef As Global.System.Data.DataColumn
        
        Private columnDA_art_escandallos As Global.System.Data.DataColumn
        
        Private columnDA_art_preciospactados As Global.System.Data.DataColumn
        
        Private columnDA_art_stock As Global.System.Data.DataColumn
        
        Private columnDA_art_tarifas As Global.System.Data.DataColumn
        
        Private columnDA_departamentos As Global.System.Data.DataColumn
        
        Private columnDA_perfiles_term As Global.System.Data.DataColumn
        
        Private columnDA_comentarios As Global.System.Data.DataColumn
        
        Private columnDA_perfiles_com As Global.System.Data.DataColumn
        
        Private columnDA_menus As Global.System.Data.DataColumn
        
        Private columnDA_fastfoods As Global.System.Data.DataColumn
        
        Private columnDA_Maxipantallas As Global.System.Data.DataColumn
        
        Private columnDS_familias As Global.System.Data.DataColumn
        
        Private columnDS_Proveedores As Global.System.Data.DataColumn
        
        Private columnCT_teclado As Global.System.Data.DataColumn
        
        Private columnDGes_Agencias As Global.System.Data.DataColumn
        
        Private columnDGes_Marcas As Global.System.Data.DataColumn
        
        Private columnDGes_MediosCobro As Global.System.Data.DataColumn
        
        Private columnDGes_Representantes As Global.System.Data.DataColumn
        
        Private columnDGes_Series As Global.System.Data.DataColumn
        
        Private columnDGes_Tarifas As Global.System.Data.DataColumn
        
        Private columnDGes_Tipos_Articulos As Global.System.Data.DataColumn
        
        Private columnDGes_Tipos_Clientes As Global.System.Data.DataColumn
        
        Private columnDGes_Tipos_Remesas As Global.System.Data.DataColumn
        
        Private columnDGes_Zonas As Global.System.Data.DataColumn
        
        Private columnDGes_Zonas_Facturacion As Global.System.Data.DataColumn
        
        Private columnD1 As Global.System.Data.DataColumn
        
        Private columnD2 As Global.System.Data.DataColumn
        
        Private columnD3 As Global.System.Data.DataColumn
        
        Private columnD4 As Global.System.Data.DataColumn
        
        Private columnD5 As Global.System.Data.DataColumn
        
        Private columnD6 As Global.System.Data.DataColumn
        
        Private columnD7 As Global.System.Data.DataColumn
        
        Private columnD8 As Global.System.Data.DataColumn
        
        Private columnD9 As Global.System.Data.DataColumn
        
        Private columnD10 As Global.System.Data.DataColumn
        
        Private columnD11 As Global.System.Data.DataColumn
        
        Private columnD12 As Global.System.Data.DataColumn
        
        Private columnD13 As Global.System.Data.DataColumn
        
        Private columnD14 As Global.System.Data.DataColumn
        
        Private columnD15 As Global.System.Data.DataColumn
        
        Private columnD16 As Global.System.Data.DataColumn
        
        Private columnD17 As Global.System.Data.DataColumn
        
        Private columnD18 As Global.System.Data.DataColumn
        
        Private columnD19 As Global.System.Data.DataColumn
        
        Private columnD20 As Global.System.Data.DataColumn
        
        Private columnD21 As Global.System.Data.DataColumn
        
        Private columnD22 As Global.System.Data.DataColumn
        
        Private columnD23 As Global.System.Data.DataColumn
        
        Private columnD24 As Global.System.Data.DataColumn
        
        Private columnD25 As Global.System.Data.DataColumn
        
        Private columnD26 As Global.System.Data.DataColumn
        
        Private columnD27 As Global.System.Data.DataColumn
        
        Private columnD28 As Global.System.Data.DataColumn
        
        Private columnD29 As Global.System.Data.DataColumn
        
        Private columnD30 As Global.System.Data.DataColumn
        
        Private columnD31 As Global.System.Data.DataColumn
        
        Private columnPerfiles_Auto As Global.System.Data.DataColumn
        
        Private columnDA_perfiles_mod As Global.System.Data.DataColumn
        
        Private columnDP_RelacionesPublicas As Global.System.Data.DataColumn
        
        Private columnDG_Planning As Global.System.Data.DataColumn
        
        Private columnDG_FichaSalud As Global.System.Data.DataColumn
        
        Private columnDA_Bonos As Global.System.Data.DataColumn
        
        Private columnDA_Tratamientos As Global.System.Data.DataColumn
        
        Private columnPlantilla_TyC As Global.System.Data.DataColumn
        
        Private columnTemporada As Global.System.Data.DataColumn
        
        Private columnPlantilla_Pedidos As Global.System.Data.DataColumn
        
        Private columnDG_Idiomas_Documento As Global.System.Data.DataColumn
        
        Private columnDA_Sugerencias As Global.System.Data.DataColumn
        
        Private columnDA_Idiomas_Articulos As Global.System.Data.DataColumn
        
        Private columnDA_Packs As Global.System.Data.DataColumn
        
        Private columnDA_ArticulosCartaElectronica As Global.System.Data.DataColumn
        
        Private columnDA_PerfilesSuplementos As Global.System.Data.DataColumn
        
        Private columnDG_Alergenos As Global.System.Data.DataColumn
        
        Private columnRecCompras As Global.System.Data.DataColumn
        
        Private columnRecPedidos As Global.System.Data.DataColumn
        
        Private columnRecControlP As Global.System.Data.DataColumn
        
        Private columnRecComStock As Global.System.Data.DataColumn
        
        Private columnRecRegularizaciones As Global.System.Data.DataColumn
        
        Private columnRecTraspasos As Global.System.Data.DataColumn
        
        Private columnRecPedidosCompra As Global.System.Data.DataColumn
        
        Private columnRecFacturasCompra As Global.System.Data.DataColumn
        
        Private columnRecFabricacion As Global.System.Data.DataColumn
        
        Private columnRecVentasTPV As Global.System.Data.DataColumn
        
        Private columnDA_art_alergenos As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PlantillaLineCRowDeleted As PlantillaLineCRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddPlantillaLineCRow(ByVal row As PlantillaLineCRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddPlantillaLineCRow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Es_envio As Boolean,  _
                    ByVal ER_semanal As Boolean,  _
                    ByVal ER_unico As Boolean,  _
                    ByVal Hora_ini As Date,  _
                    ByVal Hora_fin As Date,  _
                    ByVal Recibir_dia_marcado As Boolean,  _
                    ByVal Num_dias_anteriores As Decimal,  _
                    ByVal Intervalo As Decimal,  _
                    ByVal Fecha_proximoEnvio As Date,  _
                    ByVal Pendiente As Boolean,  _
                    ByVal DG_iva As Boolean,  _
                    ByVal DG_formas_pago As Boolean,  _
                    ByVal DG_poblaciones As Boolean,  _
                    ByVal DG_salones As Boolean,  _
                    ByVal DG_clientes As Boolean,  _
                    ByVal DG_calles As Boolean,  _
                    ByVal DP_empleados As Boolean,  _
                    ByVal DP_turnos As Boolean,  _
                    ByVal DA_art_generales As Boolean,  _
                    ByVal DA_art_mod As Integer,  _
                    ByVal DA_art_alter As Boolean,  _
                    ByVal DA_art_coef As Boolean,  _
                    ByVal DA_art_escandallos As Boolean,  _
                    ByVal DA_art_preciospactados As Boolean,  _
                    ByVal DA_art_stock As Boolean,  _
                    ByVal DA_art_tarifas As Boolean,  _
                    ByVal DA_departamentos As Boolean,  _
                    ByVal DA_perfiles_term As Boolean,  _
                    ByVal DA_comentarios As Boolean,  _
                    ByVal DA_perfiles_com As Boolean,  _
                    ByVal DA_menus As Boolean,  _
                    ByVal DA_fastfoods As Boolean,  _
                    ByVal DA_Maxipantallas As Boolean,  _
                    ByVal DS_familias As Boolean,  _
                    ByVal DS_Proveedores As Boolean,  _
                    ByVal CT_teclado As Boolean,  _
                    ByVal DGes_Agencias As Boolean,  _
                    ByVal DGes_Marcas As Boolean,  _
                    ByVal DGes_MediosCobro As Boolean,  _
                    ByVal DGes_Representantes As Boolean,  _
                    ByVal DGes_Series As Boolean,  _
                    ByVal DGes_Tarifas As Boolean,  _
                    ByVal DGes_Tipos_Articulos As Boolean,  _
                    ByVal DGes_Tipos_Clientes As Boolean,  _
                    ByVal DGes_Tipos_Remesas As Boolean,  _
                    ByVal DGes_Zonas As Boolean,  _
                    ByVal DGes_Zonas_Facturacion As Boolean,  _
                    ByVal D1 As Boolean,  _
                    ByVal D2 As Boolean,  _
                    ByVal D3 As Boolean,  _
                    ByVal D4 As Boolean,  _
                    ByVal D5 As Boolean,  _
                    ByVal D6 As Boolean,  _
                    ByVal D7 As Boolean,  _
                    ByVal D8 As Boolean,  _
                    ByVal D9 As Boolean,  _
                    ByVal D10 As Boolean,  _
                    ByVal D11 As Boolean,  _
                    ByVal D12 As Boolean,  _
                    ByVal D13 As Boolean,  _
                    ByVal D14 As Boolean,  _
                    ByVal D15 As Boolean,  _
                    ByVal D16 As Boolean,  _
                    ByVal D17 As Boolean,  _
                    ByVal D18 As Boolean,  _
                    ByVal D19 As Boolean,  _
                    ByVal D20 As Boolean,  _
                    ByVal D21 As Boolean,  _
                    ByVal D22 As Boolean,  _
                    ByVal D23 As Boolean,  _
                    ByVal D24 As Boolean,  _
                    ByVal D25 As Boolean,  _
                    ByVal D26 As Boolean,  _
                    ByVal D27 As Boolean,  _
                    ByVal D28 As Boolean,  _
                    ByVal D29 As Boolean,  _
                    ByVal D30 As Boolean,  _
                    ByVal D31 As Boolean,  _
                    ByVal Perfiles_Auto As Boolean,  _
                    ByVal DA_perfiles_mod As Boolean,  _
                    ByVal DP_RelacionesPublicas As Boolean,  _
                    ByVal DG_Planning As Boolean,  _
                    ByVal DG_FichaSalud As Boolean,  _
                    ByVal DA_Bonos As Boolean,  _
                    ByVal DA_Tratamientos As Boolean,  _
                    ByVal Plantilla_TyC As Boolean,  _
                    ByVal Temporada As Boolean,  _
                    ByVal Plantilla_Pedidos As Boolean,  _
                    ByVal DG_Idiomas_Documento As Boolean,  _
                    ByVal DA_Sugerencias As Boolean,  _
                    ByVal DA_Idiomas_Articulos As Boolean,  _
                    ByVal DA_Packs As Boolean,  _
                    ByVal DA_ArticulosCartaElectronica As Boolean,  _
                    ByVal DA_PerfilesSuplementos As Boolean,  _
                    ByVal DG_Alergenos As Boolean,  _
                    ByVal RecCompras As Boolean,  _
                    ByVal RecPedidos As Boolean,  _
                    ByVal RecControlP As Boolean,  _
                    ByVal RecComStock As Boolean,  _
                    ByVal RecRegularizaciones As Boolean,  _
                    ByVal RecTraspasos As Boolean,  _
                    ByVal RecPedidosCompra As Boolean,  _
                    ByVal RecFacturasCompra As Boolean,  _
                    ByVal RecFabricacion As Boolean,  _
                    ByVal RecVentasTPV As Boolean,  _
                    ByVal DA_art_alergenos As Boolean) As PlantillaLineCRow
            Dim rowPlantillaLineCRow As PlantillaLineCRow = CType(Me.NewRow,PlantillaLineCRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Es_envio, ER_semanal, ER_unico, Hora_ini, Hora_fin, Recibir_dia_marcado, Num_dias_anteriores, Intervalo, Fecha_proximoEnvio, Pendiente, DG_iva, DG_formas_pago, DG_poblaciones, DG_salones, DG_clientes, DG_calles, DP_empleados, DP_turnos, DA_art_generales, DA_art_mod, DA_art_alter, DA_art_coef, DA_art_escandallos, DA_art_preciospactados, DA_art_stock, DA_art_tarifas, DA_departamentos, DA_perfiles_term, DA_comentarios, DA_perfiles_com, DA_menus, DA_fastfoods, DA_Maxipantallas, DS_familias, DS_Proveedores, CT_teclado, DGes_Agencias, DGes_Marcas, DGes_MediosCobro, DGes_Representantes, DGes_Series, DGes_Tarifas, DGes_Tipos_Articulos, DGes_Tipos_Clientes, DGes_Tipos_Remesas, DGes_Zonas, DGes_Zonas_Facturacion, D1, D2, D3, D4, D5, D6, D7, D8, D9, D10, D11, D12, D13, D14, D15, D16, D17, D18, D19, D20, D21, D22, D23, D24, D25, D26, D27, D28, D29, D30, D31, Perfiles_Auto, DA_perfiles_mod, DP_RelacionesPublicas, DG_Planning, DG_FichaSalud, DA_Bonos, DA_Tratamientos, Plantilla_TyC, Temporada, Plantilla_Pedidos, DG_Idiomas_Documento, DA_Sugerencias, DA_Idiomas_Articulos, DA_Packs, DA_ArticulosCartaElectronica, DA_PerfilesSuplementos, DG_Alergenos, RecCompras, RecPedidos, RecControlP, RecComStock, RecRegularizaciones, RecTraspasos, RecPedidosCompra, RecFacturasCompra, RecFabricacion, RecVentasTPV, DA_art_alergenos}
            rowPlantillaLineCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlantillaLineCRow)
            Return rowPlantillaLineCRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodigo(ByVal Codigo As Decimal) As PlantillaLineCRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),PlantillaLineCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlantillaLineCDataTable = CType(MyBase.Clone,PlantillaLineCDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlantillaLineCDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnEs_envio = MyBase.Columns("Es_envio")
            Me.columnER_semanal = MyBase.Columns("ER_semanal")
            Me.columnER_unico = MyBase.Columns("ER_unico")
            Me.columnHora_ini = MyBase.Columns("Hora_ini")
            Me.columnHora_fin = MyBase.Columns("Hora_fin")
            Me.columnRecibir_dia_marcado = MyBase.Columns("Recibir_dia_marcado")
            Me.columnNum_dias_anteriores = MyBase.Columns("Num_dias_anteriores")
            Me.columnIntervalo = MyBase.Columns("Intervalo")
            Me.columnFecha_proximoEnvio = MyBase.Columns("Fecha_proximoEnvio")
            Me.columnPendiente = MyBase.Columns("Pendiente")
            Me.columnDG_iva = MyBase.Columns("DG_iva")
            Me.columnDG_formas_pago = MyBase.Columns("DG_formas_pago")
            Me.columnDG_poblaciones = MyBase.Columns("DG_poblaciones")
            Me.columnDG_salones = MyBase.Columns("DG_salones")
            Me.columnDG_clientes = MyBase.Columns("DG_clientes")
            Me.columnDG_calles = MyBase.Columns("DG_calles")
            Me.columnDP_empleados = MyBase.Columns("DP_empleados")
            Me.columnDP_turnos = MyBase.Columns("DP_turnos")
            Me.columnDA_art_generales = MyBase.Columns("DA_art_generales")
            Me.columnDA_art_mod = MyBase.Columns("DA_art_mod")
            Me.columnDA_art_alter = MyBase.Columns("DA_art_alter")
            Me.columnDA_art_coef = MyBase.Columns("DA_art_coef")
            Me.columnDA_art_escandallos = MyBase.Columns("DA_art_escandallos")
            Me.columnDA_art_preciospactados = MyBase.Columns("DA_art_preciospactados")
            Me.columnDA_art_stock = MyBase.Columns("DA_art_stock")
            Me.columnDA_art_tarifas = MyBase.Columns("DA_art_tarifas")
            Me.columnDA_departamentos = MyBase.Columns("DA_departamentos")
            Me.columnDA_perfiles_term = MyBase.Columns("DA_perfiles_term")
            Me.columnDA_comentarios = MyBase.Columns("DA_comentarios")
            Me.columnDA_perfiles_com = MyBase.Columns("DA_perfiles_com")
            Me.columnDA_menus = MyBase.Columns("DA_menus")
            Me.columnDA_fastfoods = MyBase.Columns("DA_fastfoods")
            Me.columnDA_Maxipantallas = MyBase.Columns("DA_Maxipantallas")
            Me.columnDS_familias = MyBase.Columns("DS_familias")
            Me.columnDS_Proveedores = MyBase.Columns("DS_Proveedores")
            Me.columnCT_teclado = MyBase.Columns("CT_teclado")
            Me.columnDGes_Agencias = MyBase.Columns("DGes_Agencias")
            Me.columnDGes_Marcas = MyBase.Columns("DGes_Marcas")
            Me.columnDGes_MediosCobro = MyBase.Columns("DGes_MediosCobro")
            Me.columnDGes_Representantes = MyBase.Columns("DGes_Representantes")
            Me.columnDGes_Series = MyBase.Columns("DGes_Series")
            Me.columnDGes_Tarifas = MyBase.Columns("DGes_Tarifas")
            Me.columnDGes_Tipos_Articulos = MyBase.Columns("DGes_Tipos_Articulos")
            Me.columnDGes_Tipos_Clientes = MyBase.Columns("DGes_Tipos_Clientes")
            Me.columnDGes_Tipos_Remesas = MyBase.Columns("DGes_Tipos_Remesas")
            Me.columnDGes_Zonas = MyBase.Columns("DGes_Zonas")
            Me.columnDGes_Zonas_Facturacion = MyBase.Columns("DGes_Zonas_Facturacion")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnD4 = MyBase.Columns("D4")
            Me.columnD5 = MyBase.Columns("D5")
            Me.columnD6 = MyBase.Columns("D6")
            Me.columnD7 = MyBase.Columns("D7")
            Me.columnD8 = MyBase.Columns("D8")
            Me.columnD9 = MyBase.Columns("D9")
            Me.columnD10 = MyBase.Columns("D10")
            Me.columnD11 = MyBase.Columns("D11")
            Me.columnD12 = MyBase.Columns("D12")
            Me.columnD13 = MyBase.Columns("D13")
            Me.columnD14 = MyBase.Columns("D14")
            Me.columnD15 = MyBase.Columns("D15")
            Me.columnD16 = MyBase.Columns("D16")
            Me.columnD17 = MyBase.Columns("D17")
            Me.columnD18 = MyBase.Columns("D18")
            Me.columnD19 = MyBase.Columns("D19")
            Me.columnD20 = MyBase.Columns("D20")
            Me.columnD21 = MyBase.Columns("D21")
            Me.columnD22 = MyBase.Columns("D22")
            Me.columnD23 = MyBase.Columns("D23")
            Me.columnD24 = MyBase.Columns("D24")
            Me.columnD25 = MyBase.Columns("D25")
            Me.columnD26 = MyBase.Columns("D26")
            Me.columnD27 = MyBase.Columns("D27")
            Me.columnD28 = MyBase.Columns("D28")
            Me.columnD29 = MyBase.Columns("D29")
            Me.columnD30 = MyBase.Columns("D30")
            Me.columnD31 = MyBase.Columns("D31")
            Me.columnPerfiles_Auto = MyBase.Columns("Perfiles_Auto")
            Me.columnDA_perfiles_mod = MyBase.Columns("DA_perfiles_mod")
            Me.columnDP_RelacionesPublicas = MyBase.Columns("DP_RelacionesPublicas")
            Me.columnDG_Planning = MyBase.Columns("DG_Planning")
            Me.columnDG_FichaSalud = MyBase.Columns("DG_FichaSalud")
            Me.columnDA_Bonos = MyBase.Columns("DA_Bonos")
            Me.columnDA_Tratamientos = MyBase.Columns("DA_Tratamientos")
            Me.columnPlantilla_TyC = MyBase.Columns("Plantilla_TyC")
            Me.columnTemporada = MyBase.Columns("Temporada")
            Me.columnPlantilla_Pedidos = MyBase.Columns("Plantilla_Pedidos")
            Me.columnDG_Idiomas_Documento = MyBase.Columns("DG_Idiomas_Documento")
            Me.columnDA_Sugerencias = MyBase.Columns("DA_Sugerencias")
            Me.columnDA_Idiomas_Articulos = MyBase.Columns("DA_Idiomas_Articulos")
            Me.columnDA_Packs = MyBase.Columns("DA_Packs")
            Me.columnDA_ArticulosCartaElectronica = MyBase.Columns("DA_ArticulosCartaElectronica")
            Me.columnDA_PerfilesSuplementos = MyBase.Columns("DA_PerfilesSuplementos")
            Me.columnDG_Alergenos = MyBase.Columns("DG_Alergenos")
            Me.columnRecCompras = MyBase.Columns("RecCompras")
            Me.columnRecPedidos = MyBase.Columns("RecPedidos")
            Me.columnRecControlP = MyBase.Columns("RecControlP")
            Me.columnRecComStock = MyBase.Columns("RecComStock")
            Me.columnRecRegularizaciones = MyBase.Columns("RecRegularizaciones")
            Me.columnRecTraspasos = MyBase.Columns("RecTraspasos")
            Me.columnRecPedidosCompra = MyBase.Columns("RecPedidosCompra")
            Me.columnRecFacturasCompra = MyBase.Columns("RecFacturasCompra")
            Me.columnRecFabricacion = MyBase.Columns("RecFabricacion")
            Me.columnRecVentasTPV = MyBase.Columns("RecVentasTPV")
            Me.columnDA_art_alergenos = MyBase.Columns("DA_art_alergenos")
        End Sub
        
    End Class
    
End Class
