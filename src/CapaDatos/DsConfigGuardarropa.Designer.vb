Option Strict Off
Option Explicit On

' Typed DataSet DsConfigGuardarropa, written in the designer's own shape;
' its tables and columns are those FormsBasicos's ConfigWardrobeForm and CapaDatosProcesos's CloakroomSettings bind and read.

Partial Public Class DsConfigGuardarropa
    Inherits Global.System.Data.DataSet

    Private tableConfigGuardarropa As ConfigGuardarropaDataTable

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
    Public ReadOnly Property ConfigGuardarropa() As ConfigGuardarropaDataTable
        Get
            Return Me.tableConfigGuardarropa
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
        Dim cln As DsConfigGuardarropa = CType(MyBase.Clone,DsConfigGuardarropa)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfigGuardarropa = CType(MyBase.Tables("ConfigGuardarropa"),ConfigGuardarropaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfigGuardarropa) Is Nothing) Then
                Me.tableConfigGuardarropa.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigGuardarropa"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigGuardarropa.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfigGuardarropa = New ConfigGuardarropaDataTable()
        MyBase.Tables.Add(Me.tableConfigGuardarropa)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub ConfigGuardarropaRowChangeEventHandler(ByVal sender As Object, ByVal e As ConfigGuardarropaRowChangeEvent)

    Partial Public Class ConfigGuardarropaDataTable
        Inherits Global.System.Data.TypedTableBase(Of ConfigGuardarropaRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnRango_Inicial As Global.System.Data.DataColumn

        Private columnRango_Final As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ConfigGuardarropa"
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

        Public ReadOnly Property Rango_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRango_Inicial
            End Get
        End Property

        Public ReadOnly Property Rango_FinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRango_Final
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ConfigGuardarropaRow
            Get
                Return CType(Me.Rows(index),ConfigGuardarropaRow)
            End Get
        End Property

        Public Event ConfigGuardarropaRowChanging As ConfigGuardarropaRowChangeEventHandler

        Public Event ConfigGuardarropaRowChanged As ConfigGuardarropaRowChangeEventHandler

        Public Event ConfigGuardarropaRowDeleting As ConfigGuardarropaRowChangeEventHandler

        Public Event ConfigGuardarropaRowDeleted As ConfigGuardarropaRowChangeEventHandler

        Public Overloads Sub AddConfigGuardarropaRow(ByVal row As ConfigGuardarropaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfigGuardarropaRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Rango_Inicial As Decimal, ByVal Rango_Final As Decimal, ByVal Tipo As Decimal) As ConfigGuardarropaRow
            Dim rowConfigGuardarropaRow As ConfigGuardarropaRow = CType(Me.NewRow,ConfigGuardarropaRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Rango_Inicial, Rango_Final, Tipo}
            rowConfigGuardarropaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfigGuardarropaRow)
            Return rowConfigGuardarropaRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As ConfigGuardarropaRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ConfigGuardarropaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ConfigGuardarropaDataTable = CType(MyBase.Clone,ConfigGuardarropaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ConfigGuardarropaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnRango_Inicial = MyBase.Columns("Rango_Inicial")
            Me.columnRango_Final = MyBase.Columns("Rango_Final")
            Me.columnTipo = MyBase.Columns("Tipo")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnRango_Inicial = New Global.System.Data.DataColumn("Rango_Inicial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRango_Inicial)
            Me.columnRango_Final = New Global.System.Data.DataColumn("Rango_Final", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRango_Final)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
        End Sub

        Public Function NewConfigGuardarropaRow() As ConfigGuardarropaRow
            Return CType(Me.NewRow,ConfigGuardarropaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ConfigGuardarropaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ConfigGuardarropaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ConfigGuardarropaRowChanged(Me, New ConfigGuardarropaRowChangeEvent(CType(e.Row,ConfigGuardarropaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ConfigGuardarropaRowChanging(Me, New ConfigGuardarropaRowChangeEvent(CType(e.Row,ConfigGuardarropaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ConfigGuardarropaRowDeleted(Me, New ConfigGuardarropaRowChangeEvent(CType(e.Row,ConfigGuardarropaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ConfigGuardarropaRowDeleting(Me, New ConfigGuardarropaRowChangeEvent(CType(e.Row,ConfigGuardarropaRow), e.Action))
        End Sub

        Public Sub RemoveConfigGuardarropaRow(ByVal row As ConfigGuardarropaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ConfigGuardarropaRow
        Inherits Global.System.Data.DataRow

        Private tableConfigGuardarropa As ConfigGuardarropaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfigGuardarropa = CType(Me.Table,ConfigGuardarropaDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableConfigGuardarropa.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableConfigGuardarropa.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigGuardarropa.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'ConfigGuardarropa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigGuardarropa.DescripcionColumn) = value
            End Set
        End Property

        Public Property Rango_Inicial() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfigGuardarropa.Rango_InicialColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rango_Inicial' in table 'ConfigGuardarropa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigGuardarropa.Rango_InicialColumn) = value
            End Set
        End Property

        Public Property Rango_Final() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfigGuardarropa.Rango_FinalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rango_Final' in table 'ConfigGuardarropa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigGuardarropa.Rango_FinalColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfigGuardarropa.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'ConfigGuardarropa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigGuardarropa.TipoColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableConfigGuardarropa.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableConfigGuardarropa.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRango_InicialNull() As Boolean
            Return Me.IsNull(Me.tableConfigGuardarropa.Rango_InicialColumn)
        End Function

        Public Sub SetRango_InicialNull()
            Me(Me.tableConfigGuardarropa.Rango_InicialColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRango_FinalNull() As Boolean
            Return Me.IsNull(Me.tableConfigGuardarropa.Rango_FinalColumn)
        End Function

        Public Sub SetRango_FinalNull()
            Me(Me.tableConfigGuardarropa.Rango_FinalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableConfigGuardarropa.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tableConfigGuardarropa.TipoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class ConfigGuardarropaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ConfigGuardarropaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ConfigGuardarropaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ConfigGuardarropaRow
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
