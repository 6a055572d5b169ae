Option Strict Off
Option Explicit On

' Typed DataSet DsControl_AlmacenVirtual: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsControl_AlmacenVirtual
    Inherits Global.System.Data.DataSet

    Private tableControl_AlmacenVirtual_Lineas As Control_AlmacenVirtual_LineasDataTable
    Private tableControl_AlmacenVirtual As Control_AlmacenVirtualDataTable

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
    Public ReadOnly Property Control_AlmacenVirtual_Lineas() As Control_AlmacenVirtual_LineasDataTable
        Get
            Return Me.tableControl_AlmacenVirtual_Lineas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Control_AlmacenVirtual() As Control_AlmacenVirtualDataTable
        Get
            Return Me.tableControl_AlmacenVirtual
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
        Dim cln As DsControl_AlmacenVirtual = CType(MyBase.Clone,DsControl_AlmacenVirtual)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableControl_AlmacenVirtual_Lineas = CType(MyBase.Tables("Control_AlmacenVirtual_Lineas"),Control_AlmacenVirtual_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableControl_AlmacenVirtual_Lineas) Is Nothing) Then
                Me.tableControl_AlmacenVirtual_Lineas.InitVars
            End If
        End If
        Me.tableControl_AlmacenVirtual = CType(MyBase.Tables("Control_AlmacenVirtual"),Control_AlmacenVirtualDataTable)
        If (initTable = true) Then
            If (Not (Me.tableControl_AlmacenVirtual) Is Nothing) Then
                Me.tableControl_AlmacenVirtual.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsControl_AlmacenVirtual"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsControl_AlmacenVirtual.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableControl_AlmacenVirtual_Lineas = New Control_AlmacenVirtual_LineasDataTable()
        MyBase.Tables.Add(Me.tableControl_AlmacenVirtual_Lineas)
        Me.tableControl_AlmacenVirtual = New Control_AlmacenVirtualDataTable()
        MyBase.Tables.Add(Me.tableControl_AlmacenVirtual)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Control_AlmacenVirtual_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Control_AlmacenVirtual_LineasRowChangeEvent)

    Partial Public Class Control_AlmacenVirtual_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Control_AlmacenVirtual_LineasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnValor_Inicial As Global.System.Data.DataColumn

        Private columnReposicion As Global.System.Data.DataColumn

        Private columnSalidas As Global.System.Data.DataColumn

        Private columnValor_Aviso As Global.System.Data.DataColumn

        Private columnValor_Actual As Global.System.Data.DataColumn

        Private columnAvisarEnVentas As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Control_AlmacenVirtual_Lineas"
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Valor_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor_Inicial
            End Get
        End Property

        Public ReadOnly Property ReposicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReposicion
            End Get
        End Property

        Public ReadOnly Property SalidasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalidas
            End Get
        End Property

        Public ReadOnly Property Valor_AvisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor_Aviso
            End Get
        End Property

        Public ReadOnly Property Valor_ActualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor_Actual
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Control_AlmacenVirtual_LineasRow
            Get
                Return CType(Me.Rows(index),Control_AlmacenVirtual_LineasRow)
            End Get
        End Property

        Public Event Control_AlmacenVirtual_LineasRowChanging As Control_AlmacenVirtual_LineasRowChangeEventHandler

        Public Event Control_AlmacenVirtual_LineasRowChanged As Control_AlmacenVirtual_LineasRowChangeEventHandler

        Public Event Control_AlmacenVirtual_LineasRowDeleting As Control_AlmacenVirtual_LineasRowChangeEventHandler

        Public Event Control_AlmacenVirtual_LineasRowDeleted As Control_AlmacenVirtual_LineasRowChangeEventHandler

        Public Overloads Sub AddControl_AlmacenVirtual_LineasRow(ByVal row As Control_AlmacenVirtual_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddControl_AlmacenVirtual_LineasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Articulo As Decimal, ByVal Descripcion As String, ByVal Valor_Inicial As Decimal, ByVal Reposicion As Decimal, ByVal Salidas As Decimal, ByVal Valor_Aviso As Decimal, ByVal Valor_Actual As Decimal, ByVal AvisarEnVentas As Decimal) As Control_AlmacenVirtual_LineasRow
            Dim rowControl_AlmacenVirtual_LineasRow As Control_AlmacenVirtual_LineasRow = CType(Me.NewRow,Control_AlmacenVirtual_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Articulo, Descripcion, Valor_Inicial, Reposicion, Salidas, Valor_Aviso, Valor_Actual, AvisarEnVentas}
            rowControl_AlmacenVirtual_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowControl_AlmacenVirtual_LineasRow)
            Return rowControl_AlmacenVirtual_LineasRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Control_AlmacenVirtual_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Control_AlmacenVirtual_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Control_AlmacenVirtual_LineasDataTable = CType(MyBase.Clone,Control_AlmacenVirtual_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Control_AlmacenVirtual_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnValor_Inicial = MyBase.Columns("Valor_Inicial")
            Me.columnReposicion = MyBase.Columns("Reposicion")
            Me.columnSalidas = MyBase.Columns("Salidas")
            Me.columnValor_Aviso = MyBase.Columns("Valor_Aviso")
            Me.columnValor_Actual = MyBase.Columns("Valor_Actual")
            Me.columnAvisarEnVentas = MyBase.Columns("AvisarEnVentas")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnValor_Inicial = New Global.System.Data.DataColumn("Valor_Inicial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor_Inicial)
            Me.columnReposicion = New Global.System.Data.DataColumn("Reposicion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReposicion)
            Me.columnSalidas = New Global.System.Data.DataColumn("Salidas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalidas)
            Me.columnValor_Aviso = New Global.System.Data.DataColumn("Valor_Aviso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor_Aviso)
            Me.columnValor_Actual = New Global.System.Data.DataColumn("Valor_Actual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor_Actual)
            Me.columnAvisarEnVentas = New Global.System.Data.DataColumn("AvisarEnVentas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvisarEnVentas)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewControl_AlmacenVirtual_LineasRow() As Control_AlmacenVirtual_LineasRow
            Return CType(Me.NewRow,Control_AlmacenVirtual_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Control_AlmacenVirtual_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Control_AlmacenVirtual_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Control_AlmacenVirtual_LineasRowChanged(Me, New Control_AlmacenVirtual_LineasRowChangeEvent(CType(e.Row,Control_AlmacenVirtual_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Control_AlmacenVirtual_LineasRowChanging(Me, New Control_AlmacenVirtual_LineasRowChangeEvent(CType(e.Row,Control_AlmacenVirtual_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Control_AlmacenVirtual_LineasRowDeleted(Me, New Control_AlmacenVirtual_LineasRowChangeEvent(CType(e.Row,Control_AlmacenVirtual_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Control_AlmacenVirtual_LineasRowDeleting(Me, New Control_AlmacenVirtual_LineasRowChangeEvent(CType(e.Row,Control_AlmacenVirtual_LineasRow), e.Action))
        End Sub

        Public Sub RemoveControl_AlmacenVirtual_LineasRow(ByVal row As Control_AlmacenVirtual_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Control_AlmacenVirtual_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableControl_AlmacenVirtual_Lineas As Control_AlmacenVirtual_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableControl_AlmacenVirtual_Lineas = CType(Me.Table,Control_AlmacenVirtual_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableControl_AlmacenVirtual_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Control_AlmacenVirtual_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_AlmacenVirtual_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableControl_AlmacenVirtual_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Control_AlmacenVirtual_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_AlmacenVirtual_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableControl_AlmacenVirtual_Lineas.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Control_AlmacenVirtual_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_AlmacenVirtual_Lineas.ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableControl_AlmacenVirtual_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Control_AlmacenVirtual_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_AlmacenVirtual_Lineas.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableControl_AlmacenVirtual_Lineas.DescripcionColumn)
        End Function
    End Class

    Public Class Control_AlmacenVirtual_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Control_AlmacenVirtual_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Control_AlmacenVirtual_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Control_AlmacenVirtual_LineasRow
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
    Public Delegate Sub Control_AlmacenVirtualRowChangeEventHandler(ByVal sender As Object, ByVal e As Control_AlmacenVirtualRowChangeEvent)

    Partial Public Class Control_AlmacenVirtualDataTable
        Inherits Global.System.Data.TypedTableBase(Of Control_AlmacenVirtualRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Control_AlmacenVirtual"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Control_AlmacenVirtualRow
            Get
                Return CType(Me.Rows(index),Control_AlmacenVirtualRow)
            End Get
        End Property

        Public Event Control_AlmacenVirtualRowChanging As Control_AlmacenVirtualRowChangeEventHandler

        Public Event Control_AlmacenVirtualRowChanged As Control_AlmacenVirtualRowChangeEventHandler

        Public Event Control_AlmacenVirtualRowDeleting As Control_AlmacenVirtualRowChangeEventHandler

        Public Event Control_AlmacenVirtualRowDeleted As Control_AlmacenVirtualRowChangeEventHandler

        Public Overloads Sub AddControl_AlmacenVirtualRow(ByVal row As Control_AlmacenVirtualRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddControl_AlmacenVirtualRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As Control_AlmacenVirtualRow
            Dim rowControl_AlmacenVirtualRow As Control_AlmacenVirtualRow = CType(Me.NewRow,Control_AlmacenVirtualRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowControl_AlmacenVirtualRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowControl_AlmacenVirtualRow)
            Return rowControl_AlmacenVirtualRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Control_AlmacenVirtualRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Control_AlmacenVirtualRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Control_AlmacenVirtualDataTable = CType(MyBase.Clone,Control_AlmacenVirtualDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Control_AlmacenVirtualDataTable()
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
        End Sub

        Public Function NewControl_AlmacenVirtualRow() As Control_AlmacenVirtualRow
            Return CType(Me.NewRow,Control_AlmacenVirtualRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Control_AlmacenVirtualRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Control_AlmacenVirtualRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Control_AlmacenVirtualRowChanged(Me, New Control_AlmacenVirtualRowChangeEvent(CType(e.Row,Control_AlmacenVirtualRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Control_AlmacenVirtualRowChanging(Me, New Control_AlmacenVirtualRowChangeEvent(CType(e.Row,Control_AlmacenVirtualRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Control_AlmacenVirtualRowDeleted(Me, New Control_AlmacenVirtualRowChangeEvent(CType(e.Row,Control_AlmacenVirtualRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Control_AlmacenVirtualRowDeleting(Me, New Control_AlmacenVirtualRowChangeEvent(CType(e.Row,Control_AlmacenVirtualRow), e.Action))
        End Sub

        Public Sub RemoveControl_AlmacenVirtualRow(ByVal row As Control_AlmacenVirtualRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Control_AlmacenVirtualRow
        Inherits Global.System.Data.DataRow
        Private tableControl_AlmacenVirtual As Control_AlmacenVirtualDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableControl_AlmacenVirtual = CType(Me.Table,Control_AlmacenVirtualDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableControl_AlmacenVirtual.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Control_AlmacenVirtual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_AlmacenVirtual.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableControl_AlmacenVirtual.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableControl_AlmacenVirtual.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableControl_AlmacenVirtual.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Control_AlmacenVirtual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_AlmacenVirtual.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableControl_AlmacenVirtual.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableControl_AlmacenVirtual.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Control_AlmacenVirtualRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Control_AlmacenVirtualRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Control_AlmacenVirtualRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Control_AlmacenVirtualRow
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
