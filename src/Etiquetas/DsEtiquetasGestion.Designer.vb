Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsEtiquetasGestion"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsEtiquetasGestion
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EtiquetasTrazabilidadAlbaranesVentaDataTable
        Inherits Global.System.Data.TypedTableBase(Of EtiquetasTrazabilidadAlbaranesVentaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNumEti = New Global.System.Data.DataColumn("NumEti", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumEti)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Albaran = New Global.System.Data.DataColumn("Num_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Albaran)
            Me.columnPosicionVisual = New Global.System.Data.DataColumn("PosicionVisual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicionVisual)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnFecha_Albaran = New Global.System.Data.DataColumn("Fecha_Albaran", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Albaran)
            Me.columnNotas_Albaran1 = New Global.System.Data.DataColumn("Notas_Albaran1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Albaran1)
            Me.columnNotas_Albaran2 = New Global.System.Data.DataColumn("Notas_Albaran2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Albaran2)
            Me.columnNotas_Albaran3 = New Global.System.Data.DataColumn("Notas_Albaran3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Albaran3)
            Me.columnNotas_Albaran4 = New Global.System.Data.DataColumn("Notas_Albaran4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Albaran4)
            Me.columnNotas_Albaran5 = New Global.System.Data.DataColumn("Notas_Albaran5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Albaran5)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnNombre_Delegacion = New Global.System.Data.DataColumn("Nombre_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Delegacion)
            Me.columnDireccion1_Cliente = New Global.System.Data.DataColumn("Direccion1_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion1_Cliente)
            Me.columnDireccion2_Cliente = New Global.System.Data.DataColumn("Direccion2_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion2_Cliente)
            Me.columnDireccion1_Delegacion = New Global.System.Data.DataColumn("Direccion1_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion1_Delegacion)
            Me.columnDireccion2_Delegacion = New Global.System.Data.DataColumn("Direccion2_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion2_Delegacion)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnFecha_sistema = New Global.System.Data.DataColumn("Fecha_sistema", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_sistema)
            Me.columnCodPLU = New Global.System.Data.DataColumn("CodPLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPLU)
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
            Me.columnTipoEnvase = New Global.System.Data.DataColumn("TipoEnvase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoEnvase)
            Me.columnPropUdSup = New Global.System.Data.DataColumn("PropUdSup", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropUdSup)
            Me.columnPrecioUdSup = New Global.System.Data.DataColumn("PrecioUdSup", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioUdSup)
            Me.columnDescAmpliada_Etiquetas = New Global.System.Data.DataColumn("DescAmpliada_Etiquetas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescAmpliada_Etiquetas)
            Me.columnCliente_NIF = New Global.System.Data.DataColumn("Cliente_NIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_NIF)
            Me.columnCliente_NombreComercial = New Global.System.Data.DataColumn("Cliente_NombreComercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_NombreComercial)
            Me.columnNumEti.ReadOnly = true
            Me.columnSerie.AllowDBNull = false
            Me.columnSerie.MaxLength = 6
            Me.columnNum_Albaran.AllowDBNull = false
            Me.columnPosicionVisual.AllowDBNull = false
            Me.columnCodigo_Cliente.AllowDBNull = false
            Me.columnFecha_Albaran.AllowDBNull = false
            Me.columnNotas_Albaran1.AllowDBNull = false
            Me.columnNotas_Albaran1.MaxLength = 50
            Me.columnNotas_Albaran2.AllowDBNull = false
            Me.columnNotas_Albaran2.MaxLength = 50
            Me.columnNotas_Albaran3.AllowDBNull = false
            Me.columnNotas_Albaran3.MaxLength = 50
            Me.columnNotas_Albaran4.AllowDBNull = false
            Me.columnNotas_Albaran4.MaxLength = 50
            Me.columnNotas_Albaran5.AllowDBNull = false
            Me.columnNotas_Albaran5.MaxLength = 50
            Me.columnNombre_Cliente.AllowDBNull = false
            Me.columnNombre_Cliente.MaxLength = 40
            Me.columnNombre_Delegacion.AllowDBNull = false
            Me.columnNombre_Delegacion.MaxLength = 40
            Me.columnDireccion1_Cliente.AllowDBNull = false
            Me.columnDireccion1_Cliente.MaxLength = 40
            Me.columnDireccion2_Cliente.AllowDBNull = false
            Me.columnDireccion2_Cliente.MaxLength = 40
            Me.columnDireccion1_Delegacion.AllowDBNull = false
            Me.columnDireccion1_Delegacion.MaxLength = 40
            Me.columnDireccion2_Delegacion.AllowDBNull = false
            Me.columnDireccion2_Delegacion.MaxLength = 40
            Me.columnLinea.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnUnidades.AllowDBNull = false
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnFecha_sistema.ReadOnly = true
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
            Me.columnTipoEnvase.AllowDBNull = false
            Me.columnTipoEnvase.MaxLength = 40
            Me.columnPropUdSup.AllowDBNull = false
            Me.columnPrecioUdSup.AllowDBNull = false
            Me.columnDescAmpliada_Etiquetas.AllowDBNull = false
            Me.columnDescAmpliada_Etiquetas.MaxLength = 1024
            Me.columnCliente_NIF.AllowDBNull = false
            Me.columnCliente_NIF.MaxLength = 15
            Me.columnCliente_NombreComercial.AllowDBNull = false
            Me.columnCliente_NombreComercial.MaxLength = 40
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EtiquetasGeneralAlbaranesVentaDataTable
        Inherits Global.System.Data.TypedTableBase(Of EtiquetasGeneralAlbaranesVentaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNumEti = New Global.System.Data.DataColumn("NumEti", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumEti)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Albaran = New Global.System.Data.DataColumn("Num_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Albaran)
            Me.columnPosicionVisual = New Global.System.Data.DataColumn("PosicionVisual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicionVisual)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnFecha_Albaran = New Global.System.Data.DataColumn("Fecha_Albaran", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Albaran)
            Me.columnNotas_Albaran1 = New Global.System.Data.DataColumn("Notas_Albaran1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Albaran1)
            Me.columnNotas_Albaran2 = New Global.System.Data.DataColumn("Notas_Albaran2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Albaran2)
            Me.columnNotas_Albaran3 = New Global.System.Data.DataColumn("Notas_Albaran3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Albaran3)
            Me.columnNotas_Albaran4 = New Global.System.Data.DataColumn("Notas_Albaran4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Albaran4)
            Me.columnNotas_Albaran5 = New Global.System.Data.DataColumn("Notas_Albaran5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Albaran5)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnNombre_Delegacion = New Global.System.Data.DataColumn("Nombre_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Delegacion)
            Me.columnDireccion1_Cliente = New Global.System.Data.DataColumn("Direccion1_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion1_Cliente)
            Me.columnDireccion2_Cliente = New Global.System.Data.DataColumn("Direccion2_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion2_Cliente)
            Me.columnDireccion1_Delegacion = New Global.System.Data.DataColumn("Direccion1_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion1_Delegacion)
            Me.columnDireccion2_Delegacion = New Global.System.Data.DataColumn("Direccion2_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion2_Delegacion)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnFecha_sistema = New Global.System.Data.DataColumn("Fecha_sistema", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_sistema)
            Me.columnCodPLU = New Global.System.Data.DataColumn("CodPLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPLU)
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
            Me.columnTipoEnvase = New Global.System.Data.DataColumn("TipoEnvase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoEnvase)
            Me.columnPropUdSup = New Global.System.Data.DataColumn("PropUdSup", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropUdSup)
            Me.columnPrecioUdSup = New Global.System.Data.DataColumn("PrecioUdSup", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioUdSup)
            Me.columnDescAmpliada_Etiquetas = New Global.System.Data.DataColumn("DescAmpliada_Etiquetas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescAmpliada_Etiquetas)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCliente_NIF = New Global.System.Data.DataColumn("Cliente_NIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_NIF)
            Me.columnCliente_NombreComercial = New Global.System.Data.DataColumn("Cliente_NombreComercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_NombreComercial)
            Me.columnNumEti.ReadOnly = true
            Me.columnSerie.AllowDBNull = false
            Me.columnSerie.MaxLength = 6
            Me.columnNum_Albaran.AllowDBNull = false
            Me.columnPosicionVisual.AllowDBNull = false
            Me.columnCodigo_Cliente.AllowDBNull = false
            Me.columnFecha_Albaran.AllowDBNull = false
            Me.columnNotas_Albaran1.AllowDBNull = false
            Me.columnNotas_Albaran1.MaxLength = 50
            Me.columnNotas_Albaran2.AllowDBNull = false
            Me.columnNotas_Albaran2.MaxLength = 50
            Me.columnNotas_Albaran3.AllowDBNull = false
            Me.columnNotas_Albaran3.MaxLength = 50
            Me.columnNotas_Albaran4.AllowDBNull = false
            Me.columnNotas_Albaran4.MaxLength = 50
            Me.columnNotas_Albaran5.AllowDBNull = false
            Me.columnNotas_Albaran5.MaxLength = 50
            Me.columnNombre_Cliente.AllowDBNull = false
            Me.columnNombre_Cliente.MaxLength = 40
            Me.columnNombre_Delegacion.AllowDBNull = false
            Me.columnNombre_Delegacion.MaxLength = 40
            Me.columnDireccion1_Cliente.AllowDBNull = false
            Me.columnDireccion1_Cliente.MaxLength = 40
            Me.columnDireccion2_Cliente.AllowDBNull = false
            Me.columnDireccion2_Cliente.MaxLength = 40
            Me.columnDireccion1_Delegacion.AllowDBNull = false
            Me.columnDireccion1_Delegacion.MaxLength = 40
            Me.columnDireccion2_Delegacion.AllowDBNull = false
            Me.columnDireccion2_Delegacion.MaxLength = 40
            Me.columnLinea.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnUnidades.AllowDBNull = false
            Me.columnFecha_sistema.ReadOnly = true
            Me.columnCodPLU.AllowDBNull = false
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
            Me.columnTipoEnvase.AllowDBNull = false
            Me.columnTipoEnvase.MaxLength = 40
            Me.columnPropUdSup.AllowDBNull = false
            Me.columnPrecioUdSup.AllowDBNull = false
            Me.columnDescAmpliada_Etiquetas.AllowDBNull = false
            Me.columnDescAmpliada_Etiquetas.MaxLength = 1024
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnCliente_NIF.AllowDBNull = false
            Me.columnCliente_NIF.MaxLength = 15
            Me.columnCliente_NombreComercial.AllowDBNull = false
            Me.columnCliente_NombreComercial.MaxLength = 40
        End Sub
        
    End Class
    
End Class
