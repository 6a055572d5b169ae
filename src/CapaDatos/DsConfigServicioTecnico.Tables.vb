Option Strict Off
Option Explicit On

' Typed DataSet DsConfigServicioTecnico, written in the designer's own shape;
' its tables and columns are those the POS's TechnicalServiceConfigForm bind and read.

Partial Public Class DsConfigServicioTecnico
    Inherits Global.System.Data.DataSet

    Private tableDtConfigServTec As DtConfigServTecDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' The same handler watches both the Tables and Relations collections. It only acts on
        ' removals, so the cached table field is reset if the table is taken out of the set.
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable(false) keeps the table out of property grids. Content visibility makes designers
    ''' serialize the table's contents rather than the property reference.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtConfigServTec() As DtConfigServTecDataTable
        Get
            ' Returns the field cached by InitClass or InitVars. After the table has been removed
            ' from Tables, this is Nothing.
            Return Me.tableDtConfigServTec
        End Get
    End Property

    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            ' The value is only stored here. Clone copies it onto the new set so both serialize
            ' the schema the same way.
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
    ''' Rebuilds the table and columns the way the constructor does, but without attaching
    ''' SchemaChanged. Instances set up through this path do not reset the cached table on removal.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base Clone copies the schema into a new typed instance. InitVars then re-reads the table
    ''' and its columns by name, so the clone's cached fields point at its own objects and not at
    ''' this set's.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConfigServicioTecnico = CType(MyBase.Clone,DsConfigServicioTecnico)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks the table up by the name "DtConfigServTec". If no table has that name, the field
    ''' becomes Nothing and column refresh is skipped. If a table with that name is not of the typed
    ''' class, the CType throws InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDtConfigServTec = CType(MyBase.Tables("DtConfigServTec"),DtConfigServTecDataTable)
        ' Passing False refreshes only the table reference and leaves the table's cached column
        ' fields as they are.
        If (initTable = true) Then
            If (Not (Me.tableDtConfigServTec) Is Nothing) Then
                Me.tableDtConfigServTec.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigServicioTecnico"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigServicioTecnico.xsd"
        ' With constraints enforced, adding a second row whose Codigo is already present fails at
        ' once. For example, two rows with Codigo 5 raise a ConstraintException instead of being
        ' stored.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDtConfigServTec = New DtConfigServTecDataTable()
        ' The table must be added to MyBase.Tables here. InitVars and FindByCodigo work against
        ' that collection, not the field alone.
        MyBase.Tables.Add(Me.tableDtConfigServTec)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter. Add and Refresh actions are ignored, because the field already
        ' points at the table InitClass created.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events. It receives the row already cast to
    ''' DtConfigServTecRow.
    ''' </summary>
    Public Delegate Sub DtConfigServTecRowChangeEventHandler(ByVal sender As Object, ByVal e As DtConfigServTecRowChangeEvent)

    Partial Public Class DtConfigServTecDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtConfigServTecRow)

        ''' <summary>
        ''' Column references are cached so that every row accessor reaches its column directly
        ''' instead of looking it up by name on each read or write.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnActivo As Global.System.Data.DataColumn

        Private columnTitulo_Boton As Global.System.Data.DataColumn

        Private columnTexto As Global.System.Data.DataColumn

        Private columnRuta_Imagen As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtConfigServTec"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Builds a typed shell around an existing table's settings without adding any columns. It
        ''' reads table.DataSet, so the table passed in must belong to a DataSet. Case sensitivity,
        ''' locale and namespace are copied only when they differ from the DataSet's; otherwise the
        ''' inherited values stay in force.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, for example "es-ES" against "es-ES",
            ' rather than by object identity.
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

        Public ReadOnly Property ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivo
            End Get
        End Property

        Public ReadOnly Property Titulo_BotonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitulo_Boton
            End Get
        End Property

        Public ReadOnly Property TextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto
            End Get
        End Property

        Public ReadOnly Property Ruta_ImagenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Imagen
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same number as Rows.Count, including rows that are marked Deleted but not yet
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtConfigServTecRow
            Get
                ' An index outside 0 to Count - 1 fails inside Rows with the collection's own
                ' exception. The cast succeeds because NewRowFromBuilder only creates
                ' DtConfigServTecRow instances.
                Return CType(Me.Rows(index),DtConfigServTecRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, each after the base
        ''' handler has run.
        ''' </summary>
        Public Event DtConfigServTecRowChanging As DtConfigServTecRowChangeEventHandler

        Public Event DtConfigServTecRowChanged As DtConfigServTecRowChangeEventHandler

        Public Event DtConfigServTecRowDeleting As DtConfigServTecRowChangeEventHandler

        Public Event DtConfigServTecRowDeleted As DtConfigServTecRowChangeEventHandler

        Public Overloads Sub AddDtConfigServTecRow(ByVal row As DtConfigServTecRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds the row, fills it through ItemArray and adds it in one call. The primary key is
        ''' checked on Rows.Add, so a duplicate Codigo throws and the row is not added.
        ''' </summary>
        Public Overloads Function AddDtConfigServTecRow(ByVal Codigo As Decimal, ByVal Activo As Boolean, ByVal Titulo_Boton As String, ByVal Texto As String, ByVal Ruta_Imagen As String) As DtConfigServTecRow
            Dim rowDtConfigServTecRow As DtConfigServTecRow = CType(Me.NewRow,DtConfigServTecRow)
            ' The array order must match the column order set up in InitClass: Codigo, Activo,
            ' Titulo_Boton, Texto, Ruta_Imagen.
            Dim columnValuesArray() As Object = New Object() {Codigo, Activo, Titulo_Boton, Texto, Ruta_Imagen}
            rowDtConfigServTecRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtConfigServTecRow)
            Return rowDtConfigServTecRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As DtConfigServTecRow
            ' Rows.Find searches on the primary key set by Constraint1. FindByCodigo(3) returns
            ' the row whose Codigo is 3, or Nothing when no such row exists.
            Return CType(Me.Rows.Find(New Object() {Codigo}),DtConfigServTecRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtConfigServTecDataTable = CType(MyBase.Clone,DtConfigServTecDataTable)
            ' Re-binds the cached column fields to the clone's own columns. Without this, its row
            ' accessors would read columns of the original table.
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Base operations such as Clone and Copy call this, which is how their results come out as
        ''' the typed table rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtConfigServTecDataTable()
        End Function

        ''' <summary>
        ''' Columns are looked up by name. A column that is missing leaves its field Nothing, and
        ''' later reads through that field then fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnActivo = MyBase.Columns("Activo")
            Me.columnTitulo_Boton = MyBase.Columns("Titulo_Boton")
            Me.columnTexto = MyBase.Columns("Texto")
            Me.columnRuta_Imagen = MyBase.Columns("Ruta_Imagen")
        End Sub

        Private Sub InitClass()
            ' Each column has no expression and is mapped as an XML element when the set is
            ' written as XML.
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnActivo = New Global.System.Data.DataColumn("Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivo)
            Me.columnTitulo_Boton = New Global.System.Data.DataColumn("Titulo_Boton", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitulo_Boton)
            Me.columnTexto = New Global.System.Data.DataColumn("Texto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto)
            Me.columnRuta_Imagen = New Global.System.Data.DataColumn("Ruta_Imagen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Imagen)
            ' The final True makes this constraint the table's primary key on Codigo. That key is
            ' what FindByCodigo and the duplicate check depend on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            ' A primary key already refuses nulls and duplicates. These two lines put the same
            ' rules on the column itself, so they show up in the column's own properties.
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
        End Sub

        Public Function NewDtConfigServTecRow() As DtConfigServTecRow
            Return CType(Me.NewRow,DtConfigServTecRow)
        End Function

        ''' <summary>
        ''' This override makes NewRow, and so NewDtConfigServTecRow and both Add methods, produce
        ''' typed rows.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtConfigServTecRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtConfigServTecRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The base event runs first, then the typed event is raised for the same change, with
            ' the row cast and the action passed on unchanged.
            RaiseEvent DtConfigServTecRowChanged(Me, New DtConfigServTecRowChangeEvent(CType(e.Row,DtConfigServTecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtConfigServTecRowChanging(Me, New DtConfigServTecRowChangeEvent(CType(e.Row,DtConfigServTecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtConfigServTecRowDeleted(Me, New DtConfigServTecRowChangeEvent(CType(e.Row,DtConfigServTecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtConfigServTecRowDeleting(Me, New DtConfigServTecRowChangeEvent(CType(e.Row,DtConfigServTecRow), e.Action))
        End Sub

        Public Sub RemoveDtConfigServTecRow(ByVal row As DtConfigServTecRow)
            ' Rows.Remove takes the row out at once instead of marking it Deleted, so no pending
            ' deletion remains to be sent on a later update.
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtConfigServTecRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached in the row's constructor, so every property below reaches the columns through the
        ''' owning typed table.
        ''' </summary>
        Private tableDtConfigServTec As DtConfigServTecDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtConfigServTec = CType(Me.Table,DtConfigServTecDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                ' There is no DBNull check here, because the column forbids nulls once the row is
                ' in the table. A new row that has not been filled yet still holds DBNull, and
                ' reading it then throws InvalidCastException directly.
                Return CType(Me(Me.tableDtConfigServTec.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableDtConfigServTec.CodigoColumn) = value
            End Set
        End Property

        Public Property Activo() As Boolean
            Get
                Try 
                    ' A DBNull value fails the cast and is rethrown as StrongTypingException.
                    ' Callers should test IsActivoNull before reading.
                    Return CType(Me(Me.tableDtConfigServTec.ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activo' in table 'DtConfigServTec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtConfigServTec.ActivoColumn) = value
            End Set
        End Property

        Public Property Titulo_Boton() As String
            Get
                Try 
                    ' The same DBNull rule applies to this string column. An empty string reads
                    ' back normally; only DBNull throws.
                    Return CType(Me(Me.tableDtConfigServTec.Titulo_BotonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Titulo_Boton' in table 'DtConfigServTec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtConfigServTec.Titulo_BotonColumn) = value
            End Set
        End Property

        Public Property Texto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtConfigServTec.TextoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto' in table 'DtConfigServTec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtConfigServTec.TextoColumn) = value
            End Set
        End Property

        Public Property Ruta_Imagen() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtConfigServTec.Ruta_ImagenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Imagen' in table 'DtConfigServTec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtConfigServTec.Ruta_ImagenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True when Activo holds DBNull. This is the only way to read the column without
        ''' risking the StrongTypingException above.
        ''' </summary>
        Public Function IsActivoNull() As Boolean
            Return Me.IsNull(Me.tableDtConfigServTec.ActivoColumn)
        End Function

        Public Sub SetActivoNull()
            ' Stores DBNull explicitly, which the typed setter cannot do because it only takes a
            ' Boolean.
            Me(Me.tableDtConfigServTec.ActivoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTitulo_BotonNull() As Boolean
            Return Me.IsNull(Me.tableDtConfigServTec.Titulo_BotonColumn)
        End Function

        Public Sub SetTitulo_BotonNull()
            ' Clearing the title this way leaves a value that Titulo_Boton cannot read back; use
            ' IsTitulo_BotonNull to check for it.
            Me(Me.tableDtConfigServTec.Titulo_BotonColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTextoNull() As Boolean
            Return Me.IsNull(Me.tableDtConfigServTec.TextoColumn)
        End Function

        Public Sub SetTextoNull()
            Me(Me.tableDtConfigServTec.TextoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRuta_ImagenNull() As Boolean
            Return Me.IsNull(Me.tableDtConfigServTec.Ruta_ImagenColumn)
        End Function

        Public Sub SetRuta_ImagenNull()
            Me(Me.tableDtConfigServTec.Ruta_ImagenColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Carries the typed row and the change action to the four DtConfigServTec events. Both are set
    ''' once in the constructor and are read-only afterwards.
    ''' </summary>
    Public Class DtConfigServTecRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtConfigServTecRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtConfigServTecRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtConfigServTecRow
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
