Partial Public Class DsArticulos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArticulosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArticulosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCodFamilia = New Global.System.Data.DataColumn("CodFamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFamilia)
            Me.columnCodSubfamilia = New Global.System.Data.DataColumn("CodSubfamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodSubfamilia)
            Me.columnEs_Inventariable = New Global.System.Data.DataColumn("Es_Inventariable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Inventariable)
            Me.columnCod_IVA_Compra = New Global.System.Data.DataColumn("Cod_IVA_Compra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_IVA_Compra)
            Me.columnUds_Iniciales = New Global.System.Data.DataColumn("Uds_Iniciales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Iniciales)
            Me.columnImporte_Inicial = New Global.System.Data.DataColumn("Importe_Inicial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Inicial)
            Me.columnUds_Compra = New Global.System.Data.DataColumn("Uds_Compra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Compra)
            Me.columnImporte_Compra = New Global.System.Data.DataColumn("Importe_Compra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Compra)
            Me.columnPMC = New Global.System.Data.DataColumn("PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC)
            Me.columnUPC = New Global.System.Data.DataColumn("UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC)
            Me.columnProveedor_Por_Defecto = New Global.System.Data.DataColumn("Proveedor_Por_Defecto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedor_Por_Defecto)
            Me.columnTipo_Envase_Unidad = New Global.System.Data.DataColumn("Tipo_Envase_Unidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Envase_Unidad)
            Me.columnUds_Por_Caja = New Global.System.Data.DataColumn("Uds_Por_Caja", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Por_Caja)
            Me.columnPrecio_Por_Caja = New Global.System.Data.DataColumn("Precio_Por_Caja", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Por_Caja)
            Me.columnEmitir_Etiqueta = New Global.System.Data.DataColumn("Emitir_Etiqueta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmitir_Etiqueta)
            Me.columnDescrip_Etiqueta_1 = New Global.System.Data.DataColumn("Descrip_Etiqueta_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrip_Etiqueta_1)
            Me.columnDescrip_Etiqueta_2 = New Global.System.Data.DataColumn("Descrip_Etiqueta_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrip_Etiqueta_2)
            Me.columnDescrip_Etiqueta_3 = New Global.System.Data.DataColumn("Descrip_Etiqueta_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrip_Etiqueta_3)
            Me.columnProporcion_Ud_Superior = New Global.System.Data.DataColumn("Proporcion_Ud_Superior", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProporcion_Ud_Superior)
            Me.columnPrecio_Venta_Ud_Superior = New Global.System.Data.DataColumn("Precio_Venta_Ud_Superior", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Venta_Ud_Superior)
            Me.columnEs_Escandallado = New Global.System.Data.DataColumn("Es_Escandallado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Escandallado)
            Me.columnEs_Autoescandallado = New Global.System.Data.DataColumn("Es_Autoescandallado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Autoescandallado)
            Me.columnUds_Escandalladas = New Global.System.Data.DataColumn("Uds_Escandalladas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Escandalladas)
            Me.columnTotal_Escandallo_A_PMC = New Global.System.Data.DataColumn("Total_Escandallo_A_PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Escandallo_A_PMC)
            Me.columnTotal_Escandallo_A_UPC = New Global.System.Data.DataColumn("Total_Escandallo_A_UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Escandallo_A_UPC)
            Me.columnCambiar_PVP_Entrar_AlbaC = New Global.System.Data.DataColumn("Cambiar_PVP_Entrar_AlbaC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCambiar_PVP_Entrar_AlbaC)
            Me.columnPor_Increm_Precio_1 = New Global.System.Data.DataColumn("Por_Increm_Precio_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_Increm_Precio_1)
            Me.columnPor_Increm_Precio_2 = New Global.System.Data.DataColumn("Por_Increm_Precio_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_Increm_Precio_2)
            Me.columnPor_Increm_Precio_3 = New Global.System.Data.DataColumn("Por_Increm_Precio_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_Increm_Precio_3)
            Me.columnPor_Increm_Precio_4 = New Global.System.Data.DataColumn("Por_Increm_Precio_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_Increm_Precio_4)
            Me.columnPor_Increm_Precio_5 = New Global.System.Data.DataColumn("Por_Increm_Precio_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_Increm_Precio_5)
            Me.columnTipo_Redondeo = New Global.System.Data.DataColumn("Tipo_Redondeo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Redondeo)
            Me.columnMultiplo_Redondeo = New Global.System.Data.DataColumn("Multiplo_Redondeo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMultiplo_Redondeo)
            Me.columnNo_Dto_Compra_Calculo_Coste = New Global.System.Data.DataColumn("No_Dto_Compra_Calculo_Coste", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo_Dto_Compra_Calculo_Coste)
            Me.columnCambiar_Precio_Si_Result_Mayor_Actual = New Global.System.Data.DataColumn("Cambiar_Precio_Si_Result_Mayor_Actual", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCambiar_Precio_Si_Result_Mayor_Actual)
            Me.columnEs_Coeficientes = New Global.System.Data.DataColumn("Es_Coeficientes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Coeficientes)
            Me.columnCod_Depto_Venta = New Global.System.Data.DataColumn("Cod_Depto_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Depto_Venta)
            Me.columnRuta_Grafico = New Global.System.Data.DataColumn("Ruta_Grafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico)
            Me.columnDescripcion_Abreviada = New Global.System.Data.DataColumn("Descripcion_Abreviada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Abreviada)
            Me.columnDescripcion_Ticket = New Global.System.Data.DataColumn("Descripcion_Ticket", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Ticket)
            Me.columnDescripcion_Display = New Global.System.Data.DataColumn("Descripcion_Display", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Display)
            Me.columnDescripcion_Cocina = New Global.System.Data.DataColumn("Descripcion_Cocina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Cocina)
            Me.columnDescripcion_Graf_Lin_1 = New Global.System.Data.DataColumn("Descripcion_Graf_Lin_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Graf_Lin_1)
            Me.columnDescripcion_Graf_Lin_2 = New Global.System.Data.DataColumn("Descripcion_Graf_Lin_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Graf_Lin_2)
            Me.columnDescripcion_Graf_Lin_3 = New Global.System.Data.DataColumn("Descripcion_Graf_Lin_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Graf_Lin_3)
            Me.columnColor_Fondo = New Global.System.Data.DataColumn("Color_Fondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo)
            Me.columnColor_Letra = New Global.System.Data.DataColumn("Color_Letra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra)
            Me.columnCodigo_IVA_Venta = New Global.System.Data.DataColumn("Codigo_IVA_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_IVA_Venta)
            Me.columnImpresora_Aux = New Global.System.Data.DataColumn("Impresora_Aux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora_Aux)
            Me.columnEs_Vendible = New Global.System.Data.DataColumn("Es_Vendible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Vendible)
            Me.columnEs_Descripcion_Libre = New Global.System.Data.DataColumn("Es_Descripcion_Libre", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Descripcion_Libre)
            Me.columnEs_Confirmacion_Precio = New Global.System.Data.DataColumn("Es_Confirmacion_Precio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Confirmacion_Precio)
            Me.columnEs_Peso = New Global.System.Data.DataColumn("Es_Peso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Peso)
            Me.columnEs_Comisionable = New Global.System.Data.DataColumn("Es_Comisionable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Comisionable)
            Me.columnEs_Articulo_Dos_Por_Uno = New Global.System.Data.DataColumn("Es_Articulo_Dos_Por_Uno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Articulo_Dos_Por_Uno)
            Me.columnEs_No_Imprimir_Ticket_Si_Cero = New Global.System.Data.DataColumn("Es_No_Imprimir_Ticket_Si_Cero", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_No_Imprimir_Ticket_Si_Cero)
            Me.columnEs_No_Avisar_Si_Precio_O_Uds_Cero = New Global.System.Data.DataColumn("Es_No_Avisar_Si_Precio_O_Uds_Cero", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_No_Avisar_Si_Precio_O_Uds_Cero)
            Me.columnEs_Avisar_Modific_Precio_Peso = New Global.System.Data.DataColumn("Es_Avisar_Modific_Precio_Peso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Avisar_Modific_Precio_Peso)
            Me.columnPVP1 = New Global.System.Data.DataColumn("PVP1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1)
            Me.columnPVP2 = New Global.System.Data.DataColumn("PVP2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2)
            Me.columnPVP3 = New Global.System.Data.DataColumn("PVP3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3)
            Me.columnPVP4 = New Global.System.Data.DataColumn("PVP4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4)
            Me.columnPVP5 = New Global.System.Data.DataColumn("PVP5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5)
            Me.columnPor_Comision1 = New Global.System.Data.DataColumn("Por_Comision1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_Comision1)
            Me.columnPor_Comision2 = New Global.System.Data.DataColumn("Por_Comision2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_Comision2)
            Me.columnPor_Comision3 = New Global.System.Data.DataColumn("Por_Comision3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_Comision3)
            Me.columnPor_Comision4 = New Global.System.Data.DataColumn("Por_Comision4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_Comision4)
            Me.columnPor_Comision5 = New Global.System.Data.DataColumn("Por_Comision5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_Comision5)
            Me.columnDescripcion_Proporcion_1 = New Global.System.Data.DataColumn("Descripcion_Proporcion_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_1)
            Me.columnEs_Activar_Proporcion_2 = New Global.System.Data.DataColumn("Es_Activar_Proporcion_2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Activar_Proporcion_2)
            Me.columnEs_Activar_Proporcion_3 = New Global.System.Data.DataColumn("Es_Activar_Proporcion_3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Activar_Proporcion_3)
            Me.columnEs_Activar_Proporcion_4 = New Global.System.Data.DataColumn("Es_Activar_Proporcion_4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Activar_Proporcion_4)
            Me.columnEs_Activar_Proporcion_5 = New Global.System.Data.DataColumn("Es_Activar_Proporcion_5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Activar_Proporcion_5)
            Me.columnEs_Activar_Proporcion_6 = New Global.System.Data.DataColumn("Es_Activar_Proporcion_6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Activar_Proporcion_6)
            Me.columnEs_Activar_Proporcion_7 = New Global.System.Data.DataColumn("Es_Activar_Proporcion_7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Activar_Proporcion_7)
            Me.columnEs_Activar_Proporcion_8 = New Global.System.Data.DataColumn("Es_Activar_Proporcion_8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Activar_Proporcion_8)
            Me.columnEs_Activar_Proporcion_9 = New Global.System.Data.DataColumn("Es_Activar_Proporcion_9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Activar_Proporcion_9)
            Me.columnCantidad_Descontar_Proporcion_2 = New Global.System.Data.DataColumn("Cantidad_Descontar_Proporcion_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad_Descontar_Proporcion_2)
            Me.columnCantidad_Descontar_Proporcion_3 = New Global.System.Data.DataColumn("Cantidad_Descontar_Proporcion_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad_Descontar_Proporcion_3)
            Me.columnCantidad_Descontar_Proporcion_4 = New Global.System.Data.DataColumn("Cantidad_Descontar_Proporcion_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad_Descontar_Proporcion_4)
            Me.columnCantidad_Descontar_Proporcion_5 = New Global.System.Data.DataColumn("Cantidad_Descontar_Proporcion_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad_Descontar_Proporcion_5)
            Me.columnCantidad_Descontar_Proporcion_6 = New Global.System.Data.DataColumn("Cantidad_Descontar_Proporcion_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad_Descontar_Proporcion_6)
            Me.columnCantidad_Descontar_Proporcion_7 = New Global.System.Data.DataColumn("Cantidad_Descontar_Proporcion_7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad_Descontar_Proporcion_7)
            Me.columnCantidad_Descontar_Proporcion_8 = New Global.System.Data.DataColumn("Cantidad_Descontar_Proporcion_8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad_Descontar_Proporcion_8)
            Me.columnCantidad_Descontar_Proporcion_9 = New Global.System.Data.DataColumn("Cantidad_Descontar_Proporcion_9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad_Descontar_Proporcion_9)
            Me.columnDescripcion_Proporcion_2 = New Global.System.Data.DataColumn("Descripcion_Proporcion_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_2)
            Me.columnDescripcion_Proporcion_3 = New Global.System.Data.DataColumn("Descripcion_Proporcion_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_3)
            Me.columnDescripcion_Proporcion_4 = New Global.System.Data.DataColumn("Descripcion_Proporcion_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_4)
            Me.columnDescripcion_Proporcion_5 = New Global.System.Data.DataColumn("Descripcion_Proporcion_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_5)
            Me.columnDescripcion_Proporcion_6 = New Global.System.Data.DataColumn("Descripcion_Proporcion_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_6)
            Me.columnDescripcion_Proporcion_7 = New Global.System.Data.DataColumn("Descripcion_Proporcion_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_7)
            Me.columnDescripcion_Proporcion_8 = New Global.System.Data.DataColumn("Descripcion_Proporcion_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_8)
            Me.columnDescripcion_Proporcion_9 = New Global.System.Data.DataColumn("Descripcion_Proporcion_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_9)
            Me.columnPVP1_Proporcion_2 = New Global.System.Data.DataColumn("PVP1_Proporcion_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_2)
            Me.columnPVP1_Proporcion_3 = New Global.System.Data.DataColumn("PVP1_Proporcion_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_3)
            Me.columnPVP1_Proporcion_4 = New Global.System.Data.DataColumn("PVP1_Proporcion_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_4)
            Me.columnPVP1_Proporcion_5 = New Global.System.Data.DataColumn("PVP1_Proporcion_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_5)
            Me.columnPVP1_Proporcion_6 = New Global.System.Data.DataColumn("PVP1_Proporcion_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_6)
            Me.columnPVP1_Proporcion_7 = New Global.System.Data.DataColumn("PVP1_Proporcion_7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_7)
            Me.columnPVP1_Proporcion_8 = New Global.System.Data.DataColumn("PVP1_Proporcion_8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_8)
            Me.columnPVP1_Proporcion_9 = New Global.System.Data.DataColumn("PVP1_Proporcion_9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_9)
            Me.columnPVP2_Proporcion_2 = New Global.System.Data.DataColumn("PVP2_Proporcion_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_2)
            Me.columnPVP2_Proporcion_3 = New Global.System.Data.DataColumn("PVP2_Proporcion_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_3)
            Me.columnPVP2_Proporcion_4 = New Global.System.Data.DataColumn("PVP2_Proporcion_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_4)
            Me.columnPVP2_Proporcion_5 = New Global.System.Data.DataColumn("PVP2_Proporcion_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_5)
            Me.columnPVP2_Proporcion_6 = New Global.System.Data.DataColumn("PVP2_Proporcion_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_6)
            Me.columnPVP2_Proporcion_7 = New Global.System.Data.DataColumn("PVP2_Proporcion_7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_7)
            Me.columnPVP2_Proporcion_8 = New Global.System.Data.DataColumn("PVP2_Proporcion_8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_8)
            Me.columnPVP2_Proporcion_9 = New Global.System.Data.DataColumn("PVP2_Proporcion_9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_9)
            Me.columnPVP3_Proporcion_2 = New Global.System.Data.DataColumn("PVP3_Proporcion_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_2)
            Me.columnPVP3_Proporcion_3 = New Global.System.Data.DataColumn("PVP3_Proporcion_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_3)
            Me.columnPVP3_Proporcion_4 = New Global.System.Data.DataColumn("PVP3_Proporcion_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_4)
            Me.columnPVP3_Proporcion_5 = New Global.System.Data.DataColumn("PVP3_Proporcion_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_5)
            Me.columnPVP3_Proporcion_6 = New Global.System.Data.DataColumn("PVP3_Proporcion_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_6)
            Me.columnPVP3_Proporcion_7 = New Global.System.Data.DataColumn("PVP3_Proporcion_7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_7)
            Me.columnPVP3_Proporcion_8 = New Global.System.Data.DataColumn("PVP3_Proporcion_8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_8)
            Me.columnPVP3_Proporcion_9 = New Global.System.Data.DataColumn("PVP3_Proporcion_9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_9)
            Me.columnPVP4_Proporcion_2 = New Global.System.Data.DataColumn("PVP4_Proporcion_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_2)
            Me.columnPVP4_Proporcion_3 = New Global.System.Data.DataColumn("PVP4_Proporcion_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_3)
            Me.columnPVP4_Proporcion_4 = New Global.System.Data.DataColumn("PVP4_Proporcion_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_4)
            Me.columnPVP4_Proporcion_5 = New Global.System.Data.DataColumn("PVP4_Proporcion_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_5)
            Me.columnPVP4_Proporcion_6 = New Global.System.Data.DataColumn("PVP4_Proporcion_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_6)
            Me.columnPVP4_Proporcion_7 = New Global.System.Data.DataColumn("PVP4_Proporcion_7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_7)
            Me.columnPVP4_Proporcion_8 = New Global.System.Data.DataColumn("PVP4_Proporcion_8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_8)
            Me.columnPVP4_Proporcion_9 = New Global.System.Data.DataColumn("PVP4_Proporcion_9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_9)
            Me.columnPVP5_Proporcion_2 = New Global.System.Data.DataColumn("PVP5_Proporcion_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_2)
            Me.columnPVP5_Proporcion_3 = New Global.System.Data.DataColumn("PVP5_Proporcion_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_3)
            Me.columnPVP5_Proporcion_4 = New Global.System.Data.DataColumn("PVP5_Proporcion_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_4)
            Me.columnPVP5_Proporcion_5 = New Global.System.Data.DataColumn("PVP5_Proporcion_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_5)
            Me.columnPVP5_Proporcion_6 = New Global.System.Data.DataColumn("PVP5_Proporcion_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_6)
            Me.columnPVP5_Proporcion_7 = New Global.System.Data.DataColumn("PVP5_Proporcion_7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_7)
            Me.columnPVP5_Proporcion_8 = New Global.System.Data.DataColumn("PVP5_Proporcion_8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_8)
            Me.columnPVP5_Proporcion_9 = New Global.System.Data.DataColumn("PVP5_Proporcion_9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_9)
            Me.columnPLU_Descontar_Proporcion_2 = New Global.System.Data.DataColumn("PLU_Descontar_Proporcion_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Descontar_Proporcion_2)
            Me.columnPLU_Descontar_Proporcion_3 = New Global.System.Data.DataColumn("PLU_Descontar_Proporcion_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Descontar_Proporcion_3)
            Me.columnPLU_Descontar_Proporcion_4 = New Global.System.Data.DataColumn("PLU_Descontar_Proporcion_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Descontar_Proporcion_4)
            Me.columnPLU_Descontar_Proporcion_5 = New Global.System.Data.DataColumn("PLU_Descontar_Proporcion_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Descontar_Proporcion_5)
            Me.columnPLU_Descontar_Proporcion_6 = New Global.System.Data.DataColumn("PLU_Descontar_Proporcion_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Descontar_Proporcion_6)
            Me.columnPLU_Descontar_Proporcion_7 = New Global.System.Data.DataColumn("PLU_Descontar_Proporcion_7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Descontar_Proporcion_7)
            Me.columnPLU_Descontar_Proporcion_8 = New Global.System.Data.DataColumn("PLU_Descontar_Proporcion_8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Descontar_Proporcion_8)
            Me.columnPLU_Descontar_Proporcion_9 = New Global.System.Data.DataColumn("PLU_Descontar_Proporcion_9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Descontar_Proporcion_9)
            Me.columnCodigo_Perfil_Comentario = New Global.System.Data.DataColumn("Codigo_Perfil_Comentario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Perfil_Comentario)
            Me.columnEs_Combinable = New Global.System.Data.DataColumn("Es_Combinable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Combinable)
            Me.columnPrecio_Base_Combinado_1 = New Global.System.Data.DataColumn("Precio_Base_Combinado_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Base_Combinado_1)
            Me.columnPrecio_Base_Combinado_2 = New Global.System.Data.DataColumn("Precio_Base_Combinado_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Base_Combinado_2)
            Me.columnPrecio_Base_Combinado_3 = New Global.System.Data.DataColumn("Precio_Base_Combinado_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Base_Combinado_3)
            Me.columnPrecio_Base_Combinado_4 = New Global.System.Data.DataColumn("Precio_Base_Combinado_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Base_Combinado_4)
            Me.columnPrecio_Base_Combinado_5 = New Global.System.Data.DataColumn("Precio_Base_Combinado_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Base_Combinado_5)
            Me.columnPrecio_Aux_Combinado_1 = New Global.System.Data.DataColumn("Precio_Aux_Combinado_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Aux_Combinado_1)
            Me.columnPrecio_Aux_Combinado_2 = New Global.System.Data.DataColumn("Precio_Aux_Combinado_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Aux_Combinado_2)
            Me.columnPrecio_Aux_Combinado_3 = New Global.System.Data.DataColumn("Precio_Aux_Combinado_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Aux_Combinado_3)
            Me.columnPrecio_Aux_Combinado_4 = New Global.System.Data.DataColumn("Precio_Aux_Combinado_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Aux_Combinado_4)
            Me.columnPrecio_Aux_Combinado_5 = New Global.System.Data.DataColumn("Precio_Aux_Combinado_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Aux_Combinado_5)
            Me.columnEs_Activar_Siempre_Combinado = New Global.System.Data.DataColumn("Es_Activar_Siempre_Combinado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Activar_Siempre_Combinado)
            Me.columnObligatoriedad_Combinado = New Global.System.Data.DataColumn("Obligatoriedad_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObligatoriedad_Combinado)
            Me.columnTipo_Asociacion_Combinado = New Global.System.Data.DataColumn("Tipo_Asociacion_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Asociacion_Combinado)
            Me.columnCodigo_Depto_Asoc_Combinado = New Global.System.Data.DataColumn("Codigo_Depto_Asoc_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Depto_Asoc_Combinado)
            Me.columnCodigo_Maxipantalla_Asoc_Combinado = New Global.System.Data.DataColumn("Codigo_Maxipantalla_Asoc_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Maxipantalla_Asoc_Combinado)
            Me.columnEs_Articulo_Con_Puntos = New Global.System.Data.DataColumn("Es_Articulo_Con_Puntos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Articulo_Con_Puntos)
            Me.columnPuntos_Extra = New Global.System.Data.DataColumn("Puntos_Extra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Extra)
            Me.columnPuntos_Por_Cada_X_Importe = New Global.System.Data.DataColumn("Puntos_Por_Cada_X_Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Por_Cada_X_Importe)
            Me.columnPuntos_Regalar_Y_Puntos = New Global.System.Data.DataColumn("Puntos_Regalar_Y_Puntos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Regalar_Y_Puntos)
            Me.columnEs_Articulo_Regalo = New Global.System.Data.DataColumn("Es_Articulo_Regalo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Articulo_Regalo)
            Me.columnPuntos_Necesarios_Articulo_Regalo = New Global.System.Data.DataColumn("Puntos_Necesarios_Articulo_Regalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Necesarios_Articulo_Regalo)
            Me.columnEs_Modificado_Etiquetas = New Global.System.Data.DataColumn("Es_Modificado_Etiquetas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Modificado_Etiquetas)
            Me.columnEs_PlatoDeMenu = New Global.System.Data.DataColumn("Es_PlatoDeMenu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_PlatoDeMenu)
            Me.columnCodigoAsocMenu = New Global.System.Data.DataColumn("CodigoAsocMenu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAsocMenu)
            Me.columnCodigoAsocFastFood = New Global.System.Data.DataColumn("CodigoAsocFastFood", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAsocFastFood)
            Me.columnDescripcion_Combinado = New Global.System.Data.DataColumn("Descripcion_Combinado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Combinado)
            Me.columnUltimaFechaUPC = New Global.System.Data.DataColumn("UltimaFechaUPC", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUltimaFechaUPC)
            Me.columnActivarComentAuto = New Global.System.Data.DataColumn("ActivarComentAuto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivarComentAuto)
            Me.columnPrecio_Modificable = New Global.System.Data.DataColumn("Precio_Modificable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Modificable)
            Me.columnSDO_Por_Cada_Unidad = New Global.System.Data.DataColumn("SDO_Por_Cada_Unidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDO_Por_Cada_Unidad)
            Me.columnSDO_Aplicar_x_Unidades = New Global.System.Data.DataColumn("SDO_Aplicar_x_Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDO_Aplicar_x_Unidades)
            Me.columnSDO_Tipo_Aplicar = New Global.System.Data.DataColumn("SDO_Tipo_Aplicar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDO_Tipo_Aplicar)
            Me.columnSDO_Plu_Aplicar = New Global.System.Data.DataColumn("SDO_Plu_Aplicar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDO_Plu_Aplicar)
            Me.columnSDO_Depar_Aplicar = New Global.System.Data.DataColumn("SDO_Depar_Aplicar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDO_Depar_Aplicar)
            Me.columnSDO_Tipo_Precio_Aplicar = New Global.System.Data.DataColumn("SDO_Tipo_Precio_Aplicar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDO_Tipo_Precio_Aplicar)
            Me.columnSDO_Desc_Texto_Oferta = New Global.System.Data.DataColumn("SDO_Desc_Texto_Oferta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDO_Desc_Texto_Oferta)
            Me.columnTipo_Escandallo = New Global.System.Data.DataColumn("Tipo_Escandallo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Escandallo)
            Me.columnArticulo_Trazabilidad = New Global.System.Data.DataColumn("Articulo_Trazabilidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_Trazabilidad)
            Me.columnPerfil_Trazabilidad = New Global.System.Data.DataColumn("Perfil_Trazabilidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil_Trazabilidad)
            Me.columnCodigo_Marca = New Global.System.Data.DataColumn("Codigo_Marca", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Marca)
            Me.columnCodigo_TipoArticulo = New Global.System.Data.DataColumn("Codigo_TipoArticulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_TipoArticulo)
            Me.columnBloqueo_Compras = New Global.System.Data.DataColumn("Bloqueo_Compras", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_Compras)
            Me.columnMotivo_Bloqueo_Compras = New Global.System.Data.DataColumn("Motivo_Bloqueo_Compras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivo_Bloqueo_Compras)
            Me.columnBloqueo_Ventas = New Global.System.Data.DataColumn("Bloqueo_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueo_Ventas)
            Me.columnMotivo_Bloqueo_Ventas = New Global.System.Data.DataColumn("Motivo_Bloqueo_Ventas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivo_Bloqueo_Ventas)
            Me.columnObservaciones_Factur = New Global.System.Data.DataColumn("Observaciones_Factur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones_Factur)
            Me.columnEs_Articulo_Vendible_TPV = New Global.System.Data.DataColumn("Es_Articulo_Vendible_TPV", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Articulo_Vendible_TPV)
            Me.columnEs_Articulo_Vendible_Gestion = New Global.System.Data.DataColumn("Es_Articulo_Vendible_Gestion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Articulo_Vendible_Gestion)
            Me.columnPuntoVerde_Por_Importe_Porcentaje = New Global.System.Data.DataColumn("PuntoVerde_Por_Importe_Porcentaje", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntoVerde_Por_Importe_Porcentaje)
            Me.columnPuntoVerde_Importe = New Global.System.Data.DataColumn("PuntoVerde_Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntoVerde_Importe)
            Me.columnPuntoVerde_Porcentaje = New Global.System.Data.DataColumn("PuntoVerde_Porcentaje", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntoVerde_Porcentaje)
            Me.columnPuntoVerde_IncluirEnElPrecio = New Global.System.Data.DataColumn("PuntoVerde_IncluirEnElPrecio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntoVerde_IncluirEnElPrecio)
            Me.columnActivar_Coste_Manual_En_Ventas = New Global.System.Data.DataColumn("Activar_Coste_Manual_En_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Coste_Manual_En_Ventas)
            Me.columnCoste_Manual = New Global.System.Data.DataColumn("Coste_Manual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoste_Manual)
            Me.columnFecha_Inicial_Oferta = New Global.System.Data.DataColumn("Fecha_Inicial_Oferta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Inicial_Oferta)
            Me.columnFecha_Final_Oferta = New Global.System.Data.DataColumn("Fecha_Final_Oferta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Final_Oferta)
            Me.columnTipo_Oferta_Activa = New Global.System.Data.DataColumn("Tipo_Oferta_Activa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Oferta_Activa)
            Me.columnOferta1_Precio = New Global.System.Data.DataColumn("Oferta1_Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta1_Precio)
            Me.columnOferta1_Dto = New Global.System.Data.DataColumn("Oferta1_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta1_Dto)
            Me.columnOferta2_Cada_x_Uds = New Global.System.Data.DataColumn("Oferta2_Cada_x_Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta2_Cada_x_Uds)
            Me.columnOferta2_x_Uds_Regalo = New Global.System.Data.DataColumn("Oferta2_x_Uds_Regalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta2_x_Uds_Regalo)
            Me.columnOferta2_Plu_Regalo = New Global.System.Data.DataColumn("Oferta2_Plu_Regalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta2_Plu_Regalo)
            Me.columnOferta2_Descrip_Regalo = New Global.System.Data.DataColumn("Oferta2_Descrip_Regalo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta2_Descrip_Regalo)
            Me.columnOferta3_Primeras_x_Uds = New Global.System.Data.DataColumn("Oferta3_Primeras_x_Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta3_Primeras_x_Uds)
            Me.columnOferta3_TipoPrecio_Primeras = New Global.System.Data.DataColumn("Oferta3_TipoPrecio_Primeras", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta3_TipoPrecio_Primeras)
            Me.columnOferta3_Precio_Primeras = New Global.System.Data.DataColumn("Oferta3_Precio_Primeras", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta3_Precio_Primeras)
            Me.columnOferta3_Siguientes_x_Uds = New Global.System.Data.DataColumn("Oferta3_Siguientes_x_Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta3_Siguientes_x_Uds)
            Me.columnOferta3_Precio_Siguientes = New Global.System.Data.DataColumn("Oferta3_Precio_Siguientes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta3_Precio_Siguientes)
            Me.columnOferta4_Cada_x_Uds = New Global.System.Data.DataColumn("Oferta4_Cada_x_Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta4_Cada_x_Uds)
            Me.columnOferta4_Precio = New Global.System.Data.DataColumn("Oferta4_Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta4_Precio)
            Me.columnTara = New Global.System.Data.DataColumn("Tara", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTara)
            Me.columnArticuloModificado = New Global.System.Data.DataColumn("ArticuloModificado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticuloModificado)
            Me.columnArticulo_Entrada = New Global.System.Data.DataColumn("Articulo_Entrada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_Entrada)
            Me.columnAdulto_Menos = New Global.System.Data.DataColumn("Adulto_Menos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdulto_Menos)
            Me.columnTipo_Precio_Consumicion = New Global.System.Data.DataColumn("Tipo_Precio_Consumicion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio_Consumicion)
            Me.columnNumero_Consumiciones_Entrada = New Global.System.Data.DataColumn("Numero_Consumiciones_Entrada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Consumiciones_Entrada)
            Me.columnArticulo_Apto_Menores = New Global.System.Data.DataColumn("Articulo_Apto_Menores", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_Apto_Menores)
            Me.columnArticulo_Con_Num_Serie = New Global.System.Data.DataColumn("Articulo_Con_Num_Serie", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_Con_Num_Serie)
            Me.columnComentario_TipoEntrada1 = New Global.System.Data.DataColumn("Comentario_TipoEntrada1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_TipoEntrada1)
            Me.columnComentario_TipoEntrada2 = New Global.System.Data.DataColumn("Comentario_TipoEntrada2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_TipoEntrada2)
            Me.columnComentario_TipoEntrada3 = New Global.System.Data.DataColumn("Comentario_TipoEntrada3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_TipoEntrada3)
            Me.columnPedir_Relaciones_Publicas = New Global.System.Data.DataColumn("Pedir_Relaciones_Publicas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedir_Relaciones_Publicas)
            Me.columnOpcion_Impresion_Entradas = New Global.System.Data.DataColumn("Opcion_Impresion_Entradas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpcion_Impresion_Entradas)
            Me.columnDisenyo_Entradas = New Global.System.Data.DataColumn("Disenyo_Entradas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisenyo_Entradas)
            Me.columnOpcion_Impresion_Consumiciones = New Global.System.Data.DataColumn("Opcion_Impresion_Consumiciones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpcion_Impresion_Consumiciones)
            Me.columnDisenyo_Consumiciones = New Global.System.Data.DataColumn("Disenyo_Consumiciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisenyo_Consumiciones)
            Me.columnNumero_Prendas = New Global.System.Data.DataColumn("Numero_Prendas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Prendas)
            Me.columnEs_Guardarropa = New Global.System.Data.DataColumn("Es_Guardarropa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Guardarropa)
            Me.columnNum_Impresiones_Guardarropa = New Global.System.Data.DataColumn("Num_Impresiones_Guardarropa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Impresiones_Guardarropa)
            Me.columnCodigo_ConfigGuardarropa = New Global.System.Data.DataColumn("Codigo_ConfigGuardarropa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_ConfigGuardarropa)
            Me.columnCodigoAsocTratamiento = New Global.System.Data.DataColumn("CodigoAsocTratamiento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAsocTratamiento)
            Me.columnCodigoAsocBono = New Global.System.Data.DataColumn("CodigoAsocBono", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAsocBono)
            Me.columnProducto_Servicio = New Global.System.Data.DataColumn("Producto_Servicio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto_Servicio)
            Me.columnDescrip_Etiqueta_4 = New Global.System.Data.DataColumn("Descrip_Etiqueta_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrip_Etiqueta_4)
            Me.columnDescrip_Etiqueta_5 = New Global.System.Data.DataColumn("Descrip_Etiqueta_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrip_Etiqueta_5)
            Me.columnDescrip_Etiqueta_6 = New Global.System.Data.DataColumn("Descrip_Etiqueta_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrip_Etiqueta_6)
            Me.columnSumar_Restar_AlFinal = New Global.System.Data.DataColumn("Sumar_Restar_AlFinal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumar_Restar_AlFinal)
            Me.columnPrecio_Rebajas_1 = New Global.System.Data.DataColumn("Precio_Rebajas_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajas_1)
            Me.columnPrecio_Rebajas_2 = New Global.System.Data.DataColumn("Precio_Rebajas_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajas_2)
            Me.columnPrecio_Rebajas_3 = New Global.System.Data.DataColumn("Precio_Rebajas_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajas_3)
            Me.columnDto_Rebajas_1 = New Global.System.Data.DataColumn("Dto_Rebajas_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Rebajas_1)
            Me.columnDto_Rebajas_2 = New Global.System.Data.DataColumn("Dto_Rebajas_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Rebajas_2)
            Me.columnDto_Rebajas_3 = New Global.System.Data.DataColumn("Dto_Rebajas_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Rebajas_3)
            Me.columnTemporada = New Global.System.Data.DataColumn("Temporada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporada)
            Me.columnArticulo_ConRebajas = New Global.System.Data.DataColumn("Articulo_ConRebajas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_ConRebajas)
            Me.columnArticulo_TyC = New Global.System.Data.DataColumn("Articulo_TyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_TyC)
            Me.columnAplicar_Precio_PorTyc = New Global.System.Data.DataColumn("Aplicar_Precio_PorTyc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicar_Precio_PorTyc)
            Me.columnActivar_DefinicionTyC_1 = New Global.System.Data.DataColumn("Activar_DefinicionTyC_1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_DefinicionTyC_1)
            Me.columnActivar_DefinicionTyC_2 = New Global.System.Data.DataColumn("Activar_DefinicionTyC_2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_DefinicionTyC_2)
            Me.columnActivar_DefinicionTyC_3 = New Global.System.Data.DataColumn("Activar_DefinicionTyC_3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_DefinicionTyC_3)
            Me.columnNombre_DefinicionTyC_1 = New Global.System.Data.DataColumn("Nombre_DefinicionTyC_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_DefinicionTyC_1)
            Me.columnNombre_DefinicionTyC_2 = New Global.System.Data.DataColumn("Nombre_DefinicionTyC_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_DefinicionTyC_2)
            Me.columnNombre_DefinicionTyC_3 = New Global.System.Data.DataColumn("Nombre_DefinicionTyC_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_DefinicionTyC_3)
            Me.columnControl_Precios_Albaranes = New Global.System.Data.DataColumn("Control_Precios_Albaranes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Precios_Albaranes)
            Me.columnModelo = New Global.System.Data.DataColumn("Modelo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelo)
            Me.columnLibre1 = New Global.System.Data.DataColumn("Libre1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibre1)
            Me.columnLibre2 = New Global.System.Data.DataColumn("Libre2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibre2)
            Me.columnLibre3 = New Global.System.Data.DataColumn("Libre3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibre3)
            Me.columnOferta5_Desde_x_Uds_1 = New Global.System.Data.DataColumn("Oferta5_Desde_x_Uds_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta5_Desde_x_Uds_1)
            Me.columnOferta5_Hasta_x_Uds_1 = New Global.System.Data.DataColumn("Oferta5_Hasta_x_Uds_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta5_Hasta_x_Uds_1)
            Me.columnOferta5_Precio_1 = New Global.System.Data.DataColumn("Oferta5_Precio_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta5_Precio_1)
            Me.columnOferta5_Descuento_1 = New Global.System.Data.DataColumn("Oferta5_Descuento_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta5_Descuento_1)
            Me.columnOferta5_Desde_x_Uds_2 = New Global.System.Data.DataColumn("Oferta5_Desde_x_Uds_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta5_Desde_x_Uds_2)
            Me.columnOferta5_Hasta_x_Uds_2 = New Global.System.Data.DataColumn("Oferta5_Hasta_x_Uds_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta5_Hasta_x_Uds_2)
            Me.columnOferta5_Precio_2 = New Global.System.Data.DataColumn("Oferta5_Precio_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta5_Precio_2)
            Me.columnOferta5_Descuento_2 = New Global.System.Data.DataColumn("Oferta5_Descuento_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta5_Descuento_2)
            Me.columnOferta5_Desde_x_Uds_3 = New Global.System.Data.DataColumn("Oferta5_Desde_x_Uds_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta5_Desde_x_Uds_3)
            Me.columnOferta5_Hasta_x_Uds_3 = New Global.System.Data.DataColumn("Oferta5_Hasta_x_Uds_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta5_Hasta_x_Uds_3)
            Me.columnOferta5_Precio_3 = New Global.System.Data.DataColumn("Oferta5_Precio_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta5_Precio_3)
            Me.columnOferta5_Descuento_3 = New Global.System.Data.DataColumn("Oferta5_Descuento_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta5_Descuento_3)
            Me.columnOferta5_Desde_x_Uds_4 = New Global.System.Data.DataColumn("Oferta5_Desde_x_Uds_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta5_Desde_x_Uds_4)
            Me.columnOferta5_Hasta_x_Uds_4 = New Global.System.Data.DataColumn("Oferta5_Hasta_x_Uds_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta5_Hasta_x_Uds_4)
            Me.columnOferta5_Precio_4 = New Global.System.Data.DataColumn("Oferta5_Precio_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta5_Precio_4)
            Me.columnOferta5_Descuento_4 = New Global.System.Data.DataColumn("Oferta5_Descuento_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta5_Descuento_4)
            Me.columnCodigoAsocSugerencias = New Global.System.Data.DataColumn("CodigoAsocSugerencias", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAsocSugerencias)
            Me.columnArticulo_Inactivo = New Global.System.Data.DataColumn("Articulo_Inactivo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_Inactivo)
            Me.columnAnyadir_Incremento_IVA = New Global.System.Data.DataColumn("Anyadir_Incremento_IVA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnyadir_Incremento_IVA)
            Me.columnTrazabilidad_en_TPV = New Global.System.Data.DataColumn("Trazabilidad_en_TPV", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrazabilidad_en_TPV)
            Me.columnCoeficiente_PrePedidos = New Global.System.Data.DataColumn("Coeficiente_PrePedidos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeficiente_PrePedidos)
            Me.columnTipo_Redondeo_PrePedidos = New Global.System.Data.DataColumn("Tipo_Redondeo_PrePedidos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Redondeo_PrePedidos)
            Me.columnCodigoAsocPack = New Global.System.Data.DataColumn("CodigoAsocPack", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAsocPack)
            Me.columnCodigoAsocPerfilSuplementos = New Global.System.Data.DataColumn("CodigoAsocPerfilSuplementos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAsocPerfilSuplementos)
            Me.columnPrefijo_Texto_Oferta = New Global.System.Data.DataColumn("Prefijo_Texto_Oferta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrefijo_Texto_Oferta)
            Me.columnArticulo_Web = New Global.System.Data.DataColumn("Articulo_Web", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_Web)
            Me.columnArticuloDestacable_Web = New Global.System.Data.DataColumn("ArticuloDestacable_Web", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticuloDestacable_Web)
            Me.columnPerfilComentarios_Jalsavelnda = New Global.System.Data.DataColumn("PerfilComentarios_Jalsavelnda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfilComentarios_Jalsavelnda)
            Me.columnPerfilSuplementos_Jalsavelnda = New Global.System.Data.DataColumn("PerfilSuplementos_Jalsavelnda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfilSuplementos_Jalsavelnda)
            Me.columnArticulo_Con_Alergias = New Global.System.Data.DataColumn("Articulo_Con_Alergias", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_Con_Alergias)
            Me.columnDto1 = New Global.System.Data.DataColumn("Dto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1)
            Me.columnDto2 = New Global.System.Data.DataColumn("Dto2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto2)
            Me.columnDto3 = New Global.System.Data.DataColumn("Dto3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto3)
            Me.columnDto4 = New Global.System.Data.DataColumn("Dto4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto4)
            Me.columnDto5 = New Global.System.Data.DataColumn("Dto5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto5)
            Me.columnAplicarDtosDelArticuloEn_Proporciones = New Global.System.Data.DataColumn("AplicarDtosDelArticuloEn_Proporciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicarDtosDelArticuloEn_Proporciones)
            Me.columnAplicarDtosDelArticuloEn_Combinados = New Global.System.Data.DataColumn("AplicarDtosDelArticuloEn_Combinados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicarDtosDelArticuloEn_Combinados)
            Me.columnAplicarDtosDelArticuloEn_Tyc = New Global.System.Data.DataColumn("AplicarDtosDelArticuloEn_Tyc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicarDtosDelArticuloEn_Tyc)
            Me.columnCuenta_PGC_Ventas = New Global.System.Data.DataColumn("Cuenta_PGC_Ventas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_PGC_Ventas)
            Me.columnCuenta_PGC_Compras = New Global.System.Data.DataColumn("Cuenta_PGC_Compras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_PGC_Compras)
            Me.columnEs_Modificado_Etiquetas_PrecioDto_1 = New Global.System.Data.DataColumn("Es_Modificado_Etiquetas_PrecioDto_1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Modificado_Etiquetas_PrecioDto_1)
            Me.columnEs_Modificado_Etiquetas_PrecioDto_2 = New Global.System.Data.DataColumn("Es_Modificado_Etiquetas_PrecioDto_2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Modificado_Etiquetas_PrecioDto_2)
            Me.columnEs_Modificado_Etiquetas_PrecioDto_3 = New Global.System.Data.DataColumn("Es_Modificado_Etiquetas_PrecioDto_3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Modificado_Etiquetas_PrecioDto_3)
            Me.columnEs_Modificado_Etiquetas_PrecioDto_4 = New Global.System.Data.DataColumn("Es_Modificado_Etiquetas_PrecioDto_4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Modificado_Etiquetas_PrecioDto_4)
            Me.columnEs_Modificado_Etiquetas_PrecioDto_5 = New Global.System.Data.DataColumn("Es_Modificado_Etiquetas_PrecioDto_5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Modificado_Etiquetas_PrecioDto_5)
            Me.columnProducto_Outlet = New Global.System.Data.DataColumn("Producto_Outlet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto_Outlet)
            Me.columnKeyWords = New Global.System.Data.DataColumn("KeyWords", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyWords)
            Me.columnDescAmpliada_Etiquetas = New Global.System.Data.DataColumn("DescAmpliada_Etiquetas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescAmpliada_Etiquetas)
            Me.columnOferta2_Dep_Regalo = New Global.System.Data.DataColumn("Oferta2_Dep_Regalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta2_Dep_Regalo)
            Me.columnDescripcion_Ampliada = New Global.System.Data.DataColumn("Descripcion_Ampliada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Ampliada)
            Me.columnDescripcion_Adicional = New Global.System.Data.DataColumn("Descripcion_Adicional", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Adicional)
            Me.columnPerfilComentarios_SyleNex = New Global.System.Data.DataColumn("PerfilComentarios_SyleNex", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfilComentarios_SyleNex)
            Me.columnRutaGrafico_SyleNex = New Global.System.Data.DataColumn("RutaGrafico_SyleNex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaGrafico_SyleNex)
            Me.columnForzarComentarioLibre_SyleNex = New Global.System.Data.DataColumn("ForzarComentarioLibre_SyleNex", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForzarComentarioLibre_SyleNex)
            Me.columnNO_VenderComoInvitacion = New Global.System.Data.DataColumn("NO_VenderComoInvitacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_VenderComoInvitacion)
            Me.columnOferta2_TipoPrecio_Primeras = New Global.System.Data.DataColumn("Oferta2_TipoPrecio_Primeras", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta2_TipoPrecio_Primeras)
            Me.columnRegimenIvaForzado = New Global.System.Data.DataColumn("RegimenIvaForzado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimenIvaForzado)
            Me.columnFechaUltimaModificacion = New Global.System.Data.DataColumn("FechaUltimaModificacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaUltimaModificacion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnCodFamilia.AllowDBNull = false
            Me.columnCodSubfamilia.AllowDBNull = false
            Me.columnEs_Inventariable.AllowDBNull = false
            Me.columnCod_IVA_Compra.AllowDBNull = false
            Me.columnUds_Iniciales.AllowDBNull = false
            Me.columnImporte_Inicial.AllowDBNull = false
            Me.columnUds_Compra.AllowDBNull = false
            Me.columnImporte_Compra.AllowDBNull = false
            Me.columnPMC.AllowDBNull = false
            Me.columnUPC.AllowDBNull = false
            Me.columnProveedor_Por_Defecto.AllowDBNull = false
            Me.columnTipo_Envase_Unidad.AllowDBNull = false
            Me.columnTipo_Envase_Unidad.MaxLength = 40
            Me.columnUds_Por_Caja.AllowDBNull = false
            Me.columnPrecio_Por_Caja.AllowDBNull = false
            Me.columnEmitir_Etiqueta.AllowDBNull = false
            Me.columnDescrip_Etiqueta_1.AllowDBNull = false
            Me.columnDescrip_Etiqueta_1.MaxLength = 30
            Me.columnDescrip_Etiqueta_2.AllowDBNull = false
            Me.columnDescrip_Etiqueta_2.MaxLength = 30
            Me.columnDescrip_Etiqueta_3.AllowDBNull = false
            Me.columnDescrip_Etiqueta_3.MaxLength = 30
            Me.columnProporcion_Ud_Superior.AllowDBNull = false
            Me.columnPrecio_Venta_Ud_Superior.AllowDBNull = false
            Me.columnEs_Escandallado.AllowDBNull = false
            Me.columnEs_Autoescandallado.AllowDBNull = false
            Me.columnUds_Escandalladas.AllowDBNull = false
            Me.columnTotal_Escandallo_A_PMC.AllowDBNull = false
            Me.columnTotal_Escandallo_A_UPC.AllowDBNull = false
            Me.columnCambiar_PVP_Entrar_AlbaC.AllowDBNull = false
            Me.columnPor_Increm_Precio_1.AllowDBNull = false
            Me.columnPor_Increm_Precio_2.AllowDBNull = false
            Me.columnPor_Increm_Precio_3.AllowDBNull = false
            Me.columnPor_Increm_Precio_4.AllowDBNull = false
            Me.columnPor_Increm_Precio_5.AllowDBNull = false
            Me.columnTipo_Redondeo.AllowDBNull = false
            Me.columnMultiplo_Redondeo.AllowDBNull = false
            Me.columnNo_Dto_Compra_Calculo_Coste.AllowDBNull = false
            Me.columnCambiar_Precio_Si_Result_Mayor_Actual.AllowDBNull = false
            Me.columnEs_Coeficientes.AllowDBNull = false
            Me.columnCod_Depto_Venta.AllowDBNull = false
            Me.columnRuta_Grafico.AllowDBNull = false
            Me.columnRuta_Grafico.MaxLength = 100
            Me.columnDescripcion_Abreviada.AllowDBNull = false
            Me.columnDescripcion_Abreviada.MaxLength = 10
            Me.columnDescripcion_Ticket.AllowDBNull = false
            Me.columnDescripcion_Ticket.MaxLength = 40
            Me.columnDescripcion_Display.AllowDBNull = false
            Me.columnDescripcion_Display.MaxLength = 40
            Me.columnDescripcion_Cocina.AllowDBNull = false
            Me.columnDescripcion_Cocina.MaxLength = 40
            Me.columnDescripcion_Graf_Lin_1.AllowDBNull = false
            Me.columnDescripcion_Graf_Lin_1.MaxLength = 7
            Me.columnDescripcion_Graf_Lin_2.AllowDBNull = false
            Me.columnDescripcion_Graf_Lin_2.MaxLength = 7
            Me.columnDescripcion_Graf_Lin_3.AllowDBNull = false
            Me.columnDescripcion_Graf_Lin_3.MaxLength = 7
            Me.columnColor_Fondo.AllowDBNull = false
            Me.columnColor_Letra.AllowDBNull = false
            Me.columnCodigo_IVA_Venta.AllowDBNull = false
            Me.columnImpresora_Aux.AllowDBNull = false
            Me.columnImpresora_Aux.DefaultValue = CType("", String)
            Me.columnImpresora_Aux.MaxLength = 25
            Me.columnEs_Vendible.AllowDBNull = false
            Me.columnEs_Descripcion_Libre.AllowDBNull = false
            Me.columnEs_Confirmacion_Precio.AllowDBNull = false
            Me.columnEs_Peso.AllowDBNull = false
            Me.columnEs_Comisionable.AllowDBNull = false
            Me.columnEs_Articulo_Dos_Por_Uno.AllowDBNull = false
            Me.columnEs_No_Imprimir_Ticket_Si_Cero.AllowDBNull = false
            Me.columnEs_No_Avisar_Si_Precio_O_Uds_Cero.AllowDBNull = false
            Me.columnEs_Avisar_Modific_Precio_Peso.AllowDBNull = false
            Me.columnPVP1.AllowDBNull = false
            Me.columnPVP2.AllowDBNull = false
            Me.columnPVP3.AllowDBNull = false
            Me.columnPVP4.AllowDBNull = false
            Me.columnPVP5.AllowDBNull = false
            Me.columnPor_Comision1.AllowDBNull = false
            Me.columnPor_Comision2.AllowDBNull = false
            Me.columnPor_Comision3.AllowDBNull = false
            Me.columnPor_Comision4.AllowDBNull = false
            Me.columnPor_Comision5.AllowDBNull = false
            Me.columnDescripcion_Proporcion_1.AllowDBNull = false
            Me.columnDescripcion_Proporcion_1.MaxLength = 40
            Me.columnEs_Activar_Proporcion_2.AllowDBNull = false
            Me.columnEs_Activar_Proporcion_3.AllowDBNull = false
            Me.columnEs_Activar_Proporcion_4.AllowDBNull = false
            Me.columnEs_Activar_Proporcion_5.AllowDBNull = false
            Me.columnEs_Activar_Proporcion_6.AllowDBNull = false
            Me.columnEs_Activar_Proporcion_7.AllowDBNull = false
            Me.columnEs_Activar_Proporcion_8.AllowDBNull = false
            Me.columnEs_Activar_Proporcion_9.AllowDBNull = false
            Me.columnCantidad_Descontar_Proporcion_2.AllowDBNull = false
            Me.columnCantidad_Descontar_Proporcion_3.AllowDBNull = false
            Me.columnCantidad_Descontar_Proporcion_4.AllowDBNull = false
            Me.columnCantidad_Descontar_Proporcion_5.AllowDBNull = false
            Me.columnCantidad_Descontar_Proporcion_6.AllowDBNull = false
            Me.columnCantidad_Descontar_Proporcion_7.AllowDBNull = false
            Me.columnCantidad_Descontar_Proporcion_8.AllowDBNull = false
            Me.columnCantidad_Descontar_Proporcion_9.AllowDBNull = false
            Me.columnDescripcion_Proporcion_2.AllowDBNull = false
            Me.columnDescripcion_Proporcion_2.MaxLength = 40
            Me.columnDescripcion_Proporcion_3.AllowDBNull = false
            Me.columnDescripcion_Proporcion_3.MaxLength = 40
            Me.columnDescripcion_Proporcion_4.AllowDBNull = false
            Me.columnDescripcion_Proporcion_4.MaxLength = 40
            Me.columnDescripcion_Proporcion_5.AllowDBNull = false
            Me.columnDescripcion_Proporcion_5.MaxLength = 40
            Me.columnDescripcion_Proporcion_6.AllowDBNull = false
            Me.columnDescripcion_Proporcion_6.MaxLength = 40
            Me.columnDescripcion_Proporcion_7.AllowDBNull = false
            Me.columnDescripcion_Proporcion_7.MaxLength = 40
            Me.columnDescripcion_Proporcion_8.AllowDBNull = false
            Me.columnDescripcion_Proporcion_8.MaxLength = 40
            Me.columnDescripcion_Proporcion_9.AllowDBNull = false
            Me.columnDescripcion_Proporcion_9.MaxLength = 40
            Me.columnPVP1_Proporcion_2.AllowDBNull = false
            Me.columnPVP1_Proporcion_3.AllowDBNull = false
            Me.columnPVP1_Proporcion_4.AllowDBNull = false
            Me.columnPVP1_Proporcion_5.AllowDBNull = false
            Me.columnPVP1_Proporcion_6.AllowDBNull = false
            Me.columnPVP1_Proporcion_7.AllowDBNull = false
            Me.columnPVP1_Proporcion_8.AllowDBNull = false
            Me.columnPVP1_Proporcion_9.AllowDBNull = false
            Me.columnPVP2_Proporcion_2.AllowDBNull = false
            Me.columnPVP2_Proporcion_3.AllowDBNull = false
            Me.columnPVP2_Proporcion_4.AllowDBNull = false
            Me.columnPVP2_Proporcion_5.AllowDBNull = false
            Me.columnPVP2_Proporcion_6.AllowDBNull = false
            Me.columnPVP2_Proporcion_7.AllowDBNull = false
            Me.columnPVP2_Proporcion_8.AllowDBNull = false
            Me.columnPVP2_Proporcion_9.AllowDBNull = false
            Me.columnPVP3_Proporcion_2.AllowDBNull = false
            Me.columnPVP3_Proporcion_3.AllowDBNull = false
            Me.columnPVP3_Proporcion_4.AllowDBNull = false
            Me.columnPVP3_Proporcion_5.AllowDBNull = false
            Me.columnPVP3_Proporcion_6.AllowDBNull = false
            Me.columnPVP3_Proporcion_7.AllowDBNull = false
            Me.columnPVP3_Proporcion_8.AllowDBNull = false
            Me.columnPVP3_Proporcion_9.AllowDBNull = false
            Me.columnPVP4_Proporcion_2.AllowDBNull = false
            Me.columnPVP4_Proporcion_3.AllowDBNull = false
            Me.columnPVP4_Proporcion_4.AllowDBNull = false
            Me.columnPVP4_Proporcion_5.AllowDBNull = false
            Me.columnPVP4_Proporcion_6.AllowDBNull = false
            Me.columnPVP4_Proporcion_7.AllowDBNull = false
            Me.columnPVP4_Proporcion_8.AllowDBNull = false
            Me.columnPVP4_Proporcion_9.AllowDBNull = false
            Me.columnPVP5_Proporcion_2.AllowDBNull = false
            Me.columnPVP5_Proporcion_3.AllowDBNull = false
            Me.columnPVP5_Proporcion_4.AllowDBNull = false
            Me.columnPVP5_Proporcion_5.AllowDBNull = false
            Me.columnPVP5_Proporcion_6.AllowDBNull = false
            Me.columnPVP5_Proporcion_7.AllowDBNull = false
            Me.columnPVP5_Proporcion_8.AllowDBNull = false
            Me.columnPVP5_Proporcion_9.AllowDBNull = false
            Me.columnPLU_Descontar_Proporcion_2.AllowDBNull = false
            Me.columnPLU_Descontar_Proporcion_3.AllowDBNull = false
            Me.columnPLU_Descontar_Proporcion_4.AllowDBNull = false
            Me.columnPLU_Descontar_Proporcion_5.AllowDBNull = false
            Me.columnPLU_Descontar_Proporcion_6.AllowDBNull = false
            Me.columnPLU_Descontar_Proporcion_7.AllowDBNull = false
            Me.columnPLU_Descontar_Proporcion_8.AllowDBNull = false
            Me.columnPLU_Descontar_Proporcion_9.AllowDBNull = false
            Me.columnCodigo_Perfil_Comentario.AllowDBNull = false
            Me.columnEs_Combinable.AllowDBNull = false
            Me.columnPrecio_Base_Combinado_1.AllowDBNull = false
            Me.columnPrecio_Base_Combinado_2.AllowDBNull = false
            Me.columnPrecio_Base_Combinado_3.AllowDBNull = false
            Me.columnPrecio_Base_Combinado_4.AllowDBNull = false
            Me.columnPrecio_Base_Combinado_5.AllowDBNull = false
            Me.columnPrecio_Aux_Combinado_1.AllowDBNull = false
            Me.columnPrecio_Aux_Combinado_2.AllowDBNull = false
            Me.columnPrecio_Aux_Combinado_3.AllowDBNull = false
            Me.columnPrecio_Aux_Combinado_4.AllowDBNull = false
            Me.columnPrecio_Aux_Combinado_5.AllowDBNull = false
            Me.columnEs_Activar_Siempre_Combinado.AllowDBNull = false
            Me.columnObligatoriedad_Combinado.AllowDBNull = false
            Me.columnTipo_Asociacion_Combinado.AllowDBNull = false
            Me.columnCodigo_Depto_Asoc_Combinado.AllowDBNull = false
            Me.columnCodigo_Maxipantalla_Asoc_Combinado.AllowDBNull = false
            Me.columnEs_Articulo_Con_Puntos.AllowDBNull = false
            Me.columnPuntos_Extra.AllowDBNull = false
            Me.columnPuntos_Por_Cada_X_Importe.AllowDBNull = false
            Me.columnPuntos_Regalar_Y_Puntos.AllowDBNull = false
            Me.columnEs_Articulo_Regalo.AllowDBNull = false
            Me.columnPuntos_Necesarios_Articulo_Regalo.AllowDBNull = false
            Me.columnEs_Modificado_Etiquetas.AllowDBNull = false
            Me.columnEs_PlatoDeMenu.AllowDBNull = false
            Me.columnCodigoAsocMenu.AllowDBNull = false
            Me.columnCodigoAsocFastFood.AllowDBNull = false
            Me.columnDescripcion_Combinado.AllowDBNull = false
            Me.columnDescripcion_Combinado.MaxLength = 15
            Me.columnUltimaFechaUPC.AllowDBNull = false
            Me.columnActivarComentAuto.AllowDBNull = false
            Me.columnPrecio_Modificable.AllowDBNull = false
            Me.columnSDO_Por_Cada_Unidad.AllowDBNull = false
            Me.columnSDO_Aplicar_x_Unidades.AllowDBNull = false
            Me.columnSDO_Tipo_Aplicar.AllowDBNull = false
            Me.columnSDO_Plu_Aplicar.AllowDBNull = false
            Me.columnSDO_Depar_Aplicar.AllowDBNull = false
            Me.columnSDO_Tipo_Precio_Aplicar.AllowDBNull = false
            Me.columnSDO_Desc_Texto_Oferta.AllowDBNull = false
            Me.columnSDO_Desc_Texto_Oferta.MaxLength = 50
            Me.columnTipo_Escandallo.AllowDBNull = false
            Me.columnArticulo_Trazabilidad.AllowDBNull = false
            Me.columnPerfil_Trazabilidad.AllowDBNull = false
            Me.columnCodigo_Marca.AllowDBNull = false
            Me.columnCodigo_TipoArticulo.AllowDBNull = false
            Me.columnBloqueo_Compras.AllowDBNull = false
            Me.columnMotivo_Bloqueo_Compras.AllowDBNull = false
            Me.columnMotivo_Bloqueo_Compras.MaxLength = 40
            Me.columnBloqueo_Ventas.AllowDBNull = false
            Me.columnMotivo_Bloqueo_Ventas.AllowDBNull = false
            Me.columnMotivo_Bloqueo_Ventas.MaxLength = 40
            Me.columnObservaciones_Factur.AllowDBNull = false
            Me.columnObservaciones_Factur.MaxLength = 600
            Me.columnEs_Articulo_Vendible_TPV.AllowDBNull = false
            Me.columnEs_Articulo_Vendible_Gestion.AllowDBNull = false
            Me.columnPuntoVerde_Por_Importe_Porcentaje.AllowDBNull = false
            Me.columnPuntoVerde_Importe.AllowDBNull = false
            Me.columnPuntoVerde_Porcentaje.AllowDBNull = false
            Me.columnPuntoVerde_IncluirEnElPrecio.AllowDBNull = false
            Me.columnActivar_Coste_Manual_En_Ventas.AllowDBNull = false
            Me.columnCoste_Manual.AllowDBNull = false
            Me.columnFecha_Inicial_Oferta.AllowDBNull = false
            Me.columnFecha_Final_Oferta.AllowDBNull = false
            Me.columnTipo_Oferta_Activa.AllowDBNull = false
            Me.columnOferta1_Precio.AllowDBNull = false
            Me.columnOferta1_Dto.AllowDBNull = false
            Me.columnOferta2_Cada_x_Uds.AllowDBNull = false
            Me.columnOferta2_x_Uds_Regalo.AllowDBNull = false
            Me.columnOferta2_Plu_Regalo.AllowDBNull = false
            Me.columnOferta2_Descrip_Regalo.AllowDBNull = false
            Me.columnOferta2_Descrip_Regalo.MaxLength = 8
            Me.columnOferta3_Primeras_x_Uds.AllowDBNull = false
            Me.columnOferta3_TipoPrecio_Primeras.AllowDBNull = false
            Me.columnOferta3_Precio_Primeras.AllowDBNull = false
            Me.columnOferta3_Siguientes_x_Uds.AllowDBNull = false
            Me.columnOferta3_Precio_Siguientes.AllowDBNull = false
            Me.columnOferta4_Cada_x_Uds.AllowDBNull = false
            Me.columnOferta4_Precio.AllowDBNull = false
            Me.columnTara.AllowDBNull = false
            Me.columnArticuloModificado.AllowDBNull = false
            Me.columnArticulo_Entrada.AllowDBNull = false
            Me.columnAdulto_Menos.AllowDBNull = false
            Me.columnTipo_Precio_Consumicion.AllowDBNull = false
            Me.columnNumero_Consumiciones_Entrada.AllowDBNull = false
            Me.columnArticulo_Apto_Menores.AllowDBNull = false
            Me.columnArticulo_Con_Num_Serie.AllowDBNull = false
            Me.columnComentario_TipoEntrada1.AllowDBNull = false
            Me.columnComentario_TipoEntrada1.MaxLength = 25
            Me.columnComentario_TipoEntrada2.AllowDBNull = false
            Me.columnComentario_TipoEntrada2.MaxLength = 25
            Me.columnComentario_TipoEntrada3.AllowDBNull = false
            Me.columnComentario_TipoEntrada3.MaxLength = 25
            Me.columnPedir_Relaciones_Publicas.AllowDBNull = false
            Me.columnOpcion_Impresion_Entradas.AllowDBNull = false
            Me.columnDisenyo_Entradas.AllowDBNull = false
            Me.columnDisenyo_Entradas.MaxLength = 20
            Me.columnOpcion_Impresion_Consumiciones.AllowDBNull = false
            Me.columnDisenyo_Consumiciones.AllowDBNull = false
            Me.columnDisenyo_Consumiciones.MaxLength = 20
            Me.columnNumero_Prendas.AllowDBNull = false
            Me.columnEs_Guardarropa.AllowDBNull = false
            Me.columnNum_Impresiones_Guardarropa.AllowDBNull = false
            Me.columnCodigo_ConfigGuardarropa.AllowDBNull = false
            Me.columnCodigoAsocTratamiento.AllowDBNull = false
            Me.columnCodigoAsocBono.AllowDBNull = false
            Me.columnProducto_Servicio.AllowDBNull = false
            Me.columnDescrip_Etiqueta_4.AllowDBNull = false
            Me.columnDescrip_Etiqueta_4.MaxLength = 30
            Me.columnDescrip_Etiqueta_5.AllowDBNull = false
            Me.columnDescrip_Etiqueta_5.MaxLength = 30
            Me.columnDescrip_Etiqueta_6.AllowDBNull = false
            Me.columnDescrip_Etiqueta_6.MaxLength = 30
            Me.columnSumar_Restar_AlFinal.AllowDBNull = false
            Me.columnPrecio_Rebajas_1.AllowDBNull = false
            Me.columnPrecio_Rebajas_2.AllowDBNull = false
            Me.columnPrecio_Rebajas_3.AllowDBNull = false
            Me.columnDto_Rebajas_1.AllowDBNull = false
            Me.columnDto_Rebajas_2.AllowDBNull = false
            Me.columnDto_Rebajas_3.AllowDBNull = false
            Me.columnTemporada.AllowDBNull = false
            Me.columnTemporada.MaxLength = 10
            Me.columnArticulo_ConRebajas.AllowDBNull = false
            Me.columnArticulo_TyC.AllowDBNull = false
            Me.columnAplicar_Precio_PorTyc.AllowDBNull = false
            Me.columnActivar_DefinicionTyC_1.AllowDBNull = false
            Me.columnActivar_DefinicionTyC_2.AllowDBNull = false
            Me.columnActivar_DefinicionTyC_3.AllowDBNull = false
            Me.columnNombre_DefinicionTyC_1.AllowDBNull = false
            Me.columnNombre_DefinicionTyC_1.MaxLength = 10
            Me.columnNombre_DefinicionTyC_2.AllowDBNull = false
            Me.columnNombre_DefinicionTyC_2.MaxLength = 10
            Me.columnNombre_DefinicionTyC_3.AllowDBNull = false
            Me.columnNombre_DefinicionTyC_3.MaxLength = 10
            Me.columnControl_Precios_Albaranes.AllowDBNull = false
            Me.columnModelo.AllowDBNull = false
            Me.columnModelo.MaxLength = 30
            Me.columnLibre1.AllowDBNull = false
            Me.columnLibre2.AllowDBNull = false
            Me.columnLibre3.AllowDBNull = false
            Me.columnOferta5_Desde_x_Uds_1.AllowDBNull = false
            Me.columnOferta5_Hasta_x_Uds_1.AllowDBNull = false
            Me.columnOferta5_Precio_1.AllowDBNull = false
            Me.columnOferta5_Descuento_1.AllowDBNull = false
            Me.columnOferta5_Desde_x_Uds_2.AllowDBNull = false
            Me.columnOferta5_Hasta_x_Uds_2.AllowDBNull = false
            Me.columnOferta5_Precio_2.AllowDBNull = false
            Me.columnOferta5_Descuento_2.AllowDBNull = false
            Me.columnOferta5_Desde_x_Uds_3.AllowDBNull = false
            Me.columnOferta5_Hasta_x_Uds_3.AllowDBNull = false
            Me.columnOferta5_Precio_3.AllowDBNull = false
            Me.columnOferta5_Descuento_3.AllowDBNull = false
            Me.columnOferta5_Desde_x_Uds_4.AllowDBNull = false
            Me.columnOferta5_Hasta_x_Uds_4.AllowDBNull = false
            Me.columnOferta5_Precio_4.AllowDBNull = false
            Me.columnOferta5_Descuento_4.AllowDBNull = false
            Me.columnCodigoAsocSugerencias.AllowDBNull = false
            Me.columnArticulo_Inactivo.AllowDBNull = false
            Me.columnAnyadir_Incremento_IVA.AllowDBNull = false
            Me.columnTrazabilidad_en_TPV.AllowDBNull = false
            Me.columnCoeficiente_PrePedidos.AllowDBNull = false
            Me.columnTipo_Redondeo_PrePedidos.AllowDBNull = false
            Me.columnCodigoAsocPack.AllowDBNull = false
            Me.columnCodigoAsocPerfilSuplementos.AllowDBNull = false
            Me.columnPrefijo_Texto_Oferta.AllowDBNull = false
            Me.columnPrefijo_Texto_Oferta.MaxLength = 5
            Me.columnArticulo_Web.AllowDBNull = false
            Me.columnArticuloDestacable_Web.AllowDBNull = false
            Me.columnPerfilComentarios_Jalsavelnda.AllowDBNull = false
            Me.columnPerfilSuplementos_Jalsavelnda.AllowDBNull = false
            Me.columnArticulo_Con_Alergias.AllowDBNull = false
            Me.columnDto1.AllowDBNull = false
            Me.columnDto2.AllowDBNull = false
            Me.columnDto3.AllowDBNull = false
            Me.columnDto4.AllowDBNull = false
            Me.columnDto5.AllowDBNull = false
            Me.columnAplicarDtosDelArticuloEn_Proporciones.AllowDBNull = false
            Me.columnAplicarDtosDelArticuloEn_Combinados.AllowDBNull = false
            Me.columnAplicarDtosDelArticuloEn_Tyc.AllowDBNull = false
            Me.columnCuenta_PGC_Ventas.AllowDBNull = false
            Me.columnCuenta_PGC_Ventas.MaxLength = 12
            Me.columnCuenta_PGC_Compras.AllowDBNull = false
            Me.columnCuenta_PGC_Compras.MaxLength = 12
            Me.columnEs_Modificado_Etiquetas_PrecioDto_1.AllowDBNull = false
            Me.columnEs_Modificado_Etiquetas_PrecioDto_2.AllowDBNull = false
            Me.columnEs_Modificado_Etiquetas_PrecioDto_3.AllowDBNull = false
            Me.columnEs_Modificado_Etiquetas_PrecioDto_4.AllowDBNull = false
            Me.columnEs_Modificado_Etiquetas_PrecioDto_5.AllowDBNull = false
            Me.columnProducto_Outlet.AllowDBNull = false
            Me.columnKeyWords.AllowDBNull = false
            Me.columnKeyWords.MaxLength = 250
            Me.columnDescAmpliada_Etiquetas.AllowDBNull = false
            Me.columnDescAmpliada_Etiquetas.MaxLength = 1024
            Me.columnOferta2_Dep_Regalo.AllowDBNull = false
            Me.columnDescripcion_Ampliada.AllowDBNull = false
            Me.columnDescripcion_Ampliada.MaxLength = 8000
            Me.columnDescripcion_Adicional.AllowDBNull = false
            Me.columnDescripcion_Adicional.MaxLength = 8000
            Me.columnPerfilComentarios_SyleNex.AllowDBNull = false
            Me.columnRutaGrafico_SyleNex.AllowDBNull = false
            Me.columnRutaGrafico_SyleNex.MaxLength = 100
            Me.columnForzarComentarioLibre_SyleNex.AllowDBNull = false
            Me.columnNO_VenderComoInvitacion.AllowDBNull = false
            Me.columnOferta2_TipoPrecio_Primeras.AllowDBNull = false
            Me.columnRegimenIvaForzado.AllowDBNull = false
            Me.columnFechaUltimaModificacion.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
