Option Strict Off
Option Explicit On

' Typed DataSet DsTyC of the stock data layer: the size and colour stock movements a posting collects (DTStockTyC), written in the designer's own shape
' from the columns the stock summaries of 008 read and write.

Partial Public Class DsTyC
    Inherits Global.System.Data.DataSet

    Private tableDTStockTyC As DTStockTyCDataTable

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
    Public ReadOnly Property DTStockTyC() As DTStockTyCDataTable
        Get
            Return Me.tableDTStockTyC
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
        Dim cln As DsTyC = CType(MyBase.Clone,DsTyC)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDTStockTyC = CType(MyBase.Tables("DTStockTyC"),DTStockTyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTStockTyC) Is Nothing) Then
                Me.tableDTStockTyC.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsTyC"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTyC.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDTStockTyC = New DTStockTyCDataTable()
        MyBase.Tables.Add(Me.tableDTStockTyC)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub DTStockTyCRowChangeEventHandler(ByVal sender As Object, ByVal e As DTStockTyCRowChangeEvent)

    Partial Public Class DTStockTyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTStockTyCRow)

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnAlmacen As Global.System.Data.DataColumn

        Private columnD1 As Global.System.Data.DataColumn

        Private columnD2 As Global.System.Data.DataColumn

        Private columnD3 As Global.System.Data.DataColumn

        Private columnUds As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DTStockTyC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        Public ReadOnly Property D1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1
            End Get
        End Property

        Public ReadOnly Property D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD2
            End Get
        End Property

        Public ReadOnly Property D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3
            End Get
        End Property

        Public ReadOnly Property UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTStockTyCRow
            Get
                Return CType(Me.Rows(index),DTStockTyCRow)
            End Get
        End Property

        Public Event DTStockTyCRowChanging As DTStockTyCRowChangeEventHandler

        Public Event DTStockTyCRowChanged As DTStockTyCRowChangeEventHandler

        Public Event DTStockTyCRowDeleting As DTStockTyCRowChangeEventHandler

        Public Event DTStockTyCRowDeleted As DTStockTyCRowChangeEventHandler

        Public Overloads Sub AddDTStockTyCRow(ByVal row As DTStockTyCRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDTStockTyCRow(ByVal Articulo As Decimal, ByVal Almacen As Decimal, ByVal D1 As Decimal, ByVal D2 As Decimal, ByVal D3 As Decimal, ByVal Uds As Decimal) As DTStockTyCRow
            Dim rowDTStockTyCRow As DTStockTyCRow = CType(Me.NewRow,DTStockTyCRow)
            Dim columnValuesArray() As Object = New Object() {Articulo, Almacen, D1, D2, D3, Uds}
            rowDTStockTyCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTStockTyCRow)
            Return rowDTStockTyCRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTStockTyCDataTable = CType(MyBase.Clone,DTStockTyCDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTStockTyCDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnUds = MyBase.Columns("Uds")
        End Sub

        Private Sub InitClass()
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
            Me.columnArticulo.AllowDBNull = false
            Me.columnAlmacen.AllowDBNull = false
            Me.columnD1.AllowDBNull = false
            Me.columnD2.AllowDBNull = false
            Me.columnD3.AllowDBNull = false
        End Sub

        Public Function NewDTStockTyCRow() As DTStockTyCRow
            Return CType(Me.NewRow,DTStockTyCRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTStockTyCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTStockTyCRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTStockTyCRowChanged(Me, New DTStockTyCRowChangeEvent(CType(e.Row,DTStockTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTStockTyCRowChanging(Me, New DTStockTyCRowChangeEvent(CType(e.Row,DTStockTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTStockTyCRowDeleted(Me, New DTStockTyCRowChangeEvent(CType(e.Row,DTStockTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTStockTyCRowDeleting(Me, New DTStockTyCRowChangeEvent(CType(e.Row,DTStockTyCRow), e.Action))
        End Sub

        Public Sub RemoveDTStockTyCRow(ByVal row As DTStockTyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTStockTyCRow
        Inherits Global.System.Data.DataRow

        Private tableDTStockTyC As DTStockTyCDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTStockTyC = CType(Me.Table,DTStockTyCDataTable)
        End Sub

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStockTyC.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'DTStockTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStockTyC.ArticuloColumn) = value
            End Set
        End Property

        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStockTyC.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'DTStockTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStockTyC.AlmacenColumn) = value
            End Set
        End Property

        Public Property D1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStockTyC.D1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D1' in table 'DTStockTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStockTyC.D1Column) = value
            End Set
        End Property

        Public Property D2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStockTyC.D2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'DTStockTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStockTyC.D2Column) = value
            End Set
        End Property

        Public Property D3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStockTyC.D3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D3' in table 'DTStockTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStockTyC.D3Column) = value
            End Set
        End Property

        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStockTyC.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'DTStockTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStockTyC.UdsColumn) = value
            End Set
        End Property

    End Class

    Public Class DTStockTyCRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DTStockTyCRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DTStockTyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DTStockTyCRow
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
