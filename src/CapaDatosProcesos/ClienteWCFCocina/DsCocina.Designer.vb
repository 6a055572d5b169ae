Option Strict Off
Option Explicit On

Namespace ClienteWCFCocina
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsCocina"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>  _
Partial Public Class DsCocina
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Cocina_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cocina_CabeceraRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnTipo_Envio = New Global.System.Data.DataColumn("Tipo_Envio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Envio)
            Me.columnImpresora = New Global.System.Data.DataColumn("Impresora", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnSalon_Barra = New Global.System.Data.DataColumn("Salon_Barra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Barra)
            Me.columnNombre_Salon = New Global.System.Data.DataColumn("Nombre_Salon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Salon)
            Me.columnNumero_Referencia = New Global.System.Data.DataColumn("Numero_Referencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Referencia)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnNombre_Terminal = New Global.System.Data.DataColumn("Nombre_Terminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Terminal)
            Me.columnNum_Comanda_Cocina = New Global.System.Data.DataColumn("Num_Comanda_Cocina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Comanda_Cocina)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnHora = New Global.System.Data.DataColumn("Hora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora)
            Me.columnEmpleado_Envio = New Global.System.Data.DataColumn("Empleado_Envio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Envio)
            Me.columnNombre_Empleado_Envio = New Global.System.Data.DataColumn("Nombre_Empleado_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Empleado_Envio)
            Me.columnEmpleado_Apertura = New Global.System.Data.DataColumn("Empleado_Apertura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Apertura)
            Me.columnNombre_Empleado_Apertura = New Global.System.Data.DataColumn("Nombre_Empleado_Apertura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Empleado_Apertura)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnNumero_Slip = New Global.System.Data.DataColumn("Numero_Slip", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Slip)
            Me.columnNota_Cabecera1 = New Global.System.Data.DataColumn("Nota_Cabecera1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Cabecera1)
            Me.columnNota_Cabecera2 = New Global.System.Data.DataColumn("Nota_Cabecera2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Cabecera2)
            Me.columnNota_Cabecera3 = New Global.System.Data.DataColumn("Nota_Cabecera3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Cabecera3)
            Me.columnNumero_Ticket_Aparcado = New Global.System.Data.DataColumn("Numero_Ticket_Aparcado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Ticket_Aparcado)
            Me.columnComentario_Ticket_Aparcado = New Global.System.Data.DataColumn("Comentario_Ticket_Aparcado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_Ticket_Aparcado)
            Me.columnDireccion_Cliente = New Global.System.Data.DataColumn("Direccion_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion_Cliente)
            Me.columnCP_cliente = New Global.System.Data.DataColumn("CP_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCP_cliente.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "CP_cliente")
            Me.columnCP_cliente.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "CP_clienteColumn")
            Me.columnCP_cliente.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCP_cliente")
            Me.columnCP_cliente.ExtendedProperties.Add("Generator_UserColumnName", "CP_Cliente")
            MyBase.Columns.Add(Me.columnCP_cliente)
            Me.columnTel_Fijo = New Global.System.Data.DataColumn("Tel_Fijo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Fijo)
            Me.columnTel_Movil = New Global.System.Data.DataColumn("Tel_Movil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Movil)
            Me.columnCodigo_Zona = New Global.System.Data.DataColumn("Codigo_Zona", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Zona)
            Me.columnPoblacion_Cliente = New Global.System.Data.DataColumn("Poblacion_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Cliente)
            Me.columnCIF_Cliente = New Global.System.Data.DataColumn("CIF_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIF_Cliente)
            Me.columnSuTurno = New Global.System.Data.DataColumn("SuTurno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuTurno)
            Me.columnHoraPreparacion = New Global.System.Data.DataColumn("HoraPreparacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraPreparacion)
            Me.columnIdWeblink = New Global.System.Data.DataColumn("IdWeblink", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdWeblink)
            Me.columnIdMarketplace = New Global.System.Data.DataColumn("IdMarketplace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdMarketplace)
            Me.columnNombreMarketplace = New Global.System.Data.DataColumn("NombreMarketplace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreMarketplace)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnTipo_Envio.AllowDBNull = false
            Me.columnImpresora.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
            Me.columnSalon_Barra.AllowDBNull = false
            Me.columnNombre_Salon.AllowDBNull = false
            Me.columnNombre_Salon.MaxLength = 40
            Me.columnNumero_Referencia.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
            Me.columnNombre_Terminal.AllowDBNull = false
            Me.columnNombre_Terminal.MaxLength = 40
            Me.columnFecha.AllowDBNull = false
            Me.columnTurno.AllowDBNull = false
            Me.columnHora.AllowDBNull = false
            Me.columnEmpleado_Envio.AllowDBNull = false
            Me.columnEmpleado_Envio.Caption = "Empleado_Apertura"
            Me.columnNombre_Empleado_Envio.AllowDBNull = false
            Me.columnNombre_Empleado_Envio.Caption = "Nombre_Empleado_Apertura"
            Me.columnEmpleado_Apertura.AllowDBNull = false
            Me.columnNombre_Empleado_Apertura.AllowDBNull = false
            Me.columnComensales.AllowDBNull = false
            Me.columnCodigo_Cliente.AllowDBNull = false
            Me.columnNombre_Cliente.AllowDBNull = false
            Me.columnNombre_Cliente.MaxLength = 40
            Me.columnNumero_Slip.AllowDBNull = false
            Me.columnNota_Cabecera1.AllowDBNull = false
            Me.columnNota_Cabecera1.DefaultValue = CType("", String)
            Me.columnNota_Cabecera1.MaxLength = 40
            Me.columnNota_Cabecera2.AllowDBNull = false
            Me.columnNota_Cabecera2.DefaultValue = CType("", String)
            Me.columnNota_Cabecera2.MaxLength = 40
            Me.columnNota_Cabecera3.AllowDBNull = false
            Me.columnNota_Cabecera3.DefaultValue = CType("", String)
            Me.columnNota_Cabecera3.MaxLength = 40
            Me.columnNumero_Ticket_Aparcado.AllowDBNull = false
            Me.columnComentario_Ticket_Aparcado.AllowDBNull = false
            Me.columnComentario_Ticket_Aparcado.MaxLength = 40
            Me.columnDireccion_Cliente.AllowDBNull = false
            Me.columnCP_cliente.AllowDBNull = false
            Me.columnTel_Fijo.AllowDBNull = false
            Me.columnTel_Movil.AllowDBNull = false
            Me.columnCodigo_Zona.AllowDBNull = false
            Me.columnCodigo_Zona.DefaultValue = CType(0,Decimal)
            Me.columnPoblacion_Cliente.AllowDBNull = false
            Me.columnCIF_Cliente.AllowDBNull = false
            Me.columnSuTurno.AllowDBNull = false
            Me.columnSuTurno.DefaultValue = CType(0,Decimal)
            Me.columnHoraPreparacion.AllowDBNull = false
            Me.columnIdWeblink.AllowDBNull = false
            Me.columnIdWeblink.DefaultValue = CType(0,Integer)
            Me.columnIdMarketplace.AllowDBNull = false
            Me.columnNombreMarketplace.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
End Namespace
