Option Strict Off
Option Explicit On

'Members of the typed DataSet DSConfigComuTerm that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DSConfigComuTerm
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Set by InitClass when a new DataSet is built, and set again by InitVars after a clone or
    ''' schema load. The Config_ComuTerm property returns this field directly, so it is only current
    ''' once one of those two has run.
    ''' </summary>
    Private tableConfig_ComuTerm As Config_ComuTermDataTable

    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit, so the table and its columns are added as
    ''' one initialization step. A new instance holds exactly one table, Config_ComuTerm, with its
    ''' 23 columns and no rows.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Hidden from property grids; the DesignerSerializationVisibility attribute has the designer
    ''' serialize the table's content rather than the reference to it.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_ComuTerm() As Config_ComuTermDataTable
        Get
            ' Returns the cached typed table rather than looking it up in Tables, which is why
            ' Clone and InitVars must refresh the field.
            Return Me.tableConfig_ComuTerm
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone copies structure only, not rows. InitVars then points the field at the table
    ''' held in the clone's own Tables collection, so the clone's Config_ComuTerm property does not
    ''' hand back this instance's table. The schema serialization mode is then set to match this
    ''' instance.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DSConfigComuTerm = CType(MyBase.Clone,DSConfigComuTerm)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for InitVars(True), which rebinds the table field and then every column field of
    ''' that table.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by its name. If no table has that name, the field becomes Nothing. If
        ' a table has that name but is not a Config_ComuTermDataTable, CType throws
        ' InvalidCastException.
        Me.tableConfig_ComuTerm = CType(MyBase.Tables("Config_ComuTerm"),Config_ComuTermDataTable)
        ' Passing False rebinds only the table field and leaves its column fields as they were.
        If (initTable = true) Then
            ' Skips the column step when the lookup found nothing, so a DataSet without this table
            ' leaves the field Nothing instead of throwing here.
            If (Not (Me.tableConfig_ComuTerm) Is Nothing) Then
                Me.tableConfig_ComuTerm.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' DataSet-level settings come first and the table is created and added last.
    ''' EnforceConstraints is True, so any constraint on the table is checked as rows change.
    ''' IncludeSchema makes serialized output carry the schema with the data.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DSConfigComuTerm"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSConfigComuTerm.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's own constructor creates its 23 columns, so the table is complete before it
        ' joins Tables.
        Me.tableConfig_ComuTerm = New Config_ComuTermDataTable()
        MyBase.Tables.Add(Me.tableConfig_ComuTerm)
    End Sub

    ''' <summary>
    ''' Signature shared by the four row events of the table. The argument carries the typed row and
    ''' the DataRowAction of the change.
    ''' </summary>
    Public Delegate Sub Config_ComuTermRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_ComuTermRowChangeEvent)

    Partial Public Class Config_ComuTermDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_ComuTermRow)
        ''' <summary>
        ''' Each column field is set when InitClass creates the column and reset by InitVars from
        ''' Columns by name. Its matching ...Column property returns the field, and every row
        ''' accessor reaches its column through that property.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnUsuario As Global.System.Data.DataColumn
        Private columnPassword As Global.System.Data.DataColumn
        Private columnServidorPOP3 As Global.System.Data.DataColumn
        Private columnPuertoPOP3 As Global.System.Data.DataColumn
        Private columnServidorSMTP As Global.System.Data.DataColumn
        Private columnPuertoSMTP As Global.System.Data.DataColumn
        Private columnEmail As Global.System.Data.DataColumn
        Private columnEmailRemoto As Global.System.Data.DataColumn
        Private columnSmtpAut As Global.System.Data.DataColumn
        Private columnUsuarioAut As Global.System.Data.DataColumn
        Private columnPasswordAut As Global.System.Data.DataColumn
        Private columnServidorFTP As Global.System.Data.DataColumn
        Private columnDirectorioFTP As Global.System.Data.DataColumn
        Private columnDirectorioFTPRemoto As Global.System.Data.DataColumn
        Private columnUsuarioFTP As Global.System.Data.DataColumn
        Private columnPasswordFTP As Global.System.Data.DataColumn
        Private columnDirectorioLocal As Global.System.Data.DataColumn
        Private columnTipo As Global.System.Data.DataColumn
        Private columnDirectorioRemoto As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnTipoSeguridadEntrada As Global.System.Data.DataColumn
        Private columnTipoSeguridadSalida As Global.System.Data.DataColumn

        ''' <summary>
        ''' The table name is set before InitClass, so the columns are created in a table already
        ''' named Config_ComuTerm. BeginInit and EndInit wrap the column set-up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Config_ComuTerm"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies the given table's name, prefix and minimum capacity. CaseSensitive, Locale and
        ''' Namespace are copied only where they differ from those of the given table's DataSet;
        ''' otherwise they are left to follow the DataSet this table joins. The given table must
        ''' belong to a DataSet, because table.DataSet is read in each comparison. No columns are
        ''' created or copied here.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. For example, "es-ES" against "en-US"
            ' copies the table's locale, while two objects for "es-ES" count as equal and copy
            ' nothing.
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
        ''' Like the other column accessors, returns Nothing when InitVars ran on a table that has
        ''' no column of this name.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuario
            End Get
        End Property

        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property

        Public ReadOnly Property ServidorPOP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnServidorPOP3
            End Get
        End Property

        ''' <summary>
        ''' PuertoPOP3 is a Decimal column, as are Codigo, PuertoSMTP, SmtpAut, Tipo and both
        ''' TipoSeguridad columns; the other 17 columns are String.
        ''' </summary>
        Public ReadOnly Property PuertoPOP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuertoPOP3
            End Get
        End Property

        Public ReadOnly Property ServidorSMTPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServidorSMTP
            End Get
        End Property

        Public ReadOnly Property PuertoSMTPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuertoSMTP
            End Get
        End Property

        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        Public ReadOnly Property EmailRemotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailRemoto
            End Get
        End Property

        Public ReadOnly Property SmtpAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmtpAut
            End Get
        End Property

        Public ReadOnly Property UsuarioAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuarioAut
            End Get
        End Property

        Public ReadOnly Property PasswordAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasswordAut
            End Get
        End Property

        Public ReadOnly Property ServidorFTPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServidorFTP
            End Get
        End Property

        Public ReadOnly Property DirectorioFTPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirectorioFTP
            End Get
        End Property

        Public ReadOnly Property DirectorioFTPRemotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirectorioFTPRemoto
            End Get
        End Property

        Public ReadOnly Property UsuarioFTPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuarioFTP
            End Get
        End Property

        Public ReadOnly Property PasswordFTPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasswordFTP
            End Get
        End Property

        Public ReadOnly Property DirectorioLocalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirectorioLocal
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property DirectorioRemotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirectorioRemoto
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property TipoSeguridadEntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoSeguridadEntrada
            End Get
        End Property

        Public ReadOnly Property TipoSeguridadSalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoSeguridadSalida
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index runs from 0 to Count - 1, and an index outside that range throws from the Rows
        ''' collection. The cast holds because NewRowFromBuilder builds every row of this table as a
        ''' Config_ComuTermRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_ComuTermRow
            Get
                Return CType(Me.Rows(index),Config_ComuTermRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanging, after the base handler, before a row change is committed.
        ''' </summary>
        Public Event Config_ComuTermRowChanging As Config_ComuTermRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowChanged, after the base handler, once a change such as an add, edit or
        ''' commit has been applied.
        ''' </summary>
        Public Event Config_ComuTermRowChanged As Config_ComuTermRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleting, while the row's current values can still be read.
        ''' </summary>
        Public Event Config_ComuTermRowDeleting As Config_ComuTermRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleted. By then, reading the row's current values through its typed
        ''' properties throws DeletedRowInaccessibleException.
        ''' </summary>
        Public Event Config_ComuTermRowDeleted As Config_ComuTermRowChangeEventHandler

        ''' <summary>
        ''' Expects a row from NewConfig_ComuTermRow or this table's NewRow. Rows.Add rejects a row
        ''' that already belongs to this or another table.
        ''' </summary>
        Public Overloads Sub AddConfig_ComuTermRow(ByVal row As Config_ComuTermRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call. The Decimal parameters cannot carry DBNull, so
        ''' a number meant to stay empty must be cleared with its Set...Null method after the row is
        ''' added.
        ''' </summary>
        Public Overloads Function AddConfig_ComuTermRow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Usuario As String,  _
                    ByVal Password As String,  _
                    ByVal ServidorPOP3 As String,  _
                    ByVal PuertoPOP3 As Decimal,  _
                    ByVal ServidorSMTP As String,  _
                    ByVal PuertoSMTP As Decimal,  _
                    ByVal Email As String,  _
                    ByVal EmailRemoto As String,  _
                    ByVal SmtpAut As Decimal,  _
                    ByVal UsuarioAut As String,  _
                    ByVal PasswordAut As String,  _
                    ByVal ServidorFTP As String,  _
                    ByVal DirectorioFTP As String,  _
                    ByVal DirectorioFTPRemoto As String,  _
                    ByVal UsuarioFTP As String,  _
                    ByVal PasswordFTP As String,  _
                    ByVal DirectorioLocal As String,  _
                    ByVal Tipo As Decimal,  _
                    ByVal DirectorioRemoto As String,  _
                    ByVal Descripcion As String,  _
                    ByVal TipoSeguridadEntrada As Decimal,  _
                    ByVal TipoSeguridadSalida As Decimal) As Config_ComuTermRow
            ' NewRow goes through NewRowFromBuilder, so this cast cannot fail. The row stays
            ' detached until Rows.Add.
            Dim rowConfig_ComuTermRow As Config_ComuTermRow = CType(Me.NewRow,Config_ComuTermRow)
            ' ItemArray assigns values by position, so this list must follow the column order set
            ' in InitClass. Codigo goes to index 0, Tipo to 18 and TipoSeguridadSalida to 22, 23
            ' values in all. Reordering either list puts values into the wrong columns, or fails
            ' when a value cannot convert to its column's type.
            Dim columnValuesArray() As Object = New Object() {Codigo, Usuario, Password, ServidorPOP3, PuertoPOP3, ServidorSMTP, PuertoSMTP, Email, EmailRemoto, SmtpAut, UsuarioAut, PasswordAut, ServidorFTP, DirectorioFTP, DirectorioFTPRemoto, UsuarioFTP, PasswordFTP, DirectorioLocal, Tipo, DirectorioRemoto, Descripcion, TipoSeguridadEntrada, TipoSeguridadSalida}
            ' Each value is converted to its column's type here. If a conversion throws, the
            ' method stops before the row is added.
            rowConfig_ComuTermRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with the Add action, so the typed events
            ' run before the new row is returned.
            Me.Rows.Add(rowConfig_ComuTermRow)
            Return rowConfig_ComuTermRow
        End Function

        ''' <summary>
        ''' The base Clone copies columns but not rows. InitVars then rebinds the column fields to
        ''' the clone's own columns, so the clone's accessors and rows do not reach into this
        ''' table's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_ComuTermDataTable = CType(MyBase.Clone,Config_ComuTermDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' DataTable calls this when it needs a fresh table of the same type, as in Clone, so
        ''' copies stay Config_ComuTermDataTable rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_ComuTermDataTable()
        End Function

        ''' <summary>
        ''' Rebinds every column field by name for columns created elsewhere, such as in a clone or
        ''' a schema that was read in. A name missing from Columns leaves its field Nothing, and any
        ''' row property for that column then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnUsuario = MyBase.Columns("Usuario")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnServidorPOP3 = MyBase.Columns("ServidorPOP3")
            Me.columnPuertoPOP3 = MyBase.Columns("PuertoPOP3")
            Me.columnServidorSMTP = MyBase.Columns("ServidorSMTP")
            Me.columnPuertoSMTP = MyBase.Columns("PuertoSMTP")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnEmailRemoto = MyBase.Columns("EmailRemoto")
            Me.columnSmtpAut = MyBase.Columns("SmtpAut")
            Me.columnUsuarioAut = MyBase.Columns("UsuarioAut")
            Me.columnPasswordAut = MyBase.Columns("PasswordAut")
            Me.columnServidorFTP = MyBase.Columns("ServidorFTP")
            Me.columnDirectorioFTP = MyBase.Columns("DirectorioFTP")
            Me.columnDirectorioFTPRemoto = MyBase.Columns("DirectorioFTPRemoto")
            Me.columnUsuarioFTP = MyBase.Columns("UsuarioFTP")
            Me.columnPasswordFTP = MyBase.Columns("PasswordFTP")
            Me.columnDirectorioLocal = MyBase.Columns("DirectorioLocal")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnDirectorioRemoto = MyBase.Columns("DirectorioRemoto")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTipoSeguridadEntrada = MyBase.Columns("TipoSeguridadEntrada")
            Me.columnTipoSeguridadSalida = MyBase.Columns("TipoSeguridadSalida")
        End Sub

        ''' <summary>
        ''' Creates the 23 columns in the order the value array of AddConfig_ComuTermRow expects,
        ''' each with no expression and mapped as an XML element. No key, uniqueness or non-null
        ''' rule is set here, so rows with equal Codigo values or empty columns are accepted.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnUsuario = New Global.System.Data.DataColumn("Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuario)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnServidorPOP3 = New Global.System.Data.DataColumn("ServidorPOP3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServidorPOP3)
            Me.columnPuertoPOP3 = New Global.System.Data.DataColumn("PuertoPOP3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuertoPOP3)
            Me.columnServidorSMTP = New Global.System.Data.DataColumn("ServidorSMTP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServidorSMTP)
            Me.columnPuertoSMTP = New Global.System.Data.DataColumn("PuertoSMTP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuertoSMTP)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnEmailRemoto = New Global.System.Data.DataColumn("EmailRemoto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailRemoto)
            Me.columnSmtpAut = New Global.System.Data.DataColumn("SmtpAut", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmtpAut)
            Me.columnUsuarioAut = New Global.System.Data.DataColumn("UsuarioAut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuarioAut)
            Me.columnPasswordAut = New Global.System.Data.DataColumn("PasswordAut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasswordAut)
            Me.columnServidorFTP = New Global.System.Data.DataColumn("ServidorFTP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServidorFTP)
            Me.columnDirectorioFTP = New Global.System.Data.DataColumn("DirectorioFTP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectorioFTP)
            Me.columnDirectorioFTPRemoto = New Global.System.Data.DataColumn("DirectorioFTPRemoto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectorioFTPRemoto)
            Me.columnUsuarioFTP = New Global.System.Data.DataColumn("UsuarioFTP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuarioFTP)
            Me.columnPasswordFTP = New Global.System.Data.DataColumn("PasswordFTP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasswordFTP)
            Me.columnDirectorioLocal = New Global.System.Data.DataColumn("DirectorioLocal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectorioLocal)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnDirectorioRemoto = New Global.System.Data.DataColumn("DirectorioRemoto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectorioRemoto)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTipoSeguridadEntrada = New Global.System.Data.DataColumn("TipoSeguridadEntrada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoSeguridadEntrada)
            Me.columnTipoSeguridadSalida = New Global.System.Data.DataColumn("TipoSeguridadSalida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoSeguridadSalida)
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's schema and all columns empty. It joins the
        ''' table only through AddConfig_ComuTermRow.
        ''' </summary>
        Public Function NewConfig_ComuTermRow() As Config_ComuTermRow
            Return CType(Me.NewRow,Config_ComuTermRow)
        End Function

        ''' <summary>
        ''' DataTable calls this for every new row, including those made by NewRow and by loading,
        ''' which is what lets the casts to Config_ComuTermRow elsewhere hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_ComuTermRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row type it holds, matching NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_ComuTermRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so subscribers to the untyped RowChanged event hear of a
        ''' change before the typed event's subscribers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' e.Row is cast to the typed row; the action, for example Add after Rows.Add or Commit
            ' after AcceptChanges, is passed on unchanged.
            RaiseEvent Config_ComuTermRowChanged(Me, New Config_ComuTermRowChangeEvent(CType(e.Row,Config_ComuTermRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_ComuTermRowChanging(Me, New Config_ComuTermRowChangeEvent(CType(e.Row,Config_ComuTermRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs after the row is marked deleted. Handlers can read only its Original version, not
        ''' the current values the typed properties return.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_ComuTermRowDeleted(Me, New Config_ComuTermRowChangeEvent(CType(e.Row,Config_ComuTermRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before the row is marked deleted, so handlers still see its current values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_ComuTermRowDeleting(Me, New Config_ComuTermRowChangeEvent(CType(e.Row,Config_ComuTermRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once. The row leaves the table
        ''' without a pending delete, unlike Row.Delete.
        ''' </summary>
        Public Sub RemoveConfig_ComuTermRow(ByVal row As Config_ComuTermRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_ComuTermRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table, so each property reaches its column field without casting Me.Table
        ''' every time.
        ''' </summary>
        Private tableConfig_ComuTerm As Config_ComuTermDataTable

        ''' <summary>
        ''' Rows are only built through the table's NewRowFromBuilder, so Me.Table is a
        ''' Config_ComuTermDataTable when this cast runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_ComuTerm = CType(Me.Table,Config_ComuTermDataTable)
        End Sub

        ''' <summary>
        ''' When Codigo holds DBNull, the Decimal cast throws InvalidCastException, which is
        ''' rethrown as StrongTypingException. Call IsCodigoNull first when the column may be empty.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the value into the row's current version, raising RowChanging and
                ' RowChanged if the row belongs to the table.
                Me(Me.tableConfig_ComuTerm.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String columns keep the same rule: DBNull cannot be cast to String, so an empty Usuario
        ''' throws instead of returning Nothing or an empty string.
        ''' </summary>
        Public Property Usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.UsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Usuario' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.UsuarioColumn) = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.PasswordColumn) = value
            End Set
        End Property

        Public Property ServidorPOP3() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.ServidorPOP3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServidorPOP3' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.ServidorPOP3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The port is held as Decimal, so a caller needing an Integer port converts it, and an
        ''' empty port throws StrongTypingException rather than reading as 0.
        ''' </summary>
        Public Property PuertoPOP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.PuertoPOP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PuertoPOP3' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.PuertoPOP3Column) = value
            End Set
        End Property

        Public Property ServidorSMTP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.ServidorSMTPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServidorSMTP' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.ServidorSMTPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same as PuertoPOP3; it pairs with IsPuertoSMTPNull and SetPuertoSMTPNull for an unset
        ''' port.
        ''' </summary>
        Public Property PuertoSMTP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.PuertoSMTPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PuertoSMTP' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.PuertoSMTPColumn) = value
            End Set
        End Property

        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.EmailColumn) = value
            End Set
        End Property

        Public Property EmailRemoto() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.EmailRemotoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailRemoto' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.EmailRemotoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SmtpAut is a Decimal column, not a Boolean, and this row applies no range check to what
        ''' it reads or writes.
        ''' </summary>
        Public Property SmtpAut() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.SmtpAutColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmtpAut' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.SmtpAutColumn) = value
            End Set
        End Property

        Public Property UsuarioAut() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.UsuarioAutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsuarioAut' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.UsuarioAutColumn) = value
            End Set
        End Property

        Public Property PasswordAut() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.PasswordAutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PasswordAut' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.PasswordAutColumn) = value
            End Set
        End Property

        Public Property ServidorFTP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.ServidorFTPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServidorFTP' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.ServidorFTPColumn) = value
            End Set
        End Property

        Public Property DirectorioFTP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.DirectorioFTPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DirectorioFTP' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.DirectorioFTPColumn) = value
            End Set
        End Property

        Public Property DirectorioFTPRemoto() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.DirectorioFTPRemotoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DirectorioFTPRemoto' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.DirectorioFTPRemotoColumn) = value
            End Set
        End Property

        Public Property UsuarioFTP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.UsuarioFTPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsuarioFTP' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.UsuarioFTPColumn) = value
            End Set
        End Property

        Public Property PasswordFTP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.PasswordFTPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PasswordFTP' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.PasswordFTPColumn) = value
            End Set
        End Property

        Public Property DirectorioLocal() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.DirectorioLocalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DirectorioLocal' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.DirectorioLocalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tipo is read and written as a plain Decimal, with no range check in this row.
        ''' </summary>
        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.TipoColumn) = value
            End Set
        End Property

        Public Property DirectorioRemoto() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.DirectorioRemotoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DirectorioRemoto' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.DirectorioRemotoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Both TipoSeguridad columns are Decimal and, like every column here, can hold DBNull, so
        ''' check the Is...Null method before reading.
        ''' </summary>
        Public Property TipoSeguridadEntrada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.TipoSeguridadEntradaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoSeguridadEntrada' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.TipoSeguridadEntradaColumn) = value
            End Set
        End Property

        Public Property TipoSeguridadSalida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuTerm.TipoSeguridadSalidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoSeguridadSalida' in table 'Config_ComuTerm' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuTerm.TipoSeguridadSalidaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True only when Codigo holds DBNull; the Codigo getter throws in exactly that case.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.CodigoColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull. This is the only way to empty Codigo through this row, because its setter
        ''' takes only a Decimal.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tableConfig_ComuTerm.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' For a String column this is True only for DBNull; an empty string is a value and reads
        ''' back normally.
        ''' </summary>
        Public Function IsUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.UsuarioColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull rather than Nothing or an empty string, after which the Usuario getter
        ''' throws until a value is set.
        ''' </summary>
        Public Sub SetUsuarioNull()
            Me(Me.tableConfig_ComuTerm.UsuarioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.PasswordColumn)
        End Function

        Public Sub SetPasswordNull()
            Me(Me.tableConfig_ComuTerm.PasswordColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsServidorPOP3Null() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.ServidorPOP3Column)
        End Function

        Public Sub SetServidorPOP3Null()
            Me(Me.tableConfig_ComuTerm.ServidorPOP3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Lets a port be tested before reading PuertoPOP3, whose getter throws on DBNull.
        ''' </summary>
        Public Function IsPuertoPOP3Null() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.PuertoPOP3Column)
        End Function

        Public Sub SetPuertoPOP3Null()
            Me(Me.tableConfig_ComuTerm.PuertoPOP3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsServidorSMTPNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.ServidorSMTPColumn)
        End Function

        Public Sub SetServidorSMTPNull()
            Me(Me.tableConfig_ComuTerm.ServidorSMTPColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPuertoSMTPNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.PuertoSMTPColumn)
        End Function

        Public Sub SetPuertoSMTPNull()
            Me(Me.tableConfig_ComuTerm.PuertoSMTPColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.EmailColumn)
        End Function

        Public Sub SetEmailNull()
            Me(Me.tableConfig_ComuTerm.EmailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmailRemotoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.EmailRemotoColumn)
        End Function

        Public Sub SetEmailRemotoNull()
            Me(Me.tableConfig_ComuTerm.EmailRemotoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests SmtpAut for DBNull, the only state in which its getter throws.
        ''' </summary>
        Public Function IsSmtpAutNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.SmtpAutColumn)
        End Function

        Public Sub SetSmtpAutNull()
            Me(Me.tableConfig_ComuTerm.SmtpAutColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUsuarioAutNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.UsuarioAutColumn)
        End Function

        Public Sub SetUsuarioAutNull()
            Me(Me.tableConfig_ComuTerm.UsuarioAutColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPasswordAutNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.PasswordAutColumn)
        End Function

        Public Sub SetPasswordAutNull()
            Me(Me.tableConfig_ComuTerm.PasswordAutColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsServidorFTPNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.ServidorFTPColumn)
        End Function

        Public Sub SetServidorFTPNull()
            Me(Me.tableConfig_ComuTerm.ServidorFTPColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDirectorioFTPNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.DirectorioFTPColumn)
        End Function

        Public Sub SetDirectorioFTPNull()
            Me(Me.tableConfig_ComuTerm.DirectorioFTPColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDirectorioFTPRemotoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.DirectorioFTPRemotoColumn)
        End Function

        Public Sub SetDirectorioFTPRemotoNull()
            Me(Me.tableConfig_ComuTerm.DirectorioFTPRemotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUsuarioFTPNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.UsuarioFTPColumn)
        End Function

        Public Sub SetUsuarioFTPNull()
            Me(Me.tableConfig_ComuTerm.UsuarioFTPColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPasswordFTPNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.PasswordFTPColumn)
        End Function

        Public Sub SetPasswordFTPNull()
            Me(Me.tableConfig_ComuTerm.PasswordFTPColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDirectorioLocalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.DirectorioLocalColumn)
        End Function

        Public Sub SetDirectorioLocalNull()
            Me(Me.tableConfig_ComuTerm.DirectorioLocalColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests Tipo for DBNull before reading it as Decimal.
        ''' </summary>
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tableConfig_ComuTerm.TipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDirectorioRemotoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.DirectorioRemotoColumn)
        End Function

        Public Sub SetDirectorioRemotoNull()
            Me(Me.tableConfig_ComuTerm.DirectorioRemotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableConfig_ComuTerm.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoSeguridadEntradaNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.TipoSeguridadEntradaColumn)
        End Function

        Public Sub SetTipoSeguridadEntradaNull()
            Me(Me.tableConfig_ComuTerm.TipoSeguridadEntradaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoSeguridadSalidaNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuTerm.TipoSeguridadSalidaColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in TipoSeguridadSalida. No other call in this row can empty this Decimal
        ''' column.
        ''' </summary>
        Public Sub SetTipoSeguridadSalidaNull()
            Me(Me.tableConfig_ComuTerm.TipoSeguridadSalidaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Argument for the four typed row events. It holds the row and action captured when the event
    ''' was raised, and both are read-only afterwards.
    ''' </summary>
    Public Class Config_ComuTermRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Config_ComuTermRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values without checks, so a Nothing row is passed through as Nothing.
        ''' </summary>
        Public Sub New(ByVal row As Config_ComuTermRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Config_ComuTermRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction that caused the event, for example Add for Rows.Add, Change for an
        ''' edit, or Delete for a deletion.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
