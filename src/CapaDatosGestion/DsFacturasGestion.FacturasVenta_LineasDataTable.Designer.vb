Option Strict Off
Option Explicit On

Partial Public Class DsFacturasGestion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FacturasVenta_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasVenta_LineasRow)
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnNum_Factura As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnSerie_Albaran As Global.System.Data.DataColumn
        
        Private columnNum_Albaran As Global.System.Data.DataColumn
        
        Private columnFecha_Albaran As Global.System.Data.DataColumn
        
        Private columnTotal_Bases As Global.System.Data.DataColumn
        
        Private columnTotal_Ivas As Global.System.Data.DataColumn
        
        Private columnTotal_Recargos As Global.System.Data.DataColumn
        
        Private columnTotal_Punto_Verde As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnBase1 As Global.System.Data.DataColumn
        
        Private columnBase2 As Global.System.Data.DataColumn
        
        Private columnBase3 As Global.System.Data.DataColumn
        
        Private columnBase4 As Global.System.Data.DataColumn
        
        Private columnBase5 As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva1 As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva2 As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva3 As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva4 As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva5 As Global.System.Data.DataColumn
        
        Private columnImpor_Iva1 As Global.System.Data.DataColumn
        
        Private columnImpor_Iva2 As Global.System.Data.DataColumn
        
        Private columnImpor_Iva3 As Global.System.Data.DataColumn
        
        Private columnImpor_Iva4 As Global.System.Data.DataColumn
        
        Private columnImpor_Iva5 As Global.System.Data.DataColumn
        
        Private columnPorcen_Rec1 As Global.System.Data.DataColumn
        
        Private columnPorcen_Rec2 As Global.System.Data.DataColumn
        
        Private columnPorcen_Rec3 As Global.System.Data.DataColumn
        
        Private columnPorcen_Rec4 As Global.System.Data.DataColumn
        
        Private columnPorcen_Rec5 As Global.System.Data.DataColumn
        
        Private columnImpor_Rec1 As Global.System.Data.DataColumn
        
        Private columnImpor_Rec2 As Global.System.Data.DataColumn
        
        Private columnImpor_Rec3 As Global.System.Data.DataColumn
        
        Private columnImpor_Rec4 As Global.System.Data.DataColumn
        
        Private columnImpor_Rec5 As Global.System.Data.DataColumn
        
        Private columnTotal_1 As Global.System.Data.DataColumn
        
        Private columnTotal_2 As Global.System.Data.DataColumn
        
        Private columnTotal_3 As Global.System.Data.DataColumn
        
        Private columnTotal_4 As Global.System.Data.DataColumn
        
        Private columnTotal_5 As Global.System.Data.DataColumn
        
        Private columnReferencia_Albaran As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Total_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Total_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Total_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Referencia_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia_Albaran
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FacturasVenta_LineasRow
            Get
                Return CType(Me.Rows(index),FacturasVenta_LineasRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FacturasVenta_LineasRowChanging As FacturasVenta_LineasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FacturasVenta_LineasRowChanged As FacturasVenta_LineasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FacturasVenta_LineasRowDeleting As FacturasVenta_LineasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FacturasVenta_LineasRowDeleted As FacturasVenta_LineasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFacturasVenta_LineasRow(ByVal row As FacturasVenta_LineasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddFacturasVenta_LineasRow( _
                    ByVal Serie As String,  _
                    ByVal Num_Factura As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Serie_Albaran As String,  _
                    ByVal Num_Albaran As Decimal,  _
                    ByVal Fecha_Albaran As Date,  _
                    ByVal Total_Bases As Decimal,  _
                    ByVal Total_Ivas As Decimal,  _
                    ByVal Total_Recargos As Decimal,  _
                    ByVal Total_Punto_Verde As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Base1 As Decimal,  _
                    ByVal Base2 As Decimal,  _
                    ByVal Base3 As Decimal,  _
                    ByVal Base4 As Decimal,  _
                    ByVal Base5 As Decimal,  _
                    ByVal Porcen_Iva1 As Decimal,  _
                    ByVal Porcen_Iva2 As Decimal,  _
                    ByVal Porcen_Iva3 As Decimal,  _
                    ByVal Porcen_Iva4 As Decimal,  _
                    ByVal Porcen_Iva5 As Decimal,  _
                    ByVal Impor_Iva1 As Decimal,  _
                    ByVal Impor_Iva2 As Decimal,  _
                    ByVal Impor_Iva3 As Decimal,  _
                    ByVal Impor_Iva4 As Decimal,  _
                    ByVal Impor_Iva5 As Decimal,  _
                    ByVal Porcen_Rec1 As Decimal,  _
                    ByVal Porcen_Rec2 As Decimal,  _
                    ByVal Porcen_Rec3 As Decimal,  _
                    ByVal Porcen_Rec4 As Decimal,  _
                    ByVal Porcen_Rec5 As Decimal,  _
                    ByVal Impor_Rec1 As Decimal,  _
                    ByVal Impor_Rec2 As Decimal,  _
                    ByVal Impor_Rec3 As Decimal,  _
                    ByVal Impor_Rec4 As Decimal,  _
                    ByVal Impor_Rec5 As Decimal,  _
                    ByVal Total_1 As Decimal,  _
                    ByVal Total_2 As Decimal,  _
                    ByVal Total_3 As Decimal,  _
                    ByVal Total_4 As Decimal,  _
                    ByVal Total_5 As Decimal,  _
                    ByVal Referencia_Albaran As String) As FacturasVenta_LineasRow
            Dim rowFacturasVenta_LineasRow As FacturasVenta_LineasRow = CType(Me.NewRow,FacturasVenta_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Num_Factura, Linea, Serie_Albaran, Num_Albaran, Fecha_Albaran, Total_Bases, Total_Ivas, Total_Recargos, Total_Punto_Verde, Total, Base1, Base2, Base3, Base4, Base5, Porcen_Iva1, Porcen_Iva2, Porcen_Iva3, Porcen_Iva4, Porcen_Iva5, Impor_Iva1, Impor_Iva2, Impor_Iva3, Impor_Iva4, Impor_Iva5, Porcen_Rec1, Porcen_Rec2, Porcen_Rec3, Porcen_Rec4, Porcen_Rec5, Impor_Rec1, Impor_Rec2, Impor_Rec3, Impor_Rec4, Impor_Rec5, Total_1, Total_2, Total_3, Total_4, Total_5, Referencia_Albaran}
            rowFacturasVenta_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFacturasVenta_LineasRow)
            Return rowFacturasVenta_LineasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySerieNum_FacturaLinea(ByVal Serie As String, ByVal Num_Factura As Decimal, ByVal Linea As Decimal) As FacturasVenta_LineasRow
            Return CType(Me.Rows.Find(New Object() {Serie, Num_Factura, Linea}),FacturasVenta_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FacturasVenta_LineasDataTable = CType(MyBase.Clone,FacturasVenta_LineasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FacturasVenta_LineasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Factura = MyBase.Columns("Num_Factura")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSerie_Albaran = MyBase.Columns("Serie_Albaran")
            Me.columnNum_Albaran = MyBase.Columns("Num_Albaran")
            Me.columnFecha_Albaran = MyBase.Columns("Fecha_Albaran")
            Me.columnTotal_Bases = MyBase.Columns("Total_Bases")
            Me.columnTotal_Ivas = MyBase.Columns("Total_Ivas")
            Me.columnTotal_Recargos = MyBase.Columns("Total_Recargos")
            Me.columnTotal_Punto_Verde = MyBase.Columns("Total_Punto_Verde")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnPorcen_Iva1 = MyBase.Columns("Porcen_Iva1")
            Me.columnPorcen_Iva2 = MyBase.Columns("Porcen_Iva2")
            Me.columnPorcen_Iva3 = MyBase.Columns("Porcen_Iva3")
            Me.columnPorcen_Iva4 = MyBase.Columns("Porcen_Iva4")
            Me.columnPorcen_Iva5 = MyBase.Columns("Porcen_Iva5")
            Me.columnImpor_Iva1 = MyBase.Columns("Impor_Iva1")
            Me.columnImpor_Iva2 = MyBase.Columns("Impor_Iva2")
            Me.columnImpor_Iva3 = MyBase.Columns("Impor_Iva3")
            Me.columnImpor_Iva4 = MyBase.Columns("Impor_Iva4")
            Me.columnImpor_Iva5 = MyBase.Columns("Impor_Iva5")
            Me.columnPorcen_Rec1 = MyBase.Columns("Porcen_Rec1")
            Me.columnPorcen_Rec2 = MyBase.Columns("Porcen_Rec2")
            Me.columnPorcen_Rec3 = MyBase.Columns("Porcen_Rec3")
            Me.columnPorcen_Rec4 = MyBase.Columns("Porcen_Rec4")
            Me.columnPorcen_Rec5 = MyBase.Columns("Porcen_Rec5")
            Me.columnImpor_Rec1 = MyBase.Columns("Impor_Rec1")
            Me.columnImpor_Rec2 = MyBase.Columns("Impor_Rec2")
            Me.columnImpor_Rec3 = MyBase.Columns("Impor_Rec3")
            Me.columnImpor_Rec4 = MyBase.Columns("Impor_Rec4")
            Me.columnImpor_Rec5 = MyBase.Columns("Impor_Rec5")
            Me.columnTotal_1 = MyBase.Columns("Total_1")
            Me.columnTotal_2 = MyBase.Columns("Total_2")
            Me.columnTotal_3 = MyBase.Columns("Total_3")
            Me.columnTotal_4 = MyBase.Columns("Total_4")
            Me.columnTotal_5 = MyBase.Columns("Total_5")
            Me.columnReferencia_Albaran = MyBase.Columns("Referencia_Albaran")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Factura = New Global.System.Data.DataColumn("Num_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Factura)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSerie_Albaran = New Global.System.Data.DataColumn("Serie_Albaran", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Albaran)
            Me.columnNum_Albaran = New Global.System.Data.DataColumn("Num_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Albaran)
            Me.columnFecha_Albaran = New Global.System.Data.DataColumn("Fecha_Albaran", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Albaran)
            Me.columnTotal_Bases = New Global.System.Data.DataColumn("Total_Bases", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Bases)
            Me.columnTotal_Ivas = New Global.System.Data.DataColumn("Total_Ivas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Ivas)
            Me.columnTotal_Recargos = New Global.System.Data.DataColumn("Total_Recargos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Recargos)
            Me.columnTotal_Punto_Verde = New Global.System.Data.DataColumn("Total_Punto_Verde", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Punto_Verde)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnBase1 = New Global.System.Data.DataColumn("Base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase1)
            Me.columnBase2 = New Global.System.Data.DataColumn("Base2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase2)
            Me.columnBase3 = New Global.System.Data.DataColumn("Base3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase3)
            Me.columnBase4 = New Global.System.Data.DataColumn("Base4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase4)
            Me.columnBase5 = New Global.System.Data.DataColumn("Base5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase5)
            Me.columnPorcen_Iva1 = New Global.System.Data.DataColumn("Porcen_Iva1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva1)
            Me.columnPorcen_Iva2 = New Global.System.Data.DataColumn("Porcen_Iva2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva2)
            Me.columnPorcen_Iva3 = New Global.System.Data.DataColumn("Porcen_Iva3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva3)
            Me.columnPorcen_Iva4 = New Global.System.Data.DataColumn("Porcen_Iva4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva4)
            Me.columnPorcen_Iva5 = New Global.System.Data.DataColumn("Porcen_Iva5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva5)
            Me.columnImpor_Iva1 = New Global.System.Data.DataColumn("Impor_Iva1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva1)
            Me.columnImpor_Iva2 = New Global.System.Data.DataColumn("Impor_Iva2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva2)
            Me.columnImpor_Iva3 = New Global.System.Data.DataColumn("Impor_Iva3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva3)
            Me.columnImpor_Iva4 = New Global.System.Data.DataColumn("Impor_Iva4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva4)
            Me.columnImpor_Iva5 = New Global.System.Data.DataColumn("Impor_Iva5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva5)
            Me.columnPorcen_Rec1 = New Global.System.Data.DataColumn("Porcen_Rec1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Rec1)
            Me.columnPorcen_Rec2 = New Global.System.Data.DataColumn("Porcen_Rec2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Rec2)
            Me.columnPorcen_Rec3 = New Global.System.Data.DataColumn("Porcen_Rec3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Rec3)
            Me.columnPorcen_Rec4 = New Global.System.Data.DataColumn("Porcen_Rec4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Rec4)
            Me.columnPorcen_Rec5 = New Global.System.Data.DataColumn("Porcen_Rec5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Rec5)
            Me.columnImpor_Rec1 = New Global.System.Data.DataColumn("Impor_Rec1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Rec1)
            Me.columnImpor_Rec2 = New Global.System.Data.DataColumn("Impor_Rec2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Rec2)
            Me.columnImpor_Rec3 = New Global.System.Data.DataColumn("Impor_Rec3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Rec3)
            Me.columnImpor_Rec4 = New Global.System.Data.DataColumn("Impor_Rec4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Rec4)
            Me.columnImpor_Rec5 = New Global.System.Data.DataColumn("Impor_Rec5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Rec5)
            Me.columnTotal_1 = New Global.System.Data.DataColumn("Total_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_1)
            Me.columnTotal_2 = New Global.System.Data.DataColumn("Total_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_2)
            Me.columnTotal_3 = New Global.System.Data.DataColumn("Total_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_3)
            Me.columnTotal_4 = New Global.System.Data.DataColumn("Total_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_4)
            Me.columnTotal_5 = New Global.System.Data.DataColumn("Total_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_5)
            Me.columnReferencia_Albaran = New Global.System.Data.DataColumn("Referencia_Albaran", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia_Albaran)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnNum_Factura, Me.columnLinea}, true))
            Me.columnSerie.AllowDBNull = false
            Me.columnSerie.MaxLength = 6
            Me.columnNum_Factura.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnSerie_Albaran.AllowDBNull = false
            Me.columnSerie_Albaran.MaxLength = 6
            Me.columnNum_Albaran.AllowDBNull = false
            Me.columnFecha_Albaran.AllowDBNull = false
            Me.columnTotal_Bases.AllowDBNull = false
            Me.columnTotal_Ivas.AllowDBNull = false
            Me.columnTotal_Recargos.AllowDBNull = false
            Me.columnTotal_Punto_Verde.AllowDBNull = false
            Me.columnTotal.AllowDBNull = false
            Me.columnBase1.AllowDBNull = false
            Me.columnBase2.AllowDBNull = false
            Me.columnBase3.AllowDBNull = false
            Me.columnBase4.AllowDBNull = false
            Me.columnBase5.AllowDBNull = false
            Me.columnPorcen_Iva1.AllowDBNull = false
            Me.columnPorcen_Iva2.AllowDBNull = false
            Me.columnPorcen_Iva3.AllowDBNull = false
            Me.columnPorcen_Iva4.AllowDBNull = false
            Me.columnPorcen_Iva5.AllowDBNull = false
            Me.columnImpor_Iva1.AllowDBNull = false
            Me.columnImpor_Iva2.AllowDBNull = false
            Me.columnImpor_Iva3.AllowDBNull = false
            Me.columnImpor_Iva4.AllowDBNull = false
            Me.columnImpor_Iva5.AllowDBNull = false
            Me.columnPorcen_Rec1.AllowDBNull = false
            Me.columnPorcen_Rec2.AllowDBNull = false
            Me.columnPorcen_Rec3.AllowDBNull = false
            Me.columnPorcen_Rec4.AllowDBNull = false
            Me.columnPorcen_Rec5.AllowDBNull = false
            Me.columnImpor_Rec1.AllowDBNull = false
            Me.columnImpor_Rec2.AllowDBNull = false
            Me.columnImpor_Rec3.AllowDBNull = false
            Me.columnImpor_Rec4.AllowDBNull = false
            Me.columnImpor_Rec5.AllowDBNull = false
            Me.columnTotal_1.AllowDBNull = false
            Me.columnTotal_2.AllowDBNull = false
            Me.columnTotal_3.AllowDBNull = false
            Me.columnTotal_4.AllowDBNull = false
            Me.columnTotal_5.AllowDBNull = false
            Me.columnReferencia_Albaran.AllowDBNull = false
            Me.columnReferencia_Albaran.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFacturasVenta_LineasRow() As FacturasVenta_LineasRow
            Return CType(Me.NewRow,FacturasVenta_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FacturasVenta_LineasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FacturasVenta_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FacturasVenta_LineasRowChanged(Me, New FacturasVenta_LineasRowChangeEvent(CType(e.Row,FacturasVenta_LineasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FacturasVenta_LineasRowChanging(Me, New FacturasVenta_LineasRowChangeEvent(CType(e.Row,FacturasVenta_LineasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FacturasVenta_LineasRowDeleted(Me, New FacturasVenta_LineasRowChangeEvent(CType(e.Row,FacturasVenta_LineasRow), e.Action))
        End Sub
        
    End Class
    
End Class
