Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsEtiquetasOferta"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsEtiquetasOferta
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EtiquetasOfertaDataTable
        Inherits Global.System.Data.TypedTableBase(Of EtiquetasOfertaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNumEti = New Global.System.Data.DataColumn("NumEti", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumEti)
            Me.columnCodPLU = New Global.System.Data.DataColumn("CodPLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCadenaEti = New Global.System.Data.DataColumn("CadenaEti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti)
            Me.columnCadenaEti2 = New Global.System.Data.DataColumn("CadenaEti2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti2)
            Me.columnCadenaEti3 = New Global.System.Data.DataColumn("CadenaEti3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti3)
            Me.columnPrecio1 = New Global.System.Data.DataColumn("Precio1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio1)
            Me.columnPrecio2 = New Global.System.Data.DataColumn("Precio2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio2)
            Me.columnPrecio3 = New Global.System.Data.DataColumn("Precio3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio3)
            Me.columnPrecio4 = New Global.System.Data.DataColumn("Precio4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio4)
            Me.columnPrecio5 = New Global.System.Data.DataColumn("Precio5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio5)
            Me.columnTipoEnvase = New Global.System.Data.DataColumn("TipoEnvase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoEnvase)
            Me.columnPropUdSup = New Global.System.Data.DataColumn("PropUdSup", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropUdSup)
            Me.columnPrecioUdSup = New Global.System.Data.DataColumn("PrecioUdSup", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioUdSup)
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
            Me.columnOferta2_Descrip_Regalo = New Global.System.Data.DataColumn("Oferta2_Descrip_Regalo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta2_Descrip_Regalo)
            Me.columnOferta2_Plu_Regalo = New Global.System.Data.DataColumn("Oferta2_Plu_Regalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta2_Plu_Regalo)
            Me.columnOferta2_Plu_Regalo_Descripcion = New Global.System.Data.DataColumn("Oferta2_Plu_Regalo_Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta2_Plu_Regalo_Descripcion)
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
            Me.columnFecha_Inicial_Oferta = New Global.System.Data.DataColumn("Fecha_Inicial_Oferta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Inicial_Oferta)
            Me.columnFecha_Final_Oferta = New Global.System.Data.DataColumn("Fecha_Final_Oferta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Final_Oferta)
            Me.columnOferta1_PVP1ConDto = New Global.System.Data.DataColumn("Oferta1_PVP1ConDto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta1_PVP1ConDto)
            Me.columnOferta1_PVP2ConDto = New Global.System.Data.DataColumn("Oferta1_PVP2ConDto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta1_PVP2ConDto)
            Me.columnOferta1_PVP3ConDto = New Global.System.Data.DataColumn("Oferta1_PVP3ConDto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta1_PVP3ConDto)
            Me.columnOferta1_PVP4ConDto = New Global.System.Data.DataColumn("Oferta1_PVP4ConDto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta1_PVP4ConDto)
            Me.columnOferta1_PVP5ConDto = New Global.System.Data.DataColumn("Oferta1_PVP5ConDto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOferta1_PVP5ConDto)
            Me.columnCod_Depto_Venta = New Global.System.Data.DataColumn("Cod_Depto_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Depto_Venta)
            Me.columnCodigo_Alternativo = New Global.System.Data.DataColumn("Codigo_Alternativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Alternativo)
            Me.columnCadenaEti4 = New Global.System.Data.DataColumn("CadenaEti4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti4)
            Me.columnCadenaEti5 = New Global.System.Data.DataColumn("CadenaEti5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti5)
            Me.columnCadenaEti6 = New Global.System.Data.DataColumn("CadenaEti6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti6)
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
            Me.columnNumEti.AllowDBNull = false
            Me.columnNumEti.DefaultValue = CType(1,Decimal)
            Me.columnCodPLU.AllowDBNull = false
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnCadenaEti.AllowDBNull = false
            Me.columnCadenaEti.MaxLength = 30
            Me.columnCadenaEti2.AllowDBNull = false
            Me.columnCadenaEti2.MaxLength = 30
            Me.columnCadenaEti3.AllowDBNull = false
            Me.columnCadenaEti3.MaxLength = 30
            Me.columnPrecio1.AllowDBNull = false
            Me.columnPrecio2.AllowDBNull = false
            Me.columnPrecio3.AllowDBNull = false
            Me.columnPrecio4.AllowDBNull = false
            Me.columnPrecio5.AllowDBNull = false
            Me.columnTipoEnvase.AllowDBNull = false
            Me.columnTipoEnvase.MaxLength = 40
            Me.columnPropUdSup.AllowDBNull = false
            Me.columnPrecioUdSup.AllowDBNull = false
            Me.columnTipo_Oferta_Activa.AllowDBNull = false
            Me.columnOferta1_Precio.AllowDBNull = false
            Me.columnOferta1_Dto.AllowDBNull = false
            Me.columnOferta2_Cada_x_Uds.AllowDBNull = false
            Me.columnOferta2_x_Uds_Regalo.AllowDBNull = false
            Me.columnOferta2_Descrip_Regalo.AllowDBNull = false
            Me.columnOferta2_Descrip_Regalo.MaxLength = 8
            Me.columnOferta2_Plu_Regalo.AllowDBNull = false
            Me.columnOferta2_Plu_Regalo_Descripcion.MaxLength = 40
            Me.columnOferta3_Primeras_x_Uds.AllowDBNull = false
            Me.columnOferta3_TipoPrecio_Primeras.AllowDBNull = false
            Me.columnOferta3_Precio_Primeras.AllowDBNull = false
            Me.columnOferta3_Siguientes_x_Uds.AllowDBNull = false
            Me.columnOferta3_Precio_Siguientes.AllowDBNull = false
            Me.columnOferta4_Cada_x_Uds.AllowDBNull = false
            Me.columnOferta4_Precio.AllowDBNull = false
            Me.columnFecha_Inicial_Oferta.AllowDBNull = false
            Me.columnFecha_Final_Oferta.AllowDBNull = false
            Me.columnOferta1_PVP1ConDto.ReadOnly = true
            Me.columnOferta1_PVP2ConDto.ReadOnly = true
            Me.columnOferta1_PVP3ConDto.ReadOnly = true
            Me.columnOferta1_PVP4ConDto.ReadOnly = true
            Me.columnOferta1_PVP5ConDto.ReadOnly = true
            Me.columnCod_Depto_Venta.AllowDBNull = false
            Me.columnCodigo_Alternativo.MaxLength = 20
            Me.columnCadenaEti4.AllowDBNull = false
            Me.columnCadenaEti4.MaxLength = 30
            Me.columnCadenaEti5.AllowDBNull = false
            Me.columnCadenaEti5.MaxLength = 30
            Me.columnCadenaEti6.AllowDBNull = false
            Me.columnCadenaEti6.MaxLength = 30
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
            Me.columnDto1.AllowDBNull = false
            Me.columnDto2.AllowDBNull = false
            Me.columnDto3.AllowDBNull = false
            Me.columnDto4.AllowDBNull = false
            Me.columnDto5.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
