Option Strict Off
Option Explicit On

' Typed DataSet DsReservaArticulos: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsReservaArticulos
    Inherits Global.System.Data.DataSet

    Private tableReservaArticulos_Cabecera As ReservaArticulos_CabeceraDataTable

    Private tableReservaArticulos_Lineas As ReservaArticulos_LineasDataTable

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
    Public ReadOnly Property ReservaArticulos_Cabecera() As ReservaArticulos_CabeceraDataTable
        Get
            Return Me.tableReservaArticulos_Cabecera
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReservaArticulos_Lineas() As ReservaArticulos_LineasDataTable
        Get
            Return Me.tableReservaArticulos_Lineas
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
        Dim cln As DsReservaArticulos = CType(MyBase.Clone,DsReservaArticulos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableReservaArticulos_Cabecera = CType(MyBase.Tables("ReservaArticulos_Cabecera"),ReservaArticulos_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReservaArticulos_Cabecera) Is Nothing) Then
                Me.tableReservaArticulos_Cabecera.InitVars
            End If
        End If
        Me.tableReservaArticulos_Lineas = CType(MyBase.Tables("ReservaArticulos_Lineas"),ReservaArticulos_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReservaArticulos_Lineas) Is Nothing) Then
                Me.tableReservaArticulos_Lineas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsReservaArticulos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsReservaArticulos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableReservaArticulos_Cabecera = New ReservaArticulos_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableReservaArticulos_Cabecera)
        Me.tableReservaArticulos_Lineas = New ReservaArticulos_LineasDataTable()
        MyBase.Tables.Add(Me.tableReservaArticulos_Lineas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub ReservaArticulos_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As ReservaArticulos_CabeceraRowChangeEvent)

    Public Delegate Sub ReservaArticulos_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As ReservaArticulos_LineasRowChangeEvent)

    Partial Public Class ReservaArticulos_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReservaArticulos_CabeceraRow)

        Private columnNumero As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnNombre_Cliente As Global.System.Data.DataColumn

        Private columnImporte As Global.System.Data.DataColumn

        Private columnEntrega_A_Cuenta As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ReservaArticulos_Cabecera"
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

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property Nombre_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Cliente
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property Entrega_A_CuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrega_A_Cuenta
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ReservaArticulos_CabeceraRow
            Get
                Return CType(Me.Rows(index),ReservaArticulos_CabeceraRow)
            End Get
        End Property

        Public Event ReservaArticulos_CabeceraRowChanging As ReservaArticulos_CabeceraRowChangeEventHandler

        Public Event ReservaArticulos_CabeceraRowChanged As ReservaArticulos_CabeceraRowChangeEventHandler

        Public Event ReservaArticulos_CabeceraRowDeleting As ReservaArticulos_CabeceraRowChangeEventHandler

        Public Event ReservaArticulos_CabeceraRowDeleted As ReservaArticulos_CabeceraRowChangeEventHandler

        Public Overloads Sub AddReservaArticulos_CabeceraRow(ByVal row As ReservaArticulos_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddReservaArticulos_CabeceraRow(ByVal Numero As Decimal, ByVal Fecha As Date, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Importe As Decimal, ByVal Entrega_A_Cuenta As Decimal) As ReservaArticulos_CabeceraRow
            Dim rowReservaArticulos_CabeceraRow As ReservaArticulos_CabeceraRow = CType(Me.NewRow,ReservaArticulos_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Numero, Fecha, Codigo_Cliente, Nombre_Cliente, Importe, Entrega_A_Cuenta}
            rowReservaArticulos_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReservaArticulos_CabeceraRow)
            Return rowReservaArticulos_CabeceraRow
        End Function

        Public Function FindByNumero(ByVal Numero As Decimal) As ReservaArticulos_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Numero}),ReservaArticulos_CabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReservaArticulos_CabeceraDataTable = CType(MyBase.Clone,ReservaArticulos_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReservaArticulos_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnEntrega_A_Cuenta = MyBase.Columns("Entrega_A_Cuenta")
        End Sub

        Private Sub InitClass()
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnEntrega_A_Cuenta = New Global.System.Data.DataColumn("Entrega_A_Cuenta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrega_A_Cuenta)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumero}, true))
            Me.columnNumero.AllowDBNull = false
        End Sub

        Public Function NewReservaArticulos_CabeceraRow() As ReservaArticulos_CabeceraRow
            Return CType(Me.NewRow,ReservaArticulos_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReservaArticulos_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReservaArticulos_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ReservaArticulos_CabeceraRowChanged(Me, New ReservaArticulos_CabeceraRowChangeEvent(CType(e.Row,ReservaArticulos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ReservaArticulos_CabeceraRowChanging(Me, New ReservaArticulos_CabeceraRowChangeEvent(CType(e.Row,ReservaArticulos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ReservaArticulos_CabeceraRowDeleted(Me, New ReservaArticulos_CabeceraRowChangeEvent(CType(e.Row,ReservaArticulos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ReservaArticulos_CabeceraRowDeleting(Me, New ReservaArticulos_CabeceraRowChangeEvent(CType(e.Row,ReservaArticulos_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveReservaArticulos_CabeceraRow(ByVal row As ReservaArticulos_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ReservaArticulos_CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableReservaArticulos_Cabecera As ReservaArticulos_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReservaArticulos_Cabecera = CType(Me.Table,ReservaArticulos_CabeceraDataTable)
        End Sub

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservaArticulos_Cabecera.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'ReservaArticulos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaArticulos_Cabecera.NumeroColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReservaArticulos_Cabecera.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'ReservaArticulos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaArticulos_Cabecera.FechaColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservaArticulos_Cabecera.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'ReservaArticulos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaArticulos_Cabecera.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservaArticulos_Cabecera.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'ReservaArticulos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaArticulos_Cabecera.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservaArticulos_Cabecera.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'ReservaArticulos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaArticulos_Cabecera.ImporteColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableReservaArticulos_Cabecera.FechaColumn)
        End Function

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableReservaArticulos_Cabecera.Nombre_ClienteColumn)
        End Function
    End Class

    Public Class ReservaArticulos_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ReservaArticulos_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ReservaArticulos_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ReservaArticulos_CabeceraRow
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

    Partial Public Class ReservaArticulos_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReservaArticulos_LineasRow)

        Private columnNumero As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnDto_Pct As Global.System.Data.DataColumn

        Private columnDto_Importe As Global.System.Data.DataColumn

        Private columnTotal_Linea As Global.System.Data.DataColumn

        Private columnTyC As Global.System.Data.DataColumn

        Private columnTyCD1 As Global.System.Data.DataColumn

        Private columnTyCD2 As Global.System.Data.DataColumn

        Private columnTyCD3 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ReservaArticulos_Lineas"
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

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property Dto_PctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Pct
            End Get
        End Property

        Public ReadOnly Property Dto_ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Importe
            End Get
        End Property

        Public ReadOnly Property Total_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Linea
            End Get
        End Property

        Public ReadOnly Property TyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyC
            End Get
        End Property

        Public ReadOnly Property TyCD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyCD1
            End Get
        End Property

        Public ReadOnly Property TyCD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyCD2
            End Get
        End Property

        Public ReadOnly Property TyCD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyCD3
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ReservaArticulos_LineasRow
            Get
                Return CType(Me.Rows(index),ReservaArticulos_LineasRow)
            End Get
        End Property

        Public Event ReservaArticulos_LineasRowChanging As ReservaArticulos_LineasRowChangeEventHandler

        Public Event ReservaArticulos_LineasRowChanged As ReservaArticulos_LineasRowChangeEventHandler

        Public Event ReservaArticulos_LineasRowDeleting As ReservaArticulos_LineasRowChangeEventHandler

        Public Event ReservaArticulos_LineasRowDeleted As ReservaArticulos_LineasRowChangeEventHandler

        Public Overloads Sub AddReservaArticulos_LineasRow(ByVal row As ReservaArticulos_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddReservaArticulos_LineasRow(ByVal Numero As Decimal, ByVal Linea As Decimal, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Dto_Pct As Decimal, ByVal Dto_Importe As Decimal, ByVal Total_Linea As Decimal, ByVal TyC As Boolean, ByVal TyCD1 As Decimal, ByVal TyCD2 As Decimal, ByVal TyCD3 As Decimal) As ReservaArticulos_LineasRow
            Dim rowReservaArticulos_LineasRow As ReservaArticulos_LineasRow = CType(Me.NewRow,ReservaArticulos_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Numero, Linea, PLU, Descripcion, Unidades, Precio, Dto_Pct, Dto_Importe, Total_Linea, TyC, TyCD1, TyCD2, TyCD3}
            rowReservaArticulos_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReservaArticulos_LineasRow)
            Return rowReservaArticulos_LineasRow
        End Function

        Public Function FindByLineaNumero(ByVal Linea As Decimal, ByVal Numero As Decimal) As ReservaArticulos_LineasRow
            Return CType(Me.Rows.Find(New Object() {Linea, Numero}),ReservaArticulos_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReservaArticulos_LineasDataTable = CType(MyBase.Clone,ReservaArticulos_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReservaArticulos_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnDto_Pct = MyBase.Columns("Dto_Pct")
            Me.columnDto_Importe = MyBase.Columns("Dto_Importe")
            Me.columnTotal_Linea = MyBase.Columns("Total_Linea")
            Me.columnTyC = MyBase.Columns("TyC")
            Me.columnTyCD1 = MyBase.Columns("TyCD1")
            Me.columnTyCD2 = MyBase.Columns("TyCD2")
            Me.columnTyCD3 = MyBase.Columns("TyCD3")
        End Sub

        Private Sub InitClass()
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnDto_Pct = New Global.System.Data.DataColumn("Dto_Pct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Pct)
            Me.columnDto_Importe = New Global.System.Data.DataColumn("Dto_Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Importe)
            Me.columnTotal_Linea = New Global.System.Data.DataColumn("Total_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Linea)
            Me.columnTyC = New Global.System.Data.DataColumn("TyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyC)
            Me.columnTyCD1 = New Global.System.Data.DataColumn("TyCD1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyCD1)
            Me.columnTyCD2 = New Global.System.Data.DataColumn("TyCD2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyCD2)
            Me.columnTyCD3 = New Global.System.Data.DataColumn("TyCD3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyCD3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLinea, Me.columnNumero}, true))
            Me.columnLinea.AllowDBNull = false
            Me.columnNumero.AllowDBNull = false
        End Sub

        Public Function NewReservaArticulos_LineasRow() As ReservaArticulos_LineasRow
            Return CType(Me.NewRow,ReservaArticulos_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReservaArticulos_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReservaArticulos_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ReservaArticulos_LineasRowChanged(Me, New ReservaArticulos_LineasRowChangeEvent(CType(e.Row,ReservaArticulos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ReservaArticulos_LineasRowChanging(Me, New ReservaArticulos_LineasRowChangeEvent(CType(e.Row,ReservaArticulos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ReservaArticulos_LineasRowDeleted(Me, New ReservaArticulos_LineasRowChangeEvent(CType(e.Row,ReservaArticulos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ReservaArticulos_LineasRowDeleting(Me, New ReservaArticulos_LineasRowChangeEvent(CType(e.Row,ReservaArticulos_LineasRow), e.Action))
        End Sub

        Public Sub RemoveReservaArticulos_LineasRow(ByVal row As ReservaArticulos_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ReservaArticulos_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableReservaArticulos_Lineas As ReservaArticulos_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReservaArticulos_Lineas = CType(Me.Table,ReservaArticulos_LineasDataTable)
        End Sub

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservaArticulos_Lineas.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'ReservaArticulos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaArticulos_Lineas.NumeroColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservaArticulos_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'ReservaArticulos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaArticulos_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservaArticulos_Lineas.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'ReservaArticulos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaArticulos_Lineas.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservaArticulos_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'ReservaArticulos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaArticulos_Lineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservaArticulos_Lineas.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'ReservaArticulos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaArticulos_Lineas.UnidadesColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservaArticulos_Lineas.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'ReservaArticulos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaArticulos_Lineas.PrecioColumn) = value
            End Set
        End Property

        Public Property Dto_Pct() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservaArticulos_Lineas.Dto_PctColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Pct' in table 'ReservaArticulos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaArticulos_Lineas.Dto_PctColumn) = value
            End Set
        End Property

        Public Property Dto_Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservaArticulos_Lineas.Dto_ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Importe' in table 'ReservaArticulos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaArticulos_Lineas.Dto_ImporteColumn) = value
            End Set
        End Property

        Public Property Total_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservaArticulos_Lineas.Total_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Linea' in table 'ReservaArticulos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaArticulos_Lineas.Total_LineaColumn) = value
            End Set
        End Property

        Public Property TyC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableReservaArticulos_Lineas.TyCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TyC' in table 'ReservaArticulos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaArticulos_Lineas.TyCColumn) = value
            End Set
        End Property

        Public Property TyCD1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservaArticulos_Lineas.TyCD1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TyCD1' in table 'ReservaArticulos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaArticulos_Lineas.TyCD1Column) = value
            End Set
        End Property

        Public Property TyCD2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservaArticulos_Lineas.TyCD2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TyCD2' in table 'ReservaArticulos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaArticulos_Lineas.TyCD2Column) = value
            End Set
        End Property

        Public Property TyCD3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservaArticulos_Lineas.TyCD3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TyCD3' in table 'ReservaArticulos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaArticulos_Lineas.TyCD3Column) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableReservaArticulos_Lineas.DescripcionColumn)
        End Function

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableReservaArticulos_Lineas.PrecioColumn)
        End Function
    End Class

    Public Class ReservaArticulos_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ReservaArticulos_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ReservaArticulos_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ReservaArticulos_LineasRow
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
