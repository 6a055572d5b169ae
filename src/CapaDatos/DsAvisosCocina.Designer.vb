Option Strict Off
Option Explicit On

' Typed DataSet DsAvisosCocina, written in the designer's own shape;
' its tables and columns are those FormsBasicos's KitchenNoticesForm (Avisos_Cocina), App.Sales's KitchenNoticesForm and CapaDatosProcesos's order entry (the auxiliary printers view) bind and read.

Partial Public Class DsAvisosCocina
    Inherits Global.System.Data.DataSet

    Private tableAvisos_Cocina As Avisos_CocinaDataTable

    Private tableVistaImpresorasAuxiliares As VistaImpresorasAuxiliaresDataTable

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
    Public ReadOnly Property Avisos_Cocina() As Avisos_CocinaDataTable
        Get
            Return Me.tableAvisos_Cocina
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaImpresorasAuxiliares() As VistaImpresorasAuxiliaresDataTable
        Get
            Return Me.tableVistaImpresorasAuxiliares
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
        Dim cln As DsAvisosCocina = CType(MyBase.Clone,DsAvisosCocina)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAvisos_Cocina = CType(MyBase.Tables("Avisos_Cocina"),Avisos_CocinaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAvisos_Cocina) Is Nothing) Then
                Me.tableAvisos_Cocina.InitVars
            End If
        End If
        Me.tableVistaImpresorasAuxiliares = CType(MyBase.Tables("VistaImpresorasAuxiliares"),VistaImpresorasAuxiliaresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaImpresorasAuxiliares) Is Nothing) Then
                Me.tableVistaImpresorasAuxiliares.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsAvisosCocina"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsAvisosCocina.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAvisos_Cocina = New Avisos_CocinaDataTable()
        MyBase.Tables.Add(Me.tableAvisos_Cocina)
        Me.tableVistaImpresorasAuxiliares = New VistaImpresorasAuxiliaresDataTable()
        MyBase.Tables.Add(Me.tableVistaImpresorasAuxiliares)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Avisos_CocinaRowChangeEventHandler(ByVal sender As Object, ByVal e As Avisos_CocinaRowChangeEvent)

    Public Delegate Sub VistaImpresorasAuxiliaresRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaImpresorasAuxiliaresRowChangeEvent)

    Partial Public Class Avisos_CocinaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Avisos_CocinaRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Avisos_Cocina"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Avisos_CocinaRow
            Get
                Return CType(Me.Rows(index),Avisos_CocinaRow)
            End Get
        End Property

        Public Event Avisos_CocinaRowChanging As Avisos_CocinaRowChangeEventHandler

        Public Event Avisos_CocinaRowChanged As Avisos_CocinaRowChangeEventHandler

        Public Event Avisos_CocinaRowDeleting As Avisos_CocinaRowChangeEventHandler

        Public Event Avisos_CocinaRowDeleted As Avisos_CocinaRowChangeEventHandler

        Public Overloads Sub AddAvisos_CocinaRow(ByVal row As Avisos_CocinaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddAvisos_CocinaRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As Avisos_CocinaRow
            Dim rowAvisos_CocinaRow As Avisos_CocinaRow = CType(Me.NewRow,Avisos_CocinaRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowAvisos_CocinaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAvisos_CocinaRow)
            Return rowAvisos_CocinaRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Avisos_CocinaRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Avisos_CocinaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Avisos_CocinaDataTable = CType(MyBase.Clone,Avisos_CocinaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Avisos_CocinaDataTable()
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

        Public Function NewAvisos_CocinaRow() As Avisos_CocinaRow
            Return CType(Me.NewRow,Avisos_CocinaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Avisos_CocinaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Avisos_CocinaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Avisos_CocinaRowChanged(Me, New Avisos_CocinaRowChangeEvent(CType(e.Row,Avisos_CocinaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Avisos_CocinaRowChanging(Me, New Avisos_CocinaRowChangeEvent(CType(e.Row,Avisos_CocinaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Avisos_CocinaRowDeleted(Me, New Avisos_CocinaRowChangeEvent(CType(e.Row,Avisos_CocinaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Avisos_CocinaRowDeleting(Me, New Avisos_CocinaRowChangeEvent(CType(e.Row,Avisos_CocinaRow), e.Action))
        End Sub

        Public Sub RemoveAvisos_CocinaRow(ByVal row As Avisos_CocinaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaImpresorasAuxiliaresDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaImpresorasAuxiliaresRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnDisenyo As Global.System.Data.DataColumn

        Private columnRuta_Monitor As Global.System.Data.DataColumn

        Private columnIndice As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "VistaImpresorasAuxiliares"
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

        Public ReadOnly Property DisenyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisenyo
            End Get
        End Property

        Public ReadOnly Property Ruta_MonitorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Monitor
            End Get
        End Property

        Public ReadOnly Property IndiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndice
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaImpresorasAuxiliaresRow
            Get
                Return CType(Me.Rows(index),VistaImpresorasAuxiliaresRow)
            End Get
        End Property

        Public Event VistaImpresorasAuxiliaresRowChanging As VistaImpresorasAuxiliaresRowChangeEventHandler

        Public Event VistaImpresorasAuxiliaresRowChanged As VistaImpresorasAuxiliaresRowChangeEventHandler

        Public Event VistaImpresorasAuxiliaresRowDeleting As VistaImpresorasAuxiliaresRowChangeEventHandler

        Public Event VistaImpresorasAuxiliaresRowDeleted As VistaImpresorasAuxiliaresRowChangeEventHandler

        Public Overloads Sub AddVistaImpresorasAuxiliaresRow(ByVal row As VistaImpresorasAuxiliaresRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddVistaImpresorasAuxiliaresRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Disenyo As String, ByVal Ruta_Monitor As String, ByVal Indice As Decimal) As VistaImpresorasAuxiliaresRow
            Dim rowVistaImpresorasAuxiliaresRow As VistaImpresorasAuxiliaresRow = CType(Me.NewRow,VistaImpresorasAuxiliaresRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Disenyo, Ruta_Monitor, Indice}
            rowVistaImpresorasAuxiliaresRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVistaImpresorasAuxiliaresRow)
            Return rowVistaImpresorasAuxiliaresRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaImpresorasAuxiliaresDataTable = CType(MyBase.Clone,VistaImpresorasAuxiliaresDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaImpresorasAuxiliaresDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnDisenyo = MyBase.Columns("Disenyo")
            Me.columnRuta_Monitor = MyBase.Columns("Ruta_Monitor")
            Me.columnIndice = MyBase.Columns("Indice")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnDisenyo = New Global.System.Data.DataColumn("Disenyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisenyo)
            Me.columnRuta_Monitor = New Global.System.Data.DataColumn("Ruta_Monitor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Monitor)
            Me.columnIndice = New Global.System.Data.DataColumn("Indice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndice)
        End Sub

        Public Function NewVistaImpresorasAuxiliaresRow() As VistaImpresorasAuxiliaresRow
            Return CType(Me.NewRow,VistaImpresorasAuxiliaresRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaImpresorasAuxiliaresRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaImpresorasAuxiliaresRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaImpresorasAuxiliaresRowChanged(Me, New VistaImpresorasAuxiliaresRowChangeEvent(CType(e.Row,VistaImpresorasAuxiliaresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaImpresorasAuxiliaresRowChanging(Me, New VistaImpresorasAuxiliaresRowChangeEvent(CType(e.Row,VistaImpresorasAuxiliaresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaImpresorasAuxiliaresRowDeleted(Me, New VistaImpresorasAuxiliaresRowChangeEvent(CType(e.Row,VistaImpresorasAuxiliaresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaImpresorasAuxiliaresRowDeleting(Me, New VistaImpresorasAuxiliaresRowChangeEvent(CType(e.Row,VistaImpresorasAuxiliaresRow), e.Action))
        End Sub

        Public Sub RemoveVistaImpresorasAuxiliaresRow(ByVal row As VistaImpresorasAuxiliaresRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Avisos_CocinaRow
        Inherits Global.System.Data.DataRow

        Private tableAvisos_Cocina As Avisos_CocinaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAvisos_Cocina = CType(Me.Table,Avisos_CocinaDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableAvisos_Cocina.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableAvisos_Cocina.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAvisos_Cocina.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Avisos_Cocina' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAvisos_Cocina.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableAvisos_Cocina.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableAvisos_Cocina.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Partial Public Class VistaImpresorasAuxiliaresRow
        Inherits Global.System.Data.DataRow

        Private tableVistaImpresorasAuxiliares As VistaImpresorasAuxiliaresDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaImpresorasAuxiliares = CType(Me.Table,VistaImpresorasAuxiliaresDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaImpresorasAuxiliares.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'VistaImpresorasAuxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaImpresorasAuxiliares.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaImpresorasAuxiliares.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'VistaImpresorasAuxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaImpresorasAuxiliares.DescripcionColumn) = value
            End Set
        End Property

        Public Property Disenyo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaImpresorasAuxiliares.DisenyoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyo' in table 'VistaImpresorasAuxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaImpresorasAuxiliares.DisenyoColumn) = value
            End Set
        End Property

        Public Property Ruta_Monitor() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaImpresorasAuxiliares.Ruta_MonitorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Monitor' in table 'VistaImpresorasAuxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaImpresorasAuxiliares.Ruta_MonitorColumn) = value
            End Set
        End Property

        Public Property Indice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaImpresorasAuxiliares.IndiceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indice' in table 'VistaImpresorasAuxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaImpresorasAuxiliares.IndiceColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableVistaImpresorasAuxiliares.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableVistaImpresorasAuxiliares.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableVistaImpresorasAuxiliares.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableVistaImpresorasAuxiliares.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDisenyoNull() As Boolean
            Return Me.IsNull(Me.tableVistaImpresorasAuxiliares.DisenyoColumn)
        End Function

        Public Sub SetDisenyoNull()
            Me(Me.tableVistaImpresorasAuxiliares.DisenyoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRuta_MonitorNull() As Boolean
            Return Me.IsNull(Me.tableVistaImpresorasAuxiliares.Ruta_MonitorColumn)
        End Function

        Public Sub SetRuta_MonitorNull()
            Me(Me.tableVistaImpresorasAuxiliares.Ruta_MonitorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIndiceNull() As Boolean
            Return Me.IsNull(Me.tableVistaImpresorasAuxiliares.IndiceColumn)
        End Function

        Public Sub SetIndiceNull()
            Me(Me.tableVistaImpresorasAuxiliares.IndiceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Avisos_CocinaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Avisos_CocinaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Avisos_CocinaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Avisos_CocinaRow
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

    Public Class VistaImpresorasAuxiliaresRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VistaImpresorasAuxiliaresRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As VistaImpresorasAuxiliaresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaImpresorasAuxiliaresRow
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
