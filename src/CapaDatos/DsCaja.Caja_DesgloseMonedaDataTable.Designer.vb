Partial Public Class DsCaja
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Caja_DesgloseMonedaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Caja_DesgloseMonedaRow)
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnTurno As Global.System.Data.DataColumn
        
        Private columnUnidades1 As Global.System.Data.DataColumn
        
        Private columnUnidades2 As Global.System.Data.DataColumn
        
        Private columnUnidades3 As Global.System.Data.DataColumn
        
        Private columnUnidades4 As Global.System.Data.DataColumn
        
        Private columnUnidades5 As Global.System.Data.DataColumn
        
        Private columnUnidades6 As Global.System.Data.DataColumn
        
        Private columnUnidades7 As Global.System.Data.DataColumn
        
        Private columnUnidades8 As Global.System.Data.DataColumn
        
        Private columnUnidades9 As Global.System.Data.DataColumn
        
        Private columnUnidades10 As Global.System.Data.DataColumn
        
        Private columnUnidades11 As Global.System.Data.DataColumn
        
        Private columnUnidades12 As Global.System.Data.DataColumn
        
        Private columnUnidades13 As Global.System.Data.DataColumn
        
        Private columnUnidades14 As Global.System.Data.DataColumn
        
        Private columnUnidades15 As Global.System.Data.DataColumn
        
        Private columnUnidades16 As Global.System.Data.DataColumn
        
        Private columnUnidades17 As Global.System.Data.DataColumn
        
        Private columnUnidades18 As Global.System.Data.DataColumn
        
        Private columnImporte1 As Global.System.Data.DataColumn
        
        Private columnImporte2 As Global.System.Data.DataColumn
        
        Private columnImporte3 As Global.System.Data.DataColumn
        
        Private columnImporte4 As Global.System.Data.DataColumn
        
        Private columnImporte5 As Global.System.Data.DataColumn
        
        Private columnImporte6 As Global.System.Data.DataColumn
        
        Private columnImporte7 As Global.System.Data.DataColumn
        
        Private columnImporte8 As Global.System.Data.DataColumn
        
        Private columnImporte9 As Global.System.Data.DataColumn
        
        Private columnImporte10 As Global.System.Data.DataColumn
        
        Private columnImporte11 As Global.System.Data.DataColumn
        
        Private columnImporte12 As Global.System.Data.DataColumn
        
        Private columnImporte13 As Global.System.Data.DataColumn
        
        Private columnImporte14 As Global.System.Data.DataColumn
        
        Private columnImporte15 As Global.System.Data.DataColumn
        
        Private columnImporte16 As Global.System.Data.DataColumn
        
        Private columnImporte17 As Global.System.Data.DataColumn
        
        Private columnImporte18 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Unidades14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Unidades15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Unidades16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Unidades17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Unidades18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte18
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As Caja_DesgloseMonedaRow
            Get
                Return CType(Me.Rows(index),Caja_DesgloseMonedaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Caja_DesgloseMonedaRowChanging As Caja_DesgloseMonedaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Caja_DesgloseMonedaRowChanged As Caja_DesgloseMonedaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Caja_DesgloseMonedaRowDeleting As Caja_DesgloseMonedaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Caja_DesgloseMonedaRowDeleted As Caja_DesgloseMonedaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddCaja_DesgloseMonedaRow(ByVal row As Caja_DesgloseMonedaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddCaja_DesgloseMonedaRow(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Turno As Decimal, ByVal Unidades1 As Decimal, ByVal Unidades2 As Decimal, ByVal Unidades3 As Decimal, ByVal Unidades4 As Decimal, ByVal Unidades5 As Decimal, ByVal Unidades6 As Decimal, ByVal Unidades7 As Decimal, ByVal Unidades8 As Decimal, ByVal Unidades9 As Decimal, ByVal Unidades10 As Decimal, ByVal Unidades11 As Decimal, ByVal Unidades12 As Decimal, ByVal Unidades13 As Decimal, ByVal Unidades14 As Decimal, ByVal Unidades15 As Decimal, ByVal Unidades16 As Decimal, ByVal Unidades17 As Decimal, ByVal Unidades18 As Decimal, ByVal Importe1 As Decimal, ByVal Importe2 As Decimal, ByVal Importe3 As Decimal, ByVal Importe4 As Decimal, ByVal Importe5 As Decimal, ByVal Importe6 As Decimal, ByVal Importe7 As Decimal, ByVal Importe8 As Decimal, ByVal Importe9 As Decimal, ByVal Importe10 As Decimal, ByVal Importe11 As Decimal, ByVal Importe12 As Decimal, ByVal Importe13 As Decimal, ByVal Importe14 As Decimal, ByVal Importe15 As Decimal, ByVal Importe16 As Decimal, ByVal Importe17 As Decimal, ByVal Importe18 As Decimal) As Caja_DesgloseMonedaRow
            Dim rowCaja_DesgloseMonedaRow As Caja_DesgloseMonedaRow = CType(Me.NewRow,Caja_DesgloseMonedaRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, Linea, Turno, Unidades1, Unidades2, Unidades3, Unidades4, Unidades5, Unidades6, Unidades7, Unidades8, Unidades9, Unidades10, Unidades11, Unidades12, Unidades13, Unidades14, Unidades15, Unidades16, Unidades17, Unidades18, Importe1, Importe2, Importe3, Importe4, Importe5, Importe6, Importe7, Importe8, Importe9, Importe10, Importe11, Importe12, Importe13, Importe14, Importe15, Importe16, Importe17, Importe18}
            rowCaja_DesgloseMonedaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCaja_DesgloseMonedaRow)
            Return rowCaja_DesgloseMonedaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByTerminalFechaLinea(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal) As Caja_DesgloseMonedaRow
            Return CType(Me.Rows.Find(New Object() {Terminal, Fecha, Linea}),Caja_DesgloseMonedaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Caja_DesgloseMonedaDataTable = CType(MyBase.Clone,Caja_DesgloseMonedaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Caja_DesgloseMonedaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnUnidades1 = MyBase.Columns("Unidades1")
            Me.columnUnidades2 = MyBase.Columns("Unidades2")
            Me.columnUnidades3 = MyBase.Columns("Unidades3")
            Me.columnUnidades4 = MyBase.Columns("Unidades4")
            Me.columnUnidades5 = MyBase.Columns("Unidades5")
            Me.columnUnidades6 = MyBase.Columns("Unidades6")
            Me.columnUnidades7 = MyBase.Columns("Unidades7")
            Me.columnUnidades8 = MyBase.Columns("Unidades8")
            Me.columnUnidades9 = MyBase.Columns("Unidades9")
            Me.columnUnidades10 = MyBase.Columns("Unidades10")
            Me.columnUnidades11 = MyBase.Columns("Unidades11")
            Me.columnUnidades12 = MyBase.Columns("Unidades12")
            Me.columnUnidades13 = MyBase.Columns("Unidades13")
            Me.columnUnidades14 = MyBase.Columns("Unidades14")
            Me.columnUnidades15 = MyBase.Columns("Unidades15")
            Me.columnUnidades16 = MyBase.Columns("Unidades16")
            Me.columnUnidades17 = MyBase.Columns("Unidades17")
            Me.columnUnidades18 = MyBase.Columns("Unidades18")
            Me.columnImporte1 = MyBase.Columns("Importe1")
            Me.columnImporte2 = MyBase.Columns("Importe2")
            Me.columnImporte3 = MyBase.Columns("Importe3")
            Me.columnImporte4 = MyBase.Columns("Importe4")
            Me.columnImporte5 = MyBase.Columns("Importe5")
            Me.columnImporte6 = MyBase.Columns("Importe6")
            Me.columnImporte7 = MyBase.Columns("Importe7")
            Me.columnImporte8 = MyBase.Columns("Importe8")
            Me.columnImporte9 = MyBase.Columns("Importe9")
            Me.columnImporte10 = MyBase.Columns("Importe10")
            Me.columnImporte11 = MyBase.Columns("Importe11")
            Me.columnImporte12 = MyBase.Columns("Importe12")
            Me.columnImporte13 = MyBase.Columns("Importe13")
            Me.columnImporte14 = MyBase.Columns("Importe14")
            Me.columnImporte15 = MyBase.Columns("Importe15")
            Me.columnImporte16 = MyBase.Columns("Importe16")
            Me.columnImporte17 = MyBase.Columns("Importe17")
            Me.columnImporte18 = MyBase.Columns("Importe18")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnUnidades1 = New Global.System.Data.DataColumn("Unidades1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades1)
            Me.columnUnidades2 = New Global.System.Data.DataColumn("Unidades2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades2)
            Me.columnUnidades3 = New Global.System.Data.DataColumn("Unidades3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades3)
            Me.columnUnidades4 = New Global.System.Data.DataColumn("Unidades4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades4)
            Me.columnUnidades5 = New Global.System.Data.DataColumn("Unidades5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades5)
            Me.columnUnidades6 = New Global.System.Data.DataColumn("Unidades6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades6)
            Me.columnUnidades7 = New Global.System.Data.DataColumn("Unidades7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades7)
            Me.columnUnidades8 = New Global.System.Data.DataColumn("Unidades8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades8)
            Me.columnUnidades9 = New Global.System.Data.DataColumn("Unidades9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades9)
            Me.columnUnidades10 = New Global.System.Data.DataColumn("Unidades10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades10)
            Me.columnUnidades11 = New Global.System.Data.DataColumn("Unidades11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades11)
            Me.columnUnidades12 = New Global.System.Data.DataColumn("Unidades12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades12)
            Me.columnUnidades13 = New Global.System.Data.DataColumn("Unidades13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades13)
            Me.columnUnidades14 = New Global.System.Data.DataColumn("Unidades14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades14)
            Me.columnUnidades15 = New Global.System.Data.DataColumn("Unidades15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades15)
            Me.columnUnidades16 = New Global.System.Data.DataColumn("Unidades16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades16)
            Me.columnUnidades17 = New Global.System.Data.DataColumn("Unidades17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades17)
            Me.columnUnidades18 = New Global.System.Data.DataColumn("Unidades18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades18)
            Me.columnImporte1 = New Global.System.Data.DataColumn("Importe1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte1)
            Me.columnImporte2 = New Global.System.Data.DataColumn("Importe2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte2)
            Me.columnImporte3 = New Global.System.Data.DataColumn("Importe3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte3)
            Me.columnImporte4 = New Global.System.Data.DataColumn("Importe4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte4)
            Me.columnImporte5 = New Global.System.Data.DataColumn("Importe5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte5)
            Me.columnImporte6 = New Global.System.Data.DataColumn("Importe6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte6)
            Me.columnImporte7 = New Global.System.Data.DataColumn("Importe7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte7)
            Me.columnImporte8 = New Global.System.Data.DataColumn("Importe8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte8)
            Me.columnImporte9 = New Global.System.Data.DataColumn("Importe9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte9)
            Me.columnImporte10 = New Global.System.Data.DataColumn("Importe10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte10)
            Me.columnImporte11 = New Global.System.Data.DataColumn("Importe11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte11)
            Me.columnImporte12 = New Global.System.Data.DataColumn("Importe12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte12)
            Me.columnImporte13 = New Global.System.Data.DataColumn("Importe13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte13)
            Me.columnImporte14 = New Global.System.Data.DataColumn("Importe14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte14)
            Me.columnImporte15 = New Global.System.Data.DataColumn("Importe15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte15)
            Me.columnImporte16 = New Global.System.Data.DataColumn("Importe16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte16)
            Me.columnImporte17 = New Global.System.Data.DataColumn("Importe17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte17)
            Me.columnImporte18 = New Global.System.Data.DataColumn("Importe18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte18)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal, Me.columnFecha, Me.columnLinea}, true))
            Me.columnTerminal.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnTurno.AllowDBNull = false
            Me.columnUnidades1.AllowDBNull = false
            Me.columnUnidades2.AllowDBNull = false
            Me.columnUnidades3.AllowDBNull = false
            Me.columnUnidades4.AllowDBNull = false
            Me.columnUnidades5.AllowDBNull = false
            Me.columnUnidades6.AllowDBNull = false
            Me.columnUnidades7.AllowDBNull = false
            Me.columnUnidades8.AllowDBNull = false
            Me.columnUnidades9.AllowDBNull = false
            Me.columnUnidades10.AllowDBNull = false
            Me.columnUnidades11.AllowDBNull = false
            Me.columnUnidades12.AllowDBNull = false
            Me.columnUnidades13.AllowDBNull = false
            Me.columnUnidades14.AllowDBNull = false
            Me.columnUnidades15.AllowDBNull = false
            Me.columnUnidades16.AllowDBNull = false
            Me.columnUnidades17.AllowDBNull = false
            Me.columnUnidades18.AllowDBNull = false
            Me.columnImporte1.AllowDBNull = false
            Me.columnImporte2.AllowDBNull = false
            Me.columnImporte3.AllowDBNull = false
            Me.columnImporte4.AllowDBNull = false
            Me.columnImporte5.AllowDBNull = false
            Me.columnImporte6.AllowDBNull = false
            Me.columnImporte7.AllowDBNull = false
            Me.columnImporte8.AllowDBNull = false
            Me.columnImporte9.AllowDBNull = false
            Me.columnImporte10.AllowDBNull = false
            Me.columnImporte11.AllowDBNull = false
            Me.columnImporte12.AllowDBNull = false
            Me.columnImporte13.AllowDBNull = false
            Me.columnImporte14.AllowDBNull = false
            Me.columnImporte15.AllowDBNull = false
            Me.columnImporte16.AllowDBNull = false
            Me.columnImporte17.AllowDBNull = false
            Me.columnImporte18.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewCaja_DesgloseMonedaRow() As Caja_DesgloseMonedaRow
            Return CType(Me.NewRow,Caja_DesgloseMonedaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Caja_DesgloseMonedaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Caja_DesgloseMonedaRow)
        End Function
        
    End Class
    
End Class
