Partial Public Class DsConfigAndroid
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Config_AndroidDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_AndroidRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Grupo_Obligatorio7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Obligatorio7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Grupo_Obligatorio8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Obligatorio8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Grupo_Obligatorio9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Obligatorio9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Camarero_Obligatorio1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Camarero_Obligatorio2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Camarero_Obligatorio3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Camarero_Obligatorio4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Camarero_Obligatorio5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Camarero_Obligatorio6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Camarero_Obligatorio7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Camarero_Obligatorio8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Camarero_Obligatorio9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Activar_Modo_DemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Modo_Demo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Tipo_ComunicacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Comunicacion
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_AndroidRow
            Get
                Return CType(Me.Rows(index),Config_AndroidRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Config_AndroidRowChanging As Config_AndroidRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Config_AndroidRowChanged As Config_AndroidRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Config_AndroidRowDeleting As Config_AndroidRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Config_AndroidRowDeleted As Config_AndroidRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddConfig_AndroidRow(ByVal row As Config_AndroidRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddConfig_AndroidRow( _
                    ByVal Terminal As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Puerto_Escucha As Decimal,  _
                    ByVal IP_Escucha As String,  _
                    ByVal Puerto_Notificaciones As Decimal,  _
                    ByVal IP_Handy1 As String,  _
                    ByVal IP_Handy2 As String,  _
                    ByVal IP_Handy3 As String,  _
                    ByVal IP_Handy4 As String,  _
                    ByVal IP_Handy5 As String,  _
                    ByVal IP_Handy6 As String,  _
                    ByVal IP_Handy7 As String,  _
                    ByVal IP_Handy8 As String,  _
                    ByVal IP_Handy9 As String,  _
                    ByVal Grupo_Obligatorio1 As Decimal,  _
                    ByVal Grupo_Obligatorio2 As Decimal,  _
                    ByVal Grupo_Obligatorio3 As Decimal,  _
                    ByVal Grupo_Obligatorio4 As Decimal,  _
                    ByVal Grupo_Obligatorio5 As Decimal,  _
                    ByVal Grupo_Obligatorio6 As Decimal,  _
                    ByVal Grupo_Obligatorio7 As Decimal,  _
                    ByVal Grupo_Obligatorio8 As Decimal,  _
                    ByVal Grupo_Obligatorio9 As Decimal,  _
                    ByVal Camarero_Obligatorio1 As Decimal,  _
                    ByVal Camarero_Obligatorio2 As Decimal,  _
                    ByVal Camarero_Obligatorio3 As Decimal,  _
                    ByVal Camarero_Obligatorio4 As Decimal,  _
                    ByVal Camarero_Obligatorio5 As Decimal,  _
                    ByVal Camarero_Obligatorio6 As Decimal,  _
                    ByVal Camarero_Obligatorio7 As Decimal,  _
                    ByVal Camarero_Obligatorio8 As Decimal,  _
                    ByVal Camarero_Obligatorio9 As Decimal,  _
                    ByVal Activar_Modo_Demo As Boolean,  _
                    ByVal Tipo_Comunicacion As Decimal) As Config_AndroidRow
            Dim rowConfig_AndroidRow As Config_AndroidRow = CType(Me.NewRow,Config_AndroidRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Descripcion, Puerto_Escucha, IP_Escucha, Puerto_Notificaciones, IP_Handy1, IP_Handy2, IP_Handy3, IP_Handy4, IP_Handy5, IP_Handy6, IP_Handy7, IP_Handy8, IP_Handy9, Grupo_Obligatorio1, Grupo_Obligatorio2, Grupo_Obligatorio3, Grupo_Obligatorio4, Grupo_Obligatorio5, Grupo_Obligatorio6, Grupo_Obligatorio7, Grupo_Obligatorio8, Grupo_Obligatorio9, Camarero_Obligatorio1, Camarero_Obligatorio2, Camarero_Obligatorio3, Camarero_Obligatorio4, Camarero_Obligatorio5, Camarero_Obligatorio6, Camarero_Obligatorio7, Camarero_Obligatorio8, Camarero_Obligatorio9, Activar_Modo_Demo, Tipo_Comunicacion}
            rowConfig_AndroidRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_AndroidRow)
            Return rowConfig_AndroidRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByTerminal(ByVal Terminal As Decimal) As Config_AndroidRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),Config_AndroidRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_AndroidDataTable = CType(MyBase.Clone,Config_AndroidDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_AndroidDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnPuerto_Escucha = MyBase.Columns("Puerto_Escucha")
            Me.columnIP_Escucha = MyBase.Columns("IP_Escucha")
            Me.columnPuerto_Notificaciones = MyBase.Columns("Puerto_Notificaciones")
            Me.columnIP_Handy1 = MyBase.Columns("IP_Handy1")
            Me.columnIP_Handy2 = MyBase.Columns("IP_Handy2")
            Me.columnIP_Handy3 = MyBase.Columns("IP_Handy3")
            Me.columnIP_Handy4 = MyBase.Columns("IP_Handy4")
            Me.columnIP_Handy5 = MyBase.Columns("IP_Handy5")
            Me.columnIP_Handy6 = MyBase.Columns("IP_Handy6")
            Me.columnIP_Handy7 = MyBase.Columns("IP_Handy7")
            Me.columnIP_Handy8 = MyBase.Columns("IP_Handy8")
            Me.columnIP_Handy9 = MyBase.Columns("IP_Handy9")
            Me.columnGrupo_Obligatorio1 = MyBase.Columns("Grupo_Obligatorio1")
            Me.columnGrupo_Obligatorio2 = MyBase.Columns("Grupo_Obligatorio2")
            Me.columnGrupo_Obligatorio3 = MyBase.Columns("Grupo_Obligatorio3")
            Me.columnGrupo_Obligatorio4 = MyBase.Columns("Grupo_Obligatorio4")
            Me.columnGrupo_Obligatorio5 = MyBase.Columns("Grupo_Obligatorio5")
            Me.columnGrupo_Obligatorio6 = MyBase.Columns("Grupo_Obligatorio6")
            Me.columnGrupo_Obligatorio7 = MyBase.Columns("Grupo_Obligatorio7")
            Me.columnGrupo_Obligatorio8 = MyBase.Columns("Grupo_Obligatorio8")
            Me.columnGrupo_Obligatorio9 = MyBase.Columns("Grupo_Obligatorio9")
            Me.columnCamarero_Obligatorio1 = MyBase.Columns("Camarero_Obligatorio1")
            Me.columnCamarero_Obligatorio2 = MyBase.Columns("Camarero_Obligatorio2")
            Me.columnCamarero_Obligatorio3 = MyBase.Columns("Camarero_Obligatorio3")
            Me.columnCamarero_Obligatorio4 = MyBase.Columns("Camarero_Obligatorio4")
            Me.columnCamarero_Obligatorio5 = MyBase.Columns("Camarero_Obligatorio5")
            Me.columnCamarero_Obligatorio6 = MyBase.Columns("Camarero_Obligatorio6")
            Me.columnCamarero_Obligatorio7 = MyBase.Columns("Camarero_Obligatorio7")
            Me.columnCamarero_Obligatorio8 = MyBase.Columns("Camarero_Obligatorio8")
            Me.columnCamarero_Obligatorio9 = MyBase.Columns("Camarero_Obligatorio9")
            Me.columnActivar_Modo_Demo = MyBase.Columns("Activar_Modo_Demo")
            Me.columnTipo_Comunicacion = MyBase.Columns("Tipo_Comunicacion")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPuerto_Escucha = New Global.System.Data.DataColumn("Puerto_Escucha", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuerto_Escucha)
            Me.columnIP_Escucha = New Global.System.Data.DataColumn("IP_Escucha", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Escucha)
            Me.columnPuerto_Notificaciones = New Global.System.Data.DataColumn("Puerto_Notificaciones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuerto_Notificaciones)
            Me.columnIP_Handy1 = New Global.System.Data.DataColumn("IP_Handy1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Handy1)
            Me.columnIP_Handy2 = New Global.System.Data.DataColumn("IP_Handy2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Handy2)
            Me.columnIP_Handy3 = New Global.System.Data.DataColumn("IP_Handy3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Handy3)
            Me.columnIP_Handy4 = New Global.System.Data.DataColumn("IP_Handy4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Handy4)
            Me.columnIP_Handy5 = New Global.System.Data.DataColumn("IP_Handy5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Handy5)
            Me.columnIP_Handy6 = New Global.System.Data.DataColumn("IP_Handy6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Handy6)
            Me.columnIP_Handy7 = New Global.System.Data.DataColumn("IP_Handy7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Handy7)
            Me.columnIP_Handy8 = New Global.System.Data.DataColumn("IP_Handy8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Handy8)
            Me.columnIP_Handy9 = New Global.System.Data.DataColumn("IP_Handy9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Handy9)
            Me.columnGrupo_Obligatorio1 = New Global.System.Data.DataColumn("Grupo_Obligatorio1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Obligatorio1)
            Me.columnGrupo_Obligatorio2 = New Global.System.Data.DataColumn("Grupo_Obligatorio2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Obligatorio2)
            Me.columnGrupo_Obligatorio3 = New Global.System.Data.DataColumn("Grupo_Obligatorio3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Obligatorio3)
            Me.columnGrupo_Obligatorio4 = New Global.System.Data.DataColumn("Grupo_Obligatorio4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Obligatorio4)
            Me.columnGrupo_Obligatorio5 = New Global.System.Data.DataColumn("Grupo_Obligatorio5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Obligatorio5)
            Me.columnGrupo_Obligatorio6 = New Global.System.Data.DataColumn("Grupo_Obligatorio6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Obligatorio6)
            Me.columnGrupo_Obligatorio7 = New Global.System.Data.DataColumn("Grupo_Obligatorio7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Obligatorio7)
            Me.columnGrupo_Obligatorio8 = New Global.System.Data.DataColumn("Grupo_Obligatorio8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Obligatorio8)
            Me.columnGrupo_Obligatorio9 = New Global.System.Data.DataColumn("Grupo_Obligatorio9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Obligatorio9)
            Me.columnCamarero_Obligatorio1 = New Global.System.Data.DataColumn("Camarero_Obligatorio1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio1)
            Me.columnCamarero_Obligatorio2 = New Global.System.Data.DataColumn("Camarero_Obligatorio2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio2)
            Me.columnCamarero_Obligatorio3 = New Global.System.Data.DataColumn("Camarero_Obligatorio3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio3)
            Me.columnCamarero_Obligatorio4 = New Global.System.Data.DataColumn("Camarero_Obligatorio4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio4)
            Me.columnCamarero_Obligatorio5 = New Global.System.Data.DataColumn("Camarero_Obligatorio5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio5)
            Me.columnCamarero_Obligatorio6 = New Global.System.Data.DataColumn("Camarero_Obligatorio6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio6)
            Me.columnCamarero_Obligatorio7 = New Global.System.Data.DataColumn("Camarero_Obligatorio7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio7)
            Me.columnCamarero_Obligatorio8 = New Global.System.Data.DataColumn("Camarero_Obligatorio8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio8)
            Me.columnCamarero_Obligatorio9 = New Global.System.Data.DataColumn("Camarero_Obligatorio9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio9)
            Me.columnActivar_Modo_Demo = New Global.System.Data.DataColumn("Activar_Modo_Demo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Modo_Demo)
            Me.columnTipo_Comunicacion = New Global.System.Data.DataColumn("Tipo_Comunicacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Comunicacion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
            Me.columnTerminal.Unique = true
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnPuerto_Escucha.AllowDBNull = false
            Me.columnIP_Escucha.AllowDBNull = false
            Me.columnIP_Escucha.MaxLength = 40
            Me.columnPuerto_Notificaciones.AllowDBNull = false
            Me.columnIP_Handy1.AllowDBNull = false
            Me.columnIP_Handy1.MaxLength = 40
            Me.columnIP_Handy2.AllowDBNull = false
            Me.columnIP_Handy2.MaxLength = 40
            Me.columnIP_Handy3.AllowDBNull = false
            Me.columnIP_Handy3.MaxLength = 40
            Me.columnIP_Handy4.AllowDBNull = false
            Me.columnIP_Handy4.MaxLength = 40
            Me.columnIP_Handy5.AllowDBNull = false
            Me.columnIP_Handy5.MaxLength = 40
            Me.columnIP_Handy6.AllowDBNull = false
            Me.columnIP_Handy6.MaxLength = 40
            Me.columnIP_Handy7.AllowDBNull = false
            Me.columnIP_Handy7.MaxLength = 40
            Me.columnIP_Handy8.AllowDBNull = false
            Me.columnIP_Handy8.MaxLength = 40
            Me.columnIP_Handy9.AllowDBNull = false
            Me.columnIP_Handy9.MaxLength = 40
            Me.columnGrupo_Obligatorio1.AllowDBNull = false
            Me.columnGrupo_Obligatorio2.AllowDBNull = false
            Me.columnGrupo_Obligatorio3.AllowDBNull = false
            Me.columnGrupo_Obligatorio4.AllowDBNull = false
            Me.columnGrupo_Obligatorio5.AllowDBNull = false
            Me.columnGrupo_Obligatorio6.AllowDBNull = false
            Me.columnGrupo_Obligatorio7.AllowDBNull = false
            Me.columnGrupo_Obligatorio8.AllowDBNull = false
            Me.columnGrupo_Obligatorio9.AllowDBNull = false
            Me.columnCamarero_Obligatorio1.AllowDBNull = false
            Me.columnCamarero_Obligatorio2.AllowDBNull = false
            Me.columnCamarero_Obligatorio3.AllowDBNull = false
            Me.columnCamarero_Obligatorio4.AllowDBNull = false
            Me.columnCamarero_Obligatorio5.AllowDBNull = false
            Me.columnCamarero_Obligatorio6.AllowDBNull = false
            Me.columnCamarero_Obligatorio7.AllowDBNull = false
            Me.columnCamarero_Obligatorio8.AllowDBNull = false
            Me.columnCamarero_Obligatorio9.AllowDBNull = false
            Me.columnActivar_Modo_Demo.AllowDBNull = false
            Me.columnTipo_Comunicacion.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewConfig_AndroidRow() As Config_AndroidRow
            Return CType(Me.NewRow,Config_AndroidRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_AndroidRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_AndroidRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_AndroidRowChanged(Me, New Config_AndroidRowChangeEvent(CType(e.Row,Config_AndroidRow), e.Action))
        End Sub
        
    End Class
    
End Class
