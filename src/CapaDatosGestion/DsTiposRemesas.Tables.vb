Option Strict Off
Option Explicit On

' The typed DataSet DsTiposRemesas: the tables and columns its callers (CapaDatosProcesos's exporters and importers, the forms that
' bind it) name, in the designer's shape.
Partial Public Class DsTiposRemesas
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Field behind the Tipos_Remesas property. InitClass sets it once, and InitVars re-reads it by
    ''' name, so after cloning it refers to the clone's own table rather than to this set's table.
    ''' </summary>
    Private tableTipos_Remesas As Tipos_RemesasDataTable

    ''' <summary>
    ''' BeginInit and EndInit wrap InitClass so the set's name, settings and its single table are
    ''' built as one initialization. A new instance therefore already holds an empty Tipos_Remesas
    ''' table with both columns and the key on Codigo.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable(false) hides the table from the property grid. The Content setting tells designer
    ''' serialization to write the table's contents instead of assigning a new reference to this
    ''' read-only property.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tipos_Remesas() As Tipos_RemesasDataTable
        Get
            Return Me.tableTipos_Remesas
        End Get
    End Property

    ''' <summary>
    ''' Base cloning copies the schema but no rows, and the clone's field would not follow that
    ''' copy. InitVars therefore re-reads the table by name from the clone. The serialization mode
    ''' is copied explicitly so the clone serializes the same way.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsTiposRemesas = CType(MyBase.Clone,DsTiposRemesas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' The table is looked up by the fixed name "Tipos_Remesas". If no such table is present, the
    ''' field becomes Nothing and the column step is skipped. With initTable False only the table
    ''' field is refreshed, and the table's column fields keep whatever they held.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTipos_Remesas = CType(MyBase.Tables("Tipos_Remesas"),Tipos_RemesasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipos_Remesas) Is Nothing) Then
                Me.tableTipos_Remesas.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' DataSetName becomes the root element name in XML output. EnforceConstraints True makes the
    ''' unique key on Codigo apply on every add and edit. IncludeSchema embeds the full schema
    ''' whenever the set is serialized.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsTiposRemesas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTiposRemesas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTipos_Remesas = New Tipos_RemesasDataTable()
        MyBase.Tables.Add(Me.tableTipos_Remesas)
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events; handlers receive the row already cast to
    ''' Tipos_RemesasRow.
    ''' </summary>
    Public Delegate Sub Tipos_RemesasRowChangeEventHandler(ByVal sender As Object, ByVal e As Tipos_RemesasRowChangeEvent)

    Partial Public Class Tipos_RemesasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tipos_RemesasRow)
        ''' <summary>
        ''' The column objects are created in InitClass. Row accessors index by these objects rather
        ''' than by column name.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Tipos_Remesas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings only and creates no columns, so both column fields stay
        ''' Nothing until InitVars runs. CaseSensitive, Locale and Namespace are taken only where
        ''' they differ from the owning set's, so matching values keep following the set.
        ''' table.DataSet must not be Nothing here.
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

        ''' <summary>
        ''' Same value as Rows.Count, so rows marked Deleted but not yet accepted are still counted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Tipos_RemesasRow
            Get
                Return CType(Me.Rows(index),Tipos_RemesasRow)
            End Get
        End Property

        Public Event Tipos_RemesasRowChanging As Tipos_RemesasRowChangeEventHandler

        Public Event Tipos_RemesasRowChanged As Tipos_RemesasRowChangeEventHandler

        Public Event Tipos_RemesasRowDeleting As Tipos_RemesasRowChangeEventHandler

        Public Event Tipos_RemesasRowDeleted As Tipos_RemesasRowChangeEventHandler

        ''' <summary>
        ''' Attaches a row already built, typically one from NewTipos_RemesasRow. If its Codigo
        ''' duplicates an existing row, a ConstraintException is raised and the row stays detached.
        ''' </summary>
        Public Overloads Sub AddTipos_RemesasRow(ByVal row As Tipos_RemesasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values go into ItemArray in column order, Codigo then Descripcion, before the row is
        ''' attached. For example, a call with 1 and "A" followed by a call with 1 and "B" adds the
        ''' first row and throws ConstraintException on the second.
        ''' </summary>
        Public Overloads Function AddTipos_RemesasRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As Tipos_RemesasRow
            Dim rowTipos_RemesasRow As Tipos_RemesasRow = CType(Me.NewRow,Tipos_RemesasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowTipos_RemesasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTipos_RemesasRow)
            Return rowTipos_RemesasRow
        End Function

        ''' <summary>
        ''' Works because InitClass makes Codigo the primary key. Rows.Find returns Nothing when no
        ''' row holds the given Codigo, so check the result before using it.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Decimal) As Tipos_RemesasRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Tipos_RemesasRow)
        End Function

        ''' <summary>
        ''' The base clone builds a fresh instance through CreateInstance and applies this table's
        ''' schema to it. InitVars then re-reads both column fields by name so they point at the
        ''' clone's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tipos_RemesasDataTable = CType(MyBase.Clone,Tipos_RemesasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets base cloning and copying produce this typed table instead of a plain DataTable; the
        ''' casts in both Clone methods depend on this.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tipos_RemesasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        ''' <summary>
        ''' The last argument of UniqueConstraint makes Codigo the primary key, which FindByCodigo
        ''' relies on. Codigo is also made non-nullable, while Descripcion may hold DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached typed row, which joins the table only through AddTipos_RemesasRow or
        ''' Rows.Add.
        ''' </summary>
        Public Function NewTipos_RemesasRow() As Tipos_RemesasRow
            Return CType(Me.NewRow,Tipos_RemesasRow)
        End Function

        ''' <summary>
        ''' NewRow creates rows through this method, which is what makes the casts to
        ''' Tipos_RemesasRow in this class hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tipos_RemesasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tipos_RemesasRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so untyped listeners hear of a change before typed ones;
        ''' the three overrides below keep the same order.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Tipos_RemesasRowChanged(Me, New Tipos_RemesasRowChangeEvent(CType(e.Row,Tipos_RemesasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Tipos_RemesasRowChanging(Me, New Tipos_RemesasRowChangeEvent(CType(e.Row,Tipos_RemesasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Tipos_RemesasRowDeleted(Me, New Tipos_RemesasRowChangeEvent(CType(e.Row,Tipos_RemesasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Tipos_RemesasRowDeleting(Me, New Tipos_RemesasRowChangeEvent(CType(e.Row,Tipos_RemesasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove drops the row at once instead of marking it Deleted, so no pending delete is
        ''' left behind.
        ''' </summary>
        Public Sub RemoveTipos_RemesasRow(ByVal row As Tipos_RemesasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Tipos_RemesasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table, cached at construction so each accessor reaches its column object
        ''' directly.
        ''' </summary>
        Private tableTipos_Remesas As Tipos_RemesasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTipos_Remesas = CType(Me.Table,Tipos_RemesasDataTable)
        End Sub

        ''' <summary>
        ''' If Codigo holds DBNull, the cast fails and the InvalidCastException is rethrown as
        ''' StrongTypingException naming the column and table; call IsCodigoNull first on rows whose
        ''' key may be unset.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTipos_Remesas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Tipos_Remesas' is DBNull.", e)
                End Try
            End Get
            Set
                ' On an attached row, writing through the indexer rechecks Codigo's uniqueness, so
                ' a duplicate value raises ConstraintException.
                Me(Me.tableTipos_Remesas.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableTipos_Remesas.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableTipos_Remesas.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    ' Descripcion may hold DBNull; reading it then fails the same way as Codigo,
                    ' so check IsDescripcionNull first.
                    Return CType(Me(Me.tableTipos_Remesas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Tipos_Remesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipos_Remesas.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTipos_Remesas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableTipos_Remesas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data for the typed events: the affected row together with the DataRowAction taken from
    ''' the base event.
    ''' </summary>
    Public Class Tipos_RemesasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Tipos_RemesasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Tipos_RemesasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Tipos_RemesasRow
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
