Option Strict Off
Option Explicit On

' DsCoDesc: a typed DataSet, written in the designer's own shape (in
' memory). DtCoDesc is a plain code/description list (the option and article lists of the fast food, double VAT
' and message screens bind it).


Partial Public Class DsCoDesc
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Holds the only table this data set owns. InitClass sets it on construction, and InitVars
    ''' points it again at the table found by name after a Clone.
    ''' </summary>
    Private tableDtCoDesc As DtCoDescDataTable

    ''' <summary>
    ''' BeginInit and EndInit bracket the schema setup, so the table and its columns are added as
    ''' one initialisation.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtCoDesc() As DtCoDescDataTable
        Get
            Return Me.tableDtCoDesc
        End Get
    End Property

    ''' <summary>
    ''' After the base copies the schema, InitVars reads the field again from the clone's own Tables
    ''' collection, so the clone's DtCoDesc returns its own table and not this one's.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsCoDesc = CType(MyBase.Clone,DsCoDesc)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Also refreshes the table's column fields, which a clone needs before its typed row
    ''' properties can work.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks the table up by the name "DtCoDesc". If no such table exists, the field becomes
    ''' Nothing and the column refresh is skipped. With initTable False, only the table field is
    ''' refreshed.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDtCoDesc = CType(MyBase.Tables("DtCoDesc"),DtCoDescDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtCoDesc) Is Nothing) Then
                Me.tableDtCoDesc.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' EnforceConstraints is on, and IncludeSchema writes the schema along with serialised data.
    ''' The table is added to Tables here, which is how InitVars later finds it by name.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsCoDesc"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsCoDesc.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDtCoDesc = New DtCoDescDataTable()
        MyBase.Tables.Add(Me.tableDtCoDesc)
    End Sub

    ''' <summary>
    ''' One delegate type serves all four typed row events the table raises.
    ''' </summary>
    Public Delegate Sub DtCoDescRowChangeEventHandler(ByVal sender As Object, ByVal e As DtCoDescRowChangeEvent)

    Partial Public Class DtCoDescDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtCoDescRow)
        ''' <summary>
        ''' The column fields are filled by InitClass for a new table, or by InitVars for a cloned
        ''' one.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtCoDesc"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings from another table. CaseSensitive, Locale and Namespace are copied only
        ''' when they differ from that table's data set, so inherited values stay inherited.
        ''' table.DataSet is read, so the source table must belong to a data set. No columns are
        ''' added here.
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
        ''' Counts every entry in Rows, including rows marked deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at that position; an index outside Rows throws from the collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DtCoDescRow
            Get
                Return CType(Me.Rows(index),DtCoDescRow)
            End Get
        End Property

        Public Event DtCoDescRowChanging As DtCoDescRowChangeEventHandler

        Public Event DtCoDescRowChanged As DtCoDescRowChangeEventHandler

        Public Event DtCoDescRowDeleting As DtCoDescRowChangeEventHandler

        Public Event DtCoDescRowDeleted As DtCoDescRowChangeEventHandler

        Public Overloads Sub AddDtCoDescRow(ByVal row As DtCoDescRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' ItemArray follows column order, Codigo then Descripcion: AddDtCoDescRow(5, "Extra") adds
        ''' a row whose Codigo is 5.
        ''' </summary>
        Public Overloads Function AddDtCoDescRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As DtCoDescRow
            Dim rowDtCoDescRow As DtCoDescRow = CType(Me.NewRow,DtCoDescRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowDtCoDescRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtCoDescRow)
            Return rowDtCoDescRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtCoDescDataTable = CType(MyBase.Clone,DtCoDescDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base Clone and Copy call this, so they build a DtCoDescDataTable rather than a plain
        ''' DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtCoDescDataTable()
        End Function

        ''' <summary>
        ''' Reads the columns again by name; a column that is missing leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        ''' <summary>
        ''' Neither column is a key or disallows nulls, so both accept null and duplicate values.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
        End Sub

        ''' <summary>
        ''' The new row is detached; it becomes part of Rows only after AddDtCoDescRow.
        ''' </summary>
        Public Function NewDtCoDescRow() As DtCoDescRow
            Return CType(Me.NewRow,DtCoDescRow)
        End Function

        ''' <summary>
        ''' Through this override, NewRow and NewDtCoDescRow produce DtCoDescRow objects, matching
        ''' the type GetRowType reports.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtCoDescRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtCoDescRow)
        End Function

        ''' <summary>
        ''' Each of the four overrides runs the base handler first, then raises the typed event with
        ''' the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtCoDescRowChanged(Me, New DtCoDescRowChangeEvent(CType(e.Row,DtCoDescRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtCoDescRowChanging(Me, New DtCoDescRowChangeEvent(CType(e.Row,DtCoDescRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtCoDescRowDeleted(Me, New DtCoDescRowChangeEvent(CType(e.Row,DtCoDescRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtCoDescRowDeleting(Me, New DtCoDescRowChangeEvent(CType(e.Row,DtCoDescRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out at once, unlike DataRow.Delete, which only marks it.
        ''' </summary>
        Public Sub RemoveDtCoDescRow(ByVal row As DtCoDescRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtCoDescRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached in the constructor, so the typed properties reach their columns without casting
        ''' Table on every access.
        ''' </summary>
        Private tableDtCoDesc As DtCoDescDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCoDesc = CType(Me.Table,DtCoDescDataTable)
        End Sub

        ''' <summary>
        ''' Reading a DBNull value fails the cast and is rethrown as StrongTypingException, so
        ''' callers check IsCodigoNull first.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCoDesc.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DtCoDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCoDesc.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDtCoDesc.CodigoColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull; afterwards IsCodigoNull returns True and the Codigo getter throws.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tableDtCoDesc.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Follows the same null rule as Codigo; an empty string is a value, not a null.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCoDesc.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtCoDesc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCoDesc.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtCoDesc.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtCoDesc.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Carries the row and action passed from the table's four row-change overrides to subscribers
    ''' of its typed events.
    ''' </summary>
    Public Class DtCoDescRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DtCoDescRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtCoDescRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtCoDescRow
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
