Option Strict Off
Option Explicit On


Partial Public Class DsComandas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Comandas_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Comandas_LineasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnSalon_Barra = New Global.System.Data.DataColumn("Salon_Barra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Barra)
            Me.columnNumero_Referencia = New Global.System.Data.DataColumn("Numero_Referencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Referencia)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnSuplemento = New Global.System.Data.DataColumn("Suplemento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento)
            Me.columnTotal_Sin_Dto_Linea = New Global.System.Data.DataColumn("Total_Sin_Dto_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Sin_Dto_Linea)
            Me.columnDto1_Pct = New Global.System.Data.DataColumn("Dto1_Pct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1_Pct)
            Me.columnDto2_Pct = New Global.System.Data.DataColumn("Dto2_Pct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto2_Pct)
            Me.columnDto1_Importe = New Global.System.Data.DataColumn("Dto1_Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1_Importe)
            Me.columnDto2_Importe = New Global.System.Data.DataColumn("Dto2_Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto2_Importe)
            Me.columnDto1_De_Pct = New Global.System.Data.DataColumn("Dto1_De_Pct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1_De_Pct)
            Me.columnTotal_Linea = New Global.System.Data.DataColumn("Total_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Linea)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnDepartamento_Principal = New Global.System.Data.DataColumn("Departamento_Principal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento_Principal)
            Me.columnDescripcion_Modificada = New Global.System.Data.DataColumn("Descripcion_Modificada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Modificada)
            Me.columnDescripcion_Ticket = New Global.System.Data.DataColumn("Descripcion_Ticket", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Ticket)
            Me.columnDescripcion_Display = New Global.System.Data.DataColumn("Descripcion_Display", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Display)
            Me.columnDescripcion_Cocina = New Global.System.Data.DataColumn("Descripcion_Cocina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Cocina)
            Me.columnCodigo_IVA = New Global.System.Data.DataColumn("Codigo_IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_IVA)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnEmpleado = New Global.System.Data.DataColumn("Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado)
            Me.columnHora = New Global.System.Data.DataColumn("Hora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora)
            Me.columnInvitacion = New Global.System.Data.DataColumn("Invitacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitacion)
            Me.columnLinea_Apertura_Auto = New Global.System.Data.DataColumn("Linea_Apertura_Auto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Apertura_Auto)
            Me.columnLinea_Pax_Auto = New Global.System.Data.DataColumn("Linea_Pax_Auto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Pax_Auto)
            Me.columnPersonal = New Global.System.Data.DataColumn("Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonal)
            Me.columnRegalo = New Global.System.Data.DataColumn("Regalo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegalo)
            Me.columnHora_Feliz = New Global.System.Data.DataColumn("Hora_Feliz", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Feliz)
            Me.columnPrecio_Manual = New Global.System.Data.DataColumn("Precio_Manual", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Manual)
            Me.columnDto1_Manual = New Global.System.Data.DataColumn("Dto1_Manual", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1_Manual)
            Me.columnDos_Por_Uno = New Global.System.Data.DataColumn("Dos_Por_Uno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDos_Por_Uno)
            Me.columnEntrada = New Global.System.Data.DataColumn("Entrada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrada)
            Me.columnNo_Imprimir_Ticket_Si_Valor_Cero = New Global.System.Data.DataColumn("No_Imprimir_Ticket_Si_Valor_Cero", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo_Imprimir_Ticket_Si_Valor_Cero)
            Me.columnPrecio_Modificable = New Global.System.Data.DataColumn("Precio_Modificable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Modificable)
            Me.columnConfir_Peso_Importe = New Global.System.Data.DataColumn("Confir_Peso_Importe", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfir_Peso_Importe)
            Me.columnNo_Avisar_Si_Precio_O_Unid_Cero = New Global.System.Data.DataColumn("No_Avisar_Si_Precio_O_Unid_Cero", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo_Avisar_Si_Precio_O_Unid_Cero)
            Me.columnPrecio_Teorico_Venta = New Global.System.Data.DataColumn("Precio_Teorico_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Teorico_Venta)
            Me.columnPrecio_Sin_Invita = New Global.System.Data.DataColumn("Precio_Sin_Invita", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Sin_Invita)
            Me.columnSuplemento_Sin_Invita = New Global.System.Data.DataColumn("Suplemento_Sin_Invita", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento_Sin_Invita)
            Me.columnDto1_Pct_Sin_Invita = New Global.System.Data.DataColumn("Dto1_Pct_Sin_Invita", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1_Pct_Sin_Invita)
            Me.columnDto1_Importe_Sin_Invita = New Global.System.Data.DataColumn("Dto1_Importe_Sin_Invita", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1_Importe_Sin_Invita)
            Me.columnPMC = New Global.System.Data.DataColumn("PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC)
            Me.columnUPC = New Global.System.Data.DataColumn("UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC)
            Me.columnPLU_Aux_Combinado = New Global.System.Data.DataColumn("PLU_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Aux_Combinado)
            Me.columnDescripcion_Base = New Global.System.Data.DataColumn("Descripcion_Base", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Base)
            Me.columnDescripcion_Auxiliar = New Global.System.Data.DataColumn("Descripcion_Auxiliar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Auxiliar)
            Me.columnDepartamento_Aux_Combinado = New Global.System.Data.DataColumn("Departamento_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento_Aux_Combinado)
            Me.columnDepartamento_Principal_Aux_Combinado = New Global.System.Data.DataColumn("Departamento_Principal_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento_Principal_Aux_Combinado)
            Me.columnPrecio_Teor_Base_Comb = New Global.System.Data.DataColumn("Precio_Teor_Base_Comb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Teor_Base_Comb)
            Me.columnPrecio_Teor_Aux_Comb = New Global.System.Data.DataColumn("Precio_Teor_Aux_Comb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Teor_Aux_Comb)
            Me.columnPMC_Base_Combinado = New Global.System.Data.DataColumn("PMC_Base_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC_Base_Combinado)
            Me.columnUPC_Base_Combinado = New Global.System.Data.DataColumn("UPC_Base_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC_Base_Combinado)
            Me.columnPMC_Aux_Combinado = New Global.System.Data.DataColumn("PMC_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC_Aux_Combinado)
            Me.columnUPC_Aux_Combinado = New Global.System.Data.DataColumn("UPC_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC_Aux_Combinado)
            Me.columnNumero_Proporcion = New Global.System.Data.DataColumn("Numero_Proporcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Proporcion)
            Me.columnUds_Proporcion = New Global.System.Data.DataColumn("Uds_Proporcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Proporcion)
            Me.columnPLU_Descontar_Proporcion = New Global.System.Data.DataColumn("PLU_Descontar_Proporcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Descontar_Proporcion)
            Me.columnTipo_Venta1 = New Global.System.Data.DataColumn("Tipo_Venta1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Venta1)
            Me.columnTipo_Venta2 = New Global.System.Data.DataColumn("Tipo_Venta2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Venta2)
            Me.columnTipo_Venta3 = New Global.System.Data.DataColumn("Tipo_Venta3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Venta3)
            Me.columnTipo_Agrupacion_General = New Global.System.Data.DataColumn("Tipo_Agrupacion_General", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Agrupacion_General)
            Me.columnImp_Aux = New Global.System.Data.DataColumn("Imp_Aux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp_Aux)
            Me.columnNivel_Impresion = New Global.System.Data.DataColumn("Nivel_Impresion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel_Impresion)
            Me.columnUds_Impre_Cocina = New Global.System.Data.DataColumn("Uds_Impre_Cocina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Impre_Cocina)
            Me.columnTipo_Desglose = New Global.System.Data.DataColumn("Tipo_Desglose", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Desglose)
            Me.columnCodigo_Desglose = New Global.System.Data.DataColumn("Codigo_Desglose", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Desglose)
            Me.columnCodigo_Desglose_Mitad2 = New Global.System.Data.DataColumn("Codigo_Desglose_Mitad2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Desglose_Mitad2)
            Me.columnPLU_Mitad2 = New Global.System.Data.DataColumn("PLU_Mitad2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Mitad2)
            Me.columnMitad_Base_Comun = New Global.System.Data.DataColumn("Mitad_Base_Comun", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMitad_Base_Comun)
            Me.columnPuntos_PLU = New Global.System.Data.DataColumn("Puntos_PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_PLU)
            Me.columnPuntos_Por_x_Importe = New Global.System.Data.DataColumn("Puntos_Por_x_Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Por_x_Importe)
            Me.columnPuntos_Regalar_x_Puntos = New Global.System.Data.DataColumn("Puntos_Regalar_x_Puntos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Regalar_x_Puntos)
            Me.columnTotal_Puntos_Linea = New Global.System.Data.DataColumn("Total_Puntos_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Puntos_Linea)
            Me.columnPuntos_Regalo = New Global.System.Data.DataColumn("Puntos_Regalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Regalo)
            Me.columnPuntos_Regalo_Suplemento = New Global.System.Data.DataColumn("Puntos_Regalo_Suplemento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Regalo_Suplemento)
            Me.columnTotal_Puntos_Regalo = New Global.System.Data.DataColumn("Total_Puntos_Regalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Puntos_Regalo)
            Me.columnListada_Slip = New Global.System.Data.DataColumn("Listada_Slip", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListada_Slip)
            Me.columnComprobante_Emitido = New Global.System.Data.DataColumn("Comprobante_Emitido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComprobante_Emitido)
            Me.columnCreada_Handy = New Global.System.Data.DataColumn("Creada_Handy", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreada_Handy)
            Me.columnVieneDeLaDivision = New Global.System.Data.DataColumn("VieneDeLaDivision", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVieneDeLaDivision)
            Me.columnVieneDeLaSeparacion = New Global.System.Data.DataColumn("VieneDeLaSeparacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVieneDeLaSeparacion)
            Me.columnRectificada = New Global.System.Data.DataColumn("Rectificada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRectificada)
            Me.columnTipo_Vip = New Global.System.Data.DataColumn("Tipo_Vip", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Vip)
            Me.columnLinea_Oferta = New Global.System.Data.DataColumn("Linea_Oferta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Oferta)
            Me.columnTipo_Oferta_Tda = New Global.System.Data.DataColumn("Tipo_Oferta_Tda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Oferta_Tda)
            Me.columnTipo_Oferta_Tda_Aplicada = New Global.System.Data.DataColumn("Tipo_Oferta_Tda_Aplicada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Oferta_Tda_Aplicada)
            Me.columnTipo_Articulo_Oferta_Tda = New Global.System.Data.DataColumn("Tipo_Articulo_Oferta_Tda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Articulo_Oferta_Tda)
            Me.columnDescrip_Oferta_Tda = New Global.System.Data.DataColumn("Descrip_Oferta_Tda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrip_Oferta_Tda)
            Me.columnPrecio_Sin_Oferta_Tda = New Global.System.Data.DataColumn("Precio_Sin_Oferta_Tda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Sin_Oferta_Tda)
            Me.columnDto1_Pct_Sin_Oferta_Tda = New Global.System.Data.DataColumn("Dto1_Pct_Sin_Oferta_Tda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1_Pct_Sin_Oferta_Tda)
            Me.columnDto1_Importe_Sin_Oferta_Tda = New Global.System.Data.DataColumn("Dto1_Importe_Sin_Oferta_Tda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1_Importe_Sin_Oferta_Tda)
            Me.columnDto1_De_Pct_Sin_Oferta_Tda = New Global.System.Data.DataColumn("Dto1_De_Pct_Sin_Oferta_Tda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1_De_Pct_Sin_Oferta_Tda)
            Me.columnPLU_Oferta = New Global.System.Data.DataColumn("PLU_Oferta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Oferta)
            Me.columnEncargo = New Global.System.Data.DataColumn("Encargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncargo)
            Me.columnArticulo_De_Peso = New Global.System.Data.DataColumn("Articulo_De_Peso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_De_Peso)
            Me.columnTara = New Global.System.Data.DataColumn("Tara", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTara)
            Me.columnTara_Predefinida = New Global.System.Data.DataColumn("Tara_Predefinida", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTara_Predefinida)
            Me.columnRelacionesPublicas = New Global.System.Data.DataColumn("RelacionesPublicas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelacionesPublicas)
            Me.columnConsumicion = New Global.System.Data.DataColumn("Consumicion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsumicion)
            Me.columnTipo_Precio_Cons = New Global.System.Data.DataColumn("Tipo_Precio_Cons", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio_Cons)
            Me.columnNumero_Consumicion = New Global.System.Data.DataColumn("Numero_Consumicion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Consumicion)
            Me.columnCodigo_Guardarropa = New Global.System.Data.DataColumn("Codigo_Guardarropa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Guardarropa)
            Me.columnNumero_Percha = New Global.System.Data.DataColumn("Numero_Percha", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Percha)
            Me.columnTipo_Bono = New Global.System.Data.DataColumn("Tipo_Bono", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Bono)
            Me.columnNumero_Bono = New Global.System.Data.DataColumn("Numero_Bono", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Bono)
            Me.columnNumero_Elemento_Bono = New Global.System.Data.DataColumn("Numero_Elemento_Bono", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Elemento_Bono)
            Me.columnProducto_Servicio = New Global.System.Data.DataColumn("Producto_Servicio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto_Servicio)
            Me.columnTipo_Recarga = New Global.System.Data.DataColumn("Tipo_Recarga", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Recarga)
            Me.columnRecarga_HistTerm = New Global.System.Data.DataColumn("Recarga_HistTerm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecarga_HistTerm)
            Me.columnRecarga_HistNum = New Global.System.Data.DataColumn("Recarga_HistNum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecarga_HistNum)
            Me.columnTyC = New Global.System.Data.DataColumn("TyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyC)
            Me.columnTyCD1 = New Global.System.Data.DataColumn("TyCD1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyCD1)
            Me.columnTyCNombre_D1 = New Global.System.Data.DataColumn("TyCNombre_D1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyCNombre_D1)
            Me.columnTyCDescripcion_D1 = New Global.System.Data.DataColumn("TyCDescripcion_D1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyCDescripcion_D1)
            Me.columnTyCD2 = New Global.System.Data.DataColumn("TyCD2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyCD2)
            Me.columnTyCNombre_D2 = New Global.System.Data.DataColumn("TyCNombre_D2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyCNombre_D2)
            Me.columnTyCDescripcion_D2 = New Global.System.Data.DataColumn("TyCDescripcion_D2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyCDescripcion_D2)
            Me.columnTyCD3 = New Global.System.Data.DataColumn("TyCD3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyCD3)
            Me.columnTyCNombre_D3 = New Global.System.Data.DataColumn("TyCNombre_D3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyCNombre_D3)
            Me.columnTyCDescripcion_D3 = New Global.System.Data.DataColumn("TyCDescripcion_D3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyCDescripcion_D3)
            Me.columnRebajas = New Global.System.Data.DataColumn("Rebajas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebajas)
            Me.columnTemporada = New Global.System.Data.DataColumn("Temporada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporada)
            Me.columnTemporada_Activa = New Global.System.Data.DataColumn("Temporada_Activa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporada_Activa)
            Me.columnBalanza_Fichero = New Global.System.Data.DataColumn("Balanza_Fichero", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalanza_Fichero)
            Me.columnObligatoriedad_Menu = New Global.System.Data.DataColumn("Obligatoriedad_Menu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObligatoriedad_Menu)
            Me.columnNum_Transaccion_Balanza = New Global.System.Data.DataColumn("Num_Transaccion_Balanza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Transaccion_Balanza)
            Me.columnGUID_Item = New Global.System.Data.DataColumn("GUID_Item", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID_Item)
            Me.columnGUID_Descuento = New Global.System.Data.DataColumn("GUID_Descuento", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID_Descuento)
            Me.columnTerminal_Destino_Separacion = New Global.System.Data.DataColumn("Terminal_Destino_Separacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal_Destino_Separacion)
            Me.columnMotivo_Invitacion = New Global.System.Data.DataColumn("Motivo_Invitacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivo_Invitacion)
            Me.columnLinea_Aparcada = New Global.System.Data.DataColumn("Linea_Aparcada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Aparcada)
            Me.columnEs_Proporcion = New Global.System.Data.DataColumn("Es_Proporcion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Proporcion)
            Me.columnTextoOfertaEnDescripcion = New Global.System.Data.DataColumn("TextoOfertaEnDescripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextoOfertaEnDescripcion)
            Me.columnVending = New Global.System.Data.DataColumn("Vending", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVending)
            Me.columnJalsavelnda = New Global.System.Data.DataColumn("Jalsavelnda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJalsavelnda)
            Me.columnPeso_Aproximado = New Global.System.Data.DataColumn("Peso_Aproximado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeso_Aproximado)
            Me.columnWeblink = New Global.System.Data.DataColumn("Weblink", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeblink)
            Me.columnSubmesa = New Global.System.Data.DataColumn("Submesa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmesa)
            Me.columnEmpleadoQueEfectuaLaInvitacion = New Global.System.Data.DataColumn("EmpleadoQueEfectuaLaInvitacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoQueEfectuaLaInvitacion)
            Me.columnLinMenuSupSeparadosAuto = New Global.System.Data.DataColumn("LinMenuSupSeparadosAuto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinMenuSupSeparadosAuto)
            Me.columnLoyaltyId = New Global.System.Data.DataColumn("LoyaltyId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoyaltyId)
            Me.columnRegimenIvaForzado = New Global.System.Data.DataColumn("RegimenIvaForzado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimenIvaForzado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTipo, Me.columnSalon_Barra, Me.columnNumero_Referencia, Me.columnTerminal, Me.columnLinea}, true))
            Me.columnTipo.AllowDBNull = false
            Me.columnSalon_Barra.AllowDBNull = false
            Me.columnNumero_Referencia.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnPLU.AllowDBNull = false
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnUnidades.AllowDBNull = false
            Me.columnPrecio.AllowDBNull = false
            Me.columnSuplemento.AllowDBNull = false
            Me.columnTotal_Sin_Dto_Linea.AllowDBNull = false
            Me.columnDto1_Pct.AllowDBNull = false
            Me.columnDto2_Pct.AllowDBNull = false
            Me.columnDto1_Importe.AllowDBNull = false
            Me.columnDto2_Importe.AllowDBNull = false
            Me.columnDto1_De_Pct.AllowDBNull = false
            Me.columnTotal_Linea.AllowDBNull = false
            Me.columnDepartamento.AllowDBNull = false
            Me.columnDepartamento_Principal.AllowDBNull = false
            Me.columnDescripcion_Modificada.AllowDBNull = false
            Me.columnDescripcion_Ticket.AllowDBNull = false
            Me.columnDescripcion_Ticket.MaxLength = 40
            Me.columnDescripcion_Display.AllowDBNull = false
            Me.columnDescripcion_Display.MaxLength = 40
            Me.columnDescripcion_Cocina.AllowDBNull = false
            Me.columnDescripcion_Cocina.MaxLength = 40
            Me.columnCodigo_IVA.AllowDBNull = false
            Me.columnIVA.AllowDBNull = false
            Me.columnEmpleado.AllowDBNull = false
            Me.columnHora.AllowDBNull = false
            Me.columnInvitacion.AllowDBNull = false
            Me.columnLinea_Apertura_Auto.AllowDBNull = false
            Me.columnLinea_Pax_Auto.AllowDBNull = false
            Me.columnPersonal.AllowDBNull = false
            Me.columnRegalo.AllowDBNull = false
            Me.columnHora_Feliz.AllowDBNull = false
            Me.columnPrecio_Manual.AllowDBNull = false
            Me.columnDto1_Manual.AllowDBNull = false
            Me.columnDos_Por_Uno.AllowDBNull = false
            Me.columnEntrada.AllowDBNull = false
            Me.columnNo_Imprimir_Ticket_Si_Valor_Cero.AllowDBNull = false
            Me.columnPrecio_Modificable.AllowDBNull = false
            Me.columnConfir_Peso_Importe.AllowDBNull = false
            Me.columnNo_Avisar_Si_Precio_O_Unid_Cero.AllowDBNull = false
            Me.columnPrecio_Teorico_Venta.AllowDBNull = false
            Me.columnPrecio_Sin_Invita.AllowDBNull = false
            Me.columnSuplemento_Sin_Invita.AllowDBNull = false
            Me.columnDto1_Pct_Sin_Invita.AllowDBNull = false
            Me.columnDto1_Importe_Sin_Invita.AllowDBNull = false
            Me.columnPMC.AllowDBNull = false
            Me.columnUPC.AllowDBNull = false
            Me.columnPLU_Aux_Combinado.AllowDBNull = false
            Me.columnDescripcion_Base.AllowDBNull = false
            Me.columnDescripcion_Base.MaxLength = 15
            Me.columnDescripcion_Auxiliar.AllowDBNull = false
            Me.columnDescripcion_Auxiliar.MaxLength = 15
            Me.columnDepartamento_Aux_Combinado.AllowDBNull = false
            Me.columnDepartamento_Principal_Aux_Combinado.AllowDBNull = false
            Me.columnPrecio_Teor_Base_Comb.AllowDBNull = false
            Me.columnPrecio_Teor_Aux_Comb.AllowDBNull = false
            Me.columnPMC_Base_Combinado.AllowDBNull = false
            Me.columnUPC_Base_Combinado.AllowDBNull = false
            Me.columnPMC_Aux_Combinado.AllowDBNull = false
            Me.columnUPC_Aux_Combinado.AllowDBNull = false
            Me.columnNumero_Proporcion.AllowDBNull = false
            Me.columnUds_Proporcion.AllowDBNull = false
            Me.columnPLU_Descontar_Proporcion.AllowDBNull = false
            Me.columnTipo_Venta1.AllowDBNull = false
            Me.columnTipo_Venta2.AllowDBNull = false
            Me.columnTipo_Venta3.AllowDBNull = false
            Me.columnTipo_Agrupacion_General.AllowDBNull = false
            Me.columnImp_Aux.AllowDBNull = false
            Me.columnImp_Aux.MaxLength = 25
            Me.columnNivel_Impresion.AllowDBNull = false
            Me.columnUds_Impre_Cocina.AllowDBNull = false
            Me.columnTipo_Desglose.AllowDBNull = false
            Me.columnCodigo_Desglose.AllowDBNull = false
            Me.columnCodigo_Desglose_Mitad2.AllowDBNull = false
            Me.columnPLU_Mitad2.AllowDBNull = false
            Me.columnMitad_Base_Comun.AllowDBNull = false
            Me.columnPuntos_PLU.AllowDBNull = false
            Me.columnPuntos_Por_x_Importe.AllowDBNull = false
            Me.columnPuntos_Regalar_x_Puntos.AllowDBNull = false
            Me.columnTotal_Puntos_Linea.AllowDBNull = false
            Me.columnPuntos_Regalo.AllowDBNull = false
            Me.columnPuntos_Regalo_Suplemento.AllowDBNull = false
            Me.columnTotal_Puntos_Regalo.AllowDBNull = false
            Me.columnListada_Slip.AllowDBNull = false
            Me.columnComprobante_Emitido.AllowDBNull = false
            Me.columnCreada_Handy.AllowDBNull = false
            Me.columnVieneDeLaDivision.AllowDBNull = false
            Me.columnVieneDeLaSeparacion.AllowDBNull = false
            Me.columnRectificada.AllowDBNull = false
            Me.columnTipo_Vip.AllowDBNull = false
            Me.columnLinea_Oferta.AllowDBNull = false
            Me.columnTipo_Oferta_Tda.AllowDBNull = false
            Me.columnTipo_Oferta_Tda_Aplicada.AllowDBNull = false
            Me.columnTipo_Articulo_Oferta_Tda.AllowDBNull = false
            Me.columnDescrip_Oferta_Tda.AllowDBNull = false
            Me.columnDescrip_Oferta_Tda.MaxLength = 8
            Me.columnPrecio_Sin_Oferta_Tda.AllowDBNull = false
            Me.columnDto1_Pct_Sin_Oferta_Tda.AllowDBNull = false
            Me.columnDto1_Importe_Sin_Oferta_Tda.AllowDBNull = false
            Me.columnDto1_De_Pct_Sin_Oferta_Tda.AllowDBNull = false
            Me.columnPLU_Oferta.AllowDBNull = false
            Me.columnEncargo.AllowDBNull = false
            Me.columnArticulo_De_Peso.AllowDBNull = false
            Me.columnTara.AllowDBNull = false
            Me.columnTara_Predefinida.AllowDBNull = false
            Me.columnRelacionesPublicas.AllowDBNull = false
            Me.columnConsumicion.AllowDBNull = false
            Me.columnTipo_Precio_Cons.AllowDBNull = false
            Me.columnNumero_Consumicion.AllowDBNull = false
            Me.columnCodigo_Guardarropa.AllowDBNull = false
            Me.columnNumero_Percha.AllowDBNull = false
            Me.columnTipo_Bono.AllowDBNull = false
            Me.columnNumero_Bono.AllowDBNull = false
            Me.columnNumero_Elemento_Bono.AllowDBNull = false
            Me.columnProducto_Servicio.AllowDBNull = false
            Me.columnTipo_Recarga.AllowDBNull = false
            Me.columnRecarga_HistTerm.AllowDBNull = false
            Me.columnRecarga_HistNum.AllowDBNull = false
            Me.columnTyC.AllowDBNull = false
            Me.columnTyCD1.AllowDBNull = false
            Me.columnTyCNombre_D1.AllowDBNull = false
            Me.columnTyCNombre_D1.MaxLength = 10
            Me.columnTyCDescripcion_D1.AllowDBNull = false
            Me.columnTyCDescripcion_D1.MaxLength = 10
            Me.columnTyCD2.AllowDBNull = false
            Me.columnTyCNombre_D2.AllowDBNull = false
            Me.columnTyCNombre_D2.MaxLength = 10
            Me.columnTyCDescripcion_D2.AllowDBNull = false
            Me.columnTyCDescripcion_D2.MaxLength = 10
            Me.columnTyCD3.AllowDBNull = false
            Me.columnTyCNombre_D3.AllowDBNull = false
            Me.columnTyCNombre_D3.MaxLength = 10
            Me.columnTyCDescripcion_D3.AllowDBNull = false
            Me.columnTyCDescripcion_D3.MaxLength = 10
            Me.columnRebajas.AllowDBNull = false
            Me.columnTemporada.AllowDBNull = false
            Me.columnTemporada.MaxLength = 10
            Me.columnTemporada_Activa.AllowDBNull = false
            Me.columnTemporada_Activa.MaxLength = 10
            Me.columnBalanza_Fichero.AllowDBNull = false
            Me.columnObligatoriedad_Menu.AllowDBNull = false
            Me.columnNum_Transaccion_Balanza.AllowDBNull = false
            Me.columnNum_Transaccion_Balanza.MaxLength = 10
            Me.columnGUID_Item.AllowDBNull = false
            Me.columnGUID_Descuento.AllowDBNull = false
            Me.columnTerminal_Destino_Separacion.AllowDBNull = false
            Me.columnMotivo_Invitacion.AllowDBNull = false
            Me.columnMotivo_Invitacion.MaxLength = 40
            Me.columnLinea_Aparcada.AllowDBNull = false
            Me.columnEs_Proporcion.AllowDBNull = false
            Me.columnTextoOfertaEnDescripcion.AllowDBNull = false
            Me.columnTextoOfertaEnDescripcion.MaxLength = 5
            Me.columnVending.AllowDBNull = false
            Me.columnJalsavelnda.AllowDBNull = false
            Me.columnPeso_Aproximado.AllowDBNull = false
            Me.columnWeblink.AllowDBNull = false
            Me.columnSubmesa.AllowDBNull = false
            Me.columnEmpleadoQueEfectuaLaInvitacion.AllowDBNull = false
            Me.columnLinMenuSupSeparadosAuto.AllowDBNull = false
            Me.columnLoyaltyId.AllowDBNull = false
            Me.columnLoyaltyId.MaxLength = 256
            Me.columnRegimenIvaForzado.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
