Option Strict Off
Option Explicit On

' The typed DataSet DsTemporadas: the tables and columns its callers (CapaDatosProcesos's exporters and importers, the forms that
' bind it) name, in the designer's shape.
Partial Public Class DsTemporadas
    Inherits Global.System.Data.DataSet

    Private tableTemporadas As TemporadasDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Temporadas() As TemporadasDataTable
        Get
            Return Me.tableTemporadas
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsTemporadas = CType(MyBase.Clone,DsTemporadas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTemporadas = CType(MyBase.Tables("Temporadas"),TemporadasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTemporadas) Is Nothing) Then
                Me.tableTemporadas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsTemporadas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTemporadas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTemporadas = New TemporadasDataTable()
        MyBase.Tables.Add(Me.tableTemporadas)
    End Sub

    Public Delegate Sub TemporadasRowChangeEventHandler(ByVal sender As Object, ByVal e As TemporadasRowChangeEvent)

    Partial Public Class TemporadasDataTable
        Inherits Global.System.Data.TypedTableBase(Of TemporadasRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnFecha_Inicial As Global.System.Data.DataColumn
        Private columnFecha_Final As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Temporadas"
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

        Public ReadOnly Property Fecha_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicial
            End Get
        End Property

        Public ReadOnly Property Fecha_FinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As TemporadasRow
            Get
                Return CType(Me.Rows(index),TemporadasRow)
            End Get
        End Property

        Public Event TemporadasRowChanging As TemporadasRowChangeEventHandler

        Public Event TemporadasRowChanged As TemporadasRowChangeEventHandler

        Public Event TemporadasRowDeleting As TemporadasRowChangeEventHandler

        Public Event TemporadasRowDeleted As TemporadasRowChangeEventHandler

        Public Overloads Sub AddTemporadasRow(ByVal row As TemporadasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTemporadasRow(ByVal Codigo As String, ByVal Descripcion As String, ByVal Fecha_Inicial As Date, ByVal Fecha_Final As Date) As TemporadasRow
            Dim rowTemporadasRow As TemporadasRow = CType(Me.NewRow,TemporadasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Fecha_Inicial, Fecha_Final}
            rowTemporadasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTemporadasRow)
            Return rowTemporadasRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As String) As TemporadasRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),TemporadasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TemporadasDataTable = CType(MyBase.Clone,TemporadasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TemporadasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnFecha_Inicial = MyBase.Columns("Fecha_Inicial")
            Me.columnFecha_Final = MyBase.Columns("Fecha_Final")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnFecha_Inicial = New Global.System.Data.DataColumn("Fecha_Inicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Inicial)
            Me.columnFecha_Final = New Global.System.Data.DataColumn("Fecha_Final", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Final)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewTemporadasRow() As TemporadasRow
            Return CType(Me.NewRow,TemporadasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TemporadasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TemporadasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TemporadasRowChanged(Me, New TemporadasRowChangeEvent(CType(e.Row,TemporadasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TemporadasRowChanging(Me, New TemporadasRowChangeEvent(CType(e.Row,TemporadasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TemporadasRowDeleted(Me, New TemporadasRowChangeEvent(CType(e.Row,TemporadasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TemporadasRowDeleting(Me, New TemporadasRowChangeEvent(CType(e.Row,TemporadasRow), e.Action))
        End Sub

        Public Sub RemoveTemporadasRow(ByVal row As TemporadasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TemporadasRow
        Inherits Global.System.Data.DataRow
        Private tableTemporadas As TemporadasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTemporadas = CType(Me.Table,TemporadasDataTable)
        End Sub

        Public Property Codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTemporadas.CodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Temporadas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemporadas.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableTemporadas.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableTemporadas.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTemporadas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Temporadas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemporadas.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTemporadas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableTemporadas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Fecha_Inicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTemporadas.Fecha_InicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Inicial' in table 'Temporadas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemporadas.Fecha_InicialColumn) = value
            End Set
        End Property

        Public Function IsFecha_InicialNull() As Boolean
            Return Me.IsNull(Me.tableTemporadas.Fecha_InicialColumn)
        End Function

        Public Sub SetFecha_InicialNull()
            Me(Me.tableTemporadas.Fecha_InicialColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Fecha_Final() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTemporadas.Fecha_FinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Final' in table 'Temporadas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemporadas.Fecha_FinalColumn) = value
            End Set
        End Property

        Public Function IsFecha_FinalNull() As Boolean
            Return Me.IsNull(Me.tableTemporadas.Fecha_FinalColumn)
        End Function

        Public Sub SetFecha_FinalNull()
            Me(Me.tableTemporadas.Fecha_FinalColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class TemporadasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As TemporadasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TemporadasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TemporadasRow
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
