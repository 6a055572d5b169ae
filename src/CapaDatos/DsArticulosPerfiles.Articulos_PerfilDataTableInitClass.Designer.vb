Option Strict Off
Option Explicit On

Partial Public Class DsArticulosPerfiles
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Articulos_PerfilDataTable
        Inherits Global.System.Data.TypedTableBase(Of Articulos_PerfilRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnPosicion_Pantalla = New Global.System.Data.DataColumn("Posicion_Pantalla", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion_Pantalla)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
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
            Me.columnCod_Iva_Venta = New Global.System.Data.DataColumn("Cod_Iva_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Iva_Venta)
            Me.columnImpresoras_Aux = New Global.System.Data.DataColumn("Impresoras_Aux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresoras_Aux)
            Me.columnVendible = New Global.System.Data.DataColumn("Vendible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendible)
            Me.columnDescripcion_Libre = New Global.System.Data.DataColumn("Descripcion_Libre", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Libre)
            Me.columnConfimacion_Precio = New Global.System.Data.DataColumn("Confimacion_Precio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfimacion_Precio)
            Me.columnEs_Peso = New Global.System.Data.DataColumn("Es_Peso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Peso)
            Me.columnComisionable = New Global.System.Data.DataColumn("Comisionable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComisionable)
            Me.columnArticulo_Dos_Por_Uno = New Global.System.Data.DataColumn("Articulo_Dos_Por_Uno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_Dos_Por_Uno)
            Me.columnNo_Imprimir_Ticket_Si_Valor_Cero = New Global.System.Data.DataColumn("No_Imprimir_Ticket_Si_Valor_Cero", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo_Imprimir_Ticket_Si_Valor_Cero)
            Me.columnNo_Avisar_Si_Precio_O_Unid_Cero = New Global.System.Data.DataColumn("No_Avisar_Si_Precio_O_Unid_Cero", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo_Avisar_Si_Precio_O_Unid_Cero)
            Me.columnAvisar_Modif_Precio_Peso = New Global.System.Data.DataColumn("Avisar_Modif_Precio_Peso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvisar_Modif_Precio_Peso)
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
            Me.columnComision1 = New Global.System.Data.DataColumn("Comision1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComision1)
            Me.columnComision2 = New Global.System.Data.DataColumn("Comision2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComision2)
            Me.columnComision3 = New Global.System.Data.DataColumn("Comision3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComision3)
            Me.columnComision4 = New Global.System.Data.DataColumn("Comision4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComision4)
            Me.columnComision5 = New Global.System.Data.DataColumn("Comision5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComision5)
            Me.columnDescripcion_Proporcion_1 = New Global.System.Data.DataColumn("Descripcion_Proporcion_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_1)
            Me.columnActivar_Proporcion_2 = New Global.System.Data.DataColumn("Activar_Proporcion_2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Proporcion_2)
            Me.columnActivar_Proporcion_3 = New Global.System.Data.DataColumn("Activar_Proporcion_3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Proporcion_3)
            Me.columnActivar_Proporcion_4 = New Global.System.Data.DataColumn("Activar_Proporcion_4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Proporcion_4)
            Me.columnActivar_Proporcion_5 = New Global.System.Data.DataColumn("Activar_Proporcion_5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Proporcion_5)
            Me.columnActivar_Proporcion_6 = New Global.System.Data.DataColumn("Activar_Proporcion_6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Proporcion_6)
            Me.columnActivar_Proporcion_7 = New Global.System.Data.DataColumn("Activar_Proporcion_7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Proporcion_7)
            Me.columnActivar_Proporcion_8 = New Global.System.Data.DataColumn("Activar_Proporcion_8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Proporcion_8)
            Me.columnActivar_Proporcion_9 = New Global.System.Data.DataColumn("Activar_Proporcion_9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Proporcion_9)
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
            Me.columnCod_Perfil_Comentario = New Global.System.Data.DataColumn("Cod_Perfil_Comentario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Perfil_Comentario)
            Me.columnActivar_Coment_Auto = New Global.System.Data.DataColumn("Activar_Coment_Auto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Coment_Auto)
            Me.columnCombinable = New Global.System.Data.DataColumn("Combinable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCombinable)
            Me.columnDescripcion_Combinado = New Global.System.Data.DataColumn("Descripcion_Combinado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Combinado)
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
            Me.columnActivar_Siempre_Combinado = New Global.System.Data.DataColumn("Activar_Siempre_Combinado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Siempre_Combinado)
            Me.columnObligatoriedad_Combinado = New Global.System.Data.DataColumn("Obligatoriedad_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObligatoriedad_Combinado)
            Me.columnTipo_Asociacion_Combinado = New Global.System.Data.DataColumn("Tipo_Asociacion_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Asociacion_Combinado)
            Me.columnDepto_Asoc_Combinado = New Global.System.Data.DataColumn("Depto_Asoc_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepto_Asoc_Combinado)
            Me.columnMaxipantalla_Asoc_Combinado = New Global.System.Data.DataColumn("Maxipantalla_Asoc_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxipantalla_Asoc_Combinado)
            Me.columnArticulo_Con_Puntos = New Global.System.Data.DataColumn("Articulo_Con_Puntos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_Con_Puntos)
            Me.columnPuntos_Extras = New Global.System.Data.DataColumn("Puntos_Extras", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Extras)
            Me.columnPuntos_Por_Cada_X_Importe = New Global.System.Data.DataColumn("Puntos_Por_Cada_X_Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Por_Cada_X_Importe)
            Me.columnPuntos_Regalar_Y_Puntos = New Global.System.Data.DataColumn("Puntos_Regalar_Y_Puntos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Regalar_Y_Puntos)
            Me.columnArticulo_Regalo = New Global.System.Data.DataColumn("Articulo_Regalo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_Regalo)
            Me.columnPuntos_Necesarios_Art_Regalo = New Global.System.Data.DataColumn("Puntos_Necesarios_Art_Regalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Necesarios_Art_Regalo)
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
            Me.columnArticulo_ConRebajas = New Global.System.Data.DataColumn("Articulo_ConRebajas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_ConRebajas)
            Me.columnAplicar_Precio_PorTyc = New Global.System.Data.DataColumn("Aplicar_Precio_PorTyc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicar_Precio_PorTyc)
            Me.columnArticulo_Visible_EnTpv = New Global.System.Data.DataColumn("Articulo_Visible_EnTpv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_Visible_EnTpv)
            Me.columnCodigoAsocSugerencias = New Global.System.Data.DataColumn("CodigoAsocSugerencias", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAsocSugerencias)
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
            Me.columnPrefijo_Texto_Oferta = New Global.System.Data.DataColumn("Prefijo_Texto_Oferta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrefijo_Texto_Oferta)
            Me.columnDto1 = New Global.System.Data.DataColumn("Dto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1)
            Me.columnDto2 = New Global.System.Data.DataColumn("Dto2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto2)
            Me.columnDto3 = New Global.System.Data.DataColumn("Dto3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto3)
            Me.columnDto4 = New Global.System.Data.DataColumn("Dto4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto4)
            Me.columnAplicarDtosDelArticuloEn_Proporciones = New Global.System.Data.DataColumn("AplicarDtosDelArticuloEn_Proporciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicarDtosDelArticuloEn_Proporciones)
            Me.columnAplicarDtosDelArticuloEn_Combinados = New Global.System.Data.DataColumn("AplicarDtosDelArticuloEn_Combinados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicarDtosDelArticuloEn_Combinados)
            Me.columnDto5 = New Global.System.Data.DataColumn("Dto5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto5)
            Me.columnOferta2_Dep_Regalo = New Global.System.Data.DataColumn("Oferta2_Dep_Regalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta2_Dep_Regalo)
            Me.columnNO_VenderComoInvitacion = New Global.System.Data.DataColumn("NO_VenderComoInvitacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_VenderComoInvitacion)
            Me.columnOferta2_TipoPrecio_Primeras = New Global.System.Data.DataColumn("Oferta2_TipoPrecio_Primeras", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta2_TipoPrecio_Primeras)
            Me.columnProducto_Servicio = New Global.System.Data.DataColumn("Producto_Servicio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto_Servicio)
            Me.columnRegimenIvaForzado = New Global.System.Data.DataColumn("RegimenIvaForzado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimenIvaForzado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil, Me.columnLinea}, true))
            Me.columnPerfil.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnCod_Articulo.AllowDBNull = false
            Me.columnPosicion_Pantalla.AllowDBNull = false
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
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
            Me.columnCod_Iva_Venta.AllowDBNull = false
            Me.columnImpresoras_Aux.AllowDBNull = false
            Me.columnImpresoras_Aux.MaxLength = 50
            Me.columnVendible.AllowDBNull = false
            Me.columnDescripcion_Libre.AllowDBNull = false
            Me.columnConfimacion_Precio.AllowDBNull = false
            Me.columnEs_Peso.AllowDBNull = false
            Me.columnComisionable.AllowDBNull = false
            Me.columnArticulo_Dos_Por_Uno.AllowDBNull = false
            Me.columnNo_Imprimir_Ticket_Si_Valor_Cero.AllowDBNull = false
            Me.columnNo_Avisar_Si_Precio_O_Unid_Cero.AllowDBNull = false
            Me.columnAvisar_Modif_Precio_Peso.AllowDBNull = false
            Me.columnPVP1.AllowDBNull = false
            Me.columnPVP2.AllowDBNull = false
            Me.columnPVP3.AllowDBNull = false
            Me.columnPVP4.AllowDBNull = false
            Me.columnPVP5.AllowDBNull = false
            Me.columnComision1.AllowDBNull = false
            Me.columnComision2.AllowDBNull = false
            Me.columnComision3.AllowDBNull = false
            Me.columnComision4.AllowDBNull = false
            Me.columnComision5.AllowDBNull = false
            Me.columnDescripcion_Proporcion_1.AllowDBNull = false
            Me.columnDescripcion_Proporcion_1.MaxLength = 40
            Me.columnActivar_Proporcion_2.AllowDBNull = false
            Me.columnActivar_Proporcion_3.AllowDBNull = false
            Me.columnActivar_Proporcion_4.AllowDBNull = false
            Me.columnActivar_Proporcion_5.AllowDBNull = false
            Me.columnActivar_Proporcion_6.AllowDBNull = false
            Me.columnActivar_Proporcion_7.AllowDBNull = false
            Me.columnActivar_Proporcion_8.AllowDBNull = false
            Me.columnActivar_Proporcion_9.AllowDBNull = false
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
            Me.columnCod_Perfil_Comentario.AllowDBNull = false
            Me.columnActivar_Coment_Auto.AllowDBNull = false
            Me.columnCombinable.AllowDBNull = false
            Me.columnDescripcion_Combinado.AllowDBNull = false
            Me.columnDescripcion_Combinado.MaxLength = 15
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
            Me.columnActivar_Siempre_Combinado.AllowDBNull = false
            Me.columnObligatoriedad_Combinado.AllowDBNull = false
            Me.columnTipo_Asociacion_Combinado.AllowDBNull = false
            Me.columnDepto_Asoc_Combinado.AllowDBNull = false
            Me.columnMaxipantalla_Asoc_Combinado.AllowDBNull = false
            Me.columnArticulo_Con_Puntos.AllowDBNull = false
            Me.columnPuntos_Extras.AllowDBNull = false
            Me.columnPuntos_Por_Cada_X_Importe.AllowDBNull = false
            Me.columnPuntos_Regalar_Y_Puntos.AllowDBNull = false
            Me.columnArticulo_Regalo.AllowDBNull = false
            Me.columnPuntos_Necesarios_Art_Regalo.AllowDBNull = false
            Me.columnPrecio_Modificable.AllowDBNull = false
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
            Me.columnArticuloModificado.AllowDBNull = false
            Me.columnPrecio_Rebajas_1.AllowDBNull = false
            Me.columnPrecio_Rebajas_2.AllowDBNull = false
            Me.columnPrecio_Rebajas_3.AllowDBNull = false
            Me.columnDto_Rebajas_1.AllowDBNull = false
            Me.columnDto_Rebajas_2.AllowDBNull = false
            Me.columnDto_Rebajas_3.AllowDBNull = false
            Me.columnArticulo_ConRebajas.AllowDBNull = false
            Me.columnAplicar_Precio_PorTyc.AllowDBNull = false
            Me.columnArticulo_Visible_EnTpv.AllowDBNull = false
            Me.columnCodigoAsocSugerencias.AllowDBNull = false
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
            Me.columnPrefijo_Texto_Oferta.AllowDBNull = false
            Me.columnPrefijo_Texto_Oferta.MaxLength = 5
            Me.columnDto1.AllowDBNull = false
            Me.columnDto2.AllowDBNull = false
            Me.columnDto3.AllowDBNull = false
            Me.columnDto4.AllowDBNull = false
            Me.columnAplicarDtosDelArticuloEn_Proporciones.AllowDBNull = false
            Me.columnAplicarDtosDelArticuloEn_Combinados.AllowDBNull = false
            Me.columnDto5.AllowDBNull = false
            Me.columnOferta2_Dep_Regalo.AllowDBNull = false
            Me.columnNO_VenderComoInvitacion.AllowDBNull = false
            Me.columnOferta2_TipoPrecio_Primeras.AllowDBNull = false
            Me.columnProducto_Servicio.AllowDBNull = false
            Me.columnRegimenIvaForzado.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
