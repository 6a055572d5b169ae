Option Strict Off
Option Explicit On

' Typed DataSet DsEncargosRapidos: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsEncargosRapidos
    Inherits Global.System.Data.DataSet

    Private tableEncargosRapidos_Cabecera As EncargosRapidos_CabeceraDataTable

    Private tableEncargosRapidos_Lineas As EncargosRapidos_LineasDataTable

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
    Public ReadOnly Property EncargosRapidos_Cabecera() As EncargosRapidos_CabeceraDataTable
        Get
            Return Me.tableEncargosRapidos_Cabecera
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EncargosRapidos_Lineas() As EncargosRapidos_LineasDataTable
        Get
            Return Me.tableEncargosRapidos_Lineas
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
        Dim cln As DsEncargosRapidos = CType(MyBase.Clone,DsEncargosRapidos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableEncargosRapidos_Cabecera = CType(MyBase.Tables("EncargosRapidos_Cabecera"),EncargosRapidos_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEncargosRapidos_Cabecera) Is Nothing) Then
                Me.tableEncargosRapidos_Cabecera.InitVars
            End If
        End If
        Me.tableEncargosRapidos_Lineas = CType(MyBase.Tables("EncargosRapidos_Lineas"),EncargosRapidos_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEncargosRapidos_Lineas) Is Nothing) Then
                Me.tableEncargosRapidos_Lineas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsEncargosRapidos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsEncargosRapidos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableEncargosRapidos_Cabecera = New EncargosRapidos_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableEncargosRapidos_Cabecera)
        Me.tableEncargosRapidos_Lineas = New EncargosRapidos_LineasDataTable()
        MyBase.Tables.Add(Me.tableEncargosRapidos_Lineas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub EncargosRapidos_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As EncargosRapidos_CabeceraRowChangeEvent)

    Public Delegate Sub EncargosRapidos_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As EncargosRapidos_LineasRowChangeEvent)

    Partial Public Class EncargosRapidos_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of EncargosRapidos_CabeceraRow)

        Private columnNumero As Global.System.Data.DataColumn

        Private columnFecha_Encargo As Global.System.Data.DataColumn

        Private columnFecha_Creacion As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnNombre_Cliente As Global.System.Data.DataColumn

        Private columnTelefono As Global.System.Data.DataColumn

        Private columnHora As Global.System.Data.DataColumn

        Private columnMinutos As Global.System.Data.DataColumn

        Private columnImporte As Global.System.Data.DataColumn

        Private columnHora_Encargo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "EncargosRapidos_Cabecera"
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

        Public ReadOnly Property Fecha_EncargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Encargo
            End Get
        End Property

        Public ReadOnly Property Fecha_CreacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Creacion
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

        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property

        Public ReadOnly Property HoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora
            End Get
        End Property

        Public ReadOnly Property MinutosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinutos
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property Hora_EncargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Encargo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As EncargosRapidos_CabeceraRow
            Get
                Return CType(Me.Rows(index),EncargosRapidos_CabeceraRow)
            End Get
        End Property

        Public Event EncargosRapidos_CabeceraRowChanging As EncargosRapidos_CabeceraRowChangeEventHandler

        Public Event EncargosRapidos_CabeceraRowChanged As EncargosRapidos_CabeceraRowChangeEventHandler

        Public Event EncargosRapidos_CabeceraRowDeleting As EncargosRapidos_CabeceraRowChangeEventHandler

        Public Event EncargosRapidos_CabeceraRowDeleted As EncargosRapidos_CabeceraRowChangeEventHandler

        Public Overloads Sub AddEncargosRapidos_CabeceraRow(ByVal row As EncargosRapidos_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddEncargosRapidos_CabeceraRow(ByVal Numero As Decimal, ByVal Fecha_Encargo As Date, ByVal Fecha_Creacion As Date, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Telefono As String, ByVal Hora As Decimal, ByVal Minutos As Decimal, ByVal Importe As Decimal, ByVal Hora_Encargo As Date) As EncargosRapidos_CabeceraRow
            Dim rowEncargosRapidos_CabeceraRow As EncargosRapidos_CabeceraRow = CType(Me.NewRow,EncargosRapidos_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Numero, Fecha_Encargo, Fecha_Creacion, Codigo_Cliente, Nombre_Cliente, Telefono, Hora, Minutos, Importe, Hora_Encargo}
            rowEncargosRapidos_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEncargosRapidos_CabeceraRow)
            Return rowEncargosRapidos_CabeceraRow
        End Function

        Public Function FindByNumero(ByVal Numero As Decimal) As EncargosRapidos_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Numero}),EncargosRapidos_CabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EncargosRapidos_CabeceraDataTable = CType(MyBase.Clone,EncargosRapidos_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EncargosRapidos_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnFecha_Encargo = MyBase.Columns("Fecha_Encargo")
            Me.columnFecha_Creacion = MyBase.Columns("Fecha_Creacion")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnHora = MyBase.Columns("Hora")
            Me.columnMinutos = MyBase.Columns("Minutos")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnHora_Encargo = MyBase.Columns("Hora_Encargo")
        End Sub

        Private Sub InitClass()
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnFecha_Encargo = New Global.System.Data.DataColumn("Fecha_Encargo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Encargo)
            Me.columnFecha_Creacion = New Global.System.Data.DataColumn("Fecha_Creacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Creacion)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnHora = New Global.System.Data.DataColumn("Hora", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora)
            Me.columnMinutos = New Global.System.Data.DataColumn("Minutos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinutos)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnHora_Encargo = New Global.System.Data.DataColumn("Hora_Encargo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Encargo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumero}, true))
            Me.columnNumero.AllowDBNull = false
        End Sub

        Public Function NewEncargosRapidos_CabeceraRow() As EncargosRapidos_CabeceraRow
            Return CType(Me.NewRow,EncargosRapidos_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EncargosRapidos_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EncargosRapidos_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EncargosRapidos_CabeceraRowChanged(Me, New EncargosRapidos_CabeceraRowChangeEvent(CType(e.Row,EncargosRapidos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EncargosRapidos_CabeceraRowChanging(Me, New EncargosRapidos_CabeceraRowChangeEvent(CType(e.Row,EncargosRapidos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EncargosRapidos_CabeceraRowDeleted(Me, New EncargosRapidos_CabeceraRowChangeEvent(CType(e.Row,EncargosRapidos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EncargosRapidos_CabeceraRowDeleting(Me, New EncargosRapidos_CabeceraRowChangeEvent(CType(e.Row,EncargosRapidos_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveEncargosRapidos_CabeceraRow(ByVal row As EncargosRapidos_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class EncargosRapidos_CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableEncargosRapidos_Cabecera As EncargosRapidos_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEncargosRapidos_Cabecera = CType(Me.Table,EncargosRapidos_CabeceraDataTable)
        End Sub

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEncargosRapidos_Cabecera.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'EncargosRapidos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncargosRapidos_Cabecera.NumeroColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEncargosRapidos_Cabecera.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'EncargosRapidos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncargosRapidos_Cabecera.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEncargosRapidos_Cabecera.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'EncargosRapidos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncargosRapidos_Cabecera.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property Telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableEncargosRapidos_Cabecera.TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono' in table 'EncargosRapidos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncargosRapidos_Cabecera.TelefonoColumn) = value
            End Set
        End Property

        Public Property Hora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEncargosRapidos_Cabecera.HoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora' in table 'EncargosRapidos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncargosRapidos_Cabecera.HoraColumn) = value
            End Set
        End Property

        Public Property Minutos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEncargosRapidos_Cabecera.MinutosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minutos' in table 'EncargosRapidos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncargosRapidos_Cabecera.MinutosColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEncargosRapidos_Cabecera.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'EncargosRapidos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncargosRapidos_Cabecera.ImporteColumn) = value
            End Set
        End Property

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableEncargosRapidos_Cabecera.Nombre_ClienteColumn)
        End Function
    End Class

    Public Class EncargosRapidos_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As EncargosRapidos_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As EncargosRapidos_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As EncargosRapidos_CabeceraRow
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

    Partial Public Class EncargosRapidos_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of EncargosRapidos_LineasRow)

        Private columnNumero As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnNumero_Proporcion As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnTurno As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "EncargosRapidos_Lineas"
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

        Public ReadOnly Property Numero_ProporcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Proporcion
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As EncargosRapidos_LineasRow
            Get
                Return CType(Me.Rows(index),EncargosRapidos_LineasRow)
            End Get
        End Property

        Public Event EncargosRapidos_LineasRowChanging As EncargosRapidos_LineasRowChangeEventHandler

        Public Event EncargosRapidos_LineasRowChanged As EncargosRapidos_LineasRowChangeEventHandler

        Public Event EncargosRapidos_LineasRowDeleting As EncargosRapidos_LineasRowChangeEventHandler

        Public Event EncargosRapidos_LineasRowDeleted As EncargosRapidos_LineasRowChangeEventHandler

        Public Overloads Sub AddEncargosRapidos_LineasRow(ByVal row As EncargosRapidos_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddEncargosRapidos_LineasRow(ByVal Numero As Decimal, ByVal Linea As Decimal, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Numero_Proporcion As Decimal, ByVal Fecha As Date, ByVal Turno As Decimal) As EncargosRapidos_LineasRow
            Dim rowEncargosRapidos_LineasRow As EncargosRapidos_LineasRow = CType(Me.NewRow,EncargosRapidos_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Numero, Linea, PLU, Descripcion, Unidades, Precio, Numero_Proporcion, Fecha, Turno}
            rowEncargosRapidos_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEncargosRapidos_LineasRow)
            Return rowEncargosRapidos_LineasRow
        End Function

        Public Function FindByLineaNumero(ByVal Linea As Decimal, ByVal Numero As Decimal) As EncargosRapidos_LineasRow
            Return CType(Me.Rows.Find(New Object() {Linea, Numero}),EncargosRapidos_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EncargosRapidos_LineasDataTable = CType(MyBase.Clone,EncargosRapidos_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EncargosRapidos_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnNumero_Proporcion = MyBase.Columns("Numero_Proporcion")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTurno = MyBase.Columns("Turno")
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
            Me.columnNumero_Proporcion = New Global.System.Data.DataColumn("Numero_Proporcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Proporcion)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLinea, Me.columnNumero}, true))
            Me.columnLinea.AllowDBNull = false
            Me.columnNumero.AllowDBNull = false
        End Sub

        Public Function NewEncargosRapidos_LineasRow() As EncargosRapidos_LineasRow
            Return CType(Me.NewRow,EncargosRapidos_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EncargosRapidos_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EncargosRapidos_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EncargosRapidos_LineasRowChanged(Me, New EncargosRapidos_LineasRowChangeEvent(CType(e.Row,EncargosRapidos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EncargosRapidos_LineasRowChanging(Me, New EncargosRapidos_LineasRowChangeEvent(CType(e.Row,EncargosRapidos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EncargosRapidos_LineasRowDeleted(Me, New EncargosRapidos_LineasRowChangeEvent(CType(e.Row,EncargosRapidos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EncargosRapidos_LineasRowDeleting(Me, New EncargosRapidos_LineasRowChangeEvent(CType(e.Row,EncargosRapidos_LineasRow), e.Action))
        End Sub

        Public Sub RemoveEncargosRapidos_LineasRow(ByVal row As EncargosRapidos_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class EncargosRapidos_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableEncargosRapidos_Lineas As EncargosRapidos_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEncargosRapidos_Lineas = CType(Me.Table,EncargosRapidos_LineasDataTable)
        End Sub

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEncargosRapidos_Lineas.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'EncargosRapidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncargosRapidos_Lineas.NumeroColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEncargosRapidos_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'EncargosRapidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncargosRapidos_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEncargosRapidos_Lineas.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'EncargosRapidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncargosRapidos_Lineas.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableEncargosRapidos_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'EncargosRapidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncargosRapidos_Lineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEncargosRapidos_Lineas.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'EncargosRapidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncargosRapidos_Lineas.UnidadesColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEncargosRapidos_Lineas.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'EncargosRapidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncargosRapidos_Lineas.PrecioColumn) = value
            End Set
        End Property

        Public Property Numero_Proporcion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEncargosRapidos_Lineas.Numero_ProporcionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Proporcion' in table 'EncargosRapidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncargosRapidos_Lineas.Numero_ProporcionColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEncargosRapidos_Lineas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'EncargosRapidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncargosRapidos_Lineas.FechaColumn) = value
            End Set
        End Property

        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEncargosRapidos_Lineas.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'EncargosRapidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncargosRapidos_Lineas.TurnoColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableEncargosRapidos_Lineas.DescripcionColumn)
        End Function

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableEncargosRapidos_Lineas.PrecioColumn)
        End Function

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableEncargosRapidos_Lineas.FechaColumn)
        End Function
    End Class

    Public Class EncargosRapidos_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As EncargosRapidos_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As EncargosRapidos_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As EncargosRapidos_LineasRow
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
