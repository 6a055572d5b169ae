Option Strict Off
Option Explicit On

Partial Public Class DsDocumentos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Documentos_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Documentos_LineasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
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
            Me.columnTotal_Linea = New Global.System.Data.DataColumn("Total_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Linea)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnTotal_Con_Rec_Dto_Stock = New Global.System.Data.DataColumn("Total_Con_Rec_Dto_Stock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto_Stock)
            Me.columnTotal_Real_Linea = New Global.System.Data.DataColumn("Total_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Real_Linea)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnBase = New Global.System.Data.DataColumn("Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase)
            Me.columnImporte_IVA = New Global.System.Data.DataColumn("Importe_IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA)
            Me.columnIVA_Incluido = New Global.System.Data.DataColumn("IVA_Incluido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Incluido)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnDepartamento_Principal = New Global.System.Data.DataColumn("Departamento_Principal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento_Principal)
            Me.columnEmpleado = New Global.System.Data.DataColumn("Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnHora = New Global.System.Data.DataColumn("Hora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora)
            Me.columnInvitacion = New Global.System.Data.DataColumn("Invitacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitacion)
            Me.columnPersonal = New Global.System.Data.DataColumn("Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonal)
            Me.columnLinea_Pax_Auto = New Global.System.Data.DataColumn("Linea_Pax_Auto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Pax_Auto)
            Me.columnRegalo = New Global.System.Data.DataColumn("Regalo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegalo)
            Me.columnHora_Feliz = New Global.System.Data.DataColumn("Hora_Feliz", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Feliz)
            Me.columnPrecio_Manual = New Global.System.Data.DataColumn("Precio_Manual", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Manual)
            Me.columnDos_Por_Uno = New Global.System.Data.DataColumn("Dos_Por_Uno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDos_Por_Uno)
            Me.columnEntrada = New Global.System.Data.DataColumn("Entrada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrada)
            Me.columnImprimir_Linea = New Global.System.Data.DataColumn("Imprimir_Linea", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImprimir_Linea)
            Me.columnListar_Informes = New Global.System.Data.DataColumn("Listar_Informes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListar_Informes)
            Me.columnListada_Slip = New Global.System.Data.DataColumn("Listada_Slip", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListada_Slip)
            Me.columnPrecio_Teorico_Venta = New Global.System.Data.DataColumn("Precio_Teorico_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Teorico_Venta)
            Me.columnPMC = New Global.System.Data.DataColumn("PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC)
            Me.columnUPC = New Global.System.Data.DataColumn("UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC)
            Me.columnTipo_De_Auxiliar = New Global.System.Data.DataColumn("Tipo_De_Auxiliar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_De_Auxiliar)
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
            Me.columnPrecio_Base_Combinado = New Global.System.Data.DataColumn("Precio_Base_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Base_Combinado)
            Me.columnPrecio_Aux_Combinado = New Global.System.Data.DataColumn("Precio_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Aux_Combinado)
            Me.columnTotal_Base_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Base_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Con_Rec_Dto)
            Me.columnTotal_Base_Comb_Con_Rec_Dto_Stock = New Global.System.Data.DataColumn("Total_Base_Comb_Con_Rec_Dto_Stock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Con_Rec_Dto_Stock)
            Me.columnTotal_Base_Comb_Real_Linea = New Global.System.Data.DataColumn("Total_Base_Comb_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Real_Linea)
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Aux_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Con_Rec_Dto)
            Me.columnTotal_Aux_Comb_Con_Rec_Dto_Stock = New Global.System.Data.DataColumn("Total_Aux_Comb_Con_Rec_Dto_Stock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Con_Rec_Dto_Stock)
            Me.columnTotal_Aux_Comb_Real_Linea = New Global.System.Data.DataColumn("Total_Aux_Comb_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Real_Linea)
            Me.columnPMC_Base_Combinado = New Global.System.Data.DataColumn("PMC_Base_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC_Base_Combinado)
            Me.columnUPC_Base_Combinado = New Global.System.Data.DataColumn("UPC_Base_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC_Base_Combinado)
            Me.columnPMC_Aux_Combinado = New Global.System.Data.DataColumn("PMC_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC_Aux_Combinado)
            Me.columnUPC_Aux_Combinado = New Global.System.Data.DataColumn("UPC_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC_Aux_Combinado)
            Me.columnNum_Proporcion = New Global.System.Data.DataColumn("Num_Proporcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Proporcion)
            Me.columnUds_Proporcion = New Global.System.Data.DataColumn("Uds_Proporcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Proporcion)
            Me.columnPLU_Descontar_Proporcion = New Global.System.Data.DataColumn("PLU_Descontar_Proporcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Descontar_Proporcion)
            Me.columnTipo_Desglose = New Global.System.Data.DataColumn("Tipo_Desglose", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Desglose)
            Me.columnMitad_Base_Comun = New Global.System.Data.DataColumn("Mitad_Base_Comun", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMitad_Base_Comun)
            Me.columnTipo_Venta1 = New Global.System.Data.DataColumn("Tipo_Venta1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Venta1)
            Me.columnTipo_Venta2 = New Global.System.Data.DataColumn("Tipo_Venta2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Venta2)
            Me.columnTipo_Venta3 = New Global.System.Data.DataColumn("Tipo_Venta3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Venta3)
            Me.columnTipo_Agrupacion_General = New Global.System.Data.DataColumn("Tipo_Agrupacion_General", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Agrupacion_General)
            Me.columnNivel_Impresion = New Global.System.Data.DataColumn("Nivel_Impresion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel_Impresion)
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
            Me.columnNum_Albaran = New Global.System.Data.DataColumn("Num_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Albaran)
            Me.columnTerminal_Albaran = New Global.System.Data.DataColumn("Terminal_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal_Albaran)
            Me.columnSerie_Albaran = New Global.System.Data.DataColumn("Serie_Albaran", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Albaran)
            Me.columnFecha_Albaran = New Global.System.Data.DataColumn("Fecha_Albaran", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Albaran)
            Me.columnTipo_Vip = New Global.System.Data.DataColumn("Tipo_Vip", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Vip)
            Me.columnServicio_Domicilio = New Global.System.Data.DataColumn("Servicio_Domicilio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServicio_Domicilio)
            Me.columnOferta = New Global.System.Data.DataColumn("Oferta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta)
            Me.columnDescrip_Oferta_Tda = New Global.System.Data.DataColumn("Descrip_Oferta_Tda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrip_Oferta_Tda)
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
            Me.columnNumero_Consumicion = New Global.System.Data.DataColumn("Numero_Consumicion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Consumicion)
            Me.columnProducto_Servicio = New Global.System.Data.DataColumn("Producto_Servicio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto_Servicio)
            Me.columnTipo_Bono = New Global.System.Data.DataColumn("Tipo_Bono", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Bono)
            Me.columnNumero_Bono = New Global.System.Data.DataColumn("Numero_Bono", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Bono)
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
            Me.columnTyCD2 = New Global.System.Data.DataColumn("TyCD2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyCD2)
            Me.columnTyCD3 = New Global.System.Data.DataColumn("TyCD3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyCD3)
            Me.columnRebajas = New Global.System.Data.DataColumn("Rebajas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRebajas)
            Me.columnTemporada = New Global.System.Data.DataColumn("Temporada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporada)
            Me.columnTemporada_Activa = New Global.System.Data.DataColumn("Temporada_Activa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporada_Activa)
            Me.columnConSuplementos = New Global.System.Data.DataColumn("ConSuplementos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConSuplementos)
            Me.columnBalanza_Fichero = New Global.System.Data.DataColumn("Balanza_Fichero", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalanza_Fichero)
            Me.columnNum_Transaccion_Balanza = New Global.System.Data.DataColumn("Num_Transaccion_Balanza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Transaccion_Balanza)
            Me.columnGUID_Item = New Global.System.Data.DataColumn("GUID_Item", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID_Item)
            Me.columnGUID_Descuento = New Global.System.Data.DataColumn("GUID_Descuento", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID_Descuento)
            Me.columnMotivo_Invitacion = New Global.System.Data.DataColumn("Motivo_Invitacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivo_Invitacion)
            Me.columnTipo_Opcion_Idioma = New Global.System.Data.DataColumn("Tipo_Opcion_Idioma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Opcion_Idioma)
            Me.columnVending = New Global.System.Data.DataColumn("Vending", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVending)
            Me.columnJalsavelnda = New Global.System.Data.DataColumn("Jalsavelnda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJalsavelnda)
            Me.columnPeso_Aproximado = New Global.System.Data.DataColumn("Peso_Aproximado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeso_Aproximado)
            Me.columnWeblink = New Global.System.Data.DataColumn("Weblink", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeblink)
            Me.columnEmpleadoQueEfectuaLaInvitacion = New Global.System.Data.DataColumn("EmpleadoQueEfectuaLaInvitacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoQueEfectuaLaInvitacion)
            Me.columnCodigo_Iva = New Global.System.Data.DataColumn("Codigo_Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Iva)
            Me.columnLoyaltyId = New Global.System.Data.DataColumn("LoyaltyId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoyaltyId)
            Me.columnExencionIVA = New Global.System.Data.DataColumn("ExencionIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExencionIVA)
            Me.columnRegimenIvaForzado = New Global.System.Data.DataColumn("RegimenIvaForzado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimenIvaForzado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnNumero, Me.columnLinea}, true))
            Me.columnSerie.AllowDBNull = false
            Me.columnSerie.MaxLength = 10
            Me.columnNumero.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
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
            Me.columnTotal_Linea.AllowDBNull = false
            Me.columnTotal_Con_Rec_Dto.AllowDBNull = false
            Me.columnTotal_Con_Rec_Dto_Stock.AllowDBNull = false
            Me.columnTotal_Real_Linea.AllowDBNull = false
            Me.columnIVA.AllowDBNull = false
            Me.columnBase.AllowDBNull = false
            Me.columnImporte_IVA.AllowDBNull = false
            Me.columnIVA_Incluido.AllowDBNull = false
            Me.columnDepartamento.AllowDBNull = false
            Me.columnDepartamento_Principal.AllowDBNull = false
            Me.columnEmpleado.AllowDBNull = false
            Me.columnTurno.AllowDBNull = false
            Me.columnHora.AllowDBNull = false
            Me.columnInvitacion.AllowDBNull = false
            Me.columnPersonal.AllowDBNull = false
            Me.columnLinea_Pax_Auto.AllowDBNull = false
            Me.columnRegalo.AllowDBNull = false
            Me.columnHora_Feliz.AllowDBNull = false
            Me.columnPrecio_Manual.AllowDBNull = false
            Me.columnDos_Por_Uno.AllowDBNull = false
            Me.columnEntrada.AllowDBNull = false
            Me.columnImprimir_Linea.AllowDBNull = false
            Me.columnListar_Informes.AllowDBNull = false
            Me.columnListada_Slip.AllowDBNull = false
            Me.columnPrecio_Teorico_Venta.AllowDBNull = false
            Me.columnPMC.AllowDBNull = false
            Me.columnUPC.AllowDBNull = false
            Me.columnTipo_De_Auxiliar.AllowDBNull = false
            Me.columnPLU_Aux_Combinado.AllowDBNull = false
            Me.columnDescripcion_Base.AllowDBNull = false
            Me.columnDescripcion_Base.MaxLength = 15
            Me.columnDescripcion_Auxiliar.AllowDBNull = false
            Me.columnDescripcion_Auxiliar.MaxLength = 15
            Me.columnDepartamento_Aux_Combinado.AllowDBNull = false
            Me.columnDepartamento_Principal_Aux_Combinado.AllowDBNull = false
            Me.columnPrecio_Base_Combinado.AllowDBNull = false
            Me.columnPrecio_Aux_Combinado.AllowDBNull = false
            Me.columnTotal_Base_Comb_Con_Rec_Dto.AllowDBNull = false
            Me.columnTotal_Base_Comb_Con_Rec_Dto_Stock.AllowDBNull = false
            Me.columnTotal_Base_Comb_Real_Linea.AllowDBNull = false
            Me.columnTotal_Aux_Comb_Con_Rec_Dto.AllowDBNull = false
            Me.columnTotal_Aux_Comb_Con_Rec_Dto_Stock.AllowDBNull = false
            Me.columnTotal_Aux_Comb_Real_Linea.AllowDBNull = false
            Me.columnPMC_Base_Combinado.AllowDBNull = false
            Me.columnUPC_Base_Combinado.AllowDBNull = false
            Me.columnPMC_Aux_Combinado.AllowDBNull = false
            Me.columnUPC_Aux_Combinado.AllowDBNull = false
            Me.columnNum_Proporcion.AllowDBNull = false
            Me.columnUds_Proporcion.AllowDBNull = false
            Me.columnPLU_Descontar_Proporcion.AllowDBNull = false
            Me.columnTipo_Desglose.AllowDBNull = false
            Me.columnMitad_Base_Comun.AllowDBNull = false
            Me.columnTipo_Venta1.AllowDBNull = false
            Me.columnTipo_Venta2.AllowDBNull = false
            Me.columnTipo_Venta3.AllowDBNull = false
            Me.columnTipo_Agrupacion_General.AllowDBNull = false
            Me.columnNivel_Impresion.AllowDBNull = false
            Me.columnPuntos_PLU.AllowDBNull = false
            Me.columnPuntos_Por_x_Importe.AllowDBNull = false
            Me.columnPuntos_Regalar_x_Puntos.AllowDBNull = false
            Me.columnTotal_Puntos_Linea.AllowDBNull = false
            Me.columnPuntos_Regalo.AllowDBNull = false
            Me.columnPuntos_Regalo_Suplemento.AllowDBNull = false
            Me.columnTotal_Puntos_Regalo.AllowDBNull = false
            Me.columnNum_Albaran.AllowDBNull = false
            Me.columnTerminal_Albaran.AllowDBNull = false
            Me.columnSerie_Albaran.AllowDBNull = false
            Me.columnSerie_Albaran.MaxLength = 10
            Me.columnFecha_Albaran.AllowDBNull = false
            Me.columnTipo_Vip.AllowDBNull = false
            Me.columnServicio_Domicilio.AllowDBNull = false
            Me.columnOferta.AllowDBNull = false
            Me.columnDescrip_Oferta_Tda.AllowDBNull = false
            Me.columnDescrip_Oferta_Tda.MaxLength = 8
            Me.columnArticulo_De_Peso.AllowDBNull = false
            Me.columnTara.AllowDBNull = false
            Me.columnTara_Predefinida.AllowDBNull = false
            Me.columnRelacionesPublicas.AllowDBNull = false
            Me.columnConsumicion.AllowDBNull = false
            Me.columnNumero_Consumicion.AllowDBNull = false
            Me.columnProducto_Servicio.AllowDBNull = false
            Me.columnTipo_Bono.AllowDBNull = false
            Me.columnNumero_Bono.AllowDBNull = false
            Me.columnTipo_Recarga.AllowDBNull = false
            Me.columnRecarga_HistTerm.AllowDBNull = false
            Me.columnRecarga_HistNum.AllowDBNull = false
            Me.columnTyC.AllowDBNull = false
            Me.columnTyCD1.AllowDBNull = false
            Me.columnTyCD2.AllowDBNull = false
            Me.columnTyCD3.AllowDBNull = false
            Me.columnRebajas.AllowDBNull = false
            Me.columnTemporada.AllowDBNull = false
            Me.columnTemporada.MaxLength = 10
            Me.columnTemporada_Activa.AllowDBNull = false
            Me.columnTemporada_Activa.MaxLength = 10
            Me.columnConSuplementos.AllowDBNull = false
            Me.columnBalanza_Fichero.AllowDBNull = false
            Me.columnNum_Transaccion_Balanza.AllowDBNull = false
            Me.columnNum_Transaccion_Balanza.MaxLength = 10
            Me.columnGUID_Item.AllowDBNull = false
            Me.columnGUID_Descuento.AllowDBNull = false
            Me.columnMotivo_Invitacion.AllowDBNull = false
            Me.columnMotivo_Invitacion.MaxLength = 40
            Me.columnTipo_Opcion_Idioma.AllowDBNull = false
            Me.columnVending.AllowDBNull = false
            Me.columnJalsavelnda.AllowDBNull = false
            Me.columnPeso_Aproximado.AllowDBNull = false
            Me.columnWeblink.AllowDBNull = false
            Me.columnEmpleadoQueEfectuaLaInvitacion.AllowDBNull = false
            Me.columnCodigo_Iva.AllowDBNull = false
            Me.columnLoyaltyId.AllowDBNull = false
            Me.columnLoyaltyId.MaxLength = 256
            Me.columnExencionIVA.AllowDBNull = false
            Me.columnRegimenIvaForzado.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
