Option Strict Off
Option Explicit On

' Typed DataSet DsBonosVendidos, written in the designer's own shape;
' its tables and columns are those App.Sales's SoldBondsForm and FormsBasicos's SoldBondsDraftForm (their grids' bands) bind and read.

Partial Public Class DsBonosVendidos
    Inherits Global.System.Data.DataSet

    Private tablePel_BonosVendidos As Pel_BonosVendidosDataTable

    Private tablePel_BonosVendidos_Lineas As Pel_BonosVendidos_LineasDataTable

    Private relationPel_BonosVendidos_Pel_BonosVendidos_Lineas As Global.System.Data.DataRelation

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
    Public ReadOnly Property Pel_BonosVendidos() As Pel_BonosVendidosDataTable
        Get
            Return Me.tablePel_BonosVendidos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pel_BonosVendidos_Lineas() As Pel_BonosVendidos_LineasDataTable
        Get
            Return Me.tablePel_BonosVendidos_Lineas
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
        Dim cln As DsBonosVendidos = CType(MyBase.Clone,DsBonosVendidos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePel_BonosVendidos = CType(MyBase.Tables("Pel_BonosVendidos"),Pel_BonosVendidosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePel_BonosVendidos) Is Nothing) Then
                Me.tablePel_BonosVendidos.InitVars
            End If
        End If
        Me.tablePel_BonosVendidos_Lineas = CType(MyBase.Tables("Pel_BonosVendidos_Lineas"),Pel_BonosVendidos_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePel_BonosVendidos_Lineas) Is Nothing) Then
                Me.tablePel_BonosVendidos_Lineas.InitVars
            End If
        End If
        Me.relationPel_BonosVendidos_Pel_BonosVendidos_Lineas = Me.Relations("Pel_BonosVendidos_Pel_BonosVendidos_Lineas")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsBonosVendidos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsBonosVendidos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePel_BonosVendidos = New Pel_BonosVendidosDataTable()
        MyBase.Tables.Add(Me.tablePel_BonosVendidos)
        Me.tablePel_BonosVendidos_Lineas = New Pel_BonosVendidos_LineasDataTable()
        MyBase.Tables.Add(Me.tablePel_BonosVendidos_Lineas)
        Me.relationPel_BonosVendidos_Pel_BonosVendidos_Lineas = New Global.System.Data.DataRelation("Pel_BonosVendidos_Pel_BonosVendidos_Lineas", New Global.System.Data.DataColumn() {Me.tablePel_BonosVendidos.NumeroColumn}, New Global.System.Data.DataColumn() {Me.tablePel_BonosVendidos_Lineas.NumeroColumn}, false)
        Me.Relations.Add(Me.relationPel_BonosVendidos_Pel_BonosVendidos_Lineas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Pel_BonosVendidosRowChangeEventHandler(ByVal sender As Object, ByVal e As Pel_BonosVendidosRowChangeEvent)

    Public Delegate Sub Pel_BonosVendidos_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Pel_BonosVendidos_LineasRowChangeEvent)

    Partial Public Class Pel_BonosVendidosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Pel_BonosVendidosRow)

        Private columnNumero As Global.System.Data.DataColumn

        Private columnCliente As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnBono As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Pel_BonosVendidos"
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

        Public ReadOnly Property ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property BonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBono
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Pel_BonosVendidosRow
            Get
                Return CType(Me.Rows(index),Pel_BonosVendidosRow)
            End Get
        End Property

        Public Event Pel_BonosVendidosRowChanging As Pel_BonosVendidosRowChangeEventHandler

        Public Event Pel_BonosVendidosRowChanged As Pel_BonosVendidosRowChangeEventHandler

        Public Event Pel_BonosVendidosRowDeleting As Pel_BonosVendidosRowChangeEventHandler

        Public Event Pel_BonosVendidosRowDeleted As Pel_BonosVendidosRowChangeEventHandler

        Public Overloads Sub AddPel_BonosVendidosRow(ByVal row As Pel_BonosVendidosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPel_BonosVendidosRow(ByVal Numero As Decimal, ByVal Cliente As Decimal, ByVal Nombre As String, ByVal Bono As Decimal, ByVal Descripcion As String, ByVal Fecha As Date) As Pel_BonosVendidosRow
            Dim rowPel_BonosVendidosRow As Pel_BonosVendidosRow = CType(Me.NewRow,Pel_BonosVendidosRow)
            Dim columnValuesArray() As Object = New Object() {Numero, Cliente, Nombre, Bono, Descripcion, Fecha}
            rowPel_BonosVendidosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPel_BonosVendidosRow)
            Return rowPel_BonosVendidosRow
        End Function

        Public Function FindByNumero(ByVal Numero As Decimal) As Pel_BonosVendidosRow
            Return CType(Me.Rows.Find(New Object() {Numero}),Pel_BonosVendidosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Pel_BonosVendidosDataTable = CType(MyBase.Clone,Pel_BonosVendidosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Pel_BonosVendidosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnBono = MyBase.Columns("Bono")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnFecha = MyBase.Columns("Fecha")
        End Sub

        Private Sub InitClass()
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnCliente = New Global.System.Data.DataColumn("Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnBono = New Global.System.Data.DataColumn("Bono", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBono)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumero}, true))
            Me.columnNumero.AllowDBNull = false
            Me.columnNumero.Unique = true
        End Sub

        Public Function NewPel_BonosVendidosRow() As Pel_BonosVendidosRow
            Return CType(Me.NewRow,Pel_BonosVendidosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Pel_BonosVendidosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Pel_BonosVendidosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Pel_BonosVendidosRowChanged(Me, New Pel_BonosVendidosRowChangeEvent(CType(e.Row,Pel_BonosVendidosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Pel_BonosVendidosRowChanging(Me, New Pel_BonosVendidosRowChangeEvent(CType(e.Row,Pel_BonosVendidosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Pel_BonosVendidosRowDeleted(Me, New Pel_BonosVendidosRowChangeEvent(CType(e.Row,Pel_BonosVendidosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Pel_BonosVendidosRowDeleting(Me, New Pel_BonosVendidosRowChangeEvent(CType(e.Row,Pel_BonosVendidosRow), e.Action))
        End Sub

        Public Sub RemovePel_BonosVendidosRow(ByVal row As Pel_BonosVendidosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Pel_BonosVendidos_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Pel_BonosVendidos_LineasRow)

        Private columnNumero As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUsado As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Pel_BonosVendidos_Lineas"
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

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property UsadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsado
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Pel_BonosVendidos_LineasRow
            Get
                Return CType(Me.Rows(index),Pel_BonosVendidos_LineasRow)
            End Get
        End Property

        Public Event Pel_BonosVendidos_LineasRowChanging As Pel_BonosVendidos_LineasRowChangeEventHandler

        Public Event Pel_BonosVendidos_LineasRowChanged As Pel_BonosVendidos_LineasRowChangeEventHandler

        Public Event Pel_BonosVendidos_LineasRowDeleting As Pel_BonosVendidos_LineasRowChangeEventHandler

        Public Event Pel_BonosVendidos_LineasRowDeleted As Pel_BonosVendidos_LineasRowChangeEventHandler

        Public Overloads Sub AddPel_BonosVendidos_LineasRow(ByVal row As Pel_BonosVendidos_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPel_BonosVendidos_LineasRow(ByVal Numero As Decimal, ByVal Linea As Decimal, ByVal Articulo As Decimal, ByVal Descripcion As String, ByVal Usado As Boolean, ByVal Fecha As Date) As Pel_BonosVendidos_LineasRow
            Dim rowPel_BonosVendidos_LineasRow As Pel_BonosVendidos_LineasRow = CType(Me.NewRow,Pel_BonosVendidos_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Numero, Linea, Articulo, Descripcion, Usado, Fecha}
            rowPel_BonosVendidos_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPel_BonosVendidos_LineasRow)
            Return rowPel_BonosVendidos_LineasRow
        End Function

        Public Function FindByNumeroLinea(ByVal Numero As Decimal, ByVal Linea As Decimal) As Pel_BonosVendidos_LineasRow
            Return CType(Me.Rows.Find(New Object() {Numero, Linea}),Pel_BonosVendidos_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Pel_BonosVendidos_LineasDataTable = CType(MyBase.Clone,Pel_BonosVendidos_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Pel_BonosVendidos_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUsado = MyBase.Columns("Usado")
            Me.columnFecha = MyBase.Columns("Fecha")
        End Sub

        Private Sub InitClass()
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUsado = New Global.System.Data.DataColumn("Usado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsado)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumero, Me.columnLinea}, true))
            Me.columnNumero.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewPel_BonosVendidos_LineasRow() As Pel_BonosVendidos_LineasRow
            Return CType(Me.NewRow,Pel_BonosVendidos_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Pel_BonosVendidos_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Pel_BonosVendidos_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Pel_BonosVendidos_LineasRowChanged(Me, New Pel_BonosVendidos_LineasRowChangeEvent(CType(e.Row,Pel_BonosVendidos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Pel_BonosVendidos_LineasRowChanging(Me, New Pel_BonosVendidos_LineasRowChangeEvent(CType(e.Row,Pel_BonosVendidos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Pel_BonosVendidos_LineasRowDeleted(Me, New Pel_BonosVendidos_LineasRowChangeEvent(CType(e.Row,Pel_BonosVendidos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Pel_BonosVendidos_LineasRowDeleting(Me, New Pel_BonosVendidos_LineasRowChangeEvent(CType(e.Row,Pel_BonosVendidos_LineasRow), e.Action))
        End Sub

        Public Sub RemovePel_BonosVendidos_LineasRow(ByVal row As Pel_BonosVendidos_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Pel_BonosVendidosRow
        Inherits Global.System.Data.DataRow

        Private tablePel_BonosVendidos As Pel_BonosVendidosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePel_BonosVendidos = CType(Me.Table,Pel_BonosVendidosDataTable)
        End Sub

        Public Property Numero() As Decimal
            Get
                Return CType(Me(Me.tablePel_BonosVendidos.NumeroColumn),Decimal)
            End Get
            Set
                Me(Me.tablePel_BonosVendidos.NumeroColumn) = value
            End Set
        End Property

        Public Property Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePel_BonosVendidos.ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliente' in table 'Pel_BonosVendidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePel_BonosVendidos.ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tablePel_BonosVendidos.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Pel_BonosVendidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePel_BonosVendidos.NombreColumn) = value
            End Set
        End Property

        Public Property Bono() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePel_BonosVendidos.BonoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bono' in table 'Pel_BonosVendidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePel_BonosVendidos.BonoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePel_BonosVendidos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Pel_BonosVendidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePel_BonosVendidos.DescripcionColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePel_BonosVendidos.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Pel_BonosVendidos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePel_BonosVendidos.FechaColumn) = value
            End Set
        End Property

        Public Function IsClienteNull() As Boolean
            Return Me.IsNull(Me.tablePel_BonosVendidos.ClienteColumn)
        End Function

        Public Sub SetClienteNull()
            Me(Me.tablePel_BonosVendidos.ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tablePel_BonosVendidos.NombreColumn)
        End Function

        Public Sub SetNombreNull()
            Me(Me.tablePel_BonosVendidos.NombreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBonoNull() As Boolean
            Return Me.IsNull(Me.tablePel_BonosVendidos.BonoColumn)
        End Function

        Public Sub SetBonoNull()
            Me(Me.tablePel_BonosVendidos.BonoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePel_BonosVendidos.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tablePel_BonosVendidos.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tablePel_BonosVendidos.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tablePel_BonosVendidos.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function GetPel_BonosVendidos_LineasRows() As Pel_BonosVendidos_LineasRow()
            If (Me.Table.ChildRelations("Pel_BonosVendidos_Pel_BonosVendidos_Lineas") Is Nothing) Then
                Return New Pel_BonosVendidos_LineasRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Pel_BonosVendidos_Pel_BonosVendidos_Lineas")),Pel_BonosVendidos_LineasRow())
            End If
        End Function
    End Class

    Partial Public Class Pel_BonosVendidos_LineasRow
        Inherits Global.System.Data.DataRow

        Private tablePel_BonosVendidos_Lineas As Pel_BonosVendidos_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePel_BonosVendidos_Lineas = CType(Me.Table,Pel_BonosVendidos_LineasDataTable)
        End Sub

        Public Property Numero() As Decimal
            Get
                Return CType(Me(Me.tablePel_BonosVendidos_Lineas.NumeroColumn),Decimal)
            End Get
            Set
                Me(Me.tablePel_BonosVendidos_Lineas.NumeroColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tablePel_BonosVendidos_Lineas.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tablePel_BonosVendidos_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePel_BonosVendidos_Lineas.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Pel_BonosVendidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePel_BonosVendidos_Lineas.ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePel_BonosVendidos_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Pel_BonosVendidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePel_BonosVendidos_Lineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Usado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePel_BonosVendidos_Lineas.UsadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Usado' in table 'Pel_BonosVendidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePel_BonosVendidos_Lineas.UsadoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePel_BonosVendidos_Lineas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Pel_BonosVendidos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePel_BonosVendidos_Lineas.FechaColumn) = value
            End Set
        End Property

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tablePel_BonosVendidos_Lineas.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tablePel_BonosVendidos_Lineas.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePel_BonosVendidos_Lineas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tablePel_BonosVendidos_Lineas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUsadoNull() As Boolean
            Return Me.IsNull(Me.tablePel_BonosVendidos_Lineas.UsadoColumn)
        End Function

        Public Sub SetUsadoNull()
            Me(Me.tablePel_BonosVendidos_Lineas.UsadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tablePel_BonosVendidos_Lineas.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tablePel_BonosVendidos_Lineas.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Pel_BonosVendidosRow() As Pel_BonosVendidosRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Pel_BonosVendidos_Pel_BonosVendidos_Lineas")),Pel_BonosVendidosRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Pel_BonosVendidos_Pel_BonosVendidos_Lineas"))
            End Set
        End Property
    End Class

    Public Class Pel_BonosVendidosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Pel_BonosVendidosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Pel_BonosVendidosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Pel_BonosVendidosRow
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

    Public Class Pel_BonosVendidos_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Pel_BonosVendidos_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Pel_BonosVendidos_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Pel_BonosVendidos_LineasRow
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
