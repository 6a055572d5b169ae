Option Strict Off
Option Explicit On

' Typed DataSet DsFamilias of the stock data layer: the article families (Familias), written in the designer's own shape
' from the columns the stock summaries of CapaDatosProcesos read and write.

Partial Public Class DsFamilias
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the Familias table in Tables. InitVars re-reads it by name after Clone
    ''' or after a removal from Tables, so it becomes Nothing when no table named Familias is left.
    ''' </summary>
    Private tableFamilias As FamiliasDataTable

    ''' <summary>
    ''' Backs the overridden SchemaSerializationMode. It starts at IncludeSchema, and InitClass
    ''' assigns the same value again, so a new instance writes its schema unless a caller changes
    ''' the mode.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the Familias table, its columns and its
        ' constraint are set up as one initialisation.
        Me.BeginInit
        Me.InitClass
        ' One handler watches both Tables and Relations. It is attached after InitClass, so the
        ' Tables.Add done there never reaches SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field, not a lookup in Tables. After the Familias table is removed this
    ''' returns Nothing, and adding a table back does not restore it, because SchemaChanged reacts
    ''' only to removals.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Familias() As FamiliasDataTable
        Get
            Return Me.tableFamilias
        End Get
    End Property

    ''' <summary>
    ''' The value lives in a private field rather than in the base class, which is why Clone copies
    ''' it onto the new instance by hand.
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
    ''' Repeats the constructor's BeginInit, InitClass and EndInit sequence but attaches no
    ''' collection handlers, so SchemaChanged is wired only by the public constructor.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' MyBase.Clone yields a DsFamilias with the same schema and no rows. InitVars then points
        ' tableFamilias and its column fields at the clone's own table.
        Dim cln As DsFamilias = CType(MyBase.Clone,DsFamilias)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' The parameterless form always refreshes the table's column fields as well.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' With initTable False only the table field is refreshed. If Tables has no table named
    ''' Familias, the field becomes Nothing and the column refresh is skipped instead of throwing.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFamilias = CType(MyBase.Tables("Familias"),FamiliasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFamilias) Is Nothing) Then
                Me.tableFamilias.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsFamilias"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsFamilias.xsd"
        ' EnforceConstraints True makes the Codigo key and its non-null rule apply on every row
        ' add and change in this DataSet.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFamilias = New FamiliasDataTable()
        MyBase.Tables.Add(Me.tableFamilias)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only Remove actions matter. Removing any table or relation, not just Familias, re-reads
        ' the cached table. Add and Refresh actions leave it as it is.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature shared by the four row events of FamiliasDataTable. Handlers receive the typed row
    ''' and the DataRowAction reported by the underlying DataTable event.
    ''' </summary>
    Public Delegate Sub FamiliasRowChangeEventHandler(ByVal sender As Object, ByVal e As FamiliasRowChangeEvent)

    Partial Public Class FamiliasDataTable
        Inherits Global.System.Data.TypedTableBase(Of FamiliasRow)

        ''' <summary>
        ''' The column fields are created by InitClass and re-read by name in InitVars. Every row
        ''' accessor reads its column through one of them.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnFamilia_ZensalixAlimentacio As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            ' TableName is the name DsFamilias.InitVars looks up, so it must stay Familias for the
            ' DataSet's cached field to find this table.
            Me.TableName = "Familias"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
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

        Public ReadOnly Property Familia_ZensalixAlimentacioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamilia_ZensalixAlimentacio
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not been accepted
        ''' yet.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Valid indexes run from 0 to Count - 1. The cast holds because NewRowFromBuilder makes
        ''' every row a FamiliasRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As FamiliasRow
            Get
                Return CType(Me.Rows(index),FamiliasRow)
            End Get
        End Property

        ''' <summary>
        ''' Each typed event is raised by the matching On... override below, after the base
        ''' DataTable event.
        ''' </summary>
        Public Event FamiliasRowChanging As FamiliasRowChangeEventHandler

        Public Event FamiliasRowChanged As FamiliasRowChangeEventHandler

        Public Event FamiliasRowDeleting As FamiliasRowChangeEventHandler

        Public Event FamiliasRowDeleted As FamiliasRowChangeEventHandler

        ''' <summary>
        ''' The row must be a detached row from NewFamiliasRow on this table, with a Codigo that is
        ''' set and not yet used; otherwise Rows.Add throws.
        ''' </summary>
        Public Overloads Sub AddFamiliasRow(ByVal row As FamiliasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values fill ItemArray by position in column order Codigo, Descripcion,
        ''' Familia_ZensalixAlimentacio. For example AddFamiliasRow(3, "X", 7) stores Codigo 3. A
        ''' second call with Codigo 3 breaks Constraint1, so Rows.Add throws and that row is not
        ''' added.
        ''' </summary>
        Public Overloads Function AddFamiliasRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Familia_ZensalixAlimentacio As Decimal) As FamiliasRow
            Dim rowFamiliasRow As FamiliasRow = CType(Me.NewRow,FamiliasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Familia_ZensalixAlimentacio}
            rowFamiliasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFamiliasRow)
            Return rowFamiliasRow
        End Function

        ''' <summary>
        ''' Rows.Find works here because Constraint1 is flagged as primary key, which makes Codigo
        ''' the table's key. After the example above, FindByCodigo(3) returns that row and
        ''' FindByCodigo(4) returns Nothing.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Decimal) As FamiliasRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),FamiliasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the copy through CreateInstance with the same columns and
            ' constraint but no rows. InitVars then rebinds the column fields to the copy's own
            ' columns.
            Dim cln As FamiliasDataTable = CType(MyBase.Clone,FamiliasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone create a FamiliasDataTable rather than a plain DataTable, so the
        ''' cast in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FamiliasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnFamilia_ZensalixAlimentacio = MyBase.Columns("Familia_ZensalixAlimentacio")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnFamilia_ZensalixAlimentacio = New Global.System.Data.DataColumn("Familia_ZensalixAlimentacio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamilia_ZensalixAlimentacio)
            ' Constraint1 is a unique constraint marked as primary key on Codigo, so Codigo values
            ' must differ, and AllowDBNull False also rejects a DBNull Codigo. Descripcion and
            ' Familia_ZensalixAlimentacio keep the default and accept DBNull.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' The new row is detached and belongs to no Rows collection until it is passed to
        ''' AddFamiliasRow. Codigo must be assigned first, or the add throws.
        ''' </summary>
        Public Function NewFamiliasRow() As FamiliasRow
            Return CType(Me.NewRow,FamiliasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow calls this override, which is how each row of the table becomes a
            ' FamiliasRow.
            Return New FamiliasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FamiliasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' MyBase runs first, so untyped RowChanged handlers run before FamiliasRowChanged.
            MyBase.OnRowChanged(e)
            RaiseEvent FamiliasRowChanged(Me, New FamiliasRowChangeEvent(CType(e.Row,FamiliasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This is raised before a proposed change takes effect. An exception from a
            ' FamiliasRowChanging handler propagates, and the new values are not stored.
            MyBase.OnRowChanging(e)
            RaiseEvent FamiliasRowChanging(Me, New FamiliasRowChangeEvent(CType(e.Row,FamiliasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FamiliasRowDeleted(Me, New FamiliasRowChangeEvent(CType(e.Row,FamiliasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FamiliasRowDeleting(Me, New FamiliasRowChangeEvent(CType(e.Row,FamiliasRow), e.Action))
        End Sub

        Public Sub RemoveFamiliasRow(ByVal row As FamiliasRow)
            ' Rows.Remove deletes and accepts in one step, so the row leaves the table completely
            ' and leaves no Deleted state behind.
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FamiliasRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Set once in the constructor from the owning table. Each property reads its column object
        ''' through it.
        ''' </summary>
        Private tableFamilias As FamiliasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFamilias = CType(Me.Table,FamiliasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    ' In a row added to the table, Codigo cannot be DBNull. A detached row from
                    ' NewFamiliasRow still can be, and then the cast fails and
                    ' StrongTypingException is thrown.
                    Return CType(Me(Me.tableFamilias.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    ' Reading Descripcion when it holds DBNull throws StrongTypingException, so
                    ' check IsDescripcionNull first.
                    Return CType(Me(Me.tableFamilias.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.DescripcionColumn) = value
            End Set
        End Property

        Public Property Familia_ZensalixAlimentacio() As Decimal
            Get
                Try 
                    ' This column also accepts DBNull, and the getter throws on it. IsNull with
                    ' Familia_ZensalixAlimentacioColumn tests for that beforehand.
                    Return CType(Me(Me.tableFamilias.Familia_ZensalixAlimentacioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Familia_ZensalixAlimentacio' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.Familia_ZensalixAlimentacioColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableFamilias.DescripcionColumn)
        End Function

    End Class

    ''' <summary>
    ''' Event arguments whose row and action are fixed when the event is raised and are exposed
    ''' read-only.
    ''' </summary>
    Public Class FamiliasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As FamiliasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As FamiliasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As FamiliasRow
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
