Option Strict Off
Option Explicit On

Partial Public Class DsPresupuestosGestion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PresupuestosVenta_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of PresupuestosVenta_CabeceraRow)
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnNum_Presupuesto As Global.System.Data.DataColumn
        
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        
        Private columnFecha_Presupuesto As Global.System.Data.DataColumn
        
        Private columnRepresentante As Global.System.Data.DataColumn
        
        Private columnForma_Pago As Global.System.Data.DataColumn
        
        Private columnCod_Iva1 As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva1 As Global.System.Data.DataColumn
        
        Private columnPorcen_Rec1 As Global.System.Data.DataColumn
        
        Private columnBase1 As Global.System.Data.DataColumn
        
        Private columnImpor_Iva1 As Global.System.Data.DataColumn
        
        Private columnImpor_Rec1 As Global.System.Data.DataColumn
        
        Private columnCod_Iva2 As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva2 As Global.System.Data.DataColumn
        
        Private columnPorcen_Rec2 As Global.System.Data.DataColumn
        
        Private columnBase2 As Global.System.Data.DataColumn
        
        Private columnImpor_Iva2 As Global.System.Data.DataColumn
        
        Private columnImpor_Rec2 As Global.System.Data.DataColumn
        
        Private columnCod_Iva3 As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva3 As Global.System.Data.DataColumn
        
        Private columnPorcen_Rec3 As Global.System.Data.DataColumn
        
        Private columnBase3 As Global.System.Data.DataColumn
        
        Private columnImpor_Iva3 As Global.System.Data.DataColumn
        
        Private columnImpor_Rec3 As Global.System.Data.DataColumn
        
        Private columnCod_Iva4 As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva4 As Global.System.Data.DataColumn
        
        Private columnPorcen_Rec4 As Global.System.Data.DataColumn
        
        Private columnBase4 As Global.System.Data.DataColumn
        
        Private columnImpor_Iva4 As Global.System.Data.DataColumn
        
        Private columnImpor_Rec4 As Global.System.Data.DataColumn
        
        Private columnCod_Iva5 As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva5 As Global.System.Data.DataColumn
        
        Private columnPorcen_Rec5 As Global.System.Data.DataColumn
        
        Private columnBase5 As Global.System.Data.DataColumn
        
        Private columnImpor_Iva5 As Global.System.Data.DataColumn
        
        Private columnImpor_Rec5 As Global.System.Data.DataColumn
        
        Private columnTotal_Bases As Global.System.Data.DataColumn
        
        Private columnTotal_Ivas As Global.System.Data.DataColumn
        
        Private columnTotal_Rec As Global.System.Data.DataColumn
        
        Private columnTotal_Presupuesto As Global.System.Data.DataColumn
        
        Private columnDelegacion As Global.System.Data.DataColumn
        
        Private columnAgencia_Transporte As Global.System.Data.DataColumn
        
        Private columnNotas_Presupuesto1 As Global.System.Data.DataColumn
        
        Private columnNotas_Presupuesto2 As Global.System.Data.DataColumn
        
        Private columnNotas_Presupuesto3 As Global.System.Data.DataColumn
        
        Private columnNotas_Presupuesto4 As Global.System.Data.DataColumn
        
        Private columnNotas_Presupuesto5 As Global.System.Data.DataColumn
        
        Private columnNombre_Cliente As Global.System.Data.DataColumn
        
        Private columnDireccion1_Cliente As Global.System.Data.DataColumn
        
        Private columnDireccion2_Cliente As Global.System.Data.DataColumn
        
        Private columnCP_Cliente As Global.System.Data.DataColumn
        
        Private columnPoblacion_Cliente As Global.System.Data.DataColumn
        
        Private columnProvincia_Cliente As Global.System.Data.DataColumn
        
        Private columnNombre_Delegacion As Global.System.Data.DataColumn
        
        Private columnDireccion1_Delegacion As Global.System.Data.DataColumn
        
        Private columnDireccion2_Delegacion As Global.System.Data.DataColumn
        
        Private columnCP_Delegacion As Global.System.Data.DataColumn
        
        Private columnPoblacion_Delegacion As Global.System.Data.DataColumn
        
        Private columnProvincia_Delegacion As Global.System.Data.DataColumn
        
        Private columnEMail_Delegacion As Global.System.Data.DataColumn
        
        Private columnReferencia As Global.System.Data.DataColumn
        
        Private columnForma_Envio As Global.System.Data.DataColumn
        
        Private columnNum_Bultos As Global.System.Data.DataColumn
        
        Private columnTotal_Punto_Verde As Global.System.Data.DataColumn
        
        Private columnTarifa_Venta As Global.System.Data.DataColumn
        
        Private columnTelefono1 As Global.System.Data.DataColumn
        
        Private columnTelefono2 As Global.System.Data.DataColumn
        
        Private columnTelefonoMovil As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnE_Mail As Global.System.Data.DataColumn
        
        Private columnTelefono1_Delegacion As Global.System.Data.DataColumn
        
        Private columnTelefono2_Delegacion As Global.System.Data.DataColumn
        
        Private columnTelefonoMovil_Delegacion As Global.System.Data.DataColumn
        
        Private columnFax_Delegacion As Global.System.Data.DataColumn
        
        Private columnTraspasado_Pedido As Global.System.Data.DataColumn
        
        Private columnTraspasado_Albaran As Global.System.Data.DataColumn
        
        Private columnTotal_Beneficio_UPC As Global.System.Data.DataColumn
        
        Private columnTotal_Beneficio_PMC As Global.System.Data.DataColumn
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PresupuestosVenta_CabeceraRow
            Get
                Return CType(Me.Rows(index),PresupuestosVenta_CabeceraRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PresupuestosVenta_CabeceraRowChanging As PresupuestosVenta_CabeceraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PresupuestosVenta_CabeceraRowChanged As PresupuestosVenta_CabeceraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PresupuestosVenta_CabeceraRowDeleting As PresupuestosVenta_CabeceraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PresupuestosVenta_CabeceraRowDeleted As PresupuestosVenta_CabeceraRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddPresupuestosVenta_CabeceraRow(ByVal row As PresupuestosVenta_CabeceraRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddPresupuestosVenta_CabeceraRow( _
                    ByVal Serie As String,  _
                    ByVal Num_Presupuesto As Decimal,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Fecha_Presupuesto As Date,  _
                    ByVal Representante As Decimal,  _
                    ByVal Forma_Pago As Decimal,  _
                    ByVal Cod_Iva1 As Decimal,  _
                    ByVal Porcen_Iva1 As Decimal,  _
                    ByVal Porcen_Rec1 As Decimal,  _
                    ByVal Base1 As Decimal,  _
                    ByVal Impor_Iva1 As Decimal,  _
                    ByVal Impor_Rec1 As Decimal,  _
                    ByVal Cod_Iva2 As Decimal,  _
                    ByVal Porcen_Iva2 As Decimal,  _
                    ByVal Porcen_Rec2 As Decimal,  _
                    ByVal Base2 As Decimal,  _
                    ByVal Impor_Iva2 As Decimal,  _
                    ByVal Impor_Rec2 As Decimal,  _
                    ByVal Cod_Iva3 As Decimal,  _
                    ByVal Porcen_Iva3 As Decimal,  _
                    ByVal Porcen_Rec3 As Decimal,  _
                    ByVal Base3 As Decimal,  _
                    ByVal Impor_Iva3 As Decimal,  _
                    ByVal Impor_Rec3 As Decimal,  _
                    ByVal Cod_Iva4 As Decimal,  _
                    ByVal Porcen_Iva4 As Decimal,  _
                    ByVal Porcen_Rec4 As Decimal,  _
                    ByVal Base4 As Decimal,  _
                    ByVal Impor_Iva4 As Decimal,  _
                    ByVal Impor_Rec4 As Decimal,  _
                    ByVal Cod_Iva5 As Decimal,  _
                    ByVal Porcen_Iva5 As Decimal,  _
                    ByVal Porcen_Rec5 As Decimal,  _
                    ByVal Base5 As Decimal,  _
                    ByVal Impor_Iva5 As Decimal,  _
                    ByVal Impor_Rec5 As Decimal,  _
                    ByVal Total_Bases As Decimal,  _
                    ByVal Total_Ivas As Decimal,  _
                    ByVal Total_Rec As Decimal,  _
                    ByVal Total_Presupuesto As Decimal,  _
                    ByVal Delegacion As Decimal,  _
                    ByVal Agencia_Transporte As Decimal,  _
                    ByVal Notas_Presupuesto1 As String,  _
                    ByVal Notas_Presupuesto2 As String,  _
                    ByVal Notas_Presupuesto3 As String,  _
                    ByVal Notas_Presupuesto4 As String,  _
                    ByVal Notas_Presupuesto5 As String,  _
                    ByVal Nombre_Cliente As String,  _
                    ByVal Direccion1_Cliente As String,  _
                    ByVal Direccion2_Cliente As String,  _
                    ByVal CP_Cliente As String,  _
                    ByVal Poblacion_Cliente As String,  _
                    ByVal Provincia_Cliente As String,  _
                    ByVal Nombre_Delegacion As String,  _
                    ByVal Direccion1_Delegacion As String,  _
                    ByVal Direccion2_Delegacion As String,  _
                    ByVal CP_Delegacion As String,  _
                    ByVal Poblacion_Delegacion As String,  _
                    ByVal Provincia_Delegacion As String,  _
                    ByVal EMail_Delegacion As String,  _
                    ByVal Referencia As String,  _
                    ByVal Forma_Envio As String,  _
                    ByVal Num_Bultos As Decimal,  _
                    ByVal Total_Punto_Verde As Decimal,  _
                    ByVal Tarifa_Venta As Decimal,  _
                    ByVal Telefono1 As String,  _
                    ByVal Telefono2 As String,  _
                    ByVal TelefonoMovil As String,  _
                    ByVal Fax As String,  _
                    ByVal E_Mail As String,  _
                    ByVal Telefono1_Delegacion As String,  _
                    ByVal Telefono2_Delegacion As String,  _
                    ByVal TelefonoMovil_Delegacion As String,  _
                    ByVal Fax_Delegacion As String,  _
                    ByVal Traspasado_Pedido As Boolean,  _
                    ByVal Traspasado_Albaran As Boolean,  _
                    ByVal Total_Beneficio_UPC As Decimal,  _
                    ByVal Total_Beneficio_PMC As Decimal) As PresupuestosVenta_CabeceraRow
            Dim rowPresupuestosVenta_CabeceraRow As PresupuestosVenta_CabeceraRow = CType(Me.NewRow,PresupuestosVenta_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Num_Presupuesto, Codigo_Cliente, Fecha_Presupuesto, Representante, Forma_Pago, Cod_Iva1, Porcen_Iva1, Porcen_Rec1, Base1, Impor_Iva1, Impor_Rec1, Cod_Iva2, Porcen_Iva2, Porcen_Rec2, Base2, Impor_Iva2, Impor_Rec2, Cod_Iva3, Porcen_Iva3, Porcen_Rec3, Base3, Impor_Iva3, Impor_Rec3, Cod_Iva4, Porcen_Iva4, Porcen_Rec4, Base4, Impor_Iva4, Impor_Rec4, Cod_Iva5, Porcen_Iva5, Porcen_Rec5, Base5, Impor_Iva5, Impor_Rec5, Total_Bases, Total_Ivas, Total_Rec, Total_Presupuesto, Delegacion, Agencia_Transporte, Notas_Presupuesto1, Notas_Presupuesto2, Notas_Presupuesto3, Notas_Presupuesto4, Notas_Presupuesto5, Nombre_Cliente, Direccion1_Cliente, Direccion2_Cliente, CP_Cliente, Poblacion_Cliente, Provincia_Cliente, Nombre_Delegacion, Direccion1_Delegacion, Direccion2_Delegacion, CP_Delegacion, Poblacion_Delegacion, Provincia_Delegacion, EMail_Delegacion, Referencia, Forma_Envio, Num_Bultos, Total_Punto_Verde, Tarifa_Venta, Telefono1, Telefono2, TelefonoMovil, Fax, E_Mail, Telefono1_Delegacion, Telefono2_Delegacion, TelefonoMovil_Delegacion, Fax_Delegacion, Traspasado_Pedido, Traspasado_Albaran, Total_Beneficio_UPC, Total_Beneficio_PMC}
            rowPresupuestosVenta_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPresupuestosVenta_CabeceraRow)
            Return rowPresupuestosVenta_CabeceraRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySerieNum_Presupuesto(ByVal Serie As String, ByVal Num_Presupuesto As Decimal) As PresupuestosVenta_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Serie, Num_Presupuesto}),PresupuestosVenta_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PresupuestosVenta_CabeceraDataTable = CType(MyBase.Clone,PresupuestosVenta_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PresupuestosVenta_CabeceraDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Presupuesto = MyBase.Columns("Num_Presupuesto")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnFecha_Presupuesto = MyBase.Columns("Fecha_Presupuesto")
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
            Me.columnTotal_Presupuesto = MyBase.Columns("Total_Presupuesto")
            Me.columnDelegacion = MyBase.Columns("Delegacion")
            Me.columnAgencia_Transporte = MyBase.Columns("Agencia_Transporte")
            Me.columnNotas_Presupuesto1 = MyBase.Columns("Notas_Presupuesto1")
            Me.columnNotas_Presupuesto2 = MyBase.Columns("Notas_Presupuesto2")
            Me.columnNotas_Presupuesto3 = MyBase.Columns("Notas_Presupuesto3")
            Me.columnNotas_Presupuesto4 = MyBase.Columns("Notas_Presupuesto4")
            Me.columnNotas_Presupuesto5 = MyBase.Columns("Notas_Presupuesto5")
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
            Me.columnTraspasado_Pedido = MyBase.Columns("Traspasado_Pedido")
            Me.columnTraspasado_Albaran = MyBase.Columns("Traspasado_Albaran")
            Me.columnTotal_Beneficio_UPC = MyBase.Columns("Total_Beneficio_UPC")
            Me.columnTotal_Beneficio_PMC = MyBase.Columns("Total_Beneficio_PMC")
        End Sub
        
    End Class
    
End Class
