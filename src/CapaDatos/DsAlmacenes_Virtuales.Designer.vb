Option Strict Off
Option Explicit On

' Typed DataSet DsAlmacenes_Virtuales, written in the designer's own shape;
' its tables and columns are those FormsBasicos's VirtualWarehouseForm and CapaDatosProcesos's ArticuloMantenimiento bind and read.

Partial Public Class DsAlmacenes_Virtuales
    Inherits Global.System.Data.DataSet

    Private tableAlmacenes_Virtuales As Almacenes_VirtualesDataTable

    Private tableAlmacenes_Virtuales_Articulos As Almacenes_Virtuales_ArticulosDataTable

    Private tableAlmacenes_Virtuales_Terminales As Almacenes_Virtuales_TerminalesDataTable

    Private relationFK_Almacenes_Virtuales_Articulos_Almacenes_Virtuales As Global.System.Data.DataRelation

    Private relationFK_Almacenes_Virtuales_Terminales_Almacenes_Virtuales As Global.System.Data.DataRelation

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
    Public ReadOnly Property Almacenes_Virtuales() As Almacenes_VirtualesDataTable
        Get
            Return Me.tableAlmacenes_Virtuales
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Almacenes_Virtuales_Articulos() As Almacenes_Virtuales_ArticulosDataTable
        Get
            Return Me.tableAlmacenes_Virtuales_Articulos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Almacenes_Virtuales_Terminales() As Almacenes_Virtuales_TerminalesDataTable
        Get
            Return Me.tableAlmacenes_Virtuales_Terminales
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
        Dim cln As DsAlmacenes_Virtuales = CType(MyBase.Clone,DsAlmacenes_Virtuales)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAlmacenes_Virtuales = CType(MyBase.Tables("Almacenes_Virtuales"),Almacenes_VirtualesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlmacenes_Virtuales) Is Nothing) Then
                Me.tableAlmacenes_Virtuales.InitVars
            End If
        End If
        Me.tableAlmacenes_Virtuales_Articulos = CType(MyBase.Tables("Almacenes_Virtuales_Articulos"),Almacenes_Virtuales_ArticulosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlmacenes_Virtuales_Articulos) Is Nothing) Then
                Me.tableAlmacenes_Virtuales_Articulos.InitVars
            End If
        End If
        Me.tableAlmacenes_Virtuales_Terminales = CType(MyBase.Tables("Almacenes_Virtuales_Terminales"),Almacenes_Virtuales_TerminalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlmacenes_Virtuales_Terminales) Is Nothing) Then
                Me.tableAlmacenes_Virtuales_Terminales.InitVars
            End If
        End If
        Me.relationFK_Almacenes_Virtuales_Articulos_Almacenes_Virtuales = Me.Relations("FK_Almacenes_Virtuales_Articulos_Almacenes_Virtuales")
        Me.relationFK_Almacenes_Virtuales_Terminales_Almacenes_Virtuales = Me.Relations("FK_Almacenes_Virtuales_Terminales_Almacenes_Virtuales")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsAlmacenes_Virtuales"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsAlmacenes_Virtuales.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAlmacenes_Virtuales = New Almacenes_VirtualesDataTable()
        MyBase.Tables.Add(Me.tableAlmacenes_Virtuales)
        Me.tableAlmacenes_Virtuales_Articulos = New Almacenes_Virtuales_ArticulosDataTable()
        MyBase.Tables.Add(Me.tableAlmacenes_Virtuales_Articulos)
        Me.tableAlmacenes_Virtuales_Terminales = New Almacenes_Virtuales_TerminalesDataTable()
        MyBase.Tables.Add(Me.tableAlmacenes_Virtuales_Terminales)
        Me.relationFK_Almacenes_Virtuales_Articulos_Almacenes_Virtuales = New Global.System.Data.DataRelation("FK_Almacenes_Virtuales_Articulos_Almacenes_Virtuales", New Global.System.Data.DataColumn() {Me.tableAlmacenes_Virtuales.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableAlmacenes_Virtuales_Articulos.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Almacenes_Virtuales_Articulos_Almacenes_Virtuales)
        Me.relationFK_Almacenes_Virtuales_Terminales_Almacenes_Virtuales = New Global.System.Data.DataRelation("FK_Almacenes_Virtuales_Terminales_Almacenes_Virtuales", New Global.System.Data.DataColumn() {Me.tableAlmacenes_Virtuales.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableAlmacenes_Virtuales_Terminales.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Almacenes_Virtuales_Terminales_Almacenes_Virtuales)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Almacenes_VirtualesRowChangeEventHandler(ByVal sender As Object, ByVal e As Almacenes_VirtualesRowChangeEvent)

    Public Delegate Sub Almacenes_Virtuales_ArticulosRowChangeEventHandler(ByVal sender As Object, ByVal e As Almacenes_Virtuales_ArticulosRowChangeEvent)

    Public Delegate Sub Almacenes_Virtuales_TerminalesRowChangeEventHandler(ByVal sender As Object, ByVal e As Almacenes_Virtuales_TerminalesRowChangeEvent)

    Partial Public Class Almacenes_VirtualesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Almacenes_VirtualesRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Almacenes_Virtuales"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Almacenes_VirtualesRow
            Get
                Return CType(Me.Rows(index),Almacenes_VirtualesRow)
            End Get
        End Property

        Public Event Almacenes_VirtualesRowChanging As Almacenes_VirtualesRowChangeEventHandler

        Public Event Almacenes_VirtualesRowChanged As Almacenes_VirtualesRowChangeEventHandler

        Public Event Almacenes_VirtualesRowDeleting As Almacenes_VirtualesRowChangeEventHandler

        Public Event Almacenes_VirtualesRowDeleted As Almacenes_VirtualesRowChangeEventHandler

        Public Overloads Sub AddAlmacenes_VirtualesRow(ByVal row As Almacenes_VirtualesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddAlmacenes_VirtualesRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As Almacenes_VirtualesRow
            Dim rowAlmacenes_VirtualesRow As Almacenes_VirtualesRow = CType(Me.NewRow,Almacenes_VirtualesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowAlmacenes_VirtualesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAlmacenes_VirtualesRow)
            Return rowAlmacenes_VirtualesRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Almacenes_VirtualesRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Almacenes_VirtualesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Almacenes_VirtualesDataTable = CType(MyBase.Clone,Almacenes_VirtualesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Almacenes_VirtualesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
        End Sub

        Public Function NewAlmacenes_VirtualesRow() As Almacenes_VirtualesRow
            Return CType(Me.NewRow,Almacenes_VirtualesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Almacenes_VirtualesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Almacenes_VirtualesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Almacenes_VirtualesRowChanged(Me, New Almacenes_VirtualesRowChangeEvent(CType(e.Row,Almacenes_VirtualesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Almacenes_VirtualesRowChanging(Me, New Almacenes_VirtualesRowChangeEvent(CType(e.Row,Almacenes_VirtualesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Almacenes_VirtualesRowDeleted(Me, New Almacenes_VirtualesRowChangeEvent(CType(e.Row,Almacenes_VirtualesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Almacenes_VirtualesRowDeleting(Me, New Almacenes_VirtualesRowChangeEvent(CType(e.Row,Almacenes_VirtualesRow), e.Action))
        End Sub

        Public Sub RemoveAlmacenes_VirtualesRow(ByVal row As Almacenes_VirtualesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Almacenes_Virtuales_ArticulosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Almacenes_Virtuales_ArticulosRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnValor_Inicial As Global.System.Data.DataColumn

        Private columnValor_Aviso As Global.System.Data.DataColumn

        Private columnAvisarEnVentas As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Almacenes_Virtuales_Articulos"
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

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property Valor_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor_Inicial
            End Get
        End Property

        Public ReadOnly Property Valor_AvisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor_Aviso
            End Get
        End Property

        Public ReadOnly Property AvisarEnVentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisarEnVentas
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Almacenes_Virtuales_ArticulosRow
            Get
                Return CType(Me.Rows(index),Almacenes_Virtuales_ArticulosRow)
            End Get
        End Property

        Public Event Almacenes_Virtuales_ArticulosRowChanging As Almacenes_Virtuales_ArticulosRowChangeEventHandler

        Public Event Almacenes_Virtuales_ArticulosRowChanged As Almacenes_Virtuales_ArticulosRowChangeEventHandler

        Public Event Almacenes_Virtuales_ArticulosRowDeleting As Almacenes_Virtuales_ArticulosRowChangeEventHandler

        Public Event Almacenes_Virtuales_ArticulosRowDeleted As Almacenes_Virtuales_ArticulosRowChangeEventHandler

        Public Overloads Sub AddAlmacenes_Virtuales_ArticulosRow(ByVal row As Almacenes_Virtuales_ArticulosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddAlmacenes_Virtuales_ArticulosRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Articulo As Decimal, ByVal Valor_Inicial As Decimal, ByVal Valor_Aviso As Decimal, ByVal AvisarEnVentas As Boolean) As Almacenes_Virtuales_ArticulosRow
            Dim rowAlmacenes_Virtuales_ArticulosRow As Almacenes_Virtuales_ArticulosRow = CType(Me.NewRow,Almacenes_Virtuales_ArticulosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Articulo, Valor_Inicial, Valor_Aviso, AvisarEnVentas}
            rowAlmacenes_Virtuales_ArticulosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAlmacenes_Virtuales_ArticulosRow)
            Return rowAlmacenes_Virtuales_ArticulosRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Almacenes_Virtuales_ArticulosRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Almacenes_Virtuales_ArticulosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Almacenes_Virtuales_ArticulosDataTable = CType(MyBase.Clone,Almacenes_Virtuales_ArticulosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Almacenes_Virtuales_ArticulosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnValor_Inicial = MyBase.Columns("Valor_Inicial")
            Me.columnValor_Aviso = MyBase.Columns("Valor_Aviso")
            Me.columnAvisarEnVentas = MyBase.Columns("AvisarEnVentas")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnValor_Inicial = New Global.System.Data.DataColumn("Valor_Inicial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor_Inicial)
            Me.columnValor_Aviso = New Global.System.Data.DataColumn("Valor_Aviso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor_Aviso)
            Me.columnAvisarEnVentas = New Global.System.Data.DataColumn("AvisarEnVentas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvisarEnVentas)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewAlmacenes_Virtuales_ArticulosRow() As Almacenes_Virtuales_ArticulosRow
            Return CType(Me.NewRow,Almacenes_Virtuales_ArticulosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Almacenes_Virtuales_ArticulosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Almacenes_Virtuales_ArticulosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Almacenes_Virtuales_ArticulosRowChanged(Me, New Almacenes_Virtuales_ArticulosRowChangeEvent(CType(e.Row,Almacenes_Virtuales_ArticulosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Almacenes_Virtuales_ArticulosRowChanging(Me, New Almacenes_Virtuales_ArticulosRowChangeEvent(CType(e.Row,Almacenes_Virtuales_ArticulosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Almacenes_Virtuales_ArticulosRowDeleted(Me, New Almacenes_Virtuales_ArticulosRowChangeEvent(CType(e.Row,Almacenes_Virtuales_ArticulosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Almacenes_Virtuales_ArticulosRowDeleting(Me, New Almacenes_Virtuales_ArticulosRowChangeEvent(CType(e.Row,Almacenes_Virtuales_ArticulosRow), e.Action))
        End Sub

        Public Sub RemoveAlmacenes_Virtuales_ArticulosRow(ByVal row As Almacenes_Virtuales_ArticulosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Almacenes_Virtuales_TerminalesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Almacenes_Virtuales_TerminalesRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Almacenes_Virtuales_Terminales"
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

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Almacenes_Virtuales_TerminalesRow
            Get
                Return CType(Me.Rows(index),Almacenes_Virtuales_TerminalesRow)
            End Get
        End Property

        Public Event Almacenes_Virtuales_TerminalesRowChanging As Almacenes_Virtuales_TerminalesRowChangeEventHandler

        Public Event Almacenes_Virtuales_TerminalesRowChanged As Almacenes_Virtuales_TerminalesRowChangeEventHandler

        Public Event Almacenes_Virtuales_TerminalesRowDeleting As Almacenes_Virtuales_TerminalesRowChangeEventHandler

        Public Event Almacenes_Virtuales_TerminalesRowDeleted As Almacenes_Virtuales_TerminalesRowChangeEventHandler

        Public Overloads Sub AddAlmacenes_Virtuales_TerminalesRow(ByVal row As Almacenes_Virtuales_TerminalesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddAlmacenes_Virtuales_TerminalesRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Terminal As Decimal) As Almacenes_Virtuales_TerminalesRow
            Dim rowAlmacenes_Virtuales_TerminalesRow As Almacenes_Virtuales_TerminalesRow = CType(Me.NewRow,Almacenes_Virtuales_TerminalesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Terminal}
            rowAlmacenes_Virtuales_TerminalesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAlmacenes_Virtuales_TerminalesRow)
            Return rowAlmacenes_Virtuales_TerminalesRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Almacenes_Virtuales_TerminalesRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Almacenes_Virtuales_TerminalesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Almacenes_Virtuales_TerminalesDataTable = CType(MyBase.Clone,Almacenes_Virtuales_TerminalesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Almacenes_Virtuales_TerminalesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTerminal = MyBase.Columns("Terminal")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewAlmacenes_Virtuales_TerminalesRow() As Almacenes_Virtuales_TerminalesRow
            Return CType(Me.NewRow,Almacenes_Virtuales_TerminalesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Almacenes_Virtuales_TerminalesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Almacenes_Virtuales_TerminalesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Almacenes_Virtuales_TerminalesRowChanged(Me, New Almacenes_Virtuales_TerminalesRowChangeEvent(CType(e.Row,Almacenes_Virtuales_TerminalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Almacenes_Virtuales_TerminalesRowChanging(Me, New Almacenes_Virtuales_TerminalesRowChangeEvent(CType(e.Row,Almacenes_Virtuales_TerminalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Almacenes_Virtuales_TerminalesRowDeleted(Me, New Almacenes_Virtuales_TerminalesRowChangeEvent(CType(e.Row,Almacenes_Virtuales_TerminalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Almacenes_Virtuales_TerminalesRowDeleting(Me, New Almacenes_Virtuales_TerminalesRowChangeEvent(CType(e.Row,Almacenes_Virtuales_TerminalesRow), e.Action))
        End Sub

        Public Sub RemoveAlmacenes_Virtuales_TerminalesRow(ByVal row As Almacenes_Virtuales_TerminalesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Almacenes_VirtualesRow
        Inherits Global.System.Data.DataRow

        Private tableAlmacenes_Virtuales As Almacenes_VirtualesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAlmacenes_Virtuales = CType(Me.Table,Almacenes_VirtualesDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableAlmacenes_Virtuales.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlmacenes_Virtuales.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlmacenes_Virtuales.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Almacenes_Virtuales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlmacenes_Virtuales.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableAlmacenes_Virtuales.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableAlmacenes_Virtuales.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function GetAlmacenes_Virtuales_ArticulosRows() As Almacenes_Virtuales_ArticulosRow()
            If (Me.Table.ChildRelations("FK_Almacenes_Virtuales_Articulos_Almacenes_Virtuales") Is Nothing) Then
                Return New Almacenes_Virtuales_ArticulosRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Almacenes_Virtuales_Articulos_Almacenes_Virtuales")),Almacenes_Virtuales_ArticulosRow())
            End If
        End Function

        Public Function GetAlmacenes_Virtuales_TerminalesRows() As Almacenes_Virtuales_TerminalesRow()
            If (Me.Table.ChildRelations("FK_Almacenes_Virtuales_Terminales_Almacenes_Virtuales") Is Nothing) Then
                Return New Almacenes_Virtuales_TerminalesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Almacenes_Virtuales_Terminales_Almacenes_Virtuales")),Almacenes_Virtuales_TerminalesRow())
            End If
        End Function
    End Class

    Partial Public Class Almacenes_Virtuales_ArticulosRow
        Inherits Global.System.Data.DataRow

        Private tableAlmacenes_Virtuales_Articulos As Almacenes_Virtuales_ArticulosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAlmacenes_Virtuales_Articulos = CType(Me.Table,Almacenes_Virtuales_ArticulosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableAlmacenes_Virtuales_Articulos.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlmacenes_Virtuales_Articulos.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableAlmacenes_Virtuales_Articulos.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlmacenes_Virtuales_Articulos.LineaColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlmacenes_Virtuales_Articulos.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Almacenes_Virtuales_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlmacenes_Virtuales_Articulos.ArticuloColumn) = value
            End Set
        End Property

        Public Property Valor_Inicial() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlmacenes_Virtuales_Articulos.Valor_InicialColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor_Inicial' in table 'Almacenes_Virtuales_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlmacenes_Virtuales_Articulos.Valor_InicialColumn) = value
            End Set
        End Property

        Public Property Valor_Aviso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlmacenes_Virtuales_Articulos.Valor_AvisoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor_Aviso' in table 'Almacenes_Virtuales_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlmacenes_Virtuales_Articulos.Valor_AvisoColumn) = value
            End Set
        End Property

        Public Property AvisarEnVentas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAlmacenes_Virtuales_Articulos.AvisarEnVentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvisarEnVentas' in table 'Almacenes_Virtuales_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlmacenes_Virtuales_Articulos.AvisarEnVentasColumn) = value
            End Set
        End Property

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableAlmacenes_Virtuales_Articulos.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableAlmacenes_Virtuales_Articulos.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsValor_InicialNull() As Boolean
            Return Me.IsNull(Me.tableAlmacenes_Virtuales_Articulos.Valor_InicialColumn)
        End Function

        Public Sub SetValor_InicialNull()
            Me(Me.tableAlmacenes_Virtuales_Articulos.Valor_InicialColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsValor_AvisoNull() As Boolean
            Return Me.IsNull(Me.tableAlmacenes_Virtuales_Articulos.Valor_AvisoColumn)
        End Function

        Public Sub SetValor_AvisoNull()
            Me(Me.tableAlmacenes_Virtuales_Articulos.Valor_AvisoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAvisarEnVentasNull() As Boolean
            Return Me.IsNull(Me.tableAlmacenes_Virtuales_Articulos.AvisarEnVentasColumn)
        End Function

        Public Sub SetAvisarEnVentasNull()
            Me(Me.tableAlmacenes_Virtuales_Articulos.AvisarEnVentasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Almacenes_VirtualesRow() As Almacenes_VirtualesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Almacenes_Virtuales_Articulos_Almacenes_Virtuales")),Almacenes_VirtualesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Almacenes_Virtuales_Articulos_Almacenes_Virtuales"))
            End Set
        End Property
    End Class

    Partial Public Class Almacenes_Virtuales_TerminalesRow
        Inherits Global.System.Data.DataRow

        Private tableAlmacenes_Virtuales_Terminales As Almacenes_Virtuales_TerminalesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAlmacenes_Virtuales_Terminales = CType(Me.Table,Almacenes_Virtuales_TerminalesDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableAlmacenes_Virtuales_Terminales.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlmacenes_Virtuales_Terminales.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableAlmacenes_Virtuales_Terminales.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableAlmacenes_Virtuales_Terminales.LineaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlmacenes_Virtuales_Terminales.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Almacenes_Virtuales_Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlmacenes_Virtuales_Terminales.TerminalColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableAlmacenes_Virtuales_Terminales.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableAlmacenes_Virtuales_Terminales.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Almacenes_VirtualesRow() As Almacenes_VirtualesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Almacenes_Virtuales_Terminales_Almacenes_Virtuales")),Almacenes_VirtualesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Almacenes_Virtuales_Terminales_Almacenes_Virtuales"))
            End Set
        End Property
    End Class

    Public Class Almacenes_VirtualesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Almacenes_VirtualesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Almacenes_VirtualesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Almacenes_VirtualesRow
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

    Public Class Almacenes_Virtuales_ArticulosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Almacenes_Virtuales_ArticulosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Almacenes_Virtuales_ArticulosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Almacenes_Virtuales_ArticulosRow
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

    Public Class Almacenes_Virtuales_TerminalesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Almacenes_Virtuales_TerminalesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Almacenes_Virtuales_TerminalesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Almacenes_Virtuales_TerminalesRow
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
