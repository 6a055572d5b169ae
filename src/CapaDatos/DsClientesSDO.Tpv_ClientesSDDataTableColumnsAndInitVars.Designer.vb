Partial Public Class DsClientesSDO
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tpv_ClientesSDDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tpv_ClientesSDRow)
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnCodigo_Calle_Envio As Global.System.Data.DataColumn
        
        Private columnDireccion_Envio As Global.System.Data.DataColumn
        
        Private columnNumero_Envio As Global.System.Data.DataColumn
        
        Private columnCodigo_Zona_Envio As Global.System.Data.DataColumn
        
        Private columnDescripcion_Zona_Envio As Global.System.Data.DataColumn
        
        Private columnCodigo_Postal_Envio As Global.System.Data.DataColumn
        
        Private columnPoblacion_Envio As Global.System.Data.DataColumn
        
        Private columnTel_Fijo_Envio As Global.System.Data.DataColumn
        
        Private columnTel_Movil_Envio As Global.System.Data.DataColumn
        
        Private columnTel_Fijo As Global.System.Data.DataColumn
        
        Private columnTel_Movil As Global.System.Data.DataColumn
        
        Private columnNif As Global.System.Data.DataColumn
        
        Private columnEntrega_Cliente As Global.System.Data.DataColumn
        
        Private columnNota_Ultimo_Pedido1 As Global.System.Data.DataColumn
        
        Private columnNota_Ultimo_Pedido2 As Global.System.Data.DataColumn
        
        Private columnNota_Ultimo_Pedido3 As Global.System.Data.DataColumn
        
        Private columnNota_Ultimo_Pedido4 As Global.System.Data.DataColumn
        
        Private columnTipo_Oferta_Calle As Global.System.Data.DataColumn
        
        Private columnTipo_Precio_Oferta_Calle As Global.System.Data.DataColumn
        
        Private columnDto_Oferta_Calle As Global.System.Data.DataColumn
        
        Private columnTipo_Oferta_Zona As Global.System.Data.DataColumn
        
        Private columnTipo_Precio_Oferta_Zona As Global.System.Data.DataColumn
        
        Private columnDto_Oferta_Zona As Global.System.Data.DataColumn
        
        Private columnCodigo_Zona As Global.System.Data.DataColumn
        
        Private columnCodigo_Calle As Global.System.Data.DataColumn
        
        Private columnDireccion As Global.System.Data.DataColumn
        
        Private columnNumero As Global.System.Data.DataColumn
        
        Private columnCodigo_Postal As Global.System.Data.DataColumn
        
        Private columnPoblacion As Global.System.Data.DataColumn
        
        Private columnTipo_Ultimo_Consumo As Global.System.Data.DataColumn
        
        Private columnNumero_Ultimo_Consumo As Global.System.Data.DataColumn
        
        Private columnTerminal_Ultimo_Consumo As Global.System.Data.DataColumn
        
        Private columnFecha_Ultimo_Consumo As Global.System.Data.DataColumn
        
        Private columnImporte_Ultimo_Consumo As Global.System.Data.DataColumn
        
        Private columnTotal_Ventas_Mes As Global.System.Data.DataColumn
        
        Private columnNumero_Ventas_Mes As Global.System.Data.DataColumn
        
        Private columnMes_Ventas As Global.System.Data.DataColumn
        
        Private columnTotal_Ventas_Anyo As Global.System.Data.DataColumn
        
        Private columnNumero_Ventas_Anyo As Global.System.Data.DataColumn
        
        Private columnAnyo_Ventas As Global.System.Data.DataColumn
        
        Private columnTotal_Ventas As Global.System.Data.DataColumn
        
        Private columnNumero_Ventas As Global.System.Data.DataColumn
        
        Private columnPerfil_Plus As Global.System.Data.DataColumn
        
        Private columnE_Mail As Global.System.Data.DataColumn
        
        Private columnEnviar_Documentacion_Email As Global.System.Data.DataColumn
        
        Private columnTipoDocumento_Cliente As Global.System.Data.DataColumn
        
        Private columnSerie_Ultimo_Consumo As Global.System.Data.DataColumn
        
        Private columnCodigoPaisResidencia_Cliente As Global.System.Data.DataColumn
        
        Private columnNombre_Fiscal_Largo As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Tpv_ClientesSDRowChanging As Tpv_ClientesSDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Tpv_ClientesSDRowChanged As Tpv_ClientesSDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Tpv_ClientesSDRowDeleting As Tpv_ClientesSDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Tpv_ClientesSDRowDeleted As Tpv_ClientesSDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddTpv_ClientesSDRow(ByVal row As Tpv_ClientesSDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddTpv_ClientesSDRow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Nombre As String,  _
                    ByVal Codigo_Calle_Envio As Decimal,  _
                    ByVal Direccion_Envio As String,  _
                    ByVal Numero_Envio As String,  _
                    ByVal Codigo_Zona_Envio As Decimal,  _
                    ByVal Descripcion_Zona_Envio As String,  _
                    ByVal Codigo_Postal_Envio As String,  _
                    ByVal Poblacion_Envio As String,  _
                    ByVal Tel_Fijo_Envio As String,  _
                    ByVal Tel_Movil_Envio As String,  _
                    ByVal Tel_Fijo As String,  _
                    ByVal Tel_Movil As String,  _
                    ByVal Nif As String,  _
                    ByVal Entrega_Cliente As Decimal,  _
                    ByVal Nota_Ultimo_Pedido1 As String,  _
                    ByVal Nota_Ultimo_Pedido2 As String,  _
                    ByVal Nota_Ultimo_Pedido3 As String,  _
                    ByVal Nota_Ultimo_Pedido4 As String,  _
                    ByVal Tipo_Oferta_Calle As Decimal,  _
                    ByVal Tipo_Precio_Oferta_Calle As Decimal,  _
                    ByVal Dto_Oferta_Calle As Decimal,  _
                    ByVal Tipo_Oferta_Zona As Decimal,  _
                    ByVal Tipo_Precio_Oferta_Zona As Decimal,  _
                    ByVal Dto_Oferta_Zona As Decimal,  _
                    ByVal Codigo_Zona As Decimal,  _
                    ByVal Codigo_Calle As Decimal,  _
                    ByVal Direccion As String,  _
                    ByVal Numero As String,  _
                    ByVal Codigo_Postal As String,  _
                    ByVal Poblacion As String,  _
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
                    ByVal Perfil_Plus As Decimal,  _
                    ByVal E_Mail As String,  _
                    ByVal Enviar_Documentacion_Email As Boolean,  _
                    ByVal TipoDocumento_Cliente As Decimal,  _
                    ByVal Serie_Ultimo_Consumo As String,  _
                    ByVal CodigoPaisResidencia_Cliente As Integer,  _
                    ByVal Nombre_Fiscal_Largo As String) As Tpv_ClientesSDRow
            Dim rowTpv_ClientesSDRow As Tpv_ClientesSDRow = CType(Me.NewRow,Tpv_ClientesSDRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Nombre, Codigo_Calle_Envio, Direccion_Envio, Numero_Envio, Codigo_Zona_Envio, Descripcion_Zona_Envio, Codigo_Postal_Envio, Poblacion_Envio, Tel_Fijo_Envio, Tel_Movil_Envio, Tel_Fijo, Tel_Movil, Nif, Entrega_Cliente, Nota_Ultimo_Pedido1, Nota_Ultimo_Pedido2, Nota_Ultimo_Pedido3, Nota_Ultimo_Pedido4, Tipo_Oferta_Calle, Tipo_Precio_Oferta_Calle, Dto_Oferta_Calle, Tipo_Oferta_Zona, Tipo_Precio_Oferta_Zona, Dto_Oferta_Zona, Codigo_Zona, Codigo_Calle, Direccion, Numero, Codigo_Postal, Poblacion, Tipo_Ultimo_Consumo, Numero_Ultimo_Consumo, Terminal_Ultimo_Consumo, Fecha_Ultimo_Consumo, Importe_Ultimo_Consumo, Total_Ventas_Mes, Numero_Ventas_Mes, Mes_Ventas, Total_Ventas_Anyo, Numero_Ventas_Anyo, Anyo_Ventas, Total_Ventas, Numero_Ventas, Perfil_Plus, E_Mail, Enviar_Documentacion_Email, TipoDocumento_Cliente, Serie_Ultimo_Consumo, CodigoPaisResidencia_Cliente, Nombre_Fiscal_Largo}
            rowTpv_ClientesSDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTpv_ClientesSDRow)
            Return rowTpv_ClientesSDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodigo(ByVal Codigo As Decimal) As Tpv_ClientesSDRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Tpv_ClientesSDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tpv_ClientesSDDataTable = CType(MyBase.Clone,Tpv_ClientesSDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tpv_ClientesSDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnCodigo_Calle_Envio = MyBase.Columns("Codigo_Calle_Envio")
            Me.columnDireccion_Envio = MyBase.Columns("Direccion_Envio")
            Me.columnNumero_Envio = MyBase.Columns("Numero_Envio")
            Me.columnCodigo_Zona_Envio = MyBase.Columns("Codigo_Zona_Envio")
            Me.columnDescripcion_Zona_Envio = MyBase.Columns("Descripcion_Zona_Envio")
            Me.columnCodigo_Postal_Envio = MyBase.Columns("Codigo_Postal_Envio")
            Me.columnPoblacion_Envio = MyBase.Columns("Poblacion_Envio")
            Me.columnTel_Fijo_Envio = MyBase.Columns("Tel_Fijo_Envio")
            Me.columnTel_Movil_Envio = MyBase.Columns("Tel_Movil_Envio")
            Me.columnTel_Fijo = MyBase.Columns("Tel_Fijo")
            Me.columnTel_Movil = MyBase.Columns("Tel_Movil")
            Me.columnNif = MyBase.Columns("Nif")
            Me.columnEntrega_Cliente = MyBase.Columns("Entrega_Cliente")
            Me.columnNota_Ultimo_Pedido1 = MyBase.Columns("Nota_Ultimo_Pedido1")
            Me.columnNota_Ultimo_Pedido2 = MyBase.Columns("Nota_Ultimo_Pedido2")
            Me.columnNota_Ultimo_Pedido3 = MyBase.Columns("Nota_Ultimo_Pedido3")
            Me.columnNota_Ultimo_Pedido4 = MyBase.Columns("Nota_Ultimo_Pedido4")
            Me.columnTipo_Oferta_Calle = MyBase.Columns("Tipo_Oferta_Calle")
            Me.columnTipo_Precio_Oferta_Calle = MyBase.Columns("Tipo_Precio_Oferta_Calle")
            Me.columnDto_Oferta_Calle = MyBase.Columns("Dto_Oferta_Calle")
            Me.columnTipo_Oferta_Zona = MyBase.Columns("Tipo_Oferta_Zona")
            Me.columnTipo_Precio_Oferta_Zona = MyBase.Columns("Tipo_Precio_Oferta_Zona")
            Me.columnDto_Oferta_Zona = MyBase.Columns("Dto_Oferta_Zona")
            Me.columnCodigo_Zona = MyBase.Columns("Codigo_Zona")
            Me.columnCodigo_Calle = MyBase.Columns("Codigo_Calle")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnCodigo_Postal = MyBase.Columns("Codigo_Postal")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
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
            Me.columnPerfil_Plus = MyBase.Columns("Perfil_Plus")
            Me.columnE_Mail = MyBase.Columns("E_Mail")
            Me.columnEnviar_Documentacion_Email = MyBase.Columns("Enviar_Documentacion_Email")
            Me.columnTipoDocumento_Cliente = MyBase.Columns("TipoDocumento_Cliente")
            Me.columnSerie_Ultimo_Consumo = MyBase.Columns("Serie_Ultimo_Consumo")
            Me.columnCodigoPaisResidencia_Cliente = MyBase.Columns("CodigoPaisResidencia_Cliente")
            Me.columnNombre_Fiscal_Largo = MyBase.Columns("Nombre_Fiscal_Largo")
        End Sub
        
    End Class
    
End Class
