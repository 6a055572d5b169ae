Option Strict Off
Option Explicit On

' Typed DataSet DsPreciosTemporales: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsPreciosTemporales
    Inherits Global.System.Data.DataSet

    Private tablePrecios_Temporales As Precios_TemporalesDataTable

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
    Public ReadOnly Property Precios_Temporales() As Precios_TemporalesDataTable
        Get
            Return Me.tablePrecios_Temporales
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
        Dim cln As DsPreciosTemporales = CType(MyBase.Clone,DsPreciosTemporales)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePrecios_Temporales = CType(MyBase.Tables("Precios_Temporales"),Precios_TemporalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrecios_Temporales) Is Nothing) Then
                Me.tablePrecios_Temporales.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsPreciosTemporales"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPreciosTemporales.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePrecios_Temporales = New Precios_TemporalesDataTable()
        MyBase.Tables.Add(Me.tablePrecios_Temporales)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Precios_TemporalesRowChangeEventHandler(ByVal sender As Object, ByVal e As Precios_TemporalesRowChangeEvent)

    Partial Public Class Precios_TemporalesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Precios_TemporalesRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnPrecio1 As Global.System.Data.DataColumn

        Private columnPrecio2 As Global.System.Data.DataColumn

        Private columnPrecio3 As Global.System.Data.DataColumn

        Private columnPrecio4 As Global.System.Data.DataColumn

        Private columnPrecio5 As Global.System.Data.DataColumn

        Private columnTarifasGestion As Global.System.Data.DataColumn

        Private columnPreciosPactados As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Precios_Temporales"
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

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property Precio1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio1
            End Get
        End Property

        Public ReadOnly Property Precio2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio2
            End Get
        End Property

        Public ReadOnly Property Precio3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio3
            End Get
        End Property

        Public ReadOnly Property Precio4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio4
            End Get
        End Property

        Public ReadOnly Property Precio5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio5
            End Get
        End Property

        Public ReadOnly Property TarifasGestionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifasGestion
            End Get
        End Property

        Public ReadOnly Property PreciosPactadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreciosPactados
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Precios_TemporalesRow
            Get
                Return CType(Me.Rows(index),Precios_TemporalesRow)
            End Get
        End Property

        Public Event Precios_TemporalesRowChanging As Precios_TemporalesRowChangeEventHandler

        Public Event Precios_TemporalesRowChanged As Precios_TemporalesRowChangeEventHandler

        Public Event Precios_TemporalesRowDeleting As Precios_TemporalesRowChangeEventHandler

        Public Event Precios_TemporalesRowDeleted As Precios_TemporalesRowChangeEventHandler

        Public Overloads Sub AddPrecios_TemporalesRow(ByVal row As Precios_TemporalesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPrecios_TemporalesRow(ByVal Terminal As Decimal, ByVal Articulo As Decimal, ByVal Precio As Decimal, ByVal Precio1 As Boolean, ByVal Precio2 As Boolean, ByVal Precio3 As Boolean, ByVal Precio4 As Boolean, ByVal Precio5 As Boolean, ByVal TarifasGestion As Boolean, ByVal PreciosPactados As Boolean) As Precios_TemporalesRow
            Dim rowPrecios_TemporalesRow As Precios_TemporalesRow = CType(Me.NewRow,Precios_TemporalesRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Articulo, Precio, Precio1, Precio2, Precio3, Precio4, Precio5, TarifasGestion, PreciosPactados}
            rowPrecios_TemporalesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPrecios_TemporalesRow)
            Return rowPrecios_TemporalesRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Precios_TemporalesDataTable = CType(MyBase.Clone,Precios_TemporalesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Precios_TemporalesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnPrecio1 = MyBase.Columns("Precio1")
            Me.columnPrecio2 = MyBase.Columns("Precio2")
            Me.columnPrecio3 = MyBase.Columns("Precio3")
            Me.columnPrecio4 = MyBase.Columns("Precio4")
            Me.columnPrecio5 = MyBase.Columns("Precio5")
            Me.columnTarifasGestion = MyBase.Columns("TarifasGestion")
            Me.columnPreciosPactados = MyBase.Columns("PreciosPactados")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnPrecio1 = New Global.System.Data.DataColumn("Precio1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio1)
            Me.columnPrecio2 = New Global.System.Data.DataColumn("Precio2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio2)
            Me.columnPrecio3 = New Global.System.Data.DataColumn("Precio3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio3)
            Me.columnPrecio4 = New Global.System.Data.DataColumn("Precio4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio4)
            Me.columnPrecio5 = New Global.System.Data.DataColumn("Precio5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio5)
            Me.columnTarifasGestion = New Global.System.Data.DataColumn("TarifasGestion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifasGestion)
            Me.columnPreciosPactados = New Global.System.Data.DataColumn("PreciosPactados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreciosPactados)
        End Sub

        Public Function NewPrecios_TemporalesRow() As Precios_TemporalesRow
            Return CType(Me.NewRow,Precios_TemporalesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Precios_TemporalesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Precios_TemporalesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Precios_TemporalesRowChanged(Me, New Precios_TemporalesRowChangeEvent(CType(e.Row,Precios_TemporalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Precios_TemporalesRowChanging(Me, New Precios_TemporalesRowChangeEvent(CType(e.Row,Precios_TemporalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Precios_TemporalesRowDeleted(Me, New Precios_TemporalesRowChangeEvent(CType(e.Row,Precios_TemporalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Precios_TemporalesRowDeleting(Me, New Precios_TemporalesRowChangeEvent(CType(e.Row,Precios_TemporalesRow), e.Action))
        End Sub

        Public Sub RemovePrecios_TemporalesRow(ByVal row As Precios_TemporalesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Precios_TemporalesRow
        Inherits Global.System.Data.DataRow

        Private tablePrecios_Temporales As Precios_TemporalesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrecios_Temporales = CType(Me.Table,Precios_TemporalesDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrecios_Temporales.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Precios_Temporales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrecios_Temporales.TerminalColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrecios_Temporales.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Precios_Temporales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrecios_Temporales.ArticuloColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrecios_Temporales.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'Precios_Temporales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrecios_Temporales.PrecioColumn) = value
            End Set
        End Property

        Public Property Precio1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePrecios_Temporales.Precio1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio1' in table 'Precios_Temporales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrecios_Temporales.Precio1Column) = value
            End Set
        End Property

        Public Property Precio2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePrecios_Temporales.Precio2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio2' in table 'Precios_Temporales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrecios_Temporales.Precio2Column) = value
            End Set
        End Property

        Public Property Precio3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePrecios_Temporales.Precio3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio3' in table 'Precios_Temporales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrecios_Temporales.Precio3Column) = value
            End Set
        End Property

        Public Property Precio4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePrecios_Temporales.Precio4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio4' in table 'Precios_Temporales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrecios_Temporales.Precio4Column) = value
            End Set
        End Property

        Public Property Precio5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePrecios_Temporales.Precio5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio5' in table 'Precios_Temporales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrecios_Temporales.Precio5Column) = value
            End Set
        End Property

        Public Property TarifasGestion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePrecios_Temporales.TarifasGestionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TarifasGestion' in table 'Precios_Temporales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrecios_Temporales.TarifasGestionColumn) = value
            End Set
        End Property

        Public Property PreciosPactados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePrecios_Temporales.PreciosPactadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreciosPactados' in table 'Precios_Temporales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrecios_Temporales.PreciosPactadosColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tablePrecios_Temporales.TerminalColumn)
        End Function

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tablePrecios_Temporales.PrecioColumn)
        End Function
    End Class

    Public Class Precios_TemporalesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Precios_TemporalesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Precios_TemporalesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Precios_TemporalesRow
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
