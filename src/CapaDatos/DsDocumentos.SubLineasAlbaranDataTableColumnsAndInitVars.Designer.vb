Option Strict Off
Option Explicit On

Partial Public Class DsDocumentos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SubLineasAlbaranDataTable
        Inherits Global.System.Data.TypedTableBase(Of SubLineasAlbaranRow)
        
        Private columnCodSerie As Global.System.Data.DataColumn
        
        Private columnCodNumero As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnNumero As Global.System.Data.DataColumn
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnPLU As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnUnidades As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnSuplemento As Global.System.Data.DataColumn
        
        Private columnDto1_Pct As Global.System.Data.DataColumn
        
        Private columnDto2_Pct As Global.System.Data.DataColumn
        
        Private columnDto1_Importe As Global.System.Data.DataColumn
        
        Private columnDto2_Importe As Global.System.Data.DataColumn
        
        Private columnTotal_Linea As Global.System.Data.DataColumn
        
        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn
        
        Private columnIVA As Global.System.Data.DataColumn
        
        Private columnBase As Global.System.Data.DataColumn
        
        Private columnImporte_IVA As Global.System.Data.DataColumn
        
        Private columnIVA_Incluido As Global.System.Data.DataColumn
        
        Private columnDepartamento As Global.System.Data.DataColumn
        
        Private columnDepartamento_Principal As Global.System.Data.DataColumn
        
        Private columnEmpleado As Global.System.Data.DataColumn
        
        Private columnTurno As Global.System.Data.DataColumn
        
        Private columnHora As Global.System.Data.DataColumn
        
        Private columnInvitacion As Global.System.Data.DataColumn
        
        Private columnPersonal As Global.System.Data.DataColumn
        
        Private columnLinea_Pax_Auto As Global.System.Data.DataColumn
        
        Private columnRegalo As Global.System.Data.DataColumn
        
        Private columnHora_Feliz As Global.System.Data.DataColumn
        
        Private columnPrecio_Manual As Global.System.Data.DataColumn
        
        Private columnDos_Por_Uno As Global.System.Data.DataColumn
        
        Private columnEntrada As Global.System.Data.DataColumn
        
        Private columnImprimir_Linea As Global.System.Data.DataColumn
        
        Private columnListar_Informes As Global.System.Data.DataColumn
        
        Private columnListada_Slip As Global.System.Data.DataColumn
        
        Private columnPrecio_Teorico_Venta As Global.System.Data.DataColumn
        
        Private columnPMC As Global.System.Data.DataColumn
        
        Private columnUPC As Global.System.Data.DataColumn
        
        Private columnTipo_De_Auxiliar As Global.System.Data.DataColumn
        
        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn
        
        Private columnDescripcion_Base As Global.System.Data.DataColumn
        
        Private columnDescripcion_Auxiliar As Global.System.Data.DataColumn
        
        Private columnDepartamento_Aux_Combinado As Global.System.Data.DataColumn
        
        Private columnDepartamento_Principal_Aux_Combinado As Global.System.Data.DataColumn
        
        Private columnPrecio_Base_Combinado As Global.System.Data.DataColumn
        
        Private columnPrecio_Aux_Combinado As Global.System.Data.DataColumn
        
        Private columnTotal_Base_Comb_Con_Rec_Dto As Global.System.Data.DataColumn
        
        Private columnTotal_Aux_Comb_Con_Rec_Dto As Global.System.Data.DataColumn
        
        Private columnPMC_Base_Combinado As Global.System.Data.DataColumn
        
        Private columnUPC_Base_Combinado As Global.System.Data.DataColumn
        
        Private columnPMC_Aux_Combinado As Global.System.Data.DataColumn
        
        Private columnUPC_Aux_Combinado As Global.System.Data.DataColumn
        
        Private columnNum_Proporcion As Global.System.Data.DataColumn
        
        Private columnUds_Proporcion As Global.System.Data.DataColumn
        
        Private columnPLU_Descontar_Proporcion As Global.System.Data.DataColumn
        
        Private columnTipo_Desglose As Global.System.Data.DataColumn
        
        Private columnMitad_Base_Comun As Global.System.Data.DataColumn
        
        Private columnTipo_Venta1 As Global.System.Data.DataColumn
        
        Private columnTipo_Venta2 As Global.System.Data.DataColumn
        
        Private columnTipo_Venta3 As Global.System.Data.DataColumn
        
        Private columnTipo_Agrupacion_General As Global.System.Data.DataColumn
        
        Private columnNivel_Impresion As Global.System.Data.DataColumn
        
        Private columnPuntos_PLU As Global.System.Data.DataColumn
        
        Private columnPuntos_Por_x_Importe As Global.System.Data.DataColumn
        
        Private columnPuntos_Regalar_x_Puntos As Global.System.Data.DataColumn
        
        Private columnTotal_Puntos_Linea As Global.System.Data.DataColumn
        
        Private columnPuntos_Regalo As Global.System.Data.DataColumn
        
        Private columnPuntos_Regalo_Suplemento As Global.System.Data.DataColumn
        
        Private columnTotal_Puntos_Regalo As Global.System.Data.DataColumn
        
        Private columnNum_Albaran As Global.System.Data.DataColumn
        
        Private columnTerminal_Albaran As Global.System.Data.DataColumn
        
        Private columnFecha_Albaran As Global.System.Data.DataColumn
        
        Private columnTipo_Vip As Global.System.Data.DataColumn
        
        Private columnServicio_Domicilio As Global.System.Data.DataColumn
        
        Private columnOferta As Global.System.Data.DataColumn
        
        Private columnTotal_Con_Rec_Dto_Stock As Global.System.Data.DataColumn
        
        Private columnTotal_Base_Comb_Con_Rec_Dto_Stock As Global.System.Data.DataColumn
        
        Private columnTotal_Aux_Comb_Con_Rec_Dto_Stock As Global.System.Data.DataColumn
        
        Private columnDescrip_Oferta_Tda As Global.System.Data.DataColumn
        
        Private columnArticulo_De_Peso As Global.System.Data.DataColumn
        
        Private columnTara As Global.System.Data.DataColumn
        
        Private columnTara_Predefinida As Global.System.Data.DataColumn
        
        Private columnRelacionesPublicas As Global.System.Data.DataColumn
        
        Private columnConsumicion As Global.System.Data.DataColumn
        
        Private columnTotal_Sin_Dto_Linea As Global.System.Data.DataColumn
        
        Private columnNumero_Consumicion As Global.System.Data.DataColumn
        
        Private columnProducto_Servicio As Global.System.Data.DataColumn
        
        Private columnTipo_Bono As Global.System.Data.DataColumn
        
        Private columnNumero_Bono As Global.System.Data.DataColumn
        
        Private columnTipo_Recarga As Global.System.Data.DataColumn
        
        Private columnRecarga_HistTerm As Global.System.Data.DataColumn
        
        Private columnRecarga_HistNum As Global.System.Data.DataColumn
        
        Private columnTotal_Real_Linea As Global.System.Data.DataColumn
        
        Private columnTotal_Base_Comb_Real_Linea As Global.System.Data.DataColumn
        
        Private columnTotal_Aux_Comb_Real_Linea As Global.System.Data.DataColumn
        
        Private columnTyC As Global.System.Data.DataColumn
        
        Private columnTyCD1 As Global.System.Data.DataColumn
        
        Private columnTyCD2 As Global.System.Data.DataColumn
        
        Private columnTyCD3 As Global.System.Data.DataColumn
        
        Private columnRebajas As Global.System.Data.DataColumn
        
        Private columnTemporada As Global.System.Data.DataColumn
        
        Private columnTemporada_Activa As Global.System.Data.DataColumn
        
        Private columnConSuplementos As Global.System.Data.DataColumn
        
        Private columnBalanza_Fichero As Global.System.Data.DataColumn
        
        Private columnNum_Transaccion_Balanza As Global.System.Data.DataColumn
        
        Private columnGUID_Item As Global.System.Data.DataColumn
        
        Private columnGUID_Descuento As Global.System.Data.DataColumn
        
        Private columnMotivo_Invitacion As Global.System.Data.DataColumn
        
        Private columnTipo_Opcion_Idioma As Global.System.Data.DataColumn
        
        Private columnVending As Global.System.Data.DataColumn
        
        Private columnJalsavelnda As Global.System.Data.DataColumn
        
        Private columnPeso_Aproximado As Global.System.Data.DataColumn
        
        Private columnWeblink As Global.System.Data.DataColumn
        
        Private columnCodigo_Iva As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddSubLineasAlbaranRow( _
                    ByVal CodSerie As String,  _
                    ByVal CodNumero As Decimal,  _
                    ByVal Serie As String,  _
                    ByVal Tipo As Decimal,  _
                    ByVal Numero As Decimal,  _
                    ByVal Terminal As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Linea As Decimal,  _
                    ByVal PLU As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Suplemento As Decimal,  _
                    ByVal Dto1_Pct As Decimal,  _
                    ByVal Dto2_Pct As Decimal,  _
                    ByVal Dto1_Importe As Decimal,  _
                    ByVal Dto2_Importe As Decimal,  _
                    ByVal Total_Linea As Decimal,  _
                    ByVal Total_Con_Rec_Dto As Decimal,  _
                    ByVal IVA As Decimal,  _
                    ByVal Base As Decimal,  _
                    ByVal Importe_IVA As Decimal,  _
                    ByVal IVA_Incluido As Boolean,  _
                    ByVal Departamento As Decimal,  _
                    ByVal Departamento_Principal As Decimal,  _
                    ByVal Empleado As Decimal,  _
                    ByVal Turno As Decimal,  _
                    ByVal Hora As Date,  _
                    ByVal Invitacion As Boolean,  _
                    ByVal Personal As Boolean,  _
                    ByVal Linea_Pax_Auto As Boolean,  _
                    ByVal Regalo As Boolean,  _
                    ByVal Hora_Feliz As Boolean,  _
                    ByVal Precio_Manual As Boolean,  _
                    ByVal Dos_Por_Uno As Boolean,  _
                    ByVal Entrada As Boolean,  _
                    ByVal Imprimir_Linea As Boolean,  _
                    ByVal Listar_Informes As Boolean,  _
                    ByVal Listada_Slip As Boolean,  _
                    ByVal Precio_Teorico_Venta As Decimal,  _
                    ByVal PMC As Decimal,  _
                    ByVal UPC As Decimal,  _
                    ByVal Tipo_De_Auxiliar As Decimal,  _
                    ByVal PLU_Aux_Combinado As Decimal,  _
                    ByVal Descripcion_Base As String,  _
                    ByVal Descripcion_Auxiliar As String,  _
                    ByVal Departamento_Aux_Combinado As Decimal,  _
                    ByVal Departamento_Principal_Aux_Combinado As Decimal,  _
                    ByVal Precio_Base_Combinado As Decimal,  _
                    ByVal Precio_Aux_Combinado As Decimal,  _
                    ByVal Total_Base_Comb_Con_Rec_Dto As Decimal,  _
                    ByVal Total_Aux_Comb_Con_Rec_Dto As Decimal,  _
                    ByVal PMC_Base_Combinado As Decimal,  _
                    ByVal UPC_Base_Combinado As Decimal,  _
                    ByVal PMC_Aux_Combinado As Decimal,  _
                    ByVal UPC_Aux_Combinado As Decimal,  _
                    ByVal Num_Proporcion As Decimal,  _
                    ByVal Uds_Proporcion As Decimal,  _
                    ByVal PLU_Descontar_Proporcion As Decimal,  _
                    ByVal Tipo_Desglose As Decimal,  _
                    ByVal Mitad_Base_Comun As Decimal,  _
                    ByVal Tipo_Venta1 As Decimal,  _
                    ByVal Tipo_Venta2 As Decimal,  _
                    ByVal Tipo_Venta3 As Decimal,  _
                    ByVal Tipo_Agrupacion_General As Decimal,  _
                    ByVal Nivel_Impresion As Decimal,  _
                    ByVal Puntos_PLU As Decimal,  _
                    ByVal Puntos_Por_x_Importe As Decimal,  _
                    ByVal Puntos_Regalar_x_Puntos As Decimal,  _
                    ByVal Total_Puntos_Linea As Decimal,  _
                    ByVal Puntos_Regalo As Decimal,  _
                    ByVal Puntos_Regalo_Suplemento As Decimal,  _
                    ByVal Total_Puntos_Regalo As Decimal,  _
                    ByVal Num_Albaran As Decimal,  _
                    ByVal Terminal_Albaran As Decimal,  _
                    ByVal Fecha_Albaran As Date,  _
                    ByVal Tipo_Vip As Decimal,  _
                    ByVal Servicio_Domicilio As Boolean,  _
                    ByVal Oferta As Boolean,  _
                    ByVal Total_Con_Rec_Dto_Stock As Decimal,  _
                    ByVal Total_Base_Comb_Con_Rec_Dto_Stock As Decimal,  _
                    ByVal Total_Aux_Comb_Con_Rec_Dto_Stock As Decimal,  _
                    ByVal Descrip_Oferta_Tda As String,  _
                    ByVal Articulo_De_Peso As Boolean,  _
                    ByVal Tara As Decimal,  _
                    ByVal Tara_Predefinida As Boolean,  _
                    ByVal RelacionesPublicas As Decimal,  _
                    ByVal Consumicion As Boolean,  _
                    ByVal Total_Sin_Dto_Linea As Decimal,  _
                    ByVal Numero_Consumicion As Decimal,  _
                    ByVal Producto_Servicio As Decimal,  _
                    ByVal Tipo_Bono As Decimal,  _
                    ByVal Numero_Bono As Decimal,  _
                    ByVal Tipo_Recarga As Decimal,  _
                    ByVal Recarga_HistTerm As Decimal,  _
                    ByVal Recarga_HistNum As Decimal,  _
                    ByVal Total_Real_Linea As Decimal,  _
                    ByVal Total_Base_Comb_Real_Linea As Decimal,  _
                    ByVal Total_Aux_Comb_Real_Linea As Decimal,  _
                    ByVal TyC As Boolean,  _
                    ByVal TyCD1 As Decimal,  _
                    ByVal TyCD2 As Decimal,  _
                    ByVal TyCD3 As Decimal,  _
                    ByVal Rebajas As Boolean,  _
                    ByVal Temporada As String,  _
                    ByVal Temporada_Activa As String,  _
                    ByVal ConSuplementos As Boolean,  _
                    ByVal Balanza_Fichero As Boolean,  _
                    ByVal Num_Transaccion_Balanza As String,  _
                    ByVal GUID_Item() As Byte,  _
                    ByVal GUID_Descuento() As Byte,  _
                    ByVal Motivo_Invitacion As String,  _
                    ByVal Tipo_Opcion_Idioma As Decimal,  _
                    ByVal Vending As Boolean,  _
                    ByVal Jalsavelnda As Boolean,  _
                    ByVal Peso_Aproximado As Boolean,  _
                    ByVal Weblink As Boolean,  _
                    ByVal Codigo_Iva As Decimal) As SubLineasAlbaranRow
            Dim rowSubLineasAlbaranRow As SubLineasAlbaranRow = CType(Me.NewRow,SubLineasAlbaranRow)
            Dim columnValuesArray() As Object = New Object() {CodSerie, CodNumero, Serie, Tipo, Numero, Terminal, Fecha, Linea, PLU, Descripcion, Unidades, Precio, Suplemento, Dto1_Pct, Dto2_Pct, Dto1_Importe, Dto2_Importe, Total_Linea, Total_Con_Rec_Dto, IVA, Base, Importe_IVA, IVA_Incluido, Departamento, Departamento_Principal, Empleado, Turno, Hora, Invitacion, Personal, Linea_Pax_Auto, Regalo, Hora_Feliz, Precio_Manual, Dos_Por_Uno, Entrada, Imprimir_Linea, Listar_Informes, Listada_Slip, Precio_Teorico_Venta, PMC, UPC, Tipo_De_Auxiliar, PLU_Aux_Combinado, Descripcion_Base, Descripcion_Auxiliar, Departamento_Aux_Combinado, Departamento_Principal_Aux_Combinado, Precio_Base_Combinado, Precio_Aux_Combinado, Total_Base_Comb_Con_Rec_Dto, Total_Aux_Comb_Con_Rec_Dto, PMC_Base_Combinado, UPC_Base_Combinado, PMC_Aux_Combinado, UPC_Aux_Combinado, Num_Proporcion, Uds_Proporcion, PLU_Descontar_Proporcion, Tipo_Desglose, Mitad_Base_Comun, Tipo_Venta1, Tipo_Venta2, Tipo_Venta3, Tipo_Agrupacion_General, Nivel_Impresion, Puntos_PLU, Puntos_Por_x_Importe, Puntos_Regalar_x_Puntos, Total_Puntos_Linea, Puntos_Regalo, Puntos_Regalo_Suplemento, Total_Puntos_Regalo, Num_Albaran, Terminal_Albaran, Fecha_Albaran, Tipo_Vip, Servicio_Domicilio, Oferta, Total_Con_Rec_Dto_Stock, Total_Base_Comb_Con_Rec_Dto_Stock, Total_Aux_Comb_Con_Rec_Dto_Stock, Descrip_Oferta_Tda, Articulo_De_Peso, Tara, Tara_Predefinida, RelacionesPublicas, Consumicion, Total_Sin_Dto_Linea, Numero_Consumicion, Producto_Servicio, Tipo_Bono, Numero_Bono, Tipo_Recarga, Recarga_HistTerm, Recarga_HistNum, Total_Real_Linea, Total_Base_Comb_Real_Linea, Total_Aux_Comb_Real_Linea, TyC, TyCD1, TyCD2, TyCD3, Rebajas, Temporada, Temporada_Activa, ConSuplementos, Balanza_Fichero, Num_Transaccion_Balanza, GUID_Item, GUID_Descuento, Motivo_Invitacion, Tipo_Opcion_Idioma, Vending, Jalsavelnda, Peso_Aproximado, Weblink, Codigo_Iva}
            rowSubLineasAlbaranRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSubLineasAlbaranRow)
            Return rowSubLineasAlbaranRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySerieNumeroLinea(ByVal Serie As String, ByVal Numero As Decimal, ByVal Linea As Decimal) As SubLineasAlbaranRow
            Return CType(Me.Rows.Find(New Object() {Serie, Numero, Linea}),SubLineasAlbaranRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SubLineasAlbaranDataTable = CType(MyBase.Clone,SubLineasAlbaranDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SubLineasAlbaranDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodSerie = MyBase.Columns("CodSerie")
            Me.columnCodNumero = MyBase.Columns("CodNumero")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnSuplemento = MyBase.Columns("Suplemento")
            Me.columnDto1_Pct = MyBase.Columns("Dto1_Pct")
            Me.columnDto2_Pct = MyBase.Columns("Dto2_Pct")
            Me.columnDto1_Importe = MyBase.Columns("Dto1_Importe")
            Me.columnDto2_Importe = MyBase.Columns("Dto2_Importe")
            Me.columnTotal_Linea = MyBase.Columns("Total_Linea")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnBase = MyBase.Columns("Base")
            Me.columnImporte_IVA = MyBase.Columns("Importe_IVA")
            Me.columnIVA_Incluido = MyBase.Columns("IVA_Incluido")
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnDepartamento_Principal = MyBase.Columns("Departamento_Principal")
            Me.columnEmpleado = MyBase.Columns("Empleado")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnHora = MyBase.Columns("Hora")
            Me.columnInvitacion = MyBase.Columns("Invitacion")
            Me.columnPersonal = MyBase.Columns("Personal")
            Me.columnLinea_Pax_Auto = MyBase.Columns("Linea_Pax_Auto")
            Me.columnRegalo = MyBase.Columns("Regalo")
            Me.columnHora_Feliz = MyBase.Columns("Hora_Feliz")
            Me.columnPrecio_Manual = MyBase.Columns("Precio_Manual")
            Me.columnDos_Por_Uno = MyBase.Columns("Dos_Por_Uno")
            Me.columnEntrada = MyBase.Columns("Entrada")
            Me.columnImprimir_Linea = MyBase.Columns("Imprimir_Linea")
            Me.columnListar_Informes = MyBase.Columns("Listar_Informes")
            Me.columnListada_Slip = MyBase.Columns("Listada_Slip")
            Me.columnPrecio_Teorico_Venta = MyBase.Columns("Precio_Teorico_Venta")
            Me.columnPMC = MyBase.Columns("PMC")
            Me.columnUPC = MyBase.Columns("UPC")
            Me.columnTipo_De_Auxiliar = MyBase.Columns("Tipo_De_Auxiliar")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnDescripcion_Base = MyBase.Columns("Descripcion_Base")
            Me.columnDescripcion_Auxiliar = MyBase.Columns("Descripcion_Auxiliar")
            Me.columnDepartamento_Aux_Combinado = MyBase.Columns("Departamento_Aux_Combinado")
            Me.columnDepartamento_Principal_Aux_Combinado = MyBase.Columns("Departamento_Principal_Aux_Combinado")
            Me.columnPrecio_Base_Combinado = MyBase.Columns("Precio_Base_Combinado")
            Me.columnPrecio_Aux_Combinado = MyBase.Columns("Precio_Aux_Combinado")
            Me.columnTotal_Base_Comb_Con_Rec_Dto = MyBase.Columns("Total_Base_Comb_Con_Rec_Dto")
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = MyBase.Columns("Total_Aux_Comb_Con_Rec_Dto")
            Me.columnPMC_Base_Combinado = MyBase.Columns("PMC_Base_Combinado")
            Me.columnUPC_Base_Combinado = MyBase.Columns("UPC_Base_Combinado")
            Me.columnPMC_Aux_Combinado = MyBase.Columns("PMC_Aux_Combinado")
            Me.columnUPC_Aux_Combinado = MyBase.Columns("UPC_Aux_Combinado")
            Me.columnNum_Proporcion = MyBase.Columns("Num_Proporcion")
            Me.columnUds_Proporcion = MyBase.Columns("Uds_Proporcion")
            Me.columnPLU_Descontar_Proporcion = MyBase.Columns("PLU_Descontar_Proporcion")
            Me.columnTipo_Desglose = MyBase.Columns("Tipo_Desglose")
            Me.columnMitad_Base_Comun = MyBase.Columns("Mitad_Base_Comun")
            Me.columnTipo_Venta1 = MyBase.Columns("Tipo_Venta1")
            Me.columnTipo_Venta2 = MyBase.Columns("Tipo_Venta2")
            Me.columnTipo_Venta3 = MyBase.Columns("Tipo_Venta3")
            Me.columnTipo_Agrupacion_General = MyBase.Columns("Tipo_Agrupacion_General")
            Me.columnNivel_Impresion = MyBase.Columns("Nivel_Impresion")
            Me.columnPuntos_PLU = MyBase.Columns("Puntos_PLU")
            Me.columnPuntos_Por_x_Importe = MyBase.Columns("Puntos_Por_x_Importe")
            Me.columnPuntos_Regalar_x_Puntos = MyBase.Columns("Puntos_Regalar_x_Puntos")
            Me.columnTotal_Puntos_Linea = MyBase.Columns("Total_Puntos_Linea")
            Me.columnPuntos_Regalo = MyBase.Columns("Puntos_Regalo")
            Me.columnPuntos_Regalo_Suplemento = MyBase.Columns("Puntos_Regalo_Suplemento")
            Me.columnTotal_Puntos_Regalo = MyBase.Columns("Total_Puntos_Regalo")
            Me.columnNum_Albaran = MyBase.Columns("Num_Albaran")
            Me.columnTerminal_Albaran = MyBase.Columns("Terminal_Albaran")
            Me.columnFecha_Albaran = MyBase.Columns("Fecha_Albaran")
            Me.columnTipo_Vip = MyBase.Columns("Tipo_Vip")
            Me.columnServicio_Domicilio = MyBase.Columns("Servicio_Domicilio")
            Me.columnOferta = MyBase.Columns("Oferta")
            Me.columnTotal_Con_Rec_Dto_Stock = MyBase.Columns("Total_Con_Rec_Dto_Stock")
            Me.columnTotal_Base_Comb_Con_Rec_Dto_Stock = MyBase.Columns("Total_Base_Comb_Con_Rec_Dto_Stock")
            Me.columnTotal_Aux_Comb_Con_Rec_Dto_Stock = MyBase.Columns("Total_Aux_Comb_Con_Rec_Dto_Stock")
            Me.columnDescrip_Oferta_Tda = MyBase.Columns("Descrip_Oferta_Tda")
            Me.columnArticulo_De_Peso = MyBase.Columns("Articulo_De_Peso")
            Me.columnTara = MyBase.Columns("Tara")
            Me.columnTara_Predefinida = MyBase.Columns("Tara_Predefinida")
            Me.columnRelacionesPublicas = MyBase.Columns("RelacionesPublicas")
            Me.columnConsumicion = MyBase.Columns("Consumicion")
            Me.columnTotal_Sin_Dto_Linea = MyBase.Columns("Total_Sin_Dto_Linea")
            Me.columnNumero_Consumicion = MyBase.Columns("Numero_Consumicion")
            Me.columnProducto_Servicio = MyBase.Columns("Producto_Servicio")
            Me.columnTipo_Bono = MyBase.Columns("Tipo_Bono")
            Me.columnNumero_Bono = MyBase.Columns("Numero_Bono")
            Me.columnTipo_Recarga = MyBase.Columns("Tipo_Recarga")
            Me.columnRecarga_HistTerm = MyBase.Columns("Recarga_HistTerm")
            Me.columnRecarga_HistNum = MyBase.Columns("Recarga_HistNum")
            Me.columnTotal_Real_Linea = MyBase.Columns("Total_Real_Linea")
            Me.columnTotal_Base_Comb_Real_Linea = MyBase.Columns("Total_Base_Comb_Real_Linea")
            Me.columnTotal_Aux_Comb_Real_Linea = MyBase.Columns("Total_Aux_Comb_Real_Linea")
            Me.columnTyC = MyBase.Columns("TyC")
            Me.columnTyCD1 = MyBase.Columns("TyCD1")
            Me.columnTyCD2 = MyBase.Columns("TyCD2")
            Me.columnTyCD3 = MyBase.Columns("TyCD3")
            Me.columnRebajas = MyBase.Columns("Rebajas")
            Me.columnTemporada = MyBase.Columns("Temporada")
            Me.columnTemporada_Activa = MyBase.Columns("Temporada_Activa")
            Me.columnConSuplementos = MyBase.Columns("ConSuplementos")
            Me.columnBalanza_Fichero = MyBase.Columns("Balanza_Fichero")
            Me.columnNum_Transaccion_Balanza = MyBase.Columns("Num_Transaccion_Balanza")
            Me.columnGUID_Item = MyBase.Columns("GUID_Item")
            Me.columnGUID_Descuento = MyBase.Columns("GUID_Descuento")
            Me.columnMotivo_Invitacion = MyBase.Columns("Motivo_Invitacion")
            Me.columnTipo_Opcion_Idioma = MyBase.Columns("Tipo_Opcion_Idioma")
            Me.columnVending = MyBase.Columns("Vending")
            Me.columnJalsavelnda = MyBase.Columns("Jalsavelnda")
            Me.columnPeso_Aproximado = MyBase.Columns("Peso_Aproximado")
            Me.columnWeblink = MyBase.Columns("Weblink")
            Me.columnCodigo_Iva = MyBase.Columns("Codigo_Iva")
        End Sub
        
    End Class
    
End Class
