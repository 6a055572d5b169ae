Option Strict Off
Option Explicit On

' Typed DataSet DsLibretaEncargos: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsLibretaEncargos
    Inherits Global.System.Data.DataSet

    Private tableLibretaEncargos_Cabecera As LibretaEncargos_CabeceraDataTable

    Private tableLibretaEncargos_Lineas As LibretaEncargos_LineasDataTable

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
    Public ReadOnly Property LibretaEncargos_Cabecera() As LibretaEncargos_CabeceraDataTable
        Get
            Return Me.tableLibretaEncargos_Cabecera
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LibretaEncargos_Lineas() As LibretaEncargos_LineasDataTable
        Get
            Return Me.tableLibretaEncargos_Lineas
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
        Dim cln As DsLibretaEncargos = CType(MyBase.Clone,DsLibretaEncargos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableLibretaEncargos_Cabecera = CType(MyBase.Tables("LibretaEncargos_Cabecera"),LibretaEncargos_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLibretaEncargos_Cabecera) Is Nothing) Then
                Me.tableLibretaEncargos_Cabecera.InitVars
            End If
        End If
        Me.tableLibretaEncargos_Lineas = CType(MyBase.Tables("LibretaEncargos_Lineas"),LibretaEncargos_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLibretaEncargos_Lineas) Is Nothing) Then
                Me.tableLibretaEncargos_Lineas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsLibretaEncargos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsLibretaEncargos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableLibretaEncargos_Cabecera = New LibretaEncargos_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableLibretaEncargos_Cabecera)
        Me.tableLibretaEncargos_Lineas = New LibretaEncargos_LineasDataTable()
        MyBase.Tables.Add(Me.tableLibretaEncargos_Lineas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub LibretaEncargos_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As LibretaEncargos_CabeceraRowChangeEvent)

    Public Delegate Sub LibretaEncargos_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As LibretaEncargos_LineasRowChangeEvent)

    Partial Public Class LibretaEncargos_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of LibretaEncargos_CabeceraRow)

        Private columnNumero As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnFecha_Encargo As Global.System.Data.DataColumn

        Private columnFecha_Creacion As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnNombre_Cliente As Global.System.Data.DataColumn

        Private columnImporte As Global.System.Data.DataColumn

        Private columnEntrega_A_Cuenta As Global.System.Data.DataColumn

        Private columnPendiente As Global.System.Data.DataColumn

        Private columnPedir_A_Central As Global.System.Data.DataColumn

        Private columnPedido_A_Central As Global.System.Data.DataColumn

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Private columnHora_Encargo As Global.System.Data.DataColumn

        Private columnTelefono_Cliente As Global.System.Data.DataColumn

        Private columnObservaciones As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "LibretaEncargos_Cabecera"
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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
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

        Public ReadOnly Property PendienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPendiente
            End Get
        End Property

        Public ReadOnly Property Pedir_A_CentralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedir_A_Central
            End Get
        End Property

        Public ReadOnly Property Pedido_A_CentralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedido_A_Central
            End Get
        End Property

        Public ReadOnly Property Numero_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Documento
            End Get
        End Property

        Public ReadOnly Property Hora_EncargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Encargo
            End Get
        End Property

        Public ReadOnly Property Telefono_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono_Cliente
            End Get
        End Property

        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As LibretaEncargos_CabeceraRow
            Get
                Return CType(Me.Rows(index),LibretaEncargos_CabeceraRow)
            End Get
        End Property

        Public Event LibretaEncargos_CabeceraRowChanging As LibretaEncargos_CabeceraRowChangeEventHandler

        Public Event LibretaEncargos_CabeceraRowChanged As LibretaEncargos_CabeceraRowChangeEventHandler

        Public Event LibretaEncargos_CabeceraRowDeleting As LibretaEncargos_CabeceraRowChangeEventHandler

        Public Event LibretaEncargos_CabeceraRowDeleted As LibretaEncargos_CabeceraRowChangeEventHandler

        Public Overloads Sub AddLibretaEncargos_CabeceraRow(ByVal row As LibretaEncargos_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddLibretaEncargos_CabeceraRow(ByVal Numero As Decimal, ByVal Tipo As Decimal, ByVal Fecha_Encargo As Date, ByVal Fecha_Creacion As Date, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Importe As Decimal, ByVal Entrega_A_Cuenta As Decimal, ByVal Pendiente As Decimal, ByVal Pedir_A_Central As Boolean, ByVal Pedido_A_Central As Boolean, ByVal Numero_Documento As String, ByVal Hora_Encargo As Date, ByVal Telefono_Cliente As String, ByVal Observaciones As String) As LibretaEncargos_CabeceraRow
            Dim rowLibretaEncargos_CabeceraRow As LibretaEncargos_CabeceraRow = CType(Me.NewRow,LibretaEncargos_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Numero, Tipo, Fecha_Encargo, Fecha_Creacion, Codigo_Cliente, Nombre_Cliente, Importe, Entrega_A_Cuenta, Pendiente, Pedir_A_Central, Pedido_A_Central, Numero_Documento, Hora_Encargo, Telefono_Cliente, Observaciones}
            rowLibretaEncargos_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLibretaEncargos_CabeceraRow)
            Return rowLibretaEncargos_CabeceraRow
        End Function

        Public Function FindByNumero(ByVal Numero As Decimal) As LibretaEncargos_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Numero}),LibretaEncargos_CabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LibretaEncargos_CabeceraDataTable = CType(MyBase.Clone,LibretaEncargos_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LibretaEncargos_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnFecha_Encargo = MyBase.Columns("Fecha_Encargo")
            Me.columnFecha_Creacion = MyBase.Columns("Fecha_Creacion")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnEntrega_A_Cuenta = MyBase.Columns("Entrega_A_Cuenta")
            Me.columnPendiente = MyBase.Columns("Pendiente")
            Me.columnPedir_A_Central = MyBase.Columns("Pedir_A_Central")
            Me.columnPedido_A_Central = MyBase.Columns("Pedido_A_Central")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnHora_Encargo = MyBase.Columns("Hora_Encargo")
            Me.columnTelefono_Cliente = MyBase.Columns("Telefono_Cliente")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
        End Sub

        Private Sub InitClass()
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnFecha_Encargo = New Global.System.Data.DataColumn("Fecha_Encargo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Encargo)
            Me.columnFecha_Creacion = New Global.System.Data.DataColumn("Fecha_Creacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Creacion)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnEntrega_A_Cuenta = New Global.System.Data.DataColumn("Entrega_A_Cuenta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrega_A_Cuenta)
            Me.columnPendiente = New Global.System.Data.DataColumn("Pendiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendiente)
            Me.columnPedir_A_Central = New Global.System.Data.DataColumn("Pedir_A_Central", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedir_A_Central)
            Me.columnPedido_A_Central = New Global.System.Data.DataColumn("Pedido_A_Central", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedido_A_Central)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnHora_Encargo = New Global.System.Data.DataColumn("Hora_Encargo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Encargo)
            Me.columnTelefono_Cliente = New Global.System.Data.DataColumn("Telefono_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono_Cliente)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumero}, true))
            Me.columnNumero.AllowDBNull = false
        End Sub

        Public Function NewLibretaEncargos_CabeceraRow() As LibretaEncargos_CabeceraRow
            Return CType(Me.NewRow,LibretaEncargos_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LibretaEncargos_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LibretaEncargos_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LibretaEncargos_CabeceraRowChanged(Me, New LibretaEncargos_CabeceraRowChangeEvent(CType(e.Row,LibretaEncargos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LibretaEncargos_CabeceraRowChanging(Me, New LibretaEncargos_CabeceraRowChangeEvent(CType(e.Row,LibretaEncargos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LibretaEncargos_CabeceraRowDeleted(Me, New LibretaEncargos_CabeceraRowChangeEvent(CType(e.Row,LibretaEncargos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LibretaEncargos_CabeceraRowDeleting(Me, New LibretaEncargos_CabeceraRowChangeEvent(CType(e.Row,LibretaEncargos_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveLibretaEncargos_CabeceraRow(ByVal row As LibretaEncargos_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class LibretaEncargos_CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableLibretaEncargos_Cabecera As LibretaEncargos_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLibretaEncargos_Cabecera = CType(Me.Table,LibretaEncargos_CabeceraDataTable)
        End Sub

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibretaEncargos_Cabecera.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'LibretaEncargos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibretaEncargos_Cabecera.NumeroColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibretaEncargos_Cabecera.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'LibretaEncargos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibretaEncargos_Cabecera.TipoColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibretaEncargos_Cabecera.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'LibretaEncargos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibretaEncargos_Cabecera.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableLibretaEncargos_Cabecera.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'LibretaEncargos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibretaEncargos_Cabecera.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibretaEncargos_Cabecera.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'LibretaEncargos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibretaEncargos_Cabecera.ImporteColumn) = value
            End Set
        End Property

        Public Property Pendiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibretaEncargos_Cabecera.PendienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pendiente' in table 'LibretaEncargos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibretaEncargos_Cabecera.PendienteColumn) = value
            End Set
        End Property

        Public Property Numero_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableLibretaEncargos_Cabecera.Numero_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'LibretaEncargos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibretaEncargos_Cabecera.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableLibretaEncargos_Cabecera.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'LibretaEncargos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibretaEncargos_Cabecera.ObservacionesColumn) = value
            End Set
        End Property

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableLibretaEncargos_Cabecera.Nombre_ClienteColumn)
        End Function
    End Class

    Public Class LibretaEncargos_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As LibretaEncargos_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As LibretaEncargos_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As LibretaEncargos_CabeceraRow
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

    Partial Public Class LibretaEncargos_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of LibretaEncargos_LineasRow)

        Private columnNumero As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnNumero_Proporcion As Global.System.Data.DataColumn

        Private columnCodigo_Comentario1 As Global.System.Data.DataColumn

        Private columnComentario1 As Global.System.Data.DataColumn

        Private columnUds_Comentario1 As Global.System.Data.DataColumn

        Private columnCodigo_Comentario2 As Global.System.Data.DataColumn

        Private columnComentario2 As Global.System.Data.DataColumn

        Private columnUds_Comentario2 As Global.System.Data.DataColumn

        Private columnCodigo_Comentario3 As Global.System.Data.DataColumn

        Private columnComentario3 As Global.System.Data.DataColumn

        Private columnUds_Comentario3 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "LibretaEncargos_Lineas"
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

        Public ReadOnly Property Codigo_Comentario1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Comentario1
            End Get
        End Property

        Public ReadOnly Property Comentario1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario1
            End Get
        End Property

        Public ReadOnly Property Uds_Comentario1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Comentario1
            End Get
        End Property

        Public ReadOnly Property Codigo_Comentario2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Comentario2
            End Get
        End Property

        Public ReadOnly Property Comentario2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario2
            End Get
        End Property

        Public ReadOnly Property Uds_Comentario2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Comentario2
            End Get
        End Property

        Public ReadOnly Property Codigo_Comentario3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Comentario3
            End Get
        End Property

        Public ReadOnly Property Comentario3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario3
            End Get
        End Property

        Public ReadOnly Property Uds_Comentario3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Comentario3
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As LibretaEncargos_LineasRow
            Get
                Return CType(Me.Rows(index),LibretaEncargos_LineasRow)
            End Get
        End Property

        Public Event LibretaEncargos_LineasRowChanging As LibretaEncargos_LineasRowChangeEventHandler

        Public Event LibretaEncargos_LineasRowChanged As LibretaEncargos_LineasRowChangeEventHandler

        Public Event LibretaEncargos_LineasRowDeleting As LibretaEncargos_LineasRowChangeEventHandler

        Public Event LibretaEncargos_LineasRowDeleted As LibretaEncargos_LineasRowChangeEventHandler

        Public Overloads Sub AddLibretaEncargos_LineasRow(ByVal row As LibretaEncargos_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddLibretaEncargos_LineasRow(ByVal Numero As Decimal, ByVal Linea As Decimal, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Numero_Proporcion As Decimal, ByVal Codigo_Comentario1 As Decimal, ByVal Comentario1 As String, ByVal Uds_Comentario1 As Decimal, ByVal Codigo_Comentario2 As Decimal, ByVal Comentario2 As String, ByVal Uds_Comentario2 As Decimal, ByVal Codigo_Comentario3 As Decimal, ByVal Comentario3 As String, ByVal Uds_Comentario3 As Decimal) As LibretaEncargos_LineasRow
            Dim rowLibretaEncargos_LineasRow As LibretaEncargos_LineasRow = CType(Me.NewRow,LibretaEncargos_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Numero, Linea, PLU, Descripcion, Unidades, Precio, Numero_Proporcion, Codigo_Comentario1, Comentario1, Uds_Comentario1, Codigo_Comentario2, Comentario2, Uds_Comentario2, Codigo_Comentario3, Comentario3, Uds_Comentario3}
            rowLibretaEncargos_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLibretaEncargos_LineasRow)
            Return rowLibretaEncargos_LineasRow
        End Function

        Public Function FindByLineaNumero(ByVal Linea As Decimal, ByVal Numero As Decimal) As LibretaEncargos_LineasRow
            Return CType(Me.Rows.Find(New Object() {Linea, Numero}),LibretaEncargos_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LibretaEncargos_LineasDataTable = CType(MyBase.Clone,LibretaEncargos_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LibretaEncargos_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnNumero_Proporcion = MyBase.Columns("Numero_Proporcion")
            Me.columnCodigo_Comentario1 = MyBase.Columns("Codigo_Comentario1")
            Me.columnComentario1 = MyBase.Columns("Comentario1")
            Me.columnUds_Comentario1 = MyBase.Columns("Uds_Comentario1")
            Me.columnCodigo_Comentario2 = MyBase.Columns("Codigo_Comentario2")
            Me.columnComentario2 = MyBase.Columns("Comentario2")
            Me.columnUds_Comentario2 = MyBase.Columns("Uds_Comentario2")
            Me.columnCodigo_Comentario3 = MyBase.Columns("Codigo_Comentario3")
            Me.columnComentario3 = MyBase.Columns("Comentario3")
            Me.columnUds_Comentario3 = MyBase.Columns("Uds_Comentario3")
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
            Me.columnCodigo_Comentario1 = New Global.System.Data.DataColumn("Codigo_Comentario1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Comentario1)
            Me.columnComentario1 = New Global.System.Data.DataColumn("Comentario1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario1)
            Me.columnUds_Comentario1 = New Global.System.Data.DataColumn("Uds_Comentario1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Comentario1)
            Me.columnCodigo_Comentario2 = New Global.System.Data.DataColumn("Codigo_Comentario2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Comentario2)
            Me.columnComentario2 = New Global.System.Data.DataColumn("Comentario2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario2)
            Me.columnUds_Comentario2 = New Global.System.Data.DataColumn("Uds_Comentario2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Comentario2)
            Me.columnCodigo_Comentario3 = New Global.System.Data.DataColumn("Codigo_Comentario3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Comentario3)
            Me.columnComentario3 = New Global.System.Data.DataColumn("Comentario3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario3)
            Me.columnUds_Comentario3 = New Global.System.Data.DataColumn("Uds_Comentario3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Comentario3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLinea, Me.columnNumero}, true))
            Me.columnLinea.AllowDBNull = false
            Me.columnNumero.AllowDBNull = false
        End Sub

        Public Function NewLibretaEncargos_LineasRow() As LibretaEncargos_LineasRow
            Return CType(Me.NewRow,LibretaEncargos_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LibretaEncargos_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LibretaEncargos_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LibretaEncargos_LineasRowChanged(Me, New LibretaEncargos_LineasRowChangeEvent(CType(e.Row,LibretaEncargos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LibretaEncargos_LineasRowChanging(Me, New LibretaEncargos_LineasRowChangeEvent(CType(e.Row,LibretaEncargos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LibretaEncargos_LineasRowDeleted(Me, New LibretaEncargos_LineasRowChangeEvent(CType(e.Row,LibretaEncargos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LibretaEncargos_LineasRowDeleting(Me, New LibretaEncargos_LineasRowChangeEvent(CType(e.Row,LibretaEncargos_LineasRow), e.Action))
        End Sub

        Public Sub RemoveLibretaEncargos_LineasRow(ByVal row As LibretaEncargos_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class LibretaEncargos_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableLibretaEncargos_Lineas As LibretaEncargos_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLibretaEncargos_Lineas = CType(Me.Table,LibretaEncargos_LineasDataTable)
        End Sub

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibretaEncargos_Lineas.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'LibretaEncargos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibretaEncargos_Lineas.NumeroColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibretaEncargos_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'LibretaEncargos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibretaEncargos_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibretaEncargos_Lineas.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'LibretaEncargos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibretaEncargos_Lineas.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableLibretaEncargos_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'LibretaEncargos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibretaEncargos_Lineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibretaEncargos_Lineas.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'LibretaEncargos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibretaEncargos_Lineas.UnidadesColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibretaEncargos_Lineas.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'LibretaEncargos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibretaEncargos_Lineas.PrecioColumn) = value
            End Set
        End Property

        Public Property Numero_Proporcion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibretaEncargos_Lineas.Numero_ProporcionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Proporcion' in table 'LibretaEncargos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibretaEncargos_Lineas.Numero_ProporcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableLibretaEncargos_Lineas.DescripcionColumn)
        End Function

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableLibretaEncargos_Lineas.PrecioColumn)
        End Function
    End Class

    Public Class LibretaEncargos_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As LibretaEncargos_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As LibretaEncargos_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As LibretaEncargos_LineasRow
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
