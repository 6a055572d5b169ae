Option Strict Off
Option Explicit On

'Members of the typed DataSet DsLotes that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsLotes
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the Lotes_Lineas table in Tables. The Lotes_Lineas property returns it,
    ''' and InitVars re-reads it by name after Clone.
    ''' </summary>
    Private tableLotes_Lineas As Lotes_LineasDataTable

    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the table and its 24 columns are set up as
        ' one initialisation. No collection handlers are attached, so the cached table field
        ' changes only when InitVars runs.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field rather than looking in Tables, so it keeps returning the same table
    ''' object even after that table is removed from Tables.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Lotes_Lineas() As Lotes_LineasDataTable
        Get
            Return Me.tableLotes_Lineas
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' MyBase.Clone yields a DsLotes with the same tables and columns but no rows. InitVars
        ' then points tableLotes_Lineas and its column fields at the copy.
        Dim cln As DsLotes = CType(MyBase.Clone,DsLotes)
        cln.InitVars
        ' SchemaSerializationMode is copied so the clone writes its schema the same way as the
        ' source.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' The parameterless form always refreshes the table's column fields too.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' With initTable False only the table field is refreshed; with True the table also re-reads
    ''' its 24 column fields. A missing table leaves the field Nothing and skips the column refresh
    ''' rather than throwing.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableLotes_Lineas = CType(MyBase.Tables("Lotes_Lineas"),Lotes_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLotes_Lineas) Is Nothing) Then
                Me.tableLotes_Lineas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsLotes"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsLotes.xsd"
        ' EnforceConstraints True applies to whatever constraints the tables hold. Lotes_Lineas
        ' defines none, so row adds and edits here are not checked against any key.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table is created after the DataSet-level settings and added under the name
        ' Lotes_Lineas, which is the name InitVars later looks up.
        Me.tableLotes_Lineas = New Lotes_LineasDataTable()
        MyBase.Tables.Add(Me.tableLotes_Lineas)
    End Sub

    ''' <summary>
    ''' Signature shared by the four row events of Lotes_LineasDataTable. Handlers get the typed row
    ''' plus the DataRowAction of the underlying DataTable event.
    ''' </summary>
    Public Delegate Sub Lotes_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Lotes_LineasRowChangeEvent)

    Partial Public Class Lotes_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Lotes_LineasRow)
        ''' <summary>
        ''' The column fields are declared in schema order. InitClass creates them, InitVars
        ''' re-reads them by name, and every row property and null helper reads its column through
        ''' one of them, so a field left Nothing breaks the matching members.
        ''' </summary>
        Private columnArticulo As Global.System.Data.DataColumn
        Private columnLote As Global.System.Data.DataColumn
        ''' <summary>
        ''' Fecha_Caducidad holds a Date and Caducidad beside it a String. They are separate
        ''' columns, and no code here keeps them in step; the same holds for Fecha_Consumo_Pref and
        ''' Consumo_Pref.
        ''' </summary>
        Private columnFecha_Caducidad As Global.System.Data.DataColumn
        Private columnCaducidad As Global.System.Data.DataColumn
        Private columnFecha_Consumo_Pref As Global.System.Data.DataColumn
        Private columnConsumo_Pref As Global.System.Data.DataColumn
        Private columnFecha_Envasado As Global.System.Data.DataColumn
        Private columnFecha_Produccion As Global.System.Data.DataColumn
        Private columnLugar_despiece As Global.System.Data.DataColumn
        Private columnRuta As Global.System.Data.DataColumn
        ''' <summary>
        ''' Respuesta1 through Respuesta10 are ten String columns handled identically. Each has its
        ''' own typed property, null test and null setter.
        ''' </summary>
        Private columnRespuesta1 As Global.System.Data.DataColumn
        Private columnRespuesta2 As Global.System.Data.DataColumn
        Private columnRespuesta3 As Global.System.Data.DataColumn
        Private columnRespuesta4 As Global.System.Data.DataColumn
        Private columnRespuesta5 As Global.System.Data.DataColumn
        Private columnRespuesta6 As Global.System.Data.DataColumn
        Private columnRespuesta7 As Global.System.Data.DataColumn
        Private columnRespuesta8 As Global.System.Data.DataColumn
        Private columnRespuesta9 As Global.System.Data.DataColumn
        Private columnRespuesta10 As Global.System.Data.DataColumn
        Private columnRespuesta_Extensa As Global.System.Data.DataColumn
        Private columnRuta_Fichero_Anexo As Global.System.Data.DataColumn
        ''' <summary>
        ''' Activo is the table's one Boolean column. Neither it nor Fecha_Desactivacion is tied to
        ''' the other by any code here.
        ''' </summary>
        Private columnActivo As Global.System.Data.DataColumn
        Private columnFecha_Desactivacion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            ' TableName is the key DsLotes.InitVars uses to find this table. Under another name,
            ' the DataSet's cached field would become Nothing on its next refresh.
            Me.TableName = "Lotes_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Builds an empty table that copies another table's name, prefix and minimum capacity. It
        ''' runs no InitClass, so it adds no columns, and the column fields stay Nothing until
        ''' InitVars runs. The source table must belong to a DataSet, since table.DataSet is read
        ''' without a check.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' differs from its own DataSet. Otherwise this table keeps inheriting them from
            ' whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString text, which is the culture name. So two
            ' culture objects both named fr-FR count as equal, and Locale is left unset.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, with no comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The column accessors return the cached fields. Callers can pass them to the DataRow
        ''' indexer or IsNull just as the typed row members do.
        ''' </summary>
        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
            End Get
        End Property

        Public ReadOnly Property Fecha_CaducidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Caducidad
            End Get
        End Property

        Public ReadOnly Property CaducidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaducidad
            End Get
        End Property

        Public ReadOnly Property Fecha_Consumo_PrefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Consumo_Pref
            End Get
        End Property

        Public ReadOnly Property Consumo_PrefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsumo_Pref
            End Get
        End Property

        Public ReadOnly Property Fecha_EnvasadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Envasado
            End Get
        End Property

        Public ReadOnly Property Fecha_ProduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Produccion
            End Get
        End Property

        Public ReadOnly Property Lugar_despieceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLugar_despiece
            End Get
        End Property

        Public ReadOnly Property RutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta
            End Get
        End Property

        Public ReadOnly Property Respuesta1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta1
            End Get
        End Property

        Public ReadOnly Property Respuesta2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta2
            End Get
        End Property

        Public ReadOnly Property Respuesta3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta3
            End Get
        End Property

        Public ReadOnly Property Respuesta4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta4
            End Get
        End Property

        Public ReadOnly Property Respuesta5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta5
            End Get
        End Property

        Public ReadOnly Property Respuesta6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta6
            End Get
        End Property

        Public ReadOnly Property Respuesta7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta7
            End Get
        End Property

        Public ReadOnly Property Respuesta8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta8
            End Get
        End Property

        Public ReadOnly Property Respuesta9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta9
            End Get
        End Property

        Public ReadOnly Property Respuesta10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta10
            End Get
        End Property

        Public ReadOnly Property Respuesta_ExtensaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta_Extensa
            End Get
        End Property

        Public ReadOnly Property Ruta_Fichero_AnexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Fichero_Anexo
            End Get
        End Property

        Public ReadOnly Property ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivo
            End Get
        End Property

        Public ReadOnly Property Fecha_DesactivacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Desactivacion
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted but not yet accepted. Those
        ''' rows' current values can no longer be read.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Valid indexes run from 0 to Count - 1; others make Rows throw. The cast holds because
        ''' NewRowFromBuilder makes each row a Lotes_LineasRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Lotes_LineasRow
            Get
                Return CType(Me.Rows(index),Lotes_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised by the On... overrides, each after the base DataTable
        ''' event with the same meaning.
        ''' </summary>
        Public Event Lotes_LineasRowChanging As Lotes_LineasRowChangeEventHandler

        Public Event Lotes_LineasRowChanged As Lotes_LineasRowChangeEventHandler

        Public Event Lotes_LineasRowDeleting As Lotes_LineasRowChangeEventHandler

        Public Event Lotes_LineasRowDeleted As Lotes_LineasRowChangeEventHandler

        ''' <summary>
        ''' The row must be a detached row made by NewLotes_LineasRow on this table. A row already
        ''' in a table, or made by another table, makes Rows.Add throw.
        ''' </summary>
        Public Overloads Sub AddLotes_LineasRow(ByVal row As Lotes_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Fills all 24 columns in schema order and adds the row. Articulo, Activo and the Date
        ''' parameters are value types, so this overload never leaves those columns DBNull. To keep
        ''' one empty, build the row with NewLotes_LineasRow, call the matching Set...Null method
        ''' and pass the row to the other overload. With no key or unique constraint, two calls with
        ''' the same arguments add two rows.
        ''' </summary>
        Public Overloads Function AddLotes_LineasRow( _
                    ByVal Articulo As Decimal,  _
                    ByVal Lote As String,  _
                    ByVal Fecha_Caducidad As Date,  _
                    ByVal Caducidad As String,  _
                    ByVal Fecha_Consumo_Pref As Date,  _
                    ByVal Consumo_Pref As String,  _
                    ByVal Fecha_Envasado As Date,  _
                    ByVal Fecha_Produccion As Date,  _
                    ByVal Lugar_despiece As String,  _
                    ByVal Ruta As String,  _
                    ByVal Respuesta1 As String,  _
                    ByVal Respuesta2 As String,  _
                    ByVal Respuesta3 As String,  _
                    ByVal Respuesta4 As String,  _
                    ByVal Respuesta5 As String,  _
                    ByVal Respuesta6 As String,  _
                    ByVal Respuesta7 As String,  _
                    ByVal Respuesta8 As String,  _
                    ByVal Respuesta9 As String,  _
                    ByVal Respuesta10 As String,  _
                    ByVal Respuesta_Extensa As String,  _
                    ByVal Ruta_Fichero_Anexo As String,  _
                    ByVal Activo As Boolean,  _
                    ByVal Fecha_Desactivacion As Date) As Lotes_LineasRow
            Dim rowLotes_LineasRow As Lotes_LineasRow = CType(Me.NewRow,Lotes_LineasRow)
            ' ItemArray assigns by position, so this array must follow InitClass's column order.
            ' For example, swapping Lote and Caducidad here would store each value in the other's
            ' column without error, because both are String.
            Dim columnValuesArray() As Object = New Object() {Articulo, Lote, Fecha_Caducidad, Caducidad, Fecha_Consumo_Pref, Consumo_Pref, Fecha_Envasado, Fecha_Produccion, Lugar_despiece, Ruta, Respuesta1, Respuesta2, Respuesta3, Respuesta4, Respuesta5, Respuesta6, Respuesta7, Respuesta8, Respuesta9, Respuesta10, Respuesta_Extensa, Ruta_Fichero_Anexo, Activo, Fecha_Desactivacion}
            rowLotes_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLotes_LineasRow)
            Return rowLotes_LineasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone creates the copy through CreateInstance with the same columns and no
            ' rows. InitVars then rebinds every column field to the copy's own columns.
            Dim cln As Lotes_LineasDataTable = CType(MyBase.Clone,Lotes_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base Clone create a Lotes_LineasDataTable, so the cast in Clone succeeds.
            Return New Lotes_LineasDataTable()
        End Function

        Friend Sub InitVars()
            ' Each field is looked up by column name. A name missing from Columns leaves that
            ' field Nothing, and the row members using it then fail.
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnFecha_Caducidad = MyBase.Columns("Fecha_Caducidad")
            Me.columnCaducidad = MyBase.Columns("Caducidad")
            Me.columnFecha_Consumo_Pref = MyBase.Columns("Fecha_Consumo_Pref")
            Me.columnConsumo_Pref = MyBase.Columns("Consumo_Pref")
            Me.columnFecha_Envasado = MyBase.Columns("Fecha_Envasado")
            Me.columnFecha_Produccion = MyBase.Columns("Fecha_Produccion")
            Me.columnLugar_despiece = MyBase.Columns("Lugar_despiece")
            Me.columnRuta = MyBase.Columns("Ruta")
            Me.columnRespuesta1 = MyBase.Columns("Respuesta1")
            Me.columnRespuesta2 = MyBase.Columns("Respuesta2")
            Me.columnRespuesta3 = MyBase.Columns("Respuesta3")
            Me.columnRespuesta4 = MyBase.Columns("Respuesta4")
            Me.columnRespuesta5 = MyBase.Columns("Respuesta5")
            Me.columnRespuesta6 = MyBase.Columns("Respuesta6")
            Me.columnRespuesta7 = MyBase.Columns("Respuesta7")
            Me.columnRespuesta8 = MyBase.Columns("Respuesta8")
            Me.columnRespuesta9 = MyBase.Columns("Respuesta9")
            Me.columnRespuesta10 = MyBase.Columns("Respuesta10")
            Me.columnRespuesta_Extensa = MyBase.Columns("Respuesta_Extensa")
            Me.columnRuta_Fichero_Anexo = MyBase.Columns("Ruta_Fichero_Anexo")
            Me.columnActivo = MyBase.Columns("Activo")
            Me.columnFecha_Desactivacion = MyBase.Columns("Fecha_Desactivacion")
        End Sub

        Private Sub InitClass()
            ' Columns are added in field order, which is also the ItemArray order used by
            ' AddLotes_LineasRow. No AllowDBNull change, unique constraint or primary key is set,
            ' so every column accepts DBNull, duplicate rows are accepted, and Rows.Find throws
            ' for lack of a key.
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            ' Each Fecha_ column is typed as Date, that is System.DateTime. Values are stored as
            ' given, with no truncation of the time part here.
            Me.columnFecha_Caducidad = New Global.System.Data.DataColumn("Fecha_Caducidad", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Caducidad)
            Me.columnCaducidad = New Global.System.Data.DataColumn("Caducidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaducidad)
            Me.columnFecha_Consumo_Pref = New Global.System.Data.DataColumn("Fecha_Consumo_Pref", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Consumo_Pref)
            Me.columnConsumo_Pref = New Global.System.Data.DataColumn("Consumo_Pref", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsumo_Pref)
            Me.columnFecha_Envasado = New Global.System.Data.DataColumn("Fecha_Envasado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Envasado)
            Me.columnFecha_Produccion = New Global.System.Data.DataColumn("Fecha_Produccion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Produccion)
            Me.columnLugar_despiece = New Global.System.Data.DataColumn("Lugar_despiece", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLugar_despiece)
            Me.columnRuta = New Global.System.Data.DataColumn("Ruta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta)
            Me.columnRespuesta1 = New Global.System.Data.DataColumn("Respuesta1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta1)
            Me.columnRespuesta2 = New Global.System.Data.DataColumn("Respuesta2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta2)
            Me.columnRespuesta3 = New Global.System.Data.DataColumn("Respuesta3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta3)
            Me.columnRespuesta4 = New Global.System.Data.DataColumn("Respuesta4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta4)
            Me.columnRespuesta5 = New Global.System.Data.DataColumn("Respuesta5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta5)
            Me.columnRespuesta6 = New Global.System.Data.DataColumn("Respuesta6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta6)
            Me.columnRespuesta7 = New Global.System.Data.DataColumn("Respuesta7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta7)
            Me.columnRespuesta8 = New Global.System.Data.DataColumn("Respuesta8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta8)
            Me.columnRespuesta9 = New Global.System.Data.DataColumn("Respuesta9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta9)
            Me.columnRespuesta10 = New Global.System.Data.DataColumn("Respuesta10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta10)
            Me.columnRespuesta_Extensa = New Global.System.Data.DataColumn("Respuesta_Extensa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta_Extensa)
            Me.columnRuta_Fichero_Anexo = New Global.System.Data.DataColumn("Ruta_Fichero_Anexo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Fichero_Anexo)
            ' Activo is typed Boolean. If it is left DBNull, its getter throws instead of reading
            ' as False.
            Me.columnActivo = New Global.System.Data.DataColumn("Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivo)
            Me.columnFecha_Desactivacion = New Global.System.Data.DataColumn("Fecha_Desactivacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Desactivacion)
        End Sub

        ''' <summary>
        ''' The new row is detached, and every column starts as DBNull, which this table accepts. So
        ''' the row can be added at once and filled in later.
        ''' </summary>
        Public Function NewLotes_LineasRow() As Lotes_LineasRow
            Return CType(Me.NewRow,Lotes_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow calls this override, which is how each row of the table becomes a
            ' Lotes_LineasRow.
            Return New Lotes_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Lotes_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' MyBase runs first, so untyped RowChanged handlers run before Lotes_LineasRowChanged.
            ' The cast from e.Row holds because each row comes from NewRowFromBuilder.
            MyBase.OnRowChanged(e)
            RaiseEvent Lotes_LineasRowChanged(Me, New Lotes_LineasRowChangeEvent(CType(e.Row,Lotes_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This is raised before a proposed change takes effect. An exception thrown by a
            ' Lotes_LineasRowChanging handler propagates, and the change is not applied.
            MyBase.OnRowChanging(e)
            RaiseEvent Lotes_LineasRowChanging(Me, New Lotes_LineasRowChangeEvent(CType(e.Row,Lotes_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this is raised, Delete has marked the row Deleted, so reading its typed
            ' properties throws.
            MyBase.OnRowDeleted(e)
            RaiseEvent Lotes_LineasRowDeleted(Me, New Lotes_LineasRowChangeEvent(CType(e.Row,Lotes_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This is raised before the row is marked Deleted, so its values can still be read
            ' here.
            MyBase.OnRowDeleting(e)
            RaiseEvent Lotes_LineasRowDeleting(Me, New Lotes_LineasRowChangeEvent(CType(e.Row,Lotes_LineasRow), e.Action))
        End Sub

        Public Sub RemoveLotes_LineasRow(ByVal row As Lotes_LineasRow)
            ' Rows.Remove deletes and accepts in one step. The row leaves the table entirely, and
            ' no Deleted row remains afterwards.
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Lotes_LineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning table, set once in the constructor. Every property reaches its column object
        ''' through it.
        ''' </summary>
        Private tableLotes_Lineas As Lotes_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The DataRowBuilder comes from NewRow through NewRowFromBuilder, so Me.Table is
            ' already a Lotes_LineasDataTable when this cast runs.
            Me.tableLotes_Lineas = CType(Me.Table,Lotes_LineasDataTable)
        End Sub

        Public Property Articulo() As Decimal
            Get
                Try 
                    ' Under Option Strict Off this CType is a runtime conversion. A stored Decimal
                    ' comes back as is, while DBNull raises InvalidCastException, which is
                    ' rethrown as StrongTypingException naming the column; check IsArticuloNull
                    ' first.
                    Return CType(Me(Me.tableLotes_Lineas.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.ArticuloColumn) = value
            End Set
        End Property

        Public Property Lote() As String
            Get
                Try 
                    ' A String column still throws on DBNull rather than returning Nothing. For
                    ' example, a fresh row from NewLotes_LineasRow throws here until Lote is
                    ' assigned.
                    Return CType(Me(Me.tableLotes_Lineas.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.LoteColumn) = value
            End Set
        End Property

        Public Property Fecha_Caducidad() As Date
            Get
                Try 
                    ' A DBNull date throws rather than reading as Date.MinValue, so check
                    ' IsFecha_CaducidadNull before reading.
                    Return CType(Me(Me.tableLotes_Lineas.Fecha_CaducidadColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Caducidad' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.Fecha_CaducidadColumn) = value
            End Set
        End Property

        Public Property Caducidad() As String
            Get
                Try 
                    ' Caducidad is returned as stored text; it is not parsed or compared with
                    ' Fecha_Caducidad.
                    Return CType(Me(Me.tableLotes_Lineas.CaducidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caducidad' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.CaducidadColumn) = value
            End Set
        End Property

        Public Property Fecha_Consumo_Pref() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Lineas.Fecha_Consumo_PrefColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Consumo_Pref' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.Fecha_Consumo_PrefColumn) = value
            End Set
        End Property

        Public Property Consumo_Pref() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Lineas.Consumo_PrefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Consumo_Pref' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.Consumo_PrefColumn) = value
            End Set
        End Property

        Public Property Fecha_Envasado() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Lineas.Fecha_EnvasadoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Envasado' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.Fecha_EnvasadoColumn) = value
            End Set
        End Property

        Public Property Fecha_Produccion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Lineas.Fecha_ProduccionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Produccion' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.Fecha_ProduccionColumn) = value
            End Set
        End Property

        Public Property Lugar_despiece() As String
            Get
                Try 
                    ' Same pattern as the other String columns: the stored text is returned
                    ' unchanged, and DBNull throws StrongTypingException.
                    Return CType(Me(Me.tableLotes_Lineas.Lugar_despieceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lugar_despiece' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.Lugar_despieceColumn) = value
            End Set
        End Property

        Public Property Ruta() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Lineas.RutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.RutaColumn) = value
            End Set
        End Property

        Public Property Respuesta1() As String
            Get
                Try 
                    ' The ten Respuesta properties follow one pattern and differ only in column
                    ' and message text.
                    Return CType(Me(Me.tableLotes_Lineas.Respuesta1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta1' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.Respuesta1Column) = value
            End Set
        End Property

        Public Property Respuesta2() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Lineas.Respuesta2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta2' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.Respuesta2Column) = value
            End Set
        End Property

        Public Property Respuesta3() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Lineas.Respuesta3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta3' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.Respuesta3Column) = value
            End Set
        End Property

        Public Property Respuesta4() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Lineas.Respuesta4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta4' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.Respuesta4Column) = value
            End Set
        End Property

        Public Property Respuesta5() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Lineas.Respuesta5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta5' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.Respuesta5Column) = value
            End Set
        End Property

        Public Property Respuesta6() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Lineas.Respuesta6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta6' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.Respuesta6Column) = value
            End Set
        End Property

        Public Property Respuesta7() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Lineas.Respuesta7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta7' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.Respuesta7Column) = value
            End Set
        End Property

        Public Property Respuesta8() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Lineas.Respuesta8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta8' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.Respuesta8Column) = value
            End Set
        End Property

        Public Property Respuesta9() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Lineas.Respuesta9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta9' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.Respuesta9Column) = value
            End Set
        End Property

        Public Property Respuesta10() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Lineas.Respuesta10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta10' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.Respuesta10Column) = value
            End Set
        End Property

        Public Property Respuesta_Extensa() As String
            Get
                Try 
                    ' Respuesta_Extensa is a plain String column like the numbered answers, with
                    ' no length limit set on it here.
                    Return CType(Me(Me.tableLotes_Lineas.Respuesta_ExtensaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta_Extensa' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.Respuesta_ExtensaColumn) = value
            End Set
        End Property

        Public Property Ruta_Fichero_Anexo() As String
            Get
                Try 
                    ' Stored as plain text; no code here checks the value against the file system.
                    Return CType(Me(Me.tableLotes_Lineas.Ruta_Fichero_AnexoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Fichero_Anexo' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.Ruta_Fichero_AnexoColumn) = value
            End Set
        End Property

        Public Property Activo() As Boolean
            Get
                Try 
                    ' A DBNull Activo throws here, so IsActivoNull tells an unset value apart from
                    ' False.
                    Return CType(Me(Me.tableLotes_Lineas.ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activo' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter goes through the DataRow indexer, so for a row already in the table,
                ' it raises the changing and changed events for this column.
                Me(Me.tableLotes_Lineas.ActivoColumn) = value
            End Set
        End Property

        Public Property Fecha_Desactivacion() As Date
            Get
                Try 
                    ' A DBNull value throws StrongTypingException here, so
                    ' IsFecha_DesactivacionNull must be checked first whenever the value may be
                    ' unset.
                    Return CType(Me(Me.tableLotes_Lineas.Fecha_DesactivacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Desactivacion' in table 'Lotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Lineas.Fecha_DesactivacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each Is...Null test reads through IsNull, which never throws on DBNull, so it guards the
        ''' matching typed getter. Every column has one Is...Null and one Set...Null.
        ''' </summary>
        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            ' Assigning Convert.DBNull is the way to empty a value-typed column such as Articulo,
            ' since the typed setter only takes a Decimal.
            Me(Me.tableLotes_Lineas.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.LoteColumn)
        End Function

        Public Sub SetLoteNull()
            Me(Me.tableLotes_Lineas.LoteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_CaducidadNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.Fecha_CaducidadColumn)
        End Function

        Public Sub SetFecha_CaducidadNull()
            ' Clears the date. The typed Fecha_Caducidad getter then throws until a new Date is
            ' assigned.
            Me(Me.tableLotes_Lineas.Fecha_CaducidadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCaducidadNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.CaducidadColumn)
        End Function

        Public Sub SetCaducidadNull()
            Me(Me.tableLotes_Lineas.CaducidadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Consumo_PrefNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.Fecha_Consumo_PrefColumn)
        End Function

        Public Sub SetFecha_Consumo_PrefNull()
            Me(Me.tableLotes_Lineas.Fecha_Consumo_PrefColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsConsumo_PrefNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.Consumo_PrefColumn)
        End Function

        Public Sub SetConsumo_PrefNull()
            Me(Me.tableLotes_Lineas.Consumo_PrefColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_EnvasadoNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.Fecha_EnvasadoColumn)
        End Function

        Public Sub SetFecha_EnvasadoNull()
            Me(Me.tableLotes_Lineas.Fecha_EnvasadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_ProduccionNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.Fecha_ProduccionColumn)
        End Function

        Public Sub SetFecha_ProduccionNull()
            Me(Me.tableLotes_Lineas.Fecha_ProduccionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLugar_despieceNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.Lugar_despieceColumn)
        End Function

        Public Sub SetLugar_despieceNull()
            Me(Me.tableLotes_Lineas.Lugar_despieceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRutaNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.RutaColumn)
        End Function

        Public Sub SetRutaNull()
            Me(Me.tableLotes_Lineas.RutaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRespuesta1Null() As Boolean
            ' The Respuesta helpers mirror the String-column pair above, one test and one clear
            ' per numbered column.
            Return Me.IsNull(Me.tableLotes_Lineas.Respuesta1Column)
        End Function

        Public Sub SetRespuesta1Null()
            Me(Me.tableLotes_Lineas.Respuesta1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRespuesta2Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.Respuesta2Column)
        End Function

        Public Sub SetRespuesta2Null()
            Me(Me.tableLotes_Lineas.Respuesta2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRespuesta3Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.Respuesta3Column)
        End Function

        Public Sub SetRespuesta3Null()
            Me(Me.tableLotes_Lineas.Respuesta3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRespuesta4Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.Respuesta4Column)
        End Function

        Public Sub SetRespuesta4Null()
            Me(Me.tableLotes_Lineas.Respuesta4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRespuesta5Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.Respuesta5Column)
        End Function

        Public Sub SetRespuesta5Null()
            Me(Me.tableLotes_Lineas.Respuesta5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRespuesta6Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.Respuesta6Column)
        End Function

        Public Sub SetRespuesta6Null()
            Me(Me.tableLotes_Lineas.Respuesta6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRespuesta7Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.Respuesta7Column)
        End Function

        Public Sub SetRespuesta7Null()
            Me(Me.tableLotes_Lineas.Respuesta7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRespuesta8Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.Respuesta8Column)
        End Function

        Public Sub SetRespuesta8Null()
            Me(Me.tableLotes_Lineas.Respuesta8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRespuesta9Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.Respuesta9Column)
        End Function

        Public Sub SetRespuesta9Null()
            Me(Me.tableLotes_Lineas.Respuesta9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRespuesta10Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.Respuesta10Column)
        End Function

        Public Sub SetRespuesta10Null()
            Me(Me.tableLotes_Lineas.Respuesta10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRespuesta_ExtensaNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.Respuesta_ExtensaColumn)
        End Function

        Public Sub SetRespuesta_ExtensaNull()
            Me(Me.tableLotes_Lineas.Respuesta_ExtensaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRuta_Fichero_AnexoNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.Ruta_Fichero_AnexoColumn)
        End Function

        Public Sub SetRuta_Fichero_AnexoNull()
            Me(Me.tableLotes_Lineas.Ruta_Fichero_AnexoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsActivoNull() As Boolean
            ' True means Activo holds DBNull, not False. Reading Activo in that state throws.
            Return Me.IsNull(Me.tableLotes_Lineas.ActivoColumn)
        End Function

        Public Sub SetActivoNull()
            Me(Me.tableLotes_Lineas.ActivoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_DesactivacionNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Lineas.Fecha_DesactivacionColumn)
        End Function

        Public Sub SetFecha_DesactivacionNull()
            ' Like every Set...Null call, this goes through the indexer and raises the row change
            ' events for a row in the table.
            Me(Me.tableLotes_Lineas.Fecha_DesactivacionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments whose row and action are fixed when the event is raised and exposed
    ''' read-only.
    ''' </summary>
    Public Class Lotes_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Lotes_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Lotes_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Lotes_LineasRow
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
