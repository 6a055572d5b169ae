Option Strict Off
Option Explicit On

'Members of the typed DataSet DsConectividadConfiguracion that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsConectividadConfiguracion
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed reference to the single table of this DataSet. InitClass assigns it for a new
    ''' instance, and InitVars re-reads it from the Tables collection by name. That re-read keeps it
    ''' pointing at the right object after Clone. Code that replaces the table in Tables without
    ''' calling InitVars leaves this field referring to the old table.
    ''' </summary>
    Private tableMedioDeConexion As MedioDeConexionDataTable

    ''' <summary>
    ''' BeginInit and EndInit bracket InitClass. The name, namespace, serialization mode and table
    ''' are therefore all set up as one initialization before the instance reaches the caller.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field rather than looking the table up, so it reflects whatever InitClass
    ''' or the last InitVars stored. Browsable(false) keeps it out of property grids. Content
    ''' visibility makes designer serialization write the table's contents rather than the
    ''' reference.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MedioDeConexion() As MedioDeConexionDataTable
        Get
            Return Me.tableMedioDeConexion
        End Get
    End Property

    ''' <summary>
    ''' The base Clone produces a DataSet of this same type with copies of the schema but no rows.
    ''' The clone's table field still has to be bound to the copy in its own Tables collection, so
    ''' InitVars runs on the clone before it is returned. Without that step the clone's
    ''' MedioDeConexion property would not match the table the clone actually holds.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConectividadConfiguracion = CType(MyBase.Clone,DsConectividadConfiguracion)
        cln.InitVars
        ' SchemaSerializationMode is copied explicitly so the clone serializes its schema the same
        ' way as the source: IncludeSchema as set by InitClass, unless a caller changed it.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Parameterless form used by Clone. It refreshes both the DataSet's table field and, through
    ''' the table's own InitVars, every column field.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks the table up by its fixed name "MedioDeConexion". If no table has that name, the field
    ''' becomes Nothing and the guard below skips the column refresh. If a table of that name exists
    ''' but is not a MedioDeConexionDataTable, the CType throws InvalidCastException. Passing False
    ''' refreshes only the table reference and leaves the column fields as they were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMedioDeConexion = CType(MyBase.Tables("MedioDeConexion"),MedioDeConexionDataTable)
        If (initTable = true) Then
            ' The Nothing check lets a DataSet whose Tables lacks this table finish InitVars
            ' without a NullReferenceException.
            If (Not (Me.tableMedioDeConexion) Is Nothing) Then
                Me.tableMedioDeConexion.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the schema for a new instance: it names the DataSet, sets its namespace and
    ''' serialization options, and only then creates the typed table and adds it. The table goes
    ''' into MyBase.Tables, the same collection InitVars later searches by name. The name set in the
    ''' table's constructor and the one used in InitVars must therefore stay equal.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsConectividadConfiguracion"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConectividadConfiguracion.xsd"
        ' With EnforceConstraints True, any constraints present in the DataSet are checked as rows
        ' change. The table built here declares no keys of its own.
        Me.EnforceConstraints = true
        ' IncludeSchema makes the schema travel with the data whenever the DataSet is serialized,
        ' so the table and column definitions are written alongside the rows.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's constructor runs its own InitClass, so the table already has all 26 columns
        ' when the next line adds it to Tables.
        Me.tableMedioDeConexion = New MedioDeConexionDataTable()
        MyBase.Tables.Add(Me.tableMedioDeConexion)
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events of MedioDeConexionDataTable. The sender is the
    ''' table, and the event argument carries the typed row and the DataRowAction.
    ''' </summary>
    Public Delegate Sub MedioDeConexionRowChangeEventHandler(ByVal sender As Object, ByVal e As MedioDeConexionRowChangeEvent)

    Partial Public Class MedioDeConexionDataTable
        Inherits Global.System.Data.TypedTableBase(Of MedioDeConexionRow)
        ''' <summary>
        ''' Cached references to the 26 columns, one per field. InitClass creates them in a fixed
        ''' order that AddMedioDeConexionRow relies on, and InitVars re-reads them by name after
        ''' cloning. Every row property reaches its data through these fields, so a field left as
        ''' Nothing breaks the matching property.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnTipo As Global.System.Data.DataColumn
        Private columnMail_RecepcionServidor As Global.System.Data.DataColumn
        Private columnMail_RecepcionTipoSeguridad As Global.System.Data.DataColumn
        Private columnMail_RecepcionPuerto As Global.System.Data.DataColumn
        Private columnMail_RecepcionUsuario As Global.System.Data.DataColumn
        Private columnMail_RecepcionPassword As Global.System.Data.DataColumn
        Private columnMail_EnvioServidor As Global.System.Data.DataColumn
        Private columnMail_EnvioTipoSeguridad As Global.System.Data.DataColumn
        Private columnMail_EnvioPuerto As Global.System.Data.DataColumn
        Private columnMail_EnvioUsuario As Global.System.Data.DataColumn
        Private columnMail_EnvioPassword As Global.System.Data.DataColumn
        Private columnMail_EnvioEmailDeEnvio As Global.System.Data.DataColumn
        Private columnMail_EnvioSinAutenticacion As Global.System.Data.DataColumn
        Private columnFTP_Servidor As Global.System.Data.DataColumn
        Private columnFTP_Usuario As Global.System.Data.DataColumn
        Private columnFTP_Password As Global.System.Data.DataColumn
        Private columnFTP_RecepcionDirectorio As Global.System.Data.DataColumn
        Private columnDisco_RecepcionDirectorio As Global.System.Data.DataColumn
        Private columnConexion_Directa_IP As Global.System.Data.DataColumn
        Private columnConexDirecta_OpcionesAvanzadas As Global.System.Data.DataColumn
        Private columnConexDirecta_AvPuerto As Global.System.Data.DataColumn
        Private columnConexDirecta_AvInstancia As Global.System.Data.DataColumn
        Private columnConexDirecta_AvUsuario As Global.System.Data.DataColumn
        Private columnConexDirecta_AvPassword As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass, so the table is already named "MedioDeConexion" when
        ''' its columns are added. The DataSet's InitVars later searches Tables for that same name.
        ''' BeginInit and EndInit bracket the column setup.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "MedioDeConexion"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Builds a typed shell from an existing untyped table, copying its settings but not its
        ''' columns or rows. The column fields stay Nothing until InitVars runs. The passed table
        ''' must belong to a DataSet, because each comparison below reads table.DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. A table that merely inherited them keeps inheriting from
            ' whichever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. Two CultureInfo objects for the same
            ' culture therefore count as equal, and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, with no comparison against
            ' the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Each column accessor returns its cached field. It gives Nothing on an instance whose
        ''' InitClass or InitVars has not run, for example one built by the Friend constructor.
        ''' </summary>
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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        ''' <summary>
        ''' The Mail_Recepcion columns are server, security type, port, user and password.
        ''' InitClass, the long AddMedioDeConexionRow overload and the row class all list them in
        ''' this same order.
        ''' </summary>
        Public ReadOnly Property Mail_RecepcionServidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMail_RecepcionServidor
            End Get
        End Property

        Public ReadOnly Property Mail_RecepcionTipoSeguridadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMail_RecepcionTipoSeguridad
            End Get
        End Property

        Public ReadOnly Property Mail_RecepcionPuertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMail_RecepcionPuerto
            End Get
        End Property

        Public ReadOnly Property Mail_RecepcionUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMail_RecepcionUsuario
            End Get
        End Property

        Public ReadOnly Property Mail_RecepcionPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMail_RecepcionPassword
            End Get
        End Property

        Public ReadOnly Property Mail_EnvioServidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMail_EnvioServidor
            End Get
        End Property

        Public ReadOnly Property Mail_EnvioTipoSeguridadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMail_EnvioTipoSeguridad
            End Get
        End Property

        Public ReadOnly Property Mail_EnvioPuertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMail_EnvioPuerto
            End Get
        End Property

        Public ReadOnly Property Mail_EnvioUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMail_EnvioUsuario
            End Get
        End Property

        Public ReadOnly Property Mail_EnvioPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMail_EnvioPassword
            End Get
        End Property

        Public ReadOnly Property Mail_EnvioEmailDeEnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMail_EnvioEmailDeEnvio
            End Get
        End Property

        Public ReadOnly Property Mail_EnvioSinAutenticacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMail_EnvioSinAutenticacion
            End Get
        End Property

        Public ReadOnly Property FTP_ServidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTP_Servidor
            End Get
        End Property

        Public ReadOnly Property FTP_UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTP_Usuario
            End Get
        End Property

        Public ReadOnly Property FTP_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTP_Password
            End Get
        End Property

        Public ReadOnly Property FTP_RecepcionDirectorioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTP_RecepcionDirectorio
            End Get
        End Property

        Public ReadOnly Property Disco_RecepcionDirectorioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisco_RecepcionDirectorio
            End Get
        End Property

        ''' <summary>
        ''' Conexion_Directa_IP is spelled differently from the four ConexDirecta_ columns that
        ''' follow. The spelling is matched exactly by name in InitClass and InitVars, so renaming
        ''' it in only one place breaks the InitVars lookup.
        ''' </summary>
        Public ReadOnly Property Conexion_Directa_IPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConexion_Directa_IP
            End Get
        End Property

        Public ReadOnly Property ConexDirecta_OpcionesAvanzadasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConexDirecta_OpcionesAvanzadas
            End Get
        End Property

        ''' <summary>
        ''' AvPuerto, AvInstancia, AvUsuario and AvPassword sit after the
        ''' ConexDirecta_OpcionesAvanzadas flag. Nothing in this class ties their values to that
        ''' flag's value.
        ''' </summary>
        Public ReadOnly Property ConexDirecta_AvPuertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConexDirecta_AvPuerto
            End Get
        End Property

        Public ReadOnly Property ConexDirecta_AvInstanciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConexDirecta_AvInstancia
            End Get
        End Property

        Public ReadOnly Property ConexDirecta_AvUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConexDirecta_AvUsuario
            End Get
        End Property

        Public ReadOnly Property ConexDirecta_AvPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConexDirecta_AvPassword
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry of Rows, including rows marked Deleted but not yet accepted. For
        ''' example, after Delete on one of 3 stored rows, Count stays 3 until AcceptChanges removes
        ''' it.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based index into Rows; an index equal to or beyond Count throws from the Rows
        ''' collection. The cast always succeeds because NewRowFromBuilder makes every row of this
        ''' table a MedioDeConexionRow. Deleted rows are returned too, but reading their typed
        ''' properties throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As MedioDeConexionRow
            Get
                Return CType(Me.Rows(index),MedioDeConexionRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised by OnRowChanging below, after the base DataTable has raised its own untyped
        ''' RowChanging for the same change.
        ''' </summary>
        Public Event MedioDeConexionRowChanging As MedioDeConexionRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowChanged once a change has been applied, after the untyped RowChanged
        ''' handlers.
        ''' </summary>
        Public Event MedioDeConexionRowChanged As MedioDeConexionRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleting, before the row is marked Deleted, so its current values are
        ''' still readable.
        ''' </summary>
        Public Event MedioDeConexionRowDeleting As MedioDeConexionRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleted, after the row is marked Deleted, when its current values are
        ''' no longer readable.
        ''' </summary>
        Public Event MedioDeConexionRowDeleted As MedioDeConexionRowChangeEventHandler

        ''' <summary>
        ''' The row must come from NewMedioDeConexionRow of this same table and must not already
        ''' belong to a table; otherwise Rows.Add throws. The add raises the Changing and Changed
        ''' events with action Add.
        ''' </summary>
        Public Overloads Sub AddMedioDeConexionRow(ByVal row As MedioDeConexionRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates a row, fills all 26 columns in one step and adds it. Values go in by position,
        ''' so the array below must list the parameters in the exact column order of InitClass:
        ''' Codigo lands at index 0, Mail_EnvioSinAutenticacion at 14, ConexDirecta_AvPassword at
        ''' 25. The Decimal and Boolean parameters cannot carry DBNull, so a row added this way
        ''' always has values in those columns. To leave one empty, use NewMedioDeConexionRow with
        ''' the SetXNull methods instead.
        ''' </summary>
        Public Overloads Function AddMedioDeConexionRow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Tipo As Decimal,  _
                    ByVal Mail_RecepcionServidor As String,  _
                    ByVal Mail_RecepcionTipoSeguridad As Decimal,  _
                    ByVal Mail_RecepcionPuerto As Decimal,  _
                    ByVal Mail_RecepcionUsuario As String,  _
                    ByVal Mail_RecepcionPassword As String,  _
                    ByVal Mail_EnvioServidor As String,  _
                    ByVal Mail_EnvioTipoSeguridad As Decimal,  _
                    ByVal Mail_EnvioPuerto As Decimal,  _
                    ByVal Mail_EnvioUsuario As String,  _
                    ByVal Mail_EnvioPassword As String,  _
                    ByVal Mail_EnvioEmailDeEnvio As String,  _
                    ByVal Mail_EnvioSinAutenticacion As Boolean,  _
                    ByVal FTP_Servidor As String,  _
                    ByVal FTP_Usuario As String,  _
                    ByVal FTP_Password As String,  _
                    ByVal FTP_RecepcionDirectorio As String,  _
                    ByVal Disco_RecepcionDirectorio As String,  _
                    ByVal Conexion_Directa_IP As String,  _
                    ByVal ConexDirecta_OpcionesAvanzadas As Boolean,  _
                    ByVal ConexDirecta_AvPuerto As Decimal,  _
                    ByVal ConexDirecta_AvInstancia As String,  _
                    ByVal ConexDirecta_AvUsuario As String,  _
                    ByVal ConexDirecta_AvPassword As String) As MedioDeConexionRow
            ' NewRow goes through NewRowFromBuilder, so this cast cannot fail. The row starts
            ' detached, with DBNull in every column.
            Dim rowMedioDeConexionRow As MedioDeConexionRow = CType(Me.NewRow,MedioDeConexionRow)
            ' Reordering this array, or adding a column in InitClass without a value at the same
            ' position here, shifts every later value into the wrong column. Depending on the
            ' types involved, a shifted value is then either converted into the wrong column or
            ' rejected with an exception.
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Tipo, Mail_RecepcionServidor, Mail_RecepcionTipoSeguridad, Mail_RecepcionPuerto, Mail_RecepcionUsuario, Mail_RecepcionPassword, Mail_EnvioServidor, Mail_EnvioTipoSeguridad, Mail_EnvioPuerto, Mail_EnvioUsuario, Mail_EnvioPassword, Mail_EnvioEmailDeEnvio, Mail_EnvioSinAutenticacion, FTP_Servidor, FTP_Usuario, FTP_Password, FTP_RecepcionDirectorio, Disco_RecepcionDirectorio, Conexion_Directa_IP, ConexDirecta_OpcionesAvanzadas, ConexDirecta_AvPuerto, ConexDirecta_AvInstancia, ConexDirecta_AvUsuario, ConexDirecta_AvPassword}
            ' Values are set while the row is still detached, so the row enters the table on the
            ' next line already complete.
            rowMedioDeConexionRow.ItemArray = columnValuesArray
            ' Adding raises MedioDeConexionRowChanging and MedioDeConexionRowChanged with
            ' DataRowAction.Add. An exception thrown by a handler reaches the caller of this
            ' method.
            Me.Rows.Add(rowMedioDeConexionRow)
            Return rowMedioDeConexionRow
        End Function

        ''' <summary>
        ''' CreateInstance supplies the new typed table that the base Clone fills with copies of
        ''' this table's columns, without rows. InitVars then re-reads the 26 column fields by name,
        ''' so they refer to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MedioDeConexionDataTable = CType(MyBase.Clone,MedioDeConexionDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Called by the base DataTable whenever it needs a fresh instance of this type, as in
        ''' Clone. Returning the typed class keeps the copies typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MedioDeConexionDataTable()
        End Function

        ''' <summary>
        ''' Binds each field to the column of the same name already in Columns. A name that is not
        ''' found yields Nothing, and the row property for that column then fails on first use. The
        ''' strings here must therefore match those in InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnMail_RecepcionServidor = MyBase.Columns("Mail_RecepcionServidor")
            Me.columnMail_RecepcionTipoSeguridad = MyBase.Columns("Mail_RecepcionTipoSeguridad")
            Me.columnMail_RecepcionPuerto = MyBase.Columns("Mail_RecepcionPuerto")
            Me.columnMail_RecepcionUsuario = MyBase.Columns("Mail_RecepcionUsuario")
            Me.columnMail_RecepcionPassword = MyBase.Columns("Mail_RecepcionPassword")
            Me.columnMail_EnvioServidor = MyBase.Columns("Mail_EnvioServidor")
            Me.columnMail_EnvioTipoSeguridad = MyBase.Columns("Mail_EnvioTipoSeguridad")
            Me.columnMail_EnvioPuerto = MyBase.Columns("Mail_EnvioPuerto")
            Me.columnMail_EnvioUsuario = MyBase.Columns("Mail_EnvioUsuario")
            Me.columnMail_EnvioPassword = MyBase.Columns("Mail_EnvioPassword")
            Me.columnMail_EnvioEmailDeEnvio = MyBase.Columns("Mail_EnvioEmailDeEnvio")
            Me.columnMail_EnvioSinAutenticacion = MyBase.Columns("Mail_EnvioSinAutenticacion")
            Me.columnFTP_Servidor = MyBase.Columns("FTP_Servidor")
            Me.columnFTP_Usuario = MyBase.Columns("FTP_Usuario")
            Me.columnFTP_Password = MyBase.Columns("FTP_Password")
            Me.columnFTP_RecepcionDirectorio = MyBase.Columns("FTP_RecepcionDirectorio")
            Me.columnDisco_RecepcionDirectorio = MyBase.Columns("Disco_RecepcionDirectorio")
            Me.columnConexion_Directa_IP = MyBase.Columns("Conexion_Directa_IP")
            Me.columnConexDirecta_OpcionesAvanzadas = MyBase.Columns("ConexDirecta_OpcionesAvanzadas")
            Me.columnConexDirecta_AvPuerto = MyBase.Columns("ConexDirecta_AvPuerto")
            Me.columnConexDirecta_AvInstancia = MyBase.Columns("ConexDirecta_AvInstancia")
            Me.columnConexDirecta_AvUsuario = MyBase.Columns("ConexDirecta_AvUsuario")
            Me.columnConexDirecta_AvPassword = MyBase.Columns("ConexDirecta_AvPassword")
        End Sub

        ''' <summary>
        ''' Creates the 26 columns in the order that fixes their ItemArray positions, each as a
        ''' plain element with no expression. Decimal holds Codigo, Tipo, both security types and
        ''' all three ports; Boolean holds the two flags; every other column is String. No column
        ''' changes AllowDBNull or sets a default, so each column accepts DBNull and a new row
        ''' starts with DBNull everywhere.
        ''' </summary>
        Private Sub InitClass()
            ' Passing Nothing as the expression makes a plain stored column. MappingType.Element
            ' writes the column as a child element rather than an attribute when the DataSet is
            ' written as XML.
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnMail_RecepcionServidor = New Global.System.Data.DataColumn("Mail_RecepcionServidor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMail_RecepcionServidor)
            Me.columnMail_RecepcionTipoSeguridad = New Global.System.Data.DataColumn("Mail_RecepcionTipoSeguridad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMail_RecepcionTipoSeguridad)
            Me.columnMail_RecepcionPuerto = New Global.System.Data.DataColumn("Mail_RecepcionPuerto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMail_RecepcionPuerto)
            Me.columnMail_RecepcionUsuario = New Global.System.Data.DataColumn("Mail_RecepcionUsuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMail_RecepcionUsuario)
            Me.columnMail_RecepcionPassword = New Global.System.Data.DataColumn("Mail_RecepcionPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMail_RecepcionPassword)
            Me.columnMail_EnvioServidor = New Global.System.Data.DataColumn("Mail_EnvioServidor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMail_EnvioServidor)
            Me.columnMail_EnvioTipoSeguridad = New Global.System.Data.DataColumn("Mail_EnvioTipoSeguridad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMail_EnvioTipoSeguridad)
            Me.columnMail_EnvioPuerto = New Global.System.Data.DataColumn("Mail_EnvioPuerto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMail_EnvioPuerto)
            Me.columnMail_EnvioUsuario = New Global.System.Data.DataColumn("Mail_EnvioUsuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMail_EnvioUsuario)
            Me.columnMail_EnvioPassword = New Global.System.Data.DataColumn("Mail_EnvioPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMail_EnvioPassword)
            Me.columnMail_EnvioEmailDeEnvio = New Global.System.Data.DataColumn("Mail_EnvioEmailDeEnvio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMail_EnvioEmailDeEnvio)
            Me.columnMail_EnvioSinAutenticacion = New Global.System.Data.DataColumn("Mail_EnvioSinAutenticacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMail_EnvioSinAutenticacion)
            Me.columnFTP_Servidor = New Global.System.Data.DataColumn("FTP_Servidor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTP_Servidor)
            Me.columnFTP_Usuario = New Global.System.Data.DataColumn("FTP_Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTP_Usuario)
            Me.columnFTP_Password = New Global.System.Data.DataColumn("FTP_Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTP_Password)
            Me.columnFTP_RecepcionDirectorio = New Global.System.Data.DataColumn("FTP_RecepcionDirectorio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTP_RecepcionDirectorio)
            Me.columnDisco_RecepcionDirectorio = New Global.System.Data.DataColumn("Disco_RecepcionDirectorio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisco_RecepcionDirectorio)
            Me.columnConexion_Directa_IP = New Global.System.Data.DataColumn("Conexion_Directa_IP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConexion_Directa_IP)
            Me.columnConexDirecta_OpcionesAvanzadas = New Global.System.Data.DataColumn("ConexDirecta_OpcionesAvanzadas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConexDirecta_OpcionesAvanzadas)
            Me.columnConexDirecta_AvPuerto = New Global.System.Data.DataColumn("ConexDirecta_AvPuerto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConexDirecta_AvPuerto)
            Me.columnConexDirecta_AvInstancia = New Global.System.Data.DataColumn("ConexDirecta_AvInstancia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConexDirecta_AvInstancia)
            Me.columnConexDirecta_AvUsuario = New Global.System.Data.DataColumn("ConexDirecta_AvUsuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConexDirecta_AvUsuario)
            Me.columnConexDirecta_AvPassword = New Global.System.Data.DataColumn("ConexDirecta_AvPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConexDirecta_AvPassword)
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's schema and DBNull in every column. It is not
        ''' part of the table until it is passed to AddMedioDeConexionRow. Every typed getter on it
        ''' throws StrongTypingException until the matching column has been set.
        ''' </summary>
        Public Function NewMedioDeConexionRow() As MedioDeConexionRow
            Return CType(Me.NewRow,MedioDeConexionRow)
        End Function

        ''' <summary>
        ''' This override makes NewRow, and so every row this table creates, a MedioDeConexionRow.
        ''' The casts in Item, in the event overrides and in NewMedioDeConexionRow rely on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MedioDeConexionRow(builder)
        End Function

        ''' <summary>
        ''' Reports the row class to the base DataTable, which uses it as the element type when it
        ''' builds arrays of this table's rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MedioDeConexionRow)
        End Function

        ''' <summary>
        ''' Calls the base first, so untyped RowChanged handlers run before the typed
        ''' MedioDeConexionRowChanged. The new event argument carries the same row, cast to the
        ''' typed class, and the action unchanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MedioDeConexionRowChanged(Me, New MedioDeConexionRowChangeEvent(CType(e.Row,MedioDeConexionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Same order for the Changing stage: base handlers first, then typed ones. This runs
        ''' before the change is committed, and an exception from either kind of handler propagates
        ''' to the code that made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MedioDeConexionRowChanging(Me, New MedioDeConexionRowChangeEvent(CType(e.Row,MedioDeConexionRow), e.Action))
        End Sub

        ''' <summary>
        ''' By the time RowDeleted fires, the row's current values are gone. Typed properties read
        ''' from e.Row here throw DeletedRowInaccessibleException, which the getters'
        ''' InvalidCastException catch does not wrap. For a row that had been accepted, read the
        ''' Original version through the base indexer instead.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MedioDeConexionRowDeleted(Me, New MedioDeConexionRowChangeEvent(CType(e.Row,MedioDeConexionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleting fires before the row is marked, so its values can still be read through the
        ''' typed properties inside these handlers.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MedioDeConexionRowDeleting(Me, New MedioDeConexionRowChangeEvent(CType(e.Row,MedioDeConexionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of leaving it marked Deleted, so a table
        ''' adapter finds no deleted row to send. Call Delete on the row when the removal must reach
        ''' the data source. A row that is not in this table makes Remove throw. Remove still raises
        ''' the Deleting and Deleted events.
        ''' </summary>
        Public Sub RemoveMedioDeConexionRow(ByVal row As MedioDeConexionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class MedioDeConexionRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed copy of Me.Table, taken once in the constructor, so each property reaches its
        ''' column object without casting on every access. It stays valid because a DataRow always
        ''' belongs to the table that created it.
        ''' </summary>
        Private tableMedioDeConexion As MedioDeConexionDataTable

        ''' <summary>
        ''' Declared Friend, so rows are made only by the table through NewRowFromBuilder. The
        ''' builder ties the row to its table before the cast on the next line, which therefore
        ''' always finds a MedioDeConexionDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMedioDeConexion = CType(Me.Table,MedioDeConexionDataTable)
        End Sub

        ''' <summary>
        ''' The getter reads the current value and converts it with CType. A DBNull value makes that
        ''' conversion throw InvalidCastException, which is rethrown as StrongTypingException with
        ''' the original as inner exception, so call IsCodigoNull first when the column may be
        ''' empty. The setter writes through the row indexer, which raises the table's Changing and
        ''' Changed events when the row is in a table.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                ' Only InvalidCastException is translated. Other failures, such as reading a
                ' Deleted row or a column field left Nothing, propagate unchanged.
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' For a String column a DBNull value still fails the conversion, so an empty description
        ''' must be tested with IsDescripcionNull rather than compared with Nothing.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.DescripcionColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.TipoColumn) = value
            End Set
        End Property

        Public Property Mail_RecepcionServidor() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.Mail_RecepcionServidorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mail_RecepcionServidor' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.Mail_RecepcionServidorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The security type is a Decimal code. Nothing in this class limits which values it may
        ''' hold, so any Decimal, negatives and fractions included, is stored and returned as given.
        ''' </summary>
        Public Property Mail_RecepcionTipoSeguridad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.Mail_RecepcionTipoSeguridadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mail_RecepcionTipoSeguridad' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.Mail_RecepcionTipoSeguridadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The port comes back as Decimal with any fraction kept. A caller converting it with CInt
        ''' gets banker's rounding, for example 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        Public Property Mail_RecepcionPuerto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.Mail_RecepcionPuertoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mail_RecepcionPuerto' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.Mail_RecepcionPuertoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The user name is returned exactly as stored; this class neither trims nor checks it.
        ''' </summary>
        Public Property Mail_RecepcionUsuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.Mail_RecepcionUsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mail_RecepcionUsuario' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.Mail_RecepcionUsuarioColumn) = value
            End Set
        End Property

        Public Property Mail_RecepcionPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.Mail_RecepcionPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mail_RecepcionPassword' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.Mail_RecepcionPasswordColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Mail_Envio properties mirror the Mail_Recepcion set, with two extras:
        ''' Mail_EnvioEmailDeEnvio and Mail_EnvioSinAutenticacion.
        ''' </summary>
        Public Property Mail_EnvioServidor() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.Mail_EnvioServidorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mail_EnvioServidor' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.Mail_EnvioServidorColumn) = value
            End Set
        End Property

        Public Property Mail_EnvioTipoSeguridad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.Mail_EnvioTipoSeguridadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mail_EnvioTipoSeguridad' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.Mail_EnvioTipoSeguridadColumn) = value
            End Set
        End Property

        Public Property Mail_EnvioPuerto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.Mail_EnvioPuertoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mail_EnvioPuerto' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.Mail_EnvioPuertoColumn) = value
            End Set
        End Property

        Public Property Mail_EnvioUsuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.Mail_EnvioUsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mail_EnvioUsuario' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.Mail_EnvioUsuarioColumn) = value
            End Set
        End Property

        Public Property Mail_EnvioPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.Mail_EnvioPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mail_EnvioPassword' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.Mail_EnvioPasswordColumn) = value
            End Set
        End Property

        Public Property Mail_EnvioEmailDeEnvio() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.Mail_EnvioEmailDeEnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mail_EnvioEmailDeEnvio' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.Mail_EnvioEmailDeEnvioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Boolean getter also throws on DBNull rather than reading it as False. A row whose flag
        ''' was never set must be tested with IsMail_EnvioSinAutenticacionNull before use.
        ''' </summary>
        Public Property Mail_EnvioSinAutenticacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.Mail_EnvioSinAutenticacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mail_EnvioSinAutenticacion' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.Mail_EnvioSinAutenticacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The four FTP_ columns are independent Strings. Setting one neither requires nor clears
        ''' any other.
        ''' </summary>
        Public Property FTP_Servidor() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.FTP_ServidorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTP_Servidor' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.FTP_ServidorColumn) = value
            End Set
        End Property

        Public Property FTP_Usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.FTP_UsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTP_Usuario' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.FTP_UsuarioColumn) = value
            End Set
        End Property

        Public Property FTP_Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.FTP_PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTP_Password' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.FTP_PasswordColumn) = value
            End Set
        End Property

        Public Property FTP_RecepcionDirectorio() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.FTP_RecepcionDirectorioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTP_RecepcionDirectorio' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.FTP_RecepcionDirectorioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A plain String column; nothing here checks that the value names an existing directory.
        ''' </summary>
        Public Property Disco_RecepcionDirectorio() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.Disco_RecepcionDirectorioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disco_RecepcionDirectorio' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.Disco_RecepcionDirectorioColumn) = value
            End Set
        End Property

        Public Property Conexion_Directa_IP() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.Conexion_Directa_IPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Conexion_Directa_IP' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.Conexion_Directa_IPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull caution as Mail_EnvioSinAutenticacion. AddMedioDeConexionRow always stores a
        ''' value here, but rows built through NewMedioDeConexionRow may not.
        ''' </summary>
        Public Property ConexDirecta_OpcionesAvanzadas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.ConexDirecta_OpcionesAvanzadasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConexDirecta_OpcionesAvanzadas' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.ConexDirecta_OpcionesAvanzadasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal like the two mail ports, with the same rounding caveat when narrowed to an
        ''' Integer.
        ''' </summary>
        Public Property ConexDirecta_AvPuerto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.ConexDirecta_AvPuertoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConexDirecta_AvPuerto' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.ConexDirecta_AvPuertoColumn) = value
            End Set
        End Property

        Public Property ConexDirecta_AvInstancia() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.ConexDirecta_AvInstanciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConexDirecta_AvInstancia' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.ConexDirecta_AvInstanciaColumn) = value
            End Set
        End Property

        Public Property ConexDirecta_AvUsuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.ConexDirecta_AvUsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConexDirecta_AvUsuario' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.ConexDirecta_AvUsuarioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Last of the 26 properties, matching index 25 of the ItemArray built in
        ''' AddMedioDeConexionRow.
        ''' </summary>
        Public Property ConexDirecta_AvPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeConexion.ConexDirecta_AvPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConexDirecta_AvPassword' in table 'MedioDeConexion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeConexion.ConexDirecta_AvPasswordColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull compares the row's current value with DBNull. This Is/Set pair is the only way to
        ''' test or clear Codigo, because the typed getter throws on DBNull and the Decimal setter
        ''' cannot accept it.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.CodigoColumn)
        End Function

        ''' <summary>
        ''' DBNull is written through the same row indexer as the setters, so it raises the same
        ''' change events and marks a stored row as Modified.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tableMedioDeConexion.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableMedioDeConexion.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tableMedioDeConexion.TipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMail_RecepcionServidorNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.Mail_RecepcionServidorColumn)
        End Function

        Public Sub SetMail_RecepcionServidorNull()
            Me(Me.tableMedioDeConexion.Mail_RecepcionServidorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMail_RecepcionTipoSeguridadNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.Mail_RecepcionTipoSeguridadColumn)
        End Function

        Public Sub SetMail_RecepcionTipoSeguridadNull()
            Me(Me.tableMedioDeConexion.Mail_RecepcionTipoSeguridadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMail_RecepcionPuertoNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.Mail_RecepcionPuertoColumn)
        End Function

        Public Sub SetMail_RecepcionPuertoNull()
            Me(Me.tableMedioDeConexion.Mail_RecepcionPuertoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMail_RecepcionUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.Mail_RecepcionUsuarioColumn)
        End Function

        Public Sub SetMail_RecepcionUsuarioNull()
            Me(Me.tableMedioDeConexion.Mail_RecepcionUsuarioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMail_RecepcionPasswordNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.Mail_RecepcionPasswordColumn)
        End Function

        Public Sub SetMail_RecepcionPasswordNull()
            Me(Me.tableMedioDeConexion.Mail_RecepcionPasswordColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMail_EnvioServidorNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.Mail_EnvioServidorColumn)
        End Function

        Public Sub SetMail_EnvioServidorNull()
            Me(Me.tableMedioDeConexion.Mail_EnvioServidorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMail_EnvioTipoSeguridadNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.Mail_EnvioTipoSeguridadColumn)
        End Function

        Public Sub SetMail_EnvioTipoSeguridadNull()
            Me(Me.tableMedioDeConexion.Mail_EnvioTipoSeguridadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMail_EnvioPuertoNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.Mail_EnvioPuertoColumn)
        End Function

        Public Sub SetMail_EnvioPuertoNull()
            Me(Me.tableMedioDeConexion.Mail_EnvioPuertoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMail_EnvioUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.Mail_EnvioUsuarioColumn)
        End Function

        Public Sub SetMail_EnvioUsuarioNull()
            Me(Me.tableMedioDeConexion.Mail_EnvioUsuarioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMail_EnvioPasswordNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.Mail_EnvioPasswordColumn)
        End Function

        Public Sub SetMail_EnvioPasswordNull()
            Me(Me.tableMedioDeConexion.Mail_EnvioPasswordColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMail_EnvioEmailDeEnvioNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.Mail_EnvioEmailDeEnvioColumn)
        End Function

        Public Sub SetMail_EnvioEmailDeEnvioNull()
            Me(Me.tableMedioDeConexion.Mail_EnvioEmailDeEnvioColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' For the Boolean flags, this test separates a value never set from False, which the
        ''' getter alone cannot do.
        ''' </summary>
        Public Function IsMail_EnvioSinAutenticacionNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.Mail_EnvioSinAutenticacionColumn)
        End Function

        Public Sub SetMail_EnvioSinAutenticacionNull()
            Me(Me.tableMedioDeConexion.Mail_EnvioSinAutenticacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFTP_ServidorNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.FTP_ServidorColumn)
        End Function

        Public Sub SetFTP_ServidorNull()
            Me(Me.tableMedioDeConexion.FTP_ServidorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFTP_UsuarioNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.FTP_UsuarioColumn)
        End Function

        Public Sub SetFTP_UsuarioNull()
            Me(Me.tableMedioDeConexion.FTP_UsuarioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFTP_PasswordNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.FTP_PasswordColumn)
        End Function

        Public Sub SetFTP_PasswordNull()
            Me(Me.tableMedioDeConexion.FTP_PasswordColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFTP_RecepcionDirectorioNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.FTP_RecepcionDirectorioColumn)
        End Function

        Public Sub SetFTP_RecepcionDirectorioNull()
            Me(Me.tableMedioDeConexion.FTP_RecepcionDirectorioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDisco_RecepcionDirectorioNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.Disco_RecepcionDirectorioColumn)
        End Function

        Public Sub SetDisco_RecepcionDirectorioNull()
            Me(Me.tableMedioDeConexion.Disco_RecepcionDirectorioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsConexion_Directa_IPNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.Conexion_Directa_IPColumn)
        End Function

        Public Sub SetConexion_Directa_IPNull()
            Me(Me.tableMedioDeConexion.Conexion_Directa_IPColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsConexDirecta_OpcionesAvanzadasNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.ConexDirecta_OpcionesAvanzadasColumn)
        End Function

        Public Sub SetConexDirecta_OpcionesAvanzadasNull()
            Me(Me.tableMedioDeConexion.ConexDirecta_OpcionesAvanzadasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsConexDirecta_AvPuertoNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.ConexDirecta_AvPuertoColumn)
        End Function

        Public Sub SetConexDirecta_AvPuertoNull()
            Me(Me.tableMedioDeConexion.ConexDirecta_AvPuertoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsConexDirecta_AvInstanciaNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.ConexDirecta_AvInstanciaColumn)
        End Function

        Public Sub SetConexDirecta_AvInstanciaNull()
            Me(Me.tableMedioDeConexion.ConexDirecta_AvInstanciaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsConexDirecta_AvUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.ConexDirecta_AvUsuarioColumn)
        End Function

        Public Sub SetConexDirecta_AvUsuarioNull()
            Me(Me.tableMedioDeConexion.ConexDirecta_AvUsuarioColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same pattern for the final column; every column has one Is method and one Set method
        ''' like this pair.
        ''' </summary>
        Public Function IsConexDirecta_AvPasswordNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeConexion.ConexDirecta_AvPasswordColumn)
        End Function

        ''' <summary>
        ''' Clears ConexDirecta_AvPassword back to DBNull; afterwards its getter throws until a
        ''' value is assigned again.
        ''' </summary>
        Public Sub SetConexDirecta_AvPasswordNull()
            Me(Me.tableMedioDeConexion.ConexDirecta_AvPasswordColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event argument of the four typed row events. It pairs the typed row with the DataRowAction
    ''' reported by the base DataTable, both fixed at construction.
    ''' </summary>
    Public Class MedioDeConexionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MedioDeConexionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values as given, without checks. The table's overrides always pass e.Row
        ''' cast to the typed class together with the base action.
        ''' </summary>
        Public Sub New(ByVal row As MedioDeConexionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As MedioDeConexionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Tells handlers why the event fired: Add for a row added through AddMedioDeConexionRow,
        ''' Change for a property set on a stored row, and Delete for the deleting events, including
        ''' those raised by RemoveMedioDeConexionRow.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
