Option Strict Off
Option Explicit On

'Members of the typed DataSet DsAgenciasTransporte that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsAgenciasTransporte
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The single table of this DataSet, created by InitClass. It is updated afterwards only when
    ''' InitVars runs, as Clone does.
    ''' </summary>
    Private tableAgencias_Transporte As Agencias_TransporteDataTable

    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit, so the table, its columns and its key are
    ''' set up as one initialization.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Agencias_Transporte() As Agencias_TransporteDataTable
        Get
            ' Returns the cached reference rather than looking it up by name. After Clone, it
            ' points at the clone's own table.
            Return Me.tableAgencias_Transporte
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone returns an instance of this type with the same schema. InitVars then
        ' rebinds the clone's cached table and column fields to the clone's own objects instead of
        ' leaving them unset.
        Dim cln As DsAgenciasTransporte = CType(MyBase.Clone,DsAgenciasTransporte)
        cln.InitVars
        ' Copied explicitly so the clone serializes its schema the same way as the source.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        ' The parameterless form always refreshes the column fields as well as the table field.
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The name lookup yields Nothing when no table has this name. The check below then skips
        ' the column refresh. With initTable False, only this field is refreshed.
        Me.tableAgencias_Transporte = CType(MyBase.Tables("Agencias_Transporte"),Agencias_TransporteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgencias_Transporte) Is Nothing) Then
                Me.tableAgencias_Transporte.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsAgenciasTransporte"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsAgenciasTransporte.xsd"
        ' Constraints are enforced, so the primary key on Codigo is checked on every add and
        ' change. A second row with Codigo 3 while one already exists throws ConstraintException.
        Me.EnforceConstraints = true
        ' With IncludeSchema, the full schema is written together with the data when the DataSet
        ' is serialized.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAgencias_Transporte = New Agencias_TransporteDataTable()
        MyBase.Tables.Add(Me.tableAgencias_Transporte)
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events. Handlers receive the typed row and the
    ''' DataRowAction from the base event.
    ''' </summary>
    Public Delegate Sub Agencias_TransporteRowChangeEventHandler(ByVal sender As Object, ByVal e As Agencias_TransporteRowChangeEvent)

    Partial Public Class Agencias_TransporteDataTable
        Inherits Global.System.Data.TypedTableBase(Of Agencias_TransporteRow)
        ''' <summary>
        ''' Eleven column fields, in the order InitClass adds them. That order is also the ItemArray
        ''' order that AddAgencias_TransporteRow relies on.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnNombre As Global.System.Data.DataColumn
        Private columnDireccion As Global.System.Data.DataColumn
        Private columnCodigo_Postal As Global.System.Data.DataColumn
        Private columnPoblacion As Global.System.Data.DataColumn
        Private columnTelefono1 As Global.System.Data.DataColumn
        Private columnTelefono2 As Global.System.Data.DataColumn
        Private columnFax As Global.System.Data.DataColumn
        Private columnE_Mail As Global.System.Data.DataColumn
        Private columnResponsable As Global.System.Data.DataColumn
        Private columnObservaciones As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass, so the table is already named when its columns and
        ''' key are created.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Agencias_Transporte"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from another table, but not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
        ''' DataSet's, so inherited values stay inherited. table.DataSet must not be Nothing, or
        ''' these comparisons throw NullReferenceException.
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
        ''' Each column property returns its cached field. The row properties use these to index
        ''' values without a name lookup.
        ''' </summary>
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

        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property

        Public ReadOnly Property Codigo_PostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Postal
            End Get
        End Property

        Public ReadOnly Property PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property

        Public ReadOnly Property Telefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1
            End Get
        End Property

        Public ReadOnly Property Telefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2
            End Get
        End Property

        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property

        Public ReadOnly Property E_MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_Mail
            End Get
        End Property

        Public ReadOnly Property ResponsableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResponsable
            End Get
        End Property

        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same as Rows.Count. This includes rows marked Deleted whose deletion has not
                ' been accepted yet.
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Agencias_TransporteRow
            Get
                ' The cast holds because NewRowFromBuilder creates only Agencias_TransporteRow
                ' rows. An index outside 0 to Count - 1 throws from Rows.
                Return CType(Me.Rows(index),Agencias_TransporteRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised by the OnRow overrides below, each after its base DataTable event.
        ''' </summary>
        Public Event Agencias_TransporteRowChanging As Agencias_TransporteRowChangeEventHandler

        Public Event Agencias_TransporteRowChanged As Agencias_TransporteRowChangeEventHandler

        Public Event Agencias_TransporteRowDeleting As Agencias_TransporteRowChangeEventHandler

        Public Event Agencias_TransporteRowDeleted As Agencias_TransporteRowChangeEventHandler

        ''' <summary>
        ''' The row should come from NewAgencias_TransporteRow on this table. A row that already
        ''' belongs to another table makes Rows.Add throw ArgumentException.
        ''' </summary>
        Public Overloads Sub AddAgencias_TransporteRow(ByVal row As Agencias_TransporteRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Arguments fill ItemArray by position. Ten of the eleven are String, so swapping two of
        ''' them, such as Telefono1 and Fax, compiles and is stored silently in the wrong columns.
        ''' Codigo must come first and must not already be used.
        ''' </summary>
        Public Overloads Function AddAgencias_TransporteRow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Nombre As String,  _
                    ByVal Direccion As String,  _
                    ByVal Codigo_Postal As String,  _
                    ByVal Poblacion As String,  _
                    ByVal Telefono1 As String,  _
                    ByVal Telefono2 As String,  _
                    ByVal Fax As String,  _
                    ByVal E_Mail As String,  _
                    ByVal Responsable As String,  _
                    ByVal Observaciones As String) As Agencias_TransporteRow
            Dim rowAgencias_TransporteRow As Agencias_TransporteRow = CType(Me.NewRow,Agencias_TransporteRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Nombre, Direccion, Codigo_Postal, Poblacion, Telefono1, Telefono2, Fax, E_Mail, Responsable, Observaciones}
            rowAgencias_TransporteRow.ItemArray = columnValuesArray
            ' Rows.Add checks the key on Codigo. A duplicate raises ConstraintException and the
            ' row is not added.
            Me.Rows.Add(rowAgencias_TransporteRow)
            Return rowAgencias_TransporteRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars binds the clone's column fields to the clone's own columns rather than
            ' leaving them unset.
            Dim cln As Agencias_TransporteDataTable = CType(MyBase.Clone,Agencias_TransporteDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base cloning and copying create an Agencias_TransporteDataTable instead of
            ' a plain DataTable.
            Return New Agencias_TransporteDataTable()
        End Function

        Friend Sub InitVars()
            ' Each column is found by name. A missing column leaves its field Nothing, and the row
            ' properties that use it will then fail.
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnCodigo_Postal = MyBase.Columns("Codigo_Postal")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnTelefono1 = MyBase.Columns("Telefono1")
            Me.columnTelefono2 = MyBase.Columns("Telefono2")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnE_Mail = MyBase.Columns("E_Mail")
            Me.columnResponsable = MyBase.Columns("Responsable")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
        End Sub

        Private Sub InitClass()
            ' Codigo is the only Decimal column. All the others are String with no null rule, so
            ' they may hold DBNull.
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnCodigo_Postal = New Global.System.Data.DataColumn("Codigo_Postal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Postal)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnTelefono1 = New Global.System.Data.DataColumn("Telefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1)
            Me.columnTelefono2 = New Global.System.Data.DataColumn("Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnE_Mail = New Global.System.Data.DataColumn("E_Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Mail)
            Me.columnResponsable = New Global.System.Data.DataColumn("Responsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsable)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            ' The final True makes this unique constraint the table's primary key, so Rows.Find
            ' with a Codigo value locates a row or returns Nothing.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            ' A row whose Codigo is DBNull cannot enter the table.
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewAgencias_TransporteRow() As Agencias_TransporteRow
            ' Returns a detached row with every column DBNull. It joins the table only through
            ' AddAgencias_TransporteRow.
            Return CType(Me.NewRow,Agencias_TransporteRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by NewRow. This override is what makes every row of this table an
            ' Agencias_TransporteRow.
            Return New Agencias_TransporteRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Agencias_TransporteRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base method runs first, so subscribers to DataTable.RowChanged hear of a change
            ' before subscribers to Agencias_TransporteRowChanged.
            MyBase.OnRowChanged(e)
            RaiseEvent Agencias_TransporteRowChanged(Me, New Agencias_TransporteRowChangeEvent(CType(e.Row,Agencias_TransporteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Raised before the change is applied, after the base RowChanging subscribers.
            RaiseEvent Agencias_TransporteRowChanging(Me, New Agencias_TransporteRowChangeEvent(CType(e.Row,Agencias_TransporteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Agencias_TransporteRowDeleted(Me, New Agencias_TransporteRowChangeEvent(CType(e.Row,Agencias_TransporteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised before the deletion completes, so handlers can still read the row's values.
            RaiseEvent Agencias_TransporteRowDeleting(Me, New Agencias_TransporteRowChangeEvent(CType(e.Row,Agencias_TransporteRow), e.Action))
        End Sub

        Public Sub RemoveAgencias_TransporteRow(ByVal row As Agencias_TransporteRow)
            ' Rows.Remove takes the row out of the collection at once. Delete, by contrast, leaves
            ' it marked Deleted until the changes are accepted.
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Agencias_TransporteRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table, cached in the constructor so each property reaches its column object
        ''' directly.
        ''' </summary>
        Private tableAgencias_Transporte As Agencias_TransporteDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast succeeds because rows of this type are created only by this table's
            ' NewRowFromBuilder.
            Me.tableAgencias_Transporte = CType(Me.Table,Agencias_TransporteDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    ' Codigo is guarded as well. A fresh row from NewAgencias_TransporteRow holds
                    ' DBNull here until Codigo is assigned, and reading it then throws
                    ' StrongTypingException.
                    Return CType(Me(Me.tableAgencias_Transporte.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Agencias_Transporte' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencias_Transporte.CodigoColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    ' A DBNull value fails the cast and is rethrown as StrongTypingException. Test
                    ' IsNombreNull before reading.
                    Return CType(Me(Me.tableAgencias_Transporte.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Agencias_Transporte' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencias_Transporte.NombreColumn) = value
            End Set
        End Property

        Public Property Direccion() As String
            Get
                Try 
                    ' Same rule as every String column here: any String value is returned as is,
                    ' and only DBNull makes the getter throw.
                    Return CType(Me(Me.tableAgencias_Transporte.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion' in table 'Agencias_Transporte' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencias_Transporte.DireccionColumn) = value
            End Set
        End Property

        Public Property Codigo_Postal() As String
            Get
                Try 
                    ' Held as a String, not a number, so a value such as 08001 keeps its leading
                    ' zero.
                    Return CType(Me(Me.tableAgencias_Transporte.Codigo_PostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal' in table 'Agencias_Transporte' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencias_Transporte.Codigo_PostalColumn) = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencias_Transporte.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'Agencias_Transporte' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencias_Transporte.PoblacionColumn) = value
            End Set
        End Property

        Public Property Telefono1() As String
            Get
                Try 
                    ' Telefono1, Telefono2 and Fax are independent columns. Any of them may be
                    ' DBNull while the others are set.
                    Return CType(Me(Me.tableAgencias_Transporte.Telefono1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono1' in table 'Agencias_Transporte' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencias_Transporte.Telefono1Column) = value
            End Set
        End Property

        Public Property Telefono2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencias_Transporte.Telefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono2' in table 'Agencias_Transporte' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencias_Transporte.Telefono2Column) = value
            End Set
        End Property

        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencias_Transporte.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'Agencias_Transporte' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencias_Transporte.FaxColumn) = value
            End Set
        End Property

        Public Property E_Mail() As String
            Get
                Try 
                    ' Guard E_Mail with IsE_MailNull. Nothing in the schema restricts its text.
                    Return CType(Me(Me.tableAgencias_Transporte.E_MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E_Mail' in table 'Agencias_Transporte' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencias_Transporte.E_MailColumn) = value
            End Set
        End Property

        Public Property Responsable() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgencias_Transporte.ResponsableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Responsable' in table 'Agencias_Transporte' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencias_Transporte.ResponsableColumn) = value
            End Set
        End Property

        Public Property Observaciones() As String
            Get
                Try 
                    ' Observaciones follows the same DBNull rule and should be checked with
                    ' IsObservacionesNull.
                    Return CType(Me(Me.tableAgencias_Transporte.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'Agencias_Transporte' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgencias_Transporte.ObservacionesColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            ' For a new detached row, this is True until Codigo is assigned.
            Return Me.IsNull(Me.tableAgencias_Transporte.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            ' For a row in the table, the AllowDBNull rule on Codigo rejects DBNull with
            ' NoNullAllowedException.
            Me(Me.tableAgencias_Transporte.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombreNull() As Boolean
            ' True while Nombre holds DBNull. A new row starts this way.
            Return Me.IsNull(Me.tableAgencias_Transporte.NombreColumn)
        End Function

        Public Sub SetNombreNull()
            ' Stores DBNull, after which the Nombre getter throws until a new value is assigned.
            Me(Me.tableAgencias_Transporte.NombreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tableAgencias_Transporte.DireccionColumn)
        End Function

        Public Sub SetDireccionNull()
            Me(Me.tableAgencias_Transporte.DireccionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_PostalNull() As Boolean
            Return Me.IsNull(Me.tableAgencias_Transporte.Codigo_PostalColumn)
        End Function

        Public Sub SetCodigo_PostalNull()
            Me(Me.tableAgencias_Transporte.Codigo_PostalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableAgencias_Transporte.PoblacionColumn)
        End Function

        Public Sub SetPoblacionNull()
            Me(Me.tableAgencias_Transporte.PoblacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTelefono1Null() As Boolean
            ' Telefono1's null state is separate from Telefono2's, so each needs its own check.
            Return Me.IsNull(Me.tableAgencias_Transporte.Telefono1Column)
        End Function

        Public Sub SetTelefono1Null()
            Me(Me.tableAgencias_Transporte.Telefono1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTelefono2Null() As Boolean
            Return Me.IsNull(Me.tableAgencias_Transporte.Telefono2Column)
        End Function

        Public Sub SetTelefono2Null()
            Me(Me.tableAgencias_Transporte.Telefono2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableAgencias_Transporte.FaxColumn)
        End Function

        Public Sub SetFaxNull()
            Me(Me.tableAgencias_Transporte.FaxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsE_MailNull() As Boolean
            Return Me.IsNull(Me.tableAgencias_Transporte.E_MailColumn)
        End Function

        Public Sub SetE_MailNull()
            Me(Me.tableAgencias_Transporte.E_MailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsResponsableNull() As Boolean
            Return Me.IsNull(Me.tableAgencias_Transporte.ResponsableColumn)
        End Function

        Public Sub SetResponsableNull()
            Me(Me.tableAgencias_Transporte.ResponsableColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableAgencias_Transporte.ObservacionesColumn)
        End Function

        Public Sub SetObservacionesNull()
            ' Stores DBNull in Observaciones. Neither the column nor the key rules object to it.
            Me(Me.tableAgencias_Transporte.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Agencias_TransporteRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are captured when the event is raised and exposed read-only.
        ''' </summary>
        Private eventRow As Agencias_TransporteRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Called by the OnRow overrides with the row cast to Agencias_TransporteRow and the action
        ''' taken from the base event.
        ''' </summary>
        Public Sub New(ByVal row As Agencias_TransporteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Agencias_TransporteRow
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
