Option Strict Off
Option Explicit On

'Members of the typed DataSet DsFabricacion that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsFabricacion
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed handle on the header table, set by InitClass and re-read by name in InitVars.
    ''' </summary>
    Private tableFabricacion_Cabecera As Fabricacion_CabeceraDataTable

    ''' <summary>
    ''' Typed handle on the lines table, set and refreshed the same way as the header field.
    ''' </summary>
    Private tableFabricacion_Lineas As Fabricacion_LineasDataTable

    ''' <summary>
    ''' Builds both tables in InitClass between BeginInit and EndInit. No collection handlers are
    ''' attached, so the two typed fields follow the Tables collection only when InitVars runs,
    ''' which Clone does.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Hidden from the property grid. Content visibility makes the designer serialize the table's
    ''' contents through this property rather than replace the table.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fabricacion_Cabecera() As Fabricacion_CabeceraDataTable
        Get
            Return Me.tableFabricacion_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' Same attributes and behaviour as the header property, for the lines table.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fabricacion_Lineas() As Fabricacion_LineasDataTable
        Get
            Return Me.tableFabricacion_Lineas
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies both tables into a new DsFabricacion. InitVars re-binds both typed
    ''' fields and their columns to the clone's objects, and the serialization mode is copied
    ''' explicitly afterwards.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsFabricacion = CType(MyBase.Clone,DsFabricacion)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for a full re-bind of both tables and their column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Each table is re-read by name independently, so one missing table leaves only its own field
    ''' Nothing and skips its own column refresh; the other table is still bound. With initTable
    ''' False only the two table fields change.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFabricacion_Cabecera = CType(MyBase.Tables("Fabricacion_Cabecera"),Fabricacion_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFabricacion_Cabecera) Is Nothing) Then
                Me.tableFabricacion_Cabecera.InitVars
            End If
        End If
        Me.tableFabricacion_Lineas = CType(MyBase.Tables("Fabricacion_Lineas"),Fabricacion_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFabricacion_Lineas) Is Nothing) Then
                Me.tableFabricacion_Lineas.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' EnforceConstraints True makes the composite key on the lines table apply on every add. The
    ''' two tables are added independently, and InitClass adds no DataRelation, so nothing in the
    ''' set ties a line's Codigo to a header row; deleting a header leaves its lines in place.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsFabricacion"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsFabricacion.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFabricacion_Cabecera = New Fabricacion_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableFabricacion_Cabecera)
        Me.tableFabricacion_Lineas = New Fabricacion_LineasDataTable()
        MyBase.Tables.Add(Me.tableFabricacion_Lineas)
    End Sub

    ''' <summary>
    ''' Delegate type for the typed header events. Handlers get the row as Fabricacion_CabeceraRow
    ''' together with its DataRowAction.
    ''' </summary>
    Public Delegate Sub Fabricacion_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As Fabricacion_CabeceraRowChangeEvent)

    ''' <summary>
    ''' Delegate type for the typed line events, with the row cast to Fabricacion_LineasRow.
    ''' </summary>
    Public Delegate Sub Fabricacion_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Fabricacion_LineasRowChangeEvent)

    Partial Public Class Fabricacion_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Fabricacion_CabeceraRow)
        ''' <summary>
        ''' Nine header column fields, filled by InitClass or re-read by InitVars. The row
        ''' properties depend on them pointing at this instance's columns.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnFecha_Control As Global.System.Data.DataColumn
        Private columnEstado_Fabricacion As Global.System.Data.DataColumn
        Private columnFecha_Fabricacion As Global.System.Data.DataColumn
        Private columnMotivo_Regularizacion As Global.System.Data.DataColumn
        Private columnObservaciones As Global.System.Data.DataColumn
        Private columnAlmacen_Origen As Global.System.Data.DataColumn
        Private columnAlmacen_Destino As Global.System.Data.DataColumn
        Private columnEnviado_Comunicaciones As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds an empty header table named Fabricacion_Cabecera with its nine columns added in
        ''' one initialization step.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Fabricacion_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies name, prefix and capacity from an existing table. CaseSensitive, Locale and
        ''' Namespace are copied only where they differ from the source's DataSet; a source without
        ''' a DataSet throws NullReferenceException on those comparisons.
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
        ''' Each column accessor returns the field last set by InitClass or InitVars. Callers can
        ''' sort, filter or bind on a column without spelling its name.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property Fecha_ControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Control
            End Get
        End Property

        Public ReadOnly Property Estado_FabricacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado_Fabricacion
            End Get
        End Property

        Public ReadOnly Property Fecha_FabricacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Fabricacion
            End Get
        End Property

        Public ReadOnly Property Motivo_RegularizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivo_Regularizacion
            End Get
        End Property

        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        Public ReadOnly Property Almacen_OrigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen_Origen
            End Get
        End Property

        Public ReadOnly Property Almacen_DestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen_Destino
            End Get
        End Property

        Public ReadOnly Property Enviado_ComunicacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviado_Comunicaciones
            End Get
        End Property

        ''' <summary>
        ''' Row count of the collection, including rows marked Deleted until changes are accepted;
        ''' Browsable(false) hides it from the property grid.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access only. The header table has no key, so there is no lookup by Codigo,
        ''' and an index outside 0 to Count-1 throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Fabricacion_CabeceraRow
            Get
                Return CType(Me.Rows(index),Fabricacion_CabeceraRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed header events are raised from the OnRow overrides below, after the base
        ''' table's own events.
        ''' </summary>
        Public Event Fabricacion_CabeceraRowChanging As Fabricacion_CabeceraRowChangeEventHandler

        Public Event Fabricacion_CabeceraRowChanged As Fabricacion_CabeceraRowChangeEventHandler

        Public Event Fabricacion_CabeceraRowDeleting As Fabricacion_CabeceraRowChangeEventHandler

        Public Event Fabricacion_CabeceraRowDeleted As Fabricacion_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' Rows.Add rejects a row that belongs to another table or is already present. Since the
        ''' header table has no constraint, two rows with the same Codigo are both accepted.
        ''' </summary>
        Public Overloads Sub AddFabricacion_CabeceraRow(ByVal row As Fabricacion_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Fills a new row through ItemArray by position, in the order InitClass adds the columns.
        ''' A call with Codigo 12, two dates, state 1, reason 0, a note, origin warehouse 1,
        ''' destination warehouse 2 and False stores those values in exactly those columns. Swapping
        ''' columns in InitClass without changing this array would put values in the wrong columns
        ''' or fail the type conversion.
        ''' </summary>
        Public Overloads Function AddFabricacion_CabeceraRow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Fecha_Control As Date,  _
                    ByVal Estado_Fabricacion As Decimal,  _
                    ByVal Fecha_Fabricacion As Date,  _
                    ByVal Motivo_Regularizacion As Decimal,  _
                    ByVal Observaciones As String,  _
                    ByVal Almacen_Origen As Decimal,  _
                    ByVal Almacen_Destino As Decimal,  _
                    ByVal Enviado_Comunicaciones As Boolean) As Fabricacion_CabeceraRow
            Dim rowFabricacion_CabeceraRow As Fabricacion_CabeceraRow = CType(Me.NewRow,Fabricacion_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Fecha_Control, Estado_Fabricacion, Fecha_Fabricacion, Motivo_Regularizacion, Observaciones, Almacen_Origen, Almacen_Destino, Enviado_Comunicaciones}
            rowFabricacion_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFabricacion_CabeceraRow)
            Return rowFabricacion_CabeceraRow
        End Function

        ''' <summary>
        ''' After the base clone builds the columns of the new instance, InitVars looks all nine up
        ''' by name, so the clone's fields refer to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Fabricacion_CabeceraDataTable = CType(MyBase.Clone,Fabricacion_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets base-class clones and copies come out as Fabricacion_CabeceraDataTable, which the
        ''' cast in Clone requires.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Fabricacion_CabeceraDataTable()
        End Function

        ''' <summary>
        ''' A column name that is not found yields Nothing, and the matching row property then
        ''' throws NullReferenceException when it is used.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnFecha_Control = MyBase.Columns("Fecha_Control")
            Me.columnEstado_Fabricacion = MyBase.Columns("Estado_Fabricacion")
            Me.columnFecha_Fabricacion = MyBase.Columns("Fecha_Fabricacion")
            Me.columnMotivo_Regularizacion = MyBase.Columns("Motivo_Regularizacion")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnAlmacen_Origen = MyBase.Columns("Almacen_Origen")
            Me.columnAlmacen_Destino = MyBase.Columns("Almacen_Destino")
            Me.columnEnviado_Comunicaciones = MyBase.Columns("Enviado_Comunicaciones")
        End Sub

        ''' <summary>
        ''' Nine columns: five Decimal, two Date, one String and one Boolean. None sets AllowDBNull
        ''' False or a default, and there is no key, so every header column can hold DBNull and a
        ''' new row starts all DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnFecha_Control = New Global.System.Data.DataColumn("Fecha_Control", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Control)
            Me.columnEstado_Fabricacion = New Global.System.Data.DataColumn("Estado_Fabricacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado_Fabricacion)
            Me.columnFecha_Fabricacion = New Global.System.Data.DataColumn("Fecha_Fabricacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Fabricacion)
            Me.columnMotivo_Regularizacion = New Global.System.Data.DataColumn("Motivo_Regularizacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivo_Regularizacion)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnAlmacen_Origen = New Global.System.Data.DataColumn("Almacen_Origen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen_Origen)
            Me.columnAlmacen_Destino = New Global.System.Data.DataColumn("Almacen_Destino", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen_Destino)
            Me.columnEnviado_Comunicaciones = New Global.System.Data.DataColumn("Enviado_Comunicaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnviado_Comunicaciones)
        End Sub

        ''' <summary>
        ''' The row comes back detached, with every column DBNull, until it is passed to
        ''' AddFabricacion_CabeceraRow.
        ''' </summary>
        Public Function NewFabricacion_CabeceraRow() As Fabricacion_CabeceraRow
            Return CType(Me.NewRow,Fabricacion_CabeceraRow)
        End Function

        ''' <summary>
        ''' Called by the base table for every row it makes, which keeps all header rows of the
        ''' typed class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Fabricacion_CabeceraRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class the element type for typed row arrays, for example from Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Fabricacion_CabeceraRow)
        End Function

        ''' <summary>
        ''' The base runs first, so untyped RowChanged handlers fire before the typed event; the
        ''' cast holds because every row comes from NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Fabricacion_CabeceraRowChanged(Me, New Fabricacion_CabeceraRowChangeEvent(CType(e.Row,Fabricacion_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Fabricacion_CabeceraRowChanging(Me, New Fabricacion_CabeceraRowChangeEvent(CType(e.Row,Fabricacion_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Fabricacion_CabeceraRowDeleted(Me, New Fabricacion_CabeceraRowChangeEvent(CType(e.Row,Fabricacion_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleting fires while the row is still intact, so handlers can read its values. After
        ''' Deleted, reading current values of that row throws DeletedRowInaccessibleException.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Fabricacion_CabeceraRowDeleting(Me, New Fabricacion_CabeceraRowChangeEvent(CType(e.Row,Fabricacion_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted, so no pending delete is kept for
        ''' it.
        ''' </summary>
        Public Sub RemoveFabricacion_CabeceraRow(ByVal row As Fabricacion_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Fabricacion_CabeceraRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached owning table; every property goes through it to reach its column.
        ''' </summary>
        Private tableFabricacion_Cabecera As Fabricacion_CabeceraDataTable

        ''' <summary>
        ''' Only the base table calls this, via NewRowFromBuilder, after the builder has attached
        ''' the row to its table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFabricacion_Cabecera = CType(Me.Table,Fabricacion_CabeceraDataTable)
        End Sub

        ''' <summary>
        ''' Every getter in this class follows the same pattern: a DBNull cell makes the cast throw
        ''' InvalidCastException, which is rethrown as StrongTypingException with the original
        ''' inside. Since every header column is nullable, check the matching Is...Null method
        ''' before reading.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricacion_Cabecera.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Fabricacion_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricacion_Cabecera.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Dates follow the same rule. Passing Nothing to the setter stores Date.MinValue rather
        ''' than DBNull, so use SetFecha_ControlNull to clear the column.
        ''' </summary>
        Public Property Fecha_Control() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFabricacion_Cabecera.Fecha_ControlColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Control' in table 'Fabricacion_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricacion_Cabecera.Fecha_ControlColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal setters turn Nothing into 0, so a state cleared by assigning Nothing reads back
        ''' as 0, not as missing.
        ''' </summary>
        Public Property Estado_Fabricacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricacion_Cabecera.Estado_FabricacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Estado_Fabricacion' in table 'Fabricacion_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricacion_Cabecera.Estado_FabricacionColumn) = value
            End Set
        End Property

        Public Property Fecha_Fabricacion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFabricacion_Cabecera.Fecha_FabricacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Fabricacion' in table 'Fabricacion_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricacion_Cabecera.Fecha_FabricacionColumn) = value
            End Set
        End Property

        Public Property Motivo_Regularizacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricacion_Cabecera.Motivo_RegularizacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motivo_Regularizacion' in table 'Fabricacion_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricacion_Cabecera.Motivo_RegularizacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A missing note raises StrongTypingException instead of returning Nothing or an empty
        ''' string.
        ''' </summary>
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableFabricacion_Cabecera.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'Fabricacion_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricacion_Cabecera.ObservacionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The two warehouse columns are plain Decimals; nothing in this table checks them against
        ''' any other table.
        ''' </summary>
        Public Property Almacen_Origen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricacion_Cabecera.Almacen_OrigenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen_Origen' in table 'Fabricacion_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricacion_Cabecera.Almacen_OrigenColumn) = value
            End Set
        End Property

        Public Property Almacen_Destino() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricacion_Cabecera.Almacen_DestinoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen_Destino' in table 'Fabricacion_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricacion_Cabecera.Almacen_DestinoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Boolean cell holding DBNull throws on read. Assigning Nothing stores False, which
        ''' IsEnviado_ComunicacionesNull will not report as null.
        ''' </summary>
        Public Property Enviado_Comunicaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFabricacion_Cabecera.Enviado_ComunicacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enviado_Comunicaciones' in table 'Fabricacion_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricacion_Cabecera.Enviado_ComunicacionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull tests the row's current value for DBNull. It is the guard to use before each
        ''' getter above, since none of the header columns is required.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableFabricacion_Cabecera.CodigoColumn)
        End Function

        ''' <summary>
        ''' Writing Convert.DBNull clears a column; this is the only way to make Codigo missing
        ''' again once a value has been set.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tableFabricacion_Cabecera.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_ControlNull() As Boolean
            Return Me.IsNull(Me.tableFabricacion_Cabecera.Fecha_ControlColumn)
        End Function

        Public Sub SetFecha_ControlNull()
            Me(Me.tableFabricacion_Cabecera.Fecha_ControlColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEstado_FabricacionNull() As Boolean
            Return Me.IsNull(Me.tableFabricacion_Cabecera.Estado_FabricacionColumn)
        End Function

        Public Sub SetEstado_FabricacionNull()
            Me(Me.tableFabricacion_Cabecera.Estado_FabricacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_FabricacionNull() As Boolean
            Return Me.IsNull(Me.tableFabricacion_Cabecera.Fecha_FabricacionColumn)
        End Function

        Public Sub SetFecha_FabricacionNull()
            Me(Me.tableFabricacion_Cabecera.Fecha_FabricacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMotivo_RegularizacionNull() As Boolean
            Return Me.IsNull(Me.tableFabricacion_Cabecera.Motivo_RegularizacionColumn)
        End Function

        Public Sub SetMotivo_RegularizacionNull()
            Me(Me.tableFabricacion_Cabecera.Motivo_RegularizacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableFabricacion_Cabecera.ObservacionesColumn)
        End Function

        Public Sub SetObservacionesNull()
            Me(Me.tableFabricacion_Cabecera.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlmacen_OrigenNull() As Boolean
            Return Me.IsNull(Me.tableFabricacion_Cabecera.Almacen_OrigenColumn)
        End Function

        Public Sub SetAlmacen_OrigenNull()
            Me(Me.tableFabricacion_Cabecera.Almacen_OrigenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlmacen_DestinoNull() As Boolean
            Return Me.IsNull(Me.tableFabricacion_Cabecera.Almacen_DestinoColumn)
        End Function

        Public Sub SetAlmacen_DestinoNull()
            Me(Me.tableFabricacion_Cabecera.Almacen_DestinoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEnviado_ComunicacionesNull() As Boolean
            Return Me.IsNull(Me.tableFabricacion_Cabecera.Enviado_ComunicacionesColumn)
        End Function

        Public Sub SetEnviado_ComunicacionesNull()
            Me(Me.tableFabricacion_Cabecera.Enviado_ComunicacionesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the typed header events, holding the row and the action read-only after
    ''' construction.
    ''' </summary>
    Public Class Fabricacion_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Fabricacion_CabeceraRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Fabricacion_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Fabricacion_CabeceraRow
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

    Partial Public Class Fabricacion_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Fabricacion_LineasRow)

        ''' <summary>
        ''' Codigo and Linea together form the primary key (see InitClass); the other four columns
        ''' are data.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnCod_Articulo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnObservaciones As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the lines table with its six columns and the composite key in one initialization
        ''' step.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Fabricacion_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Column accessors for sorts, filters and bindings, returning what InitClass or InitVars
        ''' stored.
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

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        ''' <summary>
        ''' Raw count of rows in the collection, rows marked Deleted included, hidden from the
        ''' property grid.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access; FindByCodigoLinea is the lookup by key.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Fabricacion_LineasRow
            Get
                Return CType(Me.Rows(index),Fabricacion_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' The typed line events are raised from the OnRow overrides below, after the base table's
        ''' events.
        ''' </summary>
        Public Event Fabricacion_LineasRowChanging As Fabricacion_LineasRowChangeEventHandler

        Public Event Fabricacion_LineasRowChanged As Fabricacion_LineasRowChangeEventHandler

        Public Event Fabricacion_LineasRowDeleting As Fabricacion_LineasRowChangeEventHandler

        Public Event Fabricacion_LineasRowDeleted As Fabricacion_LineasRowChangeEventHandler

        ''' <summary>
        ''' Rows.Add checks the key. A row with DBNull in Codigo or Linea throws
        ''' NoNullAllowedException, and a row repeating an existing (Codigo, Linea) pair throws
        ''' ConstraintException.
        ''' </summary>
        Public Overloads Sub AddFabricacion_LineasRow(ByVal row As Fabricacion_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values reach the row by position, in InitClass column order. Adding 12, 1, 1001, a text,
        ''' 5 and a note stores key (12, 1) with 5 units. A second call with 12 and 1 throws
        ''' ConstraintException, while 12 and 2 is accepted as another line of the same code.
        ''' </summary>
        Public Overloads Function AddFabricacion_LineasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Cod_Articulo As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Observaciones As String) As Fabricacion_LineasRow
            Dim rowFabricacion_LineasRow As Fabricacion_LineasRow = CType(Me.NewRow,Fabricacion_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Cod_Articulo, Descripcion, Unidades, Observaciones}
            rowFabricacion_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFabricacion_LineasRow)
            Return rowFabricacion_LineasRow
        End Function

        ''' <summary>
        ''' The key values must be given in the key's column order, Codigo first and Linea second.
        ''' FindByCodigoLinea(12, 2) returns that line, or Nothing when no row has the pair.
        ''' </summary>
        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Fabricacion_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Fabricacion_LineasRow)
        End Function

        ''' <summary>
        ''' After the base clone builds the clone's columns and key, InitVars re-binds the six
        ''' column fields to them by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Fabricacion_LineasDataTable = CType(MyBase.Clone,Fabricacion_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes base-class clones and copies come out as Fabricacion_LineasDataTable, as the cast
        ''' in Clone expects.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Fabricacion_LineasDataTable()
        End Function

        ''' <summary>
        ''' A name that is not found leaves its field Nothing, and the matching row property then
        ''' fails when it is used.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
        End Sub

        ''' <summary>
        ''' The True argument makes Constraint1 the primary key over Codigo and Linea, which
        ''' FindByCodigoLinea relies on. Both key columns reject DBNull; the other four stay
        ''' nullable and start as DBNull in a new row.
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
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached row; set Codigo and Linea before adding it, or Rows.Add rejects it.
        ''' </summary>
        Public Function NewFabricacion_LineasRow() As Fabricacion_LineasRow
            Return CType(Me.NewRow,Fabricacion_LineasRow)
        End Function

        ''' <summary>
        ''' The base table calls this for every line row it creates, so casts to
        ''' Fabricacion_LineasRow hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Fabricacion_LineasRow(builder)
        End Function

        ''' <summary>
        ''' Element type used by the base class for typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Fabricacion_LineasRow)
        End Function

        ''' <summary>
        ''' The base method runs first, then the typed event with the cast row and its action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Fabricacion_LineasRowChanged(Me, New Fabricacion_LineasRowChangeEvent(CType(e.Row,Fabricacion_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Fabricacion_LineasRowChanging(Me, New Fabricacion_LineasRowChangeEvent(CType(e.Row,Fabricacion_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Fabricacion_LineasRowDeleted(Me, New Fabricacion_LineasRowChangeEvent(CType(e.Row,Fabricacion_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the row is marked Deleted, while its values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Fabricacion_LineasRowDeleting(Me, New Fabricacion_LineasRowChangeEvent(CType(e.Row,Fabricacion_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the line outright, leaving no pending delete; its key pair becomes free for a
        ''' new row.
        ''' </summary>
        Public Sub RemoveFabricacion_LineasRow(ByVal row As Fabricacion_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Fabricacion_LineasRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached owning table, through which every property reaches its column.
        ''' </summary>
        Private tableFabricacion_Lineas As Fabricacion_LineasDataTable

        ''' <summary>
        ''' Only the base table calls this, via NewRowFromBuilder, after the builder has attached
        ''' the row.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFabricacion_Lineas = CType(Me.Table,Fabricacion_LineasDataTable)
        End Sub

        ''' <summary>
        ''' On a row that is in the table, Codigo and Linea are never DBNull because of AllowDBNull
        ''' False, so these two getters can fail only on a detached row whose key was never set.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricacion_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Fabricacion_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricacion_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricacion_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Fabricacion_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricacion_Lineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Cod_Articulo, Descripcion, Unidades and Observaciones may hold DBNull, and reading one
        ''' then throws StrongTypingException. Test them first with the inherited IsNull on the
        ''' table's column accessors.
        ''' </summary>
        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricacion_Lineas.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'Fabricacion_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricacion_Lineas.Cod_ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableFabricacion_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Fabricacion_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricacion_Lineas.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Passing Nothing to the setter stores 0 units rather than DBNull.
        ''' </summary>
        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricacion_Lineas.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Fabricacion_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricacion_Lineas.UnidadesColumn) = value
            End Set
        End Property

        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableFabricacion_Lineas.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'Fabricacion_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricacion_Lineas.ObservacionesColumn) = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Event data for the typed line events: the row and the action, fixed at construction and
    ''' read-only afterwards.
    ''' </summary>
    Public Class Fabricacion_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Fabricacion_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Fabricacion_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Fabricacion_LineasRow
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
