Option Strict Off
Option Explicit On

' Typed DataSet DsPoblaciones: towns by postcode (Poblaciones), in the designer's shape from the
' columns their callers read and write.

Partial Public Class DsPoblaciones
    Inherits Global.System.Data.DataSet

    Private tablePoblaciones As PoblacionesDataTable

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
    Public ReadOnly Property Poblaciones() As PoblacionesDataTable
        Get
            Return Me.tablePoblaciones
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
        Dim cln As DsPoblaciones = CType(MyBase.Clone,DsPoblaciones)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePoblaciones = CType(MyBase.Tables("Poblaciones"),PoblacionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePoblaciones) Is Nothing) Then
                Me.tablePoblaciones.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsPoblaciones"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPoblaciones.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePoblaciones = New PoblacionesDataTable()
        MyBase.Tables.Add(Me.tablePoblaciones)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub PoblacionesRowChangeEventHandler(ByVal sender As Object, ByVal e As PoblacionesRowChangeEvent)

    Partial Public Class PoblacionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of PoblacionesRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnPoblacion As Global.System.Data.DataColumn

        Private columnProvincia As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Poblaciones"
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

        Public ReadOnly Property PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property

        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PoblacionesRow
            Get
                Return CType(Me.Rows(index),PoblacionesRow)
            End Get
        End Property

        Public Event PoblacionesRowChanging As PoblacionesRowChangeEventHandler

        Public Event PoblacionesRowChanged As PoblacionesRowChangeEventHandler

        Public Event PoblacionesRowDeleting As PoblacionesRowChangeEventHandler

        Public Event PoblacionesRowDeleted As PoblacionesRowChangeEventHandler

        Public Overloads Sub AddPoblacionesRow(ByVal row As PoblacionesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPoblacionesRow(ByVal Codigo As String, ByVal Poblacion As String, ByVal Provincia As String) As PoblacionesRow
            Dim rowPoblacionesRow As PoblacionesRow = CType(Me.NewRow,PoblacionesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Poblacion, Provincia}
            rowPoblacionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPoblacionesRow)
            Return rowPoblacionesRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As String) As PoblacionesRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),PoblacionesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PoblacionesDataTable = CType(MyBase.Clone,PoblacionesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PoblacionesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnProvincia = MyBase.Columns("Provincia")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewPoblacionesRow() As PoblacionesRow
            Return CType(Me.NewRow,PoblacionesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PoblacionesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PoblacionesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PoblacionesRowChanged(Me, New PoblacionesRowChangeEvent(CType(e.Row,PoblacionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PoblacionesRowChanging(Me, New PoblacionesRowChangeEvent(CType(e.Row,PoblacionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PoblacionesRowDeleted(Me, New PoblacionesRowChangeEvent(CType(e.Row,PoblacionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PoblacionesRowDeleting(Me, New PoblacionesRowChangeEvent(CType(e.Row,PoblacionesRow), e.Action))
        End Sub

        Public Sub RemovePoblacionesRow(ByVal row As PoblacionesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PoblacionesRow
        Inherits Global.System.Data.DataRow

        Private tablePoblaciones As PoblacionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePoblaciones = CType(Me.Table,PoblacionesDataTable)
        End Sub

        Public Property Codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePoblaciones.CodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Poblaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePoblaciones.CodigoColumn) = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePoblaciones.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'Poblaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePoblaciones.PoblacionColumn) = value
            End Set
        End Property

        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tablePoblaciones.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provincia' in table 'Poblaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePoblaciones.ProvinciaColumn) = value
            End Set
        End Property

        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tablePoblaciones.PoblacionColumn)
        End Function

        Public Sub SetPoblacionNull()
            Me(Me.tablePoblaciones.PoblacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tablePoblaciones.ProvinciaColumn)
        End Function

        Public Sub SetProvinciaNull()
            Me(Me.tablePoblaciones.ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class PoblacionesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PoblacionesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PoblacionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PoblacionesRow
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
