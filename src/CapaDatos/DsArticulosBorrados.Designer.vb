Option Strict Off
Option Explicit On

' The typed DataSet DsArticulosBorrados: the tables and columns its callers (CapaDatosProcesos's exporters and importers, the forms that
' bind it) name, in the designer's shape.
Partial Public Class DsArticulosBorrados
    Inherits Global.System.Data.DataSet

    Private tableArticulos_Borrados As Articulos_BorradosDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Articulos_Borrados() As Articulos_BorradosDataTable
        Get
            Return Me.tableArticulos_Borrados
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsArticulosBorrados = CType(MyBase.Clone,DsArticulosBorrados)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableArticulos_Borrados = CType(MyBase.Tables("Articulos_Borrados"),Articulos_BorradosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticulos_Borrados) Is Nothing) Then
                Me.tableArticulos_Borrados.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsArticulosBorrados"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsArticulosBorrados.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableArticulos_Borrados = New Articulos_BorradosDataTable()
        MyBase.Tables.Add(Me.tableArticulos_Borrados)
    End Sub

    Public Delegate Sub Articulos_BorradosRowChangeEventHandler(ByVal sender As Object, ByVal e As Articulos_BorradosRowChangeEvent)

    Partial Public Class Articulos_BorradosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Articulos_BorradosRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Articulos_Borrados"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Articulos_BorradosRow
            Get
                Return CType(Me.Rows(index),Articulos_BorradosRow)
            End Get
        End Property

        Public Event Articulos_BorradosRowChanging As Articulos_BorradosRowChangeEventHandler

        Public Event Articulos_BorradosRowChanged As Articulos_BorradosRowChangeEventHandler

        Public Event Articulos_BorradosRowDeleting As Articulos_BorradosRowChangeEventHandler

        Public Event Articulos_BorradosRowDeleted As Articulos_BorradosRowChangeEventHandler

        Public Overloads Sub AddArticulos_BorradosRow(ByVal row As Articulos_BorradosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddArticulos_BorradosRow(ByVal Codigo As Decimal, ByVal Fecha As Date) As Articulos_BorradosRow
            Dim rowArticulos_BorradosRow As Articulos_BorradosRow = CType(Me.NewRow,Articulos_BorradosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Fecha}
            rowArticulos_BorradosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArticulos_BorradosRow)
            Return rowArticulos_BorradosRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Articulos_BorradosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Articulos_BorradosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Articulos_BorradosDataTable = CType(MyBase.Clone,Articulos_BorradosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Articulos_BorradosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnFecha = MyBase.Columns("Fecha")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewArticulos_BorradosRow() As Articulos_BorradosRow
            Return CType(Me.NewRow,Articulos_BorradosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Articulos_BorradosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Articulos_BorradosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Articulos_BorradosRowChanged(Me, New Articulos_BorradosRowChangeEvent(CType(e.Row,Articulos_BorradosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Articulos_BorradosRowChanging(Me, New Articulos_BorradosRowChangeEvent(CType(e.Row,Articulos_BorradosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Articulos_BorradosRowDeleted(Me, New Articulos_BorradosRowChangeEvent(CType(e.Row,Articulos_BorradosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Articulos_BorradosRowDeleting(Me, New Articulos_BorradosRowChangeEvent(CType(e.Row,Articulos_BorradosRow), e.Action))
        End Sub

        Public Sub RemoveArticulos_BorradosRow(ByVal row As Articulos_BorradosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Articulos_BorradosRow
        Inherits Global.System.Data.DataRow
        Private tableArticulos_Borrados As Articulos_BorradosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArticulos_Borrados = CType(Me.Table,Articulos_BorradosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Borrados.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Articulos_Borrados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Borrados.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableArticulos_Borrados.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableArticulos_Borrados.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArticulos_Borrados.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Articulos_Borrados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArticulos_Borrados.FechaColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableArticulos_Borrados.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableArticulos_Borrados.FechaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Articulos_BorradosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Articulos_BorradosRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Articulos_BorradosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Articulos_BorradosRow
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
