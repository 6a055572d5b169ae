Option Strict Off
Option Explicit On

' The typed DataSet DsArticulosAlterBorrados: the tables and columns its callers (CapaDatosProcesos's exporters and importers, the forms that
' bind it) name, in the designer's shape.
Partial Public Class DsArticulosAlterBorrados
    Inherits Global.System.Data.DataSet

    Private tableArticulosAlter_Borrados As ArticulosAlter_BorradosDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArticulosAlter_Borrados() As ArticulosAlter_BorradosDataTable
        Get
            Return Me.tableArticulosAlter_Borrados
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsArticulosAlterBorrados = CType(MyBase.Clone,DsArticulosAlterBorrados)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableArticulosAlter_Borrados = CType(MyBase.Tables("ArticulosAlter_Borrados"),ArticulosAlter_BorradosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulosAlter_Borrados) Is Nothing) Then
                Me.tableArticulosAlter_Borrados.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsArticulosAlterBorrados"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsArticulosAlterBorrados.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableArticulosAlter_Borrados = New ArticulosAlter_BorradosDataTable()
        MyBase.Tables.Add(Me.tableArticulosAlter_Borrados)
    End Sub

    Public Delegate Sub ArticulosAlter_BorradosRowChangeEventHandler(ByVal sender As Object, ByVal e As ArticulosAlter_BorradosRowChangeEvent)

    Partial Public Class ArticulosAlter_BorradosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArticulosAlter_BorradosRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnArticulo As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ArticulosAlter_Borrados"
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

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ArticulosAlter_BorradosRow
            Get
                Return CType(Me.Rows(index),ArticulosAlter_BorradosRow)
            End Get
        End Property

        Public Event ArticulosAlter_BorradosRowChanging As ArticulosAlter_BorradosRowChangeEventHandler

        Public Event ArticulosAlter_BorradosRowChanged As ArticulosAlter_BorradosRowChangeEventHandler

        Public Event ArticulosAlter_BorradosRowDeleting As ArticulosAlter_BorradosRowChangeEventHandler

        Public Event ArticulosAlter_BorradosRowDeleted As ArticulosAlter_BorradosRowChangeEventHandler

        Public Overloads Sub AddArticulosAlter_BorradosRow(ByVal row As ArticulosAlter_BorradosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddArticulosAlter_BorradosRow(ByVal Codigo As String, ByVal Articulo As Decimal, ByVal Fecha As Date) As ArticulosAlter_BorradosRow
            Dim rowArticulosAlter_BorradosRow As ArticulosAlter_BorradosRow = CType(Me.NewRow,ArticulosAlter_BorradosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Articulo, Fecha}
            rowArticulosAlter_BorradosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArticulosAlter_BorradosRow)
            Return rowArticulosAlter_BorradosRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As String) As ArticulosAlter_BorradosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ArticulosAlter_BorradosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArticulosAlter_BorradosDataTable = CType(MyBase.Clone,ArticulosAlter_BorradosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArticulosAlter_BorradosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnFecha = MyBase.Columns("Fecha")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewArticulosAlter_BorradosRow() As ArticulosAlter_BorradosRow
            Return CType(Me.NewRow,ArticulosAlter_BorradosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArticulosAlter_BorradosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArticulosAlter_BorradosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ArticulosAlter_BorradosRowChanged(Me, New ArticulosAlter_BorradosRowChangeEvent(CType(e.Row,ArticulosAlter_BorradosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ArticulosAlter_BorradosRowChanging(Me, New ArticulosAlter_BorradosRowChangeEvent(CType(e.Row,ArticulosAlter_BorradosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ArticulosAlter_BorradosRowDeleted(Me, New ArticulosAlter_BorradosRowChangeEvent(CType(e.Row,ArticulosAlter_BorradosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ArticulosAlter_BorradosRowDeleting(Me, New ArticulosAlter_BorradosRowChangeEvent(CType(e.Row,ArticulosAlter_BorradosRow), e.Action))
        End Sub

        Public Sub RemoveArticulosAlter_BorradosRow(ByVal row As ArticulosAlter_BorradosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ArticulosAlter_BorradosRow
        Inherits Global.System.Data.DataRow
        Private tableArticulosAlter_Borrados As ArticulosAlter_BorradosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArticulosAlter_Borrados = CType(Me.Table,ArticulosAlter_BorradosDataTable)
        End Sub

        Public Property Codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tableArticulosAlter_Borrados.CodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'ArticulosAlter_Borrados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulosAlter_Borrados.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableArticulosAlter_Borrados.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableArticulosAlter_Borrados.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulosAlter_Borrados.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'ArticulosAlter_Borrados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulosAlter_Borrados.ArticuloColumn) = value
            End Set
        End Property

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableArticulosAlter_Borrados.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableArticulosAlter_Borrados.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArticulosAlter_Borrados.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'ArticulosAlter_Borrados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulosAlter_Borrados.FechaColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableArticulosAlter_Borrados.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableArticulosAlter_Borrados.FechaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class ArticulosAlter_BorradosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ArticulosAlter_BorradosRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ArticulosAlter_BorradosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ArticulosAlter_BorradosRow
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
