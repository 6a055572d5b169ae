Option Strict Off
Option Explicit On

Partial Public Class DsCocina
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Cocina_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cocina_CabeceraRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnTipo_Envio As Global.System.Data.DataColumn
        
        Private columnImpresora As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnSalon_Barra As Global.System.Data.DataColumn
        
        Private columnNombre_Salon As Global.System.Data.DataColumn
        
        Private columnNumero_Referencia As Global.System.Data.DataColumn
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnNombre_Terminal As Global.System.Data.DataColumn
        
        Private columnNum_Comanda_Cocina As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnTurno As Global.System.Data.DataColumn
        
        Private columnHora As Global.System.Data.DataColumn
        
        Private columnEmpleado_Envio As Global.System.Data.DataColumn
        
        Private columnNombre_Empleado_Envio As Global.System.Data.DataColumn
        
        Private columnEmpleado_Apertura As Global.System.Data.DataColumn
        
        Private columnNombre_Empleado_Apertura As Global.System.Data.DataColumn
        
        Private columnComensales As Global.System.Data.DataColumn
        
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        
        Private columnNombre_Cliente As Global.System.Data.DataColumn
        
        Private columnNumero_Slip As Global.System.Data.DataColumn
        
        Private columnNota_Cabecera1 As Global.System.Data.DataColumn
        
        Private columnNota_Cabecera2 As Global.System.Data.DataColumn
        
        Private columnNota_Cabecera3 As Global.System.Data.DataColumn
        
        Private columnNumero_Ticket_Aparcado As Global.System.Data.DataColumn
        
        Private columnComentario_Ticket_Aparcado As Global.System.Data.DataColumn
        
        Private columnDireccion_Cliente As Global.System.Data.DataColumn
        
        Private columnCP_cliente As Global.System.Data.DataColumn
        
        Private columnTel_Fijo As Global.System.Data.DataColumn
        
        Private columnTel_Movil As Global.System.Data.DataColumn
        
        Private columnCodigo_Zona As Global.System.Data.DataColumn
        
        Private columnPoblacion_Cliente As Global.System.Data.DataColumn
        
        Private columnCIF_Cliente As Global.System.Data.DataColumn
        
        Private columnSuTurno As Global.System.Data.DataColumn
        
        Private columnHoraPreparacion As Global.System.Data.DataColumn
        
        Private columnIdWeblink As Global.System.Data.DataColumn
        
        Private columnIdMarketplace As Global.System.Data.DataColumn
        
        Private columnNombreMarketplace As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddCocina_CabeceraRow( _
                    ByVal Id As Decimal,  _
                    ByVal Tipo_Envio As Decimal,  _
                    ByVal Impresora As Decimal,  _
                    ByVal Tipo As Decimal,  _
                    ByVal Salon_Barra As Decimal,  _
                    ByVal Nombre_Salon As String,  _
                    ByVal Numero_Referencia As Decimal,  _
                    ByVal Terminal As Decimal,  _
                    ByVal Nombre_Terminal As String,  _
                    ByVal Num_Comanda_Cocina As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Turno As Decimal,  _
                    ByVal Hora As Date,  _
                    ByVal Empleado_Envio As Decimal,  _
                    ByVal Nombre_Empleado_Envio As String,  _
                    ByVal Empleado_Apertura As Decimal,  _
                    ByVal Nombre_Empleado_Apertura As String,  _
                    ByVal Comensales As Decimal,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Nombre_Cliente As String,  _
                    ByVal Numero_Slip As Decimal,  _
                    ByVal Nota_Cabecera1 As String,  _
                    ByVal Nota_Cabecera2 As String,  _
                    ByVal Nota_Cabecera3 As String,  _
                    ByVal Numero_Ticket_Aparcado As Decimal,  _
                    ByVal Comentario_Ticket_Aparcado As String,  _
                    ByVal Direccion_Cliente As String,  _
                    ByVal CP_cliente As String,  _
                    ByVal Tel_Fijo As String,  _
                    ByVal Tel_Movil As String,  _
                    ByVal Codigo_Zona As Decimal,  _
                    ByVal Poblacion_Cliente As String,  _
                    ByVal CIF_Cliente As String,  _
                    ByVal SuTurno As Decimal,  _
                    ByVal HoraPreparacion As Date,  _
                    ByVal IdWeblink As Integer,  _
                    ByVal IdMarketplace As String,  _
                    ByVal NombreMarketplace As String) As Cocina_CabeceraRow
            Dim rowCocina_CabeceraRow As Cocina_CabeceraRow = CType(Me.NewRow,Cocina_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Id, Tipo_Envio, Impresora, Tipo, Salon_Barra, Nombre_Salon, Numero_Referencia, Terminal, Nombre_Terminal, Num_Comanda_Cocina, Fecha, Turno, Hora, Empleado_Envio, Nombre_Empleado_Envio, Empleado_Apertura, Nombre_Empleado_Apertura, Comensales, Codigo_Cliente, Nombre_Cliente, Numero_Slip, Nota_Cabecera1, Nota_Cabecera2, Nota_Cabecera3, Numero_Ticket_Aparcado, Comentario_Ticket_Aparcado, Direccion_Cliente, CP_cliente, Tel_Fijo, Tel_Movil, Codigo_Zona, Poblacion_Cliente, CIF_Cliente, SuTurno, HoraPreparacion, IdWeblink, IdMarketplace, NombreMarketplace}
            rowCocina_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCocina_CabeceraRow)
            Return rowCocina_CabeceraRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindById(ByVal Id As Decimal) As Cocina_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Id}),Cocina_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Cocina_CabeceraDataTable = CType(MyBase.Clone,Cocina_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Cocina_CabeceraDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnTipo_Envio = MyBase.Columns("Tipo_Envio")
            Me.columnImpresora = MyBase.Columns("Impresora")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnSalon_Barra = MyBase.Columns("Salon_Barra")
            Me.columnNombre_Salon = MyBase.Columns("Nombre_Salon")
            Me.columnNumero_Referencia = MyBase.Columns("Numero_Referencia")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnNombre_Terminal = MyBase.Columns("Nombre_Terminal")
            Me.columnNum_Comanda_Cocina = MyBase.Columns("Num_Comanda_Cocina")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnHora = MyBase.Columns("Hora")
            Me.columnEmpleado_Envio = MyBase.Columns("Empleado_Envio")
            Me.columnNombre_Empleado_Envio = MyBase.Columns("Nombre_Empleado_Envio")
            Me.columnEmpleado_Apertura = MyBase.Columns("Empleado_Apertura")
            Me.columnNombre_Empleado_Apertura = MyBase.Columns("Nombre_Empleado_Apertura")
            Me.columnComensales = MyBase.Columns("Comensales")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnNumero_Slip = MyBase.Columns("Numero_Slip")
            Me.columnNota_Cabecera1 = MyBase.Columns("Nota_Cabecera1")
            Me.columnNota_Cabecera2 = MyBase.Columns("Nota_Cabecera2")
            Me.columnNota_Cabecera3 = MyBase.Columns("Nota_Cabecera3")
            Me.columnNumero_Ticket_Aparcado = MyBase.Columns("Numero_Ticket_Aparcado")
            Me.columnComentario_Ticket_Aparcado = MyBase.Columns("Comentario_Ticket_Aparcado")
            Me.columnDireccion_Cliente = MyBase.Columns("Direccion_Cliente")
            Me.columnCP_cliente = MyBase.Columns("CP_Cliente")
            Me.columnTel_Fijo = MyBase.Columns("Tel_Fijo")
            Me.columnTel_Movil = MyBase.Columns("Tel_Movil")
            Me.columnCodigo_Zona = MyBase.Columns("Codigo_Zona")
            Me.columnPoblacion_Cliente = MyBase.Columns("Poblacion_Cliente")
            Me.columnCIF_Cliente = MyBase.Columns("CIF_Cliente")
            Me.columnSuTurno = MyBase.Columns("SuTurno")
            Me.columnHoraPreparacion = MyBase.Columns("HoraPreparacion")
            Me.columnIdWeblink = MyBase.Columns("IdWeblink")
            Me.columnIdMarketplace = MyBase.Columns("IdMarketplace")
            Me.columnNombreMarketplace = MyBase.Columns("NombreMarketplace")
        End Sub
        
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
            Me.columnNota_Cabecera1.DefaultValue = CType("",String)
            Me.columnNota_Cabecera1.MaxLength = 40
            Me.columnNota_Cabecera2.AllowDBNull = false
            Me.columnNota_Cabecera2.DefaultValue = CType("",String)
            Me.columnNota_Cabecera2.MaxLength = 40
            Me.columnNota_Cabecera3.AllowDBNull = false
            Me.columnNota_Cabecera3.DefaultValue = CType("",String)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewCocina_CabeceraRow() As Cocina_CabeceraRow
            Return CType(Me.NewRow,Cocina_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cocina_CabeceraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cocina_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Cocina_CabeceraRowChangedEvent) Is Nothing) Then
                RaiseEvent Cocina_CabeceraRowChanged(Me, New Cocina_CabeceraRowChangeEvent(CType(e.Row,Cocina_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Cocina_CabeceraRowChangingEvent) Is Nothing) Then
                RaiseEvent Cocina_CabeceraRowChanging(Me, New Cocina_CabeceraRowChangeEvent(CType(e.Row,Cocina_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Cocina_CabeceraRowDeletedEvent) Is Nothing) Then
                RaiseEvent Cocina_CabeceraRowDeleted(Me, New Cocina_CabeceraRowChangeEvent(CType(e.Row,Cocina_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Cocina_CabeceraRowDeletingEvent) Is Nothing) Then
                RaiseEvent Cocina_CabeceraRowDeleting(Me, New Cocina_CabeceraRowChangeEvent(CType(e.Row,Cocina_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveCocina_CabeceraRow(ByVal row As Cocina_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsCocina = New DsCocina()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Cocina_CabeceraDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Cocina_NivelDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cocina_NivelRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnNivel As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Cocina_Nivel"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NivelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Cocina_NivelRow
            Get
                Return CType(Me.Rows(index),Cocina_NivelRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Cocina_NivelRowChanging As Cocina_NivelRowChangeEventHandler
        
    End Class
    
End Class
