Option Strict Off
Option Explicit On

' Typed DataSet DsZonasFacturacion: the billing zones a customer belongs to, in the designer's
' shape from the columns their callers read.

Partial Public Class DsZonasFacturacion
    Inherits Global.System.Data.DataSet

    Private tableZonas_Facturacion As Zonas_FacturacionDataTable

    ''' <summary>
    ''' Starts as IncludeSchema, so the schema travels with the data when the set is serialized; it
    ''' lives in this field, which is why Clone copies it over by hand.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' InitClass runs inside BeginInit/EndInit so the table and its constraint are built as one
    ''' batch. SchemaChanged is hooked only after that, on both Tables and Relations, so a later
    ''' removal of a table makes the cached field be looked up again.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup. After the table is removed from Tables,
    ''' SchemaChanged re-runs InitVars and this property then returns Nothing.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Zonas_Facturacion() As Zonas_FacturacionDataTable
        Get
            Return Me.tableZonas_Facturacion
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

    ''' <summary>
    ''' Rebuilds the schema through the same InitClass path as the constructor, but does not attach
    ''' the SchemaChanged handler.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base Clone yields a copy whose typed fields do not yet point at its own tables. InitVars
    ''' re-points them by table and column name, and the serialization mode is copied explicitly
    ''' because it is held in a private field.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsZonasFacturacion = CType(MyBase.Clone,DsZonasFacturacion)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks the table up by the name "Zonas_Facturacion". If no such table is present, the field
    ''' becomes Nothing and the column refresh is skipped. With initTable False only this set's
    ''' field is refreshed, and the table's own column fields stay as they were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableZonas_Facturacion = CType(MyBase.Tables("Zonas_Facturacion"),Zonas_FacturacionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZonas_Facturacion) Is Nothing) Then
                Me.tableZonas_Facturacion.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' EnforceConstraints True means the unique key on Codigo and its non-null rule are checked as
    ''' rows are added, not deferred.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsZonasFacturacion"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsZonasFacturacion.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableZonas_Facturacion = New Zonas_FacturacionDataTable()
        MyBase.Tables.Add(Me.tableZonas_Facturacion)
    End Sub

    ''' <summary>
    ''' Only Remove actions re-read the cached table; Add and Refresh are ignored, since InitClass
    ''' already sets the field for the table it adds.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature shared by all four typed row events on the table.
    ''' </summary>
    Public Delegate Sub Zonas_FacturacionRowChangeEventHandler(ByVal sender As Object, ByVal e As Zonas_FacturacionRowChangeEvent)

    Partial Public Class Zonas_FacturacionDataTable
        Inherits Global.System.Data.TypedTableBase(Of Zonas_FacturacionRow)

        ''' <summary>
        ''' Set by InitClass for a new table, or by InitVars after a clone, so that typed rows read
        ''' columns by reference rather than by name.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Zonas_Facturacion"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings from an existing table without calling InitClass, so no columns are
        ''' created here. CaseSensitive, Locale and Namespace are taken over only when they differ
        ''' from the source table's DataSet; otherwise this table keeps its own defaults.
        ''' </summary>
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

        ''' <summary>
        ''' Casts the untyped row. An index outside 0 to Count-1 throws from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Zonas_FacturacionRow
            Get
                Return CType(Me.Rows(index),Zonas_FacturacionRow)
            End Get
        End Property

        Public Event Zonas_FacturacionRowChanging As Zonas_FacturacionRowChangeEventHandler

        Public Event Zonas_FacturacionRowChanged As Zonas_FacturacionRowChangeEventHandler

        Public Event Zonas_FacturacionRowDeleting As Zonas_FacturacionRowChangeEventHandler

        Public Event Zonas_FacturacionRowDeleted As Zonas_FacturacionRowChangeEventHandler

        Public Overloads Sub AddZonas_FacturacionRow(ByVal row As Zonas_FacturacionRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The values go into ItemArray in column order, Codigo then Descripcion, so the order of
        ''' this array must follow InitClass. Adding Codigo 5 twice makes the second Rows.Add fail
        ''' on the unique constraint.
        ''' </summary>
        Public Overloads Function AddZonas_FacturacionRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As Zonas_FacturacionRow
            Dim rowZonas_FacturacionRow As Zonas_FacturacionRow = CType(Me.NewRow,Zonas_FacturacionRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowZonas_FacturacionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowZonas_FacturacionRow)
            Return rowZonas_FacturacionRow
        End Function

        ''' <summary>
        ''' Rows.Find needs a primary key, which InitClass creates on Codigo; when no row has that
        ''' Codigo, the result is Nothing.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Decimal) As Zonas_FacturacionRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Zonas_FacturacionRow)
        End Function

        ''' <summary>
        ''' The clone's column fields are re-read by name, since the copy starts without them.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Zonas_FacturacionDataTable = CType(MyBase.Clone,Zonas_FacturacionDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone and Copy create this typed table instead of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Zonas_FacturacionDataTable()
        End Function

        ''' <summary>
        ''' Looks the columns up by name; a missing column leaves its field as Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        ''' <summary>
        ''' The True in the UniqueConstraint makes Codigo the primary key, which FindByCodigo relies
        ''' on. AllowDBNull False means a row added without a Codigo is rejected.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewZonas_FacturacionRow() As Zonas_FacturacionRow
            Return CType(Me.NewRow,Zonas_FacturacionRow)
        End Function

        ''' <summary>
        ''' With this override and GetRowType, NewRow and NewZonas_FacturacionRow return
        ''' Zonas_FacturacionRow instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Zonas_FacturacionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Zonas_FacturacionRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, then the typed event is raised with the same row and
        ''' action. This pattern repeats for the changing, deleting and deleted events below.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Zonas_FacturacionRowChanged(Me, New Zonas_FacturacionRowChangeEvent(CType(e.Row,Zonas_FacturacionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Zonas_FacturacionRowChanging(Me, New Zonas_FacturacionRowChangeEvent(CType(e.Row,Zonas_FacturacionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Zonas_FacturacionRowDeleted(Me, New Zonas_FacturacionRowChangeEvent(CType(e.Row,Zonas_FacturacionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Zonas_FacturacionRowDeleting(Me, New Zonas_FacturacionRowChangeEvent(CType(e.Row,Zonas_FacturacionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once rather than marking it Deleted,
        ''' so no pending delete remains for an update to send.
        ''' </summary>
        Public Sub RemoveZonas_FacturacionRow(ByVal row As Zonas_FacturacionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Zonas_FacturacionRow
        Inherits Global.System.Data.DataRow

        Private tableZonas_Facturacion As Zonas_FacturacionDataTable

        ''' <summary>
        ''' Caches the typed table, so that the typed properties can reach its column fields.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZonas_Facturacion = CType(Me.Table,Zonas_FacturacionDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull value fails the Decimal cast, and that InvalidCastException is re-thrown as
        ''' StrongTypingException. For example, a row from NewZonas_FacturacionRow whose Codigo has
        ''' not been set yet throws here.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZonas_Facturacion.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Zonas_Facturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZonas_Facturacion.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading a null Descripcion throws, so callers check IsDescripcionNull first.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableZonas_Facturacion.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Zonas_Facturacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZonas_Facturacion.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableZonas_Facturacion.DescripcionColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull rather than Nothing, so IsDescripcionNull then reports True.
        ''' </summary>
        Public Sub SetDescripcionNull()
            Me(Me.tableZonas_Facturacion.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Carries the typed row and the DataRowAction passed on from the base row events.
    ''' </summary>
    Public Class Zonas_FacturacionRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Zonas_FacturacionRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Zonas_FacturacionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Zonas_FacturacionRow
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

Namespace DsZonasFacturacionTableAdapters

    ''' <summary>
    ''' The billing zones' table adapter, as a screen drops it on its form (App.MainMenu CommandTestForm sets
    ''' only ClearBeforeFill).
    ''' </summary>
    Partial Public Class Zonas_FacturacionTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Defaults to True, meaning a fill clears the table before loading it.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean = True
    End Class
End Namespace
