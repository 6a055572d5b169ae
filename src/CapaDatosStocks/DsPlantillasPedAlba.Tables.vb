Option Strict Off
Option Explicit On

'Members of the typed DataSet DsPlantillasPedAlba that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsPlantillasPedAlba
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached references to the two tables held in MyBase.Tables. InitClass sets them and InitVars
    ''' refreshes them by table name, so they must stay in step with that collection or the accessor
    ''' properties below return stale tables.
    ''' </summary>
    Private tablePlantillas_PedAlba_Lineas As Plantillas_PedAlba_LineasDataTable
    Private tablePlantillas_PedAlba_Cabecera As Plantillas_PedAlba_CabeceraDataTable

    ''' <summary>
    ''' Builds a dataset whose schema already holds both typed tables and their columns, so callers
    ''' can add rows at once without loading an XSD first.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema setup in InitClass so that the tables and the
        ' constraint added there are applied as one initialisation.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached lines table rather than looking it up by name on each call, so it is only
    ''' as current as the last InitClass or InitVars.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Plantillas_PedAlba_Lineas() As Plantillas_PedAlba_LineasDataTable
        Get
            Return Me.tablePlantillas_PedAlba_Lineas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Plantillas_PedAlba_Cabecera() As Plantillas_PedAlba_CabeceraDataTable
        Get
            Return Me.tablePlantillas_PedAlba_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' Copies the schema, not the rows, into a new dataset of this same type.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone fills the copy's Tables collection with its own table objects, so the
        ' copy's cached fields cannot be relied on until the next step rebinds them.
        Dim cln As DsPlantillasPedAlba = CType(MyBase.Clone,DsPlantillasPedAlba)
        ' Rebinds the copy's table fields, and each table's column fields, to the objects now held
        ' under the expected names; without it the copy's accessor properties could return tables
        ' that are not in its Tables collection.
        cln.InitVars
        ' Carries this instance's schema serialization setting over to the copy.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for a full rebind that also refreshes each table's column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Re-reads both table fields from MyBase.Tables by name; passing False rebinds only the table
    ''' references and leaves each table's column fields as they were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A missing table name leaves the field as Nothing. A table present under this name that
        ' is not of the typed class makes the CType fail with an exception.
        Me.tablePlantillas_PedAlba_Lineas = CType(MyBase.Tables("Plantillas_PedAlba_Lineas"),Plantillas_PedAlba_LineasDataTable)
        If (initTable = true) Then
            ' The column rebind is skipped for a table that is absent, so a dataset lacking one of
            ' the two tables still rebinds the other without a null reference error.
            If (Not (Me.tablePlantillas_PedAlba_Lineas) Is Nothing) Then
                Me.tablePlantillas_PedAlba_Lineas.InitVars
            End If
        End If
        Me.tablePlantillas_PedAlba_Cabecera = CType(MyBase.Tables("Plantillas_PedAlba_Cabecera"),Plantillas_PedAlba_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlantillas_PedAlba_Cabecera) Is Nothing) Then
                Me.tablePlantillas_PedAlba_Cabecera.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the dataset's identity and creates the two tables in a fixed order: the lines table is
    ''' added first and the header table second, which fixes their positions in the Tables
    ''' collection.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsPlantillasPedAlba"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPlantillasPedAlba.xsd"
        ' With constraints enforced, the unique key on the header table's Codigo column is checked
        ' as rows are added or changed, not deferred to a later call.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialized output carry the full schema alongside the data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table's own constructor creates its columns, so the table is complete before it
        ' joins the collection.
        Me.tablePlantillas_PedAlba_Lineas = New Plantillas_PedAlba_LineasDataTable()
        MyBase.Tables.Add(Me.tablePlantillas_PedAlba_Lineas)
        Me.tablePlantillas_PedAlba_Cabecera = New Plantillas_PedAlba_CabeceraDataTable()
        MyBase.Tables.Add(Me.tablePlantillas_PedAlba_Cabecera)
    End Sub

    ''' <summary>
    ''' Signature for the four typed row events of the lines table; handlers receive the row already
    ''' cast to the typed row class.
    ''' </summary>
    Public Delegate Sub Plantillas_PedAlba_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Plantillas_PedAlba_LineasRowChangeEvent)

    Partial Public Class Plantillas_PedAlba_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Plantillas_PedAlba_LineasRow)
        ''' <summary>
        ''' Cached column objects used by every typed accessor on the row class; InitClass creates
        ''' them and InitVars rebinds them by column name.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnCod_Articulo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnNum_Coeficiente As Global.System.Data.DataColumn
        Private columnCoeficiente As Global.System.Data.DataColumn
        Private columnArticulo_TyC As Global.System.Data.DataColumn

        ''' <summary>
        ''' Creates an empty lines table with its fixed name and all seven columns in the order that
        ''' the value-based add method depends on.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Plantillas_PedAlba_Lineas"
            ' Column creation runs inside BeginInit/EndInit so the schema is applied as one
            ' initialisation.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Builds a table shell that takes its settings from another table. It adds no columns, so
        ''' the column fields stay Nothing until InitVars runs on a table that already has them. The
        ''' source table must belong to a dataset, since its DataSet is read without a check.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source differs from
            ' its dataset; otherwise this table keeps following whatever dataset it later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, with no comparison against the
            ' dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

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

        Public ReadOnly Property Cod_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Num_CoeficienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Coeficiente
            End Get
        End Property

        Public ReadOnly Property CoeficienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeficiente
            End Get
        End Property

        Public ReadOnly Property Articulo_TyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_TyC
            End Get
        End Property

        ''' <summary>
        ''' Equal to Rows.Count. It is hidden from property browsers so that it does not appear as a
        ''' designable property.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based access to a row already cast to the typed row class. An index outside 0 to
        ''' Count-1 fails in Rows before any cast is made.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Plantillas_PedAlba_LineasRow
            Get
                Return CType(Me.Rows(index),Plantillas_PedAlba_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the base OnRowChanging handling. It carries the typed row and the
        ''' DataRowAction that is under way.
        ''' </summary>
        Public Event Plantillas_PedAlba_LineasRowChanging As Plantillas_PedAlba_LineasRowChangeEventHandler

        Public Event Plantillas_PedAlba_LineasRowChanged As Plantillas_PedAlba_LineasRowChangeEventHandler

        Public Event Plantillas_PedAlba_LineasRowDeleting As Plantillas_PedAlba_LineasRowChangeEventHandler

        Public Event Plantillas_PedAlba_LineasRowDeleted As Plantillas_PedAlba_LineasRowChangeEventHandler

        ''' <summary>
        ''' Adds a row that the caller built, usually through NewPlantillas_PedAlba_LineasRow. The
        ''' row must come from this table or Rows.Add rejects it.
        ''' </summary>
        Public Overloads Sub AddPlantillas_PedAlba_LineasRow(ByVal row As Plantillas_PedAlba_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call. The table has no key or unique constraint, so
        ''' two calls with identical values both succeed and give two rows.
        ''' </summary>
        Public Overloads Function AddPlantillas_PedAlba_LineasRow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Num_Coeficiente As Decimal,  _
                    ByVal Coeficiente As Decimal,  _
                    ByVal Articulo_TyC As Boolean) As Plantillas_PedAlba_LineasRow
            Dim rowPlantillas_PedAlba_LineasRow As Plantillas_PedAlba_LineasRow = CType(Me.NewRow,Plantillas_PedAlba_LineasRow)
            ' The array order must match the column order set in InitClass. For example, arguments
            ' (5, 1, 100, "Tornillo", 2, 1.5, False) put 5 in Codigo, 1 in Linea, 100 in
            ' Cod_Articulo, "Tornillo" in Descripcion, 2 in Num_Coeficiente, 1.5 in Coeficiente
            ' and False in Articulo_TyC.
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Cod_Articulo, Descripcion, Num_Coeficiente, Coeficiente, Articulo_TyC}
            ' Setting ItemArray assigns all columns in one step, and the row is still detached
            ' until it is added on the next line.
            rowPlantillas_PedAlba_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlantillas_PedAlba_LineasRow)
            Return rowPlantillas_PedAlba_LineasRow
        End Function

        ''' <summary>
        ''' Copies the schema only; InitVars then points the copy's column fields at the copy's own
        ''' columns instead of this table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Plantillas_PedAlba_LineasDataTable = CType(MyBase.Clone,Plantillas_PedAlba_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base clone and copy operations create a typed instance, so the CType in Clone
        ''' succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Plantillas_PedAlba_LineasDataTable()
        End Function

        ''' <summary>
        ''' Looks up each column by name. A missing name leaves its field as Nothing, and the
        ''' matching row accessor then fails, so names here must match InitClass exactly.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnNum_Coeficiente = MyBase.Columns("Num_Coeficiente")
            Me.columnCoeficiente = MyBase.Columns("Coeficiente")
            Me.columnArticulo_TyC = MyBase.Columns("Articulo_TyC")
        End Sub

        ''' <summary>
        ''' Creates the seven columns in the order the value-based add method relies on. None has a
        ''' default, a null restriction or a uniqueness rule, so any column may hold DBNull and rows
        ''' may repeat.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnNum_Coeficiente = New Global.System.Data.DataColumn("Num_Coeficiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Coeficiente)
            Me.columnCoeficiente = New Global.System.Data.DataColumn("Coeficiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeficiente)
            Me.columnArticulo_TyC = New Global.System.Data.DataColumn("Articulo_TyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_TyC)
        End Sub

        ''' <summary>
        ''' Typed wrapper over NewRow. The row is detached and every column holds DBNull until it is
        ''' set, so reading a property before setting it throws.
        ''' </summary>
        Public Function NewPlantillas_PedAlba_LineasRow() As Plantillas_PedAlba_LineasRow
            Return CType(Me.NewRow,Plantillas_PedAlba_LineasRow)
        End Function

        ''' <summary>
        ''' Called by NewRow; returning the typed row class is what makes each CType to
        ''' Plantillas_PedAlba_LineasRow in this table valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Plantillas_PedAlba_LineasRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class it produces, so typed row arrays are built with the
        ''' right element type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Plantillas_PedAlba_LineasRow)
        End Function

        ''' <summary>
        ''' Each of these four overrides runs the base handling first and then raises the typed
        ''' event, so handlers of the untyped DataTable events run before the typed ones.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Plantillas_PedAlba_LineasRowChanged(Me, New Plantillas_PedAlba_LineasRowChangeEvent(CType(e.Row,Plantillas_PedAlba_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Plantillas_PedAlba_LineasRowChanging(Me, New Plantillas_PedAlba_LineasRowChangeEvent(CType(e.Row,Plantillas_PedAlba_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Plantillas_PedAlba_LineasRowDeleted(Me, New Plantillas_PedAlba_LineasRowChangeEvent(CType(e.Row,Plantillas_PedAlba_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Plantillas_PedAlba_LineasRowDeleting(Me, New Plantillas_PedAlba_LineasRowChangeEvent(CType(e.Row,Plantillas_PedAlba_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove detaches the row outright instead of marking it Deleted, so no pending
        ''' delete is left for a later update to apply.
        ''' </summary>
        Public Sub RemovePlantillas_PedAlba_LineasRow(ByVal row As Plantillas_PedAlba_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Plantillas_PedAlba_LineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table, cached when the row is built so that each accessor can reach the
        ''' column objects without a lookup by name.
        ''' </summary>
        Private tablePlantillas_PedAlba_Lineas As Plantillas_PedAlba_LineasDataTable

        ''' <summary>
        ''' Only NewRowFromBuilder calls this, and it runs while the row is being created for a
        ''' table of this class, so the cast of Me.Table holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlantillas_PedAlba_Lineas = CType(Me.Table,Plantillas_PedAlba_LineasDataTable)
        End Sub

        ''' <summary>
        ''' Each typed getter unboxes the stored value. A DBNull value fails the cast, which is
        ''' rethrown as StrongTypingException, so callers test IsCodigoNull and the like before
        ''' reading.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantillas_PedAlba_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Plantillas_PedAlba_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                ' Each setter stores the value through the row indexer, so it takes part in the
                ' row's change events and its edit and version tracking.
                Me(Me.tablePlantillas_PedAlba_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantillas_PedAlba_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Plantillas_PedAlba_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillas_PedAlba_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantillas_PedAlba_Lineas.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'Plantillas_PedAlba_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillas_PedAlba_Lineas.Cod_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion is the only text column in this table. An empty string is stored as given,
        ''' and only DBNull is reported by IsDescripcionNull.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantillas_PedAlba_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Plantillas_PedAlba_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillas_PedAlba_Lineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Num_Coeficiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantillas_PedAlba_Lineas.Num_CoeficienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Coeficiente' in table 'Plantillas_PedAlba_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillas_PedAlba_Lineas.Num_CoeficienteColumn) = value
            End Set
        End Property

        Public Property Coeficiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantillas_PedAlba_Lineas.CoeficienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coeficiente' in table 'Plantillas_PedAlba_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillas_PedAlba_Lineas.CoeficienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading a DBNull Articulo_TyC throws rather than returning False, so an unset flag
        ''' differs from an explicit False.
        ''' </summary>
        Public Property Articulo_TyC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillas_PedAlba_Lineas.Articulo_TyCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_TyC' in table 'Plantillas_PedAlba_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillas_PedAlba_Lineas.Articulo_TyCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each IsXNull checks for DBNull in the current version of its column, and each matching
        ''' SetXNull writes DBNull there. Together they are the only way to test for or set an
        ''' absent value through this typed row.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tablePlantillas_PedAlba_Lineas.CodigoColumn)
        End Function

        ''' <summary>
        ''' Allowed for every column of this table, since none of them disallows DBNull.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tablePlantillas_PedAlba_Lineas.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tablePlantillas_PedAlba_Lineas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tablePlantillas_PedAlba_Lineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tablePlantillas_PedAlba_Lineas.Cod_ArticuloColumn)
        End Function

        Public Sub SetCod_ArticuloNull()
            Me(Me.tablePlantillas_PedAlba_Lineas.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlantillas_PedAlba_Lineas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tablePlantillas_PedAlba_Lineas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_CoeficienteNull() As Boolean
            Return Me.IsNull(Me.tablePlantillas_PedAlba_Lineas.Num_CoeficienteColumn)
        End Function

        Public Sub SetNum_CoeficienteNull()
            Me(Me.tablePlantillas_PedAlba_Lineas.Num_CoeficienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCoeficienteNull() As Boolean
            Return Me.IsNull(Me.tablePlantillas_PedAlba_Lineas.CoeficienteColumn)
        End Function

        Public Sub SetCoeficienteNull()
            Me(Me.tablePlantillas_PedAlba_Lineas.CoeficienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticulo_TyCNull() As Boolean
            Return Me.IsNull(Me.tablePlantillas_PedAlba_Lineas.Articulo_TyCColumn)
        End Function

        Public Sub SetArticulo_TyCNull()
            Me(Me.tablePlantillas_PedAlba_Lineas.Articulo_TyCColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the lines table's typed events. It holds the affected row and the action
    ''' reported by the base DataRowChangeEventArgs.
    ''' </summary>
    Public Class Plantillas_PedAlba_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Plantillas_PedAlba_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Plantillas_PedAlba_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Plantillas_PedAlba_LineasRow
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

    ''' <summary>
    ''' Signature for the four typed row events of the header table.
    ''' </summary>
    Public Delegate Sub Plantillas_PedAlba_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As Plantillas_PedAlba_CabeceraRowChangeEvent)

    Partial Public Class Plantillas_PedAlba_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Plantillas_PedAlba_CabeceraRow)
        ''' <summary>
        ''' Cached column objects for the header table, created by InitClass and rebound by name in
        ''' InitVars.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnNombre As Global.System.Data.DataColumn
        Private columnCod_Proveedor As Global.System.Data.DataColumn

        ''' <summary>
        ''' Creates an empty header table with its three columns and the primary key on Codigo.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Plantillas_PedAlba_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same settings copy as the lines table's matching constructor: no columns are created,
        ''' and the source table must belong to a dataset.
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

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property Cod_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Proveedor
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based typed access to the header rows; an index out of range fails in Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Plantillas_PedAlba_CabeceraRow
            Get
                Return CType(Me.Rows(index),Plantillas_PedAlba_CabeceraRow)
            End Get
        End Property

        ''' <summary>
        ''' Each of the four header events is raised by its override below, after the base handling
        ''' for the same change.
        ''' </summary>
        Public Event Plantillas_PedAlba_CabeceraRowChanging As Plantillas_PedAlba_CabeceraRowChangeEventHandler

        Public Event Plantillas_PedAlba_CabeceraRowChanged As Plantillas_PedAlba_CabeceraRowChangeEventHandler

        Public Event Plantillas_PedAlba_CabeceraRowDeleting As Plantillas_PedAlba_CabeceraRowChangeEventHandler

        Public Event Plantillas_PedAlba_CabeceraRowDeleted As Plantillas_PedAlba_CabeceraRowChangeEventHandler

        Public Overloads Sub AddPlantillas_PedAlba_CabeceraRow(ByVal row As Plantillas_PedAlba_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values go in the order Codigo, Nombre, Cod_Proveedor. A Codigo already in the table
        ''' makes Rows.Add throw ConstraintException; for example, adding Codigo 7 twice leaves only
        ''' the first row.
        ''' </summary>
        Public Overloads Function AddPlantillas_PedAlba_CabeceraRow(ByVal Codigo As Decimal, ByVal Nombre As String, ByVal Cod_Proveedor As Decimal) As Plantillas_PedAlba_CabeceraRow
            Dim rowPlantillas_PedAlba_CabeceraRow As Plantillas_PedAlba_CabeceraRow = CType(Me.NewRow,Plantillas_PedAlba_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Nombre, Cod_Proveedor}
            rowPlantillas_PedAlba_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlantillas_PedAlba_CabeceraRow)
            Return rowPlantillas_PedAlba_CabeceraRow
        End Function

        ''' <summary>
        ''' Looks a row up through the primary key set in InitClass and returns Nothing when no row
        ''' has that Codigo. It relies on that key, so removing the constraint breaks it.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Decimal) As Plantillas_PedAlba_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Plantillas_PedAlba_CabeceraRow)
        End Function

        ''' <summary>
        ''' Copies the schema, including the key on Codigo, and rebinds the copy's column fields to
        ''' its own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Plantillas_PedAlba_CabeceraDataTable = CType(MyBase.Clone,Plantillas_PedAlba_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Plantillas_PedAlba_CabeceraDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the three column fields by name; a name that does not match InitClass leaves its
        ''' field as Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnCod_Proveedor = MyBase.Columns("Cod_Proveedor")
        End Sub

        ''' <summary>
        ''' Creates the columns first and then the key, since the constraint needs the Codigo column
        ''' object to exist.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnCod_Proveedor = New Global.System.Data.DataColumn("Cod_Proveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Proveedor)
            ' The final True makes this unique constraint the table's primary key, which
            ' FindByCodigo and the duplicate check in the add methods depend on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            ' Codigo may never hold DBNull, so a row whose Codigo is still unset is refused when
            ' it is added.
            Me.columnCodigo.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' The returned row is detached and has no Codigo yet; set one before
        ''' AddPlantillas_PedAlba_CabeceraRow, or the add fails on the null rule.
        ''' </summary>
        Public Function NewPlantillas_PedAlba_CabeceraRow() As Plantillas_PedAlba_CabeceraRow
            Return CType(Me.NewRow,Plantillas_PedAlba_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Plantillas_PedAlba_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Plantillas_PedAlba_CabeceraRow)
        End Function

        ''' <summary>
        ''' The base handling runs first and the typed Changed event is raised afterwards, in the
        ''' same order as the other three overrides.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Plantillas_PedAlba_CabeceraRowChanged(Me, New Plantillas_PedAlba_CabeceraRowChangeEvent(CType(e.Row,Plantillas_PedAlba_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Plantillas_PedAlba_CabeceraRowChanging(Me, New Plantillas_PedAlba_CabeceraRowChangeEvent(CType(e.Row,Plantillas_PedAlba_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Plantillas_PedAlba_CabeceraRowDeleted(Me, New Plantillas_PedAlba_CabeceraRowChangeEvent(CType(e.Row,Plantillas_PedAlba_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Plantillas_PedAlba_CabeceraRowDeleting(Me, New Plantillas_PedAlba_CabeceraRowChangeEvent(CType(e.Row,Plantillas_PedAlba_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the header row outright. InitClass adds no relation, so no line rows are
        ''' removed or checked along with it.
        ''' </summary>
        Public Sub RemovePlantillas_PedAlba_CabeceraRow(ByVal row As Plantillas_PedAlba_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Plantillas_PedAlba_CabeceraRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning header table, cached at construction for the accessors below.
        ''' </summary>
        Private tablePlantillas_PedAlba_Cabecera As Plantillas_PedAlba_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlantillas_PedAlba_Cabecera = CType(Me.Table,Plantillas_PedAlba_CabeceraDataTable)
        End Sub

        ''' <summary>
        ''' Codigo is the primary key, so setting it to a value another row already holds throws
        ''' ConstraintException.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantillas_PedAlba_Cabecera.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Plantillas_PedAlba_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillas_PedAlba_Cabecera.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tablePlantillas_PedAlba_Cabecera.CodigoColumn)
        End Function

        ''' <summary>
        ''' Codigo disallows DBNull, so this call is rejected with an exception rather than clearing
        ''' the key.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tablePlantillas_PedAlba_Cabecera.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nombre has no null restriction; reading it while it is DBNull throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantillas_PedAlba_Cabecera.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Plantillas_PedAlba_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillas_PedAlba_Cabecera.NombreColumn) = value
            End Set
        End Property

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tablePlantillas_PedAlba_Cabecera.NombreColumn)
        End Function

        Public Sub SetNombreNull()
            Me(Me.tablePlantillas_PedAlba_Cabecera.NombreColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reading an unset Cod_Proveedor throws; test IsCod_ProveedorNull first.
        ''' </summary>
        Public Property Cod_Proveedor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantillas_PedAlba_Cabecera.Cod_ProveedorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Proveedor' in table 'Plantillas_PedAlba_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillas_PedAlba_Cabecera.Cod_ProveedorColumn) = value
            End Set
        End Property

        Public Function IsCod_ProveedorNull() As Boolean
            Return Me.IsNull(Me.tablePlantillas_PedAlba_Cabecera.Cod_ProveedorColumn)
        End Function

        Public Sub SetCod_ProveedorNull()
            Me(Me.tablePlantillas_PedAlba_Cabecera.Cod_ProveedorColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data for the header table's typed events, holding the affected header row and its
    ''' DataRowAction.
    ''' </summary>
    Public Class Plantillas_PedAlba_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Plantillas_PedAlba_CabeceraRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Plantillas_PedAlba_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Plantillas_PedAlba_CabeceraRow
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
