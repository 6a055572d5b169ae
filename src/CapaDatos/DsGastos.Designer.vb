Option Strict Off
Option Explicit On

' Typed DataSet DsGastos: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsGastos
    Inherits Global.System.Data.DataSet

    Private tableGastos_Cabecera As Gastos_CabeceraDataTable

    Private tableGastos_Lineas As Gastos_LineasDataTable

    Private tableVistaGastosSEPA As VistaGastosSEPADataTable

    Private relationFK_Gastos_Lineas_Gastos_Cabecera As Global.System.Data.DataRelation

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
    Public ReadOnly Property Gastos_Cabecera() As Gastos_CabeceraDataTable
        Get
            Return Me.tableGastos_Cabecera
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gastos_Lineas() As Gastos_LineasDataTable
        Get
            Return Me.tableGastos_Lineas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaGastosSEPA() As VistaGastosSEPADataTable
        Get
            Return Me.tableVistaGastosSEPA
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
        Dim cln As DsGastos = CType(MyBase.Clone,DsGastos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableGastos_Cabecera = CType(MyBase.Tables("Gastos_Cabecera"),Gastos_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGastos_Cabecera) Is Nothing) Then
                Me.tableGastos_Cabecera.InitVars
            End If
        End If
        Me.tableGastos_Lineas = CType(MyBase.Tables("Gastos_Lineas"),Gastos_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGastos_Lineas) Is Nothing) Then
                Me.tableGastos_Lineas.InitVars
            End If
        End If
        Me.relationFK_Gastos_Lineas_Gastos_Cabecera = Me.Relations("FK_Gastos_Lineas_Gastos_Cabecera")
        Me.tableVistaGastosSEPA = CType(MyBase.Tables("VistaGastosSEPA"),VistaGastosSEPADataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaGastosSEPA) Is Nothing) Then
                Me.tableVistaGastosSEPA.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsGastos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsGastos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGastos_Cabecera = New Gastos_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableGastos_Cabecera)
        Me.tableGastos_Lineas = New Gastos_LineasDataTable()
        MyBase.Tables.Add(Me.tableGastos_Lineas)
        Me.tableVistaGastosSEPA = New VistaGastosSEPADataTable()
        MyBase.Tables.Add(Me.tableVistaGastosSEPA)
        Me.relationFK_Gastos_Lineas_Gastos_Cabecera = New Global.System.Data.DataRelation("FK_Gastos_Lineas_Gastos_Cabecera", New Global.System.Data.DataColumn() {Me.tableGastos_Cabecera.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableGastos_Lineas.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Gastos_Lineas_Gastos_Cabecera)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Gastos_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As Gastos_CabeceraRowChangeEvent)

    Public Delegate Sub Gastos_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Gastos_LineasRowChangeEvent)

    Partial Public Class Gastos_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gastos_CabeceraRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnProveedor_Empleado As Global.System.Data.DataColumn

        Private columnPersona As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnImporte_Gasto As Global.System.Data.DataColumn

        Private columnTipo_Gasto As Global.System.Data.DataColumn

        Private columnOpcion_Gastos As Global.System.Data.DataColumn

        Private columnImporte_Base As Global.System.Data.DataColumn

        Private columnImporte_Iva As Global.System.Data.DataColumn

        Private columnCodigo_Local As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Gastos_Cabecera"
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

        Public ReadOnly Property Proveedor_EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedor_Empleado
            End Get
        End Property

        Public ReadOnly Property PersonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersona
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Importe_GastoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Gasto
            End Get
        End Property

        Public ReadOnly Property Tipo_GastoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Gasto
            End Get
        End Property

        Public ReadOnly Property Opcion_GastosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpcion_Gastos
            End Get
        End Property

        Public ReadOnly Property Importe_BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Base
            End Get
        End Property

        Public ReadOnly Property Importe_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Iva
            End Get
        End Property

        Public ReadOnly Property Codigo_LocalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Local
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Gastos_CabeceraRow
            Get
                Return CType(Me.Rows(index),Gastos_CabeceraRow)
            End Get
        End Property

        Public Event Gastos_CabeceraRowChanging As Gastos_CabeceraRowChangeEventHandler

        Public Event Gastos_CabeceraRowChanged As Gastos_CabeceraRowChangeEventHandler

        Public Event Gastos_CabeceraRowDeleting As Gastos_CabeceraRowChangeEventHandler

        Public Event Gastos_CabeceraRowDeleted As Gastos_CabeceraRowChangeEventHandler

        Public Overloads Sub AddGastos_CabeceraRow(ByVal row As Gastos_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddGastos_CabeceraRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Proveedor_Empleado As Decimal, ByVal Persona As Decimal, ByVal Nombre As String, ByVal Fecha As Date, ByVal Importe_Gasto As Decimal, ByVal Tipo_Gasto As Decimal, ByVal Opcion_Gastos As Decimal, ByVal Importe_Base As Decimal, ByVal Importe_Iva As Decimal, ByVal Codigo_Local As Decimal) As Gastos_CabeceraRow
            Dim rowGastos_CabeceraRow As Gastos_CabeceraRow = CType(Me.NewRow,Gastos_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Proveedor_Empleado, Persona, Nombre, Fecha, Importe_Gasto, Tipo_Gasto, Opcion_Gastos, Importe_Base, Importe_Iva, Codigo_Local}
            rowGastos_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGastos_CabeceraRow)
            Return rowGastos_CabeceraRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Gastos_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Gastos_CabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Gastos_CabeceraDataTable = CType(MyBase.Clone,Gastos_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Gastos_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnProveedor_Empleado = MyBase.Columns("Proveedor_Empleado")
            Me.columnPersona = MyBase.Columns("Persona")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnImporte_Gasto = MyBase.Columns("Importe_Gasto")
            Me.columnTipo_Gasto = MyBase.Columns("Tipo_Gasto")
            Me.columnOpcion_Gastos = MyBase.Columns("Opcion_Gastos")
            Me.columnImporte_Base = MyBase.Columns("Importe_Base")
            Me.columnImporte_Iva = MyBase.Columns("Importe_Iva")
            Me.columnCodigo_Local = MyBase.Columns("Codigo_Local")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnProveedor_Empleado = New Global.System.Data.DataColumn("Proveedor_Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedor_Empleado)
            Me.columnPersona = New Global.System.Data.DataColumn("Persona", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersona)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnImporte_Gasto = New Global.System.Data.DataColumn("Importe_Gasto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Gasto)
            Me.columnTipo_Gasto = New Global.System.Data.DataColumn("Tipo_Gasto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Gasto)
            Me.columnOpcion_Gastos = New Global.System.Data.DataColumn("Opcion_Gastos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpcion_Gastos)
            Me.columnImporte_Base = New Global.System.Data.DataColumn("Importe_Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Base)
            Me.columnImporte_Iva = New Global.System.Data.DataColumn("Importe_Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Iva)
            Me.columnCodigo_Local = New Global.System.Data.DataColumn("Codigo_Local", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Local)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewGastos_CabeceraRow() As Gastos_CabeceraRow
            Return CType(Me.NewRow,Gastos_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Gastos_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Gastos_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Gastos_CabeceraRowChanged(Me, New Gastos_CabeceraRowChangeEvent(CType(e.Row,Gastos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Gastos_CabeceraRowChanging(Me, New Gastos_CabeceraRowChangeEvent(CType(e.Row,Gastos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Gastos_CabeceraRowDeleted(Me, New Gastos_CabeceraRowChangeEvent(CType(e.Row,Gastos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Gastos_CabeceraRowDeleting(Me, New Gastos_CabeceraRowChangeEvent(CType(e.Row,Gastos_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveGastos_CabeceraRow(ByVal row As Gastos_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Gastos_CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableGastos_Cabecera As Gastos_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGastos_Cabecera = CType(Me.Table,Gastos_CabeceraDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Cabecera.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Gastos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Cabecera.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Cabecera.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Gastos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Cabecera.DescripcionColumn) = value
            End Set
        End Property

        Public Property Proveedor_Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Cabecera.Proveedor_EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proveedor_Empleado' in table 'Gastos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Cabecera.Proveedor_EmpleadoColumn) = value
            End Set
        End Property

        Public Property Persona() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Cabecera.PersonaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Persona' in table 'Gastos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Cabecera.PersonaColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Cabecera.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Gastos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Cabecera.NombreColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Cabecera.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Gastos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Cabecera.FechaColumn) = value
            End Set
        End Property

        Public Property Importe_Gasto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Cabecera.Importe_GastoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Gasto' in table 'Gastos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Cabecera.Importe_GastoColumn) = value
            End Set
        End Property

        Public Property Tipo_Gasto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Cabecera.Tipo_GastoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Gasto' in table 'Gastos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Cabecera.Tipo_GastoColumn) = value
            End Set
        End Property

        Public Property Opcion_Gastos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Cabecera.Opcion_GastosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opcion_Gastos' in table 'Gastos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Cabecera.Opcion_GastosColumn) = value
            End Set
        End Property

        Public Property Importe_Base() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Cabecera.Importe_BaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Base' in table 'Gastos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Cabecera.Importe_BaseColumn) = value
            End Set
        End Property

        Public Property Importe_Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Cabecera.Importe_IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Iva' in table 'Gastos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Cabecera.Importe_IvaColumn) = value
            End Set
        End Property

        Public Property Codigo_Local() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Cabecera.Codigo_LocalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Local' in table 'Gastos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Cabecera.Codigo_LocalColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableGastos_Cabecera.DescripcionColumn)
        End Function

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableGastos_Cabecera.NombreColumn)
        End Function

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableGastos_Cabecera.FechaColumn)
        End Function
    End Class

    Public Class Gastos_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Gastos_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Gastos_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Gastos_CabeceraRow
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

    Partial Public Class Gastos_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Gastos_LineasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnImporte As Global.System.Data.DataColumn

        Private columnTransferencia As Global.System.Data.DataColumn

        Private columnMedio_De_pago As Global.System.Data.DataColumn

        Private columnDesc_MedioPago As Global.System.Data.DataColumn

        Private columnNum_Transferencia As Global.System.Data.DataColumn

        Private columnPagado As Global.System.Data.DataColumn

        Private columnFecha_Pago As Global.System.Data.DataColumn

        Private columnCuenta_Bancaria As Global.System.Data.DataColumn

        Private columnReferencia As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Gastos_Lineas"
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

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property TransferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferencia
            End Get
        End Property

        Public ReadOnly Property Medio_De_pagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedio_De_pago
            End Get
        End Property

        Public ReadOnly Property Desc_MedioPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_MedioPago
            End Get
        End Property

        Public ReadOnly Property Num_TransferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Transferencia
            End Get
        End Property

        Public ReadOnly Property PagadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagado
            End Get
        End Property

        Public ReadOnly Property Fecha_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Pago
            End Get
        End Property

        Public ReadOnly Property Cuenta_BancariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_Bancaria
            End Get
        End Property

        Public ReadOnly Property ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Gastos_LineasRow
            Get
                Return CType(Me.Rows(index),Gastos_LineasRow)
            End Get
        End Property

        Public Event Gastos_LineasRowChanging As Gastos_LineasRowChangeEventHandler

        Public Event Gastos_LineasRowChanged As Gastos_LineasRowChangeEventHandler

        Public Event Gastos_LineasRowDeleting As Gastos_LineasRowChangeEventHandler

        Public Event Gastos_LineasRowDeleted As Gastos_LineasRowChangeEventHandler

        Public Overloads Sub AddGastos_LineasRow(ByVal row As Gastos_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddGastos_LineasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Fecha As Date, ByVal Importe As Decimal, ByVal Transferencia As Boolean, ByVal Medio_De_pago As Decimal, ByVal Desc_MedioPago As String, ByVal Num_Transferencia As Decimal, ByVal Pagado As Boolean, ByVal Fecha_Pago As Date, ByVal Cuenta_Bancaria As String, ByVal Referencia As String) As Gastos_LineasRow
            Dim rowGastos_LineasRow As Gastos_LineasRow = CType(Me.NewRow,Gastos_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Fecha, Importe, Transferencia, Medio_De_pago, Desc_MedioPago, Num_Transferencia, Pagado, Fecha_Pago, Cuenta_Bancaria, Referencia}
            rowGastos_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGastos_LineasRow)
            Return rowGastos_LineasRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Gastos_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Gastos_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Gastos_LineasDataTable = CType(MyBase.Clone,Gastos_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Gastos_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnTransferencia = MyBase.Columns("Transferencia")
            Me.columnMedio_De_pago = MyBase.Columns("Medio_De_pago")
            Me.columnDesc_MedioPago = MyBase.Columns("Desc_MedioPago")
            Me.columnNum_Transferencia = MyBase.Columns("Num_Transferencia")
            Me.columnPagado = MyBase.Columns("Pagado")
            Me.columnFecha_Pago = MyBase.Columns("Fecha_Pago")
            Me.columnCuenta_Bancaria = MyBase.Columns("Cuenta_Bancaria")
            Me.columnReferencia = MyBase.Columns("Referencia")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnTransferencia = New Global.System.Data.DataColumn("Transferencia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferencia)
            Me.columnMedio_De_pago = New Global.System.Data.DataColumn("Medio_De_pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedio_De_pago)
            Me.columnDesc_MedioPago = New Global.System.Data.DataColumn("Desc_MedioPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_MedioPago)
            Me.columnNum_Transferencia = New Global.System.Data.DataColumn("Num_Transferencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Transferencia)
            Me.columnPagado = New Global.System.Data.DataColumn("Pagado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagado)
            Me.columnFecha_Pago = New Global.System.Data.DataColumn("Fecha_Pago", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Pago)
            Me.columnCuenta_Bancaria = New Global.System.Data.DataColumn("Cuenta_Bancaria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_Bancaria)
            Me.columnReferencia = New Global.System.Data.DataColumn("Referencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewGastos_LineasRow() As Gastos_LineasRow
            Return CType(Me.NewRow,Gastos_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Gastos_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Gastos_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Gastos_LineasRowChanged(Me, New Gastos_LineasRowChangeEvent(CType(e.Row,Gastos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Gastos_LineasRowChanging(Me, New Gastos_LineasRowChangeEvent(CType(e.Row,Gastos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Gastos_LineasRowDeleted(Me, New Gastos_LineasRowChangeEvent(CType(e.Row,Gastos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Gastos_LineasRowDeleting(Me, New Gastos_LineasRowChangeEvent(CType(e.Row,Gastos_LineasRow), e.Action))
        End Sub

        Public Sub RemoveGastos_LineasRow(ByVal row As Gastos_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Gastos_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableGastos_Lineas As Gastos_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGastos_Lineas = CType(Me.Table,Gastos_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Gastos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Gastos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Lineas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Gastos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Lineas.FechaColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Lineas.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'Gastos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Lineas.ImporteColumn) = value
            End Set
        End Property

        Public Property Transferencia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Lineas.TransferenciaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Transferencia' in table 'Gastos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Lineas.TransferenciaColumn) = value
            End Set
        End Property

        Public Property Medio_De_pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Lineas.Medio_De_pagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Medio_De_pago' in table 'Gastos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Lineas.Medio_De_pagoColumn) = value
            End Set
        End Property

        Public Property Num_Transferencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Lineas.Num_TransferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Transferencia' in table 'Gastos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Lineas.Num_TransferenciaColumn) = value
            End Set
        End Property

        Public Property Pagado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Lineas.PagadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pagado' in table 'Gastos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Lineas.PagadoColumn) = value
            End Set
        End Property

        Public Property Fecha_Pago() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Lineas.Fecha_PagoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Pago' in table 'Gastos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Lineas.Fecha_PagoColumn) = value
            End Set
        End Property

        Public Property Cuenta_Bancaria() As String
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Lineas.Cuenta_BancariaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_Bancaria' in table 'Gastos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Lineas.Cuenta_BancariaColumn) = value
            End Set
        End Property

        Public Property Referencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableGastos_Lineas.ReferenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Referencia' in table 'Gastos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGastos_Lineas.ReferenciaColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableGastos_Lineas.FechaColumn)
        End Function
    End Class

    Public Class Gastos_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Gastos_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Gastos_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Gastos_LineasRow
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
    Public Delegate Sub VistaGastosSEPARowChangeEventHandler(ByVal sender As Object, ByVal e As VistaGastosSEPARowChangeEvent)

    Partial Public Class VistaGastosSEPADataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaGastosSEPARow)

        Public Sub New()
            MyBase.New
            Me.TableName = "VistaGastosSEPA"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaGastosSEPARow
            Get
                Return CType(Me.Rows(index),VistaGastosSEPARow)
            End Get
        End Property

        Public Event VistaGastosSEPARowChanging As VistaGastosSEPARowChangeEventHandler

        Public Event VistaGastosSEPARowChanged As VistaGastosSEPARowChangeEventHandler

        Public Event VistaGastosSEPARowDeleting As VistaGastosSEPARowChangeEventHandler

        Public Event VistaGastosSEPARowDeleted As VistaGastosSEPARowChangeEventHandler

        Public Overloads Sub AddVistaGastosSEPARow(ByVal row As VistaGastosSEPARow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaGastosSEPADataTable = CType(MyBase.Clone,VistaGastosSEPADataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaGastosSEPADataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewVistaGastosSEPARow() As VistaGastosSEPARow
            Return CType(Me.NewRow,VistaGastosSEPARow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaGastosSEPARow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaGastosSEPARow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaGastosSEPARowChanged(Me, New VistaGastosSEPARowChangeEvent(CType(e.Row,VistaGastosSEPARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaGastosSEPARowChanging(Me, New VistaGastosSEPARowChangeEvent(CType(e.Row,VistaGastosSEPARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaGastosSEPARowDeleted(Me, New VistaGastosSEPARowChangeEvent(CType(e.Row,VistaGastosSEPARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaGastosSEPARowDeleting(Me, New VistaGastosSEPARowChangeEvent(CType(e.Row,VistaGastosSEPARow), e.Action))
        End Sub

        Public Sub RemoveVistaGastosSEPARow(ByVal row As VistaGastosSEPARow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaGastosSEPARow
        Inherits Global.System.Data.DataRow
        Private tableVistaGastosSEPA As VistaGastosSEPADataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaGastosSEPA = CType(Me.Table,VistaGastosSEPADataTable)
        End Sub

    End Class

    Public Class VistaGastosSEPARowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As VistaGastosSEPARow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As VistaGastosSEPARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaGastosSEPARow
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
