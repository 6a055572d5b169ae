Partial Public Class DsPassWords
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PassWordsDataTable
        Inherits Global.System.Data.TypedTableBase(Of PassWordsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnUsuario = New Global.System.Data.DataColumn("Usuario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuario)
            Me.columnPassWord = New Global.System.Data.DataColumn("PassWord", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassWord)
            Me.columnGeneral_AccesoSoloTpv = New Global.System.Data.DataColumn("General_AccesoSoloTpv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_AccesoSoloTpv)
            Me.columnGeneral_AccesoTotal = New Global.System.Data.DataColumn("General_AccesoTotal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_AccesoTotal)
            Me.columnFicheros_Iva = New Global.System.Data.DataColumn("Ficheros_Iva", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_Iva)
            Me.columnFicheros_FormasPago = New Global.System.Data.DataColumn("Ficheros_FormasPago", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_FormasPago)
            Me.columnFicheros_Impresoras = New Global.System.Data.DataColumn("Ficheros_Impresoras", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_Impresoras)
            Me.columnFicheros_Locales = New Global.System.Data.DataColumn("Ficheros_Locales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_Locales)
            Me.columnFicheros_TiposMoneda = New Global.System.Data.DataColumn("Ficheros_TiposMoneda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_TiposMoneda)
            Me.columnFicheros_Turnos = New Global.System.Data.DataColumn("Ficheros_Turnos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_Turnos)
            Me.columnFicheros_Poblaciones = New Global.System.Data.DataColumn("Ficheros_Poblaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_Poblaciones)
            Me.columnFicheros_Empleados = New Global.System.Data.DataColumn("Ficheros_Empleados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_Empleados)
            Me.columnFicheros_Salones = New Global.System.Data.DataColumn("Ficheros_Salones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_Salones)
            Me.columnFicheros_DisenoSalones = New Global.System.Data.DataColumn("Ficheros_DisenoSalones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_DisenoSalones)
            Me.columnFicheros_Clientes = New Global.System.Data.DataColumn("Ficheros_Clientes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_Clientes)
            Me.columnFicheros_ParamGenerales = New Global.System.Data.DataColumn("Ficheros_ParamGenerales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_ParamGenerales)
            Me.columnDepArt_Departamentos = New Global.System.Data.DataColumn("DepArt_Departamentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_Departamentos)
            Me.columnDepArt_PerfilComentarios = New Global.System.Data.DataColumn("DepArt_PerfilComentarios", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_PerfilComentarios)
            Me.columnDepArt_Articulos = New Global.System.Data.DataColumn("DepArt_Articulos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_Articulos)
            Me.columnDepArt_PerfilDepArt = New Global.System.Data.DataColumn("DepArt_PerfilDepArt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_PerfilDepArt)
            Me.columnDepArt_GruposComentarios = New Global.System.Data.DataColumn("DepArt_GruposComentarios", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_GruposComentarios)
            Me.columnDepArt_Comentarios = New Global.System.Data.DataColumn("DepArt_Comentarios", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_Comentarios)
            Me.columnDepArt_GruposMenu = New Global.System.Data.DataColumn("DepArt_GruposMenu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_GruposMenu)
            Me.columnDepArt_Menus = New Global.System.Data.DataColumn("DepArt_Menus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_Menus)
            Me.columnDepArt_FastFood = New Global.System.Data.DataColumn("DepArt_FastFood", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_FastFood)
            Me.columnDepArt_MaxiPantallas = New Global.System.Data.DataColumn("DepArt_MaxiPantallas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_MaxiPantallas)
            Me.columnTpv_TpvTactil = New Global.System.Data.DataColumn("Tpv_TpvTactil", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTpv_TpvTactil)
            Me.columnComunic_Config_Central = New Global.System.Data.DataColumn("Comunic_Config_Central", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComunic_Config_Central)
            Me.columnComunic_Config_Terminal = New Global.System.Data.DataColumn("Comunic_Config_Terminal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComunic_Config_Terminal)
            Me.columnComunic_Config_Plantilla = New Global.System.Data.DataColumn("Comunic_Config_Plantilla", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComunic_Config_Plantilla)
            Me.columnComunic_Envio_Ventas = New Global.System.Data.DataColumn("Comunic_Envio_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComunic_Envio_Ventas)
            Me.columnComunic_Envio_Datos = New Global.System.Data.DataColumn("Comunic_Envio_Datos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComunic_Envio_Datos)
            Me.columnComunic_Recepcion = New Global.System.Data.DataColumn("Comunic_Recepcion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComunic_Recepcion)
            Me.columnComunic_Envio_Prog = New Global.System.Data.DataColumn("Comunic_Envio_Prog", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComunic_Envio_Prog)
            Me.columnComunic_Recepcion_Progra = New Global.System.Data.DataColumn("Comunic_Recepcion_Progra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComunic_Recepcion_Progra)
            Me.columnConfigTPV_ParamTerminal = New Global.System.Data.DataColumn("ConfigTPV_ParamTerminal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfigTPV_ParamTerminal)
            Me.columnConfigTPV_EmpleadoTerm = New Global.System.Data.DataColumn("ConfigTPV_EmpleadoTerm", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfigTPV_EmpleadoTerm)
            Me.columnConfigTPV_HoraFeliz = New Global.System.Data.DataColumn("ConfigTPV_HoraFeliz", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfigTPV_HoraFeliz)
            Me.columnConfigTPV_ImpAuxiliares = New Global.System.Data.DataColumn("ConfigTPV_ImpAuxiliares", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfigTPV_ImpAuxiliares)
            Me.columnConfigTPV_Botonera = New Global.System.Data.DataColumn("ConfigTPV_Botonera", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfigTPV_Botonera)
            Me.columnStock_Proveedores = New Global.System.Data.DataColumn("Stock_Proveedores", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Proveedores)
            Me.columnStock_Almacenes = New Global.System.Data.DataColumn("Stock_Almacenes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Almacenes)
            Me.columnStock_MotivosTraspaso = New Global.System.Data.DataColumn("Stock_MotivosTraspaso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_MotivosTraspaso)
            Me.columnStock_Familias = New Global.System.Data.DataColumn("Stock_Familias", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Familias)
            Me.columnStock_SubFamilias = New Global.System.Data.DataColumn("Stock_SubFamilias", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_SubFamilias)
            Me.columnStock_Articulos = New Global.System.Data.DataColumn("Stock_Articulos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Articulos)
            Me.columnStock_TraspasoAlmacen = New Global.System.Data.DataColumn("Stock_TraspasoAlmacen", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_TraspasoAlmacen)
            Me.columnStock_Regularizacion = New Global.System.Data.DataColumn("Stock_Regularizacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Regularizacion)
            Me.columnStock_Fabricacion = New Global.System.Data.DataColumn("Stock_Fabricacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Fabricacion)
            Me.columnStock_ResumenVentas = New Global.System.Data.DataColumn("Stock_ResumenVentas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_ResumenVentas)
            Me.columnStock_TraspasoVentas = New Global.System.Data.DataColumn("Stock_TraspasoVentas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_TraspasoVentas)
            Me.columnStock_Pedidos = New Global.System.Data.DataColumn("Stock_Pedidos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Pedidos)
            Me.columnStock_Albaranes = New Global.System.Data.DataColumn("Stock_Albaranes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Albaranes)
            Me.columnStock_Facturas = New Global.System.Data.DataColumn("Stock_Facturas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Facturas)
            Me.columnStock_PlantillaPedidos = New Global.System.Data.DataColumn("Stock_PlantillaPedidos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_PlantillaPedidos)
            Me.columnStock_BorradorTotal = New Global.System.Data.DataColumn("Stock_BorradorTotal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_BorradorTotal)
            Me.columnStock_Regenerador = New Global.System.Data.DataColumn("Stock_Regenerador", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Regenerador)
            Me.columnUtilidades_Configuracion_Basica = New Global.System.Data.DataColumn("Utilidades_Configuracion_Basica", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Configuracion_Basica)
            Me.columnUtilidades_Configuracion_Avanzada = New Global.System.Data.DataColumn("Utilidades_Configuracion_Avanzada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Configuracion_Avanzada)
            Me.columnUtilidades_Conectar_a = New Global.System.Data.DataColumn("Utilidades_Conectar_a", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Conectar_a)
            Me.columnUtilidades_Conexiones_OffLine = New Global.System.Data.DataColumn("Utilidades_Conexiones_OffLine", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Conexiones_OffLine)
            Me.columnUtilidades_TermDefecto = New Global.System.Data.DataColumn("Utilidades_TermDefecto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_TermDefecto)
            Me.columnUtilidades_DisImpDriver = New Global.System.Data.DataColumn("Utilidades_DisImpDriver", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_DisImpDriver)
            Me.columnUtilidades_DisImpMatricial = New Global.System.Data.DataColumn("Utilidades_DisImpMatricial", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_DisImpMatricial)
            Me.columnUtilidades_ReabrirTurnos = New Global.System.Data.DataColumn("Utilidades_ReabrirTurnos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ReabrirTurnos)
            Me.columnUtilidades_Passwords = New Global.System.Data.DataColumn("Utilidades_Passwords", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Passwords)
            Me.columnUtilidades_Borradores = New Global.System.Data.DataColumn("Utilidades_Borradores", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Borradores)
            Me.columnUtilidades_ParamCC = New Global.System.Data.DataColumn("Utilidades_ParamCC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ParamCC)
            Me.columnUtilidades_CintaControl = New Global.System.Data.DataColumn("Utilidades_CintaControl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_CintaControl)
            Me.columnUtilidades_CopiasSeguridad = New Global.System.Data.DataColumn("Utilidades_CopiasSeguridad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_CopiasSeguridad)
            Me.columnUtilidades_ActivarLicencia = New Global.System.Data.DataColumn("Utilidades_ActivarLicencia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ActivarLicencia)
            Me.columnUtilidades_EnvLocalTaC = New Global.System.Data.DataColumn("Utilidades_EnvLocalTaC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_EnvLocalTaC)
            Me.columnUtilidades_EnvLocalCaT = New Global.System.Data.DataColumn("Utilidades_EnvLocalCaT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_EnvLocalCaT)
            Me.columnFactur_Facturacion = New Global.System.Data.DataColumn("Factur_Facturacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactur_Facturacion)
            Me.columnFactur_ConsultaDocumentos = New Global.System.Data.DataColumn("Factur_ConsultaDocumentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactur_ConsultaDocumentos)
            Me.columnFactur_Listados = New Global.System.Data.DataColumn("Factur_Listados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactur_Listados)
            Me.columnUtilidades_ConfBalanzas = New Global.System.Data.DataColumn("Utilidades_ConfBalanzas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfBalanzas)
            Me.columnUtilidades_ConfGrabadoras = New Global.System.Data.DataColumn("Utilidades_ConfGrabadoras", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfGrabadoras)
            Me.columnUtilidades_ConfPulseras = New Global.System.Data.DataColumn("Utilidades_ConfPulseras", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfPulseras)
            Me.columnUtilidades_ConfHuella = New Global.System.Data.DataColumn("Utilidades_ConfHuella", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfHuella)
            Me.columnUtilidades_GrabacionTarjetas = New Global.System.Data.DataColumn("Utilidades_GrabacionTarjetas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_GrabacionTarjetas)
            Me.columnUtilidades_Fidelizacion_Puntos = New Global.System.Data.DataColumn("Utilidades_Fidelizacion_Puntos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Fidelizacion_Puntos)
            Me.columnUtilidades_Config_Importacion = New Global.System.Data.DataColumn("Utilidades_Config_Importacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Config_Importacion)
            Me.columnStock_Desactualizar_Ventas = New Global.System.Data.DataColumn("Stock_Desactualizar_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Desactualizar_Ventas)
            Me.columnStock_Tipos_Albaran = New Global.System.Data.DataColumn("Stock_Tipos_Albaran", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Tipos_Albaran)
            Me.columnStock_Entrada_Inicial = New Global.System.Data.DataColumn("Stock_Entrada_Inicial", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Entrada_Inicial)
            Me.columnStock_Comprobacion = New Global.System.Data.DataColumn("Stock_Comprobacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Comprobacion)
            Me.columnStock_Inventario = New Global.System.Data.DataColumn("Stock_Inventario", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Inventario)
            Me.columnStock_Entrada = New Global.System.Data.DataColumn("Stock_Entrada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Entrada)
            Me.columnStock_Modif_Precios_Fichero = New Global.System.Data.DataColumn("Stock_Modif_Precios_Fichero", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Modif_Precios_Fichero)
            Me.columnFicheros_TipoEmpleado = New Global.System.Data.DataColumn("Ficheros_TipoEmpleado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_TipoEmpleado)
            Me.columnUtilidades_CP_Entrada_Salida = New Global.System.Data.DataColumn("Utilidades_CP_Entrada_Salida", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_CP_Entrada_Salida)
            Me.columnUtilidades_CP_Listados = New Global.System.Data.DataColumn("Utilidades_CP_Listados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_CP_Listados)
            Me.columnUtilidades_Config_Galvonia = New Global.System.Data.DataColumn("Utilidades_Config_Galvonia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Config_Galvonia)
            Me.columnUtilidades_ImporExpor_Datos = New Global.System.Data.DataColumn("Utilidades_ImporExpor_Datos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ImporExpor_Datos)
            Me.columnDepArt_Modif_Masiva_Plus = New Global.System.Data.DataColumn("DepArt_Modif_Masiva_Plus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_Modif_Masiva_Plus)
            Me.columnDepArt_Modif_Masiva_PerfilesPlus = New Global.System.Data.DataColumn("DepArt_Modif_Masiva_PerfilesPlus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_Modif_Masiva_PerfilesPlus)
            Me.columnFicheros_Calles_SDO = New Global.System.Data.DataColumn("Ficheros_Calles_SDO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_Calles_SDO)
            Me.columnFicheros_Repartidores_SDO = New Global.System.Data.DataColumn("Ficheros_Repartidores_SDO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_Repartidores_SDO)
            Me.columnFicheros_Zonas_SDO = New Global.System.Data.DataColumn("Ficheros_Zonas_SDO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_Zonas_SDO)
            Me.columnFicheros_Clientes_SDO = New Global.System.Data.DataColumn("Ficheros_Clientes_SDO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_Clientes_SDO)
            Me.columnFicheros_Config_SDO = New Global.System.Data.DataColumn("Ficheros_Config_SDO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_Config_SDO)
            Me.columnComunic_Envio_Instan = New Global.System.Data.DataColumn("Comunic_Envio_Instan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComunic_Envio_Instan)
            Me.columnComunic_Recepcion_Instan = New Global.System.Data.DataColumn("Comunic_Recepcion_Instan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComunic_Recepcion_Instan)
            Me.columnComunic_Conectar_a = New Global.System.Data.DataColumn("Comunic_Conectar_a", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComunic_Conectar_a)
            Me.columnComunic_Raport_Envio = New Global.System.Data.DataColumn("Comunic_Raport_Envio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComunic_Raport_Envio)
            Me.columnComunic_Raport_Recepcion = New Global.System.Data.DataColumn("Comunic_Raport_Recepcion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComunic_Raport_Recepcion)
            Me.columnStock_PrePedidos = New Global.System.Data.DataColumn("Stock_PrePedidos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_PrePedidos)
            Me.columnStock_VisorRapports = New Global.System.Data.DataColumn("Stock_VisorRapports", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_VisorRapports)
            Me.columnUtilidades_Config_PDA = New Global.System.Data.DataColumn("Utilidades_Config_PDA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Config_PDA)
            Me.columnUtilidades_Config_PGC = New Global.System.Data.DataColumn("Utilidades_Config_PGC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Config_PGC)
            Me.columnUtilidades_Traspaso_PGC = New Global.System.Data.DataColumn("Utilidades_Traspaso_PGC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Traspaso_PGC)
            Me.columnUtilidades_FusionCortesRed = New Global.System.Data.DataColumn("Utilidades_FusionCortesRed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_FusionCortesRed)
            Me.columnUtilidades_ConfigLabware = New Global.System.Data.DataColumn("Utilidades_ConfigLabware", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigLabware)
            Me.columnStock_PedidosCentral = New Global.System.Data.DataColumn("Stock_PedidosCentral", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_PedidosCentral)
            Me.columnUtilidades_ConectarBdpClassic = New Global.System.Data.DataColumn("Utilidades_ConectarBdpClassic", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConectarBdpClassic)
            Me.columnUtilidades_ActualizarDatosDelCalT = New Global.System.Data.DataColumn("Utilidades_ActualizarDatosDelCalT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ActualizarDatosDelCalT)
            Me.columnDepArt_PerfilPlusGrafico = New Global.System.Data.DataColumn("DepArt_PerfilPlusGrafico", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_PerfilPlusGrafico)
            Me.columnFicheros_Series = New Global.System.Data.DataColumn("Ficheros_Series", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_Series)
            Me.columnFactur_SelecAlba = New Global.System.Data.DataColumn("Factur_SelecAlba", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactur_SelecAlba)
            Me.columnUtilidades_ConfigPossControl = New Global.System.Data.DataColumn("Utilidades_ConfigPossControl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigPossControl)
            Me.columnGestion_AgenciasTransporte = New Global.System.Data.DataColumn("Gestion_AgenciasTransporte", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_AgenciasTransporte)
            Me.columnGestion_Zonas = New Global.System.Data.DataColumn("Gestion_Zonas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_Zonas)
            Me.columnGestion_Representantes = New Global.System.Data.DataColumn("Gestion_Representantes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_Representantes)
            Me.columnGestion_TiposRemesas = New Global.System.Data.DataColumn("Gestion_TiposRemesas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_TiposRemesas)
            Me.columnGestion_TiposClientes = New Global.System.Data.DataColumn("Gestion_TiposClientes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_TiposClientes)
            Me.columnGestion_MediosCobros = New Global.System.Data.DataColumn("Gestion_MediosCobros", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_MediosCobros)
            Me.columnGestion_Tarifas = New Global.System.Data.DataColumn("Gestion_Tarifas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_Tarifas)
            Me.columnGestion_TiposArticulos = New Global.System.Data.DataColumn("Gestion_TiposArticulos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_TiposArticulos)
            Me.columnGestion_Marcas = New Global.System.Data.DataColumn("Gestion_Marcas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_Marcas)
            Me.columnGestion_Clientes = New Global.System.Data.DataColumn("Gestion_Clientes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_Clientes)
            Me.columnGestion_Albaranes = New Global.System.Data.DataColumn("Gestion_Albaranes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_Albaranes)
            Me.columnGestion_Pedidos = New Global.System.Data.DataColumn("Gestion_Pedidos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_Pedidos)
            Me.columnGestion_Facturas = New Global.System.Data.DataColumn("Gestion_Facturas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_Facturas)
            Me.columnGestion_Presupuestos = New Global.System.Data.DataColumn("Gestion_Presupuestos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_Presupuestos)
            Me.columnGestion_PedidosProgramados = New Global.System.Data.DataColumn("Gestion_PedidosProgramados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_PedidosProgramados)
            Me.columnGestion_FacturacionFechas = New Global.System.Data.DataColumn("Gestion_FacturacionFechas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_FacturacionFechas)
            Me.columnGestion_FacturacionSeleccion = New Global.System.Data.DataColumn("Gestion_FacturacionSeleccion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_FacturacionSeleccion)
            Me.columnGestion_Remesas = New Global.System.Data.DataColumn("Gestion_Remesas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_Remesas)
            Me.columnGestion_Cobros = New Global.System.Data.DataColumn("Gestion_Cobros", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_Cobros)
            Me.columnGestion_CtaCorriente = New Global.System.Data.DataColumn("Gestion_CtaCorriente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_CtaCorriente)
            Me.columnStock_Trazabilidad = New Global.System.Data.DataColumn("Stock_Trazabilidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Trazabilidad)
            Me.columnUtilidades_NumeracionClientes = New Global.System.Data.DataColumn("Utilidades_NumeracionClientes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_NumeracionClientes)
            Me.columnGestion_Listados = New Global.System.Data.DataColumn("Gestion_Listados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_Listados)
            Me.columnUtilidades_Multiempresa = New Global.System.Data.DataColumn("Utilidades_Multiempresa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Multiempresa)
            Me.columnGestion_EnviosPDF = New Global.System.Data.DataColumn("Gestion_EnviosPDF", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_EnviosPDF)
            Me.columnStock_Etiquetas = New Global.System.Data.DataColumn("Stock_Etiquetas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Etiquetas)
            Me.columnComunic_ReenvioDatosGestion = New Global.System.Data.DataColumn("Comunic_ReenvioDatosGestion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComunic_ReenvioDatosGestion)
            Me.columnDepArt_ModifTarifas = New Global.System.Data.DataColumn("DepArt_ModifTarifas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_ModifTarifas)
            Me.columnUtilidades_PasarelaPago = New Global.System.Data.DataColumn("Utilidades_PasarelaPago", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_PasarelaPago)
            Me.columnUtilidades_ConfigSMS = New Global.System.Data.DataColumn("Utilidades_ConfigSMS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigSMS)
            Me.columnUtilidades_Segunda_Pantalla = New Global.System.Data.DataColumn("Utilidades_Segunda_Pantalla", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Segunda_Pantalla)
            Me.columnUtilidades_ListadosEspeciales = New Global.System.Data.DataColumn("Utilidades_ListadosEspeciales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ListadosEspeciales)
            Me.columnComunic_PlantillaRecepcion = New Global.System.Data.DataColumn("Comunic_PlantillaRecepcion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComunic_PlantillaRecepcion)
            Me.columnFicheros_RelacionesPublicas = New Global.System.Data.DataColumn("Ficheros_RelacionesPublicas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_RelacionesPublicas)
            Me.columnUtilidades_ListadosExternos = New Global.System.Data.DataColumn("Utilidades_ListadosExternos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ListadosExternos)
            Me.columnDepArt_ModMasivaOfertas = New Global.System.Data.DataColumn("DepArt_ModMasivaOfertas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_ModMasivaOfertas)
            Me.columnGestion_ModMasivaClientes = New Global.System.Data.DataColumn("Gestion_ModMasivaClientes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_ModMasivaClientes)
            Me.columnUtilidades_CopiasProgramadas = New Global.System.Data.DataColumn("Utilidades_CopiasProgramadas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_CopiasProgramadas)
            Me.columnFicheros_ConfigGuardarropa = New Global.System.Data.DataColumn("Ficheros_ConfigGuardarropa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_ConfigGuardarropa)
            Me.columnUtilidades_ConfigPuestaACero = New Global.System.Data.DataColumn("Utilidades_ConfigPuestaACero", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigPuestaACero)
            Me.columnFicheros_DefinicionPlanning = New Global.System.Data.DataColumn("Ficheros_DefinicionPlanning", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_DefinicionPlanning)
            Me.columnDepArt_Bonos = New Global.System.Data.DataColumn("DepArt_Bonos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_Bonos)
            Me.columnDepArt_Tratamientos = New Global.System.Data.DataColumn("DepArt_Tratamientos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_Tratamientos)
            Me.columnFicheros_FichaSalud = New Global.System.Data.DataColumn("Ficheros_FichaSalud", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_FichaSalud)
            Me.columnFicheros_Consulta_Planning = New Global.System.Data.DataColumn("Ficheros_Consulta_Planning", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_Consulta_Planning)
            Me.columnFicheros_Historial = New Global.System.Data.DataColumn("Ficheros_Historial", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_Historial)
            Me.columnUtilidades_Acceso_Clientes = New Global.System.Data.DataColumn("Utilidades_Acceso_Clientes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Acceso_Clientes)
            Me.columnStocks_Num_Series = New Global.System.Data.DataColumn("Stocks_Num_Series", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStocks_Num_Series)
            Me.columnStocks_Fabricacion_NSeries = New Global.System.Data.DataColumn("Stocks_Fabricacion_NSeries", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStocks_Fabricacion_NSeries)
            Me.columnUtilidades_TeclasTPV = New Global.System.Data.DataColumn("Utilidades_TeclasTPV", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_TeclasTPV)
            Me.columnDepArt_Temporadas = New Global.System.Data.DataColumn("DepArt_Temporadas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_Temporadas)
            Me.columnDepArt_DefinicionPlantillas = New Global.System.Data.DataColumn("DepArt_DefinicionPlantillas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_DefinicionPlantillas)
            Me.columnDepArt_ActivarRebajas = New Global.System.Data.DataColumn("DepArt_ActivarRebajas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_ActivarRebajas)
            Me.columnFactur_ConfigRemesas = New Global.System.Data.DataColumn("Factur_ConfigRemesas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactur_ConfigRemesas)
            Me.columnFactur_Remesas = New Global.System.Data.DataColumn("Factur_Remesas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactur_Remesas)
            Me.columnUtilidades_ConfigLectorTarjetas = New Global.System.Data.DataColumn("Utilidades_ConfigLectorTarjetas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigLectorTarjetas)
            Me.columnUtilidades_ConfigRecargaMovil = New Global.System.Data.DataColumn("Utilidades_ConfigRecargaMovil", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigRecargaMovil)
            Me.columnComunic_ConsultaStockOnLine = New Global.System.Data.DataColumn("Comunic_ConsultaStockOnLine", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComunic_ConsultaStockOnLine)
            Me.columnFicheros_Modistas = New Global.System.Data.DataColumn("Ficheros_Modistas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_Modistas)
            Me.columnStock_ConsultaStockOnLine = New Global.System.Data.DataColumn("Stock_ConsultaStockOnLine", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_ConsultaStockOnLine)
            Me.columnStock_VisualizHistComprobacion = New Global.System.Data.DataColumn("Stock_VisualizHistComprobacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_VisualizHistComprobacion)
            Me.columnStock_ModifMasivaStockMinMax = New Global.System.Data.DataColumn("Stock_ModifMasivaStockMinMax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_ModifMasivaStockMinMax)
            Me.columnUtilidades_ConfigCajonAut = New Global.System.Data.DataColumn("Utilidades_ConfigCajonAut", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigCajonAut)
            Me.columnUtilidades_DevuloIVA = New Global.System.Data.DataColumn("Utilidades_DevuloIVA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_DevuloIVA)
            Me.columnUtilidades_PerfilListados = New Global.System.Data.DataColumn("Utilidades_PerfilListados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_PerfilListados)
            Me.columnConfigTPV_GruposTerminales = New Global.System.Data.DataColumn("ConfigTPV_GruposTerminales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfigTPV_GruposTerminales)
            Me.columnUtilidades_ConfigAndroid = New Global.System.Data.DataColumn("Utilidades_ConfigAndroid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigAndroid)
            Me.columnUtilidades_ConfigCartaElectronica = New Global.System.Data.DataColumn("Utilidades_ConfigCartaElectronica", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigCartaElectronica)
            Me.columnDepArt_ArticulosCartaElectronica = New Global.System.Data.DataColumn("DepArt_ArticulosCartaElectronica", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_ArticulosCartaElectronica)
            Me.columnStock_CopiarStockMinMax = New Global.System.Data.DataColumn("Stock_CopiarStockMinMax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_CopiarStockMinMax)
            Me.columnStock_PlantillaPedCentral = New Global.System.Data.DataColumn("Stock_PlantillaPedCentral", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_PlantillaPedCentral)
            Me.columnDepArt_ComentAbonosAnulaciones = New Global.System.Data.DataColumn("DepArt_ComentAbonosAnulaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_ComentAbonosAnulaciones)
            Me.columnDepArt_ConfigPreciosProg = New Global.System.Data.DataColumn("DepArt_ConfigPreciosProg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_ConfigPreciosProg)
            Me.columnUtilidades_Config_Jalterix = New Global.System.Data.DataColumn("Utilidades_Config_Jalterix", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Config_Jalterix)
            Me.columnUtilidades_Config_SegurWifi = New Global.System.Data.DataColumn("Utilidades_Config_SegurWifi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Config_SegurWifi)
            Me.columnUtilidades_Config_BalAutoventa = New Global.System.Data.DataColumn("Utilidades_Config_BalAutoventa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Config_BalAutoventa)
            Me.columnUtilidades_ConfigBalEmpaquetado = New Global.System.Data.DataColumn("Utilidades_ConfigBalEmpaquetado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigBalEmpaquetado)
            Me.columnTpv_Empaquetado = New Global.System.Data.DataColumn("Tpv_Empaquetado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTpv_Empaquetado)
            Me.columnTpv_Autoventa = New Global.System.Data.DataColumn("Tpv_Autoventa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTpv_Autoventa)
            Me.columnGeneral_AccesoSoloEmpaquetado = New Global.System.Data.DataColumn("General_AccesoSoloEmpaquetado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_AccesoSoloEmpaquetado)
            Me.columnGeneral_AccesoSoloAutoventa = New Global.System.Data.DataColumn("General_AccesoSoloAutoventa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_AccesoSoloAutoventa)
            Me.columnUtilidades_ConfigMensajeria = New Global.System.Data.DataColumn("Utilidades_ConfigMensajeria", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigMensajeria)
            Me.columnDepArt_Sugerencias = New Global.System.Data.DataColumn("DepArt_Sugerencias", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_Sugerencias)
            Me.columnDepArt_ArticulosIdiomas = New Global.System.Data.DataColumn("DepArt_ArticulosIdiomas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_ArticulosIdiomas)
            Me.columnFicheros_Idiomas = New Global.System.Data.DataColumn("Ficheros_Idiomas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_Idiomas)
            Me.columnConfigTPV_FacturacionPorDepar = New Global.System.Data.DataColumn("ConfigTPV_FacturacionPorDepar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfigTPV_FacturacionPorDepar)
            Me.columnFactur_ReimpresionFra = New Global.System.Data.DataColumn("Factur_ReimpresionFra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactur_ReimpresionFra)
            Me.columnUtilidades_LineReport = New Global.System.Data.DataColumn("Utilidades_LineReport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_LineReport)
            Me.columnUtilidades_ResolucionPantalla = New Global.System.Data.DataColumn("Utilidades_ResolucionPantalla", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ResolucionPantalla)
            Me.columnDepArt_AvisosCocina = New Global.System.Data.DataColumn("DepArt_AvisosCocina", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_AvisosCocina)
            Me.columnDepArt_Packs = New Global.System.Data.DataColumn("DepArt_Packs", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_Packs)
            Me.columnUtilidades_Config_Vending = New Global.System.Data.DataColumn("Utilidades_Config_Vending", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Config_Vending)
            Me.columnUtilidades_Est_castaElectronica = New Global.System.Data.DataColumn("Utilidades_Est_castaElectronica", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Est_castaElectronica)
            Me.columnDepArt_ModManualOfertas = New Global.System.Data.DataColumn("DepArt_ModManualOfertas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_ModManualOfertas)
            Me.columnDepArt_PerfilSuplementos = New Global.System.Data.DataColumn("DepArt_PerfilSuplementos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_PerfilSuplementos)
            Me.columnDepArt_EntradaRapidaPlus = New Global.System.Data.DataColumn("DepArt_EntradaRapidaPlus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_EntradaRapidaPlus)
            Me.columnDepArt_ModifPreciosPlus = New Global.System.Data.DataColumn("DepArt_ModifPreciosPlus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_ModifPreciosPlus)
            Me.columnDepArt_EntradaRapidaCodAlt = New Global.System.Data.DataColumn("DepArt_EntradaRapidaCodAlt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_EntradaRapidaCodAlt)
            Me.columnDepArt_Alergias = New Global.System.Data.DataColumn("DepArt_Alergias", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_Alergias)
            Me.columnUtilidades_ConfigSuTurno = New Global.System.Data.DataColumn("Utilidades_ConfigSuTurno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigSuTurno)
            Me.columnUtilidades_ConfigContadorInformes = New Global.System.Data.DataColumn("Utilidades_ConfigContadorInformes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigContadorInformes)
            Me.columnStock_ActPreciosAlbaranes = New Global.System.Data.DataColumn("Stock_ActPreciosAlbaranes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_ActPreciosAlbaranes)
            Me.columnUtilidades_EnvioSMSAniversarios = New Global.System.Data.DataColumn("Utilidades_EnvioSMSAniversarios", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_EnvioSMSAniversarios)
            Me.columnUtilidades_ConfigJalsavelnda = New Global.System.Data.DataColumn("Utilidades_ConfigJalsavelnda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigJalsavelnda)
            Me.columnUtilidades_ArrancarPararJalsavelnda = New Global.System.Data.DataColumn("Utilidades_ArrancarPararJalsavelnda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ArrancarPararJalsavelnda)
            Me.columnFicheros_ConfigEncargos = New Global.System.Data.DataColumn("Ficheros_ConfigEncargos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_ConfigEncargos)
            Me.columnUtilidades_ConfigNoMasTickets = New Global.System.Data.DataColumn("Utilidades_ConfigNoMasTickets", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigNoMasTickets)
            Me.columnDepArt_Almacenes_Virtuales = New Global.System.Data.DataColumn("DepArt_Almacenes_Virtuales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_Almacenes_Virtuales)
            Me.columnConfigTPV_TeclasMacro = New Global.System.Data.DataColumn("ConfigTPV_TeclasMacro", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfigTPV_TeclasMacro)
            Me.columnUtilidades_Config_WinHandy = New Global.System.Data.DataColumn("Utilidades_Config_WinHandy", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Config_WinHandy)
            Me.columnUtilidades_WebLink = New Global.System.Data.DataColumn("Utilidades_WebLink", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_WebLink)
            Me.columnGeneral_Bloquear_Minimizar = New Global.System.Data.DataColumn("General_Bloquear_Minimizar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_Bloquear_Minimizar)
            Me.columnUtilidades_ConfigLapsopay = New Global.System.Data.DataColumn("Utilidades_ConfigLapsopay", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigLapsopay)
            Me.columnConfigTPV_ColoresTPV = New Global.System.Data.DataColumn("ConfigTPV_ColoresTPV", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfigTPV_ColoresTPV)
            Me.columnDepArt_Perfil_FastFoods = New Global.System.Data.DataColumn("DepArt_Perfil_FastFoods", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_Perfil_FastFoods)
            Me.columnConfigTPV_EnvioInformesPorEmail = New Global.System.Data.DataColumn("ConfigTPV_EnvioInformesPorEmail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfigTPV_EnvioInformesPorEmail)
            Me.columnStock_InactivadorArticulos = New Global.System.Data.DataColumn("Stock_InactivadorArticulos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_InactivadorArticulos)
            Me.columnComunic_Visualizador = New Global.System.Data.DataColumn("Comunic_Visualizador", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComunic_Visualizador)
            Me.columnFicheros_PerfilReservas = New Global.System.Data.DataColumn("Ficheros_PerfilReservas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_PerfilReservas)
            Me.columnFicheros_CalendarioReservas = New Global.System.Data.DataColumn("Ficheros_CalendarioReservas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheros_CalendarioReservas)
            Me.columnUtilidades_DatosEmpresa_CP = New Global.System.Data.DataColumn("Utilidades_DatosEmpresa_CP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_DatosEmpresa_CP)
            Me.columnUtilidades_MotivosModificacion_CP = New Global.System.Data.DataColumn("Utilidades_MotivosModificacion_CP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_MotivosModificacion_CP)
            Me.columnConectividad_Sincronizacion = New Global.System.Data.DataColumn("Conectividad_Sincronizacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConectividad_Sincronizacion)
            Me.columnDepArt_ModifGraficos = New Global.System.Data.DataColumn("DepArt_ModifGraficos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_ModifGraficos)
            Me.columnUtilidades_ConfigRecever = New Global.System.Data.DataColumn("Utilidades_ConfigRecever", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigRecever)
            Me.columnComunic_Config_Capturador = New Global.System.Data.DataColumn("Comunic_Config_Capturador", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComunic_Config_Capturador)
            Me.columnDepArt_ModifOfertasTda = New Global.System.Data.DataColumn("DepArt_ModifOfertasTda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_ModifOfertasTda)
            Me.columnUtilidades_ConfigSubscripcion = New Global.System.Data.DataColumn("Utilidades_ConfigSubscripcion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigSubscripcion)
            Me.columnUtilidades_ConfiguracionTicketBAI = New Global.System.Data.DataColumn("Utilidades_ConfiguracionTicketBAI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfiguracionTicketBAI)
            Me.columnUtilidades_DocumnetosTicketBAI = New Global.System.Data.DataColumn("Utilidades_DocumnetosTicketBAI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_DocumnetosTicketBAI)
            Me.columnUtilidades_VisorTicketBAI = New Global.System.Data.DataColumn("Utilidades_VisorTicketBAI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_VisorTicketBAI)
            Me.columnConfigTPV_SeriesTpv = New Global.System.Data.DataColumn("ConfigTPV_SeriesTpv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfigTPV_SeriesTpv)
            Me.columnUtilidades_ConfigSyleNex = New Global.System.Data.DataColumn("Utilidades_ConfigSyleNex", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigSyleNex)
            Me.columnUtilidades_VisorBorradosBD = New Global.System.Data.DataColumn("Utilidades_VisorBorradosBD", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_VisorBorradosBD)
            Me.columnConfigTpv_BloqueoAperturaCaja = New Global.System.Data.DataColumn("ConfigTpv_BloqueoAperturaCaja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfigTpv_BloqueoAperturaCaja)
            Me.columnUtilidades_Gstock = New Global.System.Data.DataColumn("Utilidades_Gstock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_Gstock)
            Me.columnUtilidades_CoverManager = New Global.System.Data.DataColumn("Utilidades_CoverManager", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_CoverManager)
            Me.columnUtilidades_FacturasSustitutivas = New Global.System.Data.DataColumn("Utilidades_FacturasSustitutivas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_FacturasSustitutivas)
            Me.columnUtilidades_ConfigWebHooks = New Global.System.Data.DataColumn("Utilidades_ConfigWebHooks", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigWebHooks)
            Me.columnGeneral_AccesoSoloEntradaSalidas = New Global.System.Data.DataColumn("General_AccesoSoloEntradaSalidas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_AccesoSoloEntradaSalidas)
            Me.columnStock_PagoFacturasCompra = New Global.System.Data.DataColumn("Stock_PagoFacturasCompra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_PagoFacturasCompra)
            Me.columnGastos_MediosPagos = New Global.System.Data.DataColumn("Gastos_MediosPagos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGastos_MediosPagos)
            Me.columnGastos_TiposGastos = New Global.System.Data.DataColumn("Gastos_TiposGastos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGastos_TiposGastos)
            Me.columnGastos_Facturas = New Global.System.Data.DataColumn("Gastos_Facturas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGastos_Facturas)
            Me.columnGastos_Transferencias = New Global.System.Data.DataColumn("Gastos_Transferencias", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGastos_Transferencias)
            Me.columnDepArt_ModifPrecioUNArticulo = New Global.System.Data.DataColumn("DepArt_ModifPrecioUNArticulo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepArt_ModifPrecioUNArticulo)
            Me.columnGestion_PlantillasRecurrentes = New Global.System.Data.DataColumn("Gestion_PlantillasRecurrentes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestion_PlantillasRecurrentes)
            Me.columnUtilidades_ConfigAutoFactura = New Global.System.Data.DataColumn("Utilidades_ConfigAutoFactura", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigAutoFactura)
            Me.columnUtilidades_PublicarAutoFactura = New Global.System.Data.DataColumn("Utilidades_PublicarAutoFactura", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_PublicarAutoFactura)
            Me.columnUtilidades_ProcesarAutoFactura = New Global.System.Data.DataColumn("Utilidades_ProcesarAutoFactura", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ProcesarAutoFactura)
            Me.columnUtilidades_VisorErroresAutoFactura = New Global.System.Data.DataColumn("Utilidades_VisorErroresAutoFactura", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_VisorErroresAutoFactura)
            Me.columnUtilidades_ConfigAdhoc = New Global.System.Data.DataColumn("Utilidades_ConfigAdhoc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidades_ConfigAdhoc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUsuario}, true))
            Me.columnUsuario.AllowDBNull = false
            Me.columnUsuario.Unique = true
            Me.columnPassWord.AllowDBNull = false
            Me.columnPassWord.MaxLength = 4
            Me.columnGeneral_AccesoSoloTpv.AllowDBNull = false
            Me.columnGeneral_AccesoTotal.AllowDBNull = false
            Me.columnFicheros_Iva.AllowDBNull = false
            Me.columnFicheros_FormasPago.AllowDBNull = false
            Me.columnFicheros_Impresoras.AllowDBNull = false
            Me.columnFicheros_Locales.AllowDBNull = false
            Me.columnFicheros_TiposMoneda.AllowDBNull = false
            Me.columnFicheros_Turnos.AllowDBNull = false
            Me.columnFicheros_Poblaciones.AllowDBNull = false
            Me.columnFicheros_Empleados.AllowDBNull = false
            Me.columnFicheros_Salones.AllowDBNull = false
            Me.columnFicheros_DisenoSalones.AllowDBNull = false
            Me.columnFicheros_Clientes.AllowDBNull = false
            Me.columnFicheros_ParamGenerales.AllowDBNull = false
            Me.columnDepArt_Departamentos.AllowDBNull = false
            Me.columnDepArt_PerfilComentarios.AllowDBNull = false
            Me.columnDepArt_Articulos.AllowDBNull = false
            Me.columnDepArt_PerfilDepArt.AllowDBNull = false
            Me.columnDepArt_GruposComentarios.AllowDBNull = false
            Me.columnDepArt_Comentarios.AllowDBNull = false
            Me.columnDepArt_GruposMenu.AllowDBNull = false
            Me.columnDepArt_Menus.AllowDBNull = false
            Me.columnDepArt_FastFood.AllowDBNull = false
            Me.columnDepArt_MaxiPantallas.AllowDBNull = false
            Me.columnTpv_TpvTactil.AllowDBNull = false
            Me.columnComunic_Config_Central.AllowDBNull = false
            Me.columnComunic_Config_Terminal.AllowDBNull = false
            Me.columnComunic_Config_Plantilla.AllowDBNull = false
            Me.columnComunic_Envio_Ventas.AllowDBNull = false
            Me.columnComunic_Envio_Datos.AllowDBNull = false
            Me.columnComunic_Recepcion.AllowDBNull = false
            Me.columnComunic_Envio_Prog.AllowDBNull = false
            Me.columnComunic_Recepcion_Progra.AllowDBNull = false
            Me.columnConfigTPV_ParamTerminal.AllowDBNull = false
            Me.columnConfigTPV_EmpleadoTerm.AllowDBNull = false
            Me.columnConfigTPV_HoraFeliz.AllowDBNull = false
            Me.columnConfigTPV_ImpAuxiliares.AllowDBNull = false
            Me.columnConfigTPV_Botonera.AllowDBNull = false
            Me.columnStock_Proveedores.AllowDBNull = false
            Me.columnStock_Almacenes.AllowDBNull = false
            Me.columnStock_MotivosTraspaso.AllowDBNull = false
            Me.columnStock_Familias.AllowDBNull = false
            Me.columnStock_SubFamilias.AllowDBNull = false
            Me.columnStock_Articulos.AllowDBNull = false
            Me.columnStock_TraspasoAlmacen.AllowDBNull = false
            Me.columnStock_Regularizacion.AllowDBNull = false
            Me.columnStock_Fabricacion.AllowDBNull = false
            Me.columnStock_ResumenVentas.AllowDBNull = false
            Me.columnStock_TraspasoVentas.AllowDBNull = false
            Me.columnStock_Pedidos.AllowDBNull = false
            Me.columnStock_Albaranes.AllowDBNull = false
            Me.columnStock_Facturas.AllowDBNull = false
            Me.columnStock_PlantillaPedidos.AllowDBNull = false
            Me.columnStock_BorradorTotal.AllowDBNull = false
            Me.columnStock_Regenerador.AllowDBNull = false
            Me.columnUtilidades_Configuracion_Basica.AllowDBNull = false
            Me.columnUtilidades_Configuracion_Avanzada.AllowDBNull = false
            Me.columnUtilidades_Conectar_a.AllowDBNull = false
            Me.columnUtilidades_Conexiones_OffLine.AllowDBNull = false
            Me.columnUtilidades_TermDefecto.AllowDBNull = false
            Me.columnUtilidades_DisImpDriver.AllowDBNull = false
            Me.columnUtilidades_DisImpMatricial.AllowDBNull = false
            Me.columnUtilidades_ReabrirTurnos.AllowDBNull = false
            Me.columnUtilidades_Passwords.AllowDBNull = false
            Me.columnUtilidades_Borradores.AllowDBNull = false
            Me.columnUtilidades_ParamCC.AllowDBNull = false
            Me.columnUtilidades_CintaControl.AllowDBNull = false
            Me.columnUtilidades_CopiasSeguridad.AllowDBNull = false
            Me.columnUtilidades_ActivarLicencia.AllowDBNull = false
            Me.columnUtilidades_EnvLocalTaC.AllowDBNull = false
            Me.columnUtilidades_EnvLocalCaT.AllowDBNull = false
            Me.columnFactur_Facturacion.AllowDBNull = false
            Me.columnFactur_ConsultaDocumentos.AllowDBNull = false
            Me.columnFactur_Listados.AllowDBNull = false
            Me.columnUtilidades_ConfBalanzas.AllowDBNull = false
            Me.columnUtilidades_ConfGrabadoras.AllowDBNull = false
            Me.columnUtilidades_ConfPulseras.AllowDBNull = false
            Me.columnUtilidades_ConfHuella.AllowDBNull = false
            Me.columnUtilidades_GrabacionTarjetas.AllowDBNull = false
            Me.columnUtilidades_Fidelizacion_Puntos.AllowDBNull = false
            Me.columnUtilidades_Config_Importacion.AllowDBNull = false
            Me.columnStock_Desactualizar_Ventas.AllowDBNull = false
            Me.columnStock_Tipos_Albaran.AllowDBNull = false
            Me.columnStock_Entrada_Inicial.AllowDBNull = false
            Me.columnStock_Comprobacion.AllowDBNull = false
            Me.columnStock_Inventario.AllowDBNull = false
            Me.columnStock_Entrada.AllowDBNull = false
            Me.columnStock_Modif_Precios_Fichero.AllowDBNull = false
            Me.columnFicheros_TipoEmpleado.AllowDBNull = false
            Me.columnUtilidades_CP_Entrada_Salida.AllowDBNull = false
            Me.columnUtilidades_CP_Listados.AllowDBNull = false
            Me.columnUtilidades_Config_Galvonia.AllowDBNull = false
            Me.columnUtilidades_ImporExpor_Datos.AllowDBNull = false
            Me.columnDepArt_Modif_Masiva_Plus.AllowDBNull = false
            Me.columnDepArt_Modif_Masiva_PerfilesPlus.AllowDBNull = false
            Me.columnFicheros_Calles_SDO.AllowDBNull = false
            Me.columnFicheros_Repartidores_SDO.AllowDBNull = false
            Me.columnFicheros_Zonas_SDO.AllowDBNull = false
            Me.columnFicheros_Clientes_SDO.AllowDBNull = false
            Me.columnFicheros_Config_SDO.AllowDBNull = false
            Me.columnComunic_Envio_Instan.AllowDBNull = false
            Me.columnComunic_Recepcion_Instan.AllowDBNull = false
            Me.columnComunic_Conectar_a.AllowDBNull = false
            Me.columnComunic_Raport_Envio.AllowDBNull = false
            Me.columnComunic_Raport_Recepcion.AllowDBNull = false
            Me.columnStock_PrePedidos.AllowDBNull = false
            Me.columnStock_VisorRapports.AllowDBNull = false
            Me.columnUtilidades_Config_PDA.AllowDBNull = false
            Me.columnUtilidades_Config_PGC.AllowDBNull = false
            Me.columnUtilidades_Traspaso_PGC.AllowDBNull = false
            Me.columnUtilidades_FusionCortesRed.AllowDBNull = false
            Me.columnUtilidades_ConfigLabware.AllowDBNull = false
            Me.columnStock_PedidosCentral.AllowDBNull = false
            Me.columnUtilidades_ConectarBdpClassic.AllowDBNull = false
            Me.columnUtilidades_ActualizarDatosDelCalT.AllowDBNull = false
            Me.columnDepArt_PerfilPlusGrafico.AllowDBNull = false
            Me.columnFicheros_Series.AllowDBNull = false
            Me.columnFactur_SelecAlba.AllowDBNull = false
            Me.columnUtilidades_ConfigPossControl.AllowDBNull = false
            Me.columnGestion_AgenciasTransporte.AllowDBNull = false
            Me.columnGestion_Zonas.AllowDBNull = false
            Me.columnGestion_Representantes.AllowDBNull = false
            Me.columnGestion_TiposRemesas.AllowDBNull = false
            Me.columnGestion_TiposClientes.AllowDBNull = false
            Me.columnGestion_MediosCobros.AllowDBNull = false
            Me.columnGestion_Tarifas.AllowDBNull = false
            Me.columnGestion_TiposArticulos.AllowDBNull = false
            Me.columnGestion_Marcas.AllowDBNull = false
            Me.columnGestion_Clientes.AllowDBNull = false
            Me.columnGestion_Albaranes.AllowDBNull = false
            Me.columnGestion_Pedidos.AllowDBNull = false
            Me.columnGestion_Facturas.AllowDBNull = false
            Me.columnGestion_Presupuestos.AllowDBNull = false
            Me.columnGestion_PedidosProgramados.AllowDBNull = false
            Me.columnGestion_FacturacionFechas.AllowDBNull = false
            Me.columnGestion_FacturacionSeleccion.AllowDBNull = false
            Me.columnGestion_Remesas.AllowDBNull = false
            Me.columnGestion_Cobros.AllowDBNull = false
            Me.columnGestion_CtaCorriente.AllowDBNull = false
            Me.columnStock_Trazabilidad.AllowDBNull = false
            Me.columnUtilidades_NumeracionClientes.AllowDBNull = false
            Me.columnGestion_Listados.AllowDBNull = false
            Me.columnUtilidades_Multiempresa.AllowDBNull = false
            Me.columnGestion_EnviosPDF.AllowDBNull = false
            Me.columnStock_Etiquetas.AllowDBNull = false
            Me.columnComunic_ReenvioDatosGestion.AllowDBNull = false
            Me.columnDepArt_ModifTarifas.AllowDBNull = false
            Me.columnUtilidades_PasarelaPago.AllowDBNull = false
            Me.columnUtilidades_ConfigSMS.AllowDBNull = false
            Me.columnUtilidades_Segunda_Pantalla.AllowDBNull = false
            Me.columnUtilidades_ListadosEspeciales.AllowDBNull = false
            Me.columnComunic_PlantillaRecepcion.AllowDBNull = false
            Me.columnFicheros_RelacionesPublicas.AllowDBNull = false
            Me.columnUtilidades_ListadosExternos.AllowDBNull = false
            Me.columnDepArt_ModMasivaOfertas.AllowDBNull = false
            Me.columnGestion_ModMasivaClientes.AllowDBNull = false
            Me.columnUtilidades_CopiasProgramadas.AllowDBNull = false
            Me.columnFicheros_ConfigGuardarropa.AllowDBNull = false
            Me.columnUtilidades_ConfigPuestaACero.AllowDBNull = false
            Me.columnFicheros_DefinicionPlanning.AllowDBNull = false
            Me.columnDepArt_Bonos.AllowDBNull = false
            Me.columnDepArt_Tratamientos.AllowDBNull = false
            Me.columnFicheros_FichaSalud.AllowDBNull = false
            Me.columnFicheros_Consulta_Planning.AllowDBNull = false
            Me.columnFicheros_Historial.AllowDBNull = false
            Me.columnUtilidades_Acceso_Clientes.AllowDBNull = false
            Me.columnStocks_Num_Series.AllowDBNull = false
            Me.columnStocks_Fabricacion_NSeries.AllowDBNull = false
            Me.columnUtilidades_TeclasTPV.AllowDBNull = false
            Me.columnDepArt_Temporadas.AllowDBNull = false
            Me.columnDepArt_DefinicionPlantillas.AllowDBNull = false
            Me.columnDepArt_ActivarRebajas.AllowDBNull = false
            Me.columnFactur_ConfigRemesas.AllowDBNull = false
            Me.columnFactur_Remesas.AllowDBNull = false
            Me.columnUtilidades_ConfigLectorTarjetas.AllowDBNull = false
            Me.columnUtilidades_ConfigRecargaMovil.AllowDBNull = false
            Me.columnComunic_ConsultaStockOnLine.AllowDBNull = false
            Me.columnFicheros_Modistas.AllowDBNull = false
            Me.columnStock_ConsultaStockOnLine.AllowDBNull = false
            Me.columnStock_VisualizHistComprobacion.AllowDBNull = false
            Me.columnStock_ModifMasivaStockMinMax.AllowDBNull = false
            Me.columnUtilidades_ConfigCajonAut.AllowDBNull = false
            Me.columnUtilidades_DevuloIVA.AllowDBNull = false
            Me.columnUtilidades_PerfilListados.AllowDBNull = false
            Me.columnConfigTPV_GruposTerminales.AllowDBNull = false
            Me.columnUtilidades_ConfigAndroid.AllowDBNull = false
            Me.columnUtilidades_ConfigCartaElectronica.AllowDBNull = false
            Me.columnDepArt_ArticulosCartaElectronica.AllowDBNull = false
            Me.columnStock_CopiarStockMinMax.AllowDBNull = false
            Me.columnStock_PlantillaPedCentral.AllowDBNull = false
            Me.columnDepArt_ComentAbonosAnulaciones.AllowDBNull = false
            Me.columnDepArt_ConfigPreciosProg.AllowDBNull = false
            Me.columnUtilidades_Config_Jalterix.AllowDBNull = false
            Me.columnUtilidades_Config_SegurWifi.AllowDBNull = false
            Me.columnUtilidades_Config_BalAutoventa.AllowDBNull = false
            Me.columnUtilidades_ConfigBalEmpaquetado.AllowDBNull = false
            Me.columnTpv_Empaquetado.AllowDBNull = false
            Me.columnTpv_Autoventa.AllowDBNull = false
            Me.columnGeneral_AccesoSoloEmpaquetado.AllowDBNull = false
            Me.columnGeneral_AccesoSoloAutoventa.AllowDBNull = false
            Me.columnUtilidades_ConfigMensajeria.AllowDBNull = false
            Me.columnDepArt_Sugerencias.AllowDBNull = false
            Me.columnDepArt_ArticulosIdiomas.AllowDBNull = false
            Me.columnFicheros_Idiomas.AllowDBNull = false
            Me.columnConfigTPV_FacturacionPorDepar.AllowDBNull = false
            Me.columnFactur_ReimpresionFra.AllowDBNull = false
            Me.columnUtilidades_LineReport.AllowDBNull = false
            Me.columnUtilidades_ResolucionPantalla.AllowDBNull = false
            Me.columnDepArt_AvisosCocina.AllowDBNull = false
            Me.columnDepArt_Packs.AllowDBNull = false
            Me.columnUtilidades_Config_Vending.AllowDBNull = false
            Me.columnUtilidades_Est_castaElectronica.AllowDBNull = false
            Me.columnDepArt_ModManualOfertas.AllowDBNull = false
            Me.columnDepArt_PerfilSuplementos.AllowDBNull = false
            Me.columnDepArt_EntradaRapidaPlus.AllowDBNull = false
            Me.columnDepArt_ModifPreciosPlus.AllowDBNull = false
            Me.columnDepArt_EntradaRapidaCodAlt.AllowDBNull = false
            Me.columnDepArt_Alergias.AllowDBNull = false
            Me.columnUtilidades_ConfigSuTurno.AllowDBNull = false
            Me.columnUtilidades_ConfigContadorInformes.AllowDBNull = false
            Me.columnStock_ActPreciosAlbaranes.AllowDBNull = false
            Me.columnUtilidades_EnvioSMSAniversarios.AllowDBNull = false
            Me.columnUtilidades_ConfigJalsavelnda.AllowDBNull = false
            Me.columnUtilidades_ArrancarPararJalsavelnda.AllowDBNull = false
            Me.columnFicheros_ConfigEncargos.AllowDBNull = false
            Me.columnUtilidades_ConfigNoMasTickets.AllowDBNull = false
            Me.columnDepArt_Almacenes_Virtuales.AllowDBNull = false
            Me.columnConfigTPV_TeclasMacro.AllowDBNull = false
            Me.columnUtilidades_Config_WinHandy.AllowDBNull = false
            Me.columnUtilidades_WebLink.AutoIncrementSeed = -1
            Me.columnUtilidades_WebLink.AutoIncrementStep = -1
        End Sub
        
    End Class
    
End Class
