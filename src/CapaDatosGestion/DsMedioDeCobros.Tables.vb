Option Strict Off
Option Explicit On

'Members of the typed DataSet DsMedioDeCobros that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsMedioDeCobros
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Points at the MedioDeCobros table held in the set's Tables collection; InitClass creates it
    ''' and InitVars re-reads it by name after a clone, so the MedioDeCobros property and
    ''' Tables("MedioDeCobros") return the same object.
    ''' </summary>
    Private tableMedioDeCobros As MedioDeCobrosDataTable

    ''' <summary>
    ''' InitClass runs between BeginInit and EndInit, creating the set's single table together with
    ''' its columns and key in one initialization step.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MedioDeCobros() As MedioDeCobrosDataTable
        Get
            Return Me.tableMedioDeCobros
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new DsMedioDeCobros; InitVars then re-points
    ''' tableMedioDeCobros and all fifteen cached column fields at the clone's own objects, and the
    ''' schema serialization mode is carried over explicitly.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsMedioDeCobros = CType(MyBase.Clone,DsMedioDeCobros)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Finds the table by the name "MedioDeCobros"; if no such table exists the field becomes
    ''' Nothing and the column refresh is skipped. With initTable False only the table field is
    ''' refreshed and the column fields keep their old values.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMedioDeCobros = CType(MyBase.Tables("MedioDeCobros"),MedioDeCobrosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMedioDeCobros) Is Nothing) Then
                Me.tableMedioDeCobros.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Names the set, turns on constraint checking so the primary key on Codigo is enforced, and
    ''' chooses IncludeSchema so the schema travels with the data when the set is serialized.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsMedioDeCobros"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsMedioDeCobros.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMedioDeCobros = New MedioDeCobrosDataTable()
        MyBase.Tables.Add(Me.tableMedioDeCobros)
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events of MedioDeCobrosDataTable.
    ''' </summary>
    Public Delegate Sub MedioDeCobrosRowChangeEventHandler(ByVal sender As Object, ByVal e As MedioDeCobrosRowChangeEvent)

    Partial Public Class MedioDeCobrosDataTable
        Inherits Global.System.Data.TypedTableBase(Of MedioDeCobrosRow)
        ''' <summary>
        ''' Cached columns of MedioDeCobros, declared in the order InitClass adds them; InitVars
        ''' re-reads them by name after a clone and the MedioDeCobrosRow properties read through
        ''' them.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnCuenta_Contable As Global.System.Data.DataColumn
        Private columnNombre_Presentador As Global.System.Data.DataColumn
        ''' <summary>
        ''' Nif_Presentandor is the column name exactly as InitClass, InitVars and the row
        ''' properties spell it; changing the spelling in only one of these places breaks the lookup
        ''' by name.
        ''' </summary>
        Private columnNif_Presentandor As Global.System.Data.DataColumn
        ''' <summary>
        ''' Agencia_Receptora, Sufijo_Facturacion, Tipo_Mandato and Persona_Juridica_Fisica are
        ''' Decimal columns like Codigo; the other ten columns hold strings.
        ''' </summary>
        Private columnAgencia_Receptora As Global.System.Data.DataColumn
        Private columnNombre_Ordenante As Global.System.Data.DataColumn
        Private columnNif_Ordenante As Global.System.Data.DataColumn
        Private columnCta_Bancaria_Ingreso As Global.System.Data.DataColumn
        Private columnSufijo_Facturacion As Global.System.Data.DataColumn
        Private columnBIC As Global.System.Data.DataColumn
        Private columnCuenta_IBAN As Global.System.Data.DataColumn
        Private columnTipo_Mandato As Global.System.Data.DataColumn
        Private columnCodigo_Pais As Global.System.Data.DataColumn
        Private columnPersona_Juridica_Fisica As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "MedioDeCobros"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Builds a typed table from an existing one without creating any columns: name, prefix and
        ''' capacity are always copied, while case sensitivity, locale and namespace are copied only
        ''' when they differ from the owning set's, e.g. a table with CaseSensitive True inside a
        ''' set with False keeps True. The source table must belong to a DataSet, since
        ''' table.DataSet is read.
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
        ''' The column accessors return the cached fields, which stay Nothing until InitClass or
        ''' InitVars has run, as after the constructor that takes an existing table.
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

        Public ReadOnly Property Cuenta_ContableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_Contable
            End Get
        End Property

        Public ReadOnly Property Nombre_PresentadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Presentador
            End Get
        End Property

        Public ReadOnly Property Nif_PresentandorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif_Presentandor
            End Get
        End Property

        Public ReadOnly Property Agencia_ReceptoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgencia_Receptora
            End Get
        End Property

        Public ReadOnly Property Nombre_OrdenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Ordenante
            End Get
        End Property

        Public ReadOnly Property Nif_OrdenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif_Ordenante
            End Get
        End Property

        Public ReadOnly Property Cta_Bancaria_IngresoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_Bancaria_Ingreso
            End Get
        End Property

        Public ReadOnly Property Sufijo_FacturacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSufijo_Facturacion
            End Get
        End Property

        Public ReadOnly Property BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIC
            End Get
        End Property

        Public ReadOnly Property Cuenta_IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_IBAN
            End Get
        End Property

        Public ReadOnly Property Tipo_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Mandato
            End Get
        End Property

        Public ReadOnly Property Codigo_PaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Pais
            End Get
        End Property

        Public ReadOnly Property Persona_Juridica_FisicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersona_Juridica_Fisica
            End Get
        End Property

        ''' <summary>
        ''' Same number as Rows.Count, which also counts rows marked Deleted until changes are
        ''' accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at index to MedioDeCobrosRow; an index outside 0 to Count - 1 throws from
        ''' Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As MedioDeCobrosRow
            Get
                Return CType(Me.Rows(index),MedioDeCobrosRow)
            End Get
        End Property

        ''' <summary>
        ''' These events are raised from the OnRow overrides below, each after the base class has
        ''' raised its untyped counterpart.
        ''' </summary>
        Public Event MedioDeCobrosRowChanging As MedioDeCobrosRowChangeEventHandler

        Public Event MedioDeCobrosRowChanged As MedioDeCobrosRowChangeEventHandler

        Public Event MedioDeCobrosRowDeleting As MedioDeCobrosRowChangeEventHandler

        Public Event MedioDeCobrosRowDeleted As MedioDeCobrosRowChangeEventHandler

        ''' <summary>
        ''' The row should come from NewMedioDeCobrosRow of this table; Rows.Add refuses a row that
        ''' already belongs to a table, and the primary key refuses a Codigo already present.
        ''' </summary>
        Public Overloads Sub AddMedioDeCobrosRow(ByVal row As MedioDeCobrosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' All Decimal parameters are plain values, so this overload always fills those columns and
        ''' cannot leave them DBNull; to keep one empty, build the row with NewMedioDeCobrosRow,
        ''' call the matching SetNull method and add it with the other overload.
        ''' </summary>
        Public Overloads Function AddMedioDeCobrosRow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Cuenta_Contable As String,  _
                    ByVal Nombre_Presentador As String,  _
                    ByVal Nif_Presentandor As String,  _
                    ByVal Agencia_Receptora As Decimal,  _
                    ByVal Nombre_Ordenante As String,  _
                    ByVal Nif_Ordenante As String,  _
                    ByVal Cta_Bancaria_Ingreso As String,  _
                    ByVal Sufijo_Facturacion As Decimal,  _
                    ByVal BIC As String,  _
                    ByVal Cuenta_IBAN As String,  _
                    ByVal Tipo_Mandato As Decimal,  _
                    ByVal Codigo_Pais As String,  _
                    ByVal Persona_Juridica_Fisica As Decimal) As MedioDeCobrosRow
            Dim rowMedioDeCobrosRow As MedioDeCobrosRow = CType(Me.NewRow,MedioDeCobrosRow)
            ' The array order must match the column order in InitClass, from Codigo to
            ' Persona_Juridica_Fisica. Swapping two entries of the same type stores values in the
            ' wrong columns without an error; putting a non-numeric string where a Decimal column
            ' sits makes the assignment to ItemArray throw.
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Cuenta_Contable, Nombre_Presentador, Nif_Presentandor, Agencia_Receptora, Nombre_Ordenante, Nif_Ordenante, Cta_Bancaria_Ingreso, Sufijo_Facturacion, BIC, Cuenta_IBAN, Tipo_Mandato, Codigo_Pais, Persona_Juridica_Fisica}
            rowMedioDeCobrosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMedioDeCobrosRow)
            Return rowMedioDeCobrosRow
        End Function

        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance, so InitVars is needed to point
        ''' the fifteen column fields at the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MedioDeCobrosDataTable = CType(MyBase.Clone,MedioDeCobrosDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives the base Clone and Copy a new MedioDeCobrosDataTable, so their results can be cast
        ''' back to this type.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MedioDeCobrosDataTable()
        End Function

        ''' <summary>
        ''' Each column is found by name; a column missing under that name leaves its field Nothing,
        ''' and the row property using it then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCuenta_Contable = MyBase.Columns("Cuenta_Contable")
            Me.columnNombre_Presentador = MyBase.Columns("Nombre_Presentador")
            Me.columnNif_Presentandor = MyBase.Columns("Nif_Presentandor")
            Me.columnAgencia_Receptora = MyBase.Columns("Agencia_Receptora")
            Me.columnNombre_Ordenante = MyBase.Columns("Nombre_Ordenante")
            Me.columnNif_Ordenante = MyBase.Columns("Nif_Ordenante")
            Me.columnCta_Bancaria_Ingreso = MyBase.Columns("Cta_Bancaria_Ingreso")
            Me.columnSufijo_Facturacion = MyBase.Columns("Sufijo_Facturacion")
            Me.columnBIC = MyBase.Columns("BIC")
            Me.columnCuenta_IBAN = MyBase.Columns("Cuenta_IBAN")
            Me.columnTipo_Mandato = MyBase.Columns("Tipo_Mandato")
            Me.columnCodigo_Pais = MyBase.Columns("Codigo_Pais")
            Me.columnPersona_Juridica_Fisica = MyBase.Columns("Persona_Juridica_Fisica")
        End Sub

        ''' <summary>
        ''' Adds the fifteen columns in a fixed order that AddMedioDeCobrosRow and ItemArray depend
        ''' on. Only Codigo gets a key and a non-null rule; every other column accepts DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCuenta_Contable = New Global.System.Data.DataColumn("Cuenta_Contable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_Contable)
            Me.columnNombre_Presentador = New Global.System.Data.DataColumn("Nombre_Presentador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Presentador)
            Me.columnNif_Presentandor = New Global.System.Data.DataColumn("Nif_Presentandor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNif_Presentandor)
            Me.columnAgencia_Receptora = New Global.System.Data.DataColumn("Agencia_Receptora", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgencia_Receptora)
            Me.columnNombre_Ordenante = New Global.System.Data.DataColumn("Nombre_Ordenante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Ordenante)
            Me.columnNif_Ordenante = New Global.System.Data.DataColumn("Nif_Ordenante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNif_Ordenante)
            Me.columnCta_Bancaria_Ingreso = New Global.System.Data.DataColumn("Cta_Bancaria_Ingreso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_Bancaria_Ingreso)
            Me.columnSufijo_Facturacion = New Global.System.Data.DataColumn("Sufijo_Facturacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSufijo_Facturacion)
            Me.columnBIC = New Global.System.Data.DataColumn("BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIC)
            Me.columnCuenta_IBAN = New Global.System.Data.DataColumn("Cuenta_IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_IBAN)
            Me.columnTipo_Mandato = New Global.System.Data.DataColumn("Tipo_Mandato", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Mandato)
            Me.columnCodigo_Pais = New Global.System.Data.DataColumn("Codigo_Pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Pais)
            Me.columnPersona_Juridica_Fisica = New Global.System.Data.DataColumn("Persona_Juridica_Fisica", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersona_Juridica_Fisica)
            ' True makes this unique constraint the primary key, so Rows.Find with a Codigo value
            ' locates a row, and adding a second row with, e.g., Codigo 4 when one already exists
            ' raises ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewMedioDeCobrosRow() As MedioDeCobrosRow
            Return CType(Me.NewRow,MedioDeCobrosRow)
        End Function

        ''' <summary>
        ''' Makes NewRow create MedioDeCobrosRow instances, which the casts in Item,
        ''' NewMedioDeCobrosRow and the row event overrides depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MedioDeCobrosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MedioDeCobrosRow)
        End Function

        ''' <summary>
        ''' Each override lets the base class raise its untyped event first, then raises the typed
        ''' event with the same row cast to MedioDeCobrosRow and the same action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MedioDeCobrosRowChanged(Me, New MedioDeCobrosRowChangeEvent(CType(e.Row,MedioDeCobrosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MedioDeCobrosRowChanging(Me, New MedioDeCobrosRowChangeEvent(CType(e.Row,MedioDeCobrosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MedioDeCobrosRowDeleted(Me, New MedioDeCobrosRowChangeEvent(CType(e.Row,MedioDeCobrosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MedioDeCobrosRowDeleting(Me, New MedioDeCobrosRowChangeEvent(CType(e.Row,MedioDeCobrosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove drops the row from the table instead of leaving it marked Deleted, so a
        ''' later adapter update has no delete to send for it.
        ''' </summary>
        Public Sub RemoveMedioDeCobrosRow(ByVal row As MedioDeCobrosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class MedioDeCobrosRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Row of MedioDeCobros; caches its owning table so each property reaches its column
        ''' through the cached field instead of looking it up by name.
        ''' </summary>
        Private tableMedioDeCobros As MedioDeCobrosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMedioDeCobros = CType(Me.Table,MedioDeCobrosDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull value makes the cast throw InvalidCastException, rethrown as
        ''' StrongTypingException; since the table does not accept DBNull in Codigo, this happens
        ''' only for a row not yet in it.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeCobros.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'MedioDeCobros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeCobros.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion accepts DBNull, so reading it on a row that never got a value throws
        ''' StrongTypingException; IsDescripcionNull tells the cases apart.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeCobros.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'MedioDeCobros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeCobros.DescripcionColumn) = value
            End Set
        End Property

        Public Property Cuenta_Contable() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeCobros.Cuenta_ContableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_Contable' in table 'MedioDeCobros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeCobros.Cuenta_ContableColumn) = value
            End Set
        End Property

        Public Property Nombre_Presentador() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeCobros.Nombre_PresentadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Presentador' in table 'MedioDeCobros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeCobros.Nombre_PresentadorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The message keeps the same column spelling as the field and the table, Nif_Presentandor.
        ''' </summary>
        Public Property Nif_Presentandor() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeCobros.Nif_PresentandorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif_Presentandor' in table 'MedioDeCobros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeCobros.Nif_PresentandorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Agencia_Receptora accepts DBNull, so a row from NewMedioDeCobrosRow given only a Codigo
        ''' throws StrongTypingException here, since the Decimal cast cannot handle DBNull; test
        ''' IsAgencia_ReceptoraNull first.
        ''' </summary>
        Public Property Agencia_Receptora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeCobros.Agencia_ReceptoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Agencia_Receptora' in table 'MedioDeCobros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeCobros.Agencia_ReceptoraColumn) = value
            End Set
        End Property

        Public Property Nombre_Ordenante() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeCobros.Nombre_OrdenanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Ordenante' in table 'MedioDeCobros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeCobros.Nombre_OrdenanteColumn) = value
            End Set
        End Property

        Public Property Nif_Ordenante() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeCobros.Nif_OrdenanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif_Ordenante' in table 'MedioDeCobros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeCobros.Nif_OrdenanteColumn) = value
            End Set
        End Property

        Public Property Cta_Bancaria_Ingreso() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeCobros.Cta_Bancaria_IngresoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_Bancaria_Ingreso' in table 'MedioDeCobros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeCobros.Cta_Bancaria_IngresoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Like the other Decimal properties, an empty Sufijo_Facturacion throws on read rather
        ''' than returning zero.
        ''' </summary>
        Public Property Sufijo_Facturacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeCobros.Sufijo_FacturacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sufijo_Facturacion' in table 'MedioDeCobros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeCobros.Sufijo_FacturacionColumn) = value
            End Set
        End Property

        Public Property BIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeCobros.BICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIC' in table 'MedioDeCobros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeCobros.BICColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Cuenta_IBAN is stored as a string; the property only converts types and adds no other
        ''' rule to the text.
        ''' </summary>
        Public Property Cuenta_IBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeCobros.Cuenta_IBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_IBAN' in table 'MedioDeCobros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeCobros.Cuenta_IBANColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tipo_Mandato is a nullable Decimal column; read it only after IsTipo_MandatoNull returns
        ''' False.
        ''' </summary>
        Public Property Tipo_Mandato() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeCobros.Tipo_MandatoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Mandato' in table 'MedioDeCobros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeCobros.Tipo_MandatoColumn) = value
            End Set
        End Property

        Public Property Codigo_Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeCobros.Codigo_PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Pais' in table 'MedioDeCobros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeCobros.Codigo_PaisColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Last column in the table's order; an empty value throws StrongTypingException here
        ''' instead of returning a default.
        ''' </summary>
        Public Property Persona_Juridica_Fisica() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMedioDeCobros.Persona_Juridica_FisicaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Persona_Juridica_Fisica' in table 'MedioDeCobros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedioDeCobros.Persona_Juridica_FisicaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Codigo holds DBNull, as in a row from NewMedioDeCobrosRow before Codigo is
        ''' assigned.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeCobros.CodigoColumn)
        End Function

        ''' <summary>
        ''' Codigo does not accept DBNull, so the table refuses a row whose Codigo has been cleared
        ''' this way.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tableMedioDeCobros.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeCobros.DescripcionColumn)
        End Function

        ''' <summary>
        ''' Clears Descripcion to DBNull; afterwards IsDescripcionNull returns True and reading
        ''' Descripcion throws StrongTypingException.
        ''' </summary>
        Public Sub SetDescripcionNull()
            Me(Me.tableMedioDeCobros.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCuenta_ContableNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeCobros.Cuenta_ContableColumn)
        End Function

        Public Sub SetCuenta_ContableNull()
            Me(Me.tableMedioDeCobros.Cuenta_ContableColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_PresentadorNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeCobros.Nombre_PresentadorColumn)
        End Function

        Public Sub SetNombre_PresentadorNull()
            Me(Me.tableMedioDeCobros.Nombre_PresentadorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNif_PresentandorNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeCobros.Nif_PresentandorColumn)
        End Function

        Public Sub SetNif_PresentandorNull()
            Me(Me.tableMedioDeCobros.Nif_PresentandorColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check this before reading Agencia_Receptora, whose Decimal getter throws on DBNull.
        ''' </summary>
        Public Function IsAgencia_ReceptoraNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeCobros.Agencia_ReceptoraColumn)
        End Function

        Public Sub SetAgencia_ReceptoraNull()
            Me(Me.tableMedioDeCobros.Agencia_ReceptoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_OrdenanteNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeCobros.Nombre_OrdenanteColumn)
        End Function

        Public Sub SetNombre_OrdenanteNull()
            Me(Me.tableMedioDeCobros.Nombre_OrdenanteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNif_OrdenanteNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeCobros.Nif_OrdenanteColumn)
        End Function

        Public Sub SetNif_OrdenanteNull()
            Me(Me.tableMedioDeCobros.Nif_OrdenanteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCta_Bancaria_IngresoNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeCobros.Cta_Bancaria_IngresoColumn)
        End Function

        Public Sub SetCta_Bancaria_IngresoNull()
            Me(Me.tableMedioDeCobros.Cta_Bancaria_IngresoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check this before reading Sufijo_Facturacion, whose Decimal getter throws on DBNull.
        ''' </summary>
        Public Function IsSufijo_FacturacionNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeCobros.Sufijo_FacturacionColumn)
        End Function

        Public Sub SetSufijo_FacturacionNull()
            Me(Me.tableMedioDeCobros.Sufijo_FacturacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBICNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeCobros.BICColumn)
        End Function

        Public Sub SetBICNull()
            Me(Me.tableMedioDeCobros.BICColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCuenta_IBANNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeCobros.Cuenta_IBANColumn)
        End Function

        Public Sub SetCuenta_IBANNull()
            Me(Me.tableMedioDeCobros.Cuenta_IBANColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check this before reading Tipo_Mandato, whose Decimal getter throws on DBNull.
        ''' </summary>
        Public Function IsTipo_MandatoNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeCobros.Tipo_MandatoColumn)
        End Function

        Public Sub SetTipo_MandatoNull()
            Me(Me.tableMedioDeCobros.Tipo_MandatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_PaisNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeCobros.Codigo_PaisColumn)
        End Function

        Public Sub SetCodigo_PaisNull()
            Me(Me.tableMedioDeCobros.Codigo_PaisColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check this before reading Persona_Juridica_Fisica, whose Decimal getter throws on
        ''' DBNull.
        ''' </summary>
        Public Function IsPersona_Juridica_FisicaNull() As Boolean
            Return Me.IsNull(Me.tableMedioDeCobros.Persona_Juridica_FisicaColumn)
        End Function

        ''' <summary>
        ''' The only way to leave Persona_Juridica_Fisica empty, since the value overload of
        ''' AddMedioDeCobrosRow always sets it.
        ''' </summary>
        Public Sub SetPersona_Juridica_FisicaNull()
            Me(Me.tableMedioDeCobros.Persona_Juridica_FisicaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the typed row events: the changed MedioDeCobrosRow and the DataRowAction from
    ''' the base event, both set once in the constructor and read-only afterwards.
    ''' </summary>
    Public Class MedioDeCobrosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MedioDeCobrosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As MedioDeCobrosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As MedioDeCobrosRow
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
