Partial Public Class DsArticulosTPVVending
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VistaVendingProporcionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaVendingProporcionesRow)
        
        Private columnPerfil As Global.System.Data.DataColumn
        
        Private columnCod_Articulo As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnPVP1 As Global.System.Data.DataColumn
        
        Private columnPVP2 As Global.System.Data.DataColumn
        
        Private columnPVP3 As Global.System.Data.DataColumn
        
        Private columnPVP4 As Global.System.Data.DataColumn
        
        Private columnPVP5 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_1 As Global.System.Data.DataColumn
        
        Private columnActivar_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnActivar_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnActivar_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnActivar_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnActivar_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnActivar_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnActivar_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnActivar_Proporcion_9 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PVP5_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PVP5_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PVP5_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Descripcion_Proporcion_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Activar_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Proporcion_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Activar_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Proporcion_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Activar_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Proporcion_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Activar_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Proporcion_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Activar_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Proporcion_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Activar_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Proporcion_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Activar_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Proporcion_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Activar_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Proporcion_9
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaVendingProporcionesRow
            Get
                Return CType(Me.Rows(index),VistaVendingProporcionesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event VistaVendingProporcionesRowChanging As VistaVendingProporcionesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event VistaVendingProporcionesRowChanged As VistaVendingProporcionesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event VistaVendingProporcionesRowDeleting As VistaVendingProporcionesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event VistaVendingProporcionesRowDeleted As VistaVendingProporcionesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddVistaVendingProporcionesRow(ByVal row As VistaVendingProporcionesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddVistaVendingProporcionesRow( _
                    ByVal Perfil As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal PVP1 As Decimal,  _
                    ByVal PVP2 As Decimal,  _
                    ByVal PVP3 As Decimal,  _
                    ByVal PVP4 As Decimal,  _
                    ByVal PVP5 As Decimal,  _
                    ByVal Descripcion_Proporcion_2 As String,  _
                    ByVal Descripcion_Proporcion_3 As String,  _
                    ByVal Descripcion_Proporcion_4 As String,  _
                    ByVal Descripcion_Proporcion_5 As String,  _
                    ByVal Descripcion_Proporcion_6 As String,  _
                    ByVal Descripcion_Proporcion_7 As String,  _
                    ByVal Descripcion_Proporcion_8 As String,  _
                    ByVal Descripcion_Proporcion_9 As String,  _
                    ByVal PVP1_Proporcion_2 As Decimal,  _
                    ByVal PVP1_Proporcion_3 As Decimal,  _
                    ByVal PVP1_Proporcion_4 As Decimal,  _
                    ByVal PVP1_Proporcion_5 As Decimal,  _
                    ByVal PVP1_Proporcion_6 As Decimal,  _
                    ByVal PVP1_Proporcion_7 As Decimal,  _
                    ByVal PVP1_Proporcion_9 As Decimal,  _
                    ByVal PVP1_Proporcion_8 As Decimal,  _
                    ByVal PVP2_Proporcion_2 As Decimal,  _
                    ByVal PVP2_Proporcion_3 As Decimal,  _
                    ByVal PVP2_Proporcion_4 As Decimal,  _
                    ByVal PVP2_Proporcion_5 As Decimal,  _
                    ByVal PVP2_Proporcion_6 As Decimal,  _
                    ByVal PVP2_Proporcion_7 As Decimal,  _
                    ByVal PVP2_Proporcion_8 As Decimal,  _
                    ByVal PVP2_Proporcion_9 As Decimal,  _
                    ByVal PVP3_Proporcion_2 As Decimal,  _
                    ByVal PVP3_Proporcion_3 As Decimal,  _
                    ByVal PVP3_Proporcion_4 As Decimal,  _
                    ByVal PVP3_Proporcion_6 As Decimal,  _
                    ByVal PVP3_Proporcion_5 As Decimal,  _
                    ByVal PVP3_Proporcion_7 As Decimal,  _
                    ByVal PVP3_Proporcion_8 As Decimal,  _
                    ByVal PVP3_Proporcion_9 As Decimal,  _
                    ByVal PVP4_Proporcion_2 As Decimal,  _
                    ByVal PVP4_Proporcion_3 As Decimal,  _
                    ByVal PVP4_Proporcion_4 As Decimal,  _
                    ByVal PVP4_Proporcion_5 As Decimal,  _
                    ByVal PVP4_Proporcion_6 As Decimal,  _
                    ByVal PVP4_Proporcion_7 As Decimal,  _
                    ByVal PVP4_Proporcion_8 As Decimal,  _
                    ByVal PVP4_Proporcion_9 As Decimal,  _
                    ByVal PVP5_Proporcion_2 As Decimal,  _
                    ByVal PVP5_Proporcion_3 As Decimal,  _
                    ByVal PVP5_Proporcion_4 As Decimal,  _
                    ByVal PVP5_Proporcion_5 As Decimal,  _
                    ByVal PVP5_Proporcion_6 As Decimal,  _
                    ByVal PVP5_Proporcion_7 As Decimal,  _
                    ByVal PVP5_Proporcion_8 As Decimal,  _
                    ByVal PVP5_Proporcion_9 As Decimal,  _
                    ByVal Descripcion_Proporcion_1 As String,  _
                    ByVal Activar_Proporcion_2 As Boolean,  _
                    ByVal Activar_Proporcion_3 As Boolean,  _
                    ByVal Activar_Proporcion_4 As Boolean,  _
                    ByVal Activar_Proporcion_5 As Boolean,  _
                    ByVal Activar_Proporcion_6 As Boolean,  _
                    ByVal Activar_Proporcion_7 As Boolean,  _
                    ByVal Activar_Proporcion_8 As Boolean,  _
                    ByVal Activar_Proporcion_9 As Boolean) As VistaVendingProporcionesRow
            Dim rowVistaVendingProporcionesRow As VistaVendingProporcionesRow = CType(Me.NewRow,VistaVendingProporcionesRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Cod_Articulo, Descripcion, PVP1, PVP2, PVP3, PVP4, PVP5, Descripcion_Proporcion_2, Descripcion_Proporcion_3, Descripcion_Proporcion_4, Descripcion_Proporcion_5, Descripcion_Proporcion_6, Descripcion_Proporcion_7, Descripcion_Proporcion_8, Descripcion_Proporcion_9, PVP1_Proporcion_2, PVP1_Proporcion_3, PVP1_Proporcion_4, PVP1_Proporcion_5, PVP1_Proporcion_6, PVP1_Proporcion_7, PVP1_Proporcion_9, PVP1_Proporcion_8, PVP2_Proporcion_2, PVP2_Proporcion_3, PVP2_Proporcion_4, PVP2_Proporcion_5, PVP2_Proporcion_6, PVP2_Proporcion_7, PVP2_Proporcion_8, PVP2_Proporcion_9, PVP3_Proporcion_2, PVP3_Proporcion_3, PVP3_Proporcion_4, PVP3_Proporcion_6, PVP3_Proporcion_5, PVP3_Proporcion_7, PVP3_Proporcion_8, PVP3_Proporcion_9, PVP4_Proporcion_2, PVP4_Proporcion_3, PVP4_Proporcion_4, PVP4_Proporcion_5, PVP4_Proporcion_6, PVP4_Proporcion_7, PVP4_Proporcion_8, PVP4_Proporcion_9, PVP5_Proporcion_2, PVP5_Proporcion_3, PVP5_Proporcion_4, PVP5_Proporcion_5, PVP5_Proporcion_6, PVP5_Proporcion_7, PVP5_Proporcion_8, PVP5_Proporcion_9, Descripcion_Proporcion_1, Activar_Proporcion_2, Activar_Proporcion_3, Activar_Proporcion_4, Activar_Proporcion_5, Activar_Proporcion_6, Activar_Proporcion_7, Activar_Proporcion_8, Activar_Proporcion_9}
            rowVistaVendingProporcionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVistaVendingProporcionesRow)
            Return rowVistaVendingProporcionesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByPerfilCod_Articulo(ByVal Perfil As Decimal, ByVal Cod_Articulo As Decimal) As VistaVendingProporcionesRow
            Return CType(Me.Rows.Find(New Object() {Perfil, Cod_Articulo}),VistaVendingProporcionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaVendingProporcionesDataTable = CType(MyBase.Clone,VistaVendingProporcionesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaVendingProporcionesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnPVP1 = MyBase.Columns("PVP1")
            Me.columnPVP2 = MyBase.Columns("PVP2")
            Me.columnPVP3 = MyBase.Columns("PVP3")
            Me.columnPVP4 = MyBase.Columns("PVP4")
            Me.columnPVP5 = MyBase.Columns("PVP5")
            Me.columnDescripcion_Proporcion_2 = MyBase.Columns("Descripcion_Proporcion_2")
            Me.columnDescripcion_Proporcion_3 = MyBase.Columns("Descripcion_Proporcion_3")
            Me.columnDescripcion_Proporcion_4 = MyBase.Columns("Descripcion_Proporcion_4")
            Me.columnDescripcion_Proporcion_5 = MyBase.Columns("Descripcion_Proporcion_5")
            Me.columnDescripcion_Proporcion_6 = MyBase.Columns("Descripcion_Proporcion_6")
            Me.columnDescripcion_Proporcion_7 = MyBase.Columns("Descripcion_Proporcion_7")
            Me.columnDescripcion_Proporcion_8 = MyBase.Columns("Descripcion_Proporcion_8")
            Me.columnDescripcion_Proporcion_9 = MyBase.Columns("Descripcion_Proporcion_9")
            Me.columnPVP1_Proporcion_2 = MyBase.Columns("PVP1_Proporcion_2")
            Me.columnPVP1_Proporcion_3 = MyBase.Columns("PVP1_Proporcion_3")
            Me.columnPVP1_Proporcion_4 = MyBase.Columns("PVP1_Proporcion_4")
            Me.columnPVP1_Proporcion_5 = MyBase.Columns("PVP1_Proporcion_5")
            Me.columnPVP1_Proporcion_6 = MyBase.Columns("PVP1_Proporcion_6")
            Me.columnPVP1_Proporcion_7 = MyBase.Columns("PVP1_Proporcion_7")
            Me.columnPVP1_Proporcion_9 = MyBase.Columns("PVP1_Proporcion_9")
            Me.columnPVP1_Proporcion_8 = MyBase.Columns("PVP1_Proporcion_8")
            Me.columnPVP2_Proporcion_2 = MyBase.Columns("PVP2_Proporcion_2")
            Me.columnPVP2_Proporcion_3 = MyBase.Columns("PVP2_Proporcion_3")
            Me.columnPVP2_Proporcion_4 = MyBase.Columns("PVP2_Proporcion_4")
            Me.columnPVP2_Proporcion_5 = MyBase.Columns("PVP2_Proporcion_5")
            Me.columnPVP2_Proporcion_6 = MyBase.Columns("PVP2_Proporcion_6")
            Me.columnPVP2_Proporcion_7 = MyBase.Columns("PVP2_Proporcion_7")
            Me.columnPVP2_Proporcion_8 = MyBase.Columns("PVP2_Proporcion_8")
            Me.columnPVP2_Proporcion_9 = MyBase.Columns("PVP2_Proporcion_9")
            Me.columnPVP3_Proporcion_2 = MyBase.Columns("PVP3_Proporcion_2")
            Me.columnPVP3_Proporcion_3 = MyBase.Columns("PVP3_Proporcion_3")
            Me.columnPVP3_Proporcion_4 = MyBase.Columns("PVP3_Proporcion_4")
            Me.columnPVP3_Proporcion_6 = MyBase.Columns("PVP3_Proporcion_6")
            Me.columnPVP3_Proporcion_5 = MyBase.Columns("PVP3_Proporcion_5")
            Me.columnPVP3_Proporcion_7 = MyBase.Columns("PVP3_Proporcion_7")
            Me.columnPVP3_Proporcion_8 = MyBase.Columns("PVP3_Proporcion_8")
            Me.columnPVP3_Proporcion_9 = MyBase.Columns("PVP3_Proporcion_9")
            Me.columnPVP4_Proporcion_2 = MyBase.Columns("PVP4_Proporcion_2")
            Me.columnPVP4_Proporcion_3 = MyBase.Columns("PVP4_Proporcion_3")
            Me.columnPVP4_Proporcion_4 = MyBase.Columns("PVP4_Proporcion_4")
            Me.columnPVP4_Proporcion_5 = MyBase.Columns("PVP4_Proporcion_5")
            Me.columnPVP4_Proporcion_6 = MyBase.Columns("PVP4_Proporcion_6")
            Me.columnPVP4_Proporcion_7 = MyBase.Columns("PVP4_Proporcion_7")
            Me.columnPVP4_Proporcion_8 = MyBase.Columns("PVP4_Proporcion_8")
            Me.columnPVP4_Proporcion_9 = MyBase.Columns("PVP4_Proporcion_9")
            Me.columnPVP5_Proporcion_2 = MyBase.Columns("PVP5_Proporcion_2")
            Me.columnPVP5_Proporcion_3 = MyBase.Columns("PVP5_Proporcion_3")
            Me.columnPVP5_Proporcion_4 = MyBase.Columns("PVP5_Proporcion_4")
            Me.columnPVP5_Proporcion_5 = MyBase.Columns("PVP5_Proporcion_5")
            Me.columnPVP5_Proporcion_6 = MyBase.Columns("PVP5_Proporcion_6")
            Me.columnPVP5_Proporcion_7 = MyBase.Columns("PVP5_Proporcion_7")
            Me.columnPVP5_Proporcion_8 = MyBase.Columns("PVP5_Proporcion_8")
            Me.columnPVP5_Proporcion_9 = MyBase.Columns("PVP5_Proporcion_9")
            Me.columnDescripcion_Proporcion_1 = MyBase.Columns("Descripcion_Proporcion_1")
            Me.columnActivar_Proporcion_2 = MyBase.Columns("Activar_Proporcion_2")
            Me.columnActivar_Proporcion_3 = MyBase.Columns("Activar_Proporcion_3")
            Me.columnActivar_Proporcion_4 = MyBase.Columns("Activar_Proporcion_4")
            Me.columnActivar_Proporcion_5 = MyBase.Columns("Activar_Proporcion_5")
            Me.columnActivar_Proporcion_6 = MyBase.Columns("Activar_Proporcion_6")
            Me.columnActivar_Proporcion_7 = MyBase.Columns("Activar_Proporcion_7")
            Me.columnActivar_Proporcion_8 = MyBase.Columns("Activar_Proporcion_8")
            Me.columnActivar_Proporcion_9 = MyBase.Columns("Activar_Proporcion_9")
        End Sub
        
    End Class
    
End Class
