Partial Public Class DsClientesSDO
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Clientes_SDODataTable
        Inherits Global.System.Data.TypedTableBase(Of Clientes_SDORow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Enviar_Documentacion_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviar_Documentacion_Email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TipoDocumento_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento_Cliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Serie_Ultimo_ConsumoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Ultimo_Consumo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodigoPaisResidencia_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoPaisResidencia_Cliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Nombre_Fiscal_LargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Fiscal_Largo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Clientes_SDORow
            Get
                Return CType(Me.Rows(index),Clientes_SDORow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Clientes_SDORowChanging As Clientes_SDORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Clientes_SDORowChanged As Clientes_SDORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Clientes_SDORowDeleting As Clientes_SDORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Clientes_SDORowDeleted As Clientes_SDORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddClientes_SDORow(ByVal row As Clientes_SDORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddClientes_SDORow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Nombre As String,  _
                    ByVal Codigo_Calle As Decimal,  _
                    ByVal Direccion As String,  _
                    ByVal Numero As String,  _
                    ByVal Codigo_Postal As String,  _
                    ByVal Poblacion As String,  _
                    ByVal Tel_Fijo As String,  _
                    ByVal Tel_Movil As String,  _
                    ByVal Nif As String,  _
                    ByVal Notas As String,  _
                    ByVal Codigo_Calle_Envio As Decimal,  _
                    ByVal Direccion_Envio As String,  _
                    ByVal Numero_Envio As String,  _
                    ByVal Codigo_Postal_Envio As String,  _
                    ByVal Poblacion_Envio As String,  _
                    ByVal Tel_Fijo_Envio As String,  _
                    ByVal Tel_Movil_Envio As String,  _
                    ByVal Entrega_Cliente As Decimal,  _
                    ByVal Nota_Ultimo_Pedido1 As String,  _
                    ByVal Nota_Ultimo_Pedido2 As String,  _
                    ByVal Nota_Ultimo_Pedido3 As String,  _
                    ByVal Nota_Ultimo_Pedido4 As String,  _
                    ByVal Tipo_Ultimo_Consumo As Decimal,  _
                    ByVal Numero_Ultimo_Consumo As Decimal,  _
                    ByVal Terminal_Ultimo_Consumo As Decimal,  _
                    ByVal Fecha_Ultimo_Consumo As Date,  _
                    ByVal Importe_Ultimo_Consumo As Decimal,  _
                    ByVal Total_Ventas_Mes As Decimal,  _
                    ByVal Numero_Ventas_Mes As Decimal,  _
                    ByVal Mes_Ventas As Decimal,  _
                    ByVal Total_Ventas_Anyo As Decimal,  _
                    ByVal Numero_Ventas_Anyo As Decimal,  _
                    ByVal Anyo_Ventas As Decimal,  _
                    ByVal Total_Ventas As Decimal,  _
                    ByVal Numero_Ventas As Decimal,  _
                    ByVal Codigo_Pulsera As String,  _
                    ByVal Perfil_Plus As Decimal,  _
                    ByVal E_Mail As String,  _
                    ByVal Enviar_Documentacion_Email As Boolean,  _
                    ByVal TipoDocumento_Cliente As Decimal,  _
                    ByVal Serie_Ultimo_Consumo As String,  _
                    ByVal CodigoPaisResidencia_Cliente As Integer,  _
                    ByVal Nombre_Fiscal_Largo As String) As Clientes_SDORow
            Dim rowClientes_SDORow As Clientes_SDORow = CType(Me.NewRow,Clientes_SDORow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Nombre, Codigo_Calle, Direccion, Numero, Codigo_Postal, Poblacion, Tel_Fijo, Tel_Movil, Nif, Notas, Codigo_Calle_Envio, Direccion_Envio, Numero_Envio, Codigo_Postal_Envio, Poblacion_Envio, Tel_Fijo_Envio, Tel_Movil_Envio, Entrega_Cliente, Nota_Ultimo_Pedido1, Nota_Ultimo_Pedido2, Nota_Ultimo_Pedido3, Nota_Ultimo_Pedido4, Tipo_Ultimo_Consumo, Numero_Ultimo_Consumo, Terminal_Ultimo_Consumo, Fecha_Ultimo_Consumo, Importe_Ultimo_Consumo, Total_Ventas_Mes, Numero_Ventas_Mes, Mes_Ventas, Total_Ventas_Anyo, Numero_Ventas_Anyo, Anyo_Ventas, Total_Ventas, Numero_Ventas, Codigo_Pulsera, Perfil_Plus, E_Mail, Enviar_Documentacion_Email, TipoDocumento_Cliente, Serie_Ultimo_Consumo, CodigoPaisResidencia_Cliente, Nombre_Fiscal_Largo}
            rowClientes_SDORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClientes_SDORow)
            Return rowClientes_SDORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodigo(ByVal Codigo As Decimal) As Clientes_SDORow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Clientes_SDORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Clientes_SDODataTable = CType(MyBase.Clone,Clientes_SDODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Clientes_SDODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnCodigo_Calle = MyBase.Columns("Codigo_Calle")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnCodigo_Postal = MyBase.Columns("Codigo_Postal")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnTel_Fijo = MyBase.Columns("Tel_Fijo")
            Me.columnTel_Movil = MyBase.Columns("Tel_Movil")
            Me.columnNif = MyBase.Columns("Nif")
            Me.columnNotas = MyBase.Columns("Notas")
            Me.columnCodigo_Calle_Envio = MyBase.Columns("Codigo_Calle_Envio")
            Me.columnDireccion_Envio = MyBase.Columns("Direccion_Envio")
            Me.columnNumero_Envio = MyBase.Columns("Numero_Envio")
            Me.columnCodigo_Postal_Envio = MyBase.Columns("Codigo_Postal_Envio")
            Me.columnPoblacion_Envio = MyBase.Columns("Poblacion_Envio")
            Me.columnTel_Fijo_Envio = MyBase.Columns("Tel_Fijo_Envio")
            Me.columnTel_Movil_Envio = MyBase.Columns("Tel_Movil_Envio")
            Me.columnEntrega_Cliente = MyBase.Columns("Entrega_Cliente")
            Me.columnNota_Ultimo_Pedido1 = MyBase.Columns("Nota_Ultimo_Pedido1")
            Me.columnNota_Ultimo_Pedido2 = MyBase.Columns("Nota_Ultimo_Pedido2")
            Me.columnNota_Ultimo_Pedido3 = MyBase.Columns("Nota_Ultimo_Pedido3")
            Me.columnNota_Ultimo_Pedido4 = MyBase.Columns("Nota_Ultimo_Pedido4")
            Me.columnTipo_Ultimo_Consumo = MyBase.Columns("Tipo_Ultimo_Consumo")
            Me.columnNumero_Ultimo_Consumo = MyBase.Columns("Numero_Ultimo_Consumo")
            Me.columnTerminal_Ultimo_Consumo = MyBase.Columns("Terminal_Ultimo_Consumo")
            Me.columnFecha_Ultimo_Consumo = MyBase.Columns("Fecha_Ultimo_Consumo")
            Me.columnImporte_Ultimo_Consumo = MyBase.Columns("Importe_Ultimo_Consumo")
            Me.columnTotal_Ventas_Mes = MyBase.Columns("Total_Ventas_Mes")
            Me.columnNumero_Ventas_Mes = MyBase.Columns("Numero_Ventas_Mes")
            Me.columnMes_Ventas = MyBase.Columns("Mes_Ventas")
            Me.columnTotal_Ventas_Anyo = MyBase.Columns("Total_Ventas_Anyo")
            Me.columnNumero_Ventas_Anyo = MyBase.Columns("Numero_Ventas_Anyo")
            Me.columnAnyo_Ventas = MyBase.Columns("Anyo_Ventas")
            Me.columnTotal_Ventas = MyBase.Columns("Total_Ventas")
            Me.columnNumero_Ventas = MyBase.Columns("Numero_Ventas")
            Me.columnCodigo_Pulsera = MyBase.Columns("Codigo_Pulsera")
            Me.columnPerfil_Plus = MyBase.Columns("Perfil_Plus")
            Me.columnE_Mail = MyBase.Columns("E_Mail")
            Me.columnEnviar_Documentacion_Email = MyBase.Columns("Enviar_Documentacion_Email")
            Me.columnTipoDocumento_Cliente = MyBase.Columns("TipoDocumento_Cliente")
            Me.columnSerie_Ultimo_Consumo = MyBase.Columns("Serie_Ultimo_Consumo")
            Me.columnCodigoPaisResidencia_Cliente = MyBase.Columns("CodigoPaisResidencia_Cliente")
            Me.columnNombre_Fiscal_Largo = MyBase.Columns("Nombre_Fiscal_Largo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnCodigo_Calle = New Global.System.Data.DataColumn("Codigo_Calle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Calle)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnCodigo_Postal = New Global.System.Data.DataColumn("Codigo_Postal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Postal)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnTel_Fijo = New Global.System.Data.DataColumn("Tel_Fijo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Fijo)
            Me.columnTel_Movil = New Global.System.Data.DataColumn("Tel_Movil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Movil)
            Me.columnNif = New Global.System.Data.DataColumn("Nif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNif)
            Me.columnNotas = New Global.System.Data.DataColumn("Notas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas)
            Me.columnCodigo_Calle_Envio = New Global.System.Data.DataColumn("Codigo_Calle_Envio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Calle_Envio)
            Me.columnDireccion_Envio = New Global.System.Data.DataColumn("Direccion_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion_Envio)
            Me.columnNumero_Envio = New Global.System.Data.DataColumn("Numero_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Envio)
            Me.columnCodigo_Postal_Envio = New Global.System.Data.DataColumn("Codigo_Postal_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Postal_Envio)
            Me.columnPoblacion_Envio = New Global.System.Data.DataColumn("Poblacion_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Envio)
            Me.columnTel_Fijo_Envio = New Global.System.Data.DataColumn("Tel_Fijo_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Fijo_Envio)
            Me.columnTel_Movil_Envio = New Global.System.Data.DataColumn("Tel_Movil_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Movil_Envio)
            Me.columnEntrega_Cliente = New Global.System.Data.DataColumn("Entrega_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrega_Cliente)
            Me.columnNota_Ultimo_Pedido1 = New Global.System.Data.DataColumn("Nota_Ultimo_Pedido1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Ultimo_Pedido1)
            Me.columnNota_Ultimo_Pedido2 = New Global.System.Data.DataColumn("Nota_Ultimo_Pedido2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Ultimo_Pedido2)
            Me.columnNota_Ultimo_Pedido3 = New Global.System.Data.DataColumn("Nota_Ultimo_Pedido3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Ultimo_Pedido3)
            Me.columnNota_Ultimo_Pedido4 = New Global.System.Data.DataColumn("Nota_Ultimo_Pedido4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Ultimo_Pedido4)
            Me.columnTipo_Ultimo_Consumo = New Global.System.Data.DataColumn("Tipo_Ultimo_Consumo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Ultimo_Consumo)
            Me.columnNumero_Ultimo_Consumo = New Global.System.Data.DataColumn("Numero_Ultimo_Consumo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Ultimo_Consumo)
            Me.columnTerminal_Ultimo_Consumo = New Global.System.Data.DataColumn("Terminal_Ultimo_Consumo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal_Ultimo_Consumo)
            Me.columnFecha_Ultimo_Consumo = New Global.System.Data.DataColumn("Fecha_Ultimo_Consumo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Ultimo_Consumo)
            Me.columnImporte_Ultimo_Consumo = New Global.System.Data.DataColumn("Importe_Ultimo_Consumo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Ultimo_Consumo)
            Me.columnTotal_Ventas_Mes = New Global.System.Data.DataColumn("Total_Ventas_Mes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Ventas_Mes)
            Me.columnNumero_Ventas_Mes = New Global.System.Data.DataColumn("Numero_Ventas_Mes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Ventas_Mes)
            Me.columnMes_Ventas = New Global.System.Data.DataColumn("Mes_Ventas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMes_Ventas)
            Me.columnTotal_Ventas_Anyo = New Global.System.Data.DataColumn("Total_Ventas_Anyo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Ventas_Anyo)
            Me.columnNumero_Ventas_Anyo = New Global.System.Data.DataColumn("Numero_Ventas_Anyo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Ventas_Anyo)
            Me.columnAnyo_Ventas = New Global.System.Data.DataColumn("Anyo_Ventas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnyo_Ventas)
            Me.columnTotal_Ventas = New Global.System.Data.DataColumn("Total_Ventas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Ventas)
            Me.columnNumero_Ventas = New Global.System.Data.DataColumn("Numero_Ventas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Ventas)
            Me.columnCodigo_Pulsera = New Global.System.Data.DataColumn("Codigo_Pulsera", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Pulsera)
            Me.columnPerfil_Plus = New Global.System.Data.DataColumn("Perfil_Plus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil_Plus)
            Me.columnE_Mail = New Global.System.Data.DataColumn("E_Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Mail)
            Me.columnEnviar_Documentacion_Email = New Global.System.Data.DataColumn("Enviar_Documentacion_Email", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnviar_Documentacion_Email)
            Me.columnTipoDocumento_Cliente = New Global.System.Data.DataColumn("TipoDocumento_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumento_Cliente)
            Me.columnSerie_Ultimo_Consumo = New Global.System.Data.DataColumn("Serie_Ultimo_Consumo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Ultimo_Consumo)
            Me.columnCodigoPaisResidencia_Cliente = New Global.System.Data.DataColumn("CodigoPaisResidencia_Cliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoPaisResidencia_Cliente)
            Me.columnNombre_Fiscal_Largo = New Global.System.Data.DataColumn("Nombre_Fiscal_Largo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Fiscal_Largo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
            Me.columnNombre.AllowDBNull = false
            Me.columnNombre.MaxLength = 40
            Me.columnCodigo_Calle.AllowDBNull = false
            Me.columnDireccion.AllowDBNull = false
            Me.columnDireccion.MaxLength = 40
            Me.columnNumero.AllowDBNull = false
            Me.columnNumero.MaxLength = 20
            Me.columnCodigo_Postal.AllowDBNull = false
            Me.columnCodigo_Postal.MaxLength = 10
            Me.columnPoblacion.AllowDBNull = false
            Me.columnPoblacion.MaxLength = 40
            Me.columnTel_Fijo.AllowDBNull = false
            Me.columnTel_Fijo.MaxLength = 15
            Me.columnTel_Movil.AllowDBNull = false
            Me.columnTel_Movil.MaxLength = 15
            Me.columnNif.AllowDBNull = false
            Me.columnNif.MaxLength = 15
            Me.columnNotas.AllowDBNull = false
            Me.columnNotas.MaxLength = 100
            Me.columnCodigo_Calle_Envio.AllowDBNull = false
            Me.columnDireccion_Envio.AllowDBNull = false
            Me.columnDireccion_Envio.MaxLength = 40
            Me.columnNumero_Envio.AllowDBNull = false
            Me.columnNumero_Envio.MaxLength = 20
            Me.columnCodigo_Postal_Envio.AllowDBNull = false
            Me.columnCodigo_Postal_Envio.MaxLength = 10
            Me.columnPoblacion_Envio.AllowDBNull = false
            Me.columnPoblacion_Envio.MaxLength = 40
            Me.columnTel_Fijo_Envio.AllowDBNull = false
            Me.columnTel_Fijo_Envio.MaxLength = 15
            Me.columnTel_Movil_Envio.AllowDBNull = false
            Me.columnTel_Movil_Envio.MaxLength = 15
            Me.columnEntrega_Cliente.AllowDBNull = false
            Me.columnNota_Ultimo_Pedido1.AllowDBNull = false
            Me.columnNota_Ultimo_Pedido1.MaxLength = 35
            Me.columnNota_Ultimo_Pedido2.AllowDBNull = false
            Me.columnNota_Ultimo_Pedido2.MaxLength = 35
            Me.columnNota_Ultimo_Pedido3.AllowDBNull = false
            Me.columnNota_Ultimo_Pedido3.MaxLength = 35
            Me.columnNota_Ultimo_Pedido4.AllowDBNull = false
            Me.columnNota_Ultimo_Pedido4.MaxLength = 35
            Me.columnTipo_Ultimo_Consumo.AllowDBNull = false
            Me.columnNumero_Ultimo_Consumo.AllowDBNull = false
            Me.columnTerminal_Ultimo_Consumo.AllowDBNull = false
            Me.columnFecha_Ultimo_Consumo.AllowDBNull = false
            Me.columnImporte_Ultimo_Consumo.AllowDBNull = false
            Me.columnTotal_Ventas_Mes.AllowDBNull = false
            Me.columnNumero_Ventas_Mes.AllowDBNull = false
            Me.columnMes_Ventas.AllowDBNull = false
            Me.columnTotal_Ventas_Anyo.AllowDBNull = false
            Me.columnNumero_Ventas_Anyo.AllowDBNull = false
            Me.columnAnyo_Ventas.AllowDBNull = false
            Me.columnTotal_Ventas.AllowDBNull = false
            Me.columnNumero_Ventas.AllowDBNull = false
            Me.columnCodigo_Pulsera.AllowDBNull = false
            Me.columnCodigo_Pulsera.MaxLength = 40
            Me.columnPerfil_Plus.AllowDBNull = false
            Me.columnE_Mail.AllowDBNull = false
            Me.columnE_Mail.MaxLength = 60
            Me.columnEnviar_Documentacion_Email.AllowDBNull = false
            Me.columnTipoDocumento_Cliente.AllowDBNull = false
            Me.columnSerie_Ultimo_Consumo.AllowDBNull = false
            Me.columnSerie_Ultimo_Consumo.MaxLength = 50
            Me.columnCodigoPaisResidencia_Cliente.AllowDBNull = false
            Me.columnNombre_Fiscal_Largo.AllowDBNull = false
            Me.columnNombre_Fiscal_Largo.MaxLength = 120
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewClientes_SDORow() As Clientes_SDORow
            Return CType(Me.NewRow,Clientes_SDORow)
        End Function
        
    End Class
    
End Class
