Option Strict Off
Option Explicit On

Partial Public Class DsParametrosTpv
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tpv_ArticulosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tpv_ArticulosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPMC = New Global.System.Data.DataColumn("PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC)
            Me.columnUPC = New Global.System.Data.DataColumn("UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC)
            Me.columnCod_Depto_Venta = New Global.System.Data.DataColumn("Cod_Depto_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Depto_Venta)
            Me.columnNivel_Impresion = New Global.System.Data.DataColumn("Nivel_Impresion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel_Impresion)
            Me.columnTipo_Agrupacion_General = New Global.System.Data.DataColumn("Tipo_Agrupacion_General", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Agrupacion_General)
            Me.columnDescripcion_Abreviada = New Global.System.Data.DataColumn("Descripcion_Abreviada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Abreviada)
            Me.columnDescripcion_Ticket = New Global.System.Data.DataColumn("Descripcion_Ticket", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Ticket)
            Me.columnDescripcion_Display = New Global.System.Data.DataColumn("Descripcion_Display", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Display)
            Me.columnDescripcion_Cocina = New Global.System.Data.DataColumn("Descripcion_Cocina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Cocina)
            Me.columnCodigo_IVA_Venta = New Global.System.Data.DataColumn("Codigo_IVA_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_IVA_Venta)
            Me.columnIva = New Global.System.Data.DataColumn("Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva)
            Me.columnImpresora_Aux = New Global.System.Data.DataColumn("Impresora_Aux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora_Aux)
            Me.columnEs_Vendible = New Global.System.Data.DataColumn("Es_Vendible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Vendible)
            Me.columnEs_Descripcion_Libre = New Global.System.Data.DataColumn("Es_Descripcion_Libre", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Descripcion_Libre)
            Me.columnEs_Confirmacion_Precio = New Global.System.Data.DataColumn("Es_Confirmacion_Precio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Confirmacion_Precio)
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
            Me.columnCodigoAsocMenu = New Global.System.Data.DataColumn("CodigoAsocMenu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAsocMenu)
            Me.columnCodigoAsocFastFood = New Global.System.Data.DataColumn("CodigoAsocFastFood", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAsocFastFood)
            Me.columnzPrecio_Base1_Fastfood = New Global.System.Data.DataColumn("zPrecio_Base1_Fastfood", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzPrecio_Base1_Fastfood)
            Me.columnzPrecio_Base2_Fastfood = New Global.System.Data.DataColumn("zPrecio_Base2_Fastfood", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzPrecio_Base2_Fastfood)
            Me.columnzPrecio_Base3_Fastfood = New Global.System.Data.DataColumn("zPrecio_Base3_Fastfood", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzPrecio_Base3_Fastfood)
            Me.columnzPrecio_Base4_Fastfood = New Global.System.Data.DataColumn("zPrecio_Base4_Fastfood", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzPrecio_Base4_Fastfood)
            Me.columnzPrecio_Base5_Fastfood = New Global.System.Data.DataColumn("zPrecio_Base5_Fastfood", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzPrecio_Base5_Fastfood)
            Me.columnzRedondear_Precio_Fastfood = New Global.System.Data.DataColumn("zRedondear_Precio_Fastfood", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzRedondear_Precio_Fastfood)
            Me.columnDescripcion_Combinado = New Global.System.Data.DataColumn("Descripcion_Combinado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Combinado)
            Me.columnActivarComentAuto = New Global.System.Data.DataColumn("ActivarComentAuto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivarComentAuto)
            Me.columnPrecio_Modificable = New Global.System.Data.DataColumn("Precio_Modificable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Modificable)
            Me.columnEs_Peso = New Global.System.Data.DataColumn("Es_Peso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Peso)
            Me.columnEs_Articulo_Dos_Por_Uno = New Global.System.Data.DataColumn("Es_Articulo_Dos_Por_Uno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Articulo_Dos_Por_Uno)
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
            Me.columnApto_Menores = New Global.System.Data.DataColumn("Apto_Menores", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApto_Menores)
            Me.columnEntrada = New Global.System.Data.DataColumn("Entrada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrada)
            Me.columnNumero_Consumiciones_Entrada = New Global.System.Data.DataColumn("Numero_Consumiciones_Entrada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Consumiciones_Entrada)
            Me.columnTipo_Precio_Consumicion = New Global.System.Data.DataColumn("Tipo_Precio_Consumicion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio_Consumicion)
            Me.columnEntrada_Adulto_Menor = New Global.System.Data.DataColumn("Entrada_Adulto_Menor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrada_Adulto_Menor)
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
            Me.columnComentario_Entrada1 = New Global.System.Data.DataColumn("Comentario_Entrada1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_Entrada1)
            Me.columnComentario_Entrada2 = New Global.System.Data.DataColumn("Comentario_Entrada2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_Entrada2)
            Me.columnComentario_Entrada3 = New Global.System.Data.DataColumn("Comentario_Entrada3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_Entrada3)
            Me.columnEs_Guardarropa = New Global.System.Data.DataColumn("Es_Guardarropa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Guardarropa)
            Me.columnNumero_Prendas = New Global.System.Data.DataColumn("Numero_Prendas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Prendas)
            Me.columnCodigo_Guardarropa = New Global.System.Data.DataColumn("Codigo_Guardarropa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Guardarropa)
            Me.columnNum_Impresiones_Guardarropa = New Global.System.Data.DataColumn("Num_Impresiones_Guardarropa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Impresiones_Guardarropa)
            Me.columnCodigoAsocBono = New Global.System.Data.DataColumn("CodigoAsocBono", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAsocBono)
            Me.columnCodigoAsocTratamiento = New Global.System.Data.DataColumn("CodigoAsocTratamiento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAsocTratamiento)
            Me.columnProducto_Servicio = New Global.System.Data.DataColumn("Producto_Servicio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto_Servicio)
            Me.columnArticulo_Con_Num_Serie = New Global.System.Data.DataColumn("Articulo_Con_Num_Serie", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_Con_Num_Serie)
            Me.columnTyC = New Global.System.Data.DataColumn("TyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyC)
            Me.columnAplicar_Precio_PorTyc = New Global.System.Data.DataColumn("Aplicar_Precio_PorTyc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicar_Precio_PorTyc)
            Me.columnConRebajas = New Global.System.Data.DataColumn("ConRebajas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConRebajas)
            Me.columnPrecio_Rebajas_1 = New Global.System.Data.DataColumn("Precio_Rebajas_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajas_1)
            Me.columnDto_Rebajas_1 = New Global.System.Data.DataColumn("Dto_Rebajas_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Rebajas_1)
            Me.columnPrecio_Rebajas_2 = New Global.System.Data.DataColumn("Precio_Rebajas_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajas_2)
            Me.columnDto_Rebajas_2 = New Global.System.Data.DataColumn("Dto_Rebajas_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Rebajas_2)
            Me.columnPrecio_Rebajas_3 = New Global.System.Data.DataColumn("Precio_Rebajas_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajas_3)
            Me.columnDto_Rebajas_3 = New Global.System.Data.DataColumn("Dto_Rebajas_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Rebajas_3)
            Me.columnTemporada = New Global.System.Data.DataColumn("Temporada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporada)
            Me.columnTipo_Escandallo = New Global.System.Data.DataColumn("Tipo_Escandallo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Escandallo)
            Me.columnUds_Escandalladas = New Global.System.Data.DataColumn("Uds_Escandalladas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Escandalladas)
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
            Me.columnEs_Inventariable = New Global.System.Data.DataColumn("Es_Inventariable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Inventariable)
            Me.columnTamanyo_PLUs = New Global.System.Data.DataColumn("Tamanyo_PLUs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamanyo_PLUs)
            Me.columnArticulo_Trazabilidad = New Global.System.Data.DataColumn("Articulo_Trazabilidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_Trazabilidad)
            Me.columnTrazabilidad_en_TPV = New Global.System.Data.DataColumn("Trazabilidad_en_TPV", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrazabilidad_en_TPV)
            Me.columnCodigoAsocPack = New Global.System.Data.DataColumn("CodigoAsocPack", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAsocPack)
            Me.columnPack_PrecioFijo_SumarPrecio = New Global.System.Data.DataColumn("Pack_PrecioFijo_SumarPrecio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPack_PrecioFijo_SumarPrecio)
            Me.columnCodigoAsocPerfilSuplementos = New Global.System.Data.DataColumn("CodigoAsocPerfilSuplementos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAsocPerfilSuplementos)
            Me.columnPrefijo_Texto_Oferta = New Global.System.Data.DataColumn("Prefijo_Texto_Oferta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrefijo_Texto_Oferta)
            Me.columnColor_Fondo = New Global.System.Data.DataColumn("Color_Fondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo)
            Me.columnColor_Letra = New Global.System.Data.DataColumn("Color_Letra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra)
            Me.columnRuta_Grafico = New Global.System.Data.DataColumn("Ruta_Grafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico)
            Me.columnDescripcion_Graf_Lin_1 = New Global.System.Data.DataColumn("Descripcion_Graf_Lin_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Graf_Lin_1)
            Me.columnDescripcion_Graf_Lin_2 = New Global.System.Data.DataColumn("Descripcion_Graf_Lin_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Graf_Lin_2)
            Me.columnDescripcion_Graf_Lin_3 = New Global.System.Data.DataColumn("Descripcion_Graf_Lin_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Graf_Lin_3)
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
            Me.columnAplicarDtosDelArticuloEn_Fastfood = New Global.System.Data.DataColumn("AplicarDtosDelArticuloEn_Fastfood", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicarDtosDelArticuloEn_Fastfood)
            Me.columnAplicarDtosDelArticuloEn_Tratamientos = New Global.System.Data.DataColumn("AplicarDtosDelArticuloEn_Tratamientos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicarDtosDelArticuloEn_Tratamientos)
            Me.columnOferta2_Dep_Regalo = New Global.System.Data.DataColumn("Oferta2_Dep_Regalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta2_Dep_Regalo)
            Me.columnNO_VenderComoInvitacion = New Global.System.Data.DataColumn("NO_VenderComoInvitacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_VenderComoInvitacion)
            Me.columnAplicarDtosDelArticuloEn_Fastfood1 = New Global.System.Data.DataColumn("AplicarDtosDelArticuloEn_Fastfood1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicarDtosDelArticuloEn_Fastfood1)
            Me.columnAplicarDtosDelArticuloEn_Tratamientos1 = New Global.System.Data.DataColumn("AplicarDtosDelArticuloEn_Tratamientos1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicarDtosDelArticuloEn_Tratamientos1)
            Me.columnOferta2_TipoPrecio_Primeras = New Global.System.Data.DataColumn("Oferta2_TipoPrecio_Primeras", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta2_TipoPrecio_Primeras)
            Me.columnRegimenIvaForzado = New Global.System.Data.DataColumn("RegimenIvaForzado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimenIvaForzado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnPMC.AllowDBNull = false
            Me.columnUPC.AllowDBNull = false
            Me.columnCod_Depto_Venta.AllowDBNull = false
            Me.columnNivel_Impresion.AllowDBNull = false
            Me.columnTipo_Agrupacion_General.AllowDBNull = false
            Me.columnDescripcion_Abreviada.AllowDBNull = false
            Me.columnDescripcion_Abreviada.MaxLength = 10
            Me.columnDescripcion_Ticket.AllowDBNull = false
            Me.columnDescripcion_Ticket.MaxLength = 40
            Me.columnDescripcion_Display.AllowDBNull = false
            Me.columnDescripcion_Display.MaxLength = 40
            Me.columnDescripcion_Cocina.AllowDBNull = false
            Me.columnDescripcion_Cocina.MaxLength = 40
            Me.columnCodigo_IVA_Venta.AllowDBNull = false
            Me.columnIva.AllowDBNull = false
            Me.columnImpresora_Aux.AllowDBNull = false
            Me.columnEs_Vendible.AllowDBNull = false
            Me.columnEs_Descripcion_Libre.AllowDBNull = false
            Me.columnEs_Confirmacion_Precio.AllowDBNull = false
            Me.columnEs_No_Imprimir_Ticket_Si_Cero.AllowDBNull = false
            Me.columnEs_No_Avisar_Si_Precio_O_Uds_Cero.AllowDBNull = false
            Me.columnEs_Avisar_Modific_Precio_Peso.AllowDBNull = false
            Me.columnPVP1.AllowDBNull = false
            Me.columnPVP2.AllowDBNull = false
            Me.columnPVP3.AllowDBNull = false
            Me.columnPVP4.AllowDBNull = false
            Me.columnPVP5.AllowDBNull = false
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
            Me.columnCodigoAsocMenu.AllowDBNull = false
            Me.columnCodigoAsocFastFood.AllowDBNull = false
            Me.columnzPrecio_Base1_Fastfood.ReadOnly = true
            Me.columnzPrecio_Base2_Fastfood.ReadOnly = true
            Me.columnzPrecio_Base3_Fastfood.ReadOnly = true
            Me.columnzPrecio_Base4_Fastfood.ReadOnly = true
            Me.columnzPrecio_Base5_Fastfood.ReadOnly = true
            Me.columnzRedondear_Precio_Fastfood.ReadOnly = true
            Me.columnDescripcion_Combinado.AllowDBNull = false
            Me.columnDescripcion_Combinado.MaxLength = 15
            Me.columnActivarComentAuto.AllowDBNull = false
            Me.columnPrecio_Modificable.AllowDBNull = false
            Me.columnEs_Peso.AllowDBNull = false
            Me.columnEs_Articulo_Dos_Por_Uno.AllowDBNull = false
            Me.columnSDO_Por_Cada_Unidad.AllowDBNull = false
            Me.columnSDO_Aplicar_x_Unidades.AllowDBNull = false
            Me.columnSDO_Tipo_Aplicar.AllowDBNull = false
            Me.columnSDO_Plu_Aplicar.AllowDBNull = false
            Me.columnSDO_Depar_Aplicar.AllowDBNull = false
            Me.columnSDO_Tipo_Precio_Aplicar.AllowDBNull = false
            Me.columnSDO_Desc_Texto_Oferta.AllowDBNull = false
            Me.columnSDO_Desc_Texto_Oferta.MaxLength = 50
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
            Me.columnApto_Menores.AllowDBNull = false
            Me.columnEntrada.AllowDBNull = false
            Me.columnNumero_Consumiciones_Entrada.AllowDBNull = false
            Me.columnTipo_Precio_Consumicion.AllowDBNull = false
            Me.columnEntrada_Adulto_Menor.AllowDBNull = false
            Me.columnPedir_Relaciones_Publicas.AllowDBNull = false
            Me.columnOpcion_Impresion_Entradas.AllowDBNull = false
            Me.columnDisenyo_Entradas.AllowDBNull = false
            Me.columnDisenyo_Entradas.MaxLength = 20
            Me.columnOpcion_Impresion_Consumiciones.AllowDBNull = false
            Me.columnDisenyo_Consumiciones.AllowDBNull = false
            Me.columnDisenyo_Consumiciones.MaxLength = 20
            Me.columnComentario_Entrada1.AllowDBNull = false
            Me.columnComentario_Entrada1.MaxLength = 25
            Me.columnComentario_Entrada2.AllowDBNull = false
            Me.columnComentario_Entrada2.MaxLength = 25
            Me.columnComentario_Entrada3.AllowDBNull = false
            Me.columnComentario_Entrada3.MaxLength = 25
            Me.columnEs_Guardarropa.AllowDBNull = false
            Me.columnNumero_Prendas.AllowDBNull = false
            Me.columnCodigo_Guardarropa.AllowDBNull = false
            Me.columnNum_Impresiones_Guardarropa.AllowDBNull = false
            Me.columnCodigoAsocBono.AllowDBNull = false
            Me.columnCodigoAsocTratamiento.AllowDBNull = false
            Me.columnProducto_Servicio.AllowDBNull = false
            Me.columnArticulo_Con_Num_Serie.AllowDBNull = false
            Me.columnTyC.AllowDBNull = false
            Me.columnAplicar_Precio_PorTyc.AllowDBNull = false
            Me.columnConRebajas.AllowDBNull = false
            Me.columnPrecio_Rebajas_1.AllowDBNull = false
            Me.columnDto_Rebajas_1.AllowDBNull = false
            Me.columnPrecio_Rebajas_2.AllowDBNull = false
            Me.columnDto_Rebajas_2.AllowDBNull = false
            Me.columnPrecio_Rebajas_3.AllowDBNull = false
            Me.columnDto_Rebajas_3.AllowDBNull = false
            Me.columnTemporada.AllowDBNull = false
            Me.columnTemporada.MaxLength = 10
            Me.columnTipo_Escandallo.AllowDBNull = false
            Me.columnUds_Escandalladas.AllowDBNull = false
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
            Me.columnEs_Inventariable.AllowDBNull = false
            Me.columnTamanyo_PLUs.AllowDBNull = false
            Me.columnArticulo_Trazabilidad.AllowDBNull = false
            Me.columnTrazabilidad_en_TPV.AllowDBNull = false
            Me.columnCodigoAsocPack.AllowDBNull = false
            Me.columnCodigoAsocPerfilSuplementos.AllowDBNull = false
            Me.columnPrefijo_Texto_Oferta.AllowDBNull = false
            Me.columnPrefijo_Texto_Oferta.MaxLength = 5
            Me.columnColor_Fondo.AllowDBNull = false
            Me.columnColor_Letra.AllowDBNull = false
            Me.columnRuta_Grafico.AllowDBNull = false
            Me.columnRuta_Grafico.MaxLength = 100
            Me.columnDescripcion_Graf_Lin_1.AllowDBNull = false
            Me.columnDescripcion_Graf_Lin_1.MaxLength = 7
            Me.columnDescripcion_Graf_Lin_2.AllowDBNull = false
            Me.columnDescripcion_Graf_Lin_2.MaxLength = 7
            Me.columnDescripcion_Graf_Lin_3.AllowDBNull = false
            Me.columnDescripcion_Graf_Lin_3.MaxLength = 7
            Me.columnDto1.AllowDBNull = false
            Me.columnDto2.AllowDBNull = false
            Me.columnDto3.AllowDBNull = false
            Me.columnDto4.AllowDBNull = false
            Me.columnDto5.AllowDBNull = false
            Me.columnAplicarDtosDelArticuloEn_Proporciones.AllowDBNull = false
            Me.columnAplicarDtosDelArticuloEn_Combinados.AllowDBNull = false
            Me.columnAplicarDtosDelArticuloEn_Tyc.AllowDBNull = false
            Me.columnAplicarDtosDelArticuloEn_Fastfood.AllowDBNull = false
            Me.columnAplicarDtosDelArticuloEn_Tratamientos.AllowDBNull = false
            Me.columnOferta2_Dep_Regalo.AllowDBNull = false
            Me.columnNO_VenderComoInvitacion.AllowDBNull = false
            Me.columnAplicarDtosDelArticuloEn_Fastfood1.ReadOnly = true
            Me.columnAplicarDtosDelArticuloEn_Fastfood1.Caption = "AplicarDtosDelArticuloEn_Fastfood"
            Me.columnAplicarDtosDelArticuloEn_Tratamientos1.ReadOnly = true
            Me.columnAplicarDtosDelArticuloEn_Tratamientos1.Caption = "AplicarDtosDelArticuloEn_Tratamientos"
            Me.columnOferta2_TipoPrecio_Primeras.AllowDBNull = false
            Me.columnRegimenIvaForzado.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
