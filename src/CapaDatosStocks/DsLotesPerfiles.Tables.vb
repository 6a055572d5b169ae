Option Strict Off
Option Explicit On

'Members of the typed DataSet DsLotesPerfiles that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsLotesPerfiles
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Holds the one table this DataSet exposes. InitClass fills it with a new table. InitVars
    ''' later points it at whatever table named Lotes_Perfiles the Tables collection holds, so it is
    ''' Nothing when no table of that name is present.
    ''' </summary>
    Private tableLotes_Perfiles As Lotes_PerfilesDataTable

    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit, so the DataSet's initialization work waits
    ''' until InitClass has added the table. After this, Lotes_Perfiles returns a table whose 34
    ''' columns and key on Perfil are already in place.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable false hides the table from property grids. Content visibility tells design-time
    ''' serialization to write the table's contents instead of assigning a new table to this
    ''' read-only property.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Lotes_Perfiles() As Lotes_PerfilesDataTable
        Get
            ' Returns the cached field, not a lookup in Tables. It stays correct only if InitVars
            ' runs after anything that swaps the table object, as Clone does.
            Return Me.tableLotes_Perfiles
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema, without rows, into a new DsLotesPerfiles. InitVars then
    ''' binds the copy's table field, and that table's column fields, to the objects the copy itself
    ''' holds, found by name. The serialization mode is copied by hand so the clone writes its
    ''' schema the same way as this instance.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsLotesPerfiles = CType(MyBase.Clone,DsLotesPerfiles)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand that refreshes both the table field and the table's column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks the table up by name. If no table is named Lotes_Perfiles, the field becomes Nothing
    ''' and the guard below skips the column refresh. If a table of that name exists but is of
    ''' another class, the CType throws InvalidCastException. Passing False rebinds only the table
    ''' field and leaves its column fields as they were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableLotes_Perfiles = CType(MyBase.Tables("Lotes_Perfiles"),Lotes_PerfilesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLotes_Perfiles) Is Nothing) Then
                Me.tableLotes_Perfiles.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets up how the DataSet is identified when it reads and writes XML: its name, an empty
    ''' prefix and its XML namespace. Renaming any of these changes which documents it matches.
    ''' EnforceConstraints True makes the key on Perfil checked on every add and change, rather than
    ''' only when constraints are switched on later.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsLotesPerfiles"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsLotesPerfiles.xsd"
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialized copies carry the full schema, so a receiver rebuilds the
        ' columns from the stream rather than from its own InitClass.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table is created and added inside the constructor's BeginInit/EndInit pair. The
        ' Lotes_Perfiles property and InitVars both rely on it being in Tables under this name.
        Me.tableLotes_Perfiles = New Lotes_PerfilesDataTable()
        MyBase.Tables.Add(Me.tableLotes_Perfiles)
    End Sub

    ''' <summary>
    ''' Signature shared by the table's four typed row events. Handlers receive the row already cast
    ''' to Lotes_PerfilesRow, together with the DataRowAction that raised the event.
    ''' </summary>
    Public Delegate Sub Lotes_PerfilesRowChangeEventHandler(ByVal sender As Object, ByVal e As Lotes_PerfilesRowChangeEvent)

    Partial Public Class Lotes_PerfilesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Lotes_PerfilesRow)
        ''' <summary>
        ''' Each column field below holds the DataColumn that InitClass creates, or the one InitVars
        ''' finds by name after cloning. The row class reads and writes every value through these
        ''' fields, so a field left Nothing makes the matching row property fail.
        ''' </summary>
        Private columnPerfil As Global.System.Data.DataColumn
        Private columnNombre As Global.System.Data.DataColumn
        Private columnLote As Global.System.Data.DataColumn
        Private columnFecha_Caducidad As Global.System.Data.DataColumn
        Private columnCaducidad As Global.System.Data.DataColumn
        Private columnFecha_Consumo_Pref As Global.System.Data.DataColumn
        Private columnConsumo_Pref As Global.System.Data.DataColumn
        Private columnFecha_Envasado As Global.System.Data.DataColumn
        Private columnFecha_Produccion As Global.System.Data.DataColumn
        Private columnLugar_despiece As Global.System.Data.DataColumn
        Private columnRuta As Global.System.Data.DataColumn
        Private columnPregunta1 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta1 As Global.System.Data.DataColumn
        Private columnPregunta2 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta2 As Global.System.Data.DataColumn
        Private columnPregunta3 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta3 As Global.System.Data.DataColumn
        Private columnPregunta4 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta4 As Global.System.Data.DataColumn
        Private columnPregunta5 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta5 As Global.System.Data.DataColumn
        Private columnPregunta6 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta6 As Global.System.Data.DataColumn
        Private columnPregunta7 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta7 As Global.System.Data.DataColumn
        Private columnPregunta8 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta8 As Global.System.Data.DataColumn
        Private columnPregunta9 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta9 As Global.System.Data.DataColumn
        Private columnPregunta10 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta10 As Global.System.Data.DataColumn
        Private columnPregunta_Extensa As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta_Extensa As Global.System.Data.DataColumn
        Private columnRuta_Fichero_Anexo As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass so the table already carries the name the DataSet's
        ''' InitVars searches for. BeginInit/EndInit hold back initialization checks until all 34
        ''' columns and the key exist.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Lotes_Perfiles"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only the table-level settings of another table, not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
        ''' DataSet's, so a table that inherits them keeps inheriting. The argument must belong to a
        ''' DataSet, because table.DataSet is read without a check. No columns are built here, so
        ''' the column fields stay Nothing until columns are added and InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. For example, a table in es-ES inside a DataSet
            ' in en-US gets its own Locale, while matching names leave the inherited one in place.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Every xxxColumn property returns the cached DataColumn, for use with DataRow indexers,
        ''' filters, sorting or binding. These are the same objects the row properties use, so they
        ''' are valid only after InitClass or InitVars has run on this instance.
        ''' </summary>
        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        ''' <summary>
        ''' Nombre is one of twelve String columns. With Perfil the only Decimal column, the
        ''' remaining 21 columns are Boolean.
        ''' </summary>
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        ''' <summary>
        ''' Lote is the first of nine Boolean columns between Nombre and Pregunta1, at ordinals 2
        ''' through 10.
        ''' </summary>
        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
            End Get
        End Property

        ''' <summary>
        ''' Fecha_Caducidad (ordinal 3) and Caducidad (ordinal 4) are separate Boolean columns. Each
        ''' has its own null state, and neither is derived from the other anywhere in this table.
        ''' </summary>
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

        ''' <summary>
        ''' Fecha_Consumo_Pref (ordinal 5) and Consumo_Pref (ordinal 6) form another independent
        ''' pair of Boolean columns.
        ''' </summary>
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

        ''' <summary>
        ''' Fecha_Envasado (ordinal 7) and Fecha_Produccion (ordinal 8) are typed Boolean, so code
        ''' reading them gets True or False, not a date.
        ''' </summary>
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

        ''' <summary>
        ''' Lugar_despiece sits at ordinal 9, and its exact spelling is what InitClass and InitVars
        ''' both use.
        ''' </summary>
        Public ReadOnly Property Lugar_despieceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLugar_despiece
            End Get
        End Property

        ''' <summary>
        ''' Ruta, at ordinal 10, is the last column before the question pairs. It is a separate
        ''' column from Ruta_Fichero_Anexo at ordinal 33.
        ''' </summary>
        Public ReadOnly Property RutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta
            End Get
        End Property

        ''' <summary>
        ''' From ordinal 11 the columns come in pairs: a Boolean PreguntaN at ordinal 9 + 2N,
        ''' followed by its String Descripcion_PreguntaN at 10 + 2N. For example, Pregunta1 is at 11
        ''' and Descripcion_Pregunta1 at 12.
        ''' </summary>
        Public ReadOnly Property Pregunta1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta1
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta1
            End Get
        End Property

        Public ReadOnly Property Pregunta2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta2
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta2
            End Get
        End Property

        ''' <summary>
        ''' By the pair rule, Pregunta3 is at ordinal 9 + 2×3 = 15 and Descripcion_Pregunta3 at 16.
        ''' </summary>
        Public ReadOnly Property Pregunta3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta3
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta3
            End Get
        End Property

        Public ReadOnly Property Pregunta4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta4
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta4
            End Get
        End Property

        Public ReadOnly Property Pregunta5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta5
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta5
            End Get
        End Property

        ''' <summary>
        ''' Pregunta6 is at ordinal 21 and Descripcion_Pregunta6 at 22.
        ''' </summary>
        Public ReadOnly Property Pregunta6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta6
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta6
            End Get
        End Property

        Public ReadOnly Property Pregunta7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta7
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta7
            End Get
        End Property

        Public ReadOnly Property Pregunta8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta8
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta8
            End Get
        End Property

        Public ReadOnly Property Pregunta9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta9
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta9
            End Get
        End Property

        ''' <summary>
        ''' Pregunta10 closes the numbered pairs at ordinal 29, with Descripcion_Pregunta10 at 30.
        ''' </summary>
        Public ReadOnly Property Pregunta10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta10
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta10
            End Get
        End Property

        ''' <summary>
        ''' Pregunta_Extensa follows the same pattern after the ten numbered pairs, at ordinal 31,
        ''' with its description at 32.
        ''' </summary>
        Public ReadOnly Property Pregunta_ExtensaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta_Extensa
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta_ExtensaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta_Extensa
            End Get
        End Property

        ''' <summary>
        ''' Ruta_Fichero_Anexo is the last column, at ordinal 33, giving 34 columns in all.
        ''' </summary>
        Public ReadOnly Property Ruta_Fichero_AnexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Fichero_Anexo
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count, hidden from property grids. Rows marked Deleted but not yet
        ''' accepted are still counted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position, so the order is the order rows were added or loaded, not
        ''' Perfil order. An index outside 0 to Count − 1 throws; with 3 rows, Item(3) throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Lotes_PerfilesRow
            Get
                Return CType(Me.Rows(index),Lotes_PerfilesRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised by the On... overrides below, each after the base event
        ''' of the same kind. The Changing and Deleting events fire before the change is applied;
        ''' the Changed and Deleted events fire after.
        ''' </summary>
        Public Event Lotes_PerfilesRowChanging As Lotes_PerfilesRowChangeEventHandler

        Public Event Lotes_PerfilesRowChanged As Lotes_PerfilesRowChangeEventHandler

        Public Event Lotes_PerfilesRowDeleting As Lotes_PerfilesRowChangeEventHandler

        Public Event Lotes_PerfilesRowDeleted As Lotes_PerfilesRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewLotes_PerfilesRow. The row must not already belong to a table.
        ''' Adding one whose Perfil is null, or duplicates an existing key, throws, because Perfil
        ''' is the non-null primary key.
        ''' </summary>
        Public Overloads Sub AddLotes_PerfilesRow(ByVal row As Lotes_PerfilesRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call. The arguments go into ItemArray in the same order
        ''' InitClass adds the columns, so the parameter order is the column order. For example,
        ''' Perfil 7 and Nombre "A" land at indices 0 and 1, and Ruta_Fichero_Anexo at index 33.
        ''' Adding a column means changing InitClass, this parameter list and the array together.
        ''' </summary>
        Public Overloads Function AddLotes_PerfilesRow( _
                    ByVal Perfil As Decimal,  _
                    ByVal Nombre As String,  _
                    ByVal Lote As Boolean,  _
                    ByVal Fecha_Caducidad As Boolean,  _
                    ByVal Caducidad As Boolean,  _
                    ByVal Fecha_Consumo_Pref As Boolean,  _
                    ByVal Consumo_Pref As Boolean,  _
                    ByVal Fecha_Envasado As Boolean,  _
                    ByVal Fecha_Produccion As Boolean,  _
                    ByVal Lugar_despiece As Boolean,  _
                    ByVal Ruta As Boolean,  _
                    ByVal Pregunta1 As Boolean,  _
                    ByVal Descripcion_Pregunta1 As String,  _
                    ByVal Pregunta2 As Boolean,  _
                    ByVal Descripcion_Pregunta2 As String,  _
                    ByVal Pregunta3 As Boolean,  _
                    ByVal Descripcion_Pregunta3 As String,  _
                    ByVal Pregunta4 As Boolean,  _
                    ByVal Descripcion_Pregunta4 As String,  _
                    ByVal Pregunta5 As Boolean,  _
                    ByVal Descripcion_Pregunta5 As String,  _
                    ByVal Pregunta6 As Boolean,  _
                    ByVal Descripcion_Pregunta6 As String,  _
                    ByVal Pregunta7 As Boolean,  _
                    ByVal Descripcion_Pregunta7 As String,  _
                    ByVal Pregunta8 As Boolean,  _
                    ByVal Descripcion_Pregunta8 As String,  _
                    ByVal Pregunta9 As Boolean,  _
                    ByVal Descripcion_Pregunta9 As String,  _
                    ByVal Pregunta10 As Boolean,  _
                    ByVal Descripcion_Pregunta10 As String,  _
                    ByVal Pregunta_Extensa As Boolean,  _
                    ByVal Descripcion_Pregunta_Extensa As String,  _
                    ByVal Ruta_Fichero_Anexo As Boolean) As Lotes_PerfilesRow
            ' NewRow creates a detached row through NewRowFromBuilder, which is why this cast to
            ' Lotes_PerfilesRow holds.
            Dim rowLotes_PerfilesRow As Lotes_PerfilesRow = CType(Me.NewRow,Lotes_PerfilesRow)
            ' The array has 34 entries, matching the columns one for one. A Nothing string here
            ' stores the column's default value, which is DBNull because no default is set.
            Dim columnValuesArray() As Object = New Object() {Perfil, Nombre, Lote, Fecha_Caducidad, Caducidad, Fecha_Consumo_Pref, Consumo_Pref, Fecha_Envasado, Fecha_Produccion, Lugar_despiece, Ruta, Pregunta1, Descripcion_Pregunta1, Pregunta2, Descripcion_Pregunta2, Pregunta3, Descripcion_Pregunta3, Pregunta4, Descripcion_Pregunta4, Pregunta5, Descripcion_Pregunta5, Pregunta6, Descripcion_Pregunta6, Pregunta7, Descripcion_Pregunta7, Pregunta8, Descripcion_Pregunta8, Pregunta9, Descripcion_Pregunta9, Pregunta10, Descripcion_Pregunta10, Pregunta_Extensa, Descripcion_Pregunta_Extensa, Ruta_Fichero_Anexo}
            ' Setting ItemArray checks each value against its column's type while the row is still
            ' detached. The key checks wait until the row is added.
            rowLotes_PerfilesRow.ItemArray = columnValuesArray
            ' Adding runs the unique and not-null checks on Perfil. On failure the row is not
            ' added and the exception reaches the caller; a second call with Perfil 7 throws
            ' ConstraintException.
            Me.Rows.Add(rowLotes_PerfilesRow)
            Return rowLotes_PerfilesRow
        End Function

        ''' <summary>
        ''' The base Clone builds the empty copy through CreateInstance and copies columns and
        ''' constraints without rows. InitVars then binds the copy's column fields, by name, to the
        ''' columns the copy actually holds.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Lotes_PerfilesDataTable = CType(MyBase.Clone,Lotes_PerfilesDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives the base Clone and Copy an instance of this class rather than a plain DataTable,
        ''' so their result can be cast back to Lotes_PerfilesDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Lotes_PerfilesDataTable()
        End Function

        ''' <summary>
        ''' Rebinds every column field by name. A missing name leaves that field Nothing instead of
        ''' raising an error here; the failure appears later, on row access through it. These names
        ''' must match those in InitClass exactly.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnFecha_Caducidad = MyBase.Columns("Fecha_Caducidad")
            Me.columnCaducidad = MyBase.Columns("Caducidad")
            Me.columnFecha_Consumo_Pref = MyBase.Columns("Fecha_Consumo_Pref")
            Me.columnConsumo_Pref = MyBase.Columns("Consumo_Pref")
            Me.columnFecha_Envasado = MyBase.Columns("Fecha_Envasado")
            Me.columnFecha_Produccion = MyBase.Columns("Fecha_Produccion")
            Me.columnLugar_despiece = MyBase.Columns("Lugar_despiece")
            Me.columnRuta = MyBase.Columns("Ruta")
            Me.columnPregunta1 = MyBase.Columns("Pregunta1")
            Me.columnDescripcion_Pregunta1 = MyBase.Columns("Descripcion_Pregunta1")
            Me.columnPregunta2 = MyBase.Columns("Pregunta2")
            Me.columnDescripcion_Pregunta2 = MyBase.Columns("Descripcion_Pregunta2")
            Me.columnPregunta3 = MyBase.Columns("Pregunta3")
            Me.columnDescripcion_Pregunta3 = MyBase.Columns("Descripcion_Pregunta3")
            Me.columnPregunta4 = MyBase.Columns("Pregunta4")
            Me.columnDescripcion_Pregunta4 = MyBase.Columns("Descripcion_Pregunta4")
            Me.columnPregunta5 = MyBase.Columns("Pregunta5")
            Me.columnDescripcion_Pregunta5 = MyBase.Columns("Descripcion_Pregunta5")
            Me.columnPregunta6 = MyBase.Columns("Pregunta6")
            Me.columnDescripcion_Pregunta6 = MyBase.Columns("Descripcion_Pregunta6")
            Me.columnPregunta7 = MyBase.Columns("Pregunta7")
            Me.columnDescripcion_Pregunta7 = MyBase.Columns("Descripcion_Pregunta7")
            Me.columnPregunta8 = MyBase.Columns("Pregunta8")
            Me.columnDescripcion_Pregunta8 = MyBase.Columns("Descripcion_Pregunta8")
            Me.columnPregunta9 = MyBase.Columns("Pregunta9")
            Me.columnDescripcion_Pregunta9 = MyBase.Columns("Descripcion_Pregunta9")
            Me.columnPregunta10 = MyBase.Columns("Pregunta10")
            Me.columnDescripcion_Pregunta10 = MyBase.Columns("Descripcion_Pregunta10")
            Me.columnPregunta_Extensa = MyBase.Columns("Pregunta_Extensa")
            Me.columnDescripcion_Pregunta_Extensa = MyBase.Columns("Descripcion_Pregunta_Extensa")
            Me.columnRuta_Fichero_Anexo = MyBase.Columns("Ruta_Fichero_Anexo")
        End Sub

        ''' <summary>
        ''' Creates the 34 columns in a fixed order that gives each its ordinal, which
        ''' AddLotes_PerfilesRow and ItemArray rely on. Every column maps to an XML element and has
        ''' no expression.
        ''' </summary>
        Private Sub InitClass()
            ' Perfil is the only Decimal column and the table's key; the constraint at the end of
            ' this method enforces it.
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnFecha_Caducidad = New Global.System.Data.DataColumn("Fecha_Caducidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Caducidad)
            Me.columnCaducidad = New Global.System.Data.DataColumn("Caducidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaducidad)
            Me.columnFecha_Consumo_Pref = New Global.System.Data.DataColumn("Fecha_Consumo_Pref", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Consumo_Pref)
            Me.columnConsumo_Pref = New Global.System.Data.DataColumn("Consumo_Pref", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsumo_Pref)
            Me.columnFecha_Envasado = New Global.System.Data.DataColumn("Fecha_Envasado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Envasado)
            Me.columnFecha_Produccion = New Global.System.Data.DataColumn("Fecha_Produccion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Produccion)
            Me.columnLugar_despiece = New Global.System.Data.DataColumn("Lugar_despiece", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLugar_despiece)
            Me.columnRuta = New Global.System.Data.DataColumn("Ruta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta)
            Me.columnPregunta1 = New Global.System.Data.DataColumn("Pregunta1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta1)
            Me.columnDescripcion_Pregunta1 = New Global.System.Data.DataColumn("Descripcion_Pregunta1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta1)
            Me.columnPregunta2 = New Global.System.Data.DataColumn("Pregunta2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta2)
            Me.columnDescripcion_Pregunta2 = New Global.System.Data.DataColumn("Descripcion_Pregunta2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta2)
            Me.columnPregunta3 = New Global.System.Data.DataColumn("Pregunta3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta3)
            Me.columnDescripcion_Pregunta3 = New Global.System.Data.DataColumn("Descripcion_Pregunta3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta3)
            Me.columnPregunta4 = New Global.System.Data.DataColumn("Pregunta4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta4)
            Me.columnDescripcion_Pregunta4 = New Global.System.Data.DataColumn("Descripcion_Pregunta4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta4)
            Me.columnPregunta5 = New Global.System.Data.DataColumn("Pregunta5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta5)
            Me.columnDescripcion_Pregunta5 = New Global.System.Data.DataColumn("Descripcion_Pregunta5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta5)
            Me.columnPregunta6 = New Global.System.Data.DataColumn("Pregunta6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta6)
            Me.columnDescripcion_Pregunta6 = New Global.System.Data.DataColumn("Descripcion_Pregunta6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta6)
            Me.columnPregunta7 = New Global.System.Data.DataColumn("Pregunta7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta7)
            Me.columnDescripcion_Pregunta7 = New Global.System.Data.DataColumn("Descripcion_Pregunta7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta7)
            Me.columnPregunta8 = New Global.System.Data.DataColumn("Pregunta8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta8)
            Me.columnDescripcion_Pregunta8 = New Global.System.Data.DataColumn("Descripcion_Pregunta8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta8)
            Me.columnPregunta9 = New Global.System.Data.DataColumn("Pregunta9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta9)
            Me.columnDescripcion_Pregunta9 = New Global.System.Data.DataColumn("Descripcion_Pregunta9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta9)
            Me.columnPregunta10 = New Global.System.Data.DataColumn("Pregunta10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta10)
            Me.columnDescripcion_Pregunta10 = New Global.System.Data.DataColumn("Descripcion_Pregunta10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta10)
            Me.columnPregunta_Extensa = New Global.System.Data.DataColumn("Pregunta_Extensa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta_Extensa)
            Me.columnDescripcion_Pregunta_Extensa = New Global.System.Data.DataColumn("Descripcion_Pregunta_Extensa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta_Extensa)
            ' The last column added, so it takes the highest ordinal, 33. Any new column added
            ' after it would become ordinal 34 and would also need a place in
            ' AddLotes_PerfilesRow's array.
            Me.columnRuta_Fichero_Anexo = New Global.System.Data.DataColumn("Ruta_Fichero_Anexo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Fichero_Anexo)
            ' Passing True for isPrimaryKey also makes this constraint the table's PrimaryKey.
            ' Rows.Find can then look a row up by its Perfil value, and two rows with the same
            ' Perfil, say 12 and 12, cannot coexist while constraints are enforced.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil}, true))
            ' With nulls disallowed, a row whose Perfil is null cannot be added, and clearing
            ' Perfil on a row already in the table is refused.
            Me.columnPerfil.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' The typed way to get an empty, detached row with this table's schema. Fill it, then pass
        ''' it to AddLotes_PerfilesRow; it is not in Rows until then.
        ''' </summary>
        Public Function NewLotes_PerfilesRow() As Lotes_PerfilesRow
            Return CType(Me.NewRow,Lotes_PerfilesRow)
        End Function

        ''' <summary>
        ''' Called by NewRow and by loading code for each new row. Returning the typed class makes
        ''' every row in this table a Lotes_PerfilesRow, which every cast in this file depends on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Lotes_PerfilesRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class to use when it builds row arrays, so arrays
        ''' returned by Select can be cast to Lotes_PerfilesRow().
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Lotes_PerfilesRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so handlers of the plain RowChanged event see the change
        ''' before the typed event fires. e.Action tells Add, Change, Commit, Rollback and the other
        ''' actions apart.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Lotes_PerfilesRowChanged(Me, New Lotes_PerfilesRowChangeEvent(CType(e.Row,Lotes_PerfilesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before an add or value change is committed. An exception thrown from a handler
        ''' stops that change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Lotes_PerfilesRowChanging(Me, New Lotes_PerfilesRowChangeEvent(CType(e.Row,Lotes_PerfilesRow), e.Action))
        End Sub

        ''' <summary>
        ''' After a Delete the row is in the Deleted state. Handlers that read its current values
        ''' through the typed properties get DeletedRowInaccessibleException; original values stay
        ''' readable through the DataRowVersion overloads.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Lotes_PerfilesRowDeleted(Me, New Lotes_PerfilesRowChangeEvent(CType(e.Row,Lotes_PerfilesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before the row is marked deleted, so its current values can still be read here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Lotes_PerfilesRowDeleting(Me, New Lotes_PerfilesRowChangeEvent(CType(e.Row,Lotes_PerfilesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once, leaving the row detached.
        ''' Unlike Delete, nothing remains for a table adapter to send as a deletion.
        ''' </summary>
        Public Sub RemoveLotes_PerfilesRow(ByVal row As Lotes_PerfilesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Lotes_PerfilesRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed table cached once in the constructor. Every property below reaches its column
        ''' through it.
        ''' </summary>
        Private tableLotes_Perfiles As Lotes_PerfilesDataTable

        ''' <summary>
        ''' Friend, so rows are made only through NewRowFromBuilder. The builder ties the row to its
        ''' table before the cast below reads Me.Table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLotes_Perfiles = CType(Me.Table,Lotes_PerfilesDataTable)
        End Sub

        ''' <summary>
        ''' A fresh row from NewLotes_PerfilesRow starts with Perfil null, so reading Perfil before
        ''' setting it throws StrongTypingException. The table's not-null rule keeps it set once the
        ''' row is added.
        ''' </summary>
        Public Property Perfil() As Decimal
            Get
                Try 
                    ' Every getter follows the same path. It fetches the current value through the
                    ' column, casts it, and turns the InvalidCastException that a DBNull value
                    ' causes into StrongTypingException, keeping the original as the inner
                    ' exception.
                    Return CType(Me(Me.tableLotes_Perfiles.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assignment goes through the DataRow indexer. It converts the value to the column
                ' type, raises the row change events and, for a row in the table, checks the key;
                ' setting 12 when another row already has 12 throws ConstraintException.
                Me(Me.tableLotes_Perfiles.PerfilColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading the column through the plain indexer would return DBNull, but this getter throws
        ''' when Nombre is null. Call IsNombreNull first when a null is possible.
        ''' </summary>
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.NombreColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' For every Boolean getter, False is a stored value distinct from null. A null Lote
        ''' therefore throws instead of reading as False; IsLoteNull tells the two cases apart.
        ''' </summary>
        Public Property Lote() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.LoteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.LoteColumn) = value
            End Set
        End Property

        Public Property Fecha_Caducidad() As Boolean
            Get
                Try 
                    ' The cast succeeds only for a stored Boolean. A null value in this column
                    ' surfaces as StrongTypingException whose message names Fecha_Caducidad.
                    Return CType(Me(Me.tableLotes_Perfiles.Fecha_CaducidadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Caducidad' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Fecha_CaducidadColumn) = value
            End Set
        End Property

        Public Property Caducidad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.CaducidadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caducidad' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.CaducidadColumn) = value
            End Set
        End Property

        Public Property Fecha_Consumo_Pref() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Fecha_Consumo_PrefColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Consumo_Pref' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Fecha_Consumo_PrefColumn) = value
            End Set
        End Property

        Public Property Consumo_Pref() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Consumo_PrefColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Consumo_Pref' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing one of these flags changes only its own column. Consumo_Pref and
                ' Fecha_Consumo_Pref are set independently, with no rule tying them.
                Me(Me.tableLotes_Perfiles.Consumo_PrefColumn) = value
            End Set
        End Property

        Public Property Fecha_Envasado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Fecha_EnvasadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Envasado' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Fecha_EnvasadoColumn) = value
            End Set
        End Property

        Public Property Fecha_Produccion() As Boolean
            Get
                Try 
                    ' Returns a Boolean, not a date, despite the column name.
                    Return CType(Me(Me.tableLotes_Perfiles.Fecha_ProduccionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Produccion' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Fecha_ProduccionColumn) = value
            End Set
        End Property

        Public Property Lugar_despiece() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Lugar_despieceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lugar_despiece' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Lugar_despieceColumn) = value
            End Set
        End Property

        Public Property Ruta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.RutaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.RutaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each PreguntaN property reads the Boolean half of a pair. Its Descripcion_PreguntaN is a
        ''' separate nullable column, so a True flag does not require the description to be set, and
        ''' the two null checks are independent.
        ''' </summary>
        Public Property Pregunta1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Pregunta1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta1' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Pregunta1Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta1() As String
            Get
                Try 
                    ' Description getters throw on null just as the flag getters do, so a flag
                    ' read without its description still needs an IsDescripcion_…Null check before
                    ' touching the text.
                    Return CType(Me(Me.tableLotes_Perfiles.Descripcion_Pregunta1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Pregunta1' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Descripcion_Pregunta1Column) = value
            End Set
        End Property

        Public Property Pregunta2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Pregunta2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta2' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting a flag raises the same row change events as any other column. Handlers
                ' of the table's typed events see the row with this single column changed.
                Me(Me.tableLotes_Perfiles.Pregunta2Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta2() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Descripcion_Pregunta2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Pregunta2' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Descripcion_Pregunta2Column) = value
            End Set
        End Property

        Public Property Pregunta3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Pregunta3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta3' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Pregunta3Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta3() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Descripcion_Pregunta3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Pregunta3' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Descripcion_Pregunta3Column) = value
            End Set
        End Property

        Public Property Pregunta4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Pregunta4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta4' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Pregunta4Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta4() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Descripcion_Pregunta4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Pregunta4' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Descripcion_Pregunta4Column) = value
            End Set
        End Property

        Public Property Pregunta5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Pregunta5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta5' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Pregunta5Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta5() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Descripcion_Pregunta5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Pregunta5' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Descripcion_Pregunta5Column) = value
            End Set
        End Property

        Public Property Pregunta6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Pregunta6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta6' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Pregunta6Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta6() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Descripcion_Pregunta6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Pregunta6' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Descripcion_Pregunta6Column) = value
            End Set
        End Property

        Public Property Pregunta7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Pregunta7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta7' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Pregunta7Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta7() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Descripcion_Pregunta7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Pregunta7' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Descripcion_Pregunta7Column) = value
            End Set
        End Property

        Public Property Pregunta8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Pregunta8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta8' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Pregunta8Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta8() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Descripcion_Pregunta8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Pregunta8' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Descripcion_Pregunta8Column) = value
            End Set
        End Property

        Public Property Pregunta9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Pregunta9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta9' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Pregunta9Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta9() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Descripcion_Pregunta9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Pregunta9' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Descripcion_Pregunta9Column) = value
            End Set
        End Property

        Public Property Pregunta10() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Pregunta10Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta10' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Pregunta10Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta10() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Descripcion_Pregunta10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Pregunta10' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Descripcion_Pregunta10Column) = value
            End Set
        End Property

        Public Property Pregunta_Extensa() As Boolean
            Get
                Try 
                    ' Same Boolean half-of-a-pair pattern as the numbered questions, with its text
                    ' in Descripcion_Pregunta_Extensa.
                    Return CType(Me(Me.tableLotes_Perfiles.Pregunta_ExtensaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta_Extensa' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Pregunta_ExtensaColumn) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta_Extensa() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Perfiles.Descripcion_Pregunta_ExtensaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Pregunta_Extensa' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Descripcion_Pregunta_ExtensaColumn) = value
            End Set
        End Property

        Public Property Ruta_Fichero_Anexo() As Boolean
            Get
                Try 
                    ' Read as True or False like the other flags; this column holds no path text.
                    Return CType(Me(Me.tableLotes_Perfiles.Ruta_Fichero_AnexoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Fichero_Anexo' in table 'Lotes_Perfiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Perfiles.Ruta_Fichero_AnexoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Checks the current value for DBNull without casting, which makes it the safe test before
        ''' reading the typed property. On a row in the table Perfil is never null, but a detached
        ''' new row starts with it null.
        ''' </summary>
        Public Function IsPerfilNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.PerfilColumn)
        End Function

        ''' <summary>
        ''' Perfil disallows nulls, so this assignment is refused for a row in the table, and a
        ''' detached row left this way cannot be added.
        ''' </summary>
        Public Sub SetPerfilNull()
            Me(Me.tableLotes_Perfiles.PerfilColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Every column has this pair of null test and null setter. The setter stores DBNull
        ''' through the indexer, raising the same row change events as a normal assignment.
        ''' </summary>
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.NombreColumn)
        End Function

        Public Sub SetNombreNull()
            Me(Me.tableLotes_Perfiles.NombreColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' After SetLoteNull, IsLoteNull returns True and reading Lote throws until a Boolean is
        ''' stored again.
        ''' </summary>
        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.LoteColumn)
        End Function

        Public Sub SetLoteNull()
            Me(Me.tableLotes_Perfiles.LoteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_CaducidadNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Fecha_CaducidadColumn)
        End Function

        Public Sub SetFecha_CaducidadNull()
            Me(Me.tableLotes_Perfiles.Fecha_CaducidadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCaducidadNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.CaducidadColumn)
        End Function

        Public Sub SetCaducidadNull()
            Me(Me.tableLotes_Perfiles.CaducidadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Consumo_PrefNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Fecha_Consumo_PrefColumn)
        End Function

        Public Sub SetFecha_Consumo_PrefNull()
            Me(Me.tableLotes_Perfiles.Fecha_Consumo_PrefColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsConsumo_PrefNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Consumo_PrefColumn)
        End Function

        Public Sub SetConsumo_PrefNull()
            Me(Me.tableLotes_Perfiles.Consumo_PrefColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_EnvasadoNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Fecha_EnvasadoColumn)
        End Function

        Public Sub SetFecha_EnvasadoNull()
            Me(Me.tableLotes_Perfiles.Fecha_EnvasadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_ProduccionNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Fecha_ProduccionColumn)
        End Function

        Public Sub SetFecha_ProduccionNull()
            Me(Me.tableLotes_Perfiles.Fecha_ProduccionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLugar_despieceNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Lugar_despieceColumn)
        End Function

        Public Sub SetLugar_despieceNull()
            Me(Me.tableLotes_Perfiles.Lugar_despieceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRutaNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.RutaColumn)
        End Function

        Public Sub SetRutaNull()
            Me(Me.tableLotes_Perfiles.RutaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The null state of Pregunta1 is tracked apart from Descripcion_Pregunta1; clearing one
        ''' leaves the other as it was.
        ''' </summary>
        Public Function IsPregunta1Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Pregunta1Column)
        End Function

        Public Sub SetPregunta1Null()
            Me(Me.tableLotes_Perfiles.Pregunta1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_Pregunta1Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Descripcion_Pregunta1Column)
        End Function

        Public Sub SetDescripcion_Pregunta1Null()
            Me(Me.tableLotes_Perfiles.Descripcion_Pregunta1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPregunta2Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Pregunta2Column)
        End Function

        Public Sub SetPregunta2Null()
            Me(Me.tableLotes_Perfiles.Pregunta2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_Pregunta2Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Descripcion_Pregunta2Column)
        End Function

        Public Sub SetDescripcion_Pregunta2Null()
            Me(Me.tableLotes_Perfiles.Descripcion_Pregunta2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPregunta3Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Pregunta3Column)
        End Function

        Public Sub SetPregunta3Null()
            Me(Me.tableLotes_Perfiles.Pregunta3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_Pregunta3Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Descripcion_Pregunta3Column)
        End Function

        Public Sub SetDescripcion_Pregunta3Null()
            Me(Me.tableLotes_Perfiles.Descripcion_Pregunta3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPregunta4Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Pregunta4Column)
        End Function

        Public Sub SetPregunta4Null()
            Me(Me.tableLotes_Perfiles.Pregunta4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_Pregunta4Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Descripcion_Pregunta4Column)
        End Function

        Public Sub SetDescripcion_Pregunta4Null()
            Me(Me.tableLotes_Perfiles.Descripcion_Pregunta4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPregunta5Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Pregunta5Column)
        End Function

        Public Sub SetPregunta5Null()
            Me(Me.tableLotes_Perfiles.Pregunta5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_Pregunta5Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Descripcion_Pregunta5Column)
        End Function

        Public Sub SetDescripcion_Pregunta5Null()
            Me(Me.tableLotes_Perfiles.Descripcion_Pregunta5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPregunta6Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Pregunta6Column)
        End Function

        Public Sub SetPregunta6Null()
            Me(Me.tableLotes_Perfiles.Pregunta6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_Pregunta6Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Descripcion_Pregunta6Column)
        End Function

        Public Sub SetDescripcion_Pregunta6Null()
            Me(Me.tableLotes_Perfiles.Descripcion_Pregunta6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPregunta7Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Pregunta7Column)
        End Function

        Public Sub SetPregunta7Null()
            Me(Me.tableLotes_Perfiles.Pregunta7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_Pregunta7Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Descripcion_Pregunta7Column)
        End Function

        Public Sub SetDescripcion_Pregunta7Null()
            Me(Me.tableLotes_Perfiles.Descripcion_Pregunta7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPregunta8Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Pregunta8Column)
        End Function

        Public Sub SetPregunta8Null()
            Me(Me.tableLotes_Perfiles.Pregunta8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_Pregunta8Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Descripcion_Pregunta8Column)
        End Function

        Public Sub SetDescripcion_Pregunta8Null()
            Me(Me.tableLotes_Perfiles.Descripcion_Pregunta8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPregunta9Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Pregunta9Column)
        End Function

        Public Sub SetPregunta9Null()
            Me(Me.tableLotes_Perfiles.Pregunta9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_Pregunta9Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Descripcion_Pregunta9Column)
        End Function

        Public Sub SetDescripcion_Pregunta9Null()
            Me(Me.tableLotes_Perfiles.Descripcion_Pregunta9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPregunta10Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Pregunta10Column)
        End Function

        Public Sub SetPregunta10Null()
            Me(Me.tableLotes_Perfiles.Pregunta10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_Pregunta10Null() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Descripcion_Pregunta10Column)
        End Function

        Public Sub SetDescripcion_Pregunta10Null()
            Me(Me.tableLotes_Perfiles.Descripcion_Pregunta10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPregunta_ExtensaNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Pregunta_ExtensaColumn)
        End Function

        Public Sub SetPregunta_ExtensaNull()
            Me(Me.tableLotes_Perfiles.Pregunta_ExtensaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_Pregunta_ExtensaNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Descripcion_Pregunta_ExtensaColumn)
        End Function

        Public Sub SetDescripcion_Pregunta_ExtensaNull()
            Me(Me.tableLotes_Perfiles.Descripcion_Pregunta_ExtensaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Last null pair, for ordinal 33. Like the others, it works on the row's current value, so
        ''' calling it on a deleted row throws instead of answering.
        ''' </summary>
        Public Function IsRuta_Fichero_AnexoNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Perfiles.Ruta_Fichero_AnexoColumn)
        End Function

        Public Sub SetRuta_Fichero_AnexoNull()
            Me(Me.tableLotes_Perfiles.Ruta_Fichero_AnexoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Carries a typed row and its action to handlers of the four table events. Both values are
    ''' fixed at construction and exposed read-only.
    ''' </summary>
    Public Class Lotes_PerfilesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Lotes_PerfilesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's On... overrides from the base event arguments, with the row already
        ''' cast to the typed class.
        ''' </summary>
        Public Sub New(ByVal row As Lotes_PerfilesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The row the event concerns. For Deleted events its current values cannot be read.
        ''' </summary>
        Public ReadOnly Property Row() As Lotes_PerfilesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction from the base event, passed through unchanged.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
