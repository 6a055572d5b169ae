Option Strict Off
Option Explicit On

' Typed DataSet DsTarifas (billing rates, table Tarifas), which FormsBackOffice's TariffForm and FormsBasicos's
' PriceModificationForm bind and no file holds, written in the designer's shape from the columns they use.

Partial Public Class DsTarifas
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed handle to the only table in the set. InitVars rebinds it by name from the base Tables
    ''' collection, so after Clone or a removal it follows the collection rather than an earlier
    ''' object.
    ''' </summary>
    Private tableTarifas As TarifasDataTable

    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts at IncludeSchema, and
    ''' InitClass assigns the same value through the property, so every new instance begins with
    ''' IncludeSchema.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' The schema is built between BeginInit and EndInit, and only then is SchemaChanged hooked to
    ''' both base collections. The table that InitClass adds therefore never reaches the handler,
    ''' which reacts only to removals anyway.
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
    ''' Returns the field cached by InitClass or InitVars instead of searching Tables. Once the
    ''' Tarifas table is removed from the collection, SchemaChanged resets the field and this
    ''' property returns Nothing.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tarifas() As TarifasDataTable
        Get
            Return Me.tableTarifas
        End Get
    End Property

    ''' <summary>
    ''' Reads and writes only the local field, never the base implementation. That is why Clone
    ''' copies the value across to the new set explicitly.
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
    ''' Shadows only the declaration and hands back the same base collection. Tables added or
    ''' removed through it still raise the CollectionChanged event that SchemaChanged listens to.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Like Tables, this returns the base collection itself, so a relation removed through it also
    ''' runs SchemaChanged.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' The base DataSet calls this override when it rebuilds a derived set. It repeats the
    ''' constructor's schema build, but it does not attach the SchemaChanged handlers.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base Clone yields a DsTarifas holding its own tables. InitVars then rebinds the copy's
    ''' typed fields to those tables, and the mode is copied so the clone serializes the same way.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsTarifas = CType(MyBase.Clone,DsTarifas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand that rebinds both the table reference and the table's column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks the table up by the name "Tarifas". If it is missing, the field becomes Nothing and
    ''' the column rebinding is skipped. If a table of that name is not a TarifasDataTable, the
    ''' CType throws InvalidCastException. Passing False rebinds only the table reference.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTarifas = CType(MyBase.Tables("Tarifas"),TarifasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTarifas) Is Nothing) Then
                Me.tableTarifas.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the set's name and the namespace used in XML reads and writes. Turning on
    ''' EnforceConstraints makes Constraint1 on Codigo checked on every add. The one table is
    ''' created last.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsTarifas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTarifas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTarifas = New TarifasDataTable()
        MyBase.Tables.Add(Me.tableTarifas)
    End Sub

    ''' <summary>
    ''' Only Remove actions matter here. InitVars re-reads the table by name, so after Tarifas is
    ''' removed the field and the Tarifas property become Nothing rather than keeping a detached
    ''' table. Adds and refreshes are ignored.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events; the argument pairs the TarifasRow with the
    ''' base event's DataRowAction.
    ''' </summary>
    Public Delegate Sub TarifasRowChangeEventHandler(ByVal sender As Object, ByVal e As TarifasRowChangeEvent)

    Partial Public Class TarifasDataTable
        Inherits Global.System.Data.TypedTableBase(Of TarifasRow)

        ''' <summary>
        ''' InitClass sets the column fields when the table is built, and InitVars re-reads them by
        ''' name after cloning. The typed row properties index through them.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnObservaciones As Global.System.Data.DataColumn

        ''' <summary>
        ''' The name is assigned before InitClass because the DataSet's InitVars finds this table by
        ''' "Tarifas".
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Tarifas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings from an existing table. CaseSensitive, Locale and Namespace are taken
        ''' only when they differ from the owning DataSet's, so matching values stay inherited. The
        ''' source must belong to a DataSet, since table.DataSet is dereferenced, and no columns are
        ''' copied here.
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

        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count; Browsable(False) hides it from the property grid.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at that position. An index outside 0 to Count - 1 throws from the Rows
        ''' collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As TarifasRow
            Get
                Return CType(Me.Rows(index),TarifasRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised by OnRowChanging after the base handlers have run, with the row cast to
        ''' TarifasRow.
        ''' </summary>
        Public Event TarifasRowChanging As TarifasRowChangeEventHandler

        Public Event TarifasRowChanged As TarifasRowChangeEventHandler

        Public Event TarifasRowDeleting As TarifasRowChangeEventHandler

        Public Event TarifasRowDeleted As TarifasRowChangeEventHandler

        ''' <summary>
        ''' The row must come from NewTarifasRow on this table. A Codigo already present throws
        ''' ConstraintException through Constraint1, and a row whose Codigo is still DBNull is
        ''' refused because the column forbids nulls.
        ''' </summary>
        Public Overloads Sub AddTarifasRow(ByVal row As TarifasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' This works because Constraint1 was created as the primary key on Codigo. When no row
        ''' matches it returns Nothing; for example, with codes 1 to 5, FindByCodigo(7) gives
        ''' Nothing.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Decimal) As TarifasRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),TarifasRow)
        End Function

        ''' <summary>
        ''' As with the DataSet, the base copy gets its column fields rebound by name to its own
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TarifasDataTable = CType(MyBase.Clone,TarifasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base table calls this to create more instances of this typed class, as it does
        ''' during Clone.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TarifasDataTable()
        End Function

        ''' <summary>
        ''' Lookups by column name. A renamed or dropped column leaves its field Nothing, and the
        ''' row properties that use it then fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
        End Sub

        ''' <summary>
        ''' The columns are added in the order Codigo, Descripcion, Observaciones, which fixes the
        ''' positions in ItemArray. The True passed to UniqueConstraint makes Codigo the PrimaryKey
        ''' that FindByCodigo needs, and nulls are then forbidden on it.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached row whose columns all hold DBNull. It joins the table only through
        ''' AddTarifasRow.
        ''' </summary>
        Public Function NewTarifasRow() As TarifasRow
            Return CType(Me.NewRow,TarifasRow)
        End Function

        ''' <summary>
        ''' The base table calls this for every new row, so each row is a TarifasRow and the casts
        ''' in Item, NewTarifasRow and the events succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TarifasRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class to expect, matching what NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TarifasRow)
        End Function

        ''' <summary>
        ''' The base handlers run first, then the typed event receives the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TarifasRowChanged(Me, New TarifasRowChangeEvent(CType(e.Row,TarifasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TarifasRowChanging(Me, New TarifasRowChangeEvent(CType(e.Row,TarifasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TarifasRowDeleted(Me, New TarifasRowChangeEvent(CType(e.Row,TarifasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TarifasRowDeleting(Me, New TarifasRowChangeEvent(CType(e.Row,TarifasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove drops the row outright, the same as Delete followed by AcceptChanges, so the
        ''' row is not left in Deleted state for a later update.
        ''' </summary>
        Public Sub RemoveTarifasRow(ByVal row As TarifasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TarifasRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning typed table, cached at construction so each property can reach its column
        ''' object.
        ''' </summary>
        Private tableTarifas As TarifasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTarifas = CType(Me.Table,TarifasDataTable)
        End Sub

        ''' <summary>
        ''' Reading DBNull makes the Decimal conversion throw InvalidCastException, which is
        ''' rethrown as StrongTypingException. A new row reads this way until Codigo is set.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Tarifas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Call IsDescripcionNull before reading, because a DBNull value surfaces as
        ''' StrongTypingException rather than Nothing.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Tarifas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same null rule as Descripcion; pair it with IsObservacionesNull.
        ''' </summary>
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'Tarifas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.ObservacionesColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.DescripcionColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull.Value, which this column accepts but which the Descripcion getter then
        ''' refuses to read.
        ''' </summary>
        Public Sub SetDescripcionNull()
            Me(Me.tableTarifas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.ObservacionesColumn)
        End Function

        Public Sub SetObservacionesNull()
            Me(Me.tableTarifas.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event arguments that pair the affected row with the base DataRowAction; for example, a
    ''' successful AddTarifasRow arrives with Add.
    ''' </summary>
    Public Class TarifasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TarifasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TarifasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TarifasRow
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
