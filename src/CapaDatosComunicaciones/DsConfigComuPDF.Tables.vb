Option Strict Off
Option Explicit On

'Members of the typed DataSet DsConfigComuPDF that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsConfigComuPDF
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Holds the one table this DataSet builds. The Config_ComuPDF property returns this field
    ''' rather than searching Tables, so InitVars must rebind it by name whenever the Tables
    ''' collection may hold a different instance, as after Clone.
    ''' </summary>
    Private tableConfig_ComuPDF As Config_ComuPDFDataTable

    ''' <summary>
    ''' Builds the schema in place. InitClass runs between BeginInit and EndInit, so the table is
    ''' created and added while initialization is in progress. A new DsConfigComuPDF starts with one
    ''' empty Config_ComuPDF table and no rows.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Hidden from property browsers. The Content setting makes designer serialization write out
    ''' the table's contents instead of treating the property as a reference to assign.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_ComuPDF() As Config_ComuPDFDataTable
        Get
            ' Returns the field as last set by InitClass or InitVars. It is Nothing if InitVars
            ' found no table named Config_ComuPDF in the collection.
            Return Me.tableConfig_ComuPDF
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the structure, not the rows, into a new DsConfigComuPDF. The copy's
    ''' field is then rebound to the table in its own Tables collection, so the property never hands
    ''' out this instance's table. The serialization mode is set to match this instance.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConfigComuPDF = CType(MyBase.Clone,DsConfigComuPDF)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for InitVars(True): it rebinds the table field and also refreshes that table's
    ''' cached column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' With initTable False, only the DataSet-level field is rebound. With True, the table's column
    ''' fields are re-read as well. A missing name gives Nothing, which the inner check guards. A
    ''' table with that name that is not a Config_ComuPDFDataTable makes the CType throw
    ''' InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_ComuPDF = CType(MyBase.Tables("Config_ComuPDF"),Config_ComuPDFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_ComuPDF) Is Nothing) Then
                Me.tableConfig_ComuPDF.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet name, prefix and XML namespace used when schema and data are written or
    ''' read. It then creates the table and adds it under the name Config_ComuPDF, the only name by
    ''' which InitVars and Clone later find it.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsConfigComuPDF"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigComuPDF.xsd"
        ' With enforcement on, a change that breaks any constraint the tables carry throws
        ' ConstraintException at once, instead of waiting until enforcement is switched back on.
        Me.EnforceConstraints = true
        ' IncludeSchema writes the full schema alongside the data when the DataSet is serialized,
        ' so the receiving side can rebuild the typed structure from the stream.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_ComuPDF = New Config_ComuPDFDataTable()
        MyBase.Tables.Add(Me.tableConfig_ComuPDF)
    End Sub

    ''' <summary>
    ''' Signature shared by the table's four row events. Handlers receive the row already cast to
    ''' Config_ComuPDFRow, together with the DataRowAction taken from the base notification.
    ''' </summary>
    Public Delegate Sub Config_ComuPDFRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_ComuPDFRowChangeEvent)

    Partial Public Class Config_ComuPDFDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_ComuPDFRow)
        ''' <summary>
        ''' One cached DataColumn per column, declared in the same order that InitClass adds them.
        ''' The row accessors read and write through these fields instead of by name, so InitVars
        ''' must refresh them after any copy of the schema.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnUsuario As Global.System.Data.DataColumn
        Private columnPassword As Global.System.Data.DataColumn
        Private columnServidorPOP3 As Global.System.Data.DataColumn
        Private columnPuertoPOP3 As Global.System.Data.DataColumn
        Private columnServidorSMTP As Global.System.Data.DataColumn
        Private columnPuertoSMTP As Global.System.Data.DataColumn
        Private columnEmail As Global.System.Data.DataColumn
        Private columnSmtpAut As Global.System.Data.DataColumn
        Private columnUsuarioAut As Global.System.Data.DataColumn
        Private columnPasswordAut As Global.System.Data.DataColumn
        Private columnTipoSeguridadEntrada As Global.System.Data.DataColumn
        Private columnTipoSeguridadSalida As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table before building the columns, so the DataSet can find it by that fixed
        ''' name. BeginInit and EndInit bracket the column setup in InitClass.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Config_ComuPDF"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from another table; no columns or rows are copied.
        ''' InitClass is not called, so every column field stays Nothing until InitVars runs. The
        ''' source table must belong to a DataSet, because its DataSet settings are read.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table differs
            ' from its DataSet. Otherwise they are left unset here and keep following the DataSet
            ' that this table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names. For example, two culture objects for the
            ' same culture compare equal, and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison, whatever their values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Each column accessor returns its cached DataColumn. The accessor returns Nothing if
        ''' InitVars ran on a table lacking that column name.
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
        ''' Hidden from browsers. The value mirrors Rows.Count, which also counts rows marked
        ''' deleted until their changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts Rows(index) to the typed row. An index outside 0 to Count - 1 makes the row
        ''' collection throw.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_ComuPDFRow
            Get
                Return CType(Me.Rows(index),Config_ComuPDFRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed events, each raised by one of the OnRow overrides below, right after the matching
        ''' base DataTable event.
        ''' </summary>
        Public Event Config_ComuPDFRowChanging As Config_ComuPDFRowChangeEventHandler

        Public Event Config_ComuPDFRowChanged As Config_ComuPDFRowChangeEventHandler

        Public Event Config_ComuPDFRowDeleting As Config_ComuPDFRowChangeEventHandler

        Public Event Config_ComuPDFRowDeleted As Config_ComuPDFRowChangeEventHandler

        ''' <summary>
        ''' Adds a row built with NewConfig_ComuPDFRow. Rows.Add throws if the row already belongs
        ''' to this or another table. Columns still DBNull stay null, because the columns allow
        ''' nulls.
        ''' </summary>
        Public Overloads Sub AddConfig_ComuPDFRow(ByVal row As Config_ComuPDFRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call, then returns it. Rows.Add raises the Changing
        ''' and Changed events with DataRowAction.Add.
        ''' </summary>
        Public Overloads Function AddConfig_ComuPDFRow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Usuario As String,  _
                    ByVal Password As String,  _
                    ByVal ServidorPOP3 As String,  _
                    ByVal PuertoPOP3 As Decimal,  _
                    ByVal ServidorSMTP As String,  _
                    ByVal PuertoSMTP As Decimal,  _
                    ByVal Email As String,  _
                    ByVal SmtpAut As Decimal,  _
                    ByVal UsuarioAut As String,  _
                    ByVal PasswordAut As String,  _
                    ByVal TipoSeguridadEntrada As Decimal,  _
                    ByVal TipoSeguridadSalida As Decimal) As Config_ComuPDFRow
            Dim rowConfig_ComuPDFRow As Config_ComuPDFRow = CType(Me.NewRow,Config_ComuPDFRow)
            ' The array order must match the column order from InitClass: Codigo is first and
            ' TipoSeguridadSalida is fourteenth. The ItemArray assignment fills columns by
            ' position, so arguments given in a different order would land in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Usuario, Password, ServidorPOP3, PuertoPOP3, ServidorSMTP, PuertoSMTP, Email, SmtpAut, UsuarioAut, PasswordAut, TipoSeguridadEntrada, TipoSeguridadSalida}
            ' Assigning ItemArray converts each value to its column's type. A value that cannot be
            ' converted throws before Rows.Add runs, so the table is left unchanged.
            rowConfig_ComuPDFRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_ComuPDFRow)
            Return rowConfig_ComuPDFRow
        End Function

        ''' <summary>
        ''' The base Clone makes the new table through CreateInstance and copies the structure. The
        ''' copy's column collection may hold different DataColumn objects from those its
        ''' constructor cached, so InitVars rebinds the fields by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_ComuPDFDataTable = CType(MyBase.Clone,Config_ComuPDFDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes base DataTable operations that create new tables, such as Clone, produce this
        ''' typed class instead of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_ComuPDFDataTable()
        End Function

        ''' <summary>
        ''' Rebinds every column field by name from the current collection. A missing name leaves
        ''' that field Nothing, and the matching row property then fails when it is read or set.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUsuario = MyBase.Columns("Usuario")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnServidorPOP3 = MyBase.Columns("ServidorPOP3")
            Me.columnPuertoPOP3 = MyBase.Columns("PuertoPOP3")
            Me.columnServidorSMTP = MyBase.Columns("ServidorSMTP")
            Me.columnPuertoSMTP = MyBase.Columns("PuertoSMTP")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnSmtpAut = MyBase.Columns("SmtpAut")
            Me.columnUsuarioAut = MyBase.Columns("UsuarioAut")
            Me.columnPasswordAut = MyBase.Columns("PasswordAut")
            Me.columnTipoSeguridadEntrada = MyBase.Columns("TipoSeguridadEntrada")
            Me.columnTipoSeguridadSalida = MyBase.Columns("TipoSeguridadSalida")
        End Sub

        ''' <summary>
        ''' Creates the fourteen columns. Six are Decimal: Codigo, PuertoPOP3, PuertoSMTP, SmtpAut,
        ''' TipoSeguridadEntrada and TipoSeguridadSalida. The other eight are String. The order of
        ''' adding gives ordinals 0 to 13, which the ItemArray in AddConfig_ComuPDFRow depends on.
        ''' No column sets a default, an expression or AllowDBNull False, so new rows start with
        ''' every value DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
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
            Me.columnSmtpAut = New Global.System.Data.DataColumn("SmtpAut", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmtpAut)
            Me.columnUsuarioAut = New Global.System.Data.DataColumn("UsuarioAut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuarioAut)
            Me.columnPasswordAut = New Global.System.Data.DataColumn("PasswordAut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasswordAut)
            Me.columnTipoSeguridadEntrada = New Global.System.Data.DataColumn("TipoSeguridadEntrada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoSeguridadEntrada)
            Me.columnTipoSeguridadSalida = New Global.System.Data.DataColumn("TipoSeguridadSalida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoSeguridadSalida)
        End Sub

        ''' <summary>
        ''' Returns a detached row that follows this table's schema. It joins the table only when
        ''' passed to AddConfig_ComuPDFRow. Until each value is set, its property getters throw.
        ''' </summary>
        Public Function NewConfig_ComuPDFRow() As Config_ComuPDFRow
            Return CType(Me.NewRow,Config_ComuPDFRow)
        End Function

        ''' <summary>
        ''' NewRow and row loading call this to create each row. Returning the typed row here is
        ''' what makes every cast to Config_ComuPDFRow in this class succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_ComuPDFRow(builder)
        End Function

        ''' <summary>
        ''' Reports the row class to the base DataTable, which uses it wherever it needs the
        ''' concrete row type, for instance to create typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_ComuPDFRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so the plain RowChanged event fires before the typed one.
        ''' The cast of e.Row holds because NewRowFromBuilder creates only this row type.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_ComuPDFRowChanged(Me, New Config_ComuPDFRowChangeEvent(CType(e.Row,Config_ComuPDFRow), e.Action))
        End Sub

        ''' <summary>
        ''' Changing fires before the new values are kept. An exception thrown by a handler
        ''' propagates out of the call that made the change, which then does not happen.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_ComuPDFRowChanging(Me, New Config_ComuPDFRowChangeEvent(CType(e.Row,Config_ComuPDFRow), e.Action))
        End Sub

        ''' <summary>
        ''' After a deletion the row's current values can no longer be read, so Deleted handlers
        ''' should rely on the event's Action rather than reading columns.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_ComuPDFRowDeleted(Me, New Config_ComuPDFRowChangeEvent(CType(e.Row,Config_ComuPDFRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleting fires while the row's values are still readable, which makes it the place to
        ''' inspect a row that is about to go.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_ComuPDFRowDeleting(Me, New Config_ComuPDFRowChangeEvent(CType(e.Row,Config_ComuPDFRow), e.Action))
        End Sub

        ''' <summary>
        ''' Takes the row out of the collection outright. Calling Delete instead only marks the row,
        ''' so that a later update can remove it from the source. A removed row leaves no pending
        ''' change in the table.
        ''' </summary>
        Public Sub RemoveConfig_ComuPDFRow(ByVal row As Config_ComuPDFRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_ComuPDFRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Set once in the constructor, so that each accessor reaches its column through the typed
        ''' table without a name lookup.
        ''' </summary>
        Private tableConfig_ComuPDF As Config_ComuPDFDataTable

        ''' <summary>
        ''' Rows are made only through NewRowFromBuilder. The builder ties the row to its table, so
        ''' Me.Table is already this typed table when it is cached.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_ComuPDF = CType(Me.Table,Config_ComuPDFDataTable)
        End Sub

        ''' <summary>
        ''' Every typed property follows one pattern. The getter casts the stored value and turns
        ''' the InvalidCastException thrown for DBNull into a StrongTypingException naming the
        ''' column and table. The setter stores through the indexer, which converts to the column
        ''' type. Check IsCodigoNull first to avoid the exception.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    ' On a fresh row from NewConfig_ComuPDFRow, Codigo is DBNull, the CType fails,
                    ' and the caller sees a StrongTypingException. After Codigo = 5 is set, the
                    ' same getter returns 5D.
                    Return CType(Me(Me.tableConfig_ComuPDF.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_ComuPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuPDF.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String columns behave the same way. Under Option Strict Off, the CType of a DBNull to
        ''' String also raises InvalidCastException, so an unset Descripcion throws instead of
        ''' returning Nothing.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuPDF.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Config_ComuPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuPDF.DescripcionColumn) = value
            End Set
        End Property

        Public Property Usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuPDF.UsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Usuario' in table 'Config_ComuPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuPDF.UsuarioColumn) = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuPDF.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'Config_ComuPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuPDF.PasswordColumn) = value
            End Set
        End Property

        Public Property ServidorPOP3() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuPDF.ServidorPOP3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServidorPOP3' in table 'Config_ComuPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuPDF.ServidorPOP3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The port is held as a Decimal. A value such as 110 set from an Integer comes back as
        ''' 110D.
        ''' </summary>
        Public Property PuertoPOP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuPDF.PuertoPOP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PuertoPOP3' in table 'Config_ComuPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuPDF.PuertoPOP3Column) = value
            End Set
        End Property

        Public Property ServidorSMTP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuPDF.ServidorSMTPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServidorSMTP' in table 'Config_ComuPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuPDF.ServidorSMTPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The SMTP port follows the same Decimal pattern as PuertoPOP3. No range is checked here,
        ''' so any Decimal the column accepts is stored.
        ''' </summary>
        Public Property PuertoSMTP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuPDF.PuertoSMTPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PuertoSMTP' in table 'Config_ComuPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuPDF.PuertoSMTPColumn) = value
            End Set
        End Property

        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuPDF.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Config_ComuPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuPDF.EmailColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SmtpAut is a Decimal column with no range check in this code. Whatever meaning its
        ''' values carry is decided by the code that reads it.
        ''' </summary>
        Public Property SmtpAut() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuPDF.SmtpAutColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmtpAut' in table 'Config_ComuPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuPDF.SmtpAutColumn) = value
            End Set
        End Property

        Public Property UsuarioAut() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuPDF.UsuarioAutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsuarioAut' in table 'Config_ComuPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuPDF.UsuarioAutColumn) = value
            End Set
        End Property

        Public Property PasswordAut() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuPDF.PasswordAutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PasswordAut' in table 'Config_ComuPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuPDF.PasswordAutColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' TipoSeguridadEntrada and TipoSeguridadSalida are Decimal columns like SmtpAut. Their
        ''' values pass through unchecked, and a DBNull value throws on read like the other columns.
        ''' </summary>
        Public Property TipoSeguridadEntrada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuPDF.TipoSeguridadEntradaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoSeguridadEntrada' in table 'Config_ComuPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuPDF.TipoSeguridadEntradaColumn) = value
            End Set
        End Property

        Public Property TipoSeguridadSalida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ComuPDF.TipoSeguridadSalidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoSeguridadSalida' in table 'Config_ComuPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ComuPDF.TipoSeguridadSalidaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the row's current value for DBNull. This is the guard to call before the Codigo
        ''' getter. For example, after SetCodigoNull it returns True, and reading Codigo would
        ''' throw.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuPDF.CodigoColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull through the indexer. For a row already in the table, this counts as a
        ''' change: the Changing and Changed events fire, and the row's state records the edit.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tableConfig_ComuPDF.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The Is and Set null pairs below repeat this pattern for each column. Each Is method is
        ''' the check to make before the matching getter, and each Set method is the only way these
        ''' accessors offer to clear a value.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuPDF.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableConfig_ComuPDF.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuPDF.UsuarioColumn)
        End Function

        Public Sub SetUsuarioNull()
            Me(Me.tableConfig_ComuPDF.UsuarioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuPDF.PasswordColumn)
        End Function

        Public Sub SetPasswordNull()
            Me(Me.tableConfig_ComuPDF.PasswordColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsServidorPOP3Null() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuPDF.ServidorPOP3Column)
        End Function

        Public Sub SetServidorPOP3Null()
            Me(Me.tableConfig_ComuPDF.ServidorPOP3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPuertoPOP3Null() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuPDF.PuertoPOP3Column)
        End Function

        Public Sub SetPuertoPOP3Null()
            Me(Me.tableConfig_ComuPDF.PuertoPOP3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsServidorSMTPNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuPDF.ServidorSMTPColumn)
        End Function

        Public Sub SetServidorSMTPNull()
            Me(Me.tableConfig_ComuPDF.ServidorSMTPColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' PuertoSMTP can be cleared independently of PuertoPOP3. A row may hold one port and not
        ''' the other, so each getter needs its own null check.
        ''' </summary>
        Public Function IsPuertoSMTPNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuPDF.PuertoSMTPColumn)
        End Function

        Public Sub SetPuertoSMTPNull()
            Me(Me.tableConfig_ComuPDF.PuertoSMTPColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuPDF.EmailColumn)
        End Function

        Public Sub SetEmailNull()
            Me(Me.tableConfig_ComuPDF.EmailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSmtpAutNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuPDF.SmtpAutColumn)
        End Function

        Public Sub SetSmtpAutNull()
            Me(Me.tableConfig_ComuPDF.SmtpAutColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUsuarioAutNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuPDF.UsuarioAutColumn)
        End Function

        Public Sub SetUsuarioAutNull()
            Me(Me.tableConfig_ComuPDF.UsuarioAutColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPasswordAutNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuPDF.PasswordAutColumn)
        End Function

        Public Sub SetPasswordAutNull()
            Me(Me.tableConfig_ComuPDF.PasswordAutColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoSeguridadEntradaNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuPDF.TipoSeguridadEntradaColumn)
        End Function

        Public Sub SetTipoSeguridadEntradaNull()
            Me(Me.tableConfig_ComuPDF.TipoSeguridadEntradaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The last pair covers TipoSeguridadSalida. Like the others, it compares against DBNull on
        ''' the row's current values.
        ''' </summary>
        Public Function IsTipoSeguridadSalidaNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ComuPDF.TipoSeguridadSalidaColumn)
        End Function

        ''' <summary>
        ''' Clears TipoSeguridadSalida. Reading it afterwards throws a StrongTypingException until a
        ''' new value is assigned.
        ''' </summary>
        Public Sub SetTipoSeguridadSalidaNull()
            Me(Me.tableConfig_ComuPDF.TipoSeguridadSalidaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the typed row events: the affected row and the action. Both are fixed at
    ''' construction and exposed read-only.
    ''' </summary>
    Public Class Config_ComuPDFRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Config_ComuPDFRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's OnRow overrides for each notification. The row passed here is the
        ''' same instance that the base event carried.
        ''' </summary>
        Public Sub New(ByVal row As Config_ComuPDFRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Config_ComuPDFRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action from the base notification. For example, it is Add for a row added through
        ''' AddConfig_ComuPDFRow, Change for a property set on a row in the table, and Delete for a
        ''' deletion.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
