Option Strict Off
Option Explicit On

' Typed DataSet DsRepresentantes: sales representatives and their commissions by family and by
' article, in the designer's shape from FormsBackOffice's form and the callers' columns.

Partial Public Class DsRepresentantes
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed reference to the "Representantes" table. InitClass creates it and InitVars re-reads it
    ''' from the base Tables collection by name, so after a rebind it is whatever table of that name
    ''' the DataSet holds, or Nothing once that table has been removed.
    ''' </summary>
    Private tableRepresentantes As RepresentantesDataTable

    ''' <summary>
    ''' Typed reference to the family-commission table. Like the field above, it is set by InitClass
    ''' and re-read by name in InitVars.
    ''' </summary>
    Private tableRepresentantes_Comision_Familias As Representantes_Comision_FamiliasDataTable

    ''' <summary>
    ''' Typed reference to the article-commission table. It is kept in step with the base collection
    ''' in the same way as the two fields above.
    ''' </summary>
    Private tableRepresentantes_Comision_Articulos As Representantes_Comision_ArticulosDataTable

    ''' <summary>
    ''' Links Representantes.Codigo (parent) to Representantes_Comision_Familias.Codigo (child). It
    ''' is built with createConstraints False, so no foreign-key constraint exists and a family row
    ''' may carry a Codigo with no matching representative.
    ''' </summary>
    Private relationFK_Representantes_Comision_Familias_Representantes As Global.System.Data.DataRelation

    ''' <summary>
    ''' Same parent column as the relation above, linked to
    ''' Representantes_Comision_Articulos.Codigo. It is also created without constraints, so it only
    ''' supports parent/child navigation.
    ''' </summary>
    Private relationFK_Representantes_Comision_Articulos_Representantes As Global.System.Data.DataRelation

    ''' <summary>
    ''' Kept in this class rather than the base. The initializer makes IncludeSchema the default, so
    ''' serialized output carries the table layout unless a caller switches it. Clone copies it by
    ''' hand because the base clone knows nothing of this field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the whole schema inside BeginInit/EndInit, then starts listening for schema changes.
    ''' The handler is attached only after InitClass, so the three table adds and two relation adds
    ''' made there never reach SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate is shared by both collections, so removing either a table or a relation
        ' sends control to the same rebind logic.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable False hides the table from property grids. Content visibility tells a designer
    ''' serializer to persist the table's contents rather than replace the object.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Representantes() As RepresentantesDataTable
        Get
            ' Returns the cached field, not a lookup by name. It is only current if InitVars has
            ' run since the last schema change; SchemaChanged does this for removals.
            Return Me.tableRepresentantes
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Representantes_Comision_Familias() As Representantes_Comision_FamiliasDataTable
        Get
            Return Me.tableRepresentantes_Comision_Familias
        End Get
    End Property

    ''' <summary>
    ''' Exposes the article-commission table under the same rules as the two table properties above.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Representantes_Comision_Articulos() As Representantes_Comision_ArticulosDataTable
        Get
            Return Me.tableRepresentantes_Comision_Articulos
        End Get
    End Property

    ''' <summary>
    ''' The getter and setter work only on the private field. Changing it affects later
    ''' serialization of this instance and is carried into clones.
    ''' </summary>
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Shadows re-exposes the base collection unchanged. Callers get the same object MyBase.Tables
    ''' returns, so adds or removes through it fire the CollectionChanged events hooked in New.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Like Tables, this returns the base relation collection itself. Removing a relation through
    ''' it triggers SchemaChanged, and that clears the matching relation field.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Base DataSet hook that rebuilds the schema with the same InitClass as the public
    ''' constructor. It does not attach the CollectionChanged handler, so removals on an instance
    ''' built this way do not trigger InitVars.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base Clone copies the schema into a new DsRepresentantes. The typed fields of that copy
    ''' must then be pointed at the cloned tables and relations, or the typed properties would not
    ''' match its collections.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsRepresentantes = CType(MyBase.Clone,DsRepresentantes)
        ' Rebinds table, column and relation fields of the clone by name. Without it, typed
        ' accessors on the clone could return objects not in its collections.
        cln.InitVars
        ' Copies the private serialization mode, which would otherwise be IncludeSchema from the
        ' field initializer of the new instance.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for a full rebind of tables, their columns and both relations. Clone and
    ''' SchemaChanged use it.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Re-reads each typed field from the base collections by name, so the typed view matches
    ''' whatever tables and relations are actually present. With initTable False, only the table and
    ''' relation fields are refreshed and each table's column fields are left as they were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A missing name yields Nothing here, and the Nothing check below then skips the column
        ' rebind. A table with this name but a different class makes the CType throw
        ' InvalidCastException.
        Me.tableRepresentantes = CType(MyBase.Tables("Representantes"),RepresentantesDataTable)
        If (initTable = true) Then
            ' Guards against calling InitVars on a table that has been removed from the DataSet.
            If (Not (Me.tableRepresentantes) Is Nothing) Then
                Me.tableRepresentantes.InitVars
            End If
        End If
        ' Same lookup for the family-commission table. The result is independent of the previous
        ' table, so a removed family table does not stop the article table from being rebound.
        Me.tableRepresentantes_Comision_Familias = CType(MyBase.Tables("Representantes_Comision_Familias"),Representantes_Comision_FamiliasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRepresentantes_Comision_Familias) Is Nothing) Then
                Me.tableRepresentantes_Comision_Familias.InitVars
            End If
        End If
        Me.tableRepresentantes_Comision_Articulos = CType(MyBase.Tables("Representantes_Comision_Articulos"),Representantes_Comision_ArticulosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRepresentantes_Comision_Articulos) Is Nothing) Then
                Me.tableRepresentantes_Comision_Articulos.InitVars
            End If
        End If
        ' Relations are looked up by name after the tables, and they are never rebuilt here. A
        ' removed relation leaves its field empty rather than recreated.
        Me.relationFK_Representantes_Comision_Familias_Representantes = Me.Relations("FK_Representantes_Comision_Familias_Representantes")
        Me.relationFK_Representantes_Comision_Articulos_Representantes = Me.Relations("FK_Representantes_Comision_Articulos_Representantes")
    End Sub

    ''' <summary>
    ''' Order matters: the tables and their columns must exist before the DataRelation constructors
    ''' read CodigoColumn from them. Changing a column name in a table's InitClass also breaks the
    ''' name lookups in InitVars.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsRepresentantes"
        Me.Prefix = ""
        ' XML namespace written on serialization and compared by each table's copy constructor.
        ' Tables whose namespace equals this one do not store their own.
        Me.Namespace = "http://tempuri.org/DsRepresentantes.xsd"
        ' Makes the unique keys and AllowDBNull settings of the tables apply on every add or
        ' change. For example, a second Representantes row with an existing Codigo is rejected.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRepresentantes = New RepresentantesDataTable()
        MyBase.Tables.Add(Me.tableRepresentantes)
        Me.tableRepresentantes_Comision_Familias = New Representantes_Comision_FamiliasDataTable()
        MyBase.Tables.Add(Me.tableRepresentantes_Comision_Familias)
        Me.tableRepresentantes_Comision_Articulos = New Representantes_Comision_ArticulosDataTable()
        MyBase.Tables.Add(Me.tableRepresentantes_Comision_Articulos)
        ' The final False argument skips creating a ForeignKeyConstraint. Deleting or changing a
        ' representative therefore neither cascades to nor checks its family-commission rows.
        Me.relationFK_Representantes_Comision_Familias_Representantes = New Global.System.Data.DataRelation("FK_Representantes_Comision_Familias_Representantes", New Global.System.Data.DataColumn() {Me.tableRepresentantes.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableRepresentantes_Comision_Familias.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Representantes_Comision_Familias_Representantes)
        ' Built the same way for article commissions. Both relations share the parent
        ' Representantes.CodigoColumn, so one representative can have children in both tables.
        Me.relationFK_Representantes_Comision_Articulos_Representantes = New Global.System.Data.DataRelation("FK_Representantes_Comision_Articulos_Representantes", New Global.System.Data.DataColumn() {Me.tableRepresentantes.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableRepresentantes_Comision_Articulos.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Representantes_Comision_Articulos_Representantes)
    End Sub

    ''' <summary>
    ''' Only Remove actions trigger a rebind. Adds and refresh notifications are ignored, so a table
    ''' added later under one of the three names is not picked up until something calls InitVars.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' The full rebind clears any field whose table or relation has gone, so typed
            ' properties stop pointing at detached objects.
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature for the four typed row events of RepresentantesDataTable. Handlers receive the row
    ''' already cast to RepresentantesRow.
    ''' </summary>
    Public Delegate Sub RepresentantesRowChangeEventHandler(ByVal sender As Object, ByVal e As RepresentantesRowChangeEvent)

    ''' <summary>
    ''' Same shape of handler for the family-commission table's row events.
    ''' </summary>
    Public Delegate Sub Representantes_Comision_FamiliasRowChangeEventHandler(ByVal sender As Object, ByVal e As Representantes_Comision_FamiliasRowChangeEvent)

    ''' <summary>
    ''' Same shape of handler for the article-commission table's row events.
    ''' </summary>
    Public Delegate Sub Representantes_Comision_ArticulosRowChangeEventHandler(ByVal sender As Object, ByVal e As Representantes_Comision_ArticulosRowChangeEvent)

    Partial Public Class RepresentantesDataTable
        Inherits Global.System.Data.TypedTableBase(Of RepresentantesRow)

        ''' <summary>
        ''' Column fields are cached so typed row accessors index by DataColumn instead of by name.
        ''' They are set by InitClass for a new table and by InitVars after cloning or schema
        ''' changes.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnDireccion As Global.System.Data.DataColumn

        Private columnPoblacion As Global.System.Data.DataColumn

        Private columnCodigo_Postal As Global.System.Data.DataColumn

        Private columnTelefono1 As Global.System.Data.DataColumn

        Private columnTelefono2 As Global.System.Data.DataColumn

        Private columnNif As Global.System.Data.DataColumn

        ''' <summary>
        ''' Decimal column with no AllowDBNull restriction. Rows may leave it DBNull, and reading
        ''' Comision then throws unless IsComisionNull is checked first.
        ''' </summary>
        Private columnComision As Global.System.Data.DataColumn

        Private columnRetencion As Global.System.Data.DataColumn

        Private columnObservaciones As Global.System.Data.DataColumn

        ''' <summary>
        ''' Public constructor: sets the table name that the DataSet's InitVars looks up, then
        ''' creates the eleven columns and the key in InitClass.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Representantes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copy-style constructor that takes only table-level settings from an existing table. It
        ''' does not call InitClass, so no columns exist and the column fields stay Nothing until
        ''' columns are added and InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' table must belong to a DataSet, since its settings are compared with
            ' table.DataSet's. Each setting is copied only when it differs from the DataSet's, so
            ' tables that match keep following the DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names rather than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because the DataSet provides
            ' no value for them to inherit.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Column accessors return the cached fields. Code outside the row class can pass them to
        ''' Select, Compute or the row indexer without depending on column name strings.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property

        Public ReadOnly Property PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property

        Public ReadOnly Property Codigo_PostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Postal
            End Get
        End Property

        Public ReadOnly Property Telefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1
            End Get
        End Property

        Public ReadOnly Property Telefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2
            End Get
        End Property

        Public ReadOnly Property NifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif
            End Get
        End Property

        Public ReadOnly Property ComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComision
            End Get
        End Property

        Public ReadOnly Property RetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetencion
            End Get
        End Property

        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count. It is hidden from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the base row to the typed row. An index outside 0 to Count - 1 fails in the Rows
        ''' indexer before the cast.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As RepresentantesRow
            Get
                Return CType(Me.Rows(index),RepresentantesRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the base RowChanging processing for the same change, carrying the typed row
        ''' and its DataRowAction. For example, editing Nombre raises it with Action Change.
        ''' </summary>
        Public Event RepresentantesRowChanging As RepresentantesRowChangeEventHandler

        Public Event RepresentantesRowChanged As RepresentantesRowChangeEventHandler

        Public Event RepresentantesRowDeleting As RepresentantesRowChangeEventHandler

        Public Event RepresentantesRowDeleted As RepresentantesRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewRepresentantesRow on this table. A row from another table, or one
        ''' already added, is rejected by Rows.Add.
        ''' </summary>
        Public Overloads Sub AddRepresentantesRow(ByVal row As RepresentantesRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call. For example, AddRepresentantesRow(5, "Ana",
        ''' …, 10, 15, "") gives a row with Codigo 5, Comision 10 and Retencion 15. A second call
        ''' with Codigo 5 is refused by the unique key.
        ''' </summary>
        Public Overloads Function AddRepresentantesRow(ByVal Codigo As Decimal, ByVal Nombre As String, ByVal Direccion As String, ByVal Poblacion As String, ByVal Codigo_Postal As String, ByVal Telefono1 As String, ByVal Telefono2 As String, ByVal Nif As String, ByVal Comision As Decimal, ByVal Retencion As Decimal, ByVal Observaciones As String) As RepresentantesRow
            Dim rowRepresentantesRow As RepresentantesRow = CType(Me.NewRow,RepresentantesRow)
            ' Values are positional and must follow the column order of InitClass: Codigo first
            ' and Observaciones last. Reordering the columns without changing this array would put
            ' values in the wrong fields.
            Dim columnValuesArray() As Object = New Object() {Codigo, Nombre, Direccion, Poblacion, Codigo_Postal, Telefono1, Telefono2, Nif, Comision, Retencion, Observaciones}
            rowRepresentantesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRepresentantesRow)
            Return rowRepresentantesRow
        End Function

        ''' <summary>
        ''' Uses the primary key set by InitClass. FindByCodigo(5) returns the row whose Codigo is
        ''' 5, or Nothing when no row has that key.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Decimal) As RepresentantesRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),RepresentantesRow)
        End Function

        ''' <summary>
        ''' After the base clone, the column fields of the copy are bound to its own columns by
        ''' name, so typed accessors on the clone do not touch this table's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RepresentantesDataTable = CType(MyBase.Clone,RepresentantesDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base clone and copy operations create a RepresentantesDataTable instead of a
        ''' plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RepresentantesDataTable()
        End Function

        ''' <summary>
        ''' Re-reads every column field by name. A name that no longer exists leaves its field
        ''' Nothing, and the matching typed row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnCodigo_Postal = MyBase.Columns("Codigo_Postal")
            Me.columnTelefono1 = MyBase.Columns("Telefono1")
            Me.columnTelefono2 = MyBase.Columns("Telefono2")
            Me.columnNif = MyBase.Columns("Nif")
            Me.columnComision = MyBase.Columns("Comision")
            Me.columnRetencion = MyBase.Columns("Retencion")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
        End Sub

        ''' <summary>
        ''' Creates the eleven columns in the order that AddRepresentantesRow and ItemArray rely on,
        ''' then the key. Codigo, Comision and Retencion are Decimal and the rest are String.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnCodigo_Postal = New Global.System.Data.DataColumn("Codigo_Postal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Postal)
            Me.columnTelefono1 = New Global.System.Data.DataColumn("Telefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1)
            Me.columnTelefono2 = New Global.System.Data.DataColumn("Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2)
            Me.columnNif = New Global.System.Data.DataColumn("Nif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNif)
            Me.columnComision = New Global.System.Data.DataColumn("Comision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComision)
            Me.columnRetencion = New Global.System.Data.DataColumn("Retencion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencion)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            ' The True argument makes this unique constraint the table's primary key. FindByCodigo
            ' and Rows.Find need that key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            ' Codigo must always have a value. That is why the row class offers no IsCodigoNull or
            ' SetCodigoNull.
            Me.columnCodigo.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's schema. It only joins the table when it is
        ''' passed to AddRepresentantesRow.
        ''' </summary>
        Public Function NewRepresentantesRow() As RepresentantesRow
            Return CType(Me.NewRow,RepresentantesRow)
        End Function

        ''' <summary>
        ''' Makes every NewRow on this table produce a RepresentantesRow, which is what the CType
        ''' casts throughout this class depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RepresentantesRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class it holds. It must agree with NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RepresentantesRow)
        End Function

        ''' <summary>
        ''' Base processing runs first, so untyped RowChanged handlers see the change before the
        ''' typed RepresentantesRowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RepresentantesRowChanged(Me, New RepresentantesRowChangeEvent(CType(e.Row,RepresentantesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the change is applied. A handler that throws here stops the change in the
        ''' base table.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RepresentantesRowChanging(Me, New RepresentantesRowChangeEvent(CType(e.Row,RepresentantesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after deletion, when the row's current values may no longer be readable through
        ''' the typed properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RepresentantesRowDeleted(Me, New RepresentantesRowChangeEvent(CType(e.Row,RepresentantesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the row is deleted, while its values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RepresentantesRowDeleting(Me, New RepresentantesRowChangeEvent(CType(e.Row,RepresentantesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely rather than marking it Deleted. The
        ''' removal is not kept as a pending change for a later update.
        ''' </summary>
        Public Sub RemoveRepresentantesRow(ByVal row As RepresentantesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class RepresentantesRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cached as its typed class so each property can reach the column fields
        ''' without a cast on every call.
        ''' </summary>
        Private tableRepresentantes As RepresentantesDataTable

        ''' <summary>
        ''' Only the table creates rows, through NewRowFromBuilder. The cast therefore always finds
        ''' a RepresentantesDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRepresentantes = CType(Me.Table,RepresentantesDataTable)
        End Sub

        ''' <summary>
        ''' Reading a DBNull value makes the Decimal cast fail. That failure is turned into a
        ''' StrongTypingException naming the column, with the cast error kept as the inner
        ''' exception.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Representantes' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a Codigo already used by another row of the table is refused by the
                ' primary key while constraints are enforced.
                Me(Me.tableRepresentantes.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String getter: a DBNull value throws StrongTypingException instead of returning Nothing.
        ''' Callers that allow missing names should test IsNombreNull first.
        ''' </summary>
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Representantes' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing passes a null reference to the row indexer. SetNombreNull is
                ' the explicit way to store DBNull.
                Me(Me.tableRepresentantes.NombreColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull rule as Nombre. The address column has no length or format rules in this
        ''' schema.
        ''' </summary>
        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion' in table 'Representantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes.DireccionColumn) = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'Representantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes.PoblacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Postal code is held as String, so leading zeros such as "08001" survive, which a numeric
        ''' column would drop.
        ''' </summary>
        Public Property Codigo_Postal() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes.Codigo_PostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal' in table 'Representantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes.Codigo_PostalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' First and second telephone columns are separate, independent String columns. Either can
        ''' be DBNull on its own.
        ''' </summary>
        Public Property Telefono1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes.Telefono1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono1' in table 'Representantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes.Telefono1Column) = value
            End Set
        End Property

        Public Property Telefono2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes.Telefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono2' in table 'Representantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes.Telefono2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Nif is a plain String column with no uniqueness constraint, so two representatives may
        ''' share the same value.
        ''' </summary>
        Public Property Nif() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes.NifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif' in table 'Representantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes.NifColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Getter for a nullable Decimal column. A representative saved without a commission makes
        ''' this throw, so callers doing arithmetic should check IsComisionNull first.
        ''' </summary>
        Public Property Comision() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes.ComisionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comision' in table 'Representantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes.ComisionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same rule as Comision: it reads a Decimal or throws StrongTypingException when the
        ''' stored value is DBNull.
        ''' </summary>
        Public Property Retencion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes.RetencionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Retencion' in table 'Representantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes.RetencionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Free-text String column with the same DBNull behaviour as the other String properties.
        ''' </summary>
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'Representantes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes.ObservacionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests for DBNull directly rather than reading the property, so it never throws for a
        ''' missing value.
        ''' </summary>
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableRepresentantes.NombreColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, the only way to clear this column through the typed API. Nombre then
        ''' reads back as a StrongTypingException.
        ''' </summary>
        Public Sub SetNombreNull()
            Me(Me.tableRepresentantes.NombreColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check to call before reading Direccion when the address may be missing.
        ''' </summary>
        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tableRepresentantes.DireccionColumn)
        End Function

        Public Sub SetDireccionNull()
            Me(Me.tableRepresentantes.DireccionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check to call before reading Poblacion when the town may be missing.
        ''' </summary>
        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableRepresentantes.PoblacionColumn)
        End Function

        Public Sub SetPoblacionNull()
            Me(Me.tableRepresentantes.PoblacionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check to call before reading Codigo_Postal when the postal code may be missing.
        ''' </summary>
        Public Function IsCodigo_PostalNull() As Boolean
            Return Me.IsNull(Me.tableRepresentantes.Codigo_PostalColumn)
        End Function

        Public Sub SetCodigo_PostalNull()
            Me(Me.tableRepresentantes.Codigo_PostalColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check to call before reading Telefono1 when the first telephone may be missing.
        ''' </summary>
        Public Function IsTelefono1Null() As Boolean
            Return Me.IsNull(Me.tableRepresentantes.Telefono1Column)
        End Function

        Public Sub SetTelefono1Null()
            Me(Me.tableRepresentantes.Telefono1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check to call before reading Telefono2 when the second telephone may be missing.
        ''' </summary>
        Public Function IsTelefono2Null() As Boolean
            Return Me.IsNull(Me.tableRepresentantes.Telefono2Column)
        End Function

        Public Sub SetTelefono2Null()
            Me(Me.tableRepresentantes.Telefono2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check to call before reading Nif when the value may be missing.
        ''' </summary>
        Public Function IsNifNull() As Boolean
            Return Me.IsNull(Me.tableRepresentantes.NifColumn)
        End Function

        Public Sub SetNifNull()
            Me(Me.tableRepresentantes.NifColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Comision holds DBNull. Checking here avoids the exception from the Comision
        ''' getter.
        ''' </summary>
        Public Function IsComisionNull() As Boolean
            Return Me.IsNull(Me.tableRepresentantes.ComisionColumn)
        End Function

        ''' <summary>
        ''' Clears the commission. This differs from storing 0: IsComisionNull then reports True and
        ''' the getter throws.
        ''' </summary>
        Public Sub SetComisionNull()
            Me(Me.tableRepresentantes.ComisionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Retencion holds DBNull, so the Retencion getter would throw.
        ''' </summary>
        Public Function IsRetencionNull() As Boolean
            Return Me.IsNull(Me.tableRepresentantes.RetencionColumn)
        End Function

        ''' <summary>
        ''' Clears the withholding value to DBNull, which is distinct from a stored 0.
        ''' </summary>
        Public Sub SetRetencionNull()
            Me(Me.tableRepresentantes.RetencionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check to call before reading Observaciones when the notes may be missing.
        ''' </summary>
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableRepresentantes.ObservacionesColumn)
        End Function

        Public Sub SetObservacionesNull()
            Me(Me.tableRepresentantes.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the typed row events. It pairs the affected RepresentantesRow with the
    ''' DataRowAction reported by the base table.
    ''' </summary>
    Public Class RepresentantesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RepresentantesRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Both values are stored as given and exposed read-only. A handler cannot swap the row or
        ''' action seen by later handlers.
        ''' </summary>
        Public Sub New(ByVal row As RepresentantesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RepresentantesRow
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

    Partial Public Class Representantes_Comision_FamiliasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Representantes_Comision_FamiliasRow)

        ''' <summary>
        ''' Links a line to a representative through Representantes.Codigo. It is also half of this
        ''' table's composite key.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        ''' <summary>
        ''' Second half of the key. It numbers the commission lines within one representative, so
        ''' (Codigo 3, Linea 1) and (Codigo 3, Linea 2) can coexist.
        ''' </summary>
        Private columnLinea As Global.System.Data.DataColumn

        Private columnFamilia As Global.System.Data.DataColumn

        ''' <summary>
        ''' Decimal column, like every column of this table. A missing value is DBNull, never 0.
        ''' </summary>
        Private columnTarifa As Global.System.Data.DataColumn

        Private columnPorcen_Comision As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the name the DataSet's InitVars looks up, then builds the six columns and the
        ''' composite key.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Representantes_Comision_Familias"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings only, under the same rules as the representatives table: the
        ''' source must belong to a DataSet, and no columns are created.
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

        ''' <summary>
        ''' Column accessors return the cached fields bound by InitClass or InitVars.
        ''' </summary>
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

        Public ReadOnly Property FamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamilia
            End Get
        End Property

        Public ReadOnly Property TarifaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifa
            End Get
        End Property

        Public ReadOnly Property Porcen_ComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Comision
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count, hidden from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer. It fails in the base Rows indexer when the index is out of range.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Representantes_Comision_FamiliasRow
            Get
                Return CType(Me.Rows(index),Representantes_Comision_FamiliasRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the base RowChanging processing, with the typed row and action.
        ''' </summary>
        Public Event Representantes_Comision_FamiliasRowChanging As Representantes_Comision_FamiliasRowChangeEventHandler

        Public Event Representantes_Comision_FamiliasRowChanged As Representantes_Comision_FamiliasRowChangeEventHandler

        Public Event Representantes_Comision_FamiliasRowDeleting As Representantes_Comision_FamiliasRowChangeEventHandler

        Public Event Representantes_Comision_FamiliasRowDeleted As Representantes_Comision_FamiliasRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewRepresentantes_Comision_FamiliasRow on this table.
        ''' </summary>
        Public Overloads Sub AddRepresentantes_Comision_FamiliasRow(ByVal row As Representantes_Comision_FamiliasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddRepresentantes_Comision_FamiliasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Familia As Decimal, ByVal Tarifa As Decimal, ByVal Porcen_Comision As Decimal, ByVal Codigo_Cliente As Decimal) As Representantes_Comision_FamiliasRow
            Dim rowRepresentantes_Comision_FamiliasRow As Representantes_Comision_FamiliasRow = CType(Me.NewRow,Representantes_Comision_FamiliasRow)
            ' Values are positional in the column order of InitClass. All six are Decimal, so this
            ' overload cannot store DBNull in any of them.
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Familia, Tarifa, Porcen_Comision, Codigo_Cliente}
            rowRepresentantes_Comision_FamiliasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRepresentantes_Comision_FamiliasRow)
            Return rowRepresentantes_Comision_FamiliasRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Representantes_Comision_FamiliasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Representantes_Comision_FamiliasRow)
        End Function

        ''' <summary>
        ''' Rebinds the copy's column fields by name so it works independently of this table.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Representantes_Comision_FamiliasDataTable = CType(MyBase.Clone,Representantes_Comision_FamiliasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base clone and copy operations create this typed table class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Representantes_Comision_FamiliasDataTable()
        End Function

        ''' <summary>
        ''' Re-reads the six column fields by name after cloning or schema changes.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnFamilia = MyBase.Columns("Familia")
            Me.columnTarifa = MyBase.Columns("Tarifa")
            Me.columnPorcen_Comision = MyBase.Columns("Porcen_Comision")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
        End Sub

        ''' <summary>
        ''' Creates six Decimal columns in the order the add overload depends on, then the key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnFamilia = New Global.System.Data.DataColumn("Familia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamilia)
            Me.columnTarifa = New Global.System.Data.DataColumn("Tarifa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifa)
            Me.columnPorcen_Comision = New Global.System.Data.DataColumn("Porcen_Comision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Comision)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            ' The primary key spans Codigo and Linea, so uniqueness applies to the pair. The same
            ' Linea number may repeat under different representatives.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            ' Both key columns reject DBNull, so the row class offers null helpers only for the
            ' four other columns.
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached typed row. It joins the table only when it is added.
        ''' </summary>
        Public Function NewRepresentantes_Comision_FamiliasRow() As Representantes_Comision_FamiliasRow
            Return CType(Me.NewRow,Representantes_Comision_FamiliasRow)
        End Function

        ''' <summary>
        ''' Ensures NewRow yields the typed row class that the casts in this table expect.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Representantes_Comision_FamiliasRow(builder)
        End Function

        ''' <summary>
        ''' Must agree with NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Representantes_Comision_FamiliasRow)
        End Function

        ''' <summary>
        ''' Base processing runs first, then the typed Changed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Representantes_Comision_FamiliasRowChanged(Me, New Representantes_Comision_FamiliasRowChangeEvent(CType(e.Row,Representantes_Comision_FamiliasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a change is applied. A handler that throws stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Representantes_Comision_FamiliasRowChanging(Me, New Representantes_Comision_FamiliasRowChangeEvent(CType(e.Row,Representantes_Comision_FamiliasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after a family-commission row is deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Representantes_Comision_FamiliasRowDeleted(Me, New Representantes_Comision_FamiliasRowChangeEvent(CType(e.Row,Representantes_Comision_FamiliasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Representantes_Comision_FamiliasRowDeleting(Me, New Representantes_Comision_FamiliasRowChangeEvent(CType(e.Row,Representantes_Comision_FamiliasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted, so no pending deletion is kept
        ''' for it.
        ''' </summary>
        Public Sub RemoveRepresentantes_Comision_FamiliasRow(ByVal row As Representantes_Comision_FamiliasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Representantes_Comision_FamiliasRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once when the row is built so the properties reach column fields
        ''' directly.
        ''' </summary>
        Private tableRepresentantes_Comision_Familias As Representantes_Comision_FamiliasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRepresentantes_Comision_Familias = CType(Me.Table,Representantes_Comision_FamiliasDataTable)
        End Sub

        ''' <summary>
        ''' Never DBNull while the row belongs to the table, because the column rejects nulls. The
        ''' StrongTypingException path only matters for unusual row states.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes_Comision_Familias.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Representantes_Comision_Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes_Comision_Familias.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Line number within a representative. Changing it to a pair already used by another line
        ''' is refused by the key.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes_Comision_Familias.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Representantes_Comision_Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes_Comision_Familias.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal family code. It may be DBNull, so check IsFamiliaNull before reading.
        ''' </summary>
        Public Property Familia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes_Comision_Familias.FamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Familia' in table 'Representantes_Comision_Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes_Comision_Familias.FamiliaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal tariff code that may be DBNull. The getter throws in that case.
        ''' </summary>
        Public Property Tarifa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes_Comision_Familias.TarifaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tarifa' in table 'Representantes_Comision_Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes_Comision_Familias.TarifaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Commission percentage for the family line. A DBNull here makes the getter throw rather
        ''' than return 0.
        ''' </summary>
        Public Property Porcen_Comision() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes_Comision_Familias.Porcen_ComisionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Comision' in table 'Representantes_Comision_Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes_Comision_Familias.Porcen_ComisionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Optional Decimal client code that may be DBNull. The getter throws when it is.
        ''' </summary>
        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes_Comision_Familias.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'Representantes_Comision_Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes_Comision_Familias.Codigo_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests Familia for DBNull without triggering the getter's exception.
        ''' </summary>
        Public Function IsFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableRepresentantes_Comision_Familias.FamiliaColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in Familia, the only typed way to clear it.
        ''' </summary>
        Public Sub SetFamiliaNull()
            Me(Me.tableRepresentantes_Comision_Familias.FamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests Tarifa for DBNull.
        ''' </summary>
        Public Function IsTarifaNull() As Boolean
            Return Me.IsNull(Me.tableRepresentantes_Comision_Familias.TarifaColumn)
        End Function

        Public Sub SetTarifaNull()
            Me(Me.tableRepresentantes_Comision_Familias.TarifaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when no percentage is stored. Callers can then skip the line instead of catching
        ''' the getter's exception.
        ''' </summary>
        Public Function IsPorcen_ComisionNull() As Boolean
            Return Me.IsNull(Me.tableRepresentantes_Comision_Familias.Porcen_ComisionColumn)
        End Function

        ''' <summary>
        ''' Clears the percentage to DBNull, which is distinct from a stored 0.
        ''' </summary>
        Public Sub SetPorcen_ComisionNull()
            Me(Me.tableRepresentantes_Comision_Familias.Porcen_ComisionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests Codigo_Cliente for DBNull.
        ''' </summary>
        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableRepresentantes_Comision_Familias.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableRepresentantes_Comision_Familias.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data pairing the typed family-commission row with its DataRowAction.
    ''' </summary>
    Public Class Representantes_Comision_FamiliasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Representantes_Comision_FamiliasRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Row and action are stored once and exposed read-only.
        ''' </summary>
        Public Sub New(ByVal row As Representantes_Comision_FamiliasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Representantes_Comision_FamiliasRow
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

    Partial Public Class Representantes_Comision_ArticulosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Representantes_Comision_ArticulosRow)

        ''' <summary>
        ''' Links an article line to a representative and forms the first half of the composite key,
        ''' as in the family table.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        ''' <summary>
        ''' Numbers the lines within one representative and is the second half of the key.
        ''' </summary>
        Private columnLinea As Global.System.Data.DataColumn

        ''' <summary>
        ''' Decimal article code. The key does not include it, so two lines of one representative
        ''' may name the same article.
        ''' </summary>
        Private columnArticulo As Global.System.Data.DataColumn

        Private columnTarifa As Global.System.Data.DataColumn

        Private columnPorcen_Comision As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the name the DataSet's InitVars looks up, then builds the columns and key.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Representantes_Comision_Articulos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings only. The source must belong to a DataSet, and no columns
        ''' are created here.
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

        ''' <summary>
        ''' Column accessors return the cached fields bound by InitClass or InitVars.
        ''' </summary>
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

        Public ReadOnly Property TarifaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifa
            End Get
        End Property

        Public ReadOnly Property Porcen_ComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Comision
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count, hidden from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Representantes_Comision_ArticulosRow
            Get
                Return CType(Me.Rows(index),Representantes_Comision_ArticulosRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the base RowChanging processing, with the typed row.
        ''' </summary>
        Public Event Representantes_Comision_ArticulosRowChanging As Representantes_Comision_ArticulosRowChangeEventHandler

        Public Event Representantes_Comision_ArticulosRowChanged As Representantes_Comision_ArticulosRowChangeEventHandler

        Public Event Representantes_Comision_ArticulosRowDeleting As Representantes_Comision_ArticulosRowChangeEventHandler

        Public Event Representantes_Comision_ArticulosRowDeleted As Representantes_Comision_ArticulosRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewRepresentantes_Comision_ArticulosRow on this table.
        ''' </summary>
        Public Overloads Sub AddRepresentantes_Comision_ArticulosRow(ByVal row As Representantes_Comision_ArticulosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddRepresentantes_Comision_ArticulosRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Articulo As Decimal, ByVal Tarifa As Decimal, ByVal Porcen_Comision As Decimal, ByVal Codigo_Cliente As Decimal) As Representantes_Comision_ArticulosRow
            Dim rowRepresentantes_Comision_ArticulosRow As Representantes_Comision_ArticulosRow = CType(Me.NewRow,Representantes_Comision_ArticulosRow)
            ' Positional values in column order. All six are Decimal, so none can be DBNull
            ' through this overload.
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Articulo, Tarifa, Porcen_Comision, Codigo_Cliente}
            rowRepresentantes_Comision_ArticulosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRepresentantes_Comision_ArticulosRow)
            Return rowRepresentantes_Comision_ArticulosRow
        End Function

        ''' <summary>
        ''' Looks up by the composite primary key. It returns Nothing if the pair is absent.
        ''' </summary>
        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Representantes_Comision_ArticulosRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Representantes_Comision_ArticulosRow)
        End Function

        ''' <summary>
        ''' Rebinds the copy's column fields by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Representantes_Comision_ArticulosDataTable = CType(MyBase.Clone,Representantes_Comision_ArticulosDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base clone and copy operations create this typed table class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Representantes_Comision_ArticulosDataTable()
        End Function

        ''' <summary>
        ''' Re-reads the six column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnTarifa = MyBase.Columns("Tarifa")
            Me.columnPorcen_Comision = MyBase.Columns("Porcen_Comision")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
        End Sub

        ''' <summary>
        ''' Six Decimal columns in the order the add overload relies on, then the key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnTarifa = New Global.System.Data.DataColumn("Tarifa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifa)
            Me.columnPorcen_Comision = New Global.System.Data.DataColumn("Porcen_Comision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Comision)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            ' Composite primary key on Codigo and Linea, as in the family table. It is required by
            ' FindByCodigoLinea.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            ' Both key columns reject DBNull, so the row class has null helpers only for the other
            ' four columns.
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached typed row. It joins the table only when it is added.
        ''' </summary>
        Public Function NewRepresentantes_Comision_ArticulosRow() As Representantes_Comision_ArticulosRow
            Return CType(Me.NewRow,Representantes_Comision_ArticulosRow)
        End Function

        ''' <summary>
        ''' Ensures NewRow yields the typed row class that the casts in this table expect.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Representantes_Comision_ArticulosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Representantes_Comision_ArticulosRow)
        End Function

        ''' <summary>
        ''' Base processing runs first, then the typed Changed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Representantes_Comision_ArticulosRowChanged(Me, New Representantes_Comision_ArticulosRowChangeEvent(CType(e.Row,Representantes_Comision_ArticulosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a change is applied. A handler that throws stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Representantes_Comision_ArticulosRowChanging(Me, New Representantes_Comision_ArticulosRowChangeEvent(CType(e.Row,Representantes_Comision_ArticulosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after an article-commission row is deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Representantes_Comision_ArticulosRowDeleted(Me, New Representantes_Comision_ArticulosRowChangeEvent(CType(e.Row,Representantes_Comision_ArticulosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Representantes_Comision_ArticulosRowDeleting(Me, New Representantes_Comision_ArticulosRowChangeEvent(CType(e.Row,Representantes_Comision_ArticulosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveRepresentantes_Comision_ArticulosRow(ByVal row As Representantes_Comision_ArticulosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Representantes_Comision_ArticulosRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once at construction.
        ''' </summary>
        Private tableRepresentantes_Comision_Articulos As Representantes_Comision_ArticulosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRepresentantes_Comision_Articulos = CType(Me.Table,Representantes_Comision_ArticulosDataTable)
        End Sub

        ''' <summary>
        ''' Key column that never holds DBNull in a row of this table.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes_Comision_Articulos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Representantes_Comision_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes_Comision_Articulos.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes_Comision_Articulos.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Representantes_Comision_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes_Comision_Articulos.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Optional article code. Check IsArticuloNull before reading it.
        ''' </summary>
        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes_Comision_Articulos.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Representantes_Comision_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes_Comision_Articulos.ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tariff code that may be DBNull, in which case the getter throws.
        ''' </summary>
        Public Property Tarifa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes_Comision_Articulos.TarifaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tarifa' in table 'Representantes_Comision_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes_Comision_Articulos.TarifaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Commission percentage for the article line. A DBNull makes the getter throw rather than
        ''' return 0.
        ''' </summary>
        Public Property Porcen_Comision() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes_Comision_Articulos.Porcen_ComisionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Comision' in table 'Representantes_Comision_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes_Comision_Articulos.Porcen_ComisionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Optional client code that may be DBNull. The getter throws when it is.
        ''' </summary>
        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRepresentantes_Comision_Articulos.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'Representantes_Comision_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepresentantes_Comision_Articulos.Codigo_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests Articulo for DBNull without the getter's exception.
        ''' </summary>
        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableRepresentantes_Comision_Articulos.ArticuloColumn)
        End Function

        ''' <summary>
        ''' Clears Articulo to DBNull.
        ''' </summary>
        Public Sub SetArticuloNull()
            Me(Me.tableRepresentantes_Comision_Articulos.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTarifaNull() As Boolean
            Return Me.IsNull(Me.tableRepresentantes_Comision_Articulos.TarifaColumn)
        End Function

        Public Sub SetTarifaNull()
            Me(Me.tableRepresentantes_Comision_Articulos.TarifaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when no percentage is stored for this article line.
        ''' </summary>
        Public Function IsPorcen_ComisionNull() As Boolean
            Return Me.IsNull(Me.tableRepresentantes_Comision_Articulos.Porcen_ComisionColumn)
        End Function

        ''' <summary>
        ''' Clears the percentage to DBNull, which differs from storing 0.
        ''' </summary>
        Public Sub SetPorcen_ComisionNull()
            Me(Me.tableRepresentantes_Comision_Articulos.Porcen_ComisionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests Codigo_Cliente for DBNull.
        ''' </summary>
        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableRepresentantes_Comision_Articulos.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableRepresentantes_Comision_Articulos.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data pairing the typed article-commission row with its DataRowAction.
    ''' </summary>
    Public Class Representantes_Comision_ArticulosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Representantes_Comision_ArticulosRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Row and action are stored once and exposed read-only.
        ''' </summary>
        Public Sub New(ByVal row As Representantes_Comision_ArticulosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Representantes_Comision_ArticulosRow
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
