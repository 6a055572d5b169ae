Option Strict Off
Option Explicit On

' Typed DataSet DsContadorInformes: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsContadorInformes
    Inherits Global.System.Data.DataSet

    Private tableConfig_ContadorInformes As Config_ContadorInformesDataTable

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
    Public ReadOnly Property Config_ContadorInformes() As Config_ContadorInformesDataTable
        Get
            Return Me.tableConfig_ContadorInformes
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
        Dim cln As DsContadorInformes = CType(MyBase.Clone,DsContadorInformes)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_ContadorInformes = CType(MyBase.Tables("Config_ContadorInformes"),Config_ContadorInformesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_ContadorInformes) Is Nothing) Then
                Me.tableConfig_ContadorInformes.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsContadorInformes"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsContadorInformes.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_ContadorInformes = New Config_ContadorInformesDataTable()
        MyBase.Tables.Add(Me.tableConfig_ContadorInformes)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_ContadorInformesRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_ContadorInformesRowChangeEvent)

    Partial Public Class Config_ContadorInformesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_ContadorInformesRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnResumenCaja As Global.System.Data.DataColumn

        Private columnContador_ResumenCaja As Global.System.Data.DataColumn

        Private columnResumenDiario As Global.System.Data.DataColumn

        Private columnContador_ResumenDiario As Global.System.Data.DataColumn

        Private columnArqueoCaja As Global.System.Data.DataColumn

        Private columnContador_ArqueoCaja As Global.System.Data.DataColumn

        Private columnTotalVentas As Global.System.Data.DataColumn

        Private columnContador_TotalVentas As Global.System.Data.DataColumn

        Private columnListadoEspecial As Global.System.Data.DataColumn

        Private columnContador_ListadoEspecial As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_ContadorInformes"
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

        Public ReadOnly Property ResumenCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResumenCaja
            End Get
        End Property

        Public ReadOnly Property Contador_ResumenCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContador_ResumenCaja
            End Get
        End Property

        Public ReadOnly Property ResumenDiarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResumenDiario
            End Get
        End Property

        Public ReadOnly Property Contador_ResumenDiarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContador_ResumenDiario
            End Get
        End Property

        Public ReadOnly Property ArqueoCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArqueoCaja
            End Get
        End Property

        Public ReadOnly Property Contador_ArqueoCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContador_ArqueoCaja
            End Get
        End Property

        Public ReadOnly Property TotalVentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalVentas
            End Get
        End Property

        Public ReadOnly Property Contador_TotalVentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContador_TotalVentas
            End Get
        End Property

        Public ReadOnly Property ListadoEspecialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListadoEspecial
            End Get
        End Property

        Public ReadOnly Property Contador_ListadoEspecialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContador_ListadoEspecial
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_ContadorInformesRow
            Get
                Return CType(Me.Rows(index),Config_ContadorInformesRow)
            End Get
        End Property

        Public Event Config_ContadorInformesRowChanging As Config_ContadorInformesRowChangeEventHandler

        Public Event Config_ContadorInformesRowChanged As Config_ContadorInformesRowChangeEventHandler

        Public Event Config_ContadorInformesRowDeleting As Config_ContadorInformesRowChangeEventHandler

        Public Event Config_ContadorInformesRowDeleted As Config_ContadorInformesRowChangeEventHandler

        Public Overloads Sub AddConfig_ContadorInformesRow(ByVal row As Config_ContadorInformesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_ContadorInformesRow(ByVal Terminal As Decimal, ByVal ResumenCaja As Boolean, ByVal Contador_ResumenCaja As Decimal, ByVal ResumenDiario As Boolean, ByVal Contador_ResumenDiario As Decimal, ByVal ArqueoCaja As Boolean, ByVal Contador_ArqueoCaja As Decimal, ByVal TotalVentas As Boolean, ByVal Contador_TotalVentas As Decimal, ByVal ListadoEspecial As Boolean, ByVal Contador_ListadoEspecial As Decimal) As Config_ContadorInformesRow
            Dim rowConfig_ContadorInformesRow As Config_ContadorInformesRow = CType(Me.NewRow,Config_ContadorInformesRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, ResumenCaja, Contador_ResumenCaja, ResumenDiario, Contador_ResumenDiario, ArqueoCaja, Contador_ArqueoCaja, TotalVentas, Contador_TotalVentas, ListadoEspecial, Contador_ListadoEspecial}
            rowConfig_ContadorInformesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_ContadorInformesRow)
            Return rowConfig_ContadorInformesRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As Config_ContadorInformesRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),Config_ContadorInformesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_ContadorInformesDataTable = CType(MyBase.Clone,Config_ContadorInformesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_ContadorInformesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnResumenCaja = MyBase.Columns("ResumenCaja")
            Me.columnContador_ResumenCaja = MyBase.Columns("Contador_ResumenCaja")
            Me.columnResumenDiario = MyBase.Columns("ResumenDiario")
            Me.columnContador_ResumenDiario = MyBase.Columns("Contador_ResumenDiario")
            Me.columnArqueoCaja = MyBase.Columns("ArqueoCaja")
            Me.columnContador_ArqueoCaja = MyBase.Columns("Contador_ArqueoCaja")
            Me.columnTotalVentas = MyBase.Columns("TotalVentas")
            Me.columnContador_TotalVentas = MyBase.Columns("Contador_TotalVentas")
            Me.columnListadoEspecial = MyBase.Columns("ListadoEspecial")
            Me.columnContador_ListadoEspecial = MyBase.Columns("Contador_ListadoEspecial")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnResumenCaja = New Global.System.Data.DataColumn("ResumenCaja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResumenCaja)
            Me.columnContador_ResumenCaja = New Global.System.Data.DataColumn("Contador_ResumenCaja", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContador_ResumenCaja)
            Me.columnResumenDiario = New Global.System.Data.DataColumn("ResumenDiario", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResumenDiario)
            Me.columnContador_ResumenDiario = New Global.System.Data.DataColumn("Contador_ResumenDiario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContador_ResumenDiario)
            Me.columnArqueoCaja = New Global.System.Data.DataColumn("ArqueoCaja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArqueoCaja)
            Me.columnContador_ArqueoCaja = New Global.System.Data.DataColumn("Contador_ArqueoCaja", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContador_ArqueoCaja)
            Me.columnTotalVentas = New Global.System.Data.DataColumn("TotalVentas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalVentas)
            Me.columnContador_TotalVentas = New Global.System.Data.DataColumn("Contador_TotalVentas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContador_TotalVentas)
            Me.columnListadoEspecial = New Global.System.Data.DataColumn("ListadoEspecial", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListadoEspecial)
            Me.columnContador_ListadoEspecial = New Global.System.Data.DataColumn("Contador_ListadoEspecial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContador_ListadoEspecial)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewConfig_ContadorInformesRow() As Config_ContadorInformesRow
            Return CType(Me.NewRow,Config_ContadorInformesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_ContadorInformesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_ContadorInformesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_ContadorInformesRowChanged(Me, New Config_ContadorInformesRowChangeEvent(CType(e.Row,Config_ContadorInformesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_ContadorInformesRowChanging(Me, New Config_ContadorInformesRowChangeEvent(CType(e.Row,Config_ContadorInformesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_ContadorInformesRowDeleted(Me, New Config_ContadorInformesRowChangeEvent(CType(e.Row,Config_ContadorInformesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_ContadorInformesRowDeleting(Me, New Config_ContadorInformesRowChangeEvent(CType(e.Row,Config_ContadorInformesRow), e.Action))
        End Sub

        Public Sub RemoveConfig_ContadorInformesRow(ByVal row As Config_ContadorInformesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_ContadorInformesRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_ContadorInformes As Config_ContadorInformesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_ContadorInformes = CType(Me.Table,Config_ContadorInformesDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ContadorInformes.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_ContadorInformes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ContadorInformes.TerminalColumn) = value
            End Set
        End Property

        Public Property ResumenCaja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ContadorInformes.ResumenCajaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResumenCaja' in table 'Config_ContadorInformes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ContadorInformes.ResumenCajaColumn) = value
            End Set
        End Property

        Public Property Contador_ResumenCaja() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ContadorInformes.Contador_ResumenCajaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contador_ResumenCaja' in table 'Config_ContadorInformes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ContadorInformes.Contador_ResumenCajaColumn) = value
            End Set
        End Property

        Public Property ResumenDiario() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ContadorInformes.ResumenDiarioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResumenDiario' in table 'Config_ContadorInformes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ContadorInformes.ResumenDiarioColumn) = value
            End Set
        End Property

        Public Property Contador_ResumenDiario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ContadorInformes.Contador_ResumenDiarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contador_ResumenDiario' in table 'Config_ContadorInformes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ContadorInformes.Contador_ResumenDiarioColumn) = value
            End Set
        End Property

        Public Property ArqueoCaja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ContadorInformes.ArqueoCajaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArqueoCaja' in table 'Config_ContadorInformes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ContadorInformes.ArqueoCajaColumn) = value
            End Set
        End Property

        Public Property Contador_ArqueoCaja() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ContadorInformes.Contador_ArqueoCajaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contador_ArqueoCaja' in table 'Config_ContadorInformes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ContadorInformes.Contador_ArqueoCajaColumn) = value
            End Set
        End Property

        Public Property TotalVentas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ContadorInformes.TotalVentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalVentas' in table 'Config_ContadorInformes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ContadorInformes.TotalVentasColumn) = value
            End Set
        End Property

        Public Property Contador_TotalVentas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ContadorInformes.Contador_TotalVentasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contador_TotalVentas' in table 'Config_ContadorInformes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ContadorInformes.Contador_TotalVentasColumn) = value
            End Set
        End Property

        Public Property ListadoEspecial() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ContadorInformes.ListadoEspecialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ListadoEspecial' in table 'Config_ContadorInformes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ContadorInformes.ListadoEspecialColumn) = value
            End Set
        End Property

        Public Property Contador_ListadoEspecial() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ContadorInformes.Contador_ListadoEspecialColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contador_ListadoEspecial' in table 'Config_ContadorInformes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ContadorInformes.Contador_ListadoEspecialColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ContadorInformes.TerminalColumn)
        End Function
    End Class

    Public Class Config_ContadorInformesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_ContadorInformesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_ContadorInformesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_ContadorInformesRow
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
