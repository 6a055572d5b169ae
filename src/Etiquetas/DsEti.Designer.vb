Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsEti"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsEti
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EtiquetasCamposArticulosTYCDataTable
        Inherits Global.System.Data.TypedTableBase(Of EtiquetasCamposArticulosTYCRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNumEti = New Global.System.Data.DataColumn("NumEti", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumEti)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnPosD1 = New Global.System.Data.DataColumn("PosD1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosD1)
            Me.columnPosD2 = New Global.System.Data.DataColumn("PosD2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosD2)
            Me.columnPosD3 = New Global.System.Data.DataColumn("PosD3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosD3)
            Me.columnDescripcionD1 = New Global.System.Data.DataColumn("DescripcionD1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionD1)
            Me.columnDescripcionD2 = New Global.System.Data.DataColumn("DescripcionD2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionD2)
            Me.columnDescripcionD3 = New Global.System.Data.DataColumn("DescripcionD3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionD3)
            Me.columnDescripcion_Articulo = New Global.System.Data.DataColumn("Descripcion_Articulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Articulo)
            Me.columnNombre_DefinicionTyC_1 = New Global.System.Data.DataColumn("Nombre_DefinicionTyC_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_DefinicionTyC_1)
            Me.columnNombre_DefinicionTyC_2 = New Global.System.Data.DataColumn("Nombre_DefinicionTyC_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_DefinicionTyC_2)
            Me.columnNombre_DefinicionTyC_3 = New Global.System.Data.DataColumn("Nombre_DefinicionTyC_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_DefinicionTyC_3)
            Me.columnActivar_DefinicionTyC_1 = New Global.System.Data.DataColumn("Activar_DefinicionTyC_1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_DefinicionTyC_1)
            Me.columnActivar_DefinicionTyC_2 = New Global.System.Data.DataColumn("Activar_DefinicionTyC_2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_DefinicionTyC_2)
            Me.columnActivar_DefinicionTyC_3 = New Global.System.Data.DataColumn("Activar_DefinicionTyC_3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_DefinicionTyC_3)
            Me.columnAplicar_Precio_PorTyc = New Global.System.Data.DataColumn("Aplicar_Precio_PorTyc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicar_Precio_PorTyc)
            Me.columnPVP1_Articulo = New Global.System.Data.DataColumn("PVP1_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Articulo)
            Me.columnPVP2_Articulo = New Global.System.Data.DataColumn("PVP2_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Articulo)
            Me.columnPVP3_Articulo = New Global.System.Data.DataColumn("PVP3_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Articulo)
            Me.columnPVP4_Articulo = New Global.System.Data.DataColumn("PVP4_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Articulo)
            Me.columnPVP5_Articulo = New Global.System.Data.DataColumn("PVP5_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Articulo)
            Me.columnDto_Rebajas_1_Articulo = New Global.System.Data.DataColumn("Dto_Rebajas_1_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Rebajas_1_Articulo)
            Me.columnDto_Rebajas_2_Articulo = New Global.System.Data.DataColumn("Dto_Rebajas_2_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Rebajas_2_Articulo)
            Me.columnDto_Rebajas_3_Articulo = New Global.System.Data.DataColumn("Dto_Rebajas_3_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Rebajas_3_Articulo)
            Me.columnPrecio_Rebajas_1_Articulo = New Global.System.Data.DataColumn("Precio_Rebajas_1_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajas_1_Articulo)
            Me.columnPrecio_Rebajas_2_Articulo = New Global.System.Data.DataColumn("Precio_Rebajas_2_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajas_2_Articulo)
            Me.columnPrecio_Rebajas_3_Articulo = New Global.System.Data.DataColumn("Precio_Rebajas_3_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajas_3_Articulo)
            Me.columnPrecio_Rebajado_1_Articulo = New Global.System.Data.DataColumn("Precio_Rebajado_1_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajado_1_Articulo)
            Me.columnPrecio_Rebajado_2_Articulo = New Global.System.Data.DataColumn("Precio_Rebajado_2_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajado_2_Articulo)
            Me.columnPrecio_Rebajado_3_Articulo = New Global.System.Data.DataColumn("Precio_Rebajado_3_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajado_3_Articulo)
            Me.columnCadenaEti1 = New Global.System.Data.DataColumn("CadenaEti1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti1)
            Me.columnCadenaEti2 = New Global.System.Data.DataColumn("CadenaEti2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti2)
            Me.columnCadenaEti3 = New Global.System.Data.DataColumn("CadenaEti3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti3)
            Me.columnCadenaEti4 = New Global.System.Data.DataColumn("CadenaEti4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti4)
            Me.columnCadenaEti5 = New Global.System.Data.DataColumn("CadenaEti5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti5)
            Me.columnCadenaEti6 = New Global.System.Data.DataColumn("CadenaEti6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti6)
            Me.columnCodigo_Alternativo_Articulo = New Global.System.Data.DataColumn("Codigo_Alternativo_Articulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Alternativo_Articulo)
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
            Me.columnPrecio_Rebajado_1 = New Global.System.Data.DataColumn("Precio_Rebajado_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajado_1)
            Me.columnPrecio_Rebajado_2 = New Global.System.Data.DataColumn("Precio_Rebajado_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajado_2)
            Me.columnPrecio_Rebajado_3 = New Global.System.Data.DataColumn("Precio_Rebajado_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajado_3)
            Me.columnCodigoAlternativoTYC = New Global.System.Data.DataColumn("CodigoAlternativoTYC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAlternativoTYC)
            Me.columnstrCodigoAlternativoBDP = New Global.System.Data.DataColumn("strCodigoAlternativoBDP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrCodigoAlternativoBDP)
            Me.columnCodigoAlternativoBDP = New Global.System.Data.DataColumn("CodigoAlternativoBDP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAlternativoBDP)
            Me.columnModelo = New Global.System.Data.DataColumn("Modelo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelo)
            Me.columnTemporada_Descripcion = New Global.System.Data.DataColumn("Temporada_Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporada_Descripcion)
            Me.columnTemporada_Codigo = New Global.System.Data.DataColumn("Temporada_Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporada_Codigo)
            Me.columnDto1_Articulo = New Global.System.Data.DataColumn("Dto1_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1_Articulo)
            Me.columnDto2_Articulo = New Global.System.Data.DataColumn("Dto2_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto2_Articulo)
            Me.columnDto3_Articulo = New Global.System.Data.DataColumn("Dto3_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto3_Articulo)
            Me.columnDto4_Articulo = New Global.System.Data.DataColumn("Dto4_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto4_Articulo)
            Me.columnDto5_Articulo = New Global.System.Data.DataColumn("Dto5_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto5_Articulo)
            Me.columnPrecioConDto1 = New Global.System.Data.DataColumn("PrecioConDto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConDto1)
            Me.columnPrecioConDto2 = New Global.System.Data.DataColumn("PrecioConDto2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConDto2)
            Me.columnPrecioConDto3 = New Global.System.Data.DataColumn("PrecioConDto3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConDto3)
            Me.columnPrecioConDto4 = New Global.System.Data.DataColumn("PrecioConDto4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConDto4)
            Me.columnPrecioConDto5 = New Global.System.Data.DataColumn("PrecioConDto5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConDto5)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnArticulo, Me.columnAlmacen, Me.columnD1, Me.columnD2, Me.columnD3}, true))
            Me.columnNumEti.AllowDBNull = false
            Me.columnArticulo.AllowDBNull = false
            Me.columnAlmacen.AllowDBNull = false
            Me.columnD1.AllowDBNull = false
            Me.columnD2.AllowDBNull = false
            Me.columnD3.AllowDBNull = false
            Me.columnDescripcionD1.MaxLength = 10
            Me.columnDescripcionD2.MaxLength = 10
            Me.columnDescripcionD3.MaxLength = 10
            Me.columnDescripcion_Articulo.AllowDBNull = false
            Me.columnDescripcion_Articulo.MaxLength = 40
            Me.columnNombre_DefinicionTyC_1.AllowDBNull = false
            Me.columnNombre_DefinicionTyC_1.MaxLength = 10
            Me.columnNombre_DefinicionTyC_2.AllowDBNull = false
            Me.columnNombre_DefinicionTyC_2.MaxLength = 10
            Me.columnNombre_DefinicionTyC_3.AllowDBNull = false
            Me.columnNombre_DefinicionTyC_3.MaxLength = 10
            Me.columnActivar_DefinicionTyC_1.AllowDBNull = false
            Me.columnActivar_DefinicionTyC_2.AllowDBNull = false
            Me.columnActivar_DefinicionTyC_3.AllowDBNull = false
            Me.columnAplicar_Precio_PorTyc.AllowDBNull = false
            Me.columnPVP1_Articulo.AllowDBNull = false
            Me.columnPVP2_Articulo.AllowDBNull = false
            Me.columnPVP3_Articulo.AllowDBNull = false
            Me.columnPVP4_Articulo.AllowDBNull = false
            Me.columnPVP5_Articulo.AllowDBNull = false
            Me.columnDto_Rebajas_1_Articulo.AllowDBNull = false
            Me.columnDto_Rebajas_2_Articulo.AllowDBNull = false
            Me.columnDto_Rebajas_3_Articulo.AllowDBNull = false
            Me.columnPrecio_Rebajas_1_Articulo.AllowDBNull = false
            Me.columnPrecio_Rebajas_2_Articulo.AllowDBNull = false
            Me.columnPrecio_Rebajas_3_Articulo.AllowDBNull = false
            Me.columnPrecio_Rebajado_1_Articulo.ReadOnly = true
            Me.columnPrecio_Rebajado_2_Articulo.ReadOnly = true
            Me.columnPrecio_Rebajado_3_Articulo.ReadOnly = true
            Me.columnCadenaEti1.AllowDBNull = false
            Me.columnCadenaEti1.MaxLength = 30
            Me.columnCadenaEti2.AllowDBNull = false
            Me.columnCadenaEti2.MaxLength = 30
            Me.columnCadenaEti3.AllowDBNull = false
            Me.columnCadenaEti3.MaxLength = 30
            Me.columnCadenaEti4.AllowDBNull = false
            Me.columnCadenaEti4.MaxLength = 30
            Me.columnCadenaEti5.AllowDBNull = false
            Me.columnCadenaEti5.MaxLength = 30
            Me.columnCadenaEti6.AllowDBNull = false
            Me.columnCadenaEti6.MaxLength = 30
            Me.columnCodigo_Alternativo_Articulo.MaxLength = 20
            Me.columnPrecio_Rebajado_1.ReadOnly = true
            Me.columnPrecio_Rebajado_2.ReadOnly = true
            Me.columnPrecio_Rebajado_3.ReadOnly = true
            Me.columnCodigoAlternativoTYC.MaxLength = 30
            Me.columnModelo.AllowDBNull = false
            Me.columnModelo.MaxLength = 30
            Me.columnTemporada_Descripcion.MaxLength = 40
            Me.columnTemporada_Codigo.AllowDBNull = false
            Me.columnTemporada_Codigo.MaxLength = 10
            Me.columnDto1_Articulo.AllowDBNull = false
            Me.columnDto2_Articulo.AllowDBNull = false
            Me.columnDto3_Articulo.AllowDBNull = false
            Me.columnDto4_Articulo.AllowDBNull = false
            Me.columnDto5_Articulo.AllowDBNull = false
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EtiquetasTrazabilidadArticulosDataTable
        Inherits Global.System.Data.TypedTableBase(Of EtiquetasTrazabilidadArticulosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodPLU = New Global.System.Data.DataColumn("CodPLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPLU)
            Me.columnNumEti = New Global.System.Data.DataColumn("NumEti", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumEti)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnFecha_Caducidad = New Global.System.Data.DataColumn("Fecha_Caducidad", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Caducidad)
            Me.columnCaducidad = New Global.System.Data.DataColumn("Caducidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaducidad)
            Me.columnFecha_Consumo_Pref = New Global.System.Data.DataColumn("Fecha_Consumo_Pref", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Consumo_Pref)
            Me.columnConsumo_Pref = New Global.System.Data.DataColumn("Consumo_Pref", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsumo_Pref)
            Me.columnFecha_Envasado = New Global.System.Data.DataColumn("Fecha_Envasado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Envasado)
            Me.columnFecha_Produccion = New Global.System.Data.DataColumn("Fecha_Produccion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Produccion)
            Me.columnLugar_despiece = New Global.System.Data.DataColumn("Lugar_despiece", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLugar_despiece)
            Me.columnRespuesta1 = New Global.System.Data.DataColumn("Respuesta1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta1)
            Me.columnRespuesta2 = New Global.System.Data.DataColumn("Respuesta2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta2)
            Me.columnRespuesta3 = New Global.System.Data.DataColumn("Respuesta3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta3)
            Me.columnRespuesta4 = New Global.System.Data.DataColumn("Respuesta4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta4)
            Me.columnRespuesta5 = New Global.System.Data.DataColumn("Respuesta5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta5)
            Me.columnRespuesta6 = New Global.System.Data.DataColumn("Respuesta6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta6)
            Me.columnRespuesta7 = New Global.System.Data.DataColumn("Respuesta7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta7)
            Me.columnRespuesta8 = New Global.System.Data.DataColumn("Respuesta8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta8)
            Me.columnRespuesta9 = New Global.System.Data.DataColumn("Respuesta9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta9)
            Me.columnRespuesta10 = New Global.System.Data.DataColumn("Respuesta10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta10)
            Me.columnRespuesta_Extensa = New Global.System.Data.DataColumn("Respuesta_Extensa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta_Extensa)
            Me.columnDescripcion_Pregunta1 = New Global.System.Data.DataColumn("Descripcion_Pregunta1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta1)
            Me.columnDescripcion_Pregunta2 = New Global.System.Data.DataColumn("Descripcion_Pregunta2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta2)
            Me.columnDescripcion_Pregunta3 = New Global.System.Data.DataColumn("Descripcion_Pregunta3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta3)
            Me.columnDescripcion_Pregunta4 = New Global.System.Data.DataColumn("Descripcion_Pregunta4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta4)
            Me.columnDescripcion_Pregunta5 = New Global.System.Data.DataColumn("Descripcion_Pregunta5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta5)
            Me.columnDescripcion_Pregunta6 = New Global.System.Data.DataColumn("Descripcion_Pregunta6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta6)
            Me.columnDescripcion_Pregunta7 = New Global.System.Data.DataColumn("Descripcion_Pregunta7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta7)
            Me.columnDescripcion_Pregunta8 = New Global.System.Data.DataColumn("Descripcion_Pregunta8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta8)
            Me.columnDescripcion_Pregunta9 = New Global.System.Data.DataColumn("Descripcion_Pregunta9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta9)
            Me.columnDescripcion_Pregunta10 = New Global.System.Data.DataColumn("Descripcion_Pregunta10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta10)
            Me.columnDescripcion_Pregunta_Extensa = New Global.System.Data.DataColumn("Descripcion_Pregunta_Extensa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta_Extensa)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCadenaEti = New Global.System.Data.DataColumn("CadenaEti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti)
            Me.columnCadenaEti2 = New Global.System.Data.DataColumn("CadenaEti2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti2)
            Me.columnCadenaEti3 = New Global.System.Data.DataColumn("CadenaEti3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti3)
            Me.columnCadenaEti4 = New Global.System.Data.DataColumn("CadenaEti4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti4)
            Me.columnCadenaEti5 = New Global.System.Data.DataColumn("CadenaEti5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti5)
            Me.columnCadenaEti6 = New Global.System.Data.DataColumn("CadenaEti6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti6)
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
            Me.columnCodigo_Alternativo = New Global.System.Data.DataColumn("Codigo_Alternativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Alternativo)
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
            Me.columnDescAmpliada_Etiquetas = New Global.System.Data.DataColumn("DescAmpliada_Etiquetas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescAmpliada_Etiquetas)
            Me.columnPrecioConDto1 = New Global.System.Data.DataColumn("PrecioConDto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConDto1)
            Me.columnPrecioConDto2 = New Global.System.Data.DataColumn("PrecioConDto2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConDto2)
            Me.columnPrecioConDto3 = New Global.System.Data.DataColumn("PrecioConDto3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConDto3)
            Me.columnPrecioConDto4 = New Global.System.Data.DataColumn("PrecioConDto4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConDto4)
            Me.columnPrecioConDto5 = New Global.System.Data.DataColumn("PrecioConDto5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConDto5)
            Me.columnCodPLU.AllowDBNull = false
            Me.columnLote.AllowDBNull = false
            Me.columnLote.MaxLength = 20
            Me.columnFecha_Caducidad.AllowDBNull = false
            Me.columnCaducidad.AllowDBNull = false
            Me.columnCaducidad.MaxLength = 20
            Me.columnFecha_Consumo_Pref.AllowDBNull = false
            Me.columnConsumo_Pref.AllowDBNull = false
            Me.columnConsumo_Pref.MaxLength = 20
            Me.columnFecha_Envasado.AllowDBNull = false
            Me.columnFecha_Produccion.AllowDBNull = false
            Me.columnLugar_despiece.AllowDBNull = false
            Me.columnLugar_despiece.MaxLength = 80
            Me.columnRespuesta1.AllowDBNull = false
            Me.columnRespuesta1.MaxLength = 80
            Me.columnRespuesta2.AllowDBNull = false
            Me.columnRespuesta2.MaxLength = 80
            Me.columnRespuesta3.AllowDBNull = false
            Me.columnRespuesta3.MaxLength = 80
            Me.columnRespuesta4.AllowDBNull = false
            Me.columnRespuesta4.MaxLength = 80
            Me.columnRespuesta5.AllowDBNull = false
            Me.columnRespuesta5.MaxLength = 80
            Me.columnRespuesta6.AllowDBNull = false
            Me.columnRespuesta6.MaxLength = 80
            Me.columnRespuesta7.AllowDBNull = false
            Me.columnRespuesta7.MaxLength = 80
            Me.columnRespuesta8.AllowDBNull = false
            Me.columnRespuesta8.MaxLength = 80
            Me.columnRespuesta9.AllowDBNull = false
            Me.columnRespuesta9.MaxLength = 80
            Me.columnRespuesta10.AllowDBNull = false
            Me.columnRespuesta10.MaxLength = 80
            Me.columnRespuesta_Extensa.AllowDBNull = false
            Me.columnRespuesta_Extensa.MaxLength = 300
            Me.columnDescripcion_Pregunta1.AllowDBNull = false
            Me.columnDescripcion_Pregunta1.MaxLength = 80
            Me.columnDescripcion_Pregunta2.AllowDBNull = false
            Me.columnDescripcion_Pregunta2.MaxLength = 80
            Me.columnDescripcion_Pregunta3.AllowDBNull = false
            Me.columnDescripcion_Pregunta3.MaxLength = 80
            Me.columnDescripcion_Pregunta4.AllowDBNull = false
            Me.columnDescripcion_Pregunta4.MaxLength = 80
            Me.columnDescripcion_Pregunta5.AllowDBNull = false
            Me.columnDescripcion_Pregunta5.MaxLength = 80
            Me.columnDescripcion_Pregunta6.AllowDBNull = false
            Me.columnDescripcion_Pregunta6.MaxLength = 80
            Me.columnDescripcion_Pregunta7.AllowDBNull = false
            Me.columnDescripcion_Pregunta7.MaxLength = 80
            Me.columnDescripcion_Pregunta8.AllowDBNull = false
            Me.columnDescripcion_Pregunta8.MaxLength = 80
            Me.columnDescripcion_Pregunta9.AllowDBNull = false
            Me.columnDescripcion_Pregunta9.MaxLength = 80
            Me.columnDescripcion_Pregunta10.AllowDBNull = false
            Me.columnDescripcion_Pregunta10.MaxLength = 80
            Me.columnDescripcion_Pregunta_Extensa.AllowDBNull = false
            Me.columnDescripcion_Pregunta_Extensa.MaxLength = 80
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnCadenaEti.AllowDBNull = false
            Me.columnCadenaEti.MaxLength = 30
            Me.columnCadenaEti2.AllowDBNull = false
            Me.columnCadenaEti2.MaxLength = 30
            Me.columnCadenaEti3.AllowDBNull = false
            Me.columnCadenaEti3.MaxLength = 30
            Me.columnCadenaEti4.AllowDBNull = false
            Me.columnCadenaEti4.MaxLength = 30
            Me.columnCadenaEti5.AllowDBNull = false
            Me.columnCadenaEti5.MaxLength = 30
            Me.columnCadenaEti6.AllowDBNull = false
            Me.columnCadenaEti6.MaxLength = 30
            Me.columnPrecio1.AllowDBNull = false
            Me.columnPrecio2.AllowDBNull = false
            Me.columnPrecio3.AllowDBNull = false
            Me.columnPrecio4.AllowDBNull = false
            Me.columnPrecio5.AllowDBNull = false
            Me.columnTipoEnvase.AllowDBNull = false
            Me.columnTipoEnvase.MaxLength = 40
            Me.columnPropUdSup.AllowDBNull = false
            Me.columnPrecioUdSup.AllowDBNull = false
            Me.columnCodigo_Alternativo.MaxLength = 20
            Me.columnDto1.AllowDBNull = false
            Me.columnDto2.AllowDBNull = false
            Me.columnDto3.AllowDBNull = false
            Me.columnDto4.AllowDBNull = false
            Me.columnDto5.AllowDBNull = false
            Me.columnDescAmpliada_Etiquetas.AllowDBNull = false
            Me.columnDescAmpliada_Etiquetas.MaxLength = 1024
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DTManualDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTManualRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodPLU = New Global.System.Data.DataColumn("CodPLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnNumEti = New Global.System.Data.DataColumn("NumEti", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumEti)
            Me.columnCadenaEti = New Global.System.Data.DataColumn("CadenaEti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti)
            Me.columnCadenaEti2 = New Global.System.Data.DataColumn("CadenaEti2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti2)
            Me.columnCadenaEti3 = New Global.System.Data.DataColumn("CadenaEti3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti3)
            Me.columnCadenaEti4 = New Global.System.Data.DataColumn("CadenaEti4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti4)
            Me.columnCadenaEti5 = New Global.System.Data.DataColumn("CadenaEti5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti5)
            Me.columnCadenaEti6 = New Global.System.Data.DataColumn("CadenaEti6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti6)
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
            Me.columnPrecio_Rebajado_1 = New Global.System.Data.DataColumn("Precio_Rebajado_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajado_1)
            Me.columnPrecio_Rebajado_2 = New Global.System.Data.DataColumn("Precio_Rebajado_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajado_2)
            Me.columnPrecio_Rebajado_3 = New Global.System.Data.DataColumn("Precio_Rebajado_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Rebajado_3)
            Me.columnTipoEnvase = New Global.System.Data.DataColumn("TipoEnvase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoEnvase)
            Me.columnPropUdSup = New Global.System.Data.DataColumn("PropUdSup", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropUdSup)
            Me.columnPrecioUdSup = New Global.System.Data.DataColumn("PrecioUdSup", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioUdSup)
            Me.columnCodigo_Alternativo = New Global.System.Data.DataColumn("Codigo_Alternativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Alternativo)
            Me.columnModelo = New Global.System.Data.DataColumn("Modelo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelo)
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
            Me.columnDescAmpliada_Etiquetas = New Global.System.Data.DataColumn("DescAmpliada_Etiquetas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescAmpliada_Etiquetas)
            Me.columnPrecioConDto1 = New Global.System.Data.DataColumn("PrecioConDto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConDto1)
            Me.columnPrecioConDto2 = New Global.System.Data.DataColumn("PrecioConDto2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConDto2)
            Me.columnPrecioConDto3 = New Global.System.Data.DataColumn("PrecioConDto3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConDto3)
            Me.columnPrecioConDto4 = New Global.System.Data.DataColumn("PrecioConDto4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConDto4)
            Me.columnPrecioConDto5 = New Global.System.Data.DataColumn("PrecioConDto5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioConDto5)
            Me.columnCadenaEti4.Caption = "CadenaEti1"
            Me.columnCadenaEti5.Caption = "CadenaEti3"
            Me.columnCadenaEti6.Caption = "CadenaEti2"
            Me.columnPrecio_Rebajado_1.Caption = "Precio_Rebajas_3"
            Me.columnPrecio_Rebajado_2.Caption = "Precio_Rebajas_2"
            Me.columnPrecio_Rebajado_3.Caption = "Precio_Rebajas_1"
            Me.columnDto1.AllowDBNull = false
            Me.columnDto2.AllowDBNull = false
            Me.columnDto3.AllowDBNull = false
            Me.columnDto4.AllowDBNull = false
            Me.columnDto5.AllowDBNull = false
            Me.columnDescAmpliada_Etiquetas.AllowDBNull = false
            Me.columnDescAmpliada_Etiquetas.DefaultValue = CType("",String)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class JalsaVelndaDataTable
        Inherits Global.System.Data.TypedTableBase(Of JalsaVelndaRow)
    End Class
    
End Class
