Option Strict Off
Option Explicit On

Partial Public Class DsComandas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Comandas_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Comandas_LineasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddComandas_LineasRow(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea As Decimal, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Suplemento As Decimal, ByVal Total_Sin_Dto_Linea As Decimal, ByVal Dto1_Pct As Decimal, ByVal Dto2_Pct As Decimal, ByVal Dto1_Importe As Decimal, ByVal Dto2_Importe As Decimal, ByVal Dto1_De_Pct As Boolean, ByVal Total_Linea As Decimal, ByVal Departamento As Decimal, ByVal Departamento_Principal As Decimal, ByVal Descripcion_Modificada As Boolean, ByVal Descripcion_Ticket As String, ByVal Descripcion_Display As String, ByVal Descripcion_Cocina As String, ByVal Codigo_IVA As Decimal, ByVal IVA As Decimal, ByVal Empleado As Decimal, ByVal Hora As Date, ByVal Invitacion As Boolean, ByVal Linea_Apertura_Auto As Boolean, ByVal Linea_Pax_Auto As Boolean, ByVal Personal As Boolean, ByVal Regalo As Boolean, ByVal Hora_Feliz As Boolean, ByVal Precio_Manual As Boolean, ByVal Dto1_Manual As Boolean, ByVal Dos_Por_Uno As Boolean, ByVal Entrada As Boolean, ByVal No_Imprimir_Ticket_Si_Valor_Cero As Boolean, ByVal Precio_Modificable As Boolean, ByVal Confir_Peso_Importe As Boolean, ByVal No_Avisar_Si_Precio_O_Unid_Cero As Boolean, ByVal Precio_Teorico_Venta As Decimal, ByVal Precio_Sin_Invita As Decimal, ByVal Suplemento_Sin_Invita As Decimal, ByVal Dto1_Pct_Sin_Invita As Decimal, ByVal Dto1_Importe_Sin_Invita As Decimal, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal PLU_Aux_Combinado As Decimal, ByVal Descripcion_Base As String, ByVal Descripcion_Auxiliar As String, ByVal Departamento_Aux_Combinado As Decimal, ByVal Departamento_Principal_Aux_Combinado As Decimal, ByVal Precio_Teor_Base_Comb As Decimal, ByVal Precio_Teor_Aux_Comb As Decimal, ByVal PMC_Base_Combinado As Decimal, ByVal UPC_Base_Combinado As Decimal, ByVal PMC_Aux_Combinado As Decimal, ByVal UPC_Aux_Combinado As Decimal, ByVal Numero_Proporcion As Decimal, ByVal Uds_Proporcion As Decimal, ByVal PLU_Descontar_Proporcion As Decimal, ByVal Tipo_Venta1 As Decimal, ByVal Tipo_Venta2 As Decimal, ByVal Tipo_Venta3 As Decimal, ByVal Tipo_Agrupacion_General As Decimal, ByVal Imp_Aux As String, ByVal Nivel_Impresion As Decimal, ByVal Uds_Impre_Cocina As Decimal, ByVal Tipo_Desglose As Decimal, ByVal Codigo_Desglose As Decimal, ByVal Codigo_Desglose_Mitad2 As Decimal, ByVal PLU_Mitad2 As Decimal, ByVal Mitad_Base_Comun As Decimal, ByVal Puntos_PLU As Decimal, ByVal Puntos_Por_x_Importe As Decimal, ByVal Puntos_Regalar_x_Puntos As Decimal, ByVal Total_Puntos_Linea As Decimal, ByVal Puntos_Regalo As Decimal, ByVal Puntos_Regalo_Suplemento As Decimal, ByVal Total_Puntos_Regalo As Decimal, ByVal Listada_Slip As Boolean, ByVal Comprobante_Emitido As Boolean, ByVal Creada_Handy As Boolean, ByVal VieneDeLaDivision As Boolean, ByVal VieneDeLaSeparacion As Boolean, ByVal Rectificada As Boolean, ByVal Tipo_Vip As Decimal, ByVal Linea_Oferta As Decimal, ByVal Tipo_Oferta_Tda As Decimal, ByVal Tipo_Oferta_Tda_Aplicada As Decimal, ByVal Tipo_Articulo_Oferta_Tda As Decimal, ByVal Descrip_Oferta_Tda As String, ByVal Precio_Sin_Oferta_Tda As Decimal, ByVal Dto1_Pct_Sin_Oferta_Tda As Decimal, ByVal Dto1_Importe_Sin_Oferta_Tda As Decimal, ByVal Dto1_De_Pct_Sin_Oferta_Tda As Boolean, ByVal PLU_Oferta As Decimal, ByVal Encargo As Decimal, ByVal Articulo_De_Peso As Boolean, ByVal Tara As Decimal, ByVal Tara_Predefinida As Boolean, ByVal RelacionesPublicas As Decimal, ByVal Consumicion As Boolean, ByVal Tipo_Precio_Cons As Decimal, ByVal Numero_Consumicion As Decimal, ByVal Codigo_Guardarropa As Decimal, ByVal Numero_Percha As Decimal, ByVal Tipo_Bono As Decimal, ByVal Numero_Bono As Decimal, ByVal Numero_Elemento_Bono As Decimal, ByVal Producto_Servicio As Decimal, ByVal Tipo_Recarga As Decimal, ByVal Recarga_HistTerm As Decimal, ByVal Recarga_HistNum As Decimal, ByVal TyC As Boolean, ByVal TyCD1 As Decimal, ByVal TyCNombre_D1 As String, ByVal TyCDescripcion_D1 As String, ByVal TyCD2 As Decimal, ByVal TyCNombre_D2 As String, ByVal TyCDescripcion_D2 As String, ByVal TyCD3 As Decimal, ByVal TyCNombre_D3 As String, ByVal TyCDescripcion_D3 As String, ByVal Rebajas As Boolean, ByVal Temporada As String, ByVal Temporada_Activa As String, ByVal Balanza_Fichero As Boolean, ByVal Obligatoriedad_Menu As Boolean, ByVal Num_Transaccion_Balanza As String, ByVal GUID_Item() As Byte, ByVal GUID_Descuento() As Byte, ByVal Terminal_Destino_Separacion As Decimal, ByVal Motivo_Invitacion As String, ByVal Linea_Aparcada As Boolean, ByVal Es_Proporcion As Boolean, ByVal TextoOfertaEnDescripcion As String, ByVal Vending As Boolean, ByVal Jalsavelnda As Boolean, ByVal Peso_Aproximado As Boolean, ByVal Weblink As Boolean, ByVal Submesa As Integer, ByVal EmpleadoQueEfectuaLaInvitacion As Decimal, ByVal LinMenuSupSeparadosAuto As Boolean, ByVal LoyaltyId As String, ByVal RegimenIvaForzado As Integer) As Comandas_LineasRow
            Dim rowComandas_LineasRow As Comandas_LineasRow = CType(Me.NewRow,Comandas_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea, PLU, Descripcion, Unidades, Precio, Suplemento, Total_Sin_Dto_Linea, Dto1_Pct, Dto2_Pct, Dto1_Importe, Dto2_Importe, Dto1_De_Pct, Total_Linea, Departamento, Departamento_Principal, Descripcion_Modificada, Descripcion_Ticket, Descripcion_Display, Descripcion_Cocina, Codigo_IVA, IVA, Empleado, Hora, Invitacion, Linea_Apertura_Auto, Linea_Pax_Auto, Personal, Regalo, Hora_Feliz, Precio_Manual, Dto1_Manual, Dos_Por_Uno, Entrada, No_Imprimir_Ticket_Si_Valor_Cero, Precio_Modificable, Confir_Peso_Importe, No_Avisar_Si_Precio_O_Unid_Cero, Precio_Teorico_Venta, Precio_Sin_Invita, Suplemento_Sin_Invita, Dto1_Pct_Sin_Invita, Dto1_Importe_Sin_Invita, PMC, UPC, PLU_Aux_Combinado, Descripcion_Base, Descripcion_Auxiliar, Departamento_Aux_Combinado, Departamento_Principal_Aux_Combinado, Precio_Teor_Base_Comb, Precio_Teor_Aux_Comb, PMC_Base_Combinado, UPC_Base_Combinado, PMC_Aux_Combinado, UPC_Aux_Combinado, Numero_Proporcion, Uds_Proporcion, PLU_Descontar_Proporcion, Tipo_Venta1, Tipo_Venta2, Tipo_Venta3, Tipo_Agrupacion_General, Imp_Aux, Nivel_Impresion, Uds_Impre_Cocina, Tipo_Desglose, Codigo_Desglose, Codigo_Desglose_Mitad2, PLU_Mitad2, Mitad_Base_Comun, Puntos_PLU, Puntos_Por_x_Importe, Puntos_Regalar_x_Puntos, Total_Puntos_Linea, Puntos_Regalo, Puntos_Regalo_Suplemento, Total_Puntos_Regalo, Listada_Slip, Comprobante_Emitido, Creada_Handy, VieneDeLaDivision, VieneDeLaSeparacion, Rectificada, Tipo_Vip, Linea_Oferta, Tipo_Oferta_Tda, Tipo_Oferta_Tda_Aplicada, Tipo_Articulo_Oferta_Tda, Descrip_Oferta_Tda, Precio_Sin_Oferta_Tda, Dto1_Pct_Sin_Oferta_Tda, Dto1_Importe_Sin_Oferta_Tda, Dto1_De_Pct_Sin_Oferta_Tda, PLU_Oferta, Encargo, Articulo_De_Peso, Tara, Tara_Predefinida, RelacionesPublicas, Consumicion, Tipo_Precio_Cons, Numero_Consumicion, Codigo_Guardarropa, Numero_Percha, Tipo_Bono, Numero_Bono, Numero_Elemento_Bono, Producto_Servicio, Tipo_Recarga, Recarga_HistTerm, Recarga_HistNum, TyC, TyCD1, TyCNombre_D1, TyCDescripcion_D1, TyCD2, TyCNombre_D2, TyCDescripcion_D2, TyCD3, TyCNombre_D3, TyCDescripcion_D3, Rebajas, Temporada, Temporada_Activa, Balanza_Fichero, Obligatoriedad_Menu, Num_Transaccion_Balanza, GUID_Item, GUID_Descuento, Terminal_Destino_Separacion, Motivo_Invitacion, Linea_Aparcada, Es_Proporcion, TextoOfertaEnDescripcion, Vending, Jalsavelnda, Peso_Aproximado, Weblink, Submesa, EmpleadoQueEfectuaLaInvitacion, LinMenuSupSeparadosAuto, LoyaltyId, RegimenIvaForzado}
            rowComandas_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComandas_LineasRow)
            Return rowComandas_LineasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByTipoSalon_BarraNumero_ReferenciaTerminalLinea(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea As Decimal) As Comandas_LineasRow
            Return CType(Me.Rows.Find(New Object() {Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea}),Comandas_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Comandas_LineasDataTable = CType(MyBase.Clone,Comandas_LineasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Comandas_LineasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnSalon_Barra = MyBase.Columns("Salon_Barra")
            Me.columnNumero_Referencia = MyBase.Columns("Numero_Referencia")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnSuplemento = MyBase.Columns("Suplemento")
            Me.columnTotal_Sin_Dto_Linea = MyBase.Columns("Total_Sin_Dto_Linea")
            Me.columnDto1_Pct = MyBase.Columns("Dto1_Pct")
            Me.columnDto2_Pct = MyBase.Columns("Dto2_Pct")
            Me.columnDto1_Importe = MyBase.Columns("Dto1_Importe")
            Me.columnDto2_Importe = MyBase.Columns("Dto2_Importe")
            Me.columnDto1_De_Pct = MyBase.Columns("Dto1_De_Pct")
            Me.columnTotal_Linea = MyBase.Columns("Total_Linea")
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnDepartamento_Principal = MyBase.Columns("Departamento_Principal")
            Me.columnDescripcion_Modificada = MyBase.Columns("Descripcion_Modificada")
            Me.columnDescripcion_Ticket = MyBase.Columns("Descripcion_Ticket")
            Me.columnDescripcion_Display = MyBase.Columns("Descripcion_Display")
            Me.columnDescripcion_Cocina = MyBase.Columns("Descripcion_Cocina")
            Me.columnCodigo_IVA = MyBase.Columns("Codigo_IVA")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnEmpleado = MyBase.Columns("Empleado")
            Me.columnHora = MyBase.Columns("Hora")
            Me.columnInvitacion = MyBase.Columns("Invitacion")
            Me.columnLinea_Apertura_Auto = MyBase.Columns("Linea_Apertura_Auto")
            Me.columnLinea_Pax_Auto = MyBase.Columns("Linea_Pax_Auto")
            Me.columnPersonal = MyBase.Columns("Personal")
            Me.columnRegalo = MyBase.Columns("Regalo")
            Me.columnHora_Feliz = MyBase.Columns("Hora_Feliz")
            Me.columnPrecio_Manual = MyBase.Columns("Precio_Manual")
            Me.columnDto1_Manual = MyBase.Columns("Dto1_Manual")
            Me.columnDos_Por_Uno = MyBase.Columns("Dos_Por_Uno")
            Me.columnEntrada = MyBase.Columns("Entrada")
            Me.columnNo_Imprimir_Ticket_Si_Valor_Cero = MyBase.Columns("No_Imprimir_Ticket_Si_Valor_Cero")
            Me.columnPrecio_Modificable = MyBase.Columns("Precio_Modificable")
            Me.columnConfir_Peso_Importe = MyBase.Columns("Confir_Peso_Importe")
            Me.columnNo_Avisar_Si_Precio_O_Unid_Cero = MyBase.Columns("No_Avisar_Si_Precio_O_Unid_Cero")
            Me.columnPrecio_Teorico_Venta = MyBase.Columns("Precio_Teorico_Venta")
            Me.columnPrecio_Sin_Invita = MyBase.Columns("Precio_Sin_Invita")
            Me.columnSuplemento_Sin_Invita = MyBase.Columns("Suplemento_Sin_Invita")
            Me.columnDto1_Pct_Sin_Invita = MyBase.Columns("Dto1_Pct_Sin_Invita")
            Me.columnDto1_Importe_Sin_Invita = MyBase.Columns("Dto1_Importe_Sin_Invita")
            Me.columnPMC = MyBase.Columns("PMC")
            Me.columnUPC = MyBase.Columns("UPC")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnDescripcion_Base = MyBase.Columns("Descripcion_Base")
            Me.columnDescripcion_Auxiliar = MyBase.Columns("Descripcion_Auxiliar")
            Me.columnDepartamento_Aux_Combinado = MyBase.Columns("Departamento_Aux_Combinado")
            Me.columnDepartamento_Principal_Aux_Combinado = MyBase.Columns("Departamento_Principal_Aux_Combinado")
            Me.columnPrecio_Teor_Base_Comb = MyBase.Columns("Precio_Teor_Base_Comb")
            Me.columnPrecio_Teor_Aux_Comb = MyBase.Columns("Precio_Teor_Aux_Comb")
            Me.columnPMC_Base_Combinado = MyBase.Columns("PMC_Base_Combinado")
            Me.columnUPC_Base_Combinado = MyBase.Columns("UPC_Base_Combinado")
            Me.columnPMC_Aux_Combinado = MyBase.Columns("PMC_Aux_Combinado")
            Me.columnUPC_Aux_Combinado = MyBase.Columns("UPC_Aux_Combinado")
            Me.columnNumero_Proporcion = MyBase.Columns("Numero_Proporcion")
            Me.columnUds_Proporcion = MyBase.Columns("Uds_Proporcion")
            Me.columnPLU_Descontar_Proporcion = MyBase.Columns("PLU_Descontar_Proporcion")
            Me.columnTipo_Venta1 = MyBase.Columns("Tipo_Venta1")
            Me.columnTipo_Venta2 = MyBase.Columns("Tipo_Venta2")
            Me.columnTipo_Venta3 = MyBase.Columns("Tipo_Venta3")
            Me.columnTipo_Agrupacion_General = MyBase.Columns("Tipo_Agrupacion_General")
            Me.columnImp_Aux = MyBase.Columns("Imp_Aux")
            Me.columnNivel_Impresion = MyBase.Columns("Nivel_Impresion")
            Me.columnUds_Impre_Cocina = MyBase.Columns("Uds_Impre_Cocina")
            Me.columnTipo_Desglose = MyBase.Columns("Tipo_Desglose")
            Me.columnCodigo_Desglose = MyBase.Columns("Codigo_Desglose")
            Me.columnCodigo_Desglose_Mitad2 = MyBase.Columns("Codigo_Desglose_Mitad2")
            Me.columnPLU_Mitad2 = MyBase.Columns("PLU_Mitad2")
            Me.columnMitad_Base_Comun = MyBase.Columns("Mitad_Base_Comun")
            Me.columnPuntos_PLU = MyBase.Columns("Puntos_PLU")
            Me.columnPuntos_Por_x_Importe = MyBase.Columns("Puntos_Por_x_Importe")
            Me.columnPuntos_Regalar_x_Puntos = MyBase.Columns("Puntos_Regalar_x_Puntos")
            Me.columnTotal_Puntos_Linea = MyBase.Columns("Total_Puntos_Linea")
            Me.columnPuntos_Regalo = MyBase.Columns("Puntos_Regalo")
            Me.columnPuntos_Regalo_Suplemento = MyBase.Columns("Puntos_Regalo_Suplemento")
            Me.columnTotal_Puntos_Regalo = MyBase.Columns("Total_Puntos_Regalo")
            Me.columnListada_Slip = MyBase.Columns("Listada_Slip")
            Me.columnComprobante_Emitido = MyBase.Columns("Comprobante_Emitido")
            Me.columnCreada_Handy = MyBase.Columns("Creada_Handy")
            Me.columnVieneDeLaDivision = MyBase.Columns("VieneDeLaDivision")
            Me.columnVieneDeLaSeparacion = MyBase.Columns("VieneDeLaSeparacion")
            Me.columnRectificada = MyBase.Columns("Rectificada")
            Me.columnTipo_Vip = MyBase.Columns("Tipo_Vip")
            Me.columnLinea_Oferta = MyBase.Columns("Linea_Oferta")
            Me.columnTipo_Oferta_Tda = MyBase.Columns("Tipo_Oferta_Tda")
            Me.columnTipo_Oferta_Tda_Aplicada = MyBase.Columns("Tipo_Oferta_Tda_Aplicada")
            Me.columnTipo_Articulo_Oferta_Tda = MyBase.Columns("Tipo_Articulo_Oferta_Tda")
            Me.columnDescrip_Oferta_Tda = MyBase.Columns("Descrip_Oferta_Tda")
            Me.columnPrecio_Sin_Oferta_Tda = MyBase.Columns("Precio_Sin_Oferta_Tda")
            Me.columnDto1_Pct_Sin_Oferta_Tda = MyBase.Columns("Dto1_Pct_Sin_Oferta_Tda")
            Me.columnDto1_Importe_Sin_Oferta_Tda = MyBase.Columns("Dto1_Importe_Sin_Oferta_Tda")
            Me.columnDto1_De_Pct_Sin_Oferta_Tda = MyBase.Columns("Dto1_De_Pct_Sin_Oferta_Tda")
            Me.columnPLU_Oferta = MyBase.Columns("PLU_Oferta")
            Me.columnEncargo = MyBase.Columns("Encargo")
            Me.columnArticulo_De_Peso = MyBase.Columns("Articulo_De_Peso")
            Me.columnTara = MyBase.Columns("Tara")
            Me.columnTara_Predefinida = MyBase.Columns("Tara_Predefinida")
            Me.columnRelacionesPublicas = MyBase.Columns("RelacionesPublicas")
            Me.columnConsumicion = MyBase.Columns("Consumicion")
            Me.columnTipo_Precio_Cons = MyBase.Columns("Tipo_Precio_Cons")
            Me.columnNumero_Consumicion = MyBase.Columns("Numero_Consumicion")
            Me.columnCodigo_Guardarropa = MyBase.Columns("Codigo_Guardarropa")
            Me.columnNumero_Percha = MyBase.Columns("Numero_Percha")
            Me.columnTipo_Bono = MyBase.Columns("Tipo_Bono")
            Me.columnNumero_Bono = MyBase.Columns("Numero_Bono")
            Me.columnNumero_Elemento_Bono = MyBase.Columns("Numero_Elemento_Bono")
            Me.columnProducto_Servicio = MyBase.Columns("Producto_Servicio")
            Me.columnTipo_Recarga = MyBase.Columns("Tipo_Recarga")
            Me.columnRecarga_HistTerm = MyBase.Columns("Recarga_HistTerm")
            Me.columnRecarga_HistNum = MyBase.Columns("Recarga_HistNum")
            Me.columnTyC = MyBase.Columns("TyC")
            Me.columnTyCD1 = MyBase.Columns("TyCD1")
            Me.columnTyCNombre_D1 = MyBase.Columns("TyCNombre_D1")
            Me.columnTyCDescripcion_D1 = MyBase.Columns("TyCDescripcion_D1")
            Me.columnTyCD2 = MyBase.Columns("TyCD2")
            Me.columnTyCNombre_D2 = MyBase.Columns("TyCNombre_D2")
            Me.columnTyCDescripcion_D2 = MyBase.Columns("TyCDescripcion_D2")
            Me.columnTyCD3 = MyBase.Columns("TyCD3")
            Me.columnTyCNombre_D3 = MyBase.Columns("TyCNombre_D3")
            Me.columnTyCDescripcion_D3 = MyBase.Columns("TyCDescripcion_D3")
            Me.columnRebajas = MyBase.Columns("Rebajas")
            Me.columnTemporada = MyBase.Columns("Temporada")
            Me.columnTemporada_Activa = MyBase.Columns("Temporada_Activa")
            Me.columnBalanza_Fichero = MyBase.Columns("Balanza_Fichero")
            Me.columnObligatoriedad_Menu = MyBase.Columns("Obligatoriedad_Menu")
            Me.columnNum_Transaccion_Balanza = MyBase.Columns("Num_Transaccion_Balanza")
            Me.columnGUID_Item = MyBase.Columns("GUID_Item")
            Me.columnGUID_Descuento = MyBase.Columns("GUID_Descuento")
            Me.columnTerminal_Destino_Separacion = MyBase.Columns("Terminal_Destino_Separacion")
            Me.columnMotivo_Invitacion = MyBase.Columns("Motivo_Invitacion")
            Me.columnLinea_Aparcada = MyBase.Columns("Linea_Aparcada")
            Me.columnEs_Proporcion = MyBase.Columns("Es_Proporcion")
            Me.columnTextoOfertaEnDescripcion = MyBase.Columns("TextoOfertaEnDescripcion")
            Me.columnVending = MyBase.Columns("Vending")
            Me.columnJalsavelnda = MyBase.Columns("Jalsavelnda")
            Me.columnPeso_Aproximado = MyBase.Columns("Peso_Aproximado")
            Me.columnWeblink = MyBase.Columns("Weblink")
            Me.columnSubmesa = MyBase.Columns("Submesa")
            Me.columnEmpleadoQueEfectuaLaInvitacion = MyBase.Columns("EmpleadoQueEfectuaLaInvitacion")
            Me.columnLinMenuSupSeparadosAuto = MyBase.Columns("LinMenuSupSeparadosAuto")
            Me.columnLoyaltyId = MyBase.Columns("LoyaltyId")
            Me.columnRegimenIvaForzado = MyBase.Columns("RegimenIvaForzado")
        End Sub
        
    End Class
    
End Class
