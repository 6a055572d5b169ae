Option Strict Off
Option Explicit On

Partial Public Class DsAlbaranesC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AlbaranesC_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlbaranesC_CabeceraRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AlbaranesC_CabeceraRowDeleting As AlbaranesC_CabeceraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AlbaranesC_CabeceraRowDeleted As AlbaranesC_CabeceraRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddAlbaranesC_CabeceraRow(ByVal row As AlbaranesC_CabeceraRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddAlbaranesC_CabeceraRow( _
                    ByVal Serie_Albaran As String,  _
                    ByVal Codigo As Decimal,  _
                    ByVal Cod_Proveedor As Decimal,  _
                    ByVal Nom_Proveedor As String,  _
                    ByVal Fecha_Albaran As Date,  _
                    ByVal Fecha_Entrega As Date,  _
                    ByVal Cod_Alba_Proveedor As String,  _
                    ByVal Cod_Almacen As Decimal,  _
                    ByVal Tipo_Albaran As Decimal,  _
                    ByVal IVA_Exento As Boolean,  _
                    ByVal Cod_IVA_1 As Decimal,  _
                    ByVal Por_IVA_1 As Decimal,  _
                    ByVal Por_RE_1 As Decimal,  _
                    ByVal Total_Base_1 As Decimal,  _
                    ByVal Total_IVA_1 As Decimal,  _
                    ByVal Total_RE_1 As Decimal,  _
                    ByVal Cod_IVA_2 As Decimal,  _
                    ByVal Por_IVA_2 As Decimal,  _
                    ByVal Por_RE_2 As Decimal,  _
                    ByVal Total_Base_2 As Decimal,  _
                    ByVal Total_IVA_2 As Decimal,  _
                    ByVal Total_RE_2 As Decimal,  _
                    ByVal Cod_IVA_3 As Decimal,  _
                    ByVal Por_IVA_3 As Decimal,  _
                    ByVal Por_RE_3 As Decimal,  _
                    ByVal Total_Base_3 As Decimal,  _
                    ByVal Total_IVA_3 As Decimal,  _
                    ByVal Total_RE_3 As Decimal,  _
                    ByVal Cod_IVA_4 As Decimal,  _
                    ByVal Por_IVA_4 As Decimal,  _
                    ByVal Por_RE_4 As Decimal,  _
                    ByVal Total_Base_4 As Decimal,  _
                    ByVal Total_IVA_4 As Decimal,  _
                    ByVal Total_RE_4 As Decimal,  _
                    ByVal Cod_IVA_5 As Decimal,  _
                    ByVal Por_IVA_5 As Decimal,  _
                    ByVal Por_RE_5 As Decimal,  _
                    ByVal Total_Base_5 As Decimal,  _
                    ByVal Total_IVA_5 As Decimal,  _
                    ByVal Total_RE_5 As Decimal,  _
                    ByVal Total_Base As Decimal,  _
                    ByVal Total_IVA As Decimal,  _
                    ByVal Total_RE As Decimal,  _
                    ByVal Total_Albaran As Decimal,  _
                    ByVal Traspasado As Boolean,  _
                    ByVal Serie_Factura As String,  _
                    ByVal Cod_Factura As Decimal,  _
                    ByVal Fecha_Factura As Date,  _
                    ByVal Cod_FRA_Proveedor As String,  _
                    ByVal Fecha_FRA_Proveedor As Date,  _
                    ByVal Trasp_Comunicaciones As Boolean,  _
                    ByVal Fecha_Trasp_Comunic As Date,  _
                    ByVal Tiene_RE As Boolean,  _
                    ByVal PrecioCosteActualizar As Boolean) As AlbaranesC_CabeceraRow
            Dim rowAlbaranesC_CabeceraRow As AlbaranesC_CabeceraRow = CType(Me.NewRow,AlbaranesC_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Serie_Albaran, Codigo, Cod_Proveedor, Nom_Proveedor, Fecha_Albaran, Fecha_Entrega, Cod_Alba_Proveedor, Cod_Almacen, Tipo_Albaran, IVA_Exento, Cod_IVA_1, Por_IVA_1, Por_RE_1, Total_Base_1, Total_IVA_1, Total_RE_1, Cod_IVA_2, Por_IVA_2, Por_RE_2, Total_Base_2, Total_IVA_2, Total_RE_2, Cod_IVA_3, Por_IVA_3, Por_RE_3, Total_Base_3, Total_IVA_3, Total_RE_3, Cod_IVA_4, Por_IVA_4, Por_RE_4, Total_Base_4, Total_IVA_4, Total_RE_4, Cod_IVA_5, Por_IVA_5, Por_RE_5, Total_Base_5, Total_IVA_5, Total_RE_5, Total_Base, Total_IVA, Total_RE, Total_Albaran, Traspasado, Serie_Factura, Cod_Factura, Fecha_Factura, Cod_FRA_Proveedor, Fecha_FRA_Proveedor, Trasp_Comunicaciones, Fecha_Trasp_Comunic, Tiene_RE, PrecioCosteActualizar}
            rowAlbaranesC_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAlbaranesC_CabeceraRow)
            Return rowAlbaranesC_CabeceraRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySerie_AlbaranCodigo(ByVal Serie_Albaran As String, ByVal Codigo As Decimal) As AlbaranesC_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Serie_Albaran, Codigo}),AlbaranesC_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AlbaranesC_CabeceraDataTable = CType(MyBase.Clone,AlbaranesC_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AlbaranesC_CabeceraDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSerie_Albaran = MyBase.Columns("Serie_Albaran")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnCod_Proveedor = MyBase.Columns("Cod_Proveedor")
            Me.columnNom_Proveedor = MyBase.Columns("Nom_Proveedor")
            Me.columnFecha_Albaran = MyBase.Columns("Fecha_Albaran")
            Me.columnFecha_Entrega = MyBase.Columns("Fecha_Entrega")
            Me.columnCod_Alba_Proveedor = MyBase.Columns("Cod_Alba_Proveedor")
            Me.columnCod_Almacen = MyBase.Columns("Cod_Almacen")
            Me.columnTipo_Albaran = MyBase.Columns("Tipo_Albaran")
            Me.columnIVA_Exento = MyBase.Columns("IVA_Exento")
            Me.columnCod_IVA_1 = MyBase.Columns("Cod_IVA_1")
            Me.columnPor_IVA_1 = MyBase.Columns("Por_IVA_1")
            Me.columnPor_RE_1 = MyBase.Columns("Por_RE_1")
            Me.columnTotal_Base_1 = MyBase.Columns("Total_Base_1")
            Me.columnTotal_IVA_1 = MyBase.Columns("Total_IVA_1")
            Me.columnTotal_RE_1 = MyBase.Columns("Total_RE_1")
            Me.columnCod_IVA_2 = MyBase.Columns("Cod_IVA_2")
            Me.columnPor_IVA_2 = MyBase.Columns("Por_IVA_2")
            Me.columnPor_RE_2 = MyBase.Columns("Por_RE_2")
            Me.columnTotal_Base_2 = MyBase.Columns("Total_Base_2")
            Me.columnTotal_IVA_2 = MyBase.Columns("Total_IVA_2")
            Me.columnTotal_RE_2 = MyBase.Columns("Total_RE_2")
            Me.columnCod_IVA_3 = MyBase.Columns("Cod_IVA_3")
            Me.columnPor_IVA_3 = MyBase.Columns("Por_IVA_3")
            Me.columnPor_RE_3 = MyBase.Columns("Por_RE_3")
            Me.columnTotal_Base_3 = MyBase.Columns("Total_Base_3")
            Me.columnTotal_IVA_3 = MyBase.Columns("Total_IVA_3")
            Me.columnTotal_RE_3 = MyBase.Columns("Total_RE_3")
            Me.columnCod_IVA_4 = MyBase.Columns("Cod_IVA_4")
            Me.columnPor_IVA_4 = MyBase.Columns("Por_IVA_4")
            Me.columnPor_RE_4 = MyBase.Columns("Por_RE_4")
            Me.columnTotal_Base_4 = MyBase.Columns("Total_Base_4")
            Me.columnTotal_IVA_4 = MyBase.Columns("Total_IVA_4")
            Me.columnTotal_RE_4 = MyBase.Columns("Total_RE_4")
            Me.columnCod_IVA_5 = MyBase.Columns("Cod_IVA_5")
            Me.columnPor_IVA_5 = MyBase.Columns("Por_IVA_5")
            Me.columnPor_RE_5 = MyBase.Columns("Por_RE_5")
            Me.columnTotal_Base_5 = MyBase.Columns("Total_Base_5")
            Me.columnTotal_IVA_5 = MyBase.Columns("Total_IVA_5")
            Me.columnTotal_RE_5 = MyBase.Columns("Total_RE_5")
            Me.columnTotal_Base = MyBase.Columns("Total_Base")
            Me.columnTotal_IVA = MyBase.Columns("Total_IVA")
            Me.columnTotal_RE = MyBase.Columns("Total_RE")
            Me.columnTotal_Albaran = MyBase.Columns("Total_Albaran")
            Me.columnTraspasado = MyBase.Columns("Traspasado")
            Me.columnSerie_Factura = MyBase.Columns("Serie_Factura")
            Me.columnCod_Factura = MyBase.Columns("Cod_Factura")
            Me.columnFecha_Factura = MyBase.Columns("Fecha_Factura")
            Me.columnCod_FRA_Proveedor = MyBase.Columns("Cod_FRA_Proveedor")
            Me.columnFecha_FRA_Proveedor = MyBase.Columns("Fecha_FRA_Proveedor")
            Me.columnTrasp_Comunicaciones = MyBase.Columns("Trasp_Comunicaciones")
            Me.columnFecha_Trasp_Comunic = MyBase.Columns("Fecha_Trasp_Comunic")
            Me.columnTiene_RE = MyBase.Columns("Tiene_RE")
            Me.columnPrecioCosteActualizar = MyBase.Columns("PrecioCosteActualizar")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerie_Albaran = New Global.System.Data.DataColumn("Serie_Albaran", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Albaran)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnCod_Proveedor = New Global.System.Data.DataColumn("Cod_Proveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Proveedor)
            Me.columnNom_Proveedor = New Global.System.Data.DataColumn("Nom_Proveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNom_Proveedor)
            Me.columnFecha_Albaran = New Global.System.Data.DataColumn("Fecha_Albaran", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Albaran)
            Me.columnFecha_Entrega = New Global.System.Data.DataColumn("Fecha_Entrega", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Entrega)
            Me.columnCod_Alba_Proveedor = New Global.System.Data.DataColumn("Cod_Alba_Proveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Alba_Proveedor)
            Me.columnCod_Almacen = New Global.System.Data.DataColumn("Cod_Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Almacen)
            Me.columnTipo_Albaran = New Global.System.Data.DataColumn("Tipo_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Albaran)
            Me.columnIVA_Exento = New Global.System.Data.DataColumn("IVA_Exento", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Exento)
            Me.columnCod_IVA_1 = New Global.System.Data.DataColumn("Cod_IVA_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_IVA_1)
            Me.columnPor_IVA_1 = New Global.System.Data.DataColumn("Por_IVA_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_IVA_1)
            Me.columnPor_RE_1 = New Global.System.Data.DataColumn("Por_RE_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_RE_1)
            Me.columnTotal_Base_1 = New Global.System.Data.DataColumn("Total_Base_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_1)
            Me.columnTotal_IVA_1 = New Global.System.Data.DataColumn("Total_IVA_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_IVA_1)
            Me.columnTotal_RE_1 = New Global.System.Data.DataColumn("Total_RE_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_RE_1)
            Me.columnCod_IVA_2 = New Global.System.Data.DataColumn("Cod_IVA_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_IVA_2)
            Me.columnPor_IVA_2 = New Global.System.Data.DataColumn("Por_IVA_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_IVA_2)
            Me.columnPor_RE_2 = New Global.System.Data.DataColumn("Por_RE_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_RE_2)
            Me.columnTotal_Base_2 = New Global.System.Data.DataColumn("Total_Base_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_2)
            Me.columnTotal_IVA_2 = New Global.System.Data.DataColumn("Total_IVA_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_IVA_2)
            Me.columnTotal_RE_2 = New Global.System.Data.DataColumn("Total_RE_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_RE_2)
            Me.columnCod_IVA_3 = New Global.System.Data.DataColumn("Cod_IVA_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_IVA_3)
            Me.columnPor_IVA_3 = New Global.System.Data.DataColumn("Por_IVA_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_IVA_3)
            Me.columnPor_RE_3 = New Global.System.Data.DataColumn("Por_RE_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_RE_3)
            Me.columnTotal_Base_3 = New Global.System.Data.DataColumn("Total_Base_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_3)
            Me.columnTotal_IVA_3 = New Global.System.Data.DataColumn("Total_IVA_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_IVA_3)
            Me.columnTotal_RE_3 = New Global.System.Data.DataColumn("Total_RE_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_RE_3)
            Me.columnCod_IVA_4 = New Global.System.Data.DataColumn("Cod_IVA_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_IVA_4)
            Me.columnPor_IVA_4 = New Global.System.Data.DataColumn("Por_IVA_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_IVA_4)
            Me.columnPor_RE_4 = New Global.System.Data.DataColumn("Por_RE_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_RE_4)
            Me.columnTotal_Base_4 = New Global.System.Data.DataColumn("Total_Base_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_4)
            Me.columnTotal_IVA_4 = New Global.System.Data.DataColumn("Total_IVA_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_IVA_4)
            Me.columnTotal_RE_4 = New Global.System.Data.DataColumn("Total_RE_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_RE_4)
            Me.columnCod_IVA_5 = New Global.System.Data.DataColumn("Cod_IVA_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_IVA_5)
            Me.columnPor_IVA_5 = New Global.System.Data.DataColumn("Por_IVA_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_IVA_5)
            Me.columnPor_RE_5 = New Global.System.Data.DataColumn("Por_RE_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_RE_5)
            Me.columnTotal_Base_5 = New Global.System.Data.DataColumn("Total_Base_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_5)
            Me.columnTotal_IVA_5 = New Global.System.Data.DataColumn("Total_IVA_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_IVA_5)
            Me.columnTotal_RE_5 = New Global.System.Data.DataColumn("Total_RE_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_RE_5)
            Me.columnTotal_Base = New Global.System.Data.DataColumn("Total_Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base)
            Me.columnTotal_IVA = New Global.System.Data.DataColumn("Total_IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_IVA)
            Me.columnTotal_RE = New Global.System.Data.DataColumn("Total_RE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_RE)
            Me.columnTotal_Albaran = New Global.System.Data.DataColumn("Total_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Albaran)
            Me.columnTraspasado = New Global.System.Data.DataColumn("Traspasado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTraspasado)
            Me.columnSerie_Factura = New Global.System.Data.DataColumn("Serie_Factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Factura)
            Me.columnCod_Factura = New Global.System.Data.DataColumn("Cod_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Factura)
            Me.columnFecha_Factura = New Global.System.Data.DataColumn("Fecha_Factura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Factura)
            Me.columnCod_FRA_Proveedor = New Global.System.Data.DataColumn("Cod_FRA_Proveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_FRA_Proveedor)
            Me.columnFecha_FRA_Proveedor = New Global.System.Data.DataColumn("Fecha_FRA_Proveedor", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_FRA_Proveedor)
            Me.columnTrasp_Comunicaciones = New Global.System.Data.DataColumn("Trasp_Comunicaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrasp_Comunicaciones)
            Me.columnFecha_Trasp_Comunic = New Global.System.Data.DataColumn("Fecha_Trasp_Comunic", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Trasp_Comunic)
            Me.columnTiene_RE = New Global.System.Data.DataColumn("Tiene_RE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiene_RE)
            Me.columnPrecioCosteActualizar = New Global.System.Data.DataColumn("PrecioCosteActualizar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCosteActualizar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie_Albaran, Me.columnCodigo}, true))
            Me.columnSerie_Albaran.AllowDBNull = false
            Me.columnSerie_Albaran.MaxLength = 6
            Me.columnCodigo.AllowDBNull = false
            Me.columnCod_Proveedor.AllowDBNull = false
            Me.columnNom_Proveedor.AllowDBNull = false
            Me.columnNom_Proveedor.MaxLength = 40
            Me.columnFecha_Albaran.AllowDBNull = false
            Me.columnFecha_Entrega.AllowDBNull = false
            Me.columnCod_Alba_Proveedor.AllowDBNull = false
            Me.columnCod_Alba_Proveedor.MaxLength = 15
            Me.columnCod_Almacen.AllowDBNull = false
            Me.columnTipo_Albaran.AllowDBNull = false
            Me.columnIVA_Exento.AllowDBNull = false
            Me.columnCod_IVA_1.AllowDBNull = false
            Me.columnPor_IVA_1.AllowDBNull = false
            Me.columnPor_RE_1.AllowDBNull = false
            Me.columnTotal_Base_1.AllowDBNull = false
            Me.columnTotal_IVA_1.AllowDBNull = false
            Me.columnTotal_RE_1.AllowDBNull = false
            Me.columnCod_IVA_2.AllowDBNull = false
            Me.columnPor_IVA_2.AllowDBNull = false
            Me.columnPor_RE_2.AllowDBNull = false
            Me.columnTotal_Base_2.AllowDBNull = false
            Me.columnTotal_IVA_2.AllowDBNull = false
            Me.columnTotal_RE_2.AllowDBNull = false
            Me.columnCod_IVA_3.AllowDBNull = false
            Me.columnPor_IVA_3.AllowDBNull = false
            Me.columnPor_RE_3.AllowDBNull = false
            Me.columnTotal_Base_3.AllowDBNull = false
            Me.columnTotal_IVA_3.AllowDBNull = false
            Me.columnTotal_RE_3.AllowDBNull = false
            Me.columnCod_IVA_4.AllowDBNull = false
            Me.columnPor_IVA_4.AllowDBNull = false
            Me.columnPor_RE_4.AllowDBNull = false
            Me.columnTotal_Base_4.AllowDBNull = false
            Me.columnTotal_IVA_4.AllowDBNull = false
            Me.columnTotal_RE_4.AllowDBNull = false
            Me.columnCod_IVA_5.AllowDBNull = false
            Me.columnPor_IVA_5.AllowDBNull = false
            Me.columnPor_RE_5.AllowDBNull = false
            Me.columnTotal_Base_5.AllowDBNull = false
            Me.columnTotal_IVA_5.AllowDBNull = false
            Me.columnTotal_RE_5.AllowDBNull = false
            Me.columnTotal_Base.AllowDBNull = false
            Me.columnTotal_IVA.AllowDBNull = false
            Me.columnTotal_RE.AllowDBNull = false
            Me.columnTotal_Albaran.AllowDBNull = false
            Me.columnTraspasado.AllowDBNull = false
            Me.columnSerie_Factura.AllowDBNull = false
            Me.columnSerie_Factura.MaxLength = 6
            Me.columnCod_Factura.AllowDBNull = false
            Me.columnFecha_Factura.AllowDBNull = false
            Me.columnCod_FRA_Proveedor.AllowDBNull = false
            Me.columnCod_FRA_Proveedor.MaxLength = 15
            Me.columnFecha_FRA_Proveedor.AllowDBNull = false
            Me.columnTrasp_Comunicaciones.AllowDBNull = false
            Me.columnFecha_Trasp_Comunic.AllowDBNull = false
            Me.columnTiene_RE.AllowDBNull = false
            Me.columnPrecioCosteActualizar.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewAlbaranesC_CabeceraRow() As AlbaranesC_CabeceraRow
            Return CType(Me.NewRow,AlbaranesC_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AlbaranesC_CabeceraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AlbaranesC_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AlbaranesC_CabeceraRowChangedEvent) Is Nothing) Then
                RaiseEvent AlbaranesC_CabeceraRowChanged(Me, New AlbaranesC_CabeceraRowChangeEvent(CType(e.Row,AlbaranesC_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AlbaranesC_CabeceraRowChangingEvent) Is Nothing) Then
                RaiseEvent AlbaranesC_CabeceraRowChanging(Me, New AlbaranesC_CabeceraRowChangeEvent(CType(e.Row,AlbaranesC_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AlbaranesC_CabeceraRowDeletedEvent) Is Nothing) Then
                RaiseEvent AlbaranesC_CabeceraRowDeleted(Me, New AlbaranesC_CabeceraRowChangeEvent(CType(e.Row,AlbaranesC_CabeceraRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
