Option Strict Off
Option Explicit On

'Members of the typed DataSet DsStockUtilidades that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsStockUtilidades
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The set's only table, created in InitClass and re-read by name in InitVars.
    ''' </summary>
    Private tableStock_Utilidades As Stock_UtilidadesDataTable

    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit. No handlers are attached to Tables or
    ''' Relations, so the cached table field changes only when InitVars runs.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field. InitVars sets it to Nothing if the set no longer holds a table
    ''' named Stock_Utilidades.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Stock_Utilidades() As Stock_UtilidadesDataTable
        Get
            Return Me.tableStock_Utilidades
        End Get
    End Property

    ''' <summary>
    ''' The base Clone builds a new DsStockUtilidades with the same schema, and InitVars points the
    ''' clone's field at the clone's own table. SchemaSerializationMode here is the base DataSet
    ''' property, copied onto the clone with whatever value it has on this set.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsStockUtilidades = CType(MyBase.Clone,DsStockUtilidades)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand that refreshes both the table field and the column fields inside the table.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' When the named table is missing, CType of Nothing yields Nothing and the guard skips the
    ''' column refresh. With initTable False, the column fields stay as they were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableStock_Utilidades = CType(MyBase.Tables("Stock_Utilidades"),Stock_UtilidadesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStock_Utilidades) Is Nothing) Then
                Me.tableStock_Utilidades.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' The set adds one table and no relations. The table defines no key or unique constraint, so
    ''' EnforceConstraints True leaves duplicate rows allowed.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsStockUtilidades"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsStockUtilidades.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableStock_Utilidades = New Stock_UtilidadesDataTable()
        MyBase.Tables.Add(Me.tableStock_Utilidades)
    End Sub

    ''' <summary>
    ''' Signature of the four typed row events. The argument carries the Stock_UtilidadesRow and the
    ''' DataRowAction reported by the base table.
    ''' </summary>
    Public Delegate Sub Stock_UtilidadesRowChangeEventHandler(ByVal sender As Object, ByVal e As Stock_UtilidadesRowChangeEvent)

    Partial Public Class Stock_UtilidadesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Stock_UtilidadesRow)
        ''' <summary>
        ''' One field per column, sixteen in all. InitClass fills them when it creates the columns,
        ''' InitVars re-reads them by name, and the matching Column properties return them.
        ''' </summary>
        Private columnArticulo As Global.System.Data.DataColumn
        Private columnInventario As Global.System.Data.DataColumn
        Private columnSI As Global.System.Data.DataColumn
        Private columnSC As Global.System.Data.DataColumn
        Private columnSV As Global.System.Data.DataColumn
        Private columnSR As Global.System.Data.DataColumn
        Private columnSF As Global.System.Data.DataColumn
        Private columnSG As Global.System.Data.DataColumn
        Private columnMovimientos As Global.System.Data.DataColumn
        Private columnUI As Global.System.Data.DataColumn
        Private columnUC As Global.System.Data.DataColumn
        Private columnUV As Global.System.Data.DataColumn
        Private columnUR As Global.System.Data.DataColumn
        Private columnUF As Global.System.Data.DataColumn
        Private columnUG As Global.System.Data.DataColumn
        Private columnDiferencia As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table Stock_Utilidades, the name the set's InitVars looks up. Renaming it
        ''' without changing that lookup would leave the set's field Nothing after a clone.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Stock_Utilidades"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies CaseSensitive, Locale and Namespace only when they differ from the parent set, so
        ''' equal values keep following the set. table.DataSet must be set, because every comparison
        ''' reads it.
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
        ''' Articulo is a String column here, while StockLotes_Lineas types its Articulo as Decimal,
        ''' so matching rows across the two tables needs a conversion.
        ''' </summary>
        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property InventarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInventario
            End Get
        End Property

        ''' <summary>
        ''' The S-prefixed and U-prefixed accessors all work the same way: each returns the Decimal
        ''' column field that InitClass or InitVars last assigned.
        ''' </summary>
        Public ReadOnly Property SIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSI
            End Get
        End Property

        Public ReadOnly Property SCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSC
            End Get
        End Property

        Public ReadOnly Property SVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSV
            End Get
        End Property

        Public ReadOnly Property SRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSR
            End Get
        End Property

        Public ReadOnly Property SFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSF
            End Get
        End Property

        Public ReadOnly Property SGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG
            End Get
        End Property

        ''' <summary>
        ''' Movimientos sits between the six S columns and the six U columns in column order, the
        ''' position AddStock_UtilidadesRow expects its value in.
        ''' </summary>
        Public ReadOnly Property MovimientosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMovimientos
            End Get
        End Property

        Public ReadOnly Property UIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUI
            End Get
        End Property

        Public ReadOnly Property UCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUC
            End Get
        End Property

        Public ReadOnly Property UVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUV
            End Get
        End Property

        Public ReadOnly Property URColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUR
            End Get
        End Property

        Public ReadOnly Property UFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUF
            End Get
        End Property

        Public ReadOnly Property UGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUG
            End Get
        End Property

        ''' <summary>
        ''' Diferencia is a plain Decimal column with no expression, so it holds only what callers
        ''' store in it.
        ''' </summary>
        Public ReadOnly Property DiferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiferencia
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also counts rows marked Deleted that have not yet been removed or
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position. An index outside 0 to Count minus 1 throws from
        ''' Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Stock_UtilidadesRow
            Get
                Return CType(Me.Rows(index),Stock_UtilidadesRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides, each after the base handling
        ''' has run.
        ''' </summary>
        Public Event Stock_UtilidadesRowChanging As Stock_UtilidadesRowChangeEventHandler

        Public Event Stock_UtilidadesRowChanged As Stock_UtilidadesRowChangeEventHandler

        Public Event Stock_UtilidadesRowDeleting As Stock_UtilidadesRowChangeEventHandler

        Public Event Stock_UtilidadesRowDeleted As Stock_UtilidadesRowChangeEventHandler

        ''' <summary>
        ''' Adds a row obtained from NewStock_UtilidadesRow. A row that already belongs to a table
        ''' is rejected by Rows.Add.
        ''' </summary>
        Public Overloads Sub AddStock_UtilidadesRow(ByVal row As Stock_UtilidadesRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values go into ItemArray by position, so the sixteen arguments must keep the InitClass
        ''' order: Articulo, Inventario, the six S columns, Movimientos, the six U columns,
        ''' Diferencia. With no key, calling this twice with identical values stores two separate
        ''' rows.
        ''' </summary>
        Public Overloads Function AddStock_UtilidadesRow( _
                    ByVal Articulo As String,  _
                    ByVal Inventario As Decimal,  _
                    ByVal SI As Decimal,  _
                    ByVal SC As Decimal,  _
                    ByVal SV As Decimal,  _
                    ByVal SR As Decimal,  _
                    ByVal SF As Decimal,  _
                    ByVal SG As Decimal,  _
                    ByVal Movimientos As Decimal,  _
                    ByVal UI As Decimal,  _
                    ByVal UC As Decimal,  _
                    ByVal UV As Decimal,  _
                    ByVal UR As Decimal,  _
                    ByVal UF As Decimal,  _
                    ByVal UG As Decimal,  _
                    ByVal Diferencia As Decimal) As Stock_UtilidadesRow
            Dim rowStock_UtilidadesRow As Stock_UtilidadesRow = CType(Me.NewRow,Stock_UtilidadesRow)
            Dim columnValuesArray() As Object = New Object() {Articulo, Inventario, SI, SC, SV, SR, SF, SG, Movimientos, UI, UC, UV, UR, UF, UG, Diferencia}
            rowStock_UtilidadesRow.ItemArray = columnValuesArray
            ' Attaching the row raises RowChanging and RowChanged with action Add, so the typed
            ' events fire before the row is returned.
            Me.Rows.Add(rowStock_UtilidadesRow)
            Return rowStock_UtilidadesRow
        End Function

        ''' <summary>
        ''' Re-reads the column fields from the copy's own Columns, so the copy's rows address the
        ''' copy's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Stock_UtilidadesDataTable = CType(MyBase.Clone,Stock_UtilidadesDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base table calls this to create an empty typed instance when it copies itself.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Stock_UtilidadesDataTable()
        End Function

        ''' <summary>
        ''' Looks up each column by the name InitClass gave it. A name missing from Columns leaves
        ''' that field Nothing, and the row property using it then fails when read or written.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnInventario = MyBase.Columns("Inventario")
            Me.columnSI = MyBase.Columns("SI")
            Me.columnSC = MyBase.Columns("SC")
            Me.columnSV = MyBase.Columns("SV")
            Me.columnSR = MyBase.Columns("SR")
            Me.columnSF = MyBase.Columns("SF")
            Me.columnSG = MyBase.Columns("SG")
            Me.columnMovimientos = MyBase.Columns("Movimientos")
            Me.columnUI = MyBase.Columns("UI")
            Me.columnUC = MyBase.Columns("UC")
            Me.columnUV = MyBase.Columns("UV")
            Me.columnUR = MyBase.Columns("UR")
            Me.columnUF = MyBase.Columns("UF")
            Me.columnUG = MyBase.Columns("UG")
            Me.columnDiferencia = MyBase.Columns("Diferencia")
        End Sub

        ''' <summary>
        ''' Columns are added in the order AddStock_UtilidadesRow lists its values. Every column
        ''' keeps the default AllowDBNull, so any of them may be empty, and no unique or primary key
        ''' is defined, so rows cannot be looked up by key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnInventario = New Global.System.Data.DataColumn("Inventario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInventario)
            Me.columnSI = New Global.System.Data.DataColumn("SI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI)
            Me.columnSC = New Global.System.Data.DataColumn("SC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC)
            Me.columnSV = New Global.System.Data.DataColumn("SV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSV)
            Me.columnSR = New Global.System.Data.DataColumn("SR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSR)
            Me.columnSF = New Global.System.Data.DataColumn("SF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSF)
            Me.columnSG = New Global.System.Data.DataColumn("SG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG)
            Me.columnMovimientos = New Global.System.Data.DataColumn("Movimientos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMovimientos)
            Me.columnUI = New Global.System.Data.DataColumn("UI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUI)
            Me.columnUC = New Global.System.Data.DataColumn("UC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUC)
            Me.columnUV = New Global.System.Data.DataColumn("UV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUV)
            Me.columnUR = New Global.System.Data.DataColumn("UR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUR)
            Me.columnUF = New Global.System.Data.DataColumn("UF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUF)
            Me.columnUG = New Global.System.Data.DataColumn("UG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG)
            Me.columnDiferencia = New Global.System.Data.DataColumn("Diferencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiferencia)
        End Sub

        ''' <summary>
        ''' Returns a detached row whose columns all hold DBNull until set. It joins the table only
        ''' through AddStock_UtilidadesRow or Rows.Add.
        ''' </summary>
        Public Function NewStock_UtilidadesRow() As Stock_UtilidadesRow
            Return CType(Me.NewRow,Stock_UtilidadesRow)
        End Function

        ''' <summary>
        ''' NewRow reaches this through the DataRowBuilder, which is why its rows cast to
        ''' Stock_UtilidadesRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Stock_UtilidadesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Stock_UtilidadesRow)
        End Function

        ''' <summary>
        ''' The base handler runs before the typed event. The cast is valid because
        ''' NewRowFromBuilder only ever creates Stock_UtilidadesRow.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Stock_UtilidadesRowChanged(Me, New Stock_UtilidadesRowChangeEvent(CType(e.Row,Stock_UtilidadesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Stock_UtilidadesRowChanging(Me, New Stock_UtilidadesRowChangeEvent(CType(e.Row,Stock_UtilidadesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deletion events pass the action reported by the base table. Reading columns of a row
        ''' already deleted and accepted throws from DataRow.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Stock_UtilidadesRowDeleted(Me, New Stock_UtilidadesRowChangeEvent(CType(e.Row,Stock_UtilidadesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Stock_UtilidadesRowDeleting(Me, New Stock_UtilidadesRowChangeEvent(CType(e.Row,Stock_UtilidadesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove detaches the row at once rather than marking it Deleted, so nothing is left
        ''' pending for a later update.
        ''' </summary>
        Public Sub RemoveStock_UtilidadesRow(ByVal row As Stock_UtilidadesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Stock_UtilidadesRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning typed table, read once at construction. Every property below uses it to reach its
        ''' column.
        ''' </summary>
        Private tableStock_Utilidades As Stock_UtilidadesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStock_Utilidades = CType(Me.Table,Stock_UtilidadesDataTable)
        End Sub

        ''' <summary>
        ''' Every getter in this row follows one pattern. The cast from DBNull fails with
        ''' InvalidCastException, which is rethrown as a StrongTypingException naming the column,
        ''' with the cast error as inner exception. For example, a row from NewStock_UtilidadesRow
        ''' given only Articulo throws on reading Inventario.
        ''' </summary>
        Public Property Articulo() As String
            Get
                Try 
                    Return CType(Me(Me.tableStock_Utilidades.ArticuloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Stock_Utilidades' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setters write through the DataRow indexer. For a row in the table this raises
                ' RowChanging and RowChanged with action Change, and so the typed events.
                Me(Me.tableStock_Utilidades.ArticuloColumn) = value
            End Set
        End Property

        Public Property Inventario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStock_Utilidades.InventarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inventario' in table 'Stock_Utilidades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStock_Utilidades.InventarioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SI and the other five S properties repeat the Inventario pattern on their own columns.
        ''' Any of them may be DBNull independently of the rest.
        ''' </summary>
        Public Property SI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStock_Utilidades.SIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SI' in table 'Stock_Utilidades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStock_Utilidades.SIColumn) = value
            End Set
        End Property

        Public Property SC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStock_Utilidades.SCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SC' in table 'Stock_Utilidades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStock_Utilidades.SCColumn) = value
            End Set
        End Property

        Public Property SV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStock_Utilidades.SVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SV' in table 'Stock_Utilidades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStock_Utilidades.SVColumn) = value
            End Set
        End Property

        Public Property SR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStock_Utilidades.SRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SR' in table 'Stock_Utilidades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStock_Utilidades.SRColumn) = value
            End Set
        End Property

        Public Property SF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStock_Utilidades.SFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SF' in table 'Stock_Utilidades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStock_Utilidades.SFColumn) = value
            End Set
        End Property

        Public Property SG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStock_Utilidades.SGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SG' in table 'Stock_Utilidades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStock_Utilidades.SGColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Movimientos behaves like the S and U properties: a DBNull value makes the getter throw
        ''' rather than return zero.
        ''' </summary>
        Public Property Movimientos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStock_Utilidades.MovimientosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Movimientos' in table 'Stock_Utilidades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStock_Utilidades.MovimientosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' UI and the other five U properties use the same guarded cast. Check the matching IsNull
        ''' method when a row may have been filled only partly.
        ''' </summary>
        Public Property UI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStock_Utilidades.UIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UI' in table 'Stock_Utilidades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStock_Utilidades.UIColumn) = value
            End Set
        End Property

        Public Property UC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStock_Utilidades.UCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UC' in table 'Stock_Utilidades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStock_Utilidades.UCColumn) = value
            End Set
        End Property

        Public Property UV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStock_Utilidades.UVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UV' in table 'Stock_Utilidades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStock_Utilidades.UVColumn) = value
            End Set
        End Property

        Public Property UR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStock_Utilidades.URColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UR' in table 'Stock_Utilidades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStock_Utilidades.URColumn) = value
            End Set
        End Property

        Public Property UF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStock_Utilidades.UFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UF' in table 'Stock_Utilidades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStock_Utilidades.UFColumn) = value
            End Set
        End Property

        Public Property UG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStock_Utilidades.UGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG' in table 'Stock_Utilidades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStock_Utilidades.UGColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Diferencia is read and written like the other columns. Nothing in this class derives it
        ''' from them, so it changes only when assigned.
        ''' </summary>
        Public Property Diferencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStock_Utilidades.DiferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diferencia' in table 'Stock_Utilidades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStock_Utilidades.DiferenciaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each IsNull method reads DataRow.IsNull for its column. Calling it before the getter
        ''' avoids the StrongTypingException, for example IsArticuloNull returns True on a new row
        ''' until Articulo is set.
        ''' </summary>
        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableStock_Utilidades.ArticuloColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, which every column of this table accepts. After this, the getter throws
        ''' until a value is written again.
        ''' </summary>
        Public Sub SetArticuloNull()
            Me(Me.tableStock_Utilidades.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsInventarioNull() As Boolean
            Return Me.IsNull(Me.tableStock_Utilidades.InventarioColumn)
        End Function

        Public Sub SetInventarioNull()
            Me(Me.tableStock_Utilidades.InventarioColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The S group's null checks and setters work column by column. Clearing SI, for instance,
        ''' leaves SC and the others untouched.
        ''' </summary>
        Public Function IsSINull() As Boolean
            Return Me.IsNull(Me.tableStock_Utilidades.SIColumn)
        End Function

        Public Sub SetSINull()
            Me(Me.tableStock_Utilidades.SIColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSCNull() As Boolean
            Return Me.IsNull(Me.tableStock_Utilidades.SCColumn)
        End Function

        Public Sub SetSCNull()
            Me(Me.tableStock_Utilidades.SCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSVNull() As Boolean
            Return Me.IsNull(Me.tableStock_Utilidades.SVColumn)
        End Function

        Public Sub SetSVNull()
            Me(Me.tableStock_Utilidades.SVColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSRNull() As Boolean
            Return Me.IsNull(Me.tableStock_Utilidades.SRColumn)
        End Function

        Public Sub SetSRNull()
            Me(Me.tableStock_Utilidades.SRColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSFNull() As Boolean
            Return Me.IsNull(Me.tableStock_Utilidades.SFColumn)
        End Function

        Public Sub SetSFNull()
            Me(Me.tableStock_Utilidades.SFColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSGNull() As Boolean
            Return Me.IsNull(Me.tableStock_Utilidades.SGColumn)
        End Function

        Public Sub SetSGNull()
            Me(Me.tableStock_Utilidades.SGColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same check for Movimientos. A row filled from a source that left the column empty
        ''' reports True here.
        ''' </summary>
        Public Function IsMovimientosNull() As Boolean
            Return Me.IsNull(Me.tableStock_Utilidades.MovimientosColumn)
        End Function

        Public Sub SetMovimientosNull()
            Me(Me.tableStock_Utilidades.MovimientosColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The U group's null checks and setters mirror the S group's, one pair per column.
        ''' </summary>
        Public Function IsUINull() As Boolean
            Return Me.IsNull(Me.tableStock_Utilidades.UIColumn)
        End Function

        Public Sub SetUINull()
            Me(Me.tableStock_Utilidades.UIColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUCNull() As Boolean
            Return Me.IsNull(Me.tableStock_Utilidades.UCColumn)
        End Function

        Public Sub SetUCNull()
            Me(Me.tableStock_Utilidades.UCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUVNull() As Boolean
            Return Me.IsNull(Me.tableStock_Utilidades.UVColumn)
        End Function

        Public Sub SetUVNull()
            Me(Me.tableStock_Utilidades.UVColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsURNull() As Boolean
            Return Me.IsNull(Me.tableStock_Utilidades.URColumn)
        End Function

        Public Sub SetURNull()
            Me(Me.tableStock_Utilidades.URColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUFNull() As Boolean
            Return Me.IsNull(Me.tableStock_Utilidades.UFColumn)
        End Function

        Public Sub SetUFNull()
            Me(Me.tableStock_Utilidades.UFColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUGNull() As Boolean
            Return Me.IsNull(Me.tableStock_Utilidades.UGColumn)
        End Function

        Public Sub SetUGNull()
            Me(Me.tableStock_Utilidades.UGColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Lets callers test Diferencia before reading it, since the column has no default value
        ''' and starts as DBNull.
        ''' </summary>
        Public Function IsDiferenciaNull() As Boolean
            Return Me.IsNull(Me.tableStock_Utilidades.DiferenciaColumn)
        End Function

        Public Sub SetDiferenciaNull()
            Me(Me.tableStock_Utilidades.DiferenciaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the four typed events. It keeps the row and action given to the constructor,
    ''' and nothing changes them afterwards.
    ''' </summary>
    Public Class Stock_UtilidadesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Stock_UtilidadesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Stock_UtilidadesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Stock_UtilidadesRow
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
