Option Strict Off
Option Explicit On

' The typed DataSet DsTipoEmpleado: the tables and columns its callers (CapaDatosProcesos's exporters and importers, the forms that
' bind it) name, in the designer's shape.
Partial Public Class DsTipoEmpleado
    Inherits Global.System.Data.DataSet

    Private tableTipoEmpleado As TipoEmpleadoDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TipoEmpleado() As TipoEmpleadoDataTable
        Get
            Return Me.tableTipoEmpleado
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsTipoEmpleado = CType(MyBase.Clone,DsTipoEmpleado)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTipoEmpleado = CType(MyBase.Tables("TipoEmpleado"),TipoEmpleadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipoEmpleado) Is Nothing) Then
                Me.tableTipoEmpleado.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsTipoEmpleado"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTipoEmpleado.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTipoEmpleado = New TipoEmpleadoDataTable()
        MyBase.Tables.Add(Me.tableTipoEmpleado)
    End Sub

    Public Delegate Sub TipoEmpleadoRowChangeEventHandler(ByVal sender As Object, ByVal e As TipoEmpleadoRowChangeEvent)

    Partial Public Class TipoEmpleadoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TipoEmpleadoRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TipoEmpleado"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As TipoEmpleadoRow
            Get
                Return CType(Me.Rows(index),TipoEmpleadoRow)
            End Get
        End Property

        Public Event TipoEmpleadoRowChanging As TipoEmpleadoRowChangeEventHandler

        Public Event TipoEmpleadoRowChanged As TipoEmpleadoRowChangeEventHandler

        Public Event TipoEmpleadoRowDeleting As TipoEmpleadoRowChangeEventHandler

        Public Event TipoEmpleadoRowDeleted As TipoEmpleadoRowChangeEventHandler

        Public Overloads Sub AddTipoEmpleadoRow(ByVal row As TipoEmpleadoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTipoEmpleadoRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As TipoEmpleadoRow
            Dim rowTipoEmpleadoRow As TipoEmpleadoRow = CType(Me.NewRow,TipoEmpleadoRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowTipoEmpleadoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTipoEmpleadoRow)
            Return rowTipoEmpleadoRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As TipoEmpleadoRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),TipoEmpleadoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TipoEmpleadoDataTable = CType(MyBase.Clone,TipoEmpleadoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TipoEmpleadoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewTipoEmpleadoRow() As TipoEmpleadoRow
            Return CType(Me.NewRow,TipoEmpleadoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TipoEmpleadoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TipoEmpleadoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TipoEmpleadoRowChanged(Me, New TipoEmpleadoRowChangeEvent(CType(e.Row,TipoEmpleadoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TipoEmpleadoRowChanging(Me, New TipoEmpleadoRowChangeEvent(CType(e.Row,TipoEmpleadoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TipoEmpleadoRowDeleted(Me, New TipoEmpleadoRowChangeEvent(CType(e.Row,TipoEmpleadoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TipoEmpleadoRowDeleting(Me, New TipoEmpleadoRowChangeEvent(CType(e.Row,TipoEmpleadoRow), e.Action))
        End Sub

        Public Sub RemoveTipoEmpleadoRow(ByVal row As TipoEmpleadoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TipoEmpleadoRow
        Inherits Global.System.Data.DataRow
        Private tableTipoEmpleado As TipoEmpleadoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTipoEmpleado = CType(Me.Table,TipoEmpleadoDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTipoEmpleado.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'TipoEmpleado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoEmpleado.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableTipoEmpleado.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableTipoEmpleado.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoEmpleado.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'TipoEmpleado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoEmpleado.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTipoEmpleado.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableTipoEmpleado.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class TipoEmpleadoRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As TipoEmpleadoRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TipoEmpleadoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TipoEmpleadoRow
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
