Option Strict Off
Option Explicit On

' Typed DataSet DsUsuariosHuella, written in the designer's own shape;
' its tables and columns are those the POS's UserFingerprintForm bind and read.

Partial Public Class DsUsuariosHuella
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed handle to the set's only table. InitVars reassigns it by looking up the name
    ''' "Usuarios_Huella" in MyBase.Tables, so it becomes Nothing if that table is removed.
    ''' </summary>
    Private tableUsuarios_Huella As Usuarios_HuellaDataTable

    ''' <summary>
    ''' Backing field for the SchemaSerializationMode override. IncludeSchema makes serialized data
    ''' carry its own schema.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' The table is created and added inside BeginInit/EndInit before SchemaChanged is attached, so
    ''' that first add never reaches InitVars. Only later changes to Tables or Relations do.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' A single handler serves both the Tables and Relations collections.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The property is hidden from the property grid, and the designer serializes the table's
    ''' contents rather than the reference.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Usuarios_Huella() As Usuarios_HuellaDataTable
        Get
            Return Me.tableUsuarios_Huella
        End Get
    End Property

    ''' <summary>
    ''' The value lives in a local field. Clone copies it onto the copy explicitly, so a copy keeps
    ''' this set's mode instead of the one its own construction set.
    ''' </summary>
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
    ''' The base DataSet calls this hook to build a derived set's schema. It runs the same InitClass
    ''' as the constructor, wrapped in BeginInit/EndInit.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' MyBase.Clone gives a copy of the same typed class. InitVars then rebinds the copy's typed
    ''' table and column fields by name to the table in the copy's own Tables collection, so typed
    ''' access on the copy never reaches this set's table.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsUsuariosHuella = CType(MyBase.Clone,DsUsuariosHuella)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' This form always rebinds the column fields as well as the table field.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' With initTable False, only the table field is refreshed and the column fields keep their
    ''' current references.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A missing name yields Nothing. A table under this name that is not a
        ' Usuarios_HuellaDataTable makes CType throw InvalidCastException.
        Me.tableUsuarios_Huella = CType(MyBase.Tables("Usuarios_Huella"),Usuarios_HuellaDataTable)
        If (initTable = true) Then
            ' The guard skips column rebinding once the table has been removed.
            If (Not (Me.tableUsuarios_Huella) Is Nothing) Then
                Me.tableUsuarios_Huella.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' EnforceConstraints True makes the table's unique key on Num_Persona checked as rows are
    ''' added or changed.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsUsuariosHuella"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsUsuariosHuella.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableUsuarios_Huella = New Usuarios_HuellaDataTable()
        MyBase.Tables.Add(Me.tableUsuarios_Huella)
    End Sub

    ''' <summary>
    ''' Only Remove actions trigger a rebind; adds and refreshes are ignored.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' This delegate is the shared signature of the four typed row events below.
    ''' </summary>
    Public Delegate Sub Usuarios_HuellaRowChangeEventHandler(ByVal sender As Object, ByVal e As Usuarios_HuellaRowChangeEvent)

    Partial Public Class Usuarios_HuellaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Usuarios_HuellaRow)

        ''' <summary>
        ''' Set by InitClass on construction and refreshed by InitVars after Clone. The three column
        ''' fields are the only path the row accessors use to reach column values.
        ''' </summary>
        Private columnNum_Persona As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnNivel As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Usuarios_Huella"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' The argument must belong to a DataSet, or reading table.DataSet throws
        ''' NullReferenceException. CaseSensitive, Locale and Namespace are copied only when they
        ''' differ from that DataSet's, so otherwise they keep following the owning set.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. For example, "es-MX" against "en-US" differs,
            ' so the table's own locale is kept.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Num_PersonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Persona
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property NivelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based, and an index outside 0 to Count-1 fails inside Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Usuarios_HuellaRow
            Get
                Return CType(Me.Rows(index),Usuarios_HuellaRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides below, each after the base
        ''' handler has run.
        ''' </summary>
        Public Event Usuarios_HuellaRowChanging As Usuarios_HuellaRowChangeEventHandler

        Public Event Usuarios_HuellaRowChanged As Usuarios_HuellaRowChangeEventHandler

        Public Event Usuarios_HuellaRowDeleting As Usuarios_HuellaRowChangeEventHandler

        Public Event Usuarios_HuellaRowDeleted As Usuarios_HuellaRowChangeEventHandler

        Public Overloads Sub AddUsuarios_HuellaRow(ByVal row As Usuarios_HuellaRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values are assigned by position in the column order InitClass sets: Num_Persona, Nombre,
        ''' Nivel. For example, (7, "X", 2) fills those columns in turn. A second row with
        ''' Num_Persona 7 is rejected with ConstraintException by the unique key.
        ''' </summary>
        Public Overloads Function AddUsuarios_HuellaRow(ByVal Num_Persona As Decimal, ByVal Nombre As String, ByVal Nivel As Decimal) As Usuarios_HuellaRow
            Dim rowUsuarios_HuellaRow As Usuarios_HuellaRow = CType(Me.NewRow,Usuarios_HuellaRow)
            Dim columnValuesArray() As Object = New Object() {Num_Persona, Nombre, Nivel}
            rowUsuarios_HuellaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUsuarios_HuellaRow)
            Return rowUsuarios_HuellaRow
        End Function

        ''' <summary>
        ''' Rows.Find needs a primary key, which the UniqueConstraint created as primary key in
        ''' InitClass supplies. It returns Nothing when no row has that number.
        ''' </summary>
        Public Function FindByNum_Persona(ByVal Num_Persona As Decimal) As Usuarios_HuellaRow
            Return CType(Me.Rows.Find(New Object() {Num_Persona}),Usuarios_HuellaRow)
        End Function

        ''' <summary>
        ''' After the base copies the structure, InitVars points the copy's column fields at the
        ''' copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Usuarios_HuellaDataTable = CType(MyBase.Clone,Usuarios_HuellaDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this when it needs a new table of the same typed class, for example
        ''' while cloning.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Usuarios_HuellaDataTable()
        End Function

        ''' <summary>
        ''' Each lookup by a missing column name leaves that field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNum_Persona = MyBase.Columns("Num_Persona")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnNivel = MyBase.Columns("Nivel")
        End Sub

        ''' <summary>
        ''' The order in which columns are added fixes the ItemArray positions that
        ''' AddUsuarios_HuellaRow relies on.
        ''' </summary>
        Private Sub InitClass()
            Me.columnNum_Persona = New Global.System.Data.DataColumn("Num_Persona", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Persona)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnNivel = New Global.System.Data.DataColumn("Nivel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel)
            ' The final True marks Num_Persona as the primary key, which FindByNum_Persona depends
            ' on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNum_Persona}, true))
            Me.columnNum_Persona.AllowDBNull = false
            Me.columnNum_Persona.Unique = true
        End Sub

        Public Function NewUsuarios_HuellaRow() As Usuarios_HuellaRow
            Return CType(Me.NewRow,Usuarios_HuellaRow)
        End Function

        ''' <summary>
        ''' This override makes NewRow and NewUsuarios_HuellaRow produce Usuarios_HuellaRow
        ''' instances, so the casts elsewhere hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Usuarios_HuellaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Usuarios_HuellaRow)
        End Function

        ''' <summary>
        ''' The base runs first, so untyped RowChanged handlers fire before the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Usuarios_HuellaRowChanged(Me, New Usuarios_HuellaRowChangeEvent(CType(e.Row,Usuarios_HuellaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Usuarios_HuellaRowChanging(Me, New Usuarios_HuellaRowChangeEvent(CType(e.Row,Usuarios_HuellaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Usuarios_HuellaRowDeleted(Me, New Usuarios_HuellaRowChangeEvent(CType(e.Row,Usuarios_HuellaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Usuarios_HuellaRowDeleting(Me, New Usuarios_HuellaRowChangeEvent(CType(e.Row,Usuarios_HuellaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection immediately, unlike marking it deleted,
        ''' so no pending deletion is left to accept or reject.
        ''' </summary>
        Public Sub RemoveUsuarios_HuellaRow(ByVal row As Usuarios_HuellaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Usuarios_HuellaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table is cached at construction so every accessor reaches its column objects
        ''' without casting Me.Table again.
        ''' </summary>
        Private tableUsuarios_Huella As Usuarios_HuellaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUsuarios_Huella = CType(Me.Table,Usuarios_HuellaDataTable)
        End Sub

        ''' <summary>
        ''' There is no DBNull guard because the column disallows nulls. A new row not yet given a
        ''' number fails the cast with a plain InvalidCastException.
        ''' </summary>
        Public Property Num_Persona() As Decimal
            Get
                Return CType(Me(Me.tableUsuarios_Huella.Num_PersonaColumn),Decimal)
            End Get
            Set
                Me(Me.tableUsuarios_Huella.Num_PersonaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull value makes the cast fail, and that failure is rethrown as
        ''' StrongTypingException. Callers should test IsNombreNull first.
        ''' </summary>
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsuarios_Huella.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Usuarios_Huella' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsuarios_Huella.NombreColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This getter has the same DBNull rule as Nombre; test IsNivelNull before reading.
        ''' </summary>
        Public Property Nivel() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUsuarios_Huella.NivelColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nivel' in table 'Usuarios_Huella' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsuarios_Huella.NivelColumn) = value
            End Set
        End Property

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableUsuarios_Huella.NombreColumn)
        End Function

        ''' <summary>
        ''' Storing DBNull is allowed because Nombre keeps the default AllowDBNull.
        ''' </summary>
        Public Sub SetNombreNull()
            Me(Me.tableUsuarios_Huella.NombreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNivelNull() As Boolean
            Return Me.IsNull(Me.tableUsuarios_Huella.NivelColumn)
        End Function

        ''' <summary>
        ''' After this call, reading Nivel throws StrongTypingException until a value is set again.
        ''' </summary>
        Public Sub SetNivelNull()
            Me(Me.tableUsuarios_Huella.NivelColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' The event arguments pair the affected typed row with the DataRowAction the base table
    ''' reported.
    ''' </summary>
    Public Class Usuarios_HuellaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Usuarios_HuellaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Usuarios_HuellaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Usuarios_HuellaRow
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
