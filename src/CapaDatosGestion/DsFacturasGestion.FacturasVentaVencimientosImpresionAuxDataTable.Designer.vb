Option Strict Off
Option Explicit On

Partial Public Class DsFacturasGestion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FacturasVentaVencimientosImpresionAuxDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasVentaVencimientosImpresionAuxRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FormaPago9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FormaPago10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FormaPago11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FormaPago12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago12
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FacturasVentaVencimientosImpresionAuxRow
            Get
                Return CType(Me.Rows(index),FacturasVentaVencimientosImpresionAuxRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FacturasVentaVencimientosImpresionAuxRowChanging As FacturasVentaVencimientosImpresionAuxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FacturasVentaVencimientosImpresionAuxRowChanged As FacturasVentaVencimientosImpresionAuxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FacturasVentaVencimientosImpresionAuxRowDeleting As FacturasVentaVencimientosImpresionAuxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FacturasVentaVencimientosImpresionAuxRowDeleted As FacturasVentaVencimientosImpresionAuxRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFacturasVentaVencimientosImpresionAuxRow(ByVal row As FacturasVentaVencimientosImpresionAuxRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddFacturasVentaVencimientosImpresionAuxRow(ByVal Fecha_Vto1 As Date, ByVal Importe_Vto1 As Decimal, ByVal Fecha_Vto2 As Date, ByVal Importe_Vto2 As Decimal, ByVal Fecha_Vto3 As Date, ByVal Importe_Vto3 As Decimal, ByVal Fecha_Vto4 As Date, ByVal Importe_Vto4 As Decimal, ByVal Fecha_Vto5 As Date, ByVal Importe_Vto5 As Decimal, ByVal Fecha_Vto6 As Date, ByVal Importe_Vto6 As Decimal, ByVal Fecha_Vto7 As Date, ByVal Importe_Vto7 As Decimal, ByVal Fecha_Vto8 As Date, ByVal Importe_Vto8 As Decimal, ByVal Fecha_Vto9 As Date, ByVal Importe_Vto9 As Decimal, ByVal Fecha_Vto10 As Date, ByVal Importe_Vto10 As Decimal, ByVal Fecha_Vto11 As Date, ByVal Importe_Vto11 As Decimal, ByVal Fecha_Vto12 As Date, ByVal Importe_Vto12 As Decimal, ByVal MedioCobro1 As String, ByVal MedioCobro2 As String, ByVal MedioCobro3 As String, ByVal MedioCobro4 As String, ByVal MedioCobro5 As String, ByVal MedioCobro6 As String, ByVal MedioCobro7 As String, ByVal MedioCobro8 As String, ByVal MedioCobro9 As String, ByVal MedioCobro10 As String, ByVal MedioCobro11 As String, ByVal MedioCobro12 As String, ByVal FormaPago1 As String, ByVal FormaPago2 As String, ByVal FormaPago3 As String, ByVal FormaPago4 As String, ByVal FormaPago5 As String, ByVal FormaPago6 As String, ByVal FormaPago7 As String, ByVal FormaPago8 As String, ByVal FormaPago9 As String, ByVal FormaPago10 As String, ByVal FormaPago11 As String, ByVal FormaPago12 As String) As FacturasVentaVencimientosImpresionAuxRow
            Dim rowFacturasVentaVencimientosImpresionAuxRow As FacturasVentaVencimientosImpresionAuxRow = CType(Me.NewRow,FacturasVentaVencimientosImpresionAuxRow)
            Dim columnValuesArray() As Object = New Object() {Fecha_Vto1, Importe_Vto1, Fecha_Vto2, Importe_Vto2, Fecha_Vto3, Importe_Vto3, Fecha_Vto4, Importe_Vto4, Fecha_Vto5, Importe_Vto5, Fecha_Vto6, Importe_Vto6, Fecha_Vto7, Importe_Vto7, Fecha_Vto8, Importe_Vto8, Fecha_Vto9, Importe_Vto9, Fecha_Vto10, Importe_Vto10, Fecha_Vto11, Importe_Vto11, Fecha_Vto12, Importe_Vto12, MedioCobro1, MedioCobro2, MedioCobro3, MedioCobro4, MedioCobro5, MedioCobro6, MedioCobro7, MedioCobro8, MedioCobro9, MedioCobro10, MedioCobro11, MedioCobro12, FormaPago1, FormaPago2, FormaPago3, FormaPago4, FormaPago5, FormaPago6, FormaPago7, FormaPago8, FormaPago9, FormaPago10, FormaPago11, FormaPago12}
            rowFacturasVentaVencimientosImpresionAuxRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFacturasVentaVencimientosImpresionAuxRow)
            Return rowFacturasVentaVencimientosImpresionAuxRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FacturasVentaVencimientosImpresionAuxDataTable = CType(MyBase.Clone,FacturasVentaVencimientosImpresionAuxDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FacturasVentaVencimientosImpresionAuxDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFecha_Vto1 = MyBase.Columns("Fecha_Vto1")
            Me.columnImporte_Vto1 = MyBase.Columns("Importe_Vto1")
            Me.columnFecha_Vto2 = MyBase.Columns("Fecha_Vto2")
            Me.columnImporte_Vto2 = MyBase.Columns("Importe_Vto2")
            Me.columnFecha_Vto3 = MyBase.Columns("Fecha_Vto3")
            Me.columnImporte_Vto3 = MyBase.Columns("Importe_Vto3")
            Me.columnFecha_Vto4 = MyBase.Columns("Fecha_Vto4")
            Me.columnImporte_Vto4 = MyBase.Columns("Importe_Vto4")
            Me.columnFecha_Vto5 = MyBase.Columns("Fecha_Vto5")
            Me.columnImporte_Vto5 = MyBase.Columns("Importe_Vto5")
            Me.columnFecha_Vto6 = MyBase.Columns("Fecha_Vto6")
            Me.columnImporte_Vto6 = MyBase.Columns("Importe_Vto6")
            Me.columnFecha_Vto7 = MyBase.Columns("Fecha_Vto7")
            Me.columnImporte_Vto7 = MyBase.Columns("Importe_Vto7")
            Me.columnFecha_Vto8 = MyBase.Columns("Fecha_Vto8")
            Me.columnImporte_Vto8 = MyBase.Columns("Importe_Vto8")
            Me.columnFecha_Vto9 = MyBase.Columns("Fecha_Vto9")
            Me.columnImporte_Vto9 = MyBase.Columns("Importe_Vto9")
            Me.columnFecha_Vto10 = MyBase.Columns("Fecha_Vto10")
            Me.columnImporte_Vto10 = MyBase.Columns("Importe_Vto10")
            Me.columnFecha_Vto11 = MyBase.Columns("Fecha_Vto11")
            Me.columnImporte_Vto11 = MyBase.Columns("Importe_Vto11")
            Me.columnFecha_Vto12 = MyBase.Columns("Fecha_Vto12")
            Me.columnImporte_Vto12 = MyBase.Columns("Importe_Vto12")
            Me.columnMedioCobro1 = MyBase.Columns("MedioCobro1")
            Me.columnMedioCobro2 = MyBase.Columns("MedioCobro2")
            Me.columnMedioCobro3 = MyBase.Columns("MedioCobro3")
            Me.columnMedioCobro4 = MyBase.Columns("MedioCobro4")
            Me.columnMedioCobro5 = MyBase.Columns("MedioCobro5")
            Me.columnMedioCobro6 = MyBase.Columns("MedioCobro6")
            Me.columnMedioCobro7 = MyBase.Columns("MedioCobro7")
            Me.columnMedioCobro8 = MyBase.Columns("MedioCobro8")
            Me.columnMedioCobro9 = MyBase.Columns("MedioCobro9")
            Me.columnMedioCobro10 = MyBase.Columns("MedioCobro10")
            Me.columnMedioCobro11 = MyBase.Columns("MedioCobro11")
            Me.columnMedioCobro12 = MyBase.Columns("MedioCobro12")
            Me.columnFormaPago1 = MyBase.Columns("FormaPago1")
            Me.columnFormaPago2 = MyBase.Columns("FormaPago2")
            Me.columnFormaPago3 = MyBase.Columns("FormaPago3")
            Me.columnFormaPago4 = MyBase.Columns("FormaPago4")
            Me.columnFormaPago5 = MyBase.Columns("FormaPago5")
            Me.columnFormaPago6 = MyBase.Columns("FormaPago6")
            Me.columnFormaPago7 = MyBase.Columns("FormaPago7")
            Me.columnFormaPago8 = MyBase.Columns("FormaPago8")
            Me.columnFormaPago9 = MyBase.Columns("FormaPago9")
            Me.columnFormaPago10 = MyBase.Columns("FormaPago10")
            Me.columnFormaPago11 = MyBase.Columns("FormaPago11")
            Me.columnFormaPago12 = MyBase.Columns("FormaPago12")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFecha_Vto1 = New Global.System.Data.DataColumn("Fecha_Vto1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Vto1)
            Me.columnImporte_Vto1 = New Global.System.Data.DataColumn("Importe_Vto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Vto1)
            Me.columnFecha_Vto2 = New Global.System.Data.DataColumn("Fecha_Vto2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Vto2)
            Me.columnImporte_Vto2 = New Global.System.Data.DataColumn("Importe_Vto2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Vto2)
            Me.columnFecha_Vto3 = New Global.System.Data.DataColumn("Fecha_Vto3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Vto3)
            Me.columnImporte_Vto3 = New Global.System.Data.DataColumn("Importe_Vto3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Vto3)
            Me.columnFecha_Vto4 = New Global.System.Data.DataColumn("Fecha_Vto4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Vto4)
            Me.columnImporte_Vto4 = New Global.System.Data.DataColumn("Importe_Vto4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Vto4)
            Me.columnFecha_Vto5 = New Global.System.Data.DataColumn("Fecha_Vto5", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Vto5)
            Me.columnImporte_Vto5 = New Global.System.Data.DataColumn("Importe_Vto5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Vto5)
            Me.columnFecha_Vto6 = New Global.System.Data.DataColumn("Fecha_Vto6", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Vto6)
            Me.columnImporte_Vto6 = New Global.System.Data.DataColumn("Importe_Vto6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Vto6)
            Me.columnFecha_Vto7 = New Global.System.Data.DataColumn("Fecha_Vto7", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Vto7)
            Me.columnImporte_Vto7 = New Global.System.Data.DataColumn("Importe_Vto7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Vto7)
            Me.columnFecha_Vto8 = New Global.System.Data.DataColumn("Fecha_Vto8", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Vto8)
            Me.columnImporte_Vto8 = New Global.System.Data.DataColumn("Importe_Vto8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Vto8)
            Me.columnFecha_Vto9 = New Global.System.Data.DataColumn("Fecha_Vto9", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Vto9)
            Me.columnImporte_Vto9 = New Global.System.Data.DataColumn("Importe_Vto9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Vto9)
            Me.columnFecha_Vto10 = New Global.System.Data.DataColumn("Fecha_Vto10", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Vto10)
            Me.columnImporte_Vto10 = New Global.System.Data.DataColumn("Importe_Vto10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Vto10)
            Me.columnFecha_Vto11 = New Global.System.Data.DataColumn("Fecha_Vto11", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Vto11)
            Me.columnImporte_Vto11 = New Global.System.Data.DataColumn("Importe_Vto11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Vto11)
            Me.columnFecha_Vto12 = New Global.System.Data.DataColumn("Fecha_Vto12", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Vto12)
            Me.columnImporte_Vto12 = New Global.System.Data.DataColumn("Importe_Vto12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Vto12)
            Me.columnMedioCobro1 = New Global.System.Data.DataColumn("MedioCobro1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedioCobro1)
            Me.columnMedioCobro2 = New Global.System.Data.DataColumn("MedioCobro2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedioCobro2)
            Me.columnMedioCobro3 = New Global.System.Data.DataColumn("MedioCobro3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedioCobro3)
            Me.columnMedioCobro4 = New Global.System.Data.DataColumn("MedioCobro4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedioCobro4)
            Me.columnMedioCobro5 = New Global.System.Data.DataColumn("MedioCobro5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedioCobro5)
            Me.columnMedioCobro6 = New Global.System.Data.DataColumn("MedioCobro6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedioCobro6)
            Me.columnMedioCobro7 = New Global.System.Data.DataColumn("MedioCobro7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedioCobro7)
            Me.columnMedioCobro8 = New Global.System.Data.DataColumn("MedioCobro8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedioCobro8)
            Me.columnMedioCobro9 = New Global.System.Data.DataColumn("MedioCobro9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedioCobro9)
            Me.columnMedioCobro10 = New Global.System.Data.DataColumn("MedioCobro10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedioCobro10)
            Me.columnMedioCobro11 = New Global.System.Data.DataColumn("MedioCobro11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedioCobro11)
            Me.columnMedioCobro12 = New Global.System.Data.DataColumn("MedioCobro12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedioCobro12)
            Me.columnFormaPago1 = New Global.System.Data.DataColumn("FormaPago1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago1)
            Me.columnFormaPago2 = New Global.System.Data.DataColumn("FormaPago2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago2)
            Me.columnFormaPago3 = New Global.System.Data.DataColumn("FormaPago3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago3)
            Me.columnFormaPago4 = New Global.System.Data.DataColumn("FormaPago4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago4)
            Me.columnFormaPago5 = New Global.System.Data.DataColumn("FormaPago5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago5)
            Me.columnFormaPago6 = New Global.System.Data.DataColumn("FormaPago6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago6)
            Me.columnFormaPago7 = New Global.System.Data.DataColumn("FormaPago7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago7)
            Me.columnFormaPago8 = New Global.System.Data.DataColumn("FormaPago8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago8)
            Me.columnFormaPago9 = New Global.System.Data.DataColumn("FormaPago9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago9)
            Me.columnFormaPago10 = New Global.System.Data.DataColumn("FormaPago10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago10)
            Me.columnFormaPago11 = New Global.System.Data.DataColumn("FormaPago11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago11)
            Me.columnFormaPago12 = New Global.System.Data.DataColumn("FormaPago12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago12)
            Me.columnFecha_Vto2.Caption = "Fecha_Vto1"
            Me.columnImporte_Vto2.Caption = "Importe_Vto1"
            Me.columnFecha_Vto3.Caption = "Fecha_Vto1"
            Me.columnImporte_Vto3.Caption = "Importe_Vto1"
            Me.columnFecha_Vto4.Caption = "Fecha_Vto1"
            Me.columnImporte_Vto4.Caption = "Importe_Vto1"
            Me.columnFecha_Vto5.Caption = "Fecha_Vto1"
            Me.columnImporte_Vto5.Caption = "Importe_Vto1"
            Me.columnFecha_Vto6.Caption = "Fecha_Vto1"
            Me.columnImporte_Vto6.Caption = "Importe_Vto1"
            Me.columnFecha_Vto8.Caption = "Fecha_Vto1"
            Me.columnImporte_Vto8.Caption = "Importe_Vto1"
            Me.columnFecha_Vto9.Caption = "Fecha_Vto1"
            Me.columnImporte_Vto9.Caption = "Importe_Vto1"
            Me.columnFecha_Vto10.Caption = "Fecha_Vto1"
            Me.columnImporte_Vto10.Caption = "Importe_Vto1"
            Me.columnFecha_Vto11.Caption = "Fecha_Vto1"
            Me.columnImporte_Vto11.Caption = "Importe_Vto1"
            Me.columnFecha_Vto12.Caption = "Fecha_Vto1"
            Me.columnImporte_Vto12.Caption = "Importe_Vto1"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFacturasVentaVencimientosImpresionAuxRow() As FacturasVentaVencimientosImpresionAuxRow
            Return CType(Me.NewRow,FacturasVentaVencimientosImpresionAuxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FacturasVentaVencimientosImpresionAuxRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FacturasVentaVencimientosImpresionAuxRow)
        End Function
        
    End Class
    
End Class
