Option Strict Off
Option Explicit On

' Typed DataSet DsVales: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsVales
    Inherits Global.System.Data.DataSet

    Private tableVales As ValesDataTable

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
    Public ReadOnly Property Vales() As ValesDataTable
        Get
            Return Me.tableVales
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
        Dim cln As DsVales = CType(MyBase.Clone,DsVales)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableVales = CType(MyBase.Tables("Vales"),ValesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVales) Is Nothing) Then
                Me.tableVales.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsVales"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsVales.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableVales = New ValesDataTable()
        MyBase.Tables.Add(Me.tableVales)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub ValesRowChangeEventHandler(ByVal sender As Object, ByVal e As ValesRowChangeEvent)

    Partial Public Class ValesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ValesRow)

        Private columnNumero As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnImporte As Global.System.Data.DataColumn

        Private columnSerieTpv_Documento As Global.System.Data.DataColumn

        Private columnTipo_Documento As Global.System.Data.DataColumn

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Private columnTerminal_Documento As Global.System.Data.DataColumn

        Private columnFecha_Documento As Global.System.Data.DataColumn

        Private columnSerieTpv_Documento_Inicial As Global.System.Data.DataColumn

        Private columnTipo_Documento_Inicial As Global.System.Data.DataColumn

        Private columnNumero_Documento_Inicial As Global.System.Data.DataColumn

        Private columnTerminal_Documento_Inicial As Global.System.Data.DataColumn

        Private columnFecha_Documento_Inicial As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnNombre_Cliente As Global.System.Data.DataColumn

        Private columnNum_Impresiones As Global.System.Data.DataColumn

        Private columnGastado As Global.System.Data.DataColumn

        Private columnFecha_Gastado As Global.System.Data.DataColumn

        Private columnSerieTpv_Documento_Gastado As Global.System.Data.DataColumn

        Private columnTipo_Documento_Gastado As Global.System.Data.DataColumn

        Private columnNumero_Documento_Gastado As Global.System.Data.DataColumn

        Private columnTerminal_Documento_Gastado As Global.System.Data.DataColumn

        Private columnFecha_Documento_Gastado As Global.System.Data.DataColumn

        Private columnAnulado As Global.System.Data.DataColumn

        Private columnCodigo_Empleado As Global.System.Data.DataColumn

        Private columnCodigo_Turno As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Vales"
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

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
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

        Public ReadOnly Property SerieTpv_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieTpv_Documento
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

        Public ReadOnly Property SerieTpv_Documento_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieTpv_Documento_Inicial
            End Get
        End Property

        Public ReadOnly Property Tipo_Documento_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Documento_Inicial
            End Get
        End Property

        Public ReadOnly Property Numero_Documento_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Documento_Inicial
            End Get
        End Property

        Public ReadOnly Property Terminal_Documento_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal_Documento_Inicial
            End Get
        End Property

        Public ReadOnly Property Fecha_Documento_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Documento_Inicial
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

        Public ReadOnly Property Num_ImpresionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Impresiones
            End Get
        End Property

        Public ReadOnly Property GastadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGastado
            End Get
        End Property

        Public ReadOnly Property Fecha_GastadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Gastado
            End Get
        End Property

        Public ReadOnly Property SerieTpv_Documento_GastadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieTpv_Documento_Gastado
            End Get
        End Property

        Public ReadOnly Property Tipo_Documento_GastadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Documento_Gastado
            End Get
        End Property

        Public ReadOnly Property Numero_Documento_GastadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Documento_Gastado
            End Get
        End Property

        Public ReadOnly Property Terminal_Documento_GastadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal_Documento_Gastado
            End Get
        End Property

        Public ReadOnly Property Fecha_Documento_GastadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Documento_Gastado
            End Get
        End Property

        Public ReadOnly Property AnuladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnulado
            End Get
        End Property

        Public ReadOnly Property Codigo_EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Empleado
            End Get
        End Property

        Public ReadOnly Property Codigo_TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Turno
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ValesRow
            Get
                Return CType(Me.Rows(index),ValesRow)
            End Get
        End Property

        Public Event ValesRowChanging As ValesRowChangeEventHandler

        Public Event ValesRowChanged As ValesRowChangeEventHandler

        Public Event ValesRowDeleting As ValesRowChangeEventHandler

        Public Event ValesRowDeleted As ValesRowChangeEventHandler

        Public Overloads Sub AddValesRow(ByVal row As ValesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddValesRow(ByVal Numero As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Importe As Decimal, ByVal SerieTpv_Documento As String, ByVal Tipo_Documento As Decimal, ByVal Numero_Documento As Decimal, ByVal Terminal_Documento As Decimal, ByVal Fecha_Documento As Date, ByVal SerieTpv_Documento_Inicial As String, ByVal Tipo_Documento_Inicial As Decimal, ByVal Numero_Documento_Inicial As Decimal, ByVal Terminal_Documento_Inicial As Decimal, ByVal Fecha_Documento_Inicial As Date, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Num_Impresiones As Decimal, ByVal Gastado As Boolean, ByVal Fecha_Gastado As Date, ByVal SerieTpv_Documento_Gastado As String, ByVal Tipo_Documento_Gastado As Decimal, ByVal Numero_Documento_Gastado As Decimal, ByVal Terminal_Documento_Gastado As Decimal, ByVal Fecha_Documento_Gastado As Date, ByVal Anulado As Boolean, ByVal Codigo_Empleado As Decimal, ByVal Codigo_Turno As Decimal) As ValesRow
            Dim rowValesRow As ValesRow = CType(Me.NewRow,ValesRow)
            Dim columnValuesArray() As Object = New Object() {Numero, Terminal, Fecha, Importe, SerieTpv_Documento, Tipo_Documento, Numero_Documento, Terminal_Documento, Fecha_Documento, SerieTpv_Documento_Inicial, Tipo_Documento_Inicial, Numero_Documento_Inicial, Terminal_Documento_Inicial, Fecha_Documento_Inicial, Codigo_Cliente, Nombre_Cliente, Num_Impresiones, Gastado, Fecha_Gastado, SerieTpv_Documento_Gastado, Tipo_Documento_Gastado, Numero_Documento_Gastado, Terminal_Documento_Gastado, Fecha_Documento_Gastado, Anulado, Codigo_Empleado, Codigo_Turno}
            rowValesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowValesRow)
            Return rowValesRow
        End Function

        Public Function FindByNumeroTerminal(ByVal Numero As Decimal, ByVal Terminal As Decimal) As ValesRow
            Return CType(Me.Rows.Find(New Object() {Numero, Terminal}),ValesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ValesDataTable = CType(MyBase.Clone,ValesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ValesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnSerieTpv_Documento = MyBase.Columns("SerieTpv_Documento")
            Me.columnTipo_Documento = MyBase.Columns("Tipo_Documento")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnTerminal_Documento = MyBase.Columns("Terminal_Documento")
            Me.columnFecha_Documento = MyBase.Columns("Fecha_Documento")
            Me.columnSerieTpv_Documento_Inicial = MyBase.Columns("SerieTpv_Documento_Inicial")
            Me.columnTipo_Documento_Inicial = MyBase.Columns("Tipo_Documento_Inicial")
            Me.columnNumero_Documento_Inicial = MyBase.Columns("Numero_Documento_Inicial")
            Me.columnTerminal_Documento_Inicial = MyBase.Columns("Terminal_Documento_Inicial")
            Me.columnFecha_Documento_Inicial = MyBase.Columns("Fecha_Documento_Inicial")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnNum_Impresiones = MyBase.Columns("Num_Impresiones")
            Me.columnGastado = MyBase.Columns("Gastado")
            Me.columnFecha_Gastado = MyBase.Columns("Fecha_Gastado")
            Me.columnSerieTpv_Documento_Gastado = MyBase.Columns("SerieTpv_Documento_Gastado")
            Me.columnTipo_Documento_Gastado = MyBase.Columns("Tipo_Documento_Gastado")
            Me.columnNumero_Documento_Gastado = MyBase.Columns("Numero_Documento_Gastado")
            Me.columnTerminal_Documento_Gastado = MyBase.Columns("Terminal_Documento_Gastado")
            Me.columnFecha_Documento_Gastado = MyBase.Columns("Fecha_Documento_Gastado")
            Me.columnAnulado = MyBase.Columns("Anulado")
            Me.columnCodigo_Empleado = MyBase.Columns("Codigo_Empleado")
            Me.columnCodigo_Turno = MyBase.Columns("Codigo_Turno")
        End Sub

        Private Sub InitClass()
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnSerieTpv_Documento = New Global.System.Data.DataColumn("SerieTpv_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieTpv_Documento)
            Me.columnTipo_Documento = New Global.System.Data.DataColumn("Tipo_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Documento)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnTerminal_Documento = New Global.System.Data.DataColumn("Terminal_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal_Documento)
            Me.columnFecha_Documento = New Global.System.Data.DataColumn("Fecha_Documento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Documento)
            Me.columnSerieTpv_Documento_Inicial = New Global.System.Data.DataColumn("SerieTpv_Documento_Inicial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieTpv_Documento_Inicial)
            Me.columnTipo_Documento_Inicial = New Global.System.Data.DataColumn("Tipo_Documento_Inicial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Documento_Inicial)
            Me.columnNumero_Documento_Inicial = New Global.System.Data.DataColumn("Numero_Documento_Inicial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento_Inicial)
            Me.columnTerminal_Documento_Inicial = New Global.System.Data.DataColumn("Terminal_Documento_Inicial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal_Documento_Inicial)
            Me.columnFecha_Documento_Inicial = New Global.System.Data.DataColumn("Fecha_Documento_Inicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Documento_Inicial)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnNum_Impresiones = New Global.System.Data.DataColumn("Num_Impresiones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Impresiones)
            Me.columnGastado = New Global.System.Data.DataColumn("Gastado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGastado)
            Me.columnFecha_Gastado = New Global.System.Data.DataColumn("Fecha_Gastado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Gastado)
            Me.columnSerieTpv_Documento_Gastado = New Global.System.Data.DataColumn("SerieTpv_Documento_Gastado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieTpv_Documento_Gastado)
            Me.columnTipo_Documento_Gastado = New Global.System.Data.DataColumn("Tipo_Documento_Gastado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Documento_Gastado)
            Me.columnNumero_Documento_Gastado = New Global.System.Data.DataColumn("Numero_Documento_Gastado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento_Gastado)
            Me.columnTerminal_Documento_Gastado = New Global.System.Data.DataColumn("Terminal_Documento_Gastado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal_Documento_Gastado)
            Me.columnFecha_Documento_Gastado = New Global.System.Data.DataColumn("Fecha_Documento_Gastado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Documento_Gastado)
            Me.columnAnulado = New Global.System.Data.DataColumn("Anulado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnulado)
            Me.columnCodigo_Empleado = New Global.System.Data.DataColumn("Codigo_Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Empleado)
            Me.columnCodigo_Turno = New Global.System.Data.DataColumn("Codigo_Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Turno)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumero, Me.columnTerminal}, true))
            Me.columnNumero.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewValesRow() As ValesRow
            Return CType(Me.NewRow,ValesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ValesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ValesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ValesRowChanged(Me, New ValesRowChangeEvent(CType(e.Row,ValesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ValesRowChanging(Me, New ValesRowChangeEvent(CType(e.Row,ValesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ValesRowDeleted(Me, New ValesRowChangeEvent(CType(e.Row,ValesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ValesRowDeleting(Me, New ValesRowChangeEvent(CType(e.Row,ValesRow), e.Action))
        End Sub

        Public Sub RemoveValesRow(ByVal row As ValesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ValesRow
        Inherits Global.System.Data.DataRow

        Private tableVales As ValesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVales = CType(Me.Table,ValesDataTable)
        End Sub

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVales.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'Vales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVales.NumeroColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVales.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Vales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVales.TerminalColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVales.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Vales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVales.FechaColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVales.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'Vales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVales.ImporteColumn) = value
            End Set
        End Property

        Public Property Tipo_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVales.Tipo_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Documento' in table 'Vales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVales.Tipo_DocumentoColumn) = value
            End Set
        End Property

        Public Property Numero_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVales.Numero_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'Vales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVales.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Property Terminal_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVales.Terminal_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal_Documento' in table 'Vales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVales.Terminal_DocumentoColumn) = value
            End Set
        End Property

        Public Property Fecha_Documento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVales.Fecha_DocumentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Documento' in table 'Vales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVales.Fecha_DocumentoColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVales.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'Vales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVales.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableVales.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'Vales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVales.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property Num_Impresiones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVales.Num_ImpresionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Impresiones' in table 'Vales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVales.Num_ImpresionesColumn) = value
            End Set
        End Property

        Public Property Anulado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVales.AnuladoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anulado' in table 'Vales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVales.AnuladoColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableVales.TerminalColumn)
        End Function

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableVales.FechaColumn)
        End Function

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableVales.Nombre_ClienteColumn)
        End Function
    End Class

    Public Class ValesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ValesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ValesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ValesRow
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
