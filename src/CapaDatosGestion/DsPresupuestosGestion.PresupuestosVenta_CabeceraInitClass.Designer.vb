Option Strict Off
Option Explicit On

Partial Public Class DsPresupuestosGestion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PresupuestosVenta_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of PresupuestosVenta_CabeceraRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Presupuesto = New Global.System.Data.DataColumn("Num_Presupuesto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Presupuesto)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnFecha_Presupuesto = New Global.System.Data.DataColumn("Fecha_Presupuesto", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Presupuesto)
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
            Me.columnTotal_Presupuesto = New Global.System.Data.DataColumn("Total_Presupuesto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Presupuesto)
            Me.columnDelegacion = New Global.System.Data.DataColumn("Delegacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelegacion)
            Me.columnAgencia_Transporte = New Global.System.Data.DataColumn("Agencia_Transporte", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgencia_Transporte)
            Me.columnNotas_Presupuesto1 = New Global.System.Data.DataColumn("Notas_Presupuesto1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Presupuesto1)
            Me.columnNotas_Presupuesto2 = New Global.System.Data.DataColumn("Notas_Presupuesto2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Presupuesto2)
            Me.columnNotas_Presupuesto3 = New Global.System.Data.DataColumn("Notas_Presupuesto3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Presupuesto3)
            Me.columnNotas_Presupuesto4 = New Global.System.Data.DataColumn("Notas_Presupuesto4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Presupuesto4)
            Me.columnNotas_Presupuesto5 = New Global.System.Data.DataColumn("Notas_Presupuesto5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas_Presupuesto5)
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
            Me.columnTraspasado_Pedido = New Global.System.Data.DataColumn("Traspasado_Pedido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTraspasado_Pedido)
            Me.columnTraspasado_Albaran = New Global.System.Data.DataColumn("Traspasado_Albaran", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTraspasado_Albaran)
            Me.columnTotal_Beneficio_UPC = New Global.System.Data.DataColumn("Total_Beneficio_UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Beneficio_UPC)
            Me.columnTotal_Beneficio_PMC = New Global.System.Data.DataColumn("Total_Beneficio_PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Beneficio_PMC)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnNum_Presupuesto}, true))
            Me.columnSerie.AllowDBNull = false
            Me.columnSerie.MaxLength = 6
            Me.columnNum_Presupuesto.AllowDBNull = false
            Me.columnCodigo_Cliente.AllowDBNull = false
            Me.columnFecha_Presupuesto.AllowDBNull = false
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
            Me.columnTotal_Presupuesto.AllowDBNull = false
            Me.columnDelegacion.AllowDBNull = false
            Me.columnAgencia_Transporte.AllowDBNull = false
            Me.columnNotas_Presupuesto1.AllowDBNull = false
            Me.columnNotas_Presupuesto1.MaxLength = 50
            Me.columnNotas_Presupuesto2.AllowDBNull = false
            Me.columnNotas_Presupuesto2.MaxLength = 50
            Me.columnNotas_Presupuesto3.AllowDBNull = false
            Me.columnNotas_Presupuesto3.MaxLength = 50
            Me.columnNotas_Presupuesto4.AllowDBNull = false
            Me.columnNotas_Presupuesto4.MaxLength = 50
            Me.columnNotas_Presupuesto5.AllowDBNull = false
            Me.columnNotas_Presupuesto5.MaxLength = 50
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
            Me.columnTraspasado_Pedido.AllowDBNull = false
            Me.columnTraspasado_Albaran.AllowDBNull = false
            Me.columnTotal_Beneficio_UPC.AllowDBNull = false
            Me.columnTotal_Beneficio_PMC.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewPresupuestosVenta_CabeceraRow() As PresupuestosVenta_CabeceraRow
            Return CType(Me.NewRow,PresupuestosVenta_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PresupuestosVenta_CabeceraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PresupuestosVenta_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PresupuestosVenta_CabeceraRowChangedEvent) Is Nothing) Then
                RaiseEvent PresupuestosVenta_CabeceraRowChanged(Me, New PresupuestosVenta_CabeceraRowChangeEvent(CType(e.Row,PresupuestosVenta_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PresupuestosVenta_CabeceraRowChangingEvent) Is Nothing) Then
                RaiseEvent PresupuestosVenta_CabeceraRowChanging(Me, New PresupuestosVenta_CabeceraRowChangeEvent(CType(e.Row,PresupuestosVenta_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PresupuestosVenta_CabeceraRowDeletedEvent) Is Nothing) Then
                RaiseEvent PresupuestosVenta_CabeceraRowDeleted(Me, New PresupuestosVenta_CabeceraRowChangeEvent(CType(e.Row,PresupuestosVenta_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PresupuestosVenta_CabeceraRowDeletingEvent) Is Nothing) Then
                RaiseEvent PresupuestosVenta_CabeceraRowDeleting(Me, New PresupuestosVenta_CabeceraRowChangeEvent(CType(e.Row,PresupuestosVenta_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovePresupuestosVenta_CabeceraRow(ByVal row As PresupuestosVenta_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsPresupuestosGestion = New DsPresupuestosGestion()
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
            attribute2.FixedValue = "PresupuestosVenta_CabeceraDataTable"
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
    
End Class
