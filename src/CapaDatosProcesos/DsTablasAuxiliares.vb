Option Strict Off
Option Explicit On

' DsTablasAuxiliares: a typed DataSet, written in the designer's
' own shape. SelectorCampos (in memory) lists the fields a section of an export template may carry:
' its section (Tabla), the column (Campo) and its caption (Nombre), as Config_Export_Lineas stores them.

Partial Public Class DsTablasAuxiliares
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the SelectorCampos table. InitClass sets it, and InitVars reads it again
    ''' by name after a clone or whenever SchemaChanged sees a table or relation removed.
    ''' </summary>
    Private tableSelectorCampos As SelectorCamposDataTable

    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode, starting at IncludeSchema. The
    ''' base property is bypassed, so this field alone decides what the property reports.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the schema first, then hooks SchemaChanged to both the Tables and Relations
    ''' collections. Because the handler is attached after InitClass, adding the table during
    ''' construction triggers no call.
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
    ''' Returns the cached field. It becomes Nothing once the SelectorCampos table is removed,
    ''' because SchemaChanged then rereads Tables by name.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SelectorCampos() As SelectorCamposDataTable
        Get
            Return Me.tableSelectorCampos
        End Get
    End Property

    ''' <summary>
    ''' Reads and writes only the backing field. InitClass and Clone both assign through this
    ''' property.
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
    ''' Returns the same collection as the base. The Relations property below follows the same
    ''' pattern.
    ''' </summary>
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
    ''' Rebuilds the schema through the same InitClass steps the constructor takes, inside BeginInit
    ''' and EndInit, but it attaches no SchemaChanged handler.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base Clone does not carry the cached fields across, so InitVars rebinds the table and
    ''' column fields to the copy's own table found by name. The serialization mode is copied
    ''' explicitly.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsTablasAuxiliares = CType(MyBase.Clone,DsTablasAuxiliares)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Convenience overload that refreshes both the table field and its column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' CType throws if a table named SelectorCampos exists but is not the typed class. If none
    ''' exists, the field becomes Nothing and the column step is skipped. With initTable False the
    ''' column fields are left as they were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSelectorCampos = CType(MyBase.Tables("SelectorCampos"),SelectorCamposDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSelectorCampos) Is Nothing) Then
                Me.tableSelectorCampos.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Creates the single table after setting the DataSet name, XML prefix, namespace and
    ''' constraint checking. No key or unique constraint is added, so the same Tabla and Campo pair
    ''' can appear in more than one row.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsTablasAuxiliares"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTablasAuxiliares.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSelectorCampos = New SelectorCamposDataTable()
        MyBase.Tables.Add(Me.tableSelectorCampos)
    End Sub

    ''' <summary>
    ''' Only Remove actions trigger a rebind; Add and Refresh are ignored. Removing a relation or
    ''' another table leaves the field on the same table, while removing SelectorCampos itself sets
    ''' it to Nothing.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed SelectorCampos row events.
    ''' </summary>
    Public Delegate Sub SelectorCamposRowChangeEventHandler(ByVal sender As Object, ByVal e As SelectorCamposRowChangeEvent)

    Partial Public Class SelectorCamposDataTable
        Inherits Global.System.Data.TypedTableBase(Of SelectorCamposRow)

        ''' <summary>
        ''' Cached column objects. InitClass fills them, InitVars reads them again by name after a
        ''' clone, and the row accessors index by them.
        ''' </summary>
        Private columnTabla As Global.System.Data.DataColumn

        Private columnCampo As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SelectorCampos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings but creates no columns. CaseSensitive, Locale and Namespace
        ''' are taken only when they differ from the source's DataSet. The source table must belong
        ''' to a DataSet.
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
        ''' Returns the cached column, or Nothing if InitVars found no column named Tabla.
        ''' </summary>
        Public ReadOnly Property TablaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTabla
            End Get
        End Property

        Public ReadOnly Property CampoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampo
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count, rows marked Deleted included until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Access by position, cast to the typed row; an index outside 0 to Count-1 makes Rows
        ''' throw.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As SelectorCamposRow
            Get
                Return CType(Me.Rows(index),SelectorCamposRow)
            End Get
        End Property

        Public Event SelectorCamposRowChanging As SelectorCamposRowChangeEventHandler

        Public Event SelectorCamposRowChanged As SelectorCamposRowChangeEventHandler

        Public Event SelectorCamposRowDeleting As SelectorCamposRowChangeEventHandler

        Public Event SelectorCamposRowDeleted As SelectorCamposRowChangeEventHandler

        ''' <summary>
        ''' Rows.Add throws for a row that already belongs to this or another table.
        ''' </summary>
        Public Overloads Sub AddSelectorCamposRow(ByVal row As SelectorCamposRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values go into ItemArray in the column order InitClass set: Tabla, Campo, Nombre. For
        ''' example, (2, "Precio", "Price") gives Tabla 2, Campo "Precio" and Nombre "Price".
        ''' Rows.Add then raises RowChanging and RowChanged with the Add action.
        ''' </summary>
        Public Overloads Function AddSelectorCamposRow(ByVal Tabla As Decimal, ByVal Campo As String, ByVal Nombre As String) As SelectorCamposRow
            Dim rowSelectorCamposRow As SelectorCamposRow = CType(Me.NewRow,SelectorCamposRow)
            Dim columnValuesArray() As Object = New Object() {Tabla, Campo, Nombre}
            rowSelectorCamposRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSelectorCamposRow)
            Return rowSelectorCamposRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SelectorCamposDataTable = CType(MyBase.Clone,SelectorCamposDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SelectorCamposDataTable()
        End Function

        ''' <summary>
        ''' Each lookup is by name; a missing name leaves that field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnTabla = MyBase.Columns("Tabla")
            Me.columnCampo = MyBase.Columns("Campo")
            Me.columnNombre = MyBase.Columns("Nombre")
        End Sub

        ''' <summary>
        ''' Three plain element columns with no default value, so a value left unset stays DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnTabla = New Global.System.Data.DataColumn("Tabla", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTabla)
            Me.columnCampo = New Global.System.Data.DataColumn("Campo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampo)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
        End Sub

        ''' <summary>
        ''' Returns a detached row with all three columns DBNull; it joins the table only through
        ''' AddSelectorCamposRow.
        ''' </summary>
        Public Function NewSelectorCamposRow() As SelectorCamposRow
            Return CType(Me.NewRow,SelectorCamposRow)
        End Function

        ''' <summary>
        ''' Ensures every row the base creates, including clones and loaded data, is a
        ''' SelectorCamposRow, which the unchecked casts in the event overrides rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SelectorCamposRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SelectorCamposRow)
        End Function

        ''' <summary>
        ''' The base event is raised first, so untyped handlers run before typed ones; the same
        ''' order holds for the other three overrides.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SelectorCamposRowChanged(Me, New SelectorCamposRowChangeEvent(CType(e.Row,SelectorCamposRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SelectorCamposRowChanging(Me, New SelectorCamposRowChangeEvent(CType(e.Row,SelectorCamposRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SelectorCamposRowDeleted(Me, New SelectorCamposRowChangeEvent(CType(e.Row,SelectorCamposRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SelectorCamposRowDeleting(Me, New SelectorCamposRowChangeEvent(CType(e.Row,SelectorCamposRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted, and throws for a row not in
        ''' this table.
        ''' </summary>
        Public Sub RemoveSelectorCamposRow(ByVal row As SelectorCamposRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SelectorCamposRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owning table, cached when the row is built for the accessors below.
        ''' </summary>
        Private tableSelectorCampos As SelectorCamposDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSelectorCampos = CType(Me.Table,SelectorCamposDataTable)
        End Sub

        ''' <summary>
        ''' DBNull cannot become a Decimal, so reading a null Tabla throws StrongTypingException;
        ''' check IsTablaNull first. Assigning Nothing stores 0, not null.
        ''' </summary>
        Public Property Tabla() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSelectorCampos.TablaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tabla' in table 'SelectorCampos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectorCampos.TablaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A null Campo throws on read instead of returning Nothing; check IsCampoNull first.
        ''' </summary>
        Public Property Campo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectorCampos.CampoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Campo' in table 'SelectorCampos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectorCampos.CampoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same rule as Campo: a null Nombre throws StrongTypingException on read.
        ''' </summary>
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectorCampos.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'SelectorCampos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectorCampos.NombreColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Tabla holds DBNull, as it does in every newly made row.
        ''' </summary>
        Public Function IsTablaNull() As Boolean
            Return Me.IsNull(Me.tableSelectorCampos.TablaColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull; the Decimal setter cannot empty the column because Nothing becomes 0.
        ''' </summary>
        Public Sub SetTablaNull()
            Me(Me.tableSelectorCampos.TablaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCampoNull() As Boolean
            Return Me.IsNull(Me.tableSelectorCampos.CampoColumn)
        End Function

        Public Sub SetCampoNull()
            Me(Me.tableSelectorCampos.CampoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableSelectorCampos.NombreColumn)
        End Function

        Public Sub SetNombreNull()
            Me(Me.tableSelectorCampos.NombreColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument holding the typed row and action exactly as the table's On... overrides pass
    ''' them.
    ''' </summary>
    Public Class SelectorCamposRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SelectorCamposRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SelectorCamposRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SelectorCamposRow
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
