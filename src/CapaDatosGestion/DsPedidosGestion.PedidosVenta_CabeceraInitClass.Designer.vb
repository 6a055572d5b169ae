Option Strict Off
Option Explicit On

Partial Public Class DsPedidosGestion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PedidosVenta_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of PedidosVenta_CabeceraRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySerieNum_Pedido(ByVal Serie As String, ByVal Num_Pedido As Decimal) As PedidosVenta_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Serie, Num_Pedido}),PedidosVenta_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PedidosVenta_CabeceraDataTable = CType(MyBase.Clone,PedidosVenta_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PedidosVenta_CabeceraDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Pedido = MyBase.Columns("Num_Pedido")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnFecha_Pedido = MyBase.Columns("Fecha_Pedido")
            Me.columnRepresentante = MyBase.Columns("Representante")
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnCod_Iva1 = MyBase.Columns("Cod_Iva1")
            Me.columnPorcen_Iva1 = MyBase.Columns("Porcen_Iva1")
            Me.columnPorcen_Rec1 = MyBase.Columns("Porcen_Rec1")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnImpor_Iva1 = MyBase.Columns("Impor_Iva1")
            Me.columnImpor_Rec1 = MyBase.Columns("Impor_Rec1")
            Me.columnCod_Iva2 = MyBase.Columns("Cod_Iva2")
            Me.columnPorcen_Iva2 = MyBase.Columns("Porcen_Iva2")
            Me.columnPorcen_Rec2 = MyBase.Columns("Porcen_Rec2")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnImpor_Iva2 = MyBase.Columns("Impor_Iva2")
            Me.columnImpor_Rec2 = MyBase.Columns("Impor_Rec2")
            Me.columnCod_Iva3 = MyBase.Columns("Cod_Iva3")
            Me.columnPorcen_Iva3 = MyBase.Columns("Porcen_Iva3")
            Me.columnPorcen_Rec3 = MyBase.Columns("Porcen_Rec3")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnImpor_Iva3 = MyBase.Columns("Impor_Iva3")
            Me.columnImpor_Rec3 = MyBase.Columns("Impor_Rec3")
            Me.columnCod_Iva4 = MyBase.Columns("Cod_Iva4")
            Me.columnPorcen_Iva4 = MyBase.Columns("Porcen_Iva4")
            Me.columnPorcen_Rec4 = MyBase.Columns("Porcen_Rec4")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnImpor_Iva4 = MyBase.Columns("Impor_Iva4")
            Me.columnImpor_Rec4 = MyBase.Columns("Impor_Rec4")
            Me.columnCod_Iva5 = MyBase.Columns("Cod_Iva5")
            Me.columnPorcen_Iva5 = MyBase.Columns("Porcen_Iva5")
            Me.columnPorcen_Rec5 = MyBase.Columns("Porcen_Rec5")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnImpor_Iva5 = MyBase.Columns("Impor_Iva5")
            Me.columnImpor_Rec5 = MyBase.Columns("Impor_Rec5")
            Me.columnTotal_Bases = MyBase.Columns("Total_Bases")
            Me.columnTotal_Ivas = MyBase.Columns("Total_Ivas")
            Me.columnTotal_Rec = MyBase.Columns("Total_Rec")
            Me.columnTotal_Pedido = MyBase.Columns("Total_Pedido")
            Me.columnDelegacion = MyBase.Columns("Delegacion")
            Me.columnAgencia_Transporte = MyBase.Columns("Agencia_Transporte")
            Me.columnNotas_Pedido1 = MyBase.Columns("Notas_Pedido1")
            Me.columnNotas_Pedido2 = MyBase.Columns("Notas_Pedido2")
            Me.columnNotas_Pedido3 = MyBase.Columns("Notas_Pedido3")
            Me.columnNotas_Pedido4 = MyBase.Columns("Notas_Pedido4")
            Me.columnNotas_Pedido5 = MyBase.Columns("Notas_Pedido5")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnDireccion1_Cliente = MyBase.Columns("Direccion1_Cliente")
            Me.columnDireccion2_Cliente = MyBase.Columns("Direccion2_Cliente")
            Me.columnCP_Cliente = MyBase.Columns("CP_Cliente")
            Me.columnPoblacion_Cliente = MyBase.Columns("Poblacion_Cliente")
            Me.columnProvincia_Cliente = MyBase.Columns("Provincia_Cliente")
            Me.columnNombre_Delegacion = MyBase.Columns("Nombre_Delegacion")
            Me.columnDireccion1_Delegacion = MyBase.Columns("Direccion1_Delegacion")
            Me.columnDireccion2_Delegacion = MyBase.Columns("Direccion2_Delegacion")
            Me.columnCP_Delegacion = MyBase.Columns("CP_Delegacion")
            Me.columnPoblacion_Delegacion = MyBase.Columns("Poblacion_Delegacion")
            Me.columnProvincia_Delegacion = MyBase.Columns("Provincia_Delegacion")
            Me.columnEMail_Delegacion = MyBase.Columns("EMail_Delegacion")
            Me.columnReferencia = MyBase.Columns("Referencia")
            Me.columnForma_Envio = MyBase.Columns("Forma_Envio")
            Me.columnNum_Bultos = MyBase.Columns("Num_Bultos")
            Me.columnTotal_Punto_Verde = MyBase.Columns("Total_Punto_Verde")
            Me.columnEstado_Pedido = MyBase.Columns("Estado_Pedido")
            Me.columnImporte_Pendiente_Servir = MyBase.Columns("Importe_Pendiente_Servir")
            Me.columnEnviado_Comunicaciones = MyBase.Columns("Enviado_Comunicaciones")
            Me.columnRecibido_Comunicaciones = MyBase.Columns("Recibido_Comunicaciones")
            Me.columnPedido_Cerrado = MyBase.Columns("Pedido_Cerrado")
            Me.columnTarifa_Venta = MyBase.Columns("Tarifa_Venta")
            Me.columnTelefono1 = MyBase.Columns("Telefono1")
            Me.columnTelefono2 = MyBase.Columns("Telefono2")
            Me.columnTelefonoMovil = MyBase.Columns("TelefonoMovil")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnE_Mail = MyBase.Columns("E_Mail")
            Me.columnTelefono1_Delegacion = MyBase.Columns("Telefono1_Delegacion")
            Me.columnTelefono2_Delegacion = MyBase.Columns("Telefono2_Delegacion")
            Me.columnTelefonoMovil_Delegacion = MyBase.Columns("TelefonoMovil_Delegacion")
            Me.columnFax_Delegacion = MyBase.Columns("Fax_Delegacion")
            Me.columnTotal_Beneficio_UPC = MyBase.Columns("Total_Beneficio_UPC")
            Me.columnTotal_Beneficio_PMC = MyBase.Columns("Total_Beneficio_PMC")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Pedido = New Global.System.Data.DataColumn("Num_Pedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Pedido)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnFecha_Pedido = New Global.System.Data.DataColumn("Fecha_Pedido", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Pedido)
            Me.columnRepresentante = New Global.System.Data.DataColumn("Representante", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepresentante)
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnCod_Iva1 = New Global.System.Data.DataColumn("Cod_Iva1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Iva1)
            Me.columnPorcen_Iva1 = New Global.System.Data.DataColumn("Porcen_Iva1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva1)
            Me.columnPorcen_Rec1 = New Global.System.Data.DataColumn("Porcen_Rec1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Rec1)
            Me.columnBase1 = New Global.System.Data.DataColumn("Base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase1)
            Me.columnImpor_Iva1 = New Global.System.Data.DataColumn("Impor_Iva1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva1)
            Me.columnImpor_Rec1 = New Global.System.Data.DataColumn("Impor_Rec1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Rec1)
            Me.columnCod_Iva2 = New Global.System.Data.DataColumn("Cod_Iva2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Iva2)
            Me.columnPorcen_Iva2 = New Global.System.Data.DataColumn("Porcen_Iva2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva2)
            Me.columnPorcen_Rec2 = New Global.System.Data.DataColumn("Porcen_Rec2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Rec2)
            Me.columnBase2 = New Global.System.Data.DataColumn("Base2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase2)
            Me.columnImpor_Iva2 = New Global.System.Data.DataColumn("Impor_Iva2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva2)
            Me.columnImpor_Rec2 = New Global.System.Data.DataColumn("Impor_Rec2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Rec2)
            Me.columnCod_Iva3 = New Global.System.Data.DataColumn("Cod_Iva3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Iva3)
            Me.columnPorcen_Iva3 = New Global.System.Data.DataColumn("Porcen_Iva3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva3)
            Me.columnPorcen_Rec3 = New Global.System.Data.DataColumn("Porcen_Rec3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Rec3)
            Me.columnBase3 = New Global.System.Data.DataColumn("Base3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase3)
            Me.columnImpor_Iva3 = New Global.System.Data.DataColumn("Impor_Iva3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva3)
            Me.columnImpor_Rec3 = New Global.System.Data.DataColumn("Impor_Rec3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Rec3)
            Me.columnCod_Iva4 = New Global.System.Data.DataColumn("Cod_Iva4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Iva4)
            Me.columnPorcen_Iva4 = New Global.System.Data.DataColumn("Porcen_Iva4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva4)
            Me.columnPorcen_Rec4 = New Global.System.Data.DataColumn("Porcen_Rec4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Rec4)
            Me.columnBase4 = New Global.System.Data.DataColumn("Base4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase4)
            Me.columnImpor_Iva4 = New Global.System.Data.DataColumn("Impor_Iva4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva4)
            Me.columnImpor_Rec4 = New Global.System.Data.DataColumn("Impor_Rec4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Rec4)
            Me.columnCod_Iva5 = New Global.System.Data.DataColumn("Cod_Iva5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Iva5)
            Me.columnPorcen_Iva5 = New Global.System.Data.DataColumn("Porcen_Iva5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva5)
            Me.columnPorcen_Rec5 = New Global.System.Data.DataColumn("Porcen_Rec5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Rec5)
            Me.columnBase5 = New Global.System.Data.DataColumn("Base5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase5)
            Me.columnImpor_Iva5 = New Global.System.Data.DataColumn("Impor_Iva5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva5)
            Me.columnImpor_Rec5 = New Global.System.Data.DataColumn("Impor_Rec5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Rec5)
            Me.columnTotal_Bases = New Global.System.Data.DataColumn("Total_Bases", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Bases)
            Me.columnTotal_Ivas = New Global.System.Data.DataColumn("Total_Ivas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Ivas)
            Me.columnTotal_Rec = New Global.System.Data.DataColumn("Total_Rec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Rec)
            Me.columnTotal_Pedido = New Global.System.Data.DataColumn("Total_Pedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Pedido)
            Me.columnDelegacion = New Global.System.Data.DataColumn("Delegacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelegacion)
            Me.columnAgencia_Transporte = New Global.System.Data.DataColumn("Agencia_Transporte", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgencia_Transporte)
            Me.columnNotas_Pedido1 = New Global.System.Data.DataColumn("Notas_Pedido1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Pedido1)
            Me.columnNotas_Pedido2 = New Global.System.Data.DataColumn("Notas_Pedido2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Pedido2)
            Me.columnNotas_Pedido3 = New Global.System.Data.DataColumn("Notas_Pedido3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Pedido3)
            Me.columnNotas_Pedido4 = New Global.System.Data.DataColumn("Notas_Pedido4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Pedido4)
            Me.columnNotas_Pedido5 = New Global.System.Data.DataColumn("Notas_Pedido5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Pedido5)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnDireccion1_Cliente = New Global.System.Data.DataColumn("Direccion1_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion1_Cliente)
            Me.columnDireccion2_Cliente = New Global.System.Data.DataColumn("Direccion2_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion2_Cliente)
            Me.columnCP_Cliente = New Global.System.Data.DataColumn("CP_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Cliente)
            Me.columnPoblacion_Cliente = New Global.System.Data.DataColumn("Poblacion_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Cliente)
            Me.columnProvincia_Cliente = New Global.System.Data.DataColumn("Provincia_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia_Cliente)
            Me.columnNombre_Delegacion = New Global.System.Data.DataColumn("Nombre_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Delegacion)
            Me.columnDireccion1_Delegacion = New Global.System.Data.DataColumn("Direccion1_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion1_Delegacion)
            Me.columnDireccion2_Delegacion = New Global.System.Data.DataColumn("Direccion2_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion2_Delegacion)
            Me.columnCP_Delegacion = New Global.System.Data.DataColumn("CP_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Delegacion)
            Me.columnPoblacion_Delegacion = New Global.System.Data.DataColumn("Poblacion_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Delegacion)
            Me.columnProvincia_Delegacion = New Global.System.Data.DataColumn("Provincia_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia_Delegacion)
            Me.columnEMail_Delegacion = New Global.System.Data.DataColumn("EMail_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail_Delegacion)
            Me.columnReferencia = New Global.System.Data.DataColumn("Referencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia)
            Me.columnForma_Envio = New Global.System.Data.DataColumn("Forma_Envio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Envio)
            Me.columnNum_Bultos = New Global.System.Data.DataColumn("Num_Bultos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Bultos)
            Me.columnTotal_Punto_Verde = New Global.System.Data.DataColumn("Total_Punto_Verde", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Punto_Verde)
            Me.columnEstado_Pedido = New Global.System.Data.DataColumn("Estado_Pedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado_Pedido)
            Me.columnImporte_Pendiente_Servir = New Global.System.Data.DataColumn("Importe_Pendiente_Servir", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Pendiente_Servir)
            Me.columnEnviado_Comunicaciones = New Global.System.Data.DataColumn("Enviado_Comunicaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnviado_Comunicaciones)
            Me.columnRecibido_Comunicaciones = New Global.System.Data.DataColumn("Recibido_Comunicaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibido_Comunicaciones)
            Me.columnPedido_Cerrado = New Global.System.Data.DataColumn("Pedido_Cerrado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedido_Cerrado)
            Me.columnTarifa_Venta = New Global.System.Data.DataColumn("Tarifa_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifa_Venta)
            Me.columnTelefono1 = New Global.System.Data.DataColumn("Telefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1)
            Me.columnTelefono2 = New Global.System.Data.DataColumn("Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2)
            Me.columnTelefonoMovil = New Global.System.Data.DataColumn("TelefonoMovil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonoMovil)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnE_Mail = New Global.System.Data.DataColumn("E_Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Mail)
            Me.columnTelefono1_Delegacion = New Global.System.Data.DataColumn("Telefono1_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1_Delegacion)
            Me.columnTelefono2_Delegacion = New Global.System.Data.DataColumn("Telefono2_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2_Delegacion)
            Me.columnTelefonoMovil_Delegacion = New Global.System.Data.DataColumn("TelefonoMovil_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonoMovil_Delegacion)
            Me.columnFax_Delegacion = New Global.System.Data.DataColumn("Fax_Delegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax_Delegacion)
            Me.columnTotal_Beneficio_UPC = New Global.System.Data.DataColumn("Total_Beneficio_UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Beneficio_UPC)
            Me.columnTotal_Beneficio_PMC = New Global.System.Data.DataColumn("Total_Beneficio_PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Beneficio_PMC)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnNum_Pedido}, true))
            Me.columnSerie.AllowDBNull = false
            Me.columnSerie.MaxLength = 6
            Me.columnNum_Pedido.AllowDBNull = false
            Me.columnCodigo_Cliente.AllowDBNull = false
            Me.columnFecha_Pedido.AllowDBNull = false
            Me.columnRepresentante.AllowDBNull = false
            Me.columnForma_Pago.AllowDBNull = false
            Me.columnCod_Iva1.AllowDBNull = false
            Me.columnPorcen_Iva1.AllowDBNull = false
            Me.columnPorcen_Rec1.AllowDBNull = false
            Me.columnBase1.AllowDBNull = false
            Me.columnImpor_Iva1.AllowDBNull = false
            Me.columnImpor_Rec1.AllowDBNull = false
            Me.columnCod_Iva2.AllowDBNull = false
            Me.columnPorcen_Iva2.AllowDBNull = false
            Me.columnPorcen_Rec2.AllowDBNull = false
            Me.columnBase2.AllowDBNull = false
            Me.columnImpor_Iva2.AllowDBNull = false
            Me.columnImpor_Rec2.AllowDBNull = false
            Me.columnCod_Iva3.AllowDBNull = false
            Me.columnPorcen_Iva3.AllowDBNull = false
            Me.columnPorcen_Rec3.AllowDBNull = false
            Me.columnBase3.AllowDBNull = false
            Me.columnImpor_Iva3.AllowDBNull = false
            Me.columnImpor_Rec3.AllowDBNull = false
            Me.columnCod_Iva4.AllowDBNull = false
            Me.columnPorcen_Iva4.AllowDBNull = false
            Me.columnPorcen_Rec4.AllowDBNull = false
            Me.columnBase4.AllowDBNull = false
            Me.columnImpor_Iva4.AllowDBNull = false
            Me.columnImpor_Rec4.AllowDBNull = false
            Me.columnCod_Iva5.AllowDBNull = false
            Me.columnPorcen_Iva5.AllowDBNull = false
            Me.columnPorcen_Rec5.AllowDBNull = false
            Me.columnBase5.AllowDBNull = false
            Me.columnImpor_Iva5.AllowDBNull = false
            Me.columnImpor_Rec5.AllowDBNull = false
            Me.columnTotal_Bases.AllowDBNull = false
            Me.columnTotal_Ivas.AllowDBNull = false
            Me.columnTotal_Rec.AllowDBNull = false
            Me.columnTotal_Pedido.AllowDBNull = false
            Me.columnDelegacion.AllowDBNull = false
            Me.columnAgencia_Transporte.AllowDBNull = false
            Me.columnNotas_Pedido1.AllowDBNull = false
            Me.columnNotas_Pedido1.MaxLength = 50
            Me.columnNotas_Pedido2.AllowDBNull = false
            Me.columnNotas_Pedido2.MaxLength = 50
            Me.columnNotas_Pedido3.AllowDBNull = false
            Me.columnNotas_Pedido3.MaxLength = 50
            Me.columnNotas_Pedido4.AllowDBNull = false
            Me.columnNotas_Pedido4.MaxLength = 50
            Me.columnNotas_Pedido5.AllowDBNull = false
            Me.columnNotas_Pedido5.MaxLength = 50
            Me.columnNombre_Cliente.AllowDBNull = false
            Me.columnNombre_Cliente.MaxLength = 40
            Me.columnDireccion1_Cliente.AllowDBNull = false
            Me.columnDireccion1_Cliente.MaxLength = 40
            Me.columnDireccion2_Cliente.AllowDBNull = false
            Me.columnDireccion2_Cliente.MaxLength = 40
            Me.columnCP_Cliente.AllowDBNull = false
            Me.columnCP_Cliente.MaxLength = 10
            Me.columnPoblacion_Cliente.AllowDBNull = false
            Me.columnPoblacion_Cliente.MaxLength = 40
            Me.columnProvincia_Cliente.AllowDBNull = false
            Me.columnProvincia_Cliente.MaxLength = 40
            Me.columnNombre_Delegacion.AllowDBNull = false
            Me.columnNombre_Delegacion.MaxLength = 40
            Me.columnDireccion1_Delegacion.AllowDBNull = false
            Me.columnDireccion1_Delegacion.MaxLength = 40
            Me.columnDireccion2_Delegacion.AllowDBNull = false
            Me.columnDireccion2_Delegacion.MaxLength = 40
            Me.columnCP_Delegacion.AllowDBNull = false
            Me.columnCP_Delegacion.MaxLength = 10
            Me.columnPoblacion_Delegacion.AllowDBNull = false
            Me.columnPoblacion_Delegacion.MaxLength = 40
            Me.columnProvincia_Delegacion.AllowDBNull = false
            Me.columnProvincia_Delegacion.MaxLength = 40
            Me.columnEMail_Delegacion.AllowDBNull = false
            Me.columnEMail_Delegacion.MaxLength = 60
            Me.columnReferencia.AllowDBNull = false
            Me.columnReferencia.MaxLength = 30
            Me.columnForma_Envio.AllowDBNull = false
            Me.columnForma_Envio.MaxLength = 30
            Me.columnNum_Bultos.AllowDBNull = false
            Me.columnTotal_Punto_Verde.AllowDBNull = false
            Me.columnEstado_Pedido.AllowDBNull = false
            Me.columnImporte_Pendiente_Servir.AllowDBNull = false
            Me.columnEnviado_Comunicaciones.AllowDBNull = false
            Me.columnRecibido_Comunicaciones.AllowDBNull = false
            Me.columnPedido_Cerrado.AllowDBNull = false
            Me.columnTarifa_Venta.AllowDBNull = false
            Me.columnTelefono1.AllowDBNull = false
            Me.columnTelefono1.MaxLength = 15
            Me.columnTelefono2.AllowDBNull = false
            Me.columnTelefono2.MaxLength = 15
            Me.columnTelefonoMovil.AllowDBNull = false
            Me.columnTelefonoMovil.MaxLength = 15
            Me.columnFax.AllowDBNull = false
            Me.columnFax.MaxLength = 15
            Me.columnE_Mail.AllowDBNull = false
            Me.columnE_Mail.MaxLength = 60
            Me.columnTelefono1_Delegacion.AllowDBNull = false
            Me.columnTelefono1_Delegacion.MaxLength = 15
            Me.columnTelefono2_Delegacion.AllowDBNull = false
            Me.columnTelefono2_Delegacion.MaxLength = 15
            Me.columnTelefonoMovil_Delegacion.AllowDBNull = false
            Me.columnTelefonoMovil_Delegacion.MaxLength = 15
            Me.columnFax_Delegacion.AllowDBNull = false
            Me.columnFax_Delegacion.MaxLength = 15
            Me.columnTotal_Beneficio_UPC.AllowDBNull = false
            Me.columnTotal_Beneficio_PMC.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewPedidosVenta_CabeceraRow() As PedidosVenta_CabeceraRow
            Return CType(Me.NewRow,PedidosVenta_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PedidosVenta_CabeceraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PedidosVenta_CabeceraRow)
        End Function
        
    End Class
    
End Class
