Option Strict Off
Option Explicit On

' Typed DataSet DsDepartamentosYArticulosVisuales: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsDepartamentosYArticulosVisuales
    Inherits Global.System.Data.DataSet

    Private tableDepartamentos As DepartamentosDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Departamentos() As DepartamentosDataTable
        Get
            Return Me.tableDepartamentos
        End Get
    End Property

    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsDepartamentosYArticulosVisuales = CType(MyBase.Clone,DsDepartamentosYArticulosVisuales)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDepartamentos = CType(MyBase.Tables("Departamentos"),DepartamentosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDepartamentos) Is Nothing) Then
                Me.tableDepartamentos.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsDepartamentosYArticulosVisuales"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsDepartamentosYArticulosVisuales.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDepartamentos = New DepartamentosDataTable()
        MyBase.Tables.Add(Me.tableDepartamentos)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub DepartamentosRowChangeEventHandler(ByVal sender As Object, ByVal e As DepartamentosRowChangeEvent)

    Partial Public Class DepartamentosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DepartamentosRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnDescripcion_Abreviada As Global.System.Data.DataColumn

        Private columnRuta_Grafico As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin1 As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin2 As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin3 As Global.System.Data.DataColumn

        Private columnNivel_Impresion As Global.System.Data.DataColumn

        Private columnTipo_Agrupacion_General As Global.System.Data.DataColumn

        Private columnColor_Fondo As Global.System.Data.DataColumn

        Private columnColor_Letra As Global.System.Data.DataColumn

        Private columnCon_SubDepartamentos As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Departamentos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Descripcion_AbreviadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Abreviada
            End Get
        End Property

        Public ReadOnly Property Ruta_GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin1
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin2
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin3
            End Get
        End Property

        Public ReadOnly Property Nivel_ImpresionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel_Impresion
            End Get
        End Property

        Public ReadOnly Property Tipo_Agrupacion_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Agrupacion_General
            End Get
        End Property

        Public ReadOnly Property Color_FondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo
            End Get
        End Property

        Public ReadOnly Property Color_LetraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra
            End Get
        End Property

        Public ReadOnly Property Con_SubDepartamentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCon_SubDepartamentos
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DepartamentosRow
            Get
                Return CType(Me.Rows(index),DepartamentosRow)
            End Get
        End Property

        Public Event DepartamentosRowChanging As DepartamentosRowChangeEventHandler

        Public Event DepartamentosRowChanged As DepartamentosRowChangeEventHandler

        Public Event DepartamentosRowDeleting As DepartamentosRowChangeEventHandler

        Public Event DepartamentosRowDeleted As DepartamentosRowChangeEventHandler

        Public Overloads Sub AddDepartamentosRow(ByVal row As DepartamentosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDepartamentosRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Descripcion_Abreviada As String, ByVal Ruta_Grafico As String, ByVal Desc_Grafico_Lin1 As String, ByVal Desc_Grafico_Lin2 As String, ByVal Desc_Grafico_Lin3 As String, ByVal Nivel_Impresion As Decimal, ByVal Tipo_Agrupacion_General As Decimal, ByVal Color_Fondo As Integer, ByVal Color_Letra As Integer, ByVal Con_SubDepartamentos As Boolean) As DepartamentosRow
            Dim rowDepartamentosRow As DepartamentosRow = CType(Me.NewRow,DepartamentosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Descripcion_Abreviada, Ruta_Grafico, Desc_Grafico_Lin1, Desc_Grafico_Lin2, Desc_Grafico_Lin3, Nivel_Impresion, Tipo_Agrupacion_General, Color_Fondo, Color_Letra, Con_SubDepartamentos}
            rowDepartamentosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDepartamentosRow)
            Return rowDepartamentosRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As DepartamentosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),DepartamentosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DepartamentosDataTable = CType(MyBase.Clone,DepartamentosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DepartamentosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnDescripcion_Abreviada = MyBase.Columns("Descripcion_Abreviada")
            Me.columnRuta_Grafico = MyBase.Columns("Ruta_Grafico")
            Me.columnDesc_Grafico_Lin1 = MyBase.Columns("Desc_Grafico_Lin1")
            Me.columnDesc_Grafico_Lin2 = MyBase.Columns("Desc_Grafico_Lin2")
            Me.columnDesc_Grafico_Lin3 = MyBase.Columns("Desc_Grafico_Lin3")
            Me.columnNivel_Impresion = MyBase.Columns("Nivel_Impresion")
            Me.columnTipo_Agrupacion_General = MyBase.Columns("Tipo_Agrupacion_General")
            Me.columnColor_Fondo = MyBase.Columns("Color_Fondo")
            Me.columnColor_Letra = MyBase.Columns("Color_Letra")
            Me.columnCon_SubDepartamentos = MyBase.Columns("Con_SubDepartamentos")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnDescripcion_Abreviada = New Global.System.Data.DataColumn("Descripcion_Abreviada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Abreviada)
            Me.columnRuta_Grafico = New Global.System.Data.DataColumn("Ruta_Grafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico)
            Me.columnDesc_Grafico_Lin1 = New Global.System.Data.DataColumn("Desc_Grafico_Lin1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin1)
            Me.columnDesc_Grafico_Lin2 = New Global.System.Data.DataColumn("Desc_Grafico_Lin2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin2)
            Me.columnDesc_Grafico_Lin3 = New Global.System.Data.DataColumn("Desc_Grafico_Lin3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin3)
            Me.columnNivel_Impresion = New Global.System.Data.DataColumn("Nivel_Impresion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel_Impresion)
            Me.columnTipo_Agrupacion_General = New Global.System.Data.DataColumn("Tipo_Agrupacion_General", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Agrupacion_General)
            Me.columnColor_Fondo = New Global.System.Data.DataColumn("Color_Fondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo)
            Me.columnColor_Letra = New Global.System.Data.DataColumn("Color_Letra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra)
            Me.columnCon_SubDepartamentos = New Global.System.Data.DataColumn("Con_SubDepartamentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCon_SubDepartamentos)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewDepartamentosRow() As DepartamentosRow
            Return CType(Me.NewRow,DepartamentosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DepartamentosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DepartamentosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DepartamentosRowChanged(Me, New DepartamentosRowChangeEvent(CType(e.Row,DepartamentosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DepartamentosRowChanging(Me, New DepartamentosRowChangeEvent(CType(e.Row,DepartamentosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DepartamentosRowDeleted(Me, New DepartamentosRowChangeEvent(CType(e.Row,DepartamentosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DepartamentosRowDeleting(Me, New DepartamentosRowChangeEvent(CType(e.Row,DepartamentosRow), e.Action))
        End Sub

        Public Sub RemoveDepartamentosRow(ByVal row As DepartamentosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DepartamentosRow
        Inherits Global.System.Data.DataRow

        Private tableDepartamentos As DepartamentosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDepartamentos = CType(Me.Table,DepartamentosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.DescripcionColumn) = value
            End Set
        End Property

        Public Property Descripcion_Abreviada() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Descripcion_AbreviadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Abreviada' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Descripcion_AbreviadaColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Ruta_GraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Ruta_GraficoColumn) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Desc_Grafico_Lin1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin1' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Desc_Grafico_Lin1Column) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Desc_Grafico_Lin2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin2' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Desc_Grafico_Lin2Column) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Desc_Grafico_Lin3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin3' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Desc_Grafico_Lin3Column) = value
            End Set
        End Property

        Public Property Nivel_Impresion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Nivel_ImpresionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nivel_Impresion' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Nivel_ImpresionColumn) = value
            End Set
        End Property

        Public Property Tipo_Agrupacion_General() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Tipo_Agrupacion_GeneralColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Agrupacion_General' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Tipo_Agrupacion_GeneralColumn) = value
            End Set
        End Property

        Public Property Color_Fondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Color_FondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Color_FondoColumn) = value
            End Set
        End Property

        Public Property Color_Letra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Color_LetraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Letra' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Color_LetraColumn) = value
            End Set
        End Property

        Public Property Con_SubDepartamentos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Con_SubDepartamentosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Con_SubDepartamentos' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Con_SubDepartamentosColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentos.DescripcionColumn)
        End Function
    End Class

    Public Class DepartamentosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DepartamentosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DepartamentosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DepartamentosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
