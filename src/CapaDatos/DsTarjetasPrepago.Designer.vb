Option Strict Off
Option Explicit On

' Typed DataSet DsTarjetasPrepago: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsTarjetasPrepago
    Inherits Global.System.Data.DataSet

    Private tableTarjetasPrepago As TarjetasPrepagoDataTable

    Private tableTarjetasPrepago_Movimientos As TarjetasPrepago_MovimientosDataTable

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
    Public ReadOnly Property TarjetasPrepago() As TarjetasPrepagoDataTable
        Get
            Return Me.tableTarjetasPrepago
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TarjetasPrepago_Movimientos() As TarjetasPrepago_MovimientosDataTable
        Get
            Return Me.tableTarjetasPrepago_Movimientos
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
        Dim cln As DsTarjetasPrepago = CType(MyBase.Clone,DsTarjetasPrepago)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTarjetasPrepago = CType(MyBase.Tables("TarjetasPrepago"),TarjetasPrepagoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTarjetasPrepago) Is Nothing) Then
                Me.tableTarjetasPrepago.InitVars
            End If
        End If
        Me.tableTarjetasPrepago_Movimientos = CType(MyBase.Tables("TarjetasPrepago_Movimientos"),TarjetasPrepago_MovimientosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTarjetasPrepago_Movimientos) Is Nothing) Then
                Me.tableTarjetasPrepago_Movimientos.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsTarjetasPrepago"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTarjetasPrepago.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTarjetasPrepago = New TarjetasPrepagoDataTable()
        MyBase.Tables.Add(Me.tableTarjetasPrepago)
        Me.tableTarjetasPrepago_Movimientos = New TarjetasPrepago_MovimientosDataTable()
        MyBase.Tables.Add(Me.tableTarjetasPrepago_Movimientos)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub TarjetasPrepagoRowChangeEventHandler(ByVal sender As Object, ByVal e As TarjetasPrepagoRowChangeEvent)

    Public Delegate Sub TarjetasPrepago_MovimientosRowChangeEventHandler(ByVal sender As Object, ByVal e As TarjetasPrepago_MovimientosRowChangeEvent)

    Partial Public Class TarjetasPrepagoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TarjetasPrepagoRow)

        Private columnTipo As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnEstado As Global.System.Data.DataColumn

        Private columnTotal_Cargas As Global.System.Data.DataColumn

        Private columnTotal_Ventas As Global.System.Data.DataColumn

        Private columnSaldo As Global.System.Data.DataColumn

        Private columnFecha_CaducidadTarjetaAnonima As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TarjetasPrepago"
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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
            End Get
        End Property

        Public ReadOnly Property Total_CargasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Cargas
            End Get
        End Property

        Public ReadOnly Property Total_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Ventas
            End Get
        End Property

        Public ReadOnly Property SaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldo
            End Get
        End Property

        Public ReadOnly Property Fecha_CaducidadTarjetaAnonimaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_CaducidadTarjetaAnonima
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As TarjetasPrepagoRow
            Get
                Return CType(Me.Rows(index),TarjetasPrepagoRow)
            End Get
        End Property

        Public Event TarjetasPrepagoRowChanging As TarjetasPrepagoRowChangeEventHandler

        Public Event TarjetasPrepagoRowChanged As TarjetasPrepagoRowChangeEventHandler

        Public Event TarjetasPrepagoRowDeleting As TarjetasPrepagoRowChangeEventHandler

        Public Event TarjetasPrepagoRowDeleted As TarjetasPrepagoRowChangeEventHandler

        Public Overloads Sub AddTarjetasPrepagoRow(ByVal row As TarjetasPrepagoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTarjetasPrepagoRow(ByVal Tipo As Decimal, ByVal Numero As Decimal, ByVal Estado As Decimal, ByVal Total_Cargas As Decimal, ByVal Total_Ventas As Decimal, ByVal Saldo As Decimal, ByVal Fecha_CaducidadTarjetaAnonima As Date) As TarjetasPrepagoRow
            Dim rowTarjetasPrepagoRow As TarjetasPrepagoRow = CType(Me.NewRow,TarjetasPrepagoRow)
            Dim columnValuesArray() As Object = New Object() {Tipo, Numero, Estado, Total_Cargas, Total_Ventas, Saldo, Fecha_CaducidadTarjetaAnonima}
            rowTarjetasPrepagoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTarjetasPrepagoRow)
            Return rowTarjetasPrepagoRow
        End Function

        Public Function FindByNumeroTipo(ByVal Numero As Decimal, ByVal Tipo As Decimal) As TarjetasPrepagoRow
            Return CType(Me.Rows.Find(New Object() {Numero, Tipo}),TarjetasPrepagoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TarjetasPrepagoDataTable = CType(MyBase.Clone,TarjetasPrepagoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TarjetasPrepagoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnTotal_Cargas = MyBase.Columns("Total_Cargas")
            Me.columnTotal_Ventas = MyBase.Columns("Total_Ventas")
            Me.columnSaldo = MyBase.Columns("Saldo")
            Me.columnFecha_CaducidadTarjetaAnonima = MyBase.Columns("Fecha_CaducidadTarjetaAnonima")
        End Sub

        Private Sub InitClass()
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnTotal_Cargas = New Global.System.Data.DataColumn("Total_Cargas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Cargas)
            Me.columnTotal_Ventas = New Global.System.Data.DataColumn("Total_Ventas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Ventas)
            Me.columnSaldo = New Global.System.Data.DataColumn("Saldo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo)
            Me.columnFecha_CaducidadTarjetaAnonima = New Global.System.Data.DataColumn("Fecha_CaducidadTarjetaAnonima", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_CaducidadTarjetaAnonima)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumero, Me.columnTipo}, true))
            Me.columnNumero.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
        End Sub

        Public Function NewTarjetasPrepagoRow() As TarjetasPrepagoRow
            Return CType(Me.NewRow,TarjetasPrepagoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TarjetasPrepagoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TarjetasPrepagoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TarjetasPrepagoRowChanged(Me, New TarjetasPrepagoRowChangeEvent(CType(e.Row,TarjetasPrepagoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TarjetasPrepagoRowChanging(Me, New TarjetasPrepagoRowChangeEvent(CType(e.Row,TarjetasPrepagoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TarjetasPrepagoRowDeleted(Me, New TarjetasPrepagoRowChangeEvent(CType(e.Row,TarjetasPrepagoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TarjetasPrepagoRowDeleting(Me, New TarjetasPrepagoRowChangeEvent(CType(e.Row,TarjetasPrepagoRow), e.Action))
        End Sub

        Public Sub RemoveTarjetasPrepagoRow(ByVal row As TarjetasPrepagoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TarjetasPrepagoRow
        Inherits Global.System.Data.DataRow

        Private tableTarjetasPrepago As TarjetasPrepagoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTarjetasPrepago = CType(Me.Table,TarjetasPrepagoDataTable)
        End Sub

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'TarjetasPrepago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago.TipoColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'TarjetasPrepago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago.NumeroColumn) = value
            End Set
        End Property

        Public Property Estado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago.EstadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Estado' in table 'TarjetasPrepago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago.EstadoColumn) = value
            End Set
        End Property

        Public Property Total_Cargas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago.Total_CargasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Cargas' in table 'TarjetasPrepago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago.Total_CargasColumn) = value
            End Set
        End Property

        Public Property Total_Ventas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago.Total_VentasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Ventas' in table 'TarjetasPrepago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago.Total_VentasColumn) = value
            End Set
        End Property

        Public Property Saldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago.SaldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Saldo' in table 'TarjetasPrepago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago.SaldoColumn) = value
            End Set
        End Property

        Public Property Fecha_CaducidadTarjetaAnonima() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago.Fecha_CaducidadTarjetaAnonimaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_CaducidadTarjetaAnonima' in table 'TarjetasPrepago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago.Fecha_CaducidadTarjetaAnonimaColumn) = value
            End Set
        End Property
    End Class

    Public Class TarjetasPrepagoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TarjetasPrepagoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TarjetasPrepagoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TarjetasPrepagoRow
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

    Partial Public Class TarjetasPrepago_MovimientosDataTable
        Inherits Global.System.Data.TypedTableBase(Of TarjetasPrepago_MovimientosRow)

        Private columnTipo As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnCodigo_Movimiento As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnTipo_Documento As Global.System.Data.DataColumn

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Private columnTerminal_Documento As Global.System.Data.DataColumn

        Private columnFecha_Documento As Global.System.Data.DataColumn

        Private columnImporte_Entrada As Global.System.Data.DataColumn

        Private columnImporte_Salida As Global.System.Data.DataColumn

        Private columnSerie_Documento As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TarjetasPrepago_Movimientos"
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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Codigo_MovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Movimiento
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Tipo_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Documento
            End Get
        End Property

        Public ReadOnly Property Numero_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Documento
            End Get
        End Property

        Public ReadOnly Property Terminal_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal_Documento
            End Get
        End Property

        Public ReadOnly Property Fecha_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Documento
            End Get
        End Property

        Public ReadOnly Property Importe_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Entrada
            End Get
        End Property

        Public ReadOnly Property Importe_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Salida
            End Get
        End Property

        Public ReadOnly Property Serie_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Documento
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As TarjetasPrepago_MovimientosRow
            Get
                Return CType(Me.Rows(index),TarjetasPrepago_MovimientosRow)
            End Get
        End Property

        Public Event TarjetasPrepago_MovimientosRowChanging As TarjetasPrepago_MovimientosRowChangeEventHandler

        Public Event TarjetasPrepago_MovimientosRowChanged As TarjetasPrepago_MovimientosRowChangeEventHandler

        Public Event TarjetasPrepago_MovimientosRowDeleting As TarjetasPrepago_MovimientosRowChangeEventHandler

        Public Event TarjetasPrepago_MovimientosRowDeleted As TarjetasPrepago_MovimientosRowChangeEventHandler

        Public Overloads Sub AddTarjetasPrepago_MovimientosRow(ByVal row As TarjetasPrepago_MovimientosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTarjetasPrepago_MovimientosRow(ByVal Tipo As Decimal, ByVal Numero As Decimal, ByVal Linea As Decimal, ByVal Fecha As Date, ByVal Terminal As Decimal, ByVal Codigo_Movimiento As Decimal, ByVal Descripcion As String, ByVal Tipo_Documento As Decimal, ByVal Numero_Documento As Decimal, ByVal Terminal_Documento As Decimal, ByVal Fecha_Documento As Date, ByVal Importe_Entrada As Decimal, ByVal Importe_Salida As Decimal, ByVal Serie_Documento As String) As TarjetasPrepago_MovimientosRow
            Dim rowTarjetasPrepago_MovimientosRow As TarjetasPrepago_MovimientosRow = CType(Me.NewRow,TarjetasPrepago_MovimientosRow)
            Dim columnValuesArray() As Object = New Object() {Tipo, Numero, Linea, Fecha, Terminal, Codigo_Movimiento, Descripcion, Tipo_Documento, Numero_Documento, Terminal_Documento, Fecha_Documento, Importe_Entrada, Importe_Salida, Serie_Documento}
            rowTarjetasPrepago_MovimientosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTarjetasPrepago_MovimientosRow)
            Return rowTarjetasPrepago_MovimientosRow
        End Function

        Public Function FindByLineaNumeroTipo(ByVal Linea As Decimal, ByVal Numero As Decimal, ByVal Tipo As Decimal) As TarjetasPrepago_MovimientosRow
            Return CType(Me.Rows.Find(New Object() {Linea, Numero, Tipo}),TarjetasPrepago_MovimientosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TarjetasPrepago_MovimientosDataTable = CType(MyBase.Clone,TarjetasPrepago_MovimientosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TarjetasPrepago_MovimientosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnCodigo_Movimiento = MyBase.Columns("Codigo_Movimiento")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTipo_Documento = MyBase.Columns("Tipo_Documento")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnTerminal_Documento = MyBase.Columns("Terminal_Documento")
            Me.columnFecha_Documento = MyBase.Columns("Fecha_Documento")
            Me.columnImporte_Entrada = MyBase.Columns("Importe_Entrada")
            Me.columnImporte_Salida = MyBase.Columns("Importe_Salida")
            Me.columnSerie_Documento = MyBase.Columns("Serie_Documento")
        End Sub

        Private Sub InitClass()
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnCodigo_Movimiento = New Global.System.Data.DataColumn("Codigo_Movimiento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Movimiento)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTipo_Documento = New Global.System.Data.DataColumn("Tipo_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Documento)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnTerminal_Documento = New Global.System.Data.DataColumn("Terminal_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal_Documento)
            Me.columnFecha_Documento = New Global.System.Data.DataColumn("Fecha_Documento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Documento)
            Me.columnImporte_Entrada = New Global.System.Data.DataColumn("Importe_Entrada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Entrada)
            Me.columnImporte_Salida = New Global.System.Data.DataColumn("Importe_Salida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Salida)
            Me.columnSerie_Documento = New Global.System.Data.DataColumn("Serie_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Documento)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLinea, Me.columnNumero, Me.columnTipo}, true))
            Me.columnLinea.AllowDBNull = false
            Me.columnNumero.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
        End Sub

        Public Function NewTarjetasPrepago_MovimientosRow() As TarjetasPrepago_MovimientosRow
            Return CType(Me.NewRow,TarjetasPrepago_MovimientosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TarjetasPrepago_MovimientosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TarjetasPrepago_MovimientosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TarjetasPrepago_MovimientosRowChanged(Me, New TarjetasPrepago_MovimientosRowChangeEvent(CType(e.Row,TarjetasPrepago_MovimientosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TarjetasPrepago_MovimientosRowChanging(Me, New TarjetasPrepago_MovimientosRowChangeEvent(CType(e.Row,TarjetasPrepago_MovimientosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TarjetasPrepago_MovimientosRowDeleted(Me, New TarjetasPrepago_MovimientosRowChangeEvent(CType(e.Row,TarjetasPrepago_MovimientosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TarjetasPrepago_MovimientosRowDeleting(Me, New TarjetasPrepago_MovimientosRowChangeEvent(CType(e.Row,TarjetasPrepago_MovimientosRow), e.Action))
        End Sub

        Public Sub RemoveTarjetasPrepago_MovimientosRow(ByVal row As TarjetasPrepago_MovimientosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TarjetasPrepago_MovimientosRow
        Inherits Global.System.Data.DataRow

        Private tableTarjetasPrepago_Movimientos As TarjetasPrepago_MovimientosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTarjetasPrepago_Movimientos = CType(Me.Table,TarjetasPrepago_MovimientosDataTable)
        End Sub

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago_Movimientos.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'TarjetasPrepago_Movimientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago_Movimientos.TipoColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago_Movimientos.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'TarjetasPrepago_Movimientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago_Movimientos.NumeroColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago_Movimientos.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'TarjetasPrepago_Movimientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago_Movimientos.LineaColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago_Movimientos.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'TarjetasPrepago_Movimientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago_Movimientos.FechaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago_Movimientos.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'TarjetasPrepago_Movimientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago_Movimientos.TerminalColumn) = value
            End Set
        End Property

        Public Property Codigo_Movimiento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago_Movimientos.Codigo_MovimientoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Movimiento' in table 'TarjetasPrepago_Movimientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago_Movimientos.Codigo_MovimientoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago_Movimientos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'TarjetasPrepago_Movimientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago_Movimientos.DescripcionColumn) = value
            End Set
        End Property

        Public Property Tipo_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago_Movimientos.Tipo_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Documento' in table 'TarjetasPrepago_Movimientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago_Movimientos.Tipo_DocumentoColumn) = value
            End Set
        End Property

        Public Property Numero_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago_Movimientos.Numero_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'TarjetasPrepago_Movimientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago_Movimientos.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Property Terminal_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago_Movimientos.Terminal_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal_Documento' in table 'TarjetasPrepago_Movimientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago_Movimientos.Terminal_DocumentoColumn) = value
            End Set
        End Property

        Public Property Fecha_Documento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago_Movimientos.Fecha_DocumentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Documento' in table 'TarjetasPrepago_Movimientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago_Movimientos.Fecha_DocumentoColumn) = value
            End Set
        End Property

        Public Property Importe_Entrada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago_Movimientos.Importe_EntradaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Entrada' in table 'TarjetasPrepago_Movimientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago_Movimientos.Importe_EntradaColumn) = value
            End Set
        End Property

        Public Property Importe_Salida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago_Movimientos.Importe_SalidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Salida' in table 'TarjetasPrepago_Movimientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago_Movimientos.Importe_SalidaColumn) = value
            End Set
        End Property

        Public Property Serie_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarjetasPrepago_Movimientos.Serie_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Documento' in table 'TarjetasPrepago_Movimientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarjetasPrepago_Movimientos.Serie_DocumentoColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableTarjetasPrepago_Movimientos.FechaColumn)
        End Function

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableTarjetasPrepago_Movimientos.TerminalColumn)
        End Function

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTarjetasPrepago_Movimientos.DescripcionColumn)
        End Function
    End Class

    Public Class TarjetasPrepago_MovimientosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TarjetasPrepago_MovimientosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TarjetasPrepago_MovimientosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TarjetasPrepago_MovimientosRow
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
