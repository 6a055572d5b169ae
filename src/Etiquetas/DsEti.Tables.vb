Option Strict Off
Option Explicit On

'Members of the typed DataSet DsEti that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsEti
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' These five fields back the read-only table properties. InitClass fills them on construction,
    ''' and InitVars rebinds them by table name after Clone, so each one points at a table inside
    ''' this DataSet's own Tables collection.
    ''' </summary>
    Private tableEtiquetasCamposArticulosTYC As EtiquetasCamposArticulosTYCDataTable
    Private tableEtiquetasTrazabilidadArticulos As EtiquetasTrazabilidadArticulosDataTable
    ''' <summary>
    ''' The DTManual row guards every column against DBNull except Dto1 to Dto5 and
    ''' DescAmpliada_Etiquetas, so rows in this table can leave most values empty and test them with
    ''' the Is…Null helpers.
    ''' </summary>
    Private tableDTManual As DTManualDataTable

    ''' <summary>
    ''' Mesas is declared apart from the other tables but is wired the same way: it is created in
    ''' InitClass, rebound in InitVars and exposed through the Mesas property.
    ''' </summary>
    Private tableMesas As MesasDataTable
    ''' <summary>
    ''' The JalsaVelnda table keeps no column fields of its own, because its rows read and write by
    ''' column name. This field is the only cached reference to it.
    ''' </summary>
    Private tableJalsaVelnda As JalsaVelndaDataTable

    ''' <summary>
    ''' Builds an empty DataSet that holds all five tables. The settings and tables are applied
    ''' between BeginInit and EndInit, so the DataSet finishes initializing only once everything is
    ''' in place.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        ' InitClass must run inside the BeginInit/EndInit pair and only once. A second run would
        ' add tables whose names already exist in Tables, and that throws.
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable(false) hides the table from property grids. Content visibility tells designers to
    ''' serialize the table's contents rather than the reference. The getter returns the cached
    ''' field, so it is Nothing if InitVars found no table of that name.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EtiquetasCamposArticulosTYC() As EtiquetasCamposArticulosTYCDataTable
        Get
            Return Me.tableEtiquetasCamposArticulosTYC
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as EtiquetasCamposArticulosTYC. This is the table whose rows carry lot, expiry
    ''' and date columns, and it is reached without a name lookup.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EtiquetasTrazabilidadArticulos() As EtiquetasTrazabilidadArticulosDataTable
        Get
            Return Me.tableEtiquetasTrazabilidadArticulos
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached DTManual table. It is replaced whenever InitVars runs, for example on a
    ''' clone, so don't hold on to the old reference across a Clone.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTManual() As DTManualDataTable
        Get
            Return Me.tableDTManual
        End Get
    End Property

    ''' <summary>
    ''' Returns the JalsaVelnda table created in InitClass. Its rows index columns by name, so they
    ''' keep working even though that table's InitVars binds nothing.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JalsaVelnda() As JalsaVelndaDataTable
        Get
            Return Me.tableJalsaVelnda
        End Get
    End Property

    ''' <summary>
    ''' Returns the Mesas table, the last of the five added in InitClass and therefore Tables(4).
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mesas() As MesasDataTable
        Get
            Return Me.tableMesas
        End Get
    End Property

    ''' <summary>
    ''' Clone copies the schema of every table but none of the rows. InitVars then points the typed
    ''' fields at the clone's own tables, so its table properties don't refer back to this instance.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast relies on the base clone being a DsEti. If it were any other type, CType would
        ' throw InvalidCastException here.
        Dim cln As DsEti = CType(MyBase.Clone,DsEti)
        ' Without this call the clone's table properties would not reflect the tables the clone
        ' actually holds.
        cln.InitVars
        ' Copied explicitly, so a clone serializes its schema the same way this instance does.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for InitVars(True), which also rebinds the column fields inside each table.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks up each table by its fixed name. A missing name yields Nothing, which the nested
    ''' checks skip, so the property stays Nothing instead of throwing. A table found under the name
    ''' but of another class makes CType throw InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Tables(name) returns Nothing for a name that is not present, and CType of Nothing stays
        ' Nothing.
        Me.tableEtiquetasCamposArticulosTYC = CType(MyBase.Tables("EtiquetasCamposArticulosTYC"),EtiquetasCamposArticulosTYCDataTable)
        ' When initTable is False, only the five DataSet fields change. Each table's column fields
        ' keep whatever they already hold.
        If (initTable = true) Then
            ' The Nothing test keeps InitVars from calling into a table that this DataSet does not
            ' contain.
            If (Not (Me.tableEtiquetasCamposArticulosTYC) Is Nothing) Then
                Me.tableEtiquetasCamposArticulosTYC.InitVars
            End If
        End If
        ' Same lookup for EtiquetasTrazabilidadArticulos. Its InitVars binds the 59 column fields
        ' its row properties read through.
        Me.tableEtiquetasTrazabilidadArticulos = CType(MyBase.Tables("EtiquetasTrazabilidadArticulos"),EtiquetasTrazabilidadArticulosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEtiquetasTrazabilidadArticulos) Is Nothing) Then
                Me.tableEtiquetasTrazabilidadArticulos.InitVars
            End If
        End If
        ' DTManual is rebound the same way. Its InitVars binds 39 column fields.
        Me.tableDTManual = CType(MyBase.Tables("DTManual"),DTManualDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTManual) Is Nothing) Then
                Me.tableDTManual.InitVars
            End If
        End If
        ' The JalsaVelnda table's InitVars has an empty body, so this call binds nothing. Its rows
        ' still work because they reach columns by name.
        Me.tableJalsaVelnda = CType(MyBase.Tables("JalsaVelnda"),JalsaVelndaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJalsaVelnda) Is Nothing) Then
                Me.tableJalsaVelnda.InitVars
            End If
        End If
        ' Mesas follows the same pattern. Its InitVars rebinds six column fields: Linea, Salon,
        ' Mesa, NumEti, SalonDescripcion and IdComandaTPV.
        Me.tableMesas = CType(MyBase.Tables("Mesas"),MesasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMesas) Is Nothing) Then
                Me.tableMesas.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet-level metadata and adds the five tables in a fixed order. That order
    ''' becomes the order of the Tables collection: Tables(0) is EtiquetasCamposArticulosTYC and
    ''' Tables(4) is Mesas.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the DataSet is written as XML.
        Me.DataSetName = "DsEti"
        Me.Prefix = ""
        ' A fixed XML namespace for the schema. Each table's Friend constructor compares its own
        ' namespace against this one and copies it only when they differ.
        Me.Namespace = "http://tempuri.org/DsEti.xsd"
        ' Constraints are checked on every row add and change. Code that has to load rows breaking
        ' a constraint must switch this off for the duration and back on afterwards.
        Me.EnforceConstraints = true
        ' Serialized copies carry the full schema along with the data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table's constructor runs that table's own InitClass before the table reaches this
        ' point. Adding the table to Tables then makes its DataSet property point at this DataSet.
        Me.tableEtiquetasCamposArticulosTYC = New EtiquetasCamposArticulosTYCDataTable()
        ' Adding a second table with the same name would throw. That is one reason InitClass runs
        ' only from the constructor.
        MyBase.Tables.Add(Me.tableEtiquetasCamposArticulosTYC)
        Me.tableEtiquetasTrazabilidadArticulos = New EtiquetasTrazabilidadArticulosDataTable()
        MyBase.Tables.Add(Me.tableEtiquetasTrazabilidadArticulos)
        Me.tableDTManual = New DTManualDataTable()
        MyBase.Tables.Add(Me.tableDTManual)
        Me.tableJalsaVelnda = New JalsaVelndaDataTable()
        MyBase.Tables.Add(Me.tableJalsaVelnda)
        ' Mesas is added last, at index 4 of Tables.
        Me.tableMesas = New MesasDataTable()
        MyBase.Tables.Add(Me.tableMesas)
    End Sub

    ''' <summary>
    ''' Handler signature for the four typed events on EtiquetasCamposArticulosTYCDataTable. The
    ''' second argument carries the typed row and the DataRowAction, so handlers need no cast.
    ''' </summary>
    Public Delegate Sub EtiquetasCamposArticulosTYCRowChangeEventHandler(ByVal sender As Object, ByVal e As EtiquetasCamposArticulosTYCRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the typed events of EtiquetasTrazabilidadArticulosDataTable. Its
    ''' argument exposes an EtiquetasTrazabilidadArticulosRow.
    ''' </summary>
    Public Delegate Sub EtiquetasTrazabilidadArticulosRowChangeEventHandler(ByVal sender As Object, ByVal e As EtiquetasTrazabilidadArticulosRowChangeEvent)

    ''' <summary>
    ''' Handler signature for DTManualDataTable's row events. Its argument carries a DTManualRow and
    ''' the action.
    ''' </summary>
    Public Delegate Sub DTManualRowChangeEventHandler(ByVal sender As Object, ByVal e As DTManualRowChangeEvent)

    ''' <summary>
    ''' Handler signature for JalsaVelndaDataTable's row events. Its argument carries a
    ''' JalsaVelndaRow and the action.
    ''' </summary>
    Public Delegate Sub JalsaVelndaRowChangeEventHandler(ByVal sender As Object, ByVal e As JalsaVelndaRowChangeEvent)

    Partial Public Class EtiquetasCamposArticulosTYCDataTable
        Inherits Global.System.Data.TypedTableBase(Of EtiquetasCamposArticulosTYCRow)
        ''' <summary>
        ''' The column fields are cached by InitVars so that row properties avoid a name lookup on
        ''' each access. Each field is Nothing until InitVars has run against columns with these
        ''' exact names.
        ''' </summary>
        Private columnNumEti As Global.System.Data.DataColumn
        Private columnArticulo As Global.System.Data.DataColumn
        Private columnAlmacen As Global.System.Data.DataColumn
        Private columnD1 As Global.System.Data.DataColumn
        Private columnD2 As Global.System.Data.DataColumn
        Private columnD3 As Global.System.Data.DataColumn
        Private columnPosD1 As Global.System.Data.DataColumn
        Private columnPosD2 As Global.System.Data.DataColumn
        Private columnPosD3 As Global.System.Data.DataColumn
        Private columnDescripcionD1 As Global.System.Data.DataColumn
        Private columnDescripcionD2 As Global.System.Data.DataColumn
        Private columnDescripcionD3 As Global.System.Data.DataColumn
        Private columnDescripcion_Articulo As Global.System.Data.DataColumn
        Private columnNombre_DefinicionTyC_1 As Global.System.Data.DataColumn
        Private columnNombre_DefinicionTyC_2 As Global.System.Data.DataColumn
        Private columnNombre_DefinicionTyC_3 As Global.System.Data.DataColumn
        Private columnActivar_DefinicionTyC_1 As Global.System.Data.DataColumn
        Private columnActivar_DefinicionTyC_2 As Global.System.Data.DataColumn
        Private columnActivar_DefinicionTyC_3 As Global.System.Data.DataColumn
        ''' <summary>
        ''' Aplicar_Precio_PorTyc is one of four Boolean columns, along with the three
        ''' Activar_DefinicionTyC flags. Its getter has no DBNull guard.
        ''' </summary>
        Private columnAplicar_Precio_PorTyc As Global.System.Data.DataColumn
        Private columnPVP1_Articulo As Global.System.Data.DataColumn
        Private columnPVP2_Articulo As Global.System.Data.DataColumn
        Private columnPVP3_Articulo As Global.System.Data.DataColumn
        Private columnPVP4_Articulo As Global.System.Data.DataColumn
        Private columnPVP5_Articulo As Global.System.Data.DataColumn
        Private columnDto_Rebajas_1_Articulo As Global.System.Data.DataColumn
        Private columnDto_Rebajas_2_Articulo As Global.System.Data.DataColumn
        Private columnDto_Rebajas_3_Articulo As Global.System.Data.DataColumn
        Private columnPrecio_Rebajas_1_Articulo As Global.System.Data.DataColumn
        Private columnPrecio_Rebajas_2_Articulo As Global.System.Data.DataColumn
        Private columnPrecio_Rebajas_3_Articulo As Global.System.Data.DataColumn
        Private columnPrecio_Rebajado_1_Articulo As Global.System.Data.DataColumn
        Private columnPrecio_Rebajado_2_Articulo As Global.System.Data.DataColumn
        Private columnPrecio_Rebajado_3_Articulo As Global.System.Data.DataColumn
        Private columnCadenaEti1 As Global.System.Data.DataColumn
        Private columnCadenaEti2 As Global.System.Data.DataColumn
        Private columnCadenaEti3 As Global.System.Data.DataColumn
        Private columnCadenaEti4 As Global.System.Data.DataColumn
        Private columnCadenaEti5 As Global.System.Data.DataColumn
        Private columnCadenaEti6 As Global.System.Data.DataColumn
        Private columnCodigo_Alternativo_Articulo As Global.System.Data.DataColumn
        ''' <summary>
        ''' PVP1 to PVP5 are separate columns from PVP1_Articulo to PVP5_Articulo. The row getters
        ''' for these five guard DBNull, while the _Articulo getters do not.
        ''' </summary>
        Private columnPVP1 As Global.System.Data.DataColumn
        Private columnPVP2 As Global.System.Data.DataColumn
        Private columnPVP3 As Global.System.Data.DataColumn
        Private columnPVP4 As Global.System.Data.DataColumn
        Private columnPVP5 As Global.System.Data.DataColumn
        ''' <summary>
        ''' Unlike the _Articulo group, Precio_Rebajas and Dto_Rebajas alternate here
        ''' (Precio_Rebajas_1, Dto_Rebajas_1, Precio_Rebajas_2 and so on). That is also the order
        ''' the value overload of AddEtiquetasCamposArticulosTYCRow takes.
        ''' </summary>
        Private columnPrecio_Rebajas_1 As Global.System.Data.DataColumn
        Private columnDto_Rebajas_1 As Global.System.Data.DataColumn
        Private columnPrecio_Rebajas_2 As Global.System.Data.DataColumn
        Private columnDto_Rebajas_2 As Global.System.Data.DataColumn
        Private columnPrecio_Rebajas_3 As Global.System.Data.DataColumn
        Private columnDto_Rebajas_3 As Global.System.Data.DataColumn
        Private columnPrecio_Rebajado_1 As Global.System.Data.DataColumn
        Private columnPrecio_Rebajado_2 As Global.System.Data.DataColumn
        Private columnPrecio_Rebajado_3 As Global.System.Data.DataColumn
        Private columnCodigoAlternativoTYC As Global.System.Data.DataColumn
        Private columnstrCodigoAlternativoBDP As Global.System.Data.DataColumn
        ''' <summary>
        ''' CodigoAlternativoBDP is the only column of this table whose row property is typed
        ''' Integer. strCodigoAlternativoBDP, declared just above, is a separate String column.
        ''' </summary>
        Private columnCodigoAlternativoBDP As Global.System.Data.DataColumn
        Private columnModelo As Global.System.Data.DataColumn
        Private columnTemporada_Descripcion As Global.System.Data.DataColumn
        Private columnTemporada_Codigo As Global.System.Data.DataColumn
        ''' <summary>
        ''' The getters for Dto1_Articulo to Dto5_Articulo have no DBNull guard. The getters for the
        ''' PrecioConDto1 to PrecioConDto5 columns that follow do have one.
        ''' </summary>
        Private columnDto1_Articulo As Global.System.Data.DataColumn
        Private columnDto2_Articulo As Global.System.Data.DataColumn
        Private columnDto3_Articulo As Global.System.Data.DataColumn
        Private columnDto4_Articulo As Global.System.Data.DataColumn
        Private columnDto5_Articulo As Global.System.Data.DataColumn
        Private columnPrecioConDto1 As Global.System.Data.DataColumn
        Private columnPrecioConDto2 As Global.System.Data.DataColumn
        Private columnPrecioConDto3 As Global.System.Data.DataColumn
        Private columnPrecioConDto4 As Global.System.Data.DataColumn
        Private columnPrecioConDto5 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table before BeginInit, so that InitClass runs on a table that already carries
        ''' the name DsEti.InitVars looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "EtiquetasCamposArticulosTYC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies another table's settings but not its columns or rows, and it does not run
        ''' InitClass, so the new table starts empty. CaseSensitive, Locale and Namespace are copied
        ''' only when the source table differs from its DataSet. table.DataSet must not be Nothing,
        ''' or these comparisons throw NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' If the source table matches its DataSet on case sensitivity, nothing is set, and
            ' this table keeps following whichever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture-name strings, so "es-ES" against "en-US"
            ' differs and the source locale is copied. Equal names leave the locale inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whatever the DataSet holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' NumEti is position 0 in the value array of AddEtiquetasCamposArticulosTYCRow. The row's
        ''' NumEti getter reads through this column with no DBNull guard.
        ''' </summary>
        Public ReadOnly Property NumEtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumEti
            End Get
        End Property

        ''' <summary>
        ''' Articulo is position 1 in the value array. Its row getter is unguarded, so a DBNull
        ''' there throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        ''' <summary>
        ''' Almacen is position 2. It is an unguarded Decimal like NumEti and Articulo.
        ''' </summary>
        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        ''' <summary>
        ''' D1 is position 3. It is paired with PosD1 (6) and DescripcionD1 (9), but unlike those
        ''' two, D1's getter has no DBNull guard.
        ''' </summary>
        Public ReadOnly Property D1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1
            End Get
        End Property

        ''' <summary>
        ''' D2 is position 4. Its getter is unguarded, while PosD2 and DescripcionD2 are guarded.
        ''' </summary>
        Public ReadOnly Property D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD2
            End Get
        End Property

        ''' <summary>
        ''' D3 is position 5. Its getter is unguarded, while PosD3 and DescripcionD3 are guarded.
        ''' </summary>
        Public ReadOnly Property D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3
            End Get
        End Property

        ''' <summary>
        ''' PosD1 is position 6. Its row getter wraps a DBNull failure in StrongTypingException, and
        ''' IsPosD1Null tests it.
        ''' </summary>
        Public ReadOnly Property PosD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosD1
            End Get
        End Property

        ''' <summary>
        ''' PosD2 is position 7. It is guarded, with the IsPosD2Null and SetPosD2Null helpers.
        ''' </summary>
        Public ReadOnly Property PosD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosD2
            End Get
        End Property

        ''' <summary>
        ''' PosD3 is position 8. It is guarded, with the IsPosD3Null and SetPosD3Null helpers.
        ''' </summary>
        Public ReadOnly Property PosD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosD3
            End Get
        End Property

        ''' <summary>
        ''' DescripcionD1 is position 9. It is a guarded String, so IsDescripcionD1Null should be
        ''' checked before reading.
        ''' </summary>
        Public ReadOnly Property DescripcionD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionD1
            End Get
        End Property

        ''' <summary>
        ''' DescripcionD2 is position 10 and is guarded like DescripcionD1.
        ''' </summary>
        Public ReadOnly Property DescripcionD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionD2
            End Get
        End Property

        ''' <summary>
        ''' DescripcionD3 is position 11 and is the last of the three guarded description columns.
        ''' </summary>
        Public ReadOnly Property DescripcionD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionD3
            End Get
        End Property

        ''' <summary>
        ''' Descripcion_Articulo is position 12. Its getter is unguarded, so a DBNull there throws
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Descripcion_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Articulo
            End Get
        End Property

        ''' <summary>
        ''' Nombre_DefinicionTyC_1 is position 13. It is an unguarded String, paired with
        ''' Activar_DefinicionTyC_1 at position 16.
        ''' </summary>
        Public ReadOnly Property Nombre_DefinicionTyC_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_DefinicionTyC_1
            End Get
        End Property

        ''' <summary>
        ''' Nombre_DefinicionTyC_2 is position 14 and is unguarded.
        ''' </summary>
        Public ReadOnly Property Nombre_DefinicionTyC_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_DefinicionTyC_2
            End Get
        End Property

        ''' <summary>
        ''' Nombre_DefinicionTyC_3 is position 15 and is unguarded.
        ''' </summary>
        Public ReadOnly Property Nombre_DefinicionTyC_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_DefinicionTyC_3
            End Get
        End Property

        ''' <summary>
        ''' Activar_DefinicionTyC_1 is position 16. Its Boolean getter is unguarded, and a DBNull
        ''' cannot convert to Boolean, so reading it throws.
        ''' </summary>
        Public ReadOnly Property Activar_DefinicionTyC_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_DefinicionTyC_1
            End Get
        End Property

        ''' <summary>
        ''' Activar_DefinicionTyC_2 is position 17, an unguarded Boolean.
        ''' </summary>
        Public ReadOnly Property Activar_DefinicionTyC_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_DefinicionTyC_2
            End Get
        End Property

        ''' <summary>
        ''' Activar_DefinicionTyC_3 is position 18, an unguarded Boolean.
        ''' </summary>
        Public ReadOnly Property Activar_DefinicionTyC_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_DefinicionTyC_3
            End Get
        End Property

        ''' <summary>
        ''' Aplicar_Precio_PorTyc is position 19, the last of the four Booleans.
        ''' </summary>
        Public ReadOnly Property Aplicar_Precio_PorTycColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicar_Precio_PorTyc
            End Get
        End Property

        ''' <summary>
        ''' PVP1_Articulo is position 20 in the value array. Do not confuse it with PVP1 at position
        ''' 41.
        ''' </summary>
        Public ReadOnly Property PVP1_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Articulo
            End Get
        End Property

        ''' <summary>
        ''' PVP2_Articulo is position 21 and is unguarded.
        ''' </summary>
        Public ReadOnly Property PVP2_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Articulo
            End Get
        End Property

        ''' <summary>
        ''' PVP3_Articulo is position 22 and is unguarded.
        ''' </summary>
        Public ReadOnly Property PVP3_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Articulo
            End Get
        End Property

        ''' <summary>
        ''' PVP4_Articulo is position 23 and is unguarded.
        ''' </summary>
        Public ReadOnly Property PVP4_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Articulo
            End Get
        End Property

        ''' <summary>
        ''' PVP5_Articulo is position 24, the last of the five unguarded _Articulo prices.
        ''' </summary>
        Public ReadOnly Property PVP5_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Articulo
            End Get
        End Property

        ''' <summary>
        ''' Dto_Rebajas_1_Articulo is position 25. The three Dto_Rebajas_n_Articulo columns come as
        ''' a group, before the three Precio_Rebajas_n_Articulo columns.
        ''' </summary>
        Public ReadOnly Property Dto_Rebajas_1_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_1_Articulo
            End Get
        End Property

        ''' <summary>
        ''' Dto_Rebajas_2_Articulo is position 26.
        ''' </summary>
        Public ReadOnly Property Dto_Rebajas_2_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_2_Articulo
            End Get
        End Property

        ''' <summary>
        ''' Dto_Rebajas_3_Articulo is position 27.
        ''' </summary>
        Public ReadOnly Property Dto_Rebajas_3_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_3_Articulo
            End Get
        End Property

        ''' <summary>
        ''' Precio_Rebajas_1_Articulo is position 28. The group order here differs from the
        ''' alternating Precio_Rebajas_1/Dto_Rebajas_1 order at positions 46 to 51.
        ''' </summary>
        Public ReadOnly Property Precio_Rebajas_1_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_1_Articulo
            End Get
        End Property

        ''' <summary>
        ''' Precio_Rebajas_2_Articulo is position 29.
        ''' </summary>
        Public ReadOnly Property Precio_Rebajas_2_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_2_Articulo
            End Get
        End Property

        ''' <summary>
        ''' Precio_Rebajas_3_Articulo is position 30.
        ''' </summary>
        Public ReadOnly Property Precio_Rebajas_3_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_3_Articulo
            End Get
        End Property

        ''' <summary>
        ''' Precio_Rebajado_1_Articulo is position 31. Unlike the Precio_Rebajas_n_Articulo columns,
        ''' its getter is guarded against DBNull.
        ''' </summary>
        Public ReadOnly Property Precio_Rebajado_1_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajado_1_Articulo
            End Get
        End Property

        ''' <summary>
        ''' Precio_Rebajado_2_Articulo is position 32 and is guarded.
        ''' </summary>
        Public ReadOnly Property Precio_Rebajado_2_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajado_2_Articulo
            End Get
        End Property

        ''' <summary>
        ''' Precio_Rebajado_3_Articulo is position 33 and is guarded.
        ''' </summary>
        Public ReadOnly Property Precio_Rebajado_3_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajado_3_Articulo
            End Get
        End Property

        ''' <summary>
        ''' CadenaEti1 is position 34. This table numbers the six strings 1 to 6, whereas the other
        ''' two Etiquetas tables start with an unnumbered CadenaEti.
        ''' </summary>
        Public ReadOnly Property CadenaEti1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti1
            End Get
        End Property

        ''' <summary>
        ''' CadenaEti2 is position 35 and is an unguarded String.
        ''' </summary>
        Public ReadOnly Property CadenaEti2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti2
            End Get
        End Property

        ''' <summary>
        ''' CadenaEti3 is position 36.
        ''' </summary>
        Public ReadOnly Property CadenaEti3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti3
            End Get
        End Property

        ''' <summary>
        ''' CadenaEti4 is position 37.
        ''' </summary>
        Public ReadOnly Property CadenaEti4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti4
            End Get
        End Property

        ''' <summary>
        ''' CadenaEti5 is position 38.
        ''' </summary>
        Public ReadOnly Property CadenaEti5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti5
            End Get
        End Property

        ''' <summary>
        ''' CadenaEti6 is position 39, the last of the six unguarded strings.
        ''' </summary>
        Public ReadOnly Property CadenaEti6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti6
            End Get
        End Property

        ''' <summary>
        ''' Codigo_Alternativo_Articulo is position 40. Its getter is guarded, with the
        ''' IsCodigo_Alternativo_ArticuloNull helper.
        ''' </summary>
        Public ReadOnly Property Codigo_Alternativo_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Alternativo_Articulo
            End Get
        End Property

        ''' <summary>
        ''' PVP1 is position 41 and guarded. It is a different column from PVP1_Articulo at 20.
        ''' </summary>
        Public ReadOnly Property PVP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1
            End Get
        End Property

        ''' <summary>
        ''' PVP2 is position 42 and guarded.
        ''' </summary>
        Public ReadOnly Property PVP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2
            End Get
        End Property

        ''' <summary>
        ''' PVP3 is position 43 and guarded.
        ''' </summary>
        Public ReadOnly Property PVP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3
            End Get
        End Property

        ''' <summary>
        ''' PVP4 is position 44 and guarded.
        ''' </summary>
        Public ReadOnly Property PVP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4
            End Get
        End Property

        ''' <summary>
        ''' PVP5 is position 45 and guarded.
        ''' </summary>
        Public ReadOnly Property PVP5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5
            End Get
        End Property

        ''' <summary>
        ''' Precio_Rebajas_1 is position 46, followed directly by Dto_Rebajas_1 at 47. This
        ''' alternating order must be kept when building value arrays.
        ''' </summary>
        Public ReadOnly Property Precio_Rebajas_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_1
            End Get
        End Property

        ''' <summary>
        ''' Dto_Rebajas_1 is position 47 and guarded.
        ''' </summary>
        Public ReadOnly Property Dto_Rebajas_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_1
            End Get
        End Property

        ''' <summary>
        ''' Precio_Rebajas_2 is position 48 and guarded.
        ''' </summary>
        Public ReadOnly Property Precio_Rebajas_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_2
            End Get
        End Property

        ''' <summary>
        ''' Dto_Rebajas_2 is position 49 and guarded.
        ''' </summary>
        Public ReadOnly Property Dto_Rebajas_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_2
            End Get
        End Property

        ''' <summary>
        ''' Precio_Rebajas_3 is position 50 and guarded.
        ''' </summary>
        Public ReadOnly Property Precio_Rebajas_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_3
            End Get
        End Property

        ''' <summary>
        ''' Dto_Rebajas_3 is position 51 and guarded.
        ''' </summary>
        Public ReadOnly Property Dto_Rebajas_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_3
            End Get
        End Property

        ''' <summary>
        ''' Precio_Rebajado_1 is position 52 and guarded. It is separate from
        ''' Precio_Rebajado_1_Articulo at 31.
        ''' </summary>
        Public ReadOnly Property Precio_Rebajado_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajado_1
            End Get
        End Property

        ''' <summary>
        ''' Precio_Rebajado_2 is position 53 and guarded.
        ''' </summary>
        Public ReadOnly Property Precio_Rebajado_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajado_2
            End Get
        End Property

        ''' <summary>
        ''' Precio_Rebajado_3 is position 54 and guarded.
        ''' </summary>
        Public ReadOnly Property Precio_Rebajado_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajado_3
            End Get
        End Property

        ''' <summary>
        ''' CodigoAlternativoTYC is position 55, a guarded String.
        ''' </summary>
        Public ReadOnly Property CodigoAlternativoTYCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAlternativoTYC
            End Get
        End Property

        ''' <summary>
        ''' strCodigoAlternativoBDP is position 56, a guarded String.
        ''' </summary>
        Public ReadOnly Property strCodigoAlternativoBDPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrCodigoAlternativoBDP
            End Get
        End Property

        ''' <summary>
        ''' CodigoAlternativoBDP is position 57. It is the Integer column, so the value array must
        ''' hold an Integer-compatible value at this position.
        ''' </summary>
        Public ReadOnly Property CodigoAlternativoBDPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAlternativoBDP
            End Get
        End Property

        ''' <summary>
        ''' Modelo is position 58. Its getter is unguarded here, whereas DTManual's Modelo getter is
        ''' guarded.
        ''' </summary>
        Public ReadOnly Property ModeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModelo
            End Get
        End Property

        ''' <summary>
        ''' Temporada_Descripcion is position 59 and guarded.
        ''' </summary>
        Public ReadOnly Property Temporada_DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporada_Descripcion
            End Get
        End Property

        ''' <summary>
        ''' Temporada_Codigo is position 60. Unlike Temporada_Descripcion, its getter is unguarded.
        ''' </summary>
        Public ReadOnly Property Temporada_CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporada_Codigo
            End Get
        End Property

        ''' <summary>
        ''' Dto1_Articulo is position 61 and unguarded.
        ''' </summary>
        Public ReadOnly Property Dto1_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1_Articulo
            End Get
        End Property

        ''' <summary>
        ''' Dto2_Articulo is position 62.
        ''' </summary>
        Public ReadOnly Property Dto2_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto2_Articulo
            End Get
        End Property

        ''' <summary>
        ''' Dto3_Articulo is position 63.
        ''' </summary>
        Public ReadOnly Property Dto3_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto3_Articulo
            End Get
        End Property

        ''' <summary>
        ''' Dto4_Articulo is position 64.
        ''' </summary>
        Public ReadOnly Property Dto4_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto4_Articulo
            End Get
        End Property

        ''' <summary>
        ''' Dto5_Articulo is position 65.
        ''' </summary>
        Public ReadOnly Property Dto5_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto5_Articulo
            End Get
        End Property

        ''' <summary>
        ''' PrecioConDto1 is position 66 and guarded.
        ''' </summary>
        Public ReadOnly Property PrecioConDto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConDto1
            End Get
        End Property

        ''' <summary>
        ''' PrecioConDto2 is position 67.
        ''' </summary>
        Public ReadOnly Property PrecioConDto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConDto2
            End Get
        End Property

        ''' <summary>
        ''' PrecioConDto3 is position 68.
        ''' </summary>
        Public ReadOnly Property PrecioConDto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConDto3
            End Get
        End Property

        ''' <summary>
        ''' PrecioConDto4 is position 69.
        ''' </summary>
        Public ReadOnly Property PrecioConDto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConDto4
            End Get
        End Property

        ''' <summary>
        ''' PrecioConDto5 is position 70, the last of the 71 values the value overload expects.
        ''' </summary>
        Public ReadOnly Property PrecioConDto5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConDto5
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property grids. The count includes rows marked Deleted that have not yet
        ''' been accepted, so it can exceed the number of rows whose values can be read.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based into Rows, and an out-of-range index throws from the collection.
        ''' A row marked Deleted is still returned, but reading its current values fails.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As EtiquetasCamposArticulosTYCRow
            Get
                Return CType(Me.Rows(index),EtiquetasCamposArticulosTYCRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the base RowChanging event, before the change is committed. Handlers get
        ''' the typed row without casting.
        ''' </summary>
        Public Event EtiquetasCamposArticulosTYCRowChanging As EtiquetasCamposArticulosTYCRowChangeEventHandler

        ''' <summary>
        ''' Raised after the base RowChanged event, once the add or change has taken effect.
        ''' </summary>
        Public Event EtiquetasCamposArticulosTYCRowChanged As EtiquetasCamposArticulosTYCRowChangeEventHandler

        ''' <summary>
        ''' Raised before a row is marked Deleted, after the base RowDeleting handlers.
        ''' </summary>
        Public Event EtiquetasCamposArticulosTYCRowDeleting As EtiquetasCamposArticulosTYCRowChangeEventHandler

        ''' <summary>
        ''' Raised after a row is marked Deleted. The row's current values can no longer be read at
        ''' that point.
        ''' </summary>
        Public Event EtiquetasCamposArticulosTYCRowDeleted As EtiquetasCamposArticulosTYCRowChangeEventHandler

        ''' <summary>
        ''' The row must be detached and created by this table's NewRow. A row from another table,
        ''' or one already added, makes Rows.Add throw.
        ''' </summary>
        Public Overloads Sub AddEtiquetasCamposArticulosTYCRow(ByVal row As EtiquetasCamposArticulosTYCRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call. The 71 arguments go in by position, so their
        ''' order must match the column order. Value-type arguments cannot carry DBNull, so to leave
        ''' a guarded column empty, use NewEtiquetasCamposArticulosTYCRow with the SetXNull helpers
        ''' instead.
        ''' </summary>
        Public Overloads Function AddEtiquetasCamposArticulosTYCRow( _
                    ByVal NumEti As Decimal,  _
                    ByVal Articulo As Decimal,  _
                    ByVal Almacen As Decimal,  _
                    ByVal D1 As Decimal,  _
                    ByVal D2 As Decimal,  _
                    ByVal D3 As Decimal,  _
                    ByVal PosD1 As Decimal,  _
                    ByVal PosD2 As Decimal,  _
                    ByVal PosD3 As Decimal,  _
                    ByVal DescripcionD1 As String,  _
                    ByVal DescripcionD2 As String,  _
                    ByVal DescripcionD3 As String,  _
                    ByVal Descripcion_Articulo As String,  _
                    ByVal Nombre_DefinicionTyC_1 As String,  _
                    ByVal Nombre_DefinicionTyC_2 As String,  _
                    ByVal Nombre_DefinicionTyC_3 As String,  _
                    ByVal Activar_DefinicionTyC_1 As Boolean,  _
                    ByVal Activar_DefinicionTyC_2 As Boolean,  _
                    ByVal Activar_DefinicionTyC_3 As Boolean,  _
                    ByVal Aplicar_Precio_PorTyc As Boolean,  _
                    ByVal PVP1_Articulo As Decimal,  _
                    ByVal PVP2_Articulo As Decimal,  _
                    ByVal PVP3_Articulo As Decimal,  _
                    ByVal PVP4_Articulo As Decimal,  _
                    ByVal PVP5_Articulo As Decimal,  _
                    ByVal Dto_Rebajas_1_Articulo As Decimal,  _
                    ByVal Dto_Rebajas_2_Articulo As Decimal,  _
                    ByVal Dto_Rebajas_3_Articulo As Decimal,  _
                    ByVal Precio_Rebajas_1_Articulo As Decimal,  _
                    ByVal Precio_Rebajas_2_Articulo As Decimal,  _
                    ByVal Precio_Rebajas_3_Articulo As Decimal,  _
                    ByVal Precio_Rebajado_1_Articulo As Decimal,  _
                    ByVal Precio_Rebajado_2_Articulo As Decimal,  _
                    ByVal Precio_Rebajado_3_Articulo As Decimal,  _
                    ByVal CadenaEti1 As String,  _
                    ByVal CadenaEti2 As String,  _
                    ByVal CadenaEti3 As String,  _
                    ByVal CadenaEti4 As String,  _
                    ByVal CadenaEti5 As String,  _
                    ByVal CadenaEti6 As String,  _
                    ByVal Codigo_Alternativo_Articulo As String,  _
                    ByVal PVP1 As Decimal,  _
                    ByVal PVP2 As Decimal,  _
                    ByVal PVP3 As Decimal,  _
                    ByVal PVP4 As Decimal,  _
                    ByVal PVP5 As Decimal,  _
                    ByVal Precio_Rebajas_1 As Decimal,  _
                    ByVal Dto_Rebajas_1 As Decimal,  _
                    ByVal Precio_Rebajas_2 As Decimal,  _
                    ByVal Dto_Rebajas_2 As Decimal,  _
                    ByVal Precio_Rebajas_3 As Decimal,  _
                    ByVal Dto_Rebajas_3 As Decimal,  _
                    ByVal Precio_Rebajado_1 As Decimal,  _
                    ByVal Precio_Rebajado_2 As Decimal,  _
                    ByVal Precio_Rebajado_3 As Decimal,  _
                    ByVal CodigoAlternativoTYC As String,  _
                    ByVal strCodigoAlternativoBDP As String,  _
                    ByVal CodigoAlternativoBDP As Integer,  _
                    ByVal Modelo As String,  _
                    ByVal Temporada_Descripcion As String,  _
                    ByVal Temporada_Codigo As String,  _
                    ByVal Dto1_Articulo As Decimal,  _
                    ByVal Dto2_Articulo As Decimal,  _
                    ByVal Dto3_Articulo As Decimal,  _
                    ByVal Dto4_Articulo As Decimal,  _
                    ByVal Dto5_Articulo As Decimal,  _
                    ByVal PrecioConDto1 As Decimal,  _
                    ByVal PrecioConDto2 As Decimal,  _
                    ByVal PrecioConDto3 As Decimal,  _
                    ByVal PrecioConDto4 As Decimal,  _
                    ByVal PrecioConDto5 As Decimal) As EtiquetasCamposArticulosTYCRow
            ' NewRow goes through NewRowFromBuilder, which is why the cast to the typed row
            ' succeeds.
            Dim rowEtiquetasCamposArticulosTYCRow As EtiquetasCamposArticulosTYCRow = CType(Me.NewRow,EtiquetasCamposArticulosTYCRow)
            ' Position mapping examples: NumEti lands at 0, PVP1_Articulo at 20, PVP1 at 41,
            ' CodigoAlternativoBDP at 57 and PrecioConDto5 at 70.
            Dim columnValuesArray() As Object = New Object() {NumEti, Articulo, Almacen, D1, D2, D3, PosD1, PosD2, PosD3, DescripcionD1, DescripcionD2, DescripcionD3, Descripcion_Articulo, Nombre_DefinicionTyC_1, Nombre_DefinicionTyC_2, Nombre_DefinicionTyC_3, Activar_DefinicionTyC_1, Activar_DefinicionTyC_2, Activar_DefinicionTyC_3, Aplicar_Precio_PorTyc, PVP1_Articulo, PVP2_Articulo, PVP3_Articulo, PVP4_Articulo, PVP5_Articulo, Dto_Rebajas_1_Articulo, Dto_Rebajas_2_Articulo, Dto_Rebajas_3_Articulo, Precio_Rebajas_1_Articulo, Precio_Rebajas_2_Articulo, Precio_Rebajas_3_Articulo, Precio_Rebajado_1_Articulo, Precio_Rebajado_2_Articulo, Precio_Rebajado_3_Articulo, CadenaEti1, CadenaEti2, CadenaEti3, CadenaEti4, CadenaEti5, CadenaEti6, Codigo_Alternativo_Articulo, PVP1, PVP2, PVP3, PVP4, PVP5, Precio_Rebajas_1, Dto_Rebajas_1, Precio_Rebajas_2, Dto_Rebajas_2, Precio_Rebajas_3, Dto_Rebajas_3, Precio_Rebajado_1, Precio_Rebajado_2, Precio_Rebajado_3, CodigoAlternativoTYC, strCodigoAlternativoBDP, CodigoAlternativoBDP, Modelo, Temporada_Descripcion, Temporada_Codigo, Dto1_Articulo, Dto2_Articulo, Dto3_Articulo, Dto4_Articulo, Dto5_Articulo, PrecioConDto1, PrecioConDto2, PrecioConDto3, PrecioConDto4, PrecioConDto5}
            ' ItemArray assigns by position. A reordering of columns would put values into the
            ' wrong column of the same type, or throw on a type mismatch.
            rowEtiquetasCamposArticulosTYCRow.ItemArray = columnValuesArray
            ' Raises RowChanging and RowChanged with action Add. Inside DsEti, where
            ' EnforceConstraints is True, a constraint violation throws here and the row is not
            ' added.
            Me.Rows.Add(rowEtiquetasCamposArticulosTYCRow)
            ' The returned row is already attached, with RowState Added.
            Return rowEtiquetasCamposArticulosTYCRow
        End Function

        ''' <summary>
        ''' The base Clone builds an empty copy through CreateInstance and copies the columns.
        ''' InitVars then binds this class's column fields to the copy's columns; without it, the
        ''' clone's XColumn properties would return Nothing and its row properties would fail.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EtiquetasCamposArticulosTYCDataTable = CType(MyBase.Clone,EtiquetasCamposArticulosTYCDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes the base Clone and Copy produce this typed class, which the CType in Clone depends
        ''' on.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EtiquetasCamposArticulosTYCDataTable()
        End Function

        ''' <summary>
        ''' Binds each field by column name. Columns(name) returns Nothing for an absent name, so a
        ''' renamed column leaves its field Nothing, and the row property fails only when used. It
        ''' runs from DsEti.InitVars(True) and from Clone.
        ''' </summary>
        Friend Sub InitVars()
            ' The names here must match the column names exactly, or the field stays Nothing.
            Me.columnNumEti = MyBase.Columns("NumEti")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnPosD1 = MyBase.Columns("PosD1")
            Me.columnPosD2 = MyBase.Columns("PosD2")
            Me.columnPosD3 = MyBase.Columns("PosD3")
            Me.columnDescripcionD1 = MyBase.Columns("DescripcionD1")
            Me.columnDescripcionD2 = MyBase.Columns("DescripcionD2")
            Me.columnDescripcionD3 = MyBase.Columns("DescripcionD3")
            Me.columnDescripcion_Articulo = MyBase.Columns("Descripcion_Articulo")
            Me.columnNombre_DefinicionTyC_1 = MyBase.Columns("Nombre_DefinicionTyC_1")
            Me.columnNombre_DefinicionTyC_2 = MyBase.Columns("Nombre_DefinicionTyC_2")
            Me.columnNombre_DefinicionTyC_3 = MyBase.Columns("Nombre_DefinicionTyC_3")
            Me.columnActivar_DefinicionTyC_1 = MyBase.Columns("Activar_DefinicionTyC_1")
            Me.columnActivar_DefinicionTyC_2 = MyBase.Columns("Activar_DefinicionTyC_2")
            Me.columnActivar_DefinicionTyC_3 = MyBase.Columns("Activar_DefinicionTyC_3")
            Me.columnAplicar_Precio_PorTyc = MyBase.Columns("Aplicar_Precio_PorTyc")
            Me.columnPVP1_Articulo = MyBase.Columns("PVP1_Articulo")
            Me.columnPVP2_Articulo = MyBase.Columns("PVP2_Articulo")
            Me.columnPVP3_Articulo = MyBase.Columns("PVP3_Articulo")
            Me.columnPVP4_Articulo = MyBase.Columns("PVP4_Articulo")
            Me.columnPVP5_Articulo = MyBase.Columns("PVP5_Articulo")
            Me.columnDto_Rebajas_1_Articulo = MyBase.Columns("Dto_Rebajas_1_Articulo")
            Me.columnDto_Rebajas_2_Articulo = MyBase.Columns("Dto_Rebajas_2_Articulo")
            Me.columnDto_Rebajas_3_Articulo = MyBase.Columns("Dto_Rebajas_3_Articulo")
            Me.columnPrecio_Rebajas_1_Articulo = MyBase.Columns("Precio_Rebajas_1_Articulo")
            Me.columnPrecio_Rebajas_2_Articulo = MyBase.Columns("Precio_Rebajas_2_Articulo")
            Me.columnPrecio_Rebajas_3_Articulo = MyBase.Columns("Precio_Rebajas_3_Articulo")
            Me.columnPrecio_Rebajado_1_Articulo = MyBase.Columns("Precio_Rebajado_1_Articulo")
            Me.columnPrecio_Rebajado_2_Articulo = MyBase.Columns("Precio_Rebajado_2_Articulo")
            Me.columnPrecio_Rebajado_3_Articulo = MyBase.Columns("Precio_Rebajado_3_Articulo")
            Me.columnCadenaEti1 = MyBase.Columns("CadenaEti1")
            Me.columnCadenaEti2 = MyBase.Columns("CadenaEti2")
            Me.columnCadenaEti3 = MyBase.Columns("CadenaEti3")
            Me.columnCadenaEti4 = MyBase.Columns("CadenaEti4")
            Me.columnCadenaEti5 = MyBase.Columns("CadenaEti5")
            Me.columnCadenaEti6 = MyBase.Columns("CadenaEti6")
            Me.columnCodigo_Alternativo_Articulo = MyBase.Columns("Codigo_Alternativo_Articulo")
            Me.columnPVP1 = MyBase.Columns("PVP1")
            Me.columnPVP2 = MyBase.Columns("PVP2")
            Me.columnPVP3 = MyBase.Columns("PVP3")
            Me.columnPVP4 = MyBase.Columns("PVP4")
            Me.columnPVP5 = MyBase.Columns("PVP5")
            Me.columnPrecio_Rebajas_1 = MyBase.Columns("Precio_Rebajas_1")
            Me.columnDto_Rebajas_1 = MyBase.Columns("Dto_Rebajas_1")
            Me.columnPrecio_Rebajas_2 = MyBase.Columns("Precio_Rebajas_2")
            Me.columnDto_Rebajas_2 = MyBase.Columns("Dto_Rebajas_2")
            Me.columnPrecio_Rebajas_3 = MyBase.Columns("Precio_Rebajas_3")
            Me.columnDto_Rebajas_3 = MyBase.Columns("Dto_Rebajas_3")
            Me.columnPrecio_Rebajado_1 = MyBase.Columns("Precio_Rebajado_1")
            Me.columnPrecio_Rebajado_2 = MyBase.Columns("Precio_Rebajado_2")
            Me.columnPrecio_Rebajado_3 = MyBase.Columns("Precio_Rebajado_3")
            Me.columnCodigoAlternativoTYC = MyBase.Columns("CodigoAlternativoTYC")
            Me.columnstrCodigoAlternativoBDP = MyBase.Columns("strCodigoAlternativoBDP")
            Me.columnCodigoAlternativoBDP = MyBase.Columns("CodigoAlternativoBDP")
            Me.columnModelo = MyBase.Columns("Modelo")
            Me.columnTemporada_Descripcion = MyBase.Columns("Temporada_Descripcion")
            Me.columnTemporada_Codigo = MyBase.Columns("Temporada_Codigo")
            Me.columnDto1_Articulo = MyBase.Columns("Dto1_Articulo")
            Me.columnDto2_Articulo = MyBase.Columns("Dto2_Articulo")
            Me.columnDto3_Articulo = MyBase.Columns("Dto3_Articulo")
            Me.columnDto4_Articulo = MyBase.Columns("Dto4_Articulo")
            Me.columnDto5_Articulo = MyBase.Columns("Dto5_Articulo")
            Me.columnPrecioConDto1 = MyBase.Columns("PrecioConDto1")
            Me.columnPrecioConDto2 = MyBase.Columns("PrecioConDto2")
            Me.columnPrecioConDto3 = MyBase.Columns("PrecioConDto3")
            Me.columnPrecioConDto4 = MyBase.Columns("PrecioConDto4")
            Me.columnPrecioConDto5 = MyBase.Columns("PrecioConDto5")
        End Sub

        ''' <summary>
        ''' Returns a detached typed row filled with column defaults. It is not yet in Rows; pass it
        ''' to AddEtiquetasCamposArticulosTYCRow(row) to attach it.
        ''' </summary>
        Public Function NewEtiquetasCamposArticulosTYCRow() As EtiquetasCamposArticulosTYCRow
            Return CType(Me.NewRow,EtiquetasCamposArticulosTYCRow)
        End Function

        ''' <summary>
        ''' The base NewRow calls this, so every row this table creates is an
        ''' EtiquetasCamposArticulosTYCRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EtiquetasCamposArticulosTYCRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use when it builds typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EtiquetasCamposArticulosTYCRow)
        End Function

        ''' <summary>
        ''' The base runs first, so untyped RowChanged handlers fire before the typed event. The
        ''' cast of e.Row always holds, because NewRowFromBuilder creates only typed rows.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EtiquetasCamposArticulosTYCRowChanged(Me, New EtiquetasCamposArticulosTYCRowChangeEvent(CType(e.Row,EtiquetasCamposArticulosTYCRow), e.Action))
        End Sub

        ''' <summary>
        ''' An exception thrown by a Changing handler propagates out of the call that made the
        ''' change, and the change does not happen.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EtiquetasCamposArticulosTYCRowChanging(Me, New EtiquetasCamposArticulosTYCRowChangeEvent(CType(e.Row,EtiquetasCamposArticulosTYCRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base runs first, then the typed Deleted event fires with action Delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EtiquetasCamposArticulosTYCRowDeleted(Me, New EtiquetasCamposArticulosTYCRowChangeEvent(CType(e.Row,EtiquetasCamposArticulosTYCRow), e.Action))
        End Sub

        ''' <summary>
        ''' The typed Deleting event fires after the base handlers and before the row is marked
        ''' Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EtiquetasCamposArticulosTYCRowDeleting(Me, New EtiquetasCamposArticulosTYCRowChangeEvent(CType(e.Row,EtiquetasCamposArticulosTYCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove detaches the row outright rather than marking it Deleted, so a later update
        ''' through an adapter sees no deletion for it. Use row.Delete() when the deletion must be
        ''' kept pending.
        ''' </summary>
        Public Sub RemoveEtiquetasCamposArticulosTYCRow(ByVal row As EtiquetasCamposArticulosTYCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class EtiquetasCamposArticulosTYCRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The typed table is cached once in the constructor. Every property reaches its column
        ''' through this field.
        ''' </summary>
        Private tableEtiquetasCamposArticulosTYC As EtiquetasCamposArticulosTYCDataTable

        ''' <summary>
        ''' Rows are built only through the table's NewRowFromBuilder, so Me.Table is this typed
        ''' table and the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEtiquetasCamposArticulosTYC = CType(Me.Table,EtiquetasCamposArticulosTYCDataTable)
        End Sub

        ''' <summary>
        ''' Unguarded Decimal. With Option Strict Off, CType converts the stored Object at run time,
        ''' and a DBNull makes it throw InvalidCastException straight to the caller.
        ''' </summary>
        Public Property NumEti() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.NumEtiColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.NumEtiColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Articulo is read without a DBNull guard, so if it can be empty, test
        ''' IsNull(ArticuloColumn) first.
        ''' </summary>
        Public Property Articulo() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Almacen is an unguarded Decimal. Assigning a value raises the table's change events like
        ''' any row edit.
        ''' </summary>
        Public Property Almacen() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.AlmacenColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.AlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' D1 has no guard. Its companion PosD1 below does have one, so the two behave differently
        ''' when empty.
        ''' </summary>
        Public Property D1() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.D1Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.D1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' D2 is unguarded, like D1.
        ''' </summary>
        Public Property D2() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.D2Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.D2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' D3 is unguarded, like D1 and D2.
        ''' </summary>
        Public Property D3() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.D3Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.D3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PosD1 is the first guarded property in this row.
        ''' </summary>
        Public Property PosD1() As Decimal
            Get
                ' The conversion fails only with InvalidCastException, which a DBNull value
                ' produces. The catch rethrows it as StrongTypingException naming the column and
                ' keeps the original as the inner exception.
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.PosD1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PosD1' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.PosD1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PosD2 is guarded like PosD1. Check IsPosD2Null before reading.
        ''' </summary>
        Public Property PosD2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.PosD2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PosD2' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.PosD2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PosD3 is guarded like PosD1. Check IsPosD3Null before reading.
        ''' </summary>
        Public Property PosD3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.PosD3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PosD3' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.PosD3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' DescripcionD1 is a guarded String. CType from DBNull to String throws too, which is why
        ''' the same Try/Catch applies to strings.
        ''' </summary>
        Public Property DescripcionD1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.DescripcionD1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionD1' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.DescripcionD1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' DescripcionD2 is a guarded String. Check IsDescripcionD2Null first.
        ''' </summary>
        Public Property DescripcionD2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.DescripcionD2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionD2' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.DescripcionD2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' DescripcionD3 is a guarded String. Check IsDescripcionD3Null first.
        ''' </summary>
        Public Property DescripcionD3() As String
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.DescripcionD3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionD3' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.DescripcionD3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion_Articulo has no guard, so a DBNull surfaces as a raw InvalidCastException.
        ''' </summary>
        Public Property Descripcion_Articulo() As String
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Descripcion_ArticuloColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Descripcion_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nombre_DefinicionTyC_1 is unguarded. Assigning Nothing to it stores a null reference,
        ''' which the row treats as an empty value.
        ''' </summary>
        Public Property Nombre_DefinicionTyC_1() As String
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Nombre_DefinicionTyC_1Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Nombre_DefinicionTyC_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Nombre_DefinicionTyC_2 is an unguarded String.
        ''' </summary>
        Public Property Nombre_DefinicionTyC_2() As String
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Nombre_DefinicionTyC_2Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Nombre_DefinicionTyC_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Nombre_DefinicionTyC_3 is an unguarded String.
        ''' </summary>
        Public Property Nombre_DefinicionTyC_3() As String
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Nombre_DefinicionTyC_3Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Nombre_DefinicionTyC_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Activar_DefinicionTyC_1 is an unguarded Boolean. An empty column cannot read as False;
        ''' it throws instead.
        ''' </summary>
        Public Property Activar_DefinicionTyC_1() As Boolean
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Activar_DefinicionTyC_1Column),Boolean)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Activar_DefinicionTyC_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Activar_DefinicionTyC_2 is an unguarded Boolean.
        ''' </summary>
        Public Property Activar_DefinicionTyC_2() As Boolean
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Activar_DefinicionTyC_2Column),Boolean)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Activar_DefinicionTyC_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Activar_DefinicionTyC_3 is an unguarded Boolean.
        ''' </summary>
        Public Property Activar_DefinicionTyC_3() As Boolean
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Activar_DefinicionTyC_3Column),Boolean)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Activar_DefinicionTyC_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Aplicar_Precio_PorTyc is an unguarded Boolean flag.
        ''' </summary>
        Public Property Aplicar_Precio_PorTyc() As Boolean
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Aplicar_Precio_PorTycColumn),Boolean)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Aplicar_Precio_PorTycColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP1_Articulo is unguarded and distinct from the guarded PVP1 property further down.
        ''' </summary>
        Public Property PVP1_Articulo() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.PVP1_ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.PVP1_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP2_Articulo is an unguarded Decimal.
        ''' </summary>
        Public Property PVP2_Articulo() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.PVP2_ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.PVP2_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP3_Articulo is an unguarded Decimal.
        ''' </summary>
        Public Property PVP3_Articulo() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.PVP3_ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.PVP3_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP4_Articulo is an unguarded Decimal.
        ''' </summary>
        Public Property PVP4_Articulo() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.PVP4_ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.PVP4_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP5_Articulo is an unguarded Decimal.
        ''' </summary>
        Public Property PVP5_Articulo() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.PVP5_ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.PVP5_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto_Rebajas_1_Articulo is unguarded. The matching Dto_Rebajas_1 property is guarded.
        ''' </summary>
        Public Property Dto_Rebajas_1_Articulo() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Dto_Rebajas_1_ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Dto_Rebajas_1_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto_Rebajas_2_Articulo is unguarded.
        ''' </summary>
        Public Property Dto_Rebajas_2_Articulo() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Dto_Rebajas_2_ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Dto_Rebajas_2_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto_Rebajas_3_Articulo is unguarded.
        ''' </summary>
        Public Property Dto_Rebajas_3_Articulo() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Dto_Rebajas_3_ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Dto_Rebajas_3_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_Rebajas_1_Articulo is unguarded.
        ''' </summary>
        Public Property Precio_Rebajas_1_Articulo() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajas_1_ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajas_1_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_Rebajas_2_Articulo is unguarded.
        ''' </summary>
        Public Property Precio_Rebajas_2_Articulo() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajas_2_ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajas_2_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_Rebajas_3_Articulo is unguarded.
        ''' </summary>
        Public Property Precio_Rebajas_3_Articulo() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajas_3_ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajas_3_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_Rebajado_1_Articulo is guarded, unlike the Precio_Rebajas_n_Articulo properties
        ''' above it.
        ''' </summary>
        Public Property Precio_Rebajado_1_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_1_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajado_1_Articulo' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_1_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_Rebajado_2_Articulo is guarded. Check IsPrecio_Rebajado_2_ArticuloNull first.
        ''' </summary>
        Public Property Precio_Rebajado_2_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_2_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajado_2_Articulo' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_2_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_Rebajado_3_Articulo is guarded. Check IsPrecio_Rebajado_3_ArticuloNull first.
        ''' </summary>
        Public Property Precio_Rebajado_3_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_3_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajado_3_Articulo' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_3_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CadenaEti1 is an unguarded String, the first of six.
        ''' </summary>
        Public Property CadenaEti1() As String
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.CadenaEti1Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.CadenaEti1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' CadenaEti2 is unguarded.
        ''' </summary>
        Public Property CadenaEti2() As String
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.CadenaEti2Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.CadenaEti2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' CadenaEti3 is unguarded.
        ''' </summary>
        Public Property CadenaEti3() As String
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.CadenaEti3Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.CadenaEti3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' CadenaEti4 is unguarded.
        ''' </summary>
        Public Property CadenaEti4() As String
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.CadenaEti4Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.CadenaEti4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' CadenaEti5 is unguarded.
        ''' </summary>
        Public Property CadenaEti5() As String
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.CadenaEti5Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.CadenaEti5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' CadenaEti6 is unguarded.
        ''' </summary>
        Public Property CadenaEti6() As String
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.CadenaEti6Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.CadenaEti6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Codigo_Alternativo_Articulo is a guarded String. Check IsCodigo_Alternativo_ArticuloNull
        ''' first.
        ''' </summary>
        Public Property Codigo_Alternativo_Articulo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Codigo_Alternativo_ArticuloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Alternativo_Articulo' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Codigo_Alternativo_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP1 is guarded, so an empty PVP1 raises StrongTypingException rather than
        ''' InvalidCastException.
        ''' </summary>
        Public Property PVP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.PVP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.PVP1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP2 is guarded.
        ''' </summary>
        Public Property PVP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.PVP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.PVP2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP3 is guarded.
        ''' </summary>
        Public Property PVP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.PVP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.PVP3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP4 is guarded.
        ''' </summary>
        Public Property PVP4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.PVP4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.PVP4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP5 is guarded.
        ''' </summary>
        Public Property PVP5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.PVP5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.PVP5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_Rebajas_1 is guarded.
        ''' </summary>
        Public Property Precio_Rebajas_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajas_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajas_1' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajas_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto_Rebajas_1 is guarded.
        ''' </summary>
        Public Property Dto_Rebajas_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Dto_Rebajas_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Rebajas_1' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Dto_Rebajas_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_Rebajas_2 is guarded.
        ''' </summary>
        Public Property Precio_Rebajas_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajas_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajas_2' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajas_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto_Rebajas_2 is guarded.
        ''' </summary>
        Public Property Dto_Rebajas_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Dto_Rebajas_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Rebajas_2' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Dto_Rebajas_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_Rebajas_3 is guarded.
        ''' </summary>
        Public Property Precio_Rebajas_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajas_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajas_3' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajas_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto_Rebajas_3 is guarded.
        ''' </summary>
        Public Property Dto_Rebajas_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Dto_Rebajas_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Rebajas_3' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Dto_Rebajas_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_Rebajado_1 is guarded.
        ''' </summary>
        Public Property Precio_Rebajado_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajado_1' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_Rebajado_2 is guarded.
        ''' </summary>
        Public Property Precio_Rebajado_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajado_2' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_Rebajado_3 is guarded.
        ''' </summary>
        Public Property Precio_Rebajado_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajado_3' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' CodigoAlternativoTYC is a guarded String.
        ''' </summary>
        Public Property CodigoAlternativoTYC() As String
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.CodigoAlternativoTYCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoAlternativoTYC' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.CodigoAlternativoTYCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' strCodigoAlternativoBDP is a guarded String and is independent of the Integer
        ''' CodigoAlternativoBDP.
        ''' </summary>
        Public Property strCodigoAlternativoBDP() As String
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.strCodigoAlternativoBDPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'strCodigoAlternativoBDP' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.strCodigoAlternativoBDPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The only Integer property in this row. CType converts the stored value to Integer at run
        ''' time, and a DBNull is reported as StrongTypingException.
        ''' </summary>
        Public Property CodigoAlternativoBDP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.CodigoAlternativoBDPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoAlternativoBDP' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.CodigoAlternativoBDPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Modelo is unguarded here.
        ''' </summary>
        Public Property Modelo() As String
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.ModeloColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.ModeloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Temporada_Descripcion is guarded.
        ''' </summary>
        Public Property Temporada_Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Temporada_DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temporada_Descripcion' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Temporada_DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Temporada_Codigo is unguarded, unlike Temporada_Descripcion.
        ''' </summary>
        Public Property Temporada_Codigo() As String
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Temporada_CodigoColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Temporada_CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto1_Articulo is an unguarded Decimal.
        ''' </summary>
        Public Property Dto1_Articulo() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Dto1_ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Dto1_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto2_Articulo is an unguarded Decimal.
        ''' </summary>
        Public Property Dto2_Articulo() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Dto2_ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Dto2_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto3_Articulo is an unguarded Decimal.
        ''' </summary>
        Public Property Dto3_Articulo() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Dto3_ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Dto3_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto4_Articulo is an unguarded Decimal.
        ''' </summary>
        Public Property Dto4_Articulo() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Dto4_ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Dto4_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto5_Articulo is an unguarded Decimal.
        ''' </summary>
        Public Property Dto5_Articulo() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.Dto5_ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.Dto5_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConDto1 is guarded.
        ''' </summary>
        Public Property PrecioConDto1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.PrecioConDto1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConDto1' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.PrecioConDto1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConDto2 is guarded.
        ''' </summary>
        Public Property PrecioConDto2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.PrecioConDto2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConDto2' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.PrecioConDto2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConDto3 is guarded.
        ''' </summary>
        Public Property PrecioConDto3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.PrecioConDto3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConDto3' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.PrecioConDto3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConDto4 is guarded.
        ''' </summary>
        Public Property PrecioConDto4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.PrecioConDto4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConDto4' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.PrecioConDto4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConDto5 is guarded.
        ''' </summary>
        Public Property PrecioConDto5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasCamposArticulosTYC.PrecioConDto5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConDto5' in table 'EtiquetasCamposArticulosTYC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasCamposArticulosTYC.PrecioConDto5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' True when PosD1 holds DBNull. Call this before reading PosD1 to avoid
        ''' StrongTypingException.
        ''' </summary>
        Public Function IsPosD1Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.PosD1Column)
        End Function

        ''' <summary>
        ''' Stores DBNull and raises the usual change events. It throws if the column does not allow
        ''' nulls.
        ''' </summary>
        Public Sub SetPosD1Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.PosD1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PosD2 is DBNull.
        ''' </summary>
        Public Function IsPosD2Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.PosD2Column)
        End Function

        ''' <summary>
        ''' Clears PosD2 to DBNull.
        ''' </summary>
        Public Sub SetPosD2Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.PosD2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PosD3 is DBNull.
        ''' </summary>
        Public Function IsPosD3Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.PosD3Column)
        End Function

        ''' <summary>
        ''' Clears PosD3 to DBNull.
        ''' </summary>
        Public Sub SetPosD3Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.PosD3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when DescripcionD1 is DBNull. An empty string is a value and returns False.
        ''' </summary>
        Public Function IsDescripcionD1Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.DescripcionD1Column)
        End Function

        ''' <summary>
        ''' Clears DescripcionD1 to DBNull.
        ''' </summary>
        Public Sub SetDescripcionD1Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.DescripcionD1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when DescripcionD2 is DBNull.
        ''' </summary>
        Public Function IsDescripcionD2Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.DescripcionD2Column)
        End Function

        ''' <summary>
        ''' Clears DescripcionD2 to DBNull.
        ''' </summary>
        Public Sub SetDescripcionD2Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.DescripcionD2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when DescripcionD3 is DBNull.
        ''' </summary>
        Public Function IsDescripcionD3Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.DescripcionD3Column)
        End Function

        ''' <summary>
        ''' Clears DescripcionD3 to DBNull.
        ''' </summary>
        Public Sub SetDescripcionD3Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.DescripcionD3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Precio_Rebajado_1_Articulo is DBNull.
        ''' </summary>
        Public Function IsPrecio_Rebajado_1_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_1_ArticuloColumn)
        End Function

        ''' <summary>
        ''' Clears Precio_Rebajado_1_Articulo to DBNull.
        ''' </summary>
        Public Sub SetPrecio_Rebajado_1_ArticuloNull()
            Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_1_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Precio_Rebajado_2_Articulo is DBNull.
        ''' </summary>
        Public Function IsPrecio_Rebajado_2_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_2_ArticuloColumn)
        End Function

        ''' <summary>
        ''' Clears Precio_Rebajado_2_Articulo to DBNull.
        ''' </summary>
        Public Sub SetPrecio_Rebajado_2_ArticuloNull()
            Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_2_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Precio_Rebajado_3_Articulo is DBNull.
        ''' </summary>
        Public Function IsPrecio_Rebajado_3_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_3_ArticuloColumn)
        End Function

        ''' <summary>
        ''' Clears Precio_Rebajado_3_Articulo to DBNull.
        ''' </summary>
        Public Sub SetPrecio_Rebajado_3_ArticuloNull()
            Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_3_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Codigo_Alternativo_Articulo is DBNull.
        ''' </summary>
        Public Function IsCodigo_Alternativo_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.Codigo_Alternativo_ArticuloColumn)
        End Function

        ''' <summary>
        ''' Clears Codigo_Alternativo_Articulo to DBNull.
        ''' </summary>
        Public Sub SetCodigo_Alternativo_ArticuloNull()
            Me(Me.tableEtiquetasCamposArticulosTYC.Codigo_Alternativo_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PVP1 is DBNull. PVP1_Articulo has no helper of this kind here.
        ''' </summary>
        Public Function IsPVP1Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.PVP1Column)
        End Function

        ''' <summary>
        ''' Clears PVP1 to DBNull.
        ''' </summary>
        Public Sub SetPVP1Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.PVP1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PVP2 is DBNull.
        ''' </summary>
        Public Function IsPVP2Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.PVP2Column)
        End Function

        ''' <summary>
        ''' Clears PVP2.
        ''' </summary>
        Public Sub SetPVP2Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.PVP2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PVP3 is DBNull.
        ''' </summary>
        Public Function IsPVP3Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.PVP3Column)
        End Function

        ''' <summary>
        ''' Clears PVP3.
        ''' </summary>
        Public Sub SetPVP3Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.PVP3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PVP4 is DBNull.
        ''' </summary>
        Public Function IsPVP4Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.PVP4Column)
        End Function

        ''' <summary>
        ''' Clears PVP4.
        ''' </summary>
        Public Sub SetPVP4Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.PVP4Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PVP5 is DBNull.
        ''' </summary>
        Public Function IsPVP5Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.PVP5Column)
        End Function

        ''' <summary>
        ''' Clears PVP5.
        ''' </summary>
        Public Sub SetPVP5Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.PVP5Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Precio_Rebajas_1 is DBNull.
        ''' </summary>
        Public Function IsPrecio_Rebajas_1Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajas_1Column)
        End Function

        ''' <summary>
        ''' Clears Precio_Rebajas_1.
        ''' </summary>
        Public Sub SetPrecio_Rebajas_1Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajas_1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Dto_Rebajas_1 is DBNull.
        ''' </summary>
        Public Function IsDto_Rebajas_1Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.Dto_Rebajas_1Column)
        End Function

        ''' <summary>
        ''' Clears Dto_Rebajas_1.
        ''' </summary>
        Public Sub SetDto_Rebajas_1Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.Dto_Rebajas_1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Precio_Rebajas_2 is DBNull.
        ''' </summary>
        Public Function IsPrecio_Rebajas_2Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajas_2Column)
        End Function

        ''' <summary>
        ''' Clears Precio_Rebajas_2.
        ''' </summary>
        Public Sub SetPrecio_Rebajas_2Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajas_2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Dto_Rebajas_2 is DBNull.
        ''' </summary>
        Public Function IsDto_Rebajas_2Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.Dto_Rebajas_2Column)
        End Function

        ''' <summary>
        ''' Clears Dto_Rebajas_2.
        ''' </summary>
        Public Sub SetDto_Rebajas_2Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.Dto_Rebajas_2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Precio_Rebajas_3 is DBNull.
        ''' </summary>
        Public Function IsPrecio_Rebajas_3Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajas_3Column)
        End Function

        ''' <summary>
        ''' Clears Precio_Rebajas_3.
        ''' </summary>
        Public Sub SetPrecio_Rebajas_3Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajas_3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Dto_Rebajas_3 is DBNull.
        ''' </summary>
        Public Function IsDto_Rebajas_3Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.Dto_Rebajas_3Column)
        End Function

        ''' <summary>
        ''' Clears Dto_Rebajas_3.
        ''' </summary>
        Public Sub SetDto_Rebajas_3Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.Dto_Rebajas_3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Precio_Rebajado_1 is DBNull.
        ''' </summary>
        Public Function IsPrecio_Rebajado_1Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_1Column)
        End Function

        ''' <summary>
        ''' Clears Precio_Rebajado_1.
        ''' </summary>
        Public Sub SetPrecio_Rebajado_1Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Precio_Rebajado_2 is DBNull.
        ''' </summary>
        Public Function IsPrecio_Rebajado_2Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_2Column)
        End Function

        ''' <summary>
        ''' Clears Precio_Rebajado_2.
        ''' </summary>
        Public Sub SetPrecio_Rebajado_2Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Precio_Rebajado_3 is DBNull.
        ''' </summary>
        Public Function IsPrecio_Rebajado_3Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_3Column)
        End Function

        ''' <summary>
        ''' Clears Precio_Rebajado_3.
        ''' </summary>
        Public Sub SetPrecio_Rebajado_3Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.Precio_Rebajado_3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when CodigoAlternativoTYC is DBNull.
        ''' </summary>
        Public Function IsCodigoAlternativoTYCNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.CodigoAlternativoTYCColumn)
        End Function

        ''' <summary>
        ''' Clears CodigoAlternativoTYC.
        ''' </summary>
        Public Sub SetCodigoAlternativoTYCNull()
            Me(Me.tableEtiquetasCamposArticulosTYC.CodigoAlternativoTYCColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when strCodigoAlternativoBDP is DBNull.
        ''' </summary>
        Public Function IsstrCodigoAlternativoBDPNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.strCodigoAlternativoBDPColumn)
        End Function

        ''' <summary>
        ''' Clears strCodigoAlternativoBDP.
        ''' </summary>
        Public Sub SetstrCodigoAlternativoBDPNull()
            Me(Me.tableEtiquetasCamposArticulosTYC.strCodigoAlternativoBDPColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the Integer CodigoAlternativoBDP is DBNull. Zero is a value and returns False.
        ''' </summary>
        Public Function IsCodigoAlternativoBDPNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.CodigoAlternativoBDPColumn)
        End Function

        ''' <summary>
        ''' Clears CodigoAlternativoBDP.
        ''' </summary>
        Public Sub SetCodigoAlternativoBDPNull()
            Me(Me.tableEtiquetasCamposArticulosTYC.CodigoAlternativoBDPColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Temporada_Descripcion is DBNull.
        ''' </summary>
        Public Function IsTemporada_DescripcionNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.Temporada_DescripcionColumn)
        End Function

        ''' <summary>
        ''' Clears Temporada_Descripcion.
        ''' </summary>
        Public Sub SetTemporada_DescripcionNull()
            Me(Me.tableEtiquetasCamposArticulosTYC.Temporada_DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PrecioConDto1 is DBNull.
        ''' </summary>
        Public Function IsPrecioConDto1Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.PrecioConDto1Column)
        End Function

        ''' <summary>
        ''' Clears PrecioConDto1.
        ''' </summary>
        Public Sub SetPrecioConDto1Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.PrecioConDto1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PrecioConDto2 is DBNull.
        ''' </summary>
        Public Function IsPrecioConDto2Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.PrecioConDto2Column)
        End Function

        ''' <summary>
        ''' Clears PrecioConDto2.
        ''' </summary>
        Public Sub SetPrecioConDto2Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.PrecioConDto2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PrecioConDto3 is DBNull.
        ''' </summary>
        Public Function IsPrecioConDto3Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.PrecioConDto3Column)
        End Function

        ''' <summary>
        ''' Clears PrecioConDto3.
        ''' </summary>
        Public Sub SetPrecioConDto3Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.PrecioConDto3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PrecioConDto4 is DBNull.
        ''' </summary>
        Public Function IsPrecioConDto4Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.PrecioConDto4Column)
        End Function

        ''' <summary>
        ''' Clears PrecioConDto4.
        ''' </summary>
        Public Sub SetPrecioConDto4Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.PrecioConDto4Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PrecioConDto5 is DBNull.
        ''' </summary>
        Public Function IsPrecioConDto5Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasCamposArticulosTYC.PrecioConDto5Column)
        End Function

        ''' <summary>
        ''' Clears PrecioConDto5.
        ''' </summary>
        Public Sub SetPrecioConDto5Null()
            Me(Me.tableEtiquetasCamposArticulosTYC.PrecioConDto5Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the typed row events. The table's On… overrides build a new instance for each
    ''' event from the base event's row and action.
    ''' </summary>
    Public Class EtiquetasCamposArticulosTYCRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set once by the constructor, with no setter afterwards, so a handler always sees the row
        ''' the event was raised for.
        ''' </summary>
        Private eventRow As EtiquetasCamposArticulosTYCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action as given. Nothing is checked, so a Nothing row is accepted.
        ''' </summary>
        Public Sub New(ByVal row As EtiquetasCamposArticulosTYCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As EtiquetasCamposArticulosTYCRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction from the base event, for example Add on a new row or Change on an
        ''' edit.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class EtiquetasTrazabilidadArticulosDataTable
        Inherits Global.System.Data.TypedTableBase(Of EtiquetasTrazabilidadArticulosRow)
        ''' <summary>
        ''' Column fields for the EtiquetasTrazabilidadArticulos table, bound by name in InitVars.
        ''' Only the NumEti, Codigo_Alternativo and PrecioConDto1 to PrecioConDto5 row getters guard
        ''' DBNull.
        ''' </summary>
        Private columnCodPLU As Global.System.Data.DataColumn
        Private columnNumEti As Global.System.Data.DataColumn
        Private columnLote As Global.System.Data.DataColumn
        ''' <summary>
        ''' Fecha_Caducidad, Fecha_Consumo_Pref, Fecha_Envasado and Fecha_Produccion back Date
        ''' properties with no DBNull guard. Caducidad and Consumo_Pref are separate String columns.
        ''' </summary>
        Private columnFecha_Caducidad As Global.System.Data.DataColumn
        Private columnCaducidad As Global.System.Data.DataColumn
        Private columnFecha_Consumo_Pref As Global.System.Data.DataColumn
        Private columnConsumo_Pref As Global.System.Data.DataColumn
        Private columnFecha_Envasado As Global.System.Data.DataColumn
        Private columnFecha_Produccion As Global.System.Data.DataColumn
        Private columnLugar_despiece As Global.System.Data.DataColumn
        ''' <summary>
        ''' Respuesta1 to Respuesta10 and Respuesta_Extensa are followed by eleven
        ''' Descripcion_Pregunta columns in the same order, at value positions 10 to 20 and 21 to
        ''' 31.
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
        Private columnDescripcion_Pregunta1 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta2 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta3 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta4 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta5 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta6 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta7 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta8 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta9 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta10 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta_Extensa As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        ''' <summary>
        ''' This table's first label string is CadenaEti with no number, followed by CadenaEti2 to
        ''' CadenaEti6. The TYC table instead uses CadenaEti1 to CadenaEti6.
        ''' </summary>
        Private columnCadenaEti As Global.System.Data.DataColumn
        Private columnCadenaEti2 As Global.System.Data.DataColumn
        Private columnCadenaEti3 As Global.System.Data.DataColumn
        Private columnCadenaEti4 As Global.System.Data.DataColumn
        Private columnCadenaEti5 As Global.System.Data.DataColumn
        Private columnCadenaEti6 As Global.System.Data.DataColumn
        Private columnPrecio1 As Global.System.Data.DataColumn
        Private columnPrecio2 As Global.System.Data.DataColumn
        Private columnPrecio3 As Global.System.Data.DataColumn
        Private columnPrecio4 As Global.System.Data.DataColumn
        Private columnPrecio5 As Global.System.Data.DataColumn
        Private columnTipoEnvase As Global.System.Data.DataColumn
        Private columnPropUdSup As Global.System.Data.DataColumn
        Private columnPrecioUdSup As Global.System.Data.DataColumn
        Private columnCodigo_Alternativo As Global.System.Data.DataColumn
        Private columnDto1 As Global.System.Data.DataColumn
        Private columnDto2 As Global.System.Data.DataColumn
        Private columnDto3 As Global.System.Data.DataColumn
        Private columnDto4 As Global.System.Data.DataColumn
        Private columnDto5 As Global.System.Data.DataColumn
        Private columnDescAmpliada_Etiquetas As Global.System.Data.DataColumn
        Private columnPrecioConDto1 As Global.System.Data.DataColumn
        Private columnPrecioConDto2 As Global.System.Data.DataColumn
        Private columnPrecioConDto3 As Global.System.Data.DataColumn
        Private columnPrecioConDto4 As Global.System.Data.DataColumn
        Private columnPrecioConDto5 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table before BeginInit, so its InitClass runs on a table DsEti.InitVars can
        ''' find by name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "EtiquetasTrazabilidadArticulos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings only, with no columns, so the new table is empty until columns are
        ''' added. table.DataSet must not be Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity is copied only when it differs from the source table's DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture-name string.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is copied only when the source table overrides its DataSet's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' CodPLU is position 0 in the value array. Its getter is unguarded.
        ''' </summary>
        Public ReadOnly Property CodPLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPLU
            End Get
        End Property

        ''' <summary>
        ''' NumEti is position 1 here, and guarded. In the TYC table NumEti is position 0 and
        ''' unguarded.
        ''' </summary>
        Public ReadOnly Property NumEtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumEti
            End Get
        End Property

        ''' <summary>
        ''' Lote is position 2, an unguarded String.
        ''' </summary>
        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
            End Get
        End Property

        ''' <summary>
        ''' Fecha_Caducidad is position 3. Its getter returns Date with no guard, so DBNull throws
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Fecha_CaducidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Caducidad
            End Get
        End Property

        ''' <summary>
        ''' Caducidad is position 4, a String column alongside the Date one.
        ''' </summary>
        Public ReadOnly Property CaducidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaducidad
            End Get
        End Property

        ''' <summary>
        ''' Fecha_Consumo_Pref is position 5, an unguarded Date.
        ''' </summary>
        Public ReadOnly Property Fecha_Consumo_PrefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Consumo_Pref
            End Get
        End Property

        ''' <summary>
        ''' Consumo_Pref is position 6, a String.
        ''' </summary>
        Public ReadOnly Property Consumo_PrefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsumo_Pref
            End Get
        End Property

        ''' <summary>
        ''' Fecha_Envasado is position 7, an unguarded Date.
        ''' </summary>
        Public ReadOnly Property Fecha_EnvasadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Envasado
            End Get
        End Property

        ''' <summary>
        ''' Fecha_Produccion is position 8, an unguarded Date.
        ''' </summary>
        Public ReadOnly Property Fecha_ProduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Produccion
            End Get
        End Property

        ''' <summary>
        ''' Lugar_despiece is position 9, an unguarded String.
        ''' </summary>
        Public ReadOnly Property Lugar_despieceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLugar_despiece
            End Get
        End Property

        ''' <summary>
        ''' Respuesta1 is position 10.
        ''' </summary>
        Public ReadOnly Property Respuesta1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta1
            End Get
        End Property

        ''' <summary>
        ''' Respuesta2 is position 11.
        ''' </summary>
        Public ReadOnly Property Respuesta2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta2
            End Get
        End Property

        ''' <summary>
        ''' Respuesta3 is position 12.
        ''' </summary>
        Public ReadOnly Property Respuesta3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta3
            End Get
        End Property

        ''' <summary>
        ''' Respuesta4 is position 13.
        ''' </summary>
        Public ReadOnly Property Respuesta4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta4
            End Get
        End Property

        ''' <summary>
        ''' Respuesta5 is position 14.
        ''' </summary>
        Public ReadOnly Property Respuesta5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta5
            End Get
        End Property

        ''' <summary>
        ''' Respuesta6 is position 15.
        ''' </summary>
        Public ReadOnly Property Respuesta6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta6
            End Get
        End Property

        ''' <summary>
        ''' Respuesta7 is position 16.
        ''' </summary>
        Public ReadOnly Property Respuesta7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta7
            End Get
        End Property

        ''' <summary>
        ''' Respuesta8 is position 17.
        ''' </summary>
        Public ReadOnly Property Respuesta8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta8
            End Get
        End Property

        ''' <summary>
        ''' Respuesta9 is position 18.
        ''' </summary>
        Public ReadOnly Property Respuesta9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta9
            End Get
        End Property

        ''' <summary>
        ''' Respuesta10 is position 19.
        ''' </summary>
        Public ReadOnly Property Respuesta10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta10
            End Get
        End Property

        ''' <summary>
        ''' Respuesta_Extensa is position 20, after the ten numbered answers.
        ''' </summary>
        Public ReadOnly Property Respuesta_ExtensaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta_Extensa
            End Get
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta1 is position 21, matching Respuesta1 at 10.
        ''' </summary>
        Public ReadOnly Property Descripcion_Pregunta1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta1
            End Get
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta2 is position 22.
        ''' </summary>
        Public ReadOnly Property Descripcion_Pregunta2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta2
            End Get
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta3 is position 23.
        ''' </summary>
        Public ReadOnly Property Descripcion_Pregunta3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta3
            End Get
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta4 is position 24.
        ''' </summary>
        Public ReadOnly Property Descripcion_Pregunta4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta4
            End Get
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta5 is position 25.
        ''' </summary>
        Public ReadOnly Property Descripcion_Pregunta5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta5
            End Get
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta6 is position 26.
        ''' </summary>
        Public ReadOnly Property Descripcion_Pregunta6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta6
            End Get
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta7 is position 27.
        ''' </summary>
        Public ReadOnly Property Descripcion_Pregunta7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta7
            End Get
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta8 is position 28.
        ''' </summary>
        Public ReadOnly Property Descripcion_Pregunta8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta8
            End Get
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta9 is position 29.
        ''' </summary>
        Public ReadOnly Property Descripcion_Pregunta9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta9
            End Get
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta10 is position 30.
        ''' </summary>
        Public ReadOnly Property Descripcion_Pregunta10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta10
            End Get
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta_Extensa is position 31, matching Respuesta_Extensa.
        ''' </summary>
        Public ReadOnly Property Descripcion_Pregunta_ExtensaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta_Extensa
            End Get
        End Property

        ''' <summary>
        ''' Descripcion is position 32 here. In DTManual it is position 1.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' CadenaEti is position 33.
        ''' </summary>
        Public ReadOnly Property CadenaEtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti
            End Get
        End Property

        ''' <summary>
        ''' CadenaEti2 is position 34.
        ''' </summary>
        Public ReadOnly Property CadenaEti2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti2
            End Get
        End Property

        ''' <summary>
        ''' CadenaEti3 is position 35.
        ''' </summary>
        Public ReadOnly Property CadenaEti3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti3
            End Get
        End Property

        ''' <summary>
        ''' CadenaEti4 is position 36.
        ''' </summary>
        Public ReadOnly Property CadenaEti4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti4
            End Get
        End Property

        ''' <summary>
        ''' CadenaEti5 is position 37.
        ''' </summary>
        Public ReadOnly Property CadenaEti5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti5
            End Get
        End Property

        ''' <summary>
        ''' CadenaEti6 is position 38.
        ''' </summary>
        Public ReadOnly Property CadenaEti6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti6
            End Get
        End Property

        ''' <summary>
        ''' Precio1 is position 39, an unguarded Decimal. In DTManual, Precio1 is guarded.
        ''' </summary>
        Public ReadOnly Property Precio1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio1
            End Get
        End Property

        ''' <summary>
        ''' Precio2 is position 40.
        ''' </summary>
        Public ReadOnly Property Precio2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio2
            End Get
        End Property

        ''' <summary>
        ''' Precio3 is position 41.
        ''' </summary>
        Public ReadOnly Property Precio3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio3
            End Get
        End Property

        ''' <summary>
        ''' Precio4 is position 42.
        ''' </summary>
        Public ReadOnly Property Precio4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio4
            End Get
        End Property

        ''' <summary>
        ''' Precio5 is position 43.
        ''' </summary>
        Public ReadOnly Property Precio5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio5
            End Get
        End Property

        ''' <summary>
        ''' TipoEnvase is position 44.
        ''' </summary>
        Public ReadOnly Property TipoEnvaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoEnvase
            End Get
        End Property

        ''' <summary>
        ''' PropUdSup is position 45, an unguarded Decimal.
        ''' </summary>
        Public ReadOnly Property PropUdSupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropUdSup
            End Get
        End Property

        ''' <summary>
        ''' PrecioUdSup is position 46, an unguarded Decimal.
        ''' </summary>
        Public ReadOnly Property PrecioUdSupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioUdSup
            End Get
        End Property

        ''' <summary>
        ''' Codigo_Alternativo is position 47, one of the few guarded columns here.
        ''' </summary>
        Public ReadOnly Property Codigo_AlternativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Alternativo
            End Get
        End Property

        ''' <summary>
        ''' Dto1 is position 48, unguarded.
        ''' </summary>
        Public ReadOnly Property Dto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1
            End Get
        End Property

        ''' <summary>
        ''' Dto2 is position 49.
        ''' </summary>
        Public ReadOnly Property Dto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto2
            End Get
        End Property

        ''' <summary>
        ''' Dto3 is position 50.
        ''' </summary>
        Public ReadOnly Property Dto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto3
            End Get
        End Property

        ''' <summary>
        ''' Dto4 is position 51.
        ''' </summary>
        Public ReadOnly Property Dto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto4
            End Get
        End Property

        ''' <summary>
        ''' Dto5 is position 52.
        ''' </summary>
        Public ReadOnly Property Dto5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto5
            End Get
        End Property

        ''' <summary>
        ''' DescAmpliada_Etiquetas is position 53, an unguarded String.
        ''' </summary>
        Public ReadOnly Property DescAmpliada_EtiquetasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescAmpliada_Etiquetas
            End Get
        End Property

        ''' <summary>
        ''' PrecioConDto1 is position 54 and guarded.
        ''' </summary>
        Public ReadOnly Property PrecioConDto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConDto1
            End Get
        End Property

        ''' <summary>
        ''' PrecioConDto2 is position 55.
        ''' </summary>
        Public ReadOnly Property PrecioConDto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConDto2
            End Get
        End Property

        ''' <summary>
        ''' PrecioConDto3 is position 56.
        ''' </summary>
        Public ReadOnly Property PrecioConDto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConDto3
            End Get
        End Property

        ''' <summary>
        ''' PrecioConDto4 is position 57.
        ''' </summary>
        Public ReadOnly Property PrecioConDto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConDto4
            End Get
        End Property

        ''' <summary>
        ''' PrecioConDto5 is position 58, the last of 59 values.
        ''' </summary>
        Public ReadOnly Property PrecioConDto5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConDto5
            End Get
        End Property

        ''' <summary>
        ''' Includes rows marked Deleted that have not been accepted yet.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based. Out-of-range indexes throw from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As EtiquetasTrazabilidadArticulosRow
            Get
                Return CType(Me.Rows(index),EtiquetasTrazabilidadArticulosRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed Changing event, raised after the base handlers and before the change is committed.
        ''' </summary>
        Public Event EtiquetasTrazabilidadArticulosRowChanging As EtiquetasTrazabilidadArticulosRowChangeEventHandler

        ''' <summary>
        ''' Typed Changed event, raised after the change.
        ''' </summary>
        Public Event EtiquetasTrazabilidadArticulosRowChanged As EtiquetasTrazabilidadArticulosRowChangeEventHandler

        ''' <summary>
        ''' Typed Deleting event, raised before the row is marked Deleted.
        ''' </summary>
        Public Event EtiquetasTrazabilidadArticulosRowDeleting As EtiquetasTrazabilidadArticulosRowChangeEventHandler

        ''' <summary>
        ''' Typed Deleted event, raised after the row is marked Deleted.
        ''' </summary>
        Public Event EtiquetasTrazabilidadArticulosRowDeleted As EtiquetasTrazabilidadArticulosRowChangeEventHandler

        ''' <summary>
        ''' The row must come from this table's NewRow and not already be attached.
        ''' </summary>
        Public Overloads Sub AddEtiquetasTrazabilidadArticulosRow(ByVal row As EtiquetasTrazabilidadArticulosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Takes 59 values by position. Dates, Decimals and the other value types cannot carry
        ''' DBNull, so leaving a value empty needs NewEtiquetasTrazabilidadArticulosRow with the
        ''' SetXNull helpers.
        ''' </summary>
        Public Overloads Function AddEtiquetasTrazabilidadArticulosRow( _
                    ByVal CodPLU As Decimal,  _
                    ByVal NumEti As Decimal,  _
                    ByVal Lote As String,  _
                    ByVal Fecha_Caducidad As Date,  _
                    ByVal Caducidad As String,  _
                    ByVal Fecha_Consumo_Pref As Date,  _
                    ByVal Consumo_Pref As String,  _
                    ByVal Fecha_Envasado As Date,  _
                    ByVal Fecha_Produccion As Date,  _
                    ByVal Lugar_despiece As String,  _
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
                    ByVal Descripcion_Pregunta1 As String,  _
                    ByVal Descripcion_Pregunta2 As String,  _
                    ByVal Descripcion_Pregunta3 As String,  _
                    ByVal Descripcion_Pregunta4 As String,  _
                    ByVal Descripcion_Pregunta5 As String,  _
                    ByVal Descripcion_Pregunta6 As String,  _
                    ByVal Descripcion_Pregunta7 As String,  _
                    ByVal Descripcion_Pregunta8 As String,  _
                    ByVal Descripcion_Pregunta9 As String,  _
                    ByVal Descripcion_Pregunta10 As String,  _
                    ByVal Descripcion_Pregunta_Extensa As String,  _
                    ByVal Descripcion As String,  _
                    ByVal CadenaEti As String,  _
                    ByVal CadenaEti2 As String,  _
                    ByVal CadenaEti3 As String,  _
                    ByVal CadenaEti4 As String,  _
                    ByVal CadenaEti5 As String,  _
                    ByVal CadenaEti6 As String,  _
                    ByVal Precio1 As Decimal,  _
                    ByVal Precio2 As Decimal,  _
                    ByVal Precio3 As Decimal,  _
                    ByVal Precio4 As Decimal,  _
                    ByVal Precio5 As Decimal,  _
                    ByVal TipoEnvase As String,  _
                    ByVal PropUdSup As Decimal,  _
                    ByVal PrecioUdSup As Decimal,  _
                    ByVal Codigo_Alternativo As String,  _
                    ByVal Dto1 As Decimal,  _
                    ByVal Dto2 As Decimal,  _
                    ByVal Dto3 As Decimal,  _
                    ByVal Dto4 As Decimal,  _
                    ByVal Dto5 As Decimal,  _
                    ByVal DescAmpliada_Etiquetas As String,  _
                    ByVal PrecioConDto1 As Decimal,  _
                    ByVal PrecioConDto2 As Decimal,  _
                    ByVal PrecioConDto3 As Decimal,  _
                    ByVal PrecioConDto4 As Decimal,  _
                    ByVal PrecioConDto5 As Decimal) As EtiquetasTrazabilidadArticulosRow
            ' The typed cast holds because NewRowFromBuilder creates this row class.
            Dim rowEtiquetasTrazabilidadArticulosRow As EtiquetasTrazabilidadArticulosRow = CType(Me.NewRow,EtiquetasTrazabilidadArticulosRow)
            ' Position examples: CodPLU at 0, Fecha_Caducidad at 3, Precio1 at 39,
            ' Codigo_Alternativo at 47 and PrecioConDto5 at 58.
            Dim columnValuesArray() As Object = New Object() {CodPLU, NumEti, Lote, Fecha_Caducidad, Caducidad, Fecha_Consumo_Pref, Consumo_Pref, Fecha_Envasado, Fecha_Produccion, Lugar_despiece, Respuesta1, Respuesta2, Respuesta3, Respuesta4, Respuesta5, Respuesta6, Respuesta7, Respuesta8, Respuesta9, Respuesta10, Respuesta_Extensa, Descripcion_Pregunta1, Descripcion_Pregunta2, Descripcion_Pregunta3, Descripcion_Pregunta4, Descripcion_Pregunta5, Descripcion_Pregunta6, Descripcion_Pregunta7, Descripcion_Pregunta8, Descripcion_Pregunta9, Descripcion_Pregunta10, Descripcion_Pregunta_Extensa, Descripcion, CadenaEti, CadenaEti2, CadenaEti3, CadenaEti4, CadenaEti5, CadenaEti6, Precio1, Precio2, Precio3, Precio4, Precio5, TipoEnvase, PropUdSup, PrecioUdSup, Codigo_Alternativo, Dto1, Dto2, Dto3, Dto4, Dto5, DescAmpliada_Etiquetas, PrecioConDto1, PrecioConDto2, PrecioConDto3, PrecioConDto4, PrecioConDto5}
            ' Values are assigned by position, so this array must follow the column order exactly.
            rowEtiquetasTrazabilidadArticulosRow.ItemArray = columnValuesArray
            ' Raises the Add events and, inside DsEti, checks constraints, throwing if one is
            ' broken.
            Me.Rows.Add(rowEtiquetasTrazabilidadArticulosRow)
            Return rowEtiquetasTrazabilidadArticulosRow
        End Function

        ''' <summary>
        ''' InitVars rebinds the 59 fields to the clone's copied columns. Without it, the clone's
        ''' row properties would fail.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EtiquetasTrazabilidadArticulosDataTable = CType(MyBase.Clone,EtiquetasTrazabilidadArticulosDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone and Copy build this typed table class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EtiquetasTrazabilidadArticulosDataTable()
        End Function

        ''' <summary>
        ''' Binds each field by exact column name. An absent name leaves the field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            ' Runs from DsEti.InitVars(True) and from Clone.
            Me.columnCodPLU = MyBase.Columns("CodPLU")
            Me.columnNumEti = MyBase.Columns("NumEti")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnFecha_Caducidad = MyBase.Columns("Fecha_Caducidad")
            Me.columnCaducidad = MyBase.Columns("Caducidad")
            Me.columnFecha_Consumo_Pref = MyBase.Columns("Fecha_Consumo_Pref")
            Me.columnConsumo_Pref = MyBase.Columns("Consumo_Pref")
            Me.columnFecha_Envasado = MyBase.Columns("Fecha_Envasado")
            Me.columnFecha_Produccion = MyBase.Columns("Fecha_Produccion")
            Me.columnLugar_despiece = MyBase.Columns("Lugar_despiece")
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
            Me.columnDescripcion_Pregunta1 = MyBase.Columns("Descripcion_Pregunta1")
            Me.columnDescripcion_Pregunta2 = MyBase.Columns("Descripcion_Pregunta2")
            Me.columnDescripcion_Pregunta3 = MyBase.Columns("Descripcion_Pregunta3")
            Me.columnDescripcion_Pregunta4 = MyBase.Columns("Descripcion_Pregunta4")
            Me.columnDescripcion_Pregunta5 = MyBase.Columns("Descripcion_Pregunta5")
            Me.columnDescripcion_Pregunta6 = MyBase.Columns("Descripcion_Pregunta6")
            Me.columnDescripcion_Pregunta7 = MyBase.Columns("Descripcion_Pregunta7")
            Me.columnDescripcion_Pregunta8 = MyBase.Columns("Descripcion_Pregunta8")
            Me.columnDescripcion_Pregunta9 = MyBase.Columns("Descripcion_Pregunta9")
            Me.columnDescripcion_Pregunta10 = MyBase.Columns("Descripcion_Pregunta10")
            Me.columnDescripcion_Pregunta_Extensa = MyBase.Columns("Descripcion_Pregunta_Extensa")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCadenaEti = MyBase.Columns("CadenaEti")
            Me.columnCadenaEti2 = MyBase.Columns("CadenaEti2")
            Me.columnCadenaEti3 = MyBase.Columns("CadenaEti3")
            Me.columnCadenaEti4 = MyBase.Columns("CadenaEti4")
            Me.columnCadenaEti5 = MyBase.Columns("CadenaEti5")
            Me.columnCadenaEti6 = MyBase.Columns("CadenaEti6")
            Me.columnPrecio1 = MyBase.Columns("Precio1")
            Me.columnPrecio2 = MyBase.Columns("Precio2")
            Me.columnPrecio3 = MyBase.Columns("Precio3")
            Me.columnPrecio4 = MyBase.Columns("Precio4")
            Me.columnPrecio5 = MyBase.Columns("Precio5")
            Me.columnTipoEnvase = MyBase.Columns("TipoEnvase")
            Me.columnPropUdSup = MyBase.Columns("PropUdSup")
            Me.columnPrecioUdSup = MyBase.Columns("PrecioUdSup")
            Me.columnCodigo_Alternativo = MyBase.Columns("Codigo_Alternativo")
            Me.columnDto1 = MyBase.Columns("Dto1")
            Me.columnDto2 = MyBase.Columns("Dto2")
            Me.columnDto3 = MyBase.Columns("Dto3")
            Me.columnDto4 = MyBase.Columns("Dto4")
            Me.columnDto5 = MyBase.Columns("Dto5")
            Me.columnDescAmpliada_Etiquetas = MyBase.Columns("DescAmpliada_Etiquetas")
            Me.columnPrecioConDto1 = MyBase.Columns("PrecioConDto1")
            Me.columnPrecioConDto2 = MyBase.Columns("PrecioConDto2")
            Me.columnPrecioConDto3 = MyBase.Columns("PrecioConDto3")
            Me.columnPrecioConDto4 = MyBase.Columns("PrecioConDto4")
            Me.columnPrecioConDto5 = MyBase.Columns("PrecioConDto5")
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with column defaults. Attach it with
        ''' AddEtiquetasTrazabilidadArticulosRow(row).
        ''' </summary>
        Public Function NewEtiquetasTrazabilidadArticulosRow() As EtiquetasTrazabilidadArticulosRow
            Return CType(Me.NewRow,EtiquetasTrazabilidadArticulosRow)
        End Function

        ''' <summary>
        ''' Makes the base NewRow produce typed rows, so every row here is an
        ''' EtiquetasTrazabilidadArticulosRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EtiquetasTrazabilidadArticulosRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use for typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EtiquetasTrazabilidadArticulosRow)
        End Function

        ''' <summary>
        ''' Base handlers run first, then the typed Changed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EtiquetasTrazabilidadArticulosRowChanged(Me, New EtiquetasTrazabilidadArticulosRowChangeEvent(CType(e.Row,EtiquetasTrazabilidadArticulosRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler exception propagates out of the change call and stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EtiquetasTrazabilidadArticulosRowChanging(Me, New EtiquetasTrazabilidadArticulosRowChangeEvent(CType(e.Row,EtiquetasTrazabilidadArticulosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base first, then the typed Deleted event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EtiquetasTrazabilidadArticulosRowDeleted(Me, New EtiquetasTrazabilidadArticulosRowChangeEvent(CType(e.Row,EtiquetasTrazabilidadArticulosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base first, then the typed Deleting event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EtiquetasTrazabilidadArticulosRowDeleting(Me, New EtiquetasTrazabilidadArticulosRowChangeEvent(CType(e.Row,EtiquetasTrazabilidadArticulosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the row at once instead of marking it Deleted, so no pending deletion is left
        ''' for an adapter.
        ''' </summary>
        Public Sub RemoveEtiquetasTrazabilidadArticulosRow(ByVal row As EtiquetasTrazabilidadArticulosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class EtiquetasTrazabilidadArticulosRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The typed table is cached once, when the row is constructed.
        ''' </summary>
        Private tableEtiquetasTrazabilidadArticulos As EtiquetasTrazabilidadArticulosDataTable

        ''' <summary>
        ''' Me.Table is always this typed table, because rows are created only through
        ''' NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEtiquetasTrazabilidadArticulos = CType(Me.Table,EtiquetasTrazabilidadArticulosDataTable)
        End Sub

        ''' <summary>
        ''' CodPLU is unguarded here. In DTManual it is guarded.
        ''' </summary>
        Public Property CodPLU() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.CodPLUColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.CodPLUColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' NumEti is guarded in this table. Check IsNumEtiNull before reading.
        ''' </summary>
        Public Property NumEti() As Decimal
            Get
                ' An empty NumEti is reported as StrongTypingException with the original
                ' InvalidCastException inside.
                Try 
                    Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.NumEtiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumEti' in table 'EtiquetasTrazabilidadArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.NumEtiColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Lote is an unguarded String.
        ''' </summary>
        Public Property Lote() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.LoteColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.LoteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Caducidad is an unguarded Date. CType converts the stored Object, and DBNull
        ''' throws InvalidCastException.
        ''' </summary>
        Public Property Fecha_Caducidad() As Date
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Fecha_CaducidadColumn),Date)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Fecha_CaducidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Caducidad is an unguarded String.
        ''' </summary>
        Public Property Caducidad() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.CaducidadColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.CaducidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Consumo_Pref is an unguarded Date.
        ''' </summary>
        Public Property Fecha_Consumo_Pref() As Date
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Fecha_Consumo_PrefColumn),Date)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Fecha_Consumo_PrefColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Consumo_Pref is an unguarded String.
        ''' </summary>
        Public Property Consumo_Pref() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Consumo_PrefColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Consumo_PrefColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Envasado is an unguarded Date.
        ''' </summary>
        Public Property Fecha_Envasado() As Date
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Fecha_EnvasadoColumn),Date)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Fecha_EnvasadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Produccion is an unguarded Date.
        ''' </summary>
        Public Property Fecha_Produccion() As Date
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Fecha_ProduccionColumn),Date)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Fecha_ProduccionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Lugar_despiece is an unguarded String.
        ''' </summary>
        Public Property Lugar_despiece() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Lugar_despieceColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Lugar_despieceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Respuesta1 is an unguarded String. It pairs with Descripcion_Pregunta1.
        ''' </summary>
        Public Property Respuesta1() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta1Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Respuesta2 is unguarded.
        ''' </summary>
        Public Property Respuesta2() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta2Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Respuesta3 is unguarded.
        ''' </summary>
        Public Property Respuesta3() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta3Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Respuesta4 is unguarded.
        ''' </summary>
        Public Property Respuesta4() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta4Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Respuesta5 is unguarded.
        ''' </summary>
        Public Property Respuesta5() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta5Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Respuesta6 is unguarded.
        ''' </summary>
        Public Property Respuesta6() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta6Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Respuesta7 is unguarded.
        ''' </summary>
        Public Property Respuesta7() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta7Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Respuesta8 is unguarded.
        ''' </summary>
        Public Property Respuesta8() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta8Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Respuesta9 is unguarded.
        ''' </summary>
        Public Property Respuesta9() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta9Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Respuesta10 is unguarded.
        ''' </summary>
        Public Property Respuesta10() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta10Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta10Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Respuesta_Extensa is unguarded.
        ''' </summary>
        Public Property Respuesta_Extensa() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta_ExtensaColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Respuesta_ExtensaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta1 is unguarded.
        ''' </summary>
        Public Property Descripcion_Pregunta1() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta1Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta2 is unguarded.
        ''' </summary>
        Public Property Descripcion_Pregunta2() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta2Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta3 is unguarded.
        ''' </summary>
        Public Property Descripcion_Pregunta3() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta3Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta4 is unguarded.
        ''' </summary>
        Public Property Descripcion_Pregunta4() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta4Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta5 is unguarded.
        ''' </summary>
        Public Property Descripcion_Pregunta5() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta5Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta6 is unguarded.
        ''' </summary>
        Public Property Descripcion_Pregunta6() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta6Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta7 is unguarded.
        ''' </summary>
        Public Property Descripcion_Pregunta7() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta7Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta8 is unguarded.
        ''' </summary>
        Public Property Descripcion_Pregunta8() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta8Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta9 is unguarded.
        ''' </summary>
        Public Property Descripcion_Pregunta9() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta9Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta10 is unguarded.
        ''' </summary>
        Public Property Descripcion_Pregunta10() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta10Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta10Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion_Pregunta_Extensa is unguarded.
        ''' </summary>
        Public Property Descripcion_Pregunta_Extensa() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta_ExtensaColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Descripcion_Pregunta_ExtensaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion is unguarded here.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CadenaEti is unguarded. Reading it empty throws InvalidCastException.
        ''' </summary>
        Public Property CadenaEti() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.CadenaEtiColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.CadenaEtiColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CadenaEti2 is unguarded.
        ''' </summary>
        Public Property CadenaEti2() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.CadenaEti2Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.CadenaEti2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' CadenaEti3 is unguarded.
        ''' </summary>
        Public Property CadenaEti3() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.CadenaEti3Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.CadenaEti3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' CadenaEti4 is unguarded.
        ''' </summary>
        Public Property CadenaEti4() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.CadenaEti4Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.CadenaEti4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' CadenaEti5 is unguarded.
        ''' </summary>
        Public Property CadenaEti5() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.CadenaEti5Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.CadenaEti5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' CadenaEti6 is unguarded.
        ''' </summary>
        Public Property CadenaEti6() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.CadenaEti6Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.CadenaEti6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio1 is an unguarded Decimal.
        ''' </summary>
        Public Property Precio1() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Precio1Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Precio1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio2 is an unguarded Decimal.
        ''' </summary>
        Public Property Precio2() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Precio2Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Precio2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio3 is an unguarded Decimal.
        ''' </summary>
        Public Property Precio3() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Precio3Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Precio3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio4 is an unguarded Decimal.
        ''' </summary>
        Public Property Precio4() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Precio4Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Precio4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio5 is an unguarded Decimal.
        ''' </summary>
        Public Property Precio5() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Precio5Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Precio5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' TipoEnvase is an unguarded String.
        ''' </summary>
        Public Property TipoEnvase() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.TipoEnvaseColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.TipoEnvaseColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PropUdSup is an unguarded Decimal.
        ''' </summary>
        Public Property PropUdSup() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.PropUdSupColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.PropUdSupColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioUdSup is an unguarded Decimal.
        ''' </summary>
        Public Property PrecioUdSup() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.PrecioUdSupColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.PrecioUdSupColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Codigo_Alternativo is guarded. Check IsCodigo_AlternativoNull first.
        ''' </summary>
        Public Property Codigo_Alternativo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Codigo_AlternativoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Alternativo' in table 'EtiquetasTrazabilidadArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Codigo_AlternativoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto1 is an unguarded Decimal.
        ''' </summary>
        Public Property Dto1() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Dto1Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Dto1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto2 is an unguarded Decimal.
        ''' </summary>
        Public Property Dto2() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Dto2Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Dto2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto3 is an unguarded Decimal.
        ''' </summary>
        Public Property Dto3() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Dto3Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Dto3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto4 is an unguarded Decimal.
        ''' </summary>
        Public Property Dto4() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Dto4Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Dto4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto5 is an unguarded Decimal.
        ''' </summary>
        Public Property Dto5() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.Dto5Column),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.Dto5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' DescAmpliada_Etiquetas is an unguarded String.
        ''' </summary>
        Public Property DescAmpliada_Etiquetas() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.DescAmpliada_EtiquetasColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.DescAmpliada_EtiquetasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConDto1 is guarded.
        ''' </summary>
        Public Property PrecioConDto1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.PrecioConDto1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConDto1' in table 'EtiquetasTrazabilidadArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.PrecioConDto1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConDto2 is guarded.
        ''' </summary>
        Public Property PrecioConDto2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.PrecioConDto2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConDto2' in table 'EtiquetasTrazabilidadArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.PrecioConDto2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConDto3 is guarded.
        ''' </summary>
        Public Property PrecioConDto3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.PrecioConDto3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConDto3' in table 'EtiquetasTrazabilidadArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.PrecioConDto3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConDto4 is guarded.
        ''' </summary>
        Public Property PrecioConDto4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.PrecioConDto4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConDto4' in table 'EtiquetasTrazabilidadArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.PrecioConDto4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConDto5 is guarded.
        ''' </summary>
        Public Property PrecioConDto5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasTrazabilidadArticulos.PrecioConDto5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConDto5' in table 'EtiquetasTrazabilidadArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadArticulos.PrecioConDto5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' True when NumEti is DBNull, the check to make before reading NumEti.
        ''' </summary>
        Public Function IsNumEtiNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasTrazabilidadArticulos.NumEtiColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in NumEti. This throws if the column disallows nulls.
        ''' </summary>
        Public Sub SetNumEtiNull()
            Me(Me.tableEtiquetasTrazabilidadArticulos.NumEtiColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Codigo_Alternativo is DBNull.
        ''' </summary>
        Public Function IsCodigo_AlternativoNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasTrazabilidadArticulos.Codigo_AlternativoColumn)
        End Function

        ''' <summary>
        ''' Clears Codigo_Alternativo to DBNull.
        ''' </summary>
        Public Sub SetCodigo_AlternativoNull()
            Me(Me.tableEtiquetasTrazabilidadArticulos.Codigo_AlternativoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PrecioConDto1 is DBNull.
        ''' </summary>
        Public Function IsPrecioConDto1Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasTrazabilidadArticulos.PrecioConDto1Column)
        End Function

        ''' <summary>
        ''' Clears PrecioConDto1.
        ''' </summary>
        Public Sub SetPrecioConDto1Null()
            Me(Me.tableEtiquetasTrazabilidadArticulos.PrecioConDto1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PrecioConDto2 is DBNull.
        ''' </summary>
        Public Function IsPrecioConDto2Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasTrazabilidadArticulos.PrecioConDto2Column)
        End Function

        ''' <summary>
        ''' Clears PrecioConDto2.
        ''' </summary>
        Public Sub SetPrecioConDto2Null()
            Me(Me.tableEtiquetasTrazabilidadArticulos.PrecioConDto2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PrecioConDto3 is DBNull.
        ''' </summary>
        Public Function IsPrecioConDto3Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasTrazabilidadArticulos.PrecioConDto3Column)
        End Function

        ''' <summary>
        ''' Clears PrecioConDto3.
        ''' </summary>
        Public Sub SetPrecioConDto3Null()
            Me(Me.tableEtiquetasTrazabilidadArticulos.PrecioConDto3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PrecioConDto4 is DBNull.
        ''' </summary>
        Public Function IsPrecioConDto4Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasTrazabilidadArticulos.PrecioConDto4Column)
        End Function

        ''' <summary>
        ''' Clears PrecioConDto4.
        ''' </summary>
        Public Sub SetPrecioConDto4Null()
            Me(Me.tableEtiquetasTrazabilidadArticulos.PrecioConDto4Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PrecioConDto5 is DBNull.
        ''' </summary>
        Public Function IsPrecioConDto5Null() As Boolean
            Return Me.IsNull(Me.tableEtiquetasTrazabilidadArticulos.PrecioConDto5Column)
        End Function

        ''' <summary>
        ''' Clears PrecioConDto5.
        ''' </summary>
        Public Sub SetPrecioConDto5Null()
            Me(Me.tableEtiquetasTrazabilidadArticulos.PrecioConDto5Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data pairing a trazabilidad row with its DataRowAction. It is created fresh for each
    ''' event by the table's On… overrides.
    ''' </summary>
    Public Class EtiquetasTrazabilidadArticulosRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Read-only after construction.
        ''' </summary>
        Private eventRow As EtiquetasTrazabilidadArticulosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action as given, with no checks.
        ''' </summary>
        Public Sub New(ByVal row As EtiquetasTrazabilidadArticulosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As EtiquetasTrazabilidadArticulosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action reported by the base event, such as Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class DTManualDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTManualRow)
        ''' <summary>
        ''' Column fields for DTManual, bound in InitVars. Here CodPLU, Descripcion and NumEti come
        ''' first, in that order, unlike the trazabilidad table.
        ''' </summary>
        Private columnCodPLU As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnNumEti As Global.System.Data.DataColumn
        Private columnCadenaEti As Global.System.Data.DataColumn
        Private columnCadenaEti2 As Global.System.Data.DataColumn
        Private columnCadenaEti3 As Global.System.Data.DataColumn
        Private columnCadenaEti4 As Global.System.Data.DataColumn
        Private columnCadenaEti5 As Global.System.Data.DataColumn
        Private columnCadenaEti6 As Global.System.Data.DataColumn
        Private columnPrecio1 As Global.System.Data.DataColumn
        Private columnPrecio2 As Global.System.Data.DataColumn
        Private columnPrecio3 As Global.System.Data.DataColumn
        Private columnPrecio4 As Global.System.Data.DataColumn
        Private columnPrecio5 As Global.System.Data.DataColumn
        ''' <summary>
        ''' Precio_Rebajas_1 to 3 are grouped before Dto_Rebajas_1 to 3 here, whereas the TYC table
        ''' alternates them. Value arrays for the two tables are therefore ordered differently.
        ''' </summary>
        Private columnPrecio_Rebajas_1 As Global.System.Data.DataColumn
        Private columnPrecio_Rebajas_2 As Global.System.Data.DataColumn
        Private columnPrecio_Rebajas_3 As Global.System.Data.DataColumn
        Private columnDto_Rebajas_1 As Global.System.Data.DataColumn
        Private columnDto_Rebajas_2 As Global.System.Data.DataColumn
        Private columnDto_Rebajas_3 As Global.System.Data.DataColumn
        Private columnPrecio_Rebajado_1 As Global.System.Data.DataColumn
        Private columnPrecio_Rebajado_2 As Global.System.Data.DataColumn
        Private columnPrecio_Rebajado_3 As Global.System.Data.DataColumn
        Private columnTipoEnvase As Global.System.Data.DataColumn
        Private columnPropUdSup As Global.System.Data.DataColumn
        Private columnPrecioUdSup As Global.System.Data.DataColumn
        Private columnCodigo_Alternativo As Global.System.Data.DataColumn
        Private columnModelo As Global.System.Data.DataColumn
        ''' <summary>
        ''' Dto1 to Dto5 and DescAmpliada_Etiquetas are the only DTManual columns whose row getters
        ''' have no DBNull guard.
        ''' </summary>
        Private columnDto1 As Global.System.Data.DataColumn
        Private columnDto2 As Global.System.Data.DataColumn
        Private columnDto3 As Global.System.Data.DataColumn
        Private columnDto4 As Global.System.Data.DataColumn
        Private columnDto5 As Global.System.Data.DataColumn
        Private columnDescAmpliada_Etiquetas As Global.System.Data.DataColumn
        Private columnPrecioConDto1 As Global.System.Data.DataColumn
        Private columnPrecioConDto2 As Global.System.Data.DataColumn
        Private columnPrecioConDto3 As Global.System.Data.DataColumn
        Private columnPrecioConDto4 As Global.System.Data.DataColumn
        Private columnPrecioConDto5 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table before BeginInit, so its InitClass runs on a table DsEti.InitVars can
        ''' find as DTManual.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DTManual"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings only. The new table has no columns, and table.DataSet must not be
        ''' Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity is copied only when it differs from the source DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is compared by culture-name string.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is copied only when overridden on the source table.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' CodPLU is position 0 in AddDTManualRow's value array, and guarded.
        ''' </summary>
        Public ReadOnly Property CodPLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPLU
            End Get
        End Property

        ''' <summary>
        ''' Descripcion is position 1, and guarded.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' NumEti is position 2, and guarded.
        ''' </summary>
        Public ReadOnly Property NumEtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumEti
            End Get
        End Property

        ''' <summary>
        ''' CadenaEti is position 3.
        ''' </summary>
        Public ReadOnly Property CadenaEtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti
            End Get
        End Property

        ''' <summary>
        ''' CadenaEti2 is position 4.
        ''' </summary>
        Public ReadOnly Property CadenaEti2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti2
            End Get
        End Property

        ''' <summary>
        ''' CadenaEti3 is position 5.
        ''' </summary>
        Public ReadOnly Property CadenaEti3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti3
            End Get
        End Property

        ''' <summary>
        ''' CadenaEti4 is position 6.
        ''' </summary>
        Public ReadOnly Property CadenaEti4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti4
            End Get
        End Property

        ''' <summary>
        ''' CadenaEti5 is position 7.
        ''' </summary>
        Public ReadOnly Property CadenaEti5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti5
            End Get
        End Property

        ''' <summary>
        ''' CadenaEti6 is position 8.
        ''' </summary>
        Public ReadOnly Property CadenaEti6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti6
            End Get
        End Property

        ''' <summary>
        ''' Precio1 is position 9.
        ''' </summary>
        Public ReadOnly Property Precio1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio1
            End Get
        End Property

        ''' <summary>
        ''' Precio2 is position 10.
        ''' </summary>
        Public ReadOnly Property Precio2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio2
            End Get
        End Property

        ''' <summary>
        ''' Precio3 is position 11.
        ''' </summary>
        Public ReadOnly Property Precio3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio3
            End Get
        End Property

        ''' <summary>
        ''' Precio4 is position 12.
        ''' </summary>
        Public ReadOnly Property Precio4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio4
            End Get
        End Property

        ''' <summary>
        ''' Precio5 is position 13.
        ''' </summary>
        Public ReadOnly Property Precio5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio5
            End Get
        End Property

        ''' <summary>
        ''' Precio_Rebajas_1 is position 14.
        ''' </summary>
        Public ReadOnly Property Precio_Rebajas_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_1
            End Get
        End Property

        ''' <summary>
        ''' Precio_Rebajas_2 is position 15.
        ''' </summary>
        Public ReadOnly Property Precio_Rebajas_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_2
            End Get
        End Property

        ''' <summary>
        ''' Precio_Rebajas_3 is position 16.
        ''' </summary>
        Public ReadOnly Property Precio_Rebajas_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_3
            End Get
        End Property

        ''' <summary>
        ''' Dto_Rebajas_1 is position 17.
        ''' </summary>
        Public ReadOnly Property Dto_Rebajas_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_1
            End Get
        End Property

        ''' <summary>
        ''' Dto_Rebajas_2 is position 18.
        ''' </summary>
        Public ReadOnly Property Dto_Rebajas_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_2
            End Get
        End Property

        ''' <summary>
        ''' Dto_Rebajas_3 is position 19.
        ''' </summary>
        Public ReadOnly Property Dto_Rebajas_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_3
            End Get
        End Property

        ''' <summary>
        ''' Precio_Rebajado_1 is position 20.
        ''' </summary>
        Public ReadOnly Property Precio_Rebajado_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajado_1
            End Get
        End Property

        ''' <summary>
        ''' Precio_Rebajado_2 is position 21.
        ''' </summary>
        Public ReadOnly Property Precio_Rebajado_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajado_2
            End Get
        End Property

        ''' <summary>
        ''' Precio_Rebajado_3 is position 22.
        ''' </summary>
        Public ReadOnly Property Precio_Rebajado_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajado_3
            End Get
        End Property

        ''' <summary>
        ''' TipoEnvase is position 23.
        ''' </summary>
        Public ReadOnly Property TipoEnvaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoEnvase
            End Get
        End Property

        ''' <summary>
        ''' PropUdSup is position 24.
        ''' </summary>
        Public ReadOnly Property PropUdSupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropUdSup
            End Get
        End Property

        ''' <summary>
        ''' PrecioUdSup is position 25.
        ''' </summary>
        Public ReadOnly Property PrecioUdSupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioUdSup
            End Get
        End Property

        ''' <summary>
        ''' Codigo_Alternativo is position 26.
        ''' </summary>
        Public ReadOnly Property Codigo_AlternativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Alternativo
            End Get
        End Property

        ''' <summary>
        ''' Modelo is position 27, and guarded here.
        ''' </summary>
        Public ReadOnly Property ModeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModelo
            End Get
        End Property

        ''' <summary>
        ''' Dto1 is position 28, unguarded.
        ''' </summary>
        Public ReadOnly Property Dto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1
            End Get
        End Property

        ''' <summary>
        ''' Dto2 is position 29.
        ''' </summary>
        Public ReadOnly Property Dto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto2
            End Get
        End Property

        ''' <summary>
        ''' Dto3 is position 30.
        ''' </summary>
        Public ReadOnly Property Dto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto3
            End Get
        End Property

        ''' <summary>
        ''' Dto4 is position 31.
        ''' </summary>
        Public ReadOnly Property Dto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto4
            End Get
        End Property

        ''' <summary>
        ''' Dto5 is position 32.
        ''' </summary>
        Public ReadOnly Property Dto5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto5
            End Get
        End Property

        ''' <summary>
        ''' DescAmpliada_Etiquetas is position 33, unguarded.
        ''' </summary>
        Public ReadOnly Property DescAmpliada_EtiquetasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescAmpliada_Etiquetas
            End Get
        End Property

        ''' <summary>
        ''' PrecioConDto1 is position 34.
        ''' </summary>
        Public ReadOnly Property PrecioConDto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConDto1
            End Get
        End Property

        ''' <summary>
        ''' PrecioConDto2 is position 35.
        ''' </summary>
        Public ReadOnly Property PrecioConDto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConDto2
            End Get
        End Property

        ''' <summary>
        ''' PrecioConDto3 is position 36.
        ''' </summary>
        Public ReadOnly Property PrecioConDto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConDto3
            End Get
        End Property

        ''' <summary>
        ''' PrecioConDto4 is position 37.
        ''' </summary>
        Public ReadOnly Property PrecioConDto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConDto4
            End Get
        End Property

        ''' <summary>
        ''' PrecioConDto5 is position 38, the last of 39 values.
        ''' </summary>
        Public ReadOnly Property PrecioConDto5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioConDto5
            End Get
        End Property

        ''' <summary>
        ''' Includes rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based. Out-of-range indexes throw from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTManualRow
            Get
                Return CType(Me.Rows(index),DTManualRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed Changing event, after the base handlers.
        ''' </summary>
        Public Event DTManualRowChanging As DTManualRowChangeEventHandler

        ''' <summary>
        ''' Typed Changed event, after the change.
        ''' </summary>
        Public Event DTManualRowChanged As DTManualRowChangeEventHandler

        ''' <summary>
        ''' Typed Deleting event.
        ''' </summary>
        Public Event DTManualRowDeleting As DTManualRowChangeEventHandler

        ''' <summary>
        ''' Typed Deleted event.
        ''' </summary>
        Public Event DTManualRowDeleted As DTManualRowChangeEventHandler

        ''' <summary>
        ''' The row must be a detached row from this table's NewRow.
        ''' </summary>
        Public Overloads Sub AddDTManualRow(ByVal row As DTManualRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Takes 39 values by position. Most DTManual columns are guarded, but this overload cannot
        ''' leave any of them DBNull, because every value type needs a value.
        ''' </summary>
        Public Overloads Function AddDTManualRow( _
                    ByVal CodPLU As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal NumEti As Decimal,  _
                    ByVal CadenaEti As String,  _
                    ByVal CadenaEti2 As String,  _
                    ByVal CadenaEti3 As String,  _
                    ByVal CadenaEti4 As String,  _
                    ByVal CadenaEti5 As String,  _
                    ByVal CadenaEti6 As String,  _
                    ByVal Precio1 As Decimal,  _
                    ByVal Precio2 As Decimal,  _
                    ByVal Precio3 As Decimal,  _
                    ByVal Precio4 As Decimal,  _
                    ByVal Precio5 As Decimal,  _
                    ByVal Precio_Rebajas_1 As Decimal,  _
                    ByVal Precio_Rebajas_2 As Decimal,  _
                    ByVal Precio_Rebajas_3 As Decimal,  _
                    ByVal Dto_Rebajas_1 As Decimal,  _
                    ByVal Dto_Rebajas_2 As Decimal,  _
                    ByVal Dto_Rebajas_3 As Decimal,  _
                    ByVal Precio_Rebajado_1 As Decimal,  _
                    ByVal Precio_Rebajado_2 As Decimal,  _
                    ByVal Precio_Rebajado_3 As Decimal,  _
                    ByVal TipoEnvase As String,  _
                    ByVal PropUdSup As Decimal,  _
                    ByVal PrecioUdSup As Decimal,  _
                    ByVal Codigo_Alternativo As String,  _
                    ByVal Modelo As String,  _
                    ByVal Dto1 As Decimal,  _
                    ByVal Dto2 As Decimal,  _
                    ByVal Dto3 As Decimal,  _
                    ByVal Dto4 As Decimal,  _
                    ByVal Dto5 As Decimal,  _
                    ByVal DescAmpliada_Etiquetas As String,  _
                    ByVal PrecioConDto1 As Decimal,  _
                    ByVal PrecioConDto2 As Decimal,  _
                    ByVal PrecioConDto3 As Decimal,  _
                    ByVal PrecioConDto4 As Decimal,  _
                    ByVal PrecioConDto5 As Decimal) As DTManualRow
            ' The typed cast holds because of NewRowFromBuilder.
            Dim rowDTManualRow As DTManualRow = CType(Me.NewRow,DTManualRow)
            ' Position examples: CodPLU at 0, NumEti at 2, Precio_Rebajas_3 at 16, Dto_Rebajas_1
            ' at 17, Modelo at 27 and PrecioConDto5 at 38.
            Dim columnValuesArray() As Object = New Object() {CodPLU, Descripcion, NumEti, CadenaEti, CadenaEti2, CadenaEti3, CadenaEti4, CadenaEti5, CadenaEti6, Precio1, Precio2, Precio3, Precio4, Precio5, Precio_Rebajas_1, Precio_Rebajas_2, Precio_Rebajas_3, Dto_Rebajas_1, Dto_Rebajas_2, Dto_Rebajas_3, Precio_Rebajado_1, Precio_Rebajado_2, Precio_Rebajado_3, TipoEnvase, PropUdSup, PrecioUdSup, Codigo_Alternativo, Modelo, Dto1, Dto2, Dto3, Dto4, Dto5, DescAmpliada_Etiquetas, PrecioConDto1, PrecioConDto2, PrecioConDto3, PrecioConDto4, PrecioConDto5}
            ' Values are assigned by position, so the array must follow the column order.
            rowDTManualRow.ItemArray = columnValuesArray
            ' Raises the Add events and checks constraints when the table is inside DsEti.
            Me.Rows.Add(rowDTManualRow)
            Return rowDTManualRow
        End Function

        ''' <summary>
        ''' InitVars rebinds the 39 fields to the clone's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTManualDataTable = CType(MyBase.Clone,DTManualDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone and Copy build a DTManualDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTManualDataTable()
        End Function

        ''' <summary>
        ''' Binds each field by exact column name. Absent names leave a field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            ' Runs from DsEti.InitVars(True) and from Clone.
            Me.columnCodPLU = MyBase.Columns("CodPLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnNumEti = MyBase.Columns("NumEti")
            Me.columnCadenaEti = MyBase.Columns("CadenaEti")
            Me.columnCadenaEti2 = MyBase.Columns("CadenaEti2")
            Me.columnCadenaEti3 = MyBase.Columns("CadenaEti3")
            Me.columnCadenaEti4 = MyBase.Columns("CadenaEti4")
            Me.columnCadenaEti5 = MyBase.Columns("CadenaEti5")
            Me.columnCadenaEti6 = MyBase.Columns("CadenaEti6")
            Me.columnPrecio1 = MyBase.Columns("Precio1")
            Me.columnPrecio2 = MyBase.Columns("Precio2")
            Me.columnPrecio3 = MyBase.Columns("Precio3")
            Me.columnPrecio4 = MyBase.Columns("Precio4")
            Me.columnPrecio5 = MyBase.Columns("Precio5")
            Me.columnPrecio_Rebajas_1 = MyBase.Columns("Precio_Rebajas_1")
            Me.columnPrecio_Rebajas_2 = MyBase.Columns("Precio_Rebajas_2")
            Me.columnPrecio_Rebajas_3 = MyBase.Columns("Precio_Rebajas_3")
            Me.columnDto_Rebajas_1 = MyBase.Columns("Dto_Rebajas_1")
            Me.columnDto_Rebajas_2 = MyBase.Columns("Dto_Rebajas_2")
            Me.columnDto_Rebajas_3 = MyBase.Columns("Dto_Rebajas_3")
            Me.columnPrecio_Rebajado_1 = MyBase.Columns("Precio_Rebajado_1")
            Me.columnPrecio_Rebajado_2 = MyBase.Columns("Precio_Rebajado_2")
            Me.columnPrecio_Rebajado_3 = MyBase.Columns("Precio_Rebajado_3")
            Me.columnTipoEnvase = MyBase.Columns("TipoEnvase")
            Me.columnPropUdSup = MyBase.Columns("PropUdSup")
            Me.columnPrecioUdSup = MyBase.Columns("PrecioUdSup")
            Me.columnCodigo_Alternativo = MyBase.Columns("Codigo_Alternativo")
            Me.columnModelo = MyBase.Columns("Modelo")
            Me.columnDto1 = MyBase.Columns("Dto1")
            Me.columnDto2 = MyBase.Columns("Dto2")
            Me.columnDto3 = MyBase.Columns("Dto3")
            Me.columnDto4 = MyBase.Columns("Dto4")
            Me.columnDto5 = MyBase.Columns("Dto5")
            Me.columnDescAmpliada_Etiquetas = MyBase.Columns("DescAmpliada_Etiquetas")
            Me.columnPrecioConDto1 = MyBase.Columns("PrecioConDto1")
            Me.columnPrecioConDto2 = MyBase.Columns("PrecioConDto2")
            Me.columnPrecioConDto3 = MyBase.Columns("PrecioConDto3")
            Me.columnPrecioConDto4 = MyBase.Columns("PrecioConDto4")
            Me.columnPrecioConDto5 = MyBase.Columns("PrecioConDto5")
        End Sub

        ''' <summary>
        ''' Returns a detached row with defaults. Attach it with AddDTManualRow(row).
        ''' </summary>
        Public Function NewDTManualRow() As DTManualRow
            Return CType(Me.NewRow,DTManualRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table a DTManualRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTManualRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use for typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTManualRow)
        End Function

        ''' <summary>
        ''' Base handlers first, then the typed Changed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTManualRowChanged(Me, New DTManualRowChangeEvent(CType(e.Row,DTManualRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler exception propagates out of the change call and stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTManualRowChanging(Me, New DTManualRowChangeEvent(CType(e.Row,DTManualRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base first, then the typed Deleted event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTManualRowDeleted(Me, New DTManualRowChangeEvent(CType(e.Row,DTManualRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base first, then the typed Deleting event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTManualRowDeleting(Me, New DTManualRowChangeEvent(CType(e.Row,DTManualRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the row at once rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveDTManualRow(ByVal row As DTManualRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTManualRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The typed table is cached at construction.
        ''' </summary>
        Private tableDTManual As DTManualDataTable

        ''' <summary>
        ''' The cast holds because rows come only from NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTManual = CType(Me.Table,DTManualDataTable)
        End Sub

        ''' <summary>
        ''' CodPLU is guarded here, unlike in the trazabilidad table. Check IsCodPLUNull first.
        ''' </summary>
        Public Property CodPLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.CodPLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodPLU' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.CodPLUColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion is guarded.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' NumEti is guarded.
        ''' </summary>
        Public Property NumEti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.NumEtiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumEti' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.NumEtiColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CadenaEti is guarded.
        ''' </summary>
        Public Property CadenaEti() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.CadenaEtiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CadenaEti' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.CadenaEtiColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CadenaEti2 is guarded.
        ''' </summary>
        Public Property CadenaEti2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.CadenaEti2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CadenaEti2' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.CadenaEti2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' CadenaEti3 is guarded.
        ''' </summary>
        Public Property CadenaEti3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.CadenaEti3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CadenaEti3' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.CadenaEti3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' CadenaEti4 is guarded.
        ''' </summary>
        Public Property CadenaEti4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.CadenaEti4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CadenaEti4' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.CadenaEti4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' CadenaEti5 is guarded.
        ''' </summary>
        Public Property CadenaEti5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.CadenaEti5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CadenaEti5' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.CadenaEti5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' CadenaEti6 is guarded.
        ''' </summary>
        Public Property CadenaEti6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.CadenaEti6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CadenaEti6' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.CadenaEti6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio1 is guarded.
        ''' </summary>
        Public Property Precio1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.Precio1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio1' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.Precio1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio2 is guarded.
        ''' </summary>
        Public Property Precio2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.Precio2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio2' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.Precio2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio3 is guarded.
        ''' </summary>
        Public Property Precio3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.Precio3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio3' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.Precio3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio4 is guarded.
        ''' </summary>
        Public Property Precio4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.Precio4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio4' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.Precio4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio5 is guarded.
        ''' </summary>
        Public Property Precio5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.Precio5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio5' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.Precio5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_Rebajas_1 is guarded.
        ''' </summary>
        Public Property Precio_Rebajas_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.Precio_Rebajas_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajas_1' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.Precio_Rebajas_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_Rebajas_2 is guarded.
        ''' </summary>
        Public Property Precio_Rebajas_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.Precio_Rebajas_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajas_2' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.Precio_Rebajas_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_Rebajas_3 is guarded.
        ''' </summary>
        Public Property Precio_Rebajas_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.Precio_Rebajas_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajas_3' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.Precio_Rebajas_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto_Rebajas_1 is guarded.
        ''' </summary>
        Public Property Dto_Rebajas_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.Dto_Rebajas_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Rebajas_1' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.Dto_Rebajas_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto_Rebajas_2 is guarded.
        ''' </summary>
        Public Property Dto_Rebajas_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.Dto_Rebajas_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Rebajas_2' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.Dto_Rebajas_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto_Rebajas_3 is guarded.
        ''' </summary>
        Public Property Dto_Rebajas_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.Dto_Rebajas_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Rebajas_3' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.Dto_Rebajas_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_Rebajado_1 is guarded.
        ''' </summary>
        Public Property Precio_Rebajado_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.Precio_Rebajado_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajado_1' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.Precio_Rebajado_1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_Rebajado_2 is guarded.
        ''' </summary>
        Public Property Precio_Rebajado_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.Precio_Rebajado_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajado_2' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.Precio_Rebajado_2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio_Rebajado_3 is guarded.
        ''' </summary>
        Public Property Precio_Rebajado_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.Precio_Rebajado_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajado_3' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.Precio_Rebajado_3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' TipoEnvase is guarded.
        ''' </summary>
        Public Property TipoEnvase() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.TipoEnvaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoEnvase' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.TipoEnvaseColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PropUdSup is guarded.
        ''' </summary>
        Public Property PropUdSup() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.PropUdSupColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PropUdSup' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.PropUdSupColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioUdSup is guarded.
        ''' </summary>
        Public Property PrecioUdSup() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.PrecioUdSupColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioUdSup' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.PrecioUdSupColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Codigo_Alternativo is guarded.
        ''' </summary>
        Public Property Codigo_Alternativo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.Codigo_AlternativoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Alternativo' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.Codigo_AlternativoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Modelo is guarded here, whereas the TYC Modelo is not.
        ''' </summary>
        Public Property Modelo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.ModeloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modelo' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.ModeloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto1 is unguarded, one of six such columns in this row. A DBNull throws
        ''' InvalidCastException.
        ''' </summary>
        Public Property Dto1() As Decimal
            Get
                Return CType(Me(Me.tableDTManual.Dto1Column),Decimal)
            End Get
            Set
                Me(Me.tableDTManual.Dto1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto2 is unguarded.
        ''' </summary>
        Public Property Dto2() As Decimal
            Get
                Return CType(Me(Me.tableDTManual.Dto2Column),Decimal)
            End Get
            Set
                Me(Me.tableDTManual.Dto2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto3 is unguarded.
        ''' </summary>
        Public Property Dto3() As Decimal
            Get
                Return CType(Me(Me.tableDTManual.Dto3Column),Decimal)
            End Get
            Set
                Me(Me.tableDTManual.Dto3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto4 is unguarded.
        ''' </summary>
        Public Property Dto4() As Decimal
            Get
                Return CType(Me(Me.tableDTManual.Dto4Column),Decimal)
            End Get
            Set
                Me(Me.tableDTManual.Dto4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Dto5 is unguarded.
        ''' </summary>
        Public Property Dto5() As Decimal
            Get
                Return CType(Me(Me.tableDTManual.Dto5Column),Decimal)
            End Get
            Set
                Me(Me.tableDTManual.Dto5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' DescAmpliada_Etiquetas is unguarded.
        ''' </summary>
        Public Property DescAmpliada_Etiquetas() As String
            Get
                Return CType(Me(Me.tableDTManual.DescAmpliada_EtiquetasColumn),String)
            End Get
            Set
                Me(Me.tableDTManual.DescAmpliada_EtiquetasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConDto1 is guarded.
        ''' </summary>
        Public Property PrecioConDto1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.PrecioConDto1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConDto1' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.PrecioConDto1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConDto2 is guarded.
        ''' </summary>
        Public Property PrecioConDto2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.PrecioConDto2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConDto2' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.PrecioConDto2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConDto3 is guarded.
        ''' </summary>
        Public Property PrecioConDto3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.PrecioConDto3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConDto3' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.PrecioConDto3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConDto4 is guarded.
        ''' </summary>
        Public Property PrecioConDto4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.PrecioConDto4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConDto4' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.PrecioConDto4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PrecioConDto5 is guarded.
        ''' </summary>
        Public Property PrecioConDto5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTManual.PrecioConDto5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioConDto5' in table 'DTManual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTManual.PrecioConDto5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' True when CodPLU is DBNull.
        ''' </summary>
        Public Function IsCodPLUNull() As Boolean
            Return Me.IsNull(Me.tableDTManual.CodPLUColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in CodPLU. This throws if the column disallows nulls.
        ''' </summary>
        Public Sub SetCodPLUNull()
            Me(Me.tableDTManual.CodPLUColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Descripcion is DBNull.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDTManual.DescripcionColumn)
        End Function

        ''' <summary>
        ''' Clears Descripcion.
        ''' </summary>
        Public Sub SetDescripcionNull()
            Me(Me.tableDTManual.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when NumEti is DBNull.
        ''' </summary>
        Public Function IsNumEtiNull() As Boolean
            Return Me.IsNull(Me.tableDTManual.NumEtiColumn)
        End Function

        ''' <summary>
        ''' Clears NumEti.
        ''' </summary>
        Public Sub SetNumEtiNull()
            Me(Me.tableDTManual.NumEtiColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when CadenaEti is DBNull.
        ''' </summary>
        Public Function IsCadenaEtiNull() As Boolean
            Return Me.IsNull(Me.tableDTManual.CadenaEtiColumn)
        End Function

        ''' <summary>
        ''' Clears CadenaEti.
        ''' </summary>
        Public Sub SetCadenaEtiNull()
            Me(Me.tableDTManual.CadenaEtiColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when CadenaEti2 is DBNull.
        ''' </summary>
        Public Function IsCadenaEti2Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.CadenaEti2Column)
        End Function

        ''' <summary>
        ''' Clears CadenaEti2.
        ''' </summary>
        Public Sub SetCadenaEti2Null()
            Me(Me.tableDTManual.CadenaEti2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when CadenaEti3 is DBNull.
        ''' </summary>
        Public Function IsCadenaEti3Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.CadenaEti3Column)
        End Function

        ''' <summary>
        ''' Clears CadenaEti3.
        ''' </summary>
        Public Sub SetCadenaEti3Null()
            Me(Me.tableDTManual.CadenaEti3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when CadenaEti4 is DBNull.
        ''' </summary>
        Public Function IsCadenaEti4Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.CadenaEti4Column)
        End Function

        ''' <summary>
        ''' Clears CadenaEti4.
        ''' </summary>
        Public Sub SetCadenaEti4Null()
            Me(Me.tableDTManual.CadenaEti4Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when CadenaEti5 is DBNull.
        ''' </summary>
        Public Function IsCadenaEti5Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.CadenaEti5Column)
        End Function

        ''' <summary>
        ''' Clears CadenaEti5.
        ''' </summary>
        Public Sub SetCadenaEti5Null()
            Me(Me.tableDTManual.CadenaEti5Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when CadenaEti6 is DBNull.
        ''' </summary>
        Public Function IsCadenaEti6Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.CadenaEti6Column)
        End Function

        ''' <summary>
        ''' Clears CadenaEti6.
        ''' </summary>
        Public Sub SetCadenaEti6Null()
            Me(Me.tableDTManual.CadenaEti6Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Precio1 is DBNull.
        ''' </summary>
        Public Function IsPrecio1Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.Precio1Column)
        End Function

        ''' <summary>
        ''' Clears Precio1.
        ''' </summary>
        Public Sub SetPrecio1Null()
            Me(Me.tableDTManual.Precio1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Precio2 is DBNull.
        ''' </summary>
        Public Function IsPrecio2Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.Precio2Column)
        End Function

        ''' <summary>
        ''' Clears Precio2.
        ''' </summary>
        Public Sub SetPrecio2Null()
            Me(Me.tableDTManual.Precio2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Precio3 is DBNull.
        ''' </summary>
        Public Function IsPrecio3Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.Precio3Column)
        End Function

        ''' <summary>
        ''' Clears Precio3.
        ''' </summary>
        Public Sub SetPrecio3Null()
            Me(Me.tableDTManual.Precio3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Precio4 is DBNull.
        ''' </summary>
        Public Function IsPrecio4Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.Precio4Column)
        End Function

        ''' <summary>
        ''' Clears Precio4.
        ''' </summary>
        Public Sub SetPrecio4Null()
            Me(Me.tableDTManual.Precio4Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Precio5 is DBNull.
        ''' </summary>
        Public Function IsPrecio5Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.Precio5Column)
        End Function

        ''' <summary>
        ''' Clears Precio5.
        ''' </summary>
        Public Sub SetPrecio5Null()
            Me(Me.tableDTManual.Precio5Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Precio_Rebajas_1 is DBNull.
        ''' </summary>
        Public Function IsPrecio_Rebajas_1Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.Precio_Rebajas_1Column)
        End Function

        ''' <summary>
        ''' Clears Precio_Rebajas_1.
        ''' </summary>
        Public Sub SetPrecio_Rebajas_1Null()
            Me(Me.tableDTManual.Precio_Rebajas_1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Precio_Rebajas_2 is DBNull.
        ''' </summary>
        Public Function IsPrecio_Rebajas_2Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.Precio_Rebajas_2Column)
        End Function

        ''' <summary>
        ''' Clears Precio_Rebajas_2.
        ''' </summary>
        Public Sub SetPrecio_Rebajas_2Null()
            Me(Me.tableDTManual.Precio_Rebajas_2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Precio_Rebajas_3 is DBNull.
        ''' </summary>
        Public Function IsPrecio_Rebajas_3Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.Precio_Rebajas_3Column)
        End Function

        ''' <summary>
        ''' Clears Precio_Rebajas_3.
        ''' </summary>
        Public Sub SetPrecio_Rebajas_3Null()
            Me(Me.tableDTManual.Precio_Rebajas_3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Dto_Rebajas_1 is DBNull.
        ''' </summary>
        Public Function IsDto_Rebajas_1Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.Dto_Rebajas_1Column)
        End Function

        ''' <summary>
        ''' Clears Dto_Rebajas_1.
        ''' </summary>
        Public Sub SetDto_Rebajas_1Null()
            Me(Me.tableDTManual.Dto_Rebajas_1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Dto_Rebajas_2 is DBNull.
        ''' </summary>
        Public Function IsDto_Rebajas_2Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.Dto_Rebajas_2Column)
        End Function

        ''' <summary>
        ''' Clears Dto_Rebajas_2.
        ''' </summary>
        Public Sub SetDto_Rebajas_2Null()
            Me(Me.tableDTManual.Dto_Rebajas_2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Dto_Rebajas_3 is DBNull.
        ''' </summary>
        Public Function IsDto_Rebajas_3Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.Dto_Rebajas_3Column)
        End Function

        ''' <summary>
        ''' Clears Dto_Rebajas_3.
        ''' </summary>
        Public Sub SetDto_Rebajas_3Null()
            Me(Me.tableDTManual.Dto_Rebajas_3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Precio_Rebajado_1 is DBNull.
        ''' </summary>
        Public Function IsPrecio_Rebajado_1Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.Precio_Rebajado_1Column)
        End Function

        ''' <summary>
        ''' Clears Precio_Rebajado_1.
        ''' </summary>
        Public Sub SetPrecio_Rebajado_1Null()
            Me(Me.tableDTManual.Precio_Rebajado_1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Precio_Rebajado_2 is DBNull.
        ''' </summary>
        Public Function IsPrecio_Rebajado_2Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.Precio_Rebajado_2Column)
        End Function

        ''' <summary>
        ''' Clears Precio_Rebajado_2.
        ''' </summary>
        Public Sub SetPrecio_Rebajado_2Null()
            Me(Me.tableDTManual.Precio_Rebajado_2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Precio_Rebajado_3 is DBNull.
        ''' </summary>
        Public Function IsPrecio_Rebajado_3Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.Precio_Rebajado_3Column)
        End Function

        ''' <summary>
        ''' Clears Precio_Rebajado_3.
        ''' </summary>
        Public Sub SetPrecio_Rebajado_3Null()
            Me(Me.tableDTManual.Precio_Rebajado_3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when TipoEnvase is DBNull.
        ''' </summary>
        Public Function IsTipoEnvaseNull() As Boolean
            Return Me.IsNull(Me.tableDTManual.TipoEnvaseColumn)
        End Function

        ''' <summary>
        ''' Clears TipoEnvase.
        ''' </summary>
        Public Sub SetTipoEnvaseNull()
            Me(Me.tableDTManual.TipoEnvaseColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PropUdSup is DBNull.
        ''' </summary>
        Public Function IsPropUdSupNull() As Boolean
            Return Me.IsNull(Me.tableDTManual.PropUdSupColumn)
        End Function

        ''' <summary>
        ''' Clears PropUdSup.
        ''' </summary>
        Public Sub SetPropUdSupNull()
            Me(Me.tableDTManual.PropUdSupColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PrecioUdSup is DBNull.
        ''' </summary>
        Public Function IsPrecioUdSupNull() As Boolean
            Return Me.IsNull(Me.tableDTManual.PrecioUdSupColumn)
        End Function

        ''' <summary>
        ''' Clears PrecioUdSup.
        ''' </summary>
        Public Sub SetPrecioUdSupNull()
            Me(Me.tableDTManual.PrecioUdSupColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Codigo_Alternativo is DBNull.
        ''' </summary>
        Public Function IsCodigo_AlternativoNull() As Boolean
            Return Me.IsNull(Me.tableDTManual.Codigo_AlternativoColumn)
        End Function

        ''' <summary>
        ''' Clears Codigo_Alternativo.
        ''' </summary>
        Public Sub SetCodigo_AlternativoNull()
            Me(Me.tableDTManual.Codigo_AlternativoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when Modelo is DBNull.
        ''' </summary>
        Public Function IsModeloNull() As Boolean
            Return Me.IsNull(Me.tableDTManual.ModeloColumn)
        End Function

        ''' <summary>
        ''' Clears Modelo.
        ''' </summary>
        Public Sub SetModeloNull()
            Me(Me.tableDTManual.ModeloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PrecioConDto1 is DBNull.
        ''' </summary>
        Public Function IsPrecioConDto1Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.PrecioConDto1Column)
        End Function

        ''' <summary>
        ''' Clears PrecioConDto1.
        ''' </summary>
        Public Sub SetPrecioConDto1Null()
            Me(Me.tableDTManual.PrecioConDto1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PrecioConDto2 is DBNull.
        ''' </summary>
        Public Function IsPrecioConDto2Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.PrecioConDto2Column)
        End Function

        ''' <summary>
        ''' Clears PrecioConDto2.
        ''' </summary>
        Public Sub SetPrecioConDto2Null()
            Me(Me.tableDTManual.PrecioConDto2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PrecioConDto3 is DBNull.
        ''' </summary>
        Public Function IsPrecioConDto3Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.PrecioConDto3Column)
        End Function

        ''' <summary>
        ''' Clears PrecioConDto3.
        ''' </summary>
        Public Sub SetPrecioConDto3Null()
            Me(Me.tableDTManual.PrecioConDto3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PrecioConDto4 is DBNull.
        ''' </summary>
        Public Function IsPrecioConDto4Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.PrecioConDto4Column)
        End Function

        ''' <summary>
        ''' Clears PrecioConDto4.
        ''' </summary>
        Public Sub SetPrecioConDto4Null()
            Me(Me.tableDTManual.PrecioConDto4Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when PrecioConDto5 is DBNull.
        ''' </summary>
        Public Function IsPrecioConDto5Null() As Boolean
            Return Me.IsNull(Me.tableDTManual.PrecioConDto5Column)
        End Function

        ''' <summary>
        ''' Clears PrecioConDto5.
        ''' </summary>
        Public Sub SetPrecioConDto5Null()
            Me(Me.tableDTManual.PrecioConDto5Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data pairing a DTManual row with its DataRowAction. It is built fresh for each event.
    ''' </summary>
    Public Class DTManualRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Read-only after construction.
        ''' </summary>
        Private eventRow As DTManualRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action as given, with no checks.
        ''' </summary>
        Public Sub New(ByVal row As DTManualRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTManualRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action from the base event.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class JalsaVelndaDataTable
        Inherits Global.System.Data.TypedTableBase(Of JalsaVelndaRow)

        ''' <summary>
        ''' Names the table, then runs InitClass, which adds the fifteen columns and the Linea,
        ''' Seccion and Situacion settings.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "JalsaVelnda"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings only and does not run InitClass. A table built this way has none of the
        ''' fifteen columns, so every row property would throw ArgumentException on first use.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity is copied only when it differs from the source DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is compared by culture-name string.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is copied only when overridden on the source table.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Includes rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based into Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As JalsaVelndaRow
            Get
                Return CType(Me.Rows(index),JalsaVelndaRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed Changing event, after the base handlers.
        ''' </summary>
        Public Event JalsaVelndaRowChanging As JalsaVelndaRowChangeEventHandler

        ''' <summary>
        ''' Typed Changed event.
        ''' </summary>
        Public Event JalsaVelndaRowChanged As JalsaVelndaRowChangeEventHandler

        ''' <summary>
        ''' Typed Deleting event.
        ''' </summary>
        Public Event JalsaVelndaRowDeleting As JalsaVelndaRowChangeEventHandler

        ''' <summary>
        ''' Typed Deleted event.
        ''' </summary>
        Public Event JalsaVelndaRowDeleted As JalsaVelndaRowChangeEventHandler

        ''' <summary>
        ''' Only a detached row from NewJalsaVelndaRow can be added. Its Linea value has already
        ''' been assigned by the auto-increment column.
        ''' </summary>
        Public Overloads Sub AddJalsaVelndaRow(ByVal row As JalsaVelndaRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The base Clone copies the columns with their auto-increment and default settings.
        ''' InitVars binds nothing here, and the clone's rows still work because they index by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JalsaVelndaDataTable = CType(MyBase.Clone,JalsaVelndaDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone and Copy build a JalsaVelndaDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JalsaVelndaDataTable()
        End Function

        ''' <summary>
        ''' Empty because this table caches no column fields. DsEti.InitVars and Clone still call
        ''' it.
        ''' </summary>
        Friend Sub InitVars()
        End Sub

        ' The table QR labels screen's lines (FormsBackOffice JalsavelndaLabelsForm): room and table, labels to print, the
        ' descriptions printed, and the self-ordering address (IP, port, premises, table id) its QR code holds.
        ' Linea numbers the lines; a line with no section or situation has 0.
        Private Sub InitClass()
            ' Columns are added in this order, so Linea is ordinal 0 and IdMesaJalsavelnda is
            ' ordinal 14. No field caches them; rows look them up by name.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Salon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Mesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("NumEti", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SalonDescripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Seccion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SeccionDescripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Situacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SituacionDescripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("MesaDescripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' URLComanda is a separate String column from Ip, Puerto, Local and IdMesaJalsavelnda.
            ' Nothing in this class builds one from the others.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("URLComanda", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Ip", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Puerto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Local", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("IdMesaJalsavelnda", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' With seed 1 and the default step of 1, rows get Linea 1, 2, 3 and so on. The value
            ' is assigned when a row is created, so a row created and never added still uses up a
            ' number.
            MyBase.Columns("Linea").AutoIncrement = True
            MyBase.Columns("Linea").AutoIncrementSeed = 1
            ' The default is applied when a row is created, so a fresh row reads Seccion and
            ' Situacion as 0 instead of throwing. The other Decimal columns start as DBNull and
            ' throw InvalidCastException until they are set.
            MyBase.Columns("Seccion").DefaultValue = 0D
            MyBase.Columns("Situacion").DefaultValue = 0D
        End Sub

        ''' <summary>
        ''' Returns a detached row that already has its Linea number and the two zero defaults.
        ''' </summary>
        Public Function NewJalsaVelndaRow() As JalsaVelndaRow
            Return CType(Me.NewRow,JalsaVelndaRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table a JalsaVelndaRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JalsaVelndaRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use for typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JalsaVelndaRow)
        End Function

        ''' <summary>
        ''' Base handlers first, then the typed Changed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent JalsaVelndaRowChanged(Me, New JalsaVelndaRowChangeEvent(CType(e.Row,JalsaVelndaRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler exception propagates and stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent JalsaVelndaRowChanging(Me, New JalsaVelndaRowChangeEvent(CType(e.Row,JalsaVelndaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base first, then the typed Deleted event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent JalsaVelndaRowDeleted(Me, New JalsaVelndaRowChangeEvent(CType(e.Row,JalsaVelndaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base first, then the typed Deleting event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent JalsaVelndaRowDeleting(Me, New JalsaVelndaRowChangeEvent(CType(e.Row,JalsaVelndaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the row at once. Removing rows does not reset the Linea counter, so later rows
        ''' keep counting up.
        ''' </summary>
        Public Sub RemoveJalsaVelndaRow(ByVal row As JalsaVelndaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class JalsaVelndaRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The typed table is cached at construction, though the properties below reach columns by
        ''' name instead.
        ''' </summary>
        Private tableJalsaVelnda As JalsaVelndaDataTable

        ''' <summary>
        ''' The cast holds because rows come only from NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJalsaVelnda = CType(Me.Table,JalsaVelndaDataTable)
        End Sub

        ''' <summary>
        ''' Indexes the column by name on each access. A renamed column makes this throw
        ''' ArgumentException at run time. A DBNull Salon throws InvalidCastException, so test
        ''' IsNull("Salon") first when it may be empty.
        ''' </summary>
        Public Property Salon() As Decimal
            Get
                Return CType(Me("Salon"),Decimal)
            End Get
            Set
                Me("Salon") = value
            End Set
        End Property

        ''' <summary>
        ''' Mesa is read by name, with no DBNull guard.
        ''' </summary>
        Public Property Mesa() As Decimal
            Get
                Return CType(Me("Mesa"),Decimal)
            End Get
            Set
                Me("Mesa") = value
            End Set
        End Property

        ''' <summary>
        ''' NumEti is read by name, with no DBNull guard.
        ''' </summary>
        Public Property NumEti() As Decimal
            Get
                Return CType(Me("NumEti"),Decimal)
            End Get
            Set
                Me("NumEti") = value
            End Set
        End Property

        ''' <summary>
        ''' SalonDescripcion is a String. A DBNull still throws on conversion.
        ''' </summary>
        Public Property SalonDescripcion() As String
            Get
                Return CType(Me("SalonDescripcion"),String)
            End Get
            Set
                Me("SalonDescripcion") = value
            End Set
        End Property

        ''' <summary>
        ''' Seccion never starts out DBNull, because InitClass gives it a default of 0. It reads 0
        ''' until it is set.
        ''' </summary>
        Public Property Seccion() As Decimal
            Get
                Return CType(Me("Seccion"),Decimal)
            End Get
            Set
                Me("Seccion") = value
            End Set
        End Property

        ''' <summary>
        ''' SeccionDescripcion is read by name, with no guard.
        ''' </summary>
        Public Property SeccionDescripcion() As String
            Get
                Return CType(Me("SeccionDescripcion"),String)
            End Get
            Set
                Me("SeccionDescripcion") = value
            End Set
        End Property

        ''' <summary>
        ''' Situacion starts at the default of 0, like Seccion.
        ''' </summary>
        Public Property Situacion() As Decimal
            Get
                Return CType(Me("Situacion"),Decimal)
            End Get
            Set
                Me("Situacion") = value
            End Set
        End Property

        ''' <summary>
        ''' SituacionDescripcion is read by name, with no guard.
        ''' </summary>
        Public Property SituacionDescripcion() As String
            Get
                Return CType(Me("SituacionDescripcion"),String)
            End Get
            Set
                Me("SituacionDescripcion") = value
            End Set
        End Property

        ''' <summary>
        ''' MesaDescripcion is read by name, with no guard.
        ''' </summary>
        Public Property MesaDescripcion() As String
            Get
                Return CType(Me("MesaDescripcion"),String)
            End Get
            Set
                Me("MesaDescripcion") = value
            End Set
        End Property

        ''' <summary>
        ''' URLComanda is read by name. It is a String with no guard.
        ''' </summary>
        Public Property URLComanda() As String
            Get
                Return CType(Me("URLComanda"),String)
            End Get
            Set
                Me("URLComanda") = value
            End Set
        End Property

        ''' <summary>
        ''' Ip is stored as a String.
        ''' </summary>
        Public Property Ip() As String
            Get
                Return CType(Me("Ip"),String)
            End Get
            Set
                Me("Ip") = value
            End Set
        End Property

        ''' <summary>
        ''' Puerto is stored as a Decimal, so whole port numbers come back as Decimal values.
        ''' </summary>
        Public Property Puerto() As Decimal
            Get
                Return CType(Me("Puerto"),Decimal)
            End Get
            Set
                Me("Puerto") = value
            End Set
        End Property

        ''' <summary>
        ''' Local is stored as a Decimal.
        ''' </summary>
        Public Property Local() As Decimal
            Get
                Return CType(Me("Local"),Decimal)
            End Get
            Set
                Me("Local") = value
            End Set
        End Property

        ''' <summary>
        ''' IdMesaJalsavelnda is a String with no guard. The name's casing must match the column
        ''' added in InitClass for the case-sensitive lookup to find it directly.
        ''' </summary>
        Public Property IdMesaJalsavelnda() As String
            Get
                Return CType(Me("IdMesaJalsavelnda"),String)
            End Get
            Set
                Me("IdMesaJalsavelnda") = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event data pairing a JalsaVelnda row with its DataRowAction, built fresh for each event.
    ''' </summary>
    Public Class JalsaVelndaRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Read-only after construction.
        ''' </summary>
        Private eventRow As JalsaVelndaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action as given.
        ''' </summary>
        Public Sub New(ByVal row As JalsaVelndaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As JalsaVelndaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action from the base event.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handler signature for the MesasDataTable events. The argument carries a MesasRow and the
    ''' action.
    ''' </summary>
    Public Delegate Sub MesasRowChangeEventHandler(ByVal sender As Object, ByVal e As MesasRowChangeEvent)

    Partial Public Class MesasDataTable
        Inherits Global.System.Data.TypedTableBase(Of MesasRow)
        ''' <summary>
        ''' Unlike the JalsaVelnda table, Mesas caches its six columns here. InitClass fills the
        ''' fields directly as it creates the columns.
        ''' </summary>
        Private columnLinea As Global.System.Data.DataColumn
        Private columnSalon As Global.System.Data.DataColumn
        Private columnMesa As Global.System.Data.DataColumn
        Private columnNumEti As Global.System.Data.DataColumn
        Private columnSalonDescripcion As Global.System.Data.DataColumn
        ''' <summary>
        ''' IdComandaTPV is the only String column besides SalonDescripcion.
        ''' </summary>
        Private columnIdComandaTPV As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table, then runs InitClass, which both creates the columns and binds these
        ''' fields, so no separate InitVars call is needed after construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Mesas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings only, with no columns, and does not fill the six fields.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity is copied only when it differs from the source DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is compared by culture-name string.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is copied only when overridden on the source table.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Linea is position 0 in AddMesasRow. It has no auto-increment here, unlike the
        ''' JalsaVelnda Linea, so callers supply it.
        ''' </summary>
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        ''' <summary>
        ''' Salon is position 1.
        ''' </summary>
        Public ReadOnly Property SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon
            End Get
        End Property

        ''' <summary>
        ''' Mesa is position 2.
        ''' </summary>
        Public ReadOnly Property MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa
            End Get
        End Property

        ''' <summary>
        ''' NumEti is position 3.
        ''' </summary>
        Public ReadOnly Property NumEtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumEti
            End Get
        End Property

        ''' <summary>
        ''' SalonDescripcion is position 4.
        ''' </summary>
        Public ReadOnly Property SalonDescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalonDescripcion
            End Get
        End Property

        ''' <summary>
        ''' IdComandaTPV is position 5.
        ''' </summary>
        Public ReadOnly Property IdComandaTPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdComandaTPV
            End Get
        End Property

        ''' <summary>
        ''' Includes rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based into Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As MesasRow
            Get
                Return CType(Me.Rows(index),MesasRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed Changing event, after the base handlers.
        ''' </summary>
        Public Event MesasRowChanging As MesasRowChangeEventHandler

        ''' <summary>
        ''' Typed Changed event.
        ''' </summary>
        Public Event MesasRowChanged As MesasRowChangeEventHandler

        ''' <summary>
        ''' Typed Deleting event.
        ''' </summary>
        Public Event MesasRowDeleting As MesasRowChangeEventHandler

        ''' <summary>
        ''' Typed Deleted event.
        ''' </summary>
        Public Event MesasRowDeleted As MesasRowChangeEventHandler

        ''' <summary>
        ''' The row must be a detached row from NewMesasRow.
        ''' </summary>
        Public Overloads Sub AddMesasRow(ByVal row As MesasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Takes all six values by position, Linea included. Nothing numbers the rows here, so two
        ''' rows with the same Linea are both accepted by this table.
        ''' </summary>
        Public Overloads Function AddMesasRow(ByVal Linea As Decimal, ByVal Salon As Decimal, ByVal Mesa As Decimal, ByVal NumEti As Decimal, ByVal SalonDescripcion As String, ByVal IdComandaTPV As String) As MesasRow
            ' The cast holds because of NewRowFromBuilder.
            Dim rowMesasRow As MesasRow = CType(Me.NewRow,MesasRow)
            ' For example, AddMesasRow(1, 2, 5, 1, "Terraza", "A1") gives Linea 1, Salon 2, Mesa
            ' 5, NumEti 1, SalonDescripcion "Terraza" and IdComandaTPV "A1".
            Dim columnValuesArray() As Object = New Object() {Linea, Salon, Mesa, NumEti, SalonDescripcion, IdComandaTPV}
            ' Values are assigned by position, matching the order in which InitClass adds the
            ' columns.
            rowMesasRow.ItemArray = columnValuesArray
            ' Raises the Add events and checks constraints inside DsEti.
            Me.Rows.Add(rowMesasRow)
            Return rowMesasRow
        End Function

        ''' <summary>
        ''' InitVars rebinds the six fields to the clone's columns. This call is needed here,
        ''' because only InitClass, which the clone path does not run, fills them otherwise.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MesasDataTable = CType(MyBase.Clone,MesasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone and Copy build a MesasDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MesasDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the six fields by name. Absent names leave a field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSalon = MyBase.Columns("Salon")
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnNumEti = MyBase.Columns("NumEti")
            Me.columnSalonDescripcion = MyBase.Columns("SalonDescripcion")
            Me.columnIdComandaTPV = MyBase.Columns("IdComandaTPV")
        End Sub

        ''' <summary>
        ''' Creates each column, caches it, and adds it in order. That order sets the ordinals 0 to
        ''' 5 that AddMesasRow relies on.
        ''' </summary>
        Private Sub InitClass()
            ' Linea is created with no default, so a new row holds DBNull here until it is set.
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSalon = New Global.System.Data.DataColumn("Salon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon)
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.columnNumEti = New Global.System.Data.DataColumn("NumEti", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumEti)
            Me.columnSalonDescripcion = New Global.System.Data.DataColumn("SalonDescripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalonDescripcion)
            Me.columnIdComandaTPV = New Global.System.Data.DataColumn("IdComandaTPV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdComandaTPV)
        End Sub

        ''' <summary>
        ''' Returns a detached row with every column DBNull. Attach it with AddMesasRow(row).
        ''' </summary>
        Public Function NewMesasRow() As MesasRow
            Return CType(Me.NewRow,MesasRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table a MesasRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MesasRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use for typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MesasRow)
        End Function

        ''' <summary>
        ''' Base handlers first, then the typed Changed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MesasRowChanged(Me, New MesasRowChangeEvent(CType(e.Row,MesasRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler exception propagates and stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MesasRowChanging(Me, New MesasRowChangeEvent(CType(e.Row,MesasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base first, then the typed Deleted event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MesasRowDeleted(Me, New MesasRowChangeEvent(CType(e.Row,MesasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base first, then the typed Deleting event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MesasRowDeleting(Me, New MesasRowChangeEvent(CType(e.Row,MesasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the row at once rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveMesasRow(ByVal row As MesasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class MesasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The typed table is cached at construction.
        ''' </summary>
        Private tableMesas As MesasDataTable

        ''' <summary>
        ''' The cast holds because rows come only from NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMesas = CType(Me.Table,MesasDataTable)
        End Sub

        ''' <summary>
        ''' Guarded, because a fresh Mesas row leaves Linea DBNull. Check IsLineaNull before
        ''' reading.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMesas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Mesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMesas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Linea is DBNull, as it is on every new row until it is set.
        ''' </summary>
        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableMesas.LineaColumn)
        End Function

        ''' <summary>
        ''' Clears Linea to DBNull.
        ''' </summary>
        Public Sub SetLineaNull()
            Me(Me.tableMesas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Salon is guarded.
        ''' </summary>
        Public Property Salon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMesas.SalonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon' in table 'Mesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMesas.SalonColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Salon is DBNull.
        ''' </summary>
        Public Function IsSalonNull() As Boolean
            Return Me.IsNull(Me.tableMesas.SalonColumn)
        End Function

        ''' <summary>
        ''' Clears Salon.
        ''' </summary>
        Public Sub SetSalonNull()
            Me(Me.tableMesas.SalonColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Mesa is guarded.
        ''' </summary>
        Public Property Mesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMesas.MesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa' in table 'Mesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMesas.MesaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Mesa is DBNull.
        ''' </summary>
        Public Function IsMesaNull() As Boolean
            Return Me.IsNull(Me.tableMesas.MesaColumn)
        End Function

        ''' <summary>
        ''' Clears Mesa.
        ''' </summary>
        Public Sub SetMesaNull()
            Me(Me.tableMesas.MesaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' NumEti is guarded.
        ''' </summary>
        Public Property NumEti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMesas.NumEtiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumEti' in table 'Mesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMesas.NumEtiColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when NumEti is DBNull.
        ''' </summary>
        Public Function IsNumEtiNull() As Boolean
            Return Me.IsNull(Me.tableMesas.NumEtiColumn)
        End Function

        ''' <summary>
        ''' Clears NumEti.
        ''' </summary>
        Public Sub SetNumEtiNull()
            Me(Me.tableMesas.NumEtiColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' SalonDescripcion is guarded.
        ''' </summary>
        Public Property SalonDescripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableMesas.SalonDescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalonDescripcion' in table 'Mesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMesas.SalonDescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when SalonDescripcion is DBNull.
        ''' </summary>
        Public Function IsSalonDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableMesas.SalonDescripcionColumn)
        End Function

        ''' <summary>
        ''' Clears SalonDescripcion.
        ''' </summary>
        Public Sub SetSalonDescripcionNull()
            Me(Me.tableMesas.SalonDescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' IdComandaTPV is guarded.
        ''' </summary>
        Public Property IdComandaTPV() As String
            Get
                Try 
                    Return CType(Me(Me.tableMesas.IdComandaTPVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdComandaTPV' in table 'Mesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMesas.IdComandaTPVColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when IdComandaTPV is DBNull.
        ''' </summary>
        Public Function IsIdComandaTPVNull() As Boolean
            Return Me.IsNull(Me.tableMesas.IdComandaTPVColumn)
        End Function

        ''' <summary>
        ''' Clears IdComandaTPV.
        ''' </summary>
        Public Sub SetIdComandaTPVNull()
            Me(Me.tableMesas.IdComandaTPVColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data pairing a Mesas row with its DataRowAction, built fresh for each event by the
    ''' table's On… overrides.
    ''' </summary>
    Public Class MesasRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Both fields are set only in the constructor.
        ''' </summary>
        Private eventRow As MesasRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action as given, with no checks.
        ''' </summary>
        Public Sub New(ByVal row As MesasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The row the event was raised for.
        ''' </summary>
        Public ReadOnly Property Row() As MesasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The action from the base event, such as Add or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
