Option Strict Off
Option Explicit On

'Members of the typed DataSet DsRemesas that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsRemesas
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed references to the three tables. InitClass creates them, and InitVars re-reads them
    ''' from the Tables collection by name, so they must stay in step with that collection.
    ''' </summary>
    Private tableRemesas_Lineas As Remesas_LineasDataTable
    Private tableRemesas_SubLineas As Remesas_SubLineasDataTable
    Private tableRemesas_Cabecera As Remesas_CabeceraDataTable

    ''' <summary>
    ''' BeginInit and EndInit bracket InitClass so the schema is built as one initialization step.
    ''' All three tables exist as soon as the constructor returns.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field rather than searching Tables, so the value is only current after
    ''' InitClass or InitVars has set it. Browsable(false) hides the property from property grids.
    ''' Content tells the designer serializer to persist the table's contents instead of the
    ''' reference.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Remesas_Lineas() As Remesas_LineasDataTable
        Get
            Return Me.tableRemesas_Lineas
        End Get
    End Property

    ''' <summary>
    ''' Follows the same caching rule: the value comes from tableRemesas_SubLineas, which InitVars
    ''' refreshes after a clone.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Remesas_SubLineas() As Remesas_SubLineasDataTable
        Get
            Return Me.tableRemesas_SubLineas
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached header table. It is Nothing if InitVars ran on a DataSet whose Tables
    ''' collection holds no table named "Remesas_Cabecera".
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Remesas_Cabecera() As Remesas_CabeceraDataTable
        Get
            Return Me.tableRemesas_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' The base clone produces an instance of this same type with copied structure. InitVars then
    ''' rebinds the three typed fields, and each table's cached columns, to the clone's own tables.
    ''' The schema serialization mode is copied explicitly so the clone serializes its schema the
    ''' same way.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsRemesas = CType(MyBase.Clone,DsRemesas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for the full refresh, which also asks each table present to rebind its own cached
    ''' columns.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Rebinds each field by table name. A missing name yields Nothing, and that table's InitVars
    ''' is skipped. A table of that name that is not the typed class makes the CType throw
    ''' InvalidCastException. With initTable False, only the DataSet's three fields change and no
    ''' table's InitVars is called.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRemesas_Lineas = CType(MyBase.Tables("Remesas_Lineas"),Remesas_LineasDataTable)
        ' The flag is checked separately for each table, so a False argument refreshes references
        ' without touching any table's columns.
        If (initTable = true) Then
            If (Not (Me.tableRemesas_Lineas) Is Nothing) Then
                Me.tableRemesas_Lineas.InitVars
            End If
        End If
        Me.tableRemesas_SubLineas = CType(MyBase.Tables("Remesas_SubLineas"),Remesas_SubLineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRemesas_SubLineas) Is Nothing) Then
                Me.tableRemesas_SubLineas.InitVars
            End If
        End If
        Me.tableRemesas_Cabecera = CType(MyBase.Tables("Remesas_Cabecera"),Remesas_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRemesas_Cabecera) Is Nothing) Then
                Me.tableRemesas_Cabecera.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet's name, an empty prefix and its XML namespace, then turns on constraint
    ''' checking and schema-including serialization before the tables are added. The tables are
    ''' added in the order Lineas, SubLineas, Cabecera, which becomes their index order in Tables.
    ''' This method adds no relation between them, so nothing here ties a line's Num_Remesa to a
    ''' header.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsRemesas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsRemesas.xsd"
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialized data carry the full table schema along with the rows.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table is constructed and then added. The Lineas table's constructor names it
        ' "Remesas_Lineas", the same string InitVars later looks up.
        Me.tableRemesas_Lineas = New Remesas_LineasDataTable()
        MyBase.Tables.Add(Me.tableRemesas_Lineas)
        Me.tableRemesas_SubLineas = New Remesas_SubLineasDataTable()
        MyBase.Tables.Add(Me.tableRemesas_SubLineas)
        Me.tableRemesas_Cabecera = New Remesas_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableRemesas_Cabecera)
    End Sub

    ''' <summary>
    ''' Handler signature for typed row events. The SubLineas and Cabecera tables raise their events
    ''' with themselves as sender and the typed row plus its DataRowAction in e.
    ''' </summary>
    Public Delegate Sub Remesas_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Remesas_LineasRowChangeEvent)

    Public Delegate Sub Remesas_SubLineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Remesas_SubLineasRowChangeEvent)

    Public Delegate Sub Remesas_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As Remesas_CabeceraRowChangeEvent)

    Partial Public Class Remesas_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Remesas_LineasRow)

        ''' <summary>
        ''' TableName is set before InitClass, so the name is already in place while the table is
        ''' being initialized. BeginInit and EndInit wrap that setup.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Remesas_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Builds an empty typed table that takes its settings from an existing table. No columns
        ''' or rows are copied. table.DataSet must not be Nothing, because each comparison reads it.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its DataSet. Otherwise the new table keeps following whatever DataSet it later
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names. For example, a table on es-ES inside a
            ' DataSet on es-ES counts as equal and is left unset, while en-US against es-ES is
            ' copied.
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
        ''' Each column accessor returns a cached DataColumn field. Rows use these fields instead of
        ''' name lookups, so a field left Nothing makes every row accessor for that column throw.
        ''' </summary>
        Public ReadOnly Property Num_RemesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Remesa
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property Num_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Serie
            End Get
        End Property

        Public ReadOnly Property Num_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Factura
            End Get
        End Property

        Public ReadOnly Property Num_ReciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Recibo
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property Nombre_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Cliente
            End Get
        End Property

        ''' <summary>
        ''' Remesas_LineasRow.Importe reads this column and converts it to Decimal.
        ''' </summary>
        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        ''' <summary>
        ''' Fecha_Vto and Fecha_Factura are both read as Date by the row class.
        ''' </summary>
        Public ReadOnly Property Fecha_VtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto
            End Get
        End Property

        Public ReadOnly Property Cta_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_Cliente
            End Get
        End Property

        Public ReadOnly Property Concepto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcepto1
            End Get
        End Property

        Public ReadOnly Property Concepto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcepto2
            End Get
        End Property

        Public ReadOnly Property Concepto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcepto3
            End Get
        End Property

        Public ReadOnly Property Concepto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcepto4
            End Get
        End Property

        Public ReadOnly Property Nombre_TitularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Titular
            End Get
        End Property

        Public ReadOnly Property Direccion_TitularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Titular
            End Get
        End Property

        Public ReadOnly Property CP_TitularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_Titular
            End Get
        End Property

        Public ReadOnly Property Poblacion_TitularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Titular
            End Get
        End Property

        Public ReadOnly Property Nombre_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Banco
            End Get
        End Property

        Public ReadOnly Property Fecha_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Factura
            End Get
        End Property

        ''' <summary>
        ''' Apunte_Manual, Apunte_Agrupado and Recibo_Impreso are read as Boolean by
        ''' Remesas_LineasRow.
        ''' </summary>
        Public ReadOnly Property Apunte_ManualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApunte_Manual
            End Get
        End Property

        Public ReadOnly Property Apunte_AgrupadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApunte_Agrupado
            End Get
        End Property

        Public ReadOnly Property Recibo_ImpresoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibo_Impreso
            End Get
        End Property

        ''' <summary>
        ''' Terminal is read as Decimal by the row class.
        ''' </summary>
        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted, which stay in the collection
        ''' until AcceptChanges. Browsable(false) hides the property from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based into Rows, and an out-of-range index throws. The cast assumes
        ''' every row came from this table's typed row factory.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Remesas_LineasRow
            Get
                Return CType(Me.Rows(index),Remesas_LineasRow)
            End Get
        End Property
    End Class

    Partial Public Class Remesas_LineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached owner table, so each accessor reaches its column object directly instead of
        ''' looking it up by name.
        ''' </summary>
        Private tableRemesas_Lineas As Remesas_LineasDataTable

        ''' <summary>
        ''' Rows are only built through a DataRowBuilder that the table hands out, so Me.Table is
        ''' already set and can be cast to the typed table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRemesas_Lineas = CType(Me.Table,Remesas_LineasDataTable)
        End Sub

        ''' <summary>
        ''' These getters have no Try/Catch, unlike the SubLineas and Cabecera rows. A DBNull value
        ''' therefore surfaces as the raw InvalidCastException from the VB conversion rather than a
        ''' StrongTypingException naming the column.
        ''' </summary>
        Public Property Num_Remesa() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_Lineas.Num_RemesaColumn),Decimal)
            End Get
            Set
                ' The DataRow indexer checks the value against the column type. Outside BeginEdit
                ' it commits the value at once and raises the table's column and row change
                ' notifications.
                Me(Me.tableRemesas_Lineas.Num_RemesaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_Lineas.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' With Option Strict Off, the CType goes through the VB runtime conversion, which turns a
        ''' stored DBNull into an InvalidCastException instead of returning Nothing.
        ''' </summary>
        Public Property Num_Serie() As String
            Get
                Return CType(Me(Me.tableRemesas_Lineas.Num_SerieColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.Num_SerieColumn) = value
            End Set
        End Property

        Public Property Num_Factura() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_Lineas.Num_FacturaColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.Num_FacturaColumn) = value
            End Set
        End Property

        Public Property Num_Recibo() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_Lineas.Num_ReciboColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.Num_ReciboColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_Lineas.Codigo_ClienteColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Return CType(Me(Me.tableRemesas_Lineas.Nombre_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.Nombre_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The value comes back as Decimal, so no binary floating-point rounding is introduced when
        ''' reading it.
        ''' </summary>
        Public Property Importe() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_Lineas.ImporteColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.ImporteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The parameter is a Date, so assigning Nothing from VB stores Date.MinValue, not DBNull.
        ''' </summary>
        Public Property Fecha_Vto() As Date
            Get
                Return CType(Me(Me.tableRemesas_Lineas.Fecha_VtoColumn),Date)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.Fecha_VtoColumn) = value
            End Set
        End Property

        Public Property Cta_Cliente() As String
            Get
                Return CType(Me(Me.tableRemesas_Lineas.Cta_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.Cta_ClienteColumn) = value
            End Set
        End Property

        Public Property Concepto1() As String
            Get
                Return CType(Me(Me.tableRemesas_Lineas.Concepto1Column),String)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.Concepto1Column) = value
            End Set
        End Property

        Public Property Concepto2() As String
            Get
                Return CType(Me(Me.tableRemesas_Lineas.Concepto2Column),String)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.Concepto2Column) = value
            End Set
        End Property

        Public Property Concepto3() As String
            Get
                Return CType(Me(Me.tableRemesas_Lineas.Concepto3Column),String)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.Concepto3Column) = value
            End Set
        End Property

        Public Property Concepto4() As String
            Get
                Return CType(Me(Me.tableRemesas_Lineas.Concepto4Column),String)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.Concepto4Column) = value
            End Set
        End Property

        Public Property Nombre_Titular() As String
            Get
                Return CType(Me(Me.tableRemesas_Lineas.Nombre_TitularColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.Nombre_TitularColumn) = value
            End Set
        End Property

        Public Property Direccion_Titular() As String
            Get
                Return CType(Me(Me.tableRemesas_Lineas.Direccion_TitularColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.Direccion_TitularColumn) = value
            End Set
        End Property

        Public Property CP_Titular() As String
            Get
                Return CType(Me(Me.tableRemesas_Lineas.CP_TitularColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.CP_TitularColumn) = value
            End Set
        End Property

        Public Property Poblacion_Titular() As String
            Get
                Return CType(Me(Me.tableRemesas_Lineas.Poblacion_TitularColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.Poblacion_TitularColumn) = value
            End Set
        End Property

        Public Property Nombre_Banco() As String
            Get
                Return CType(Me(Me.tableRemesas_Lineas.Nombre_BancoColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.Nombre_BancoColumn) = value
            End Set
        End Property

        Public Property Fecha_Factura() As Date
            Get
                Return CType(Me(Me.tableRemesas_Lineas.Fecha_FacturaColumn),Date)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.Fecha_FacturaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The parameter is a Boolean, so assigning Nothing stores False. A DBNull value in the
        ''' column still makes the getter throw.
        ''' </summary>
        Public Property Apunte_Manual() As Boolean
            Get
                Return CType(Me(Me.tableRemesas_Lineas.Apunte_ManualColumn),Boolean)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.Apunte_ManualColumn) = value
            End Set
        End Property

        Public Property Apunte_Agrupado() As Boolean
            Get
                Return CType(Me(Me.tableRemesas_Lineas.Apunte_AgrupadoColumn),Boolean)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.Apunte_AgrupadoColumn) = value
            End Set
        End Property

        Public Property Recibo_Impreso() As Boolean
            Get
                Return CType(Me(Me.tableRemesas_Lineas.Recibo_ImpresoColumn),Boolean)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.Recibo_ImpresoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Terminal follows the same Decimal rule as the other numeric properties: DBNull throws on
        ''' read, and Nothing stores 0.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_Lineas.TerminalColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_Lineas.TerminalColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' EventArgs wrapper that pairs a typed row with the DataRowAction that triggered the event.
    ''' Both values are fixed at construction and exposed read-only.
    ''' </summary>
    Public Class Remesas_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Remesas_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Remesas_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Remesas_LineasRow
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

    Partial Public Class Remesas_SubLineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Remesas_SubLineasRow)

        ''' <summary>
        ''' Each accessor returns the field that InitClass created and that InitVars rebinds after a
        ''' clone.
        ''' </summary>
        Public ReadOnly Property Num_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Factura
            End Get
        End Property

        Public ReadOnly Property Num_ReciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Recibo
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property Nombre_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Cliente
            End Get
        End Property

        ''' <summary>
        ''' InitClass creates this column with type Decimal.
        ''' </summary>
        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        ''' <summary>
        ''' InitClass creates this column with type Date. Fecha_Factura is the table's only other
        ''' Date column.
        ''' </summary>
        Public ReadOnly Property Fecha_VtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto
            End Get
        End Property

        Public ReadOnly Property Cta_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_Cliente
            End Get
        End Property

        Public ReadOnly Property Concepto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcepto1
            End Get
        End Property

        Public ReadOnly Property Concepto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcepto2
            End Get
        End Property

        Public ReadOnly Property Concepto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcepto3
            End Get
        End Property

        Public ReadOnly Property Concepto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcepto4
            End Get
        End Property

        Public ReadOnly Property Nombre_TitularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Titular
            End Get
        End Property

        Public ReadOnly Property Direccion_TitularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Titular
            End Get
        End Property

        Public ReadOnly Property CP_TitularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_Titular
            End Get
        End Property

        Public ReadOnly Property Poblacion_TitularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Titular
            End Get
        End Property

        Public ReadOnly Property Nombre_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Banco
            End Get
        End Property

        Public ReadOnly Property Fecha_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Factura
            End Get
        End Property

        ''' <summary>
        ''' InitClass creates this column with type Boolean, the table's only Boolean column.
        ''' </summary>
        Public ReadOnly Property Apunte_ManualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApunte_Manual
            End Get
        End Property

        ''' <summary>
        ''' InitClass creates this column as the last one, with type Decimal, at ordinal 22.
        ''' </summary>
        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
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
        ''' The index is zero-based into Rows and the row is cast to the typed row. An out-of-range
        ''' index throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Remesas_SubLineasRow
            Get
                Return CType(Me.Rows(index),Remesas_SubLineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the DataTable row events. They are raised from the OnRow overrides
        ''' after the base events, with the table as sender.
        ''' </summary>
        Public Event Remesas_SubLineasRowChanging As Remesas_SubLineasRowChangeEventHandler

        Public Event Remesas_SubLineasRowChanged As Remesas_SubLineasRowChangeEventHandler

        Public Event Remesas_SubLineasRowDeleting As Remesas_SubLineasRowChangeEventHandler

        Public Event Remesas_SubLineasRowDeleted As Remesas_SubLineasRowChangeEventHandler

        ''' <summary>
        ''' DataRowCollection.Add rejects a row that already belongs to a table. The row should come
        ''' from NewRemesas_SubLineasRow so its type and schema match this table.
        ''' </summary>
        Public Overloads Sub AddRemesas_SubLineasRow(ByVal row As Remesas_SubLineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and appends a row in one call. The 23 arguments are placed by position
        ''' through ItemArray, so their order must match the column order in InitClass: Num_Remesa
        ''' lands at index 0, Importe at 8 and Terminal at 22. Numeric, date and flag arguments are
        ''' value types, so none can be DBNull; use the single-row overload with the SetNull helpers
        ''' for that.
        ''' </summary>
        Public Overloads Function AddRemesas_SubLineasRow( _
                    ByVal Num_Remesa As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal SubLinea As Decimal,  _
                    ByVal Num_Serie As String,  _
                    ByVal Num_Factura As Decimal,  _
                    ByVal Num_Recibo As Decimal,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Nombre_Cliente As String,  _
                    ByVal Importe As Decimal,  _
                    ByVal Fecha_Vto As Date,  _
                    ByVal Cta_Cliente As String,  _
                    ByVal Concepto1 As String,  _
                    ByVal Concepto2 As String,  _
                    ByVal Concepto3 As String,  _
                    ByVal Concepto4 As String,  _
                    ByVal Nombre_Titular As String,  _
                    ByVal Direccion_Titular As String,  _
                    ByVal CP_Titular As String,  _
                    ByVal Poblacion_Titular As String,  _
                    ByVal Nombre_Banco As String,  _
                    ByVal Fecha_Factura As Date,  _
                    ByVal Apunte_Manual As Boolean,  _
                    ByVal Terminal As Decimal) As Remesas_SubLineasRow
            Dim rowRemesas_SubLineasRow As Remesas_SubLineasRow = CType(Me.NewRow,Remesas_SubLineasRow)
            ' ItemArray assigns values by ordinal. A value that cannot be converted to its
            ' column's type makes the assignment throw before the row is added.
            Dim columnValuesArray() As Object = New Object() {Num_Remesa, Linea, SubLinea, Num_Serie, Num_Factura, Num_Recibo, Codigo_Cliente, Nombre_Cliente, Importe, Fecha_Vto, Cta_Cliente, Concepto1, Concepto2, Concepto3, Concepto4, Nombre_Titular, Direccion_Titular, CP_Titular, Poblacion_Titular, Nombre_Banco, Fecha_Factura, Apunte_Manual, Terminal}
            rowRemesas_SubLineasRow.ItemArray = columnValuesArray
            ' Adding the row raises RowChanging and RowChanged with action Add, so the typed
            ' events fire here.
            Me.Rows.Add(rowRemesas_SubLineasRow)
            Return rowRemesas_SubLineasRow
        End Function

        ''' <summary>
        ''' MyBase.Clone builds the new table through CreateInstance and copies the schema. InitVars
        ''' then rebinds the cached column fields by name, so the clone's typed accessors use the
        ''' clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Remesas_SubLineasDataTable = CType(MyBase.Clone,Remesas_SubLineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base DataTable calls this when it needs a blank table of the same kind. The cast in
        ''' Clone depends on it returning Remesas_SubLineasDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Remesas_SubLineasDataTable()
        End Function

        ''' <summary>
        ''' Looks up each column by name in the current Columns collection. A name that is not
        ''' present leaves that field Nothing, so these names must match InitClass exactly.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNum_Remesa = MyBase.Columns("Num_Remesa")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSubLinea = MyBase.Columns("SubLinea")
            Me.columnNum_Serie = MyBase.Columns("Num_Serie")
            Me.columnNum_Factura = MyBase.Columns("Num_Factura")
            Me.columnNum_Recibo = MyBase.Columns("Num_Recibo")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnFecha_Vto = MyBase.Columns("Fecha_Vto")
            Me.columnCta_Cliente = MyBase.Columns("Cta_Cliente")
            Me.columnConcepto1 = MyBase.Columns("Concepto1")
            Me.columnConcepto2 = MyBase.Columns("Concepto2")
            Me.columnConcepto3 = MyBase.Columns("Concepto3")
            Me.columnConcepto4 = MyBase.Columns("Concepto4")
            Me.columnNombre_Titular = MyBase.Columns("Nombre_Titular")
            Me.columnDireccion_Titular = MyBase.Columns("Direccion_Titular")
            Me.columnCP_Titular = MyBase.Columns("CP_Titular")
            Me.columnPoblacion_Titular = MyBase.Columns("Poblacion_Titular")
            Me.columnNombre_Banco = MyBase.Columns("Nombre_Banco")
            Me.columnFecha_Factura = MyBase.Columns("Fecha_Factura")
            Me.columnApunte_Manual = MyBase.Columns("Apunte_Manual")
            Me.columnTerminal = MyBase.Columns("Terminal")
        End Sub

        ''' <summary>
        ''' Defines the 23 columns in the ordinal order that AddRemesas_SubLineasRow relies on. Each
        ''' column uses Element mapping and has no expression. No key, unique or AllowDBNull setting
        ''' is made, so every column accepts DBNull, and the row class exposes that through its
        ''' IsNull and SetNull pairs.
        ''' </summary>
        Private Sub InitClass()
            Me.columnNum_Remesa = New Global.System.Data.DataColumn("Num_Remesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Remesa)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSubLinea = New Global.System.Data.DataColumn("SubLinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubLinea)
            Me.columnNum_Serie = New Global.System.Data.DataColumn("Num_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Serie)
            Me.columnNum_Factura = New Global.System.Data.DataColumn("Num_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Factura)
            Me.columnNum_Recibo = New Global.System.Data.DataColumn("Num_Recibo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Recibo)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnFecha_Vto = New Global.System.Data.DataColumn("Fecha_Vto", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Vto)
            Me.columnCta_Cliente = New Global.System.Data.DataColumn("Cta_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_Cliente)
            Me.columnConcepto1 = New Global.System.Data.DataColumn("Concepto1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto1)
            Me.columnConcepto2 = New Global.System.Data.DataColumn("Concepto2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto2)
            Me.columnConcepto3 = New Global.System.Data.DataColumn("Concepto3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto3)
            Me.columnConcepto4 = New Global.System.Data.DataColumn("Concepto4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto4)
            Me.columnNombre_Titular = New Global.System.Data.DataColumn("Nombre_Titular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Titular)
            Me.columnDireccion_Titular = New Global.System.Data.DataColumn("Direccion_Titular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion_Titular)
            Me.columnCP_Titular = New Global.System.Data.DataColumn("CP_Titular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Titular)
            Me.columnPoblacion_Titular = New Global.System.Data.DataColumn("Poblacion_Titular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Titular)
            Me.columnNombre_Banco = New Global.System.Data.DataColumn("Nombre_Banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Banco)
            Me.columnFecha_Factura = New Global.System.Data.DataColumn("Fecha_Factura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Factura)
            Me.columnApunte_Manual = New Global.System.Data.DataColumn("Apunte_Manual", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApunte_Manual)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's schema. The row is not in Rows until
        ''' AddRemesas_SubLineasRow(row) is called, and every column starts as DBNull.
        ''' </summary>
        Public Function NewRemesas_SubLineasRow() As Remesas_SubLineasRow
            Return CType(Me.NewRow,Remesas_SubLineasRow)
        End Function

        ''' <summary>
        ''' NewRow calls this override, which is how rows of this table become Remesas_SubLineasRow
        ''' instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Remesas_SubLineasRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it when it creates row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Remesas_SubLineasRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so listeners on the plain RowChanged event see the change
        ''' before typed handlers do. Both get the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Remesas_SubLineasRowChanged(Me, New Remesas_SubLineasRowChangeEvent(CType(e.Row,Remesas_SubLineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' An exception thrown from a typed RowChanging handler propagates to the code that made
        ''' the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Remesas_SubLineasRowChanging(Me, New Remesas_SubLineasRowChangeEvent(CType(e.Row,Remesas_SubLineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after the deletion has happened, so handlers can no longer read the row's current
        ''' values through the typed properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Remesas_SubLineasRowDeleted(Me, New Remesas_SubLineasRowChangeEvent(CType(e.Row,Remesas_SubLineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the row changes state, so handlers can still read its values here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Remesas_SubLineasRowDeleting(Me, New Remesas_SubLineasRowChangeEvent(CType(e.Row,Remesas_SubLineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted, unlike DataRow.Delete.
        ''' It therefore leaves no pending delete for a later adapter update.
        ''' </summary>
        Public Sub RemoveRemesas_SubLineasRow(ByVal row As Remesas_SubLineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Remesas_SubLineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached owner table, set once in the constructor and used by every accessor below.
        ''' </summary>
        Private tableRemesas_SubLineas As Remesas_SubLineasDataTable

        ''' <summary>
        ''' Built only through the table's NewRowFromBuilder, so Me.Table is already the typed
        ''' SubLineas table when this cast runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRemesas_SubLineas = CType(Me.Table,Remesas_SubLineasDataTable)
        End Sub

        ''' <summary>
        ''' The VB InvalidCastException raised for DBNull is rethrown as a StrongTypingException
        ''' that names the column and table, with the original as inner exception. Check
        ''' IsNum_RemesaNull first when the column may be empty.
        ''' </summary>
        Public Property Num_Remesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.Num_RemesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Remesa' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a Decimal, so it can never store DBNull: assigning Nothing from
                ' VB stores 0. SetNum_RemesaNull is what clears the column.
                Me(Me.tableRemesas_SubLineas.Num_RemesaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading DBNull throws here rather than returning a default. For example, a row made with
        ''' NewRemesas_SubLineasRow and never given a SubLinea still holds DBNull, so this getter
        ''' throws.
        ''' </summary>
        Public Property SubLinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.SubLineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubLinea' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.SubLineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String getters also throw on DBNull, because the VB String conversion rejects DBNull
        ''' instead of returning Nothing.
        ''' </summary>
        Public Property Num_Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.Num_SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Serie' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.Num_SerieColumn) = value
            End Set
        End Property

        Public Property Num_Factura() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.Num_FacturaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Factura' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.Num_FacturaColumn) = value
            End Set
        End Property

        Public Property Num_Recibo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.Num_ReciboColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Recibo' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.Num_ReciboColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.Nombre_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The amount is returned exactly as stored. No rounding or sign handling happens in this
        ''' accessor.
        ''' </summary>
        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.ImporteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The value is returned as a full Date, so any time-of-day part stored in the column
        ''' passes through unchanged.
        ''' </summary>
        Public Property Fecha_Vto() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.Fecha_VtoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Vto' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.Fecha_VtoColumn) = value
            End Set
        End Property

        Public Property Cta_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.Cta_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_Cliente' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.Cta_ClienteColumn) = value
            End Set
        End Property

        Public Property Concepto1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.Concepto1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Concepto1' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.Concepto1Column) = value
            End Set
        End Property

        Public Property Concepto2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.Concepto2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Concepto2' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.Concepto2Column) = value
            End Set
        End Property

        Public Property Concepto3() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.Concepto3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Concepto3' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.Concepto3Column) = value
            End Set
        End Property

        Public Property Concepto4() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.Concepto4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Concepto4' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.Concepto4Column) = value
            End Set
        End Property

        Public Property Nombre_Titular() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.Nombre_TitularColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Titular' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.Nombre_TitularColumn) = value
            End Set
        End Property

        Public Property Direccion_Titular() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.Direccion_TitularColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion_Titular' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.Direccion_TitularColumn) = value
            End Set
        End Property

        Public Property CP_Titular() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.CP_TitularColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_Titular' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.CP_TitularColumn) = value
            End Set
        End Property

        Public Property Poblacion_Titular() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.Poblacion_TitularColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion_Titular' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.Poblacion_TitularColumn) = value
            End Set
        End Property

        Public Property Nombre_Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.Nombre_BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Banco' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.Nombre_BancoColumn) = value
            End Set
        End Property

        Public Property Fecha_Factura() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.Fecha_FacturaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Factura' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.Fecha_FacturaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A flag that was never set holds DBNull and throws here instead of reading as False. Use
        ''' IsApunte_ManualNull to tell the two apart.
        ''' </summary>
        Public Property Apunte_Manual() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.Apunte_ManualColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Apunte_Manual' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.Apunte_ManualColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Terminal is the last column, at ordinal 22. It is also the last argument of
        ''' AddRemesas_SubLineasRow.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_SubLineas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Remesas_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_SubLineas.TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True only when the row's current value is DBNull. A 0 stored through the setter
        ''' does not count as null.
        ''' </summary>
        Public Function IsNum_RemesaNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.Num_RemesaColumn)
        End Function

        ''' <summary>
        ''' Convert.DBNull is DBNull.Value. It is assigned through the same indexer as a normal set,
        ''' so it raises the same change events.
        ''' </summary>
        Public Sub SetNum_RemesaNull()
            Me(Me.tableRemesas_SubLineas.Num_RemesaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableRemesas_SubLineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check this before reading SubLinea. A True result means the getter would throw.
        ''' </summary>
        Public Function IsSubLineaNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.SubLineaColumn)
        End Function

        Public Sub SetSubLineaNull()
            Me(Me.tableRemesas_SubLineas.SubLineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_SerieNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.Num_SerieColumn)
        End Function

        Public Sub SetNum_SerieNull()
            Me(Me.tableRemesas_SubLineas.Num_SerieColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check this before reading Num_Factura, since the getter throws when this returns True.
        ''' </summary>
        Public Function IsNum_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.Num_FacturaColumn)
        End Function

        Public Sub SetNum_FacturaNull()
            Me(Me.tableRemesas_SubLineas.Num_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_ReciboNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.Num_ReciboColumn)
        End Function

        Public Sub SetNum_ReciboNull()
            Me(Me.tableRemesas_SubLineas.Num_ReciboColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableRemesas_SubLineas.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.Nombre_ClienteColumn)
        End Function

        Public Sub SetNombre_ClienteNull()
            Me(Me.tableRemesas_SubLineas.Nombre_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Separates an empty amount from a zero amount. The setter alone cannot produce this
        ''' state.
        ''' </summary>
        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.ImporteColumn)
        End Function

        Public Sub SetImporteNull()
            Me(Me.tableRemesas_SubLineas.ImporteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check this before reading Fecha_Vto, because the Date getter has no value to return for
        ''' DBNull.
        ''' </summary>
        Public Function IsFecha_VtoNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.Fecha_VtoColumn)
        End Function

        Public Sub SetFecha_VtoNull()
            Me(Me.tableRemesas_SubLineas.Fecha_VtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCta_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.Cta_ClienteColumn)
        End Function

        Public Sub SetCta_ClienteNull()
            Me(Me.tableRemesas_SubLineas.Cta_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsConcepto1Null() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.Concepto1Column)
        End Function

        Public Sub SetConcepto1Null()
            Me(Me.tableRemesas_SubLineas.Concepto1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsConcepto2Null() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.Concepto2Column)
        End Function

        Public Sub SetConcepto2Null()
            Me(Me.tableRemesas_SubLineas.Concepto2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsConcepto3Null() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.Concepto3Column)
        End Function

        Public Sub SetConcepto3Null()
            Me(Me.tableRemesas_SubLineas.Concepto3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsConcepto4Null() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.Concepto4Column)
        End Function

        Public Sub SetConcepto4Null()
            Me(Me.tableRemesas_SubLineas.Concepto4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_TitularNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.Nombre_TitularColumn)
        End Function

        Public Sub SetNombre_TitularNull()
            Me(Me.tableRemesas_SubLineas.Nombre_TitularColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDireccion_TitularNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.Direccion_TitularColumn)
        End Function

        Public Sub SetDireccion_TitularNull()
            Me(Me.tableRemesas_SubLineas.Direccion_TitularColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCP_TitularNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.CP_TitularColumn)
        End Function

        Public Sub SetCP_TitularNull()
            Me(Me.tableRemesas_SubLineas.CP_TitularColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPoblacion_TitularNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.Poblacion_TitularColumn)
        End Function

        Public Sub SetPoblacion_TitularNull()
            Me(Me.tableRemesas_SubLineas.Poblacion_TitularColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_BancoNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.Nombre_BancoColumn)
        End Function

        Public Sub SetNombre_BancoNull()
            Me(Me.tableRemesas_SubLineas.Nombre_BancoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.Fecha_FacturaColumn)
        End Function

        Public Sub SetFecha_FacturaNull()
            Me(Me.tableRemesas_SubLineas.Fecha_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Distinguishes an unset flag from an explicit False.
        ''' </summary>
        Public Function IsApunte_ManualNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.Apunte_ManualColumn)
        End Function

        Public Sub SetApunte_ManualNull()
            Me(Me.tableRemesas_SubLineas.Apunte_ManualColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_SubLineas.TerminalColumn)
        End Function

        ''' <summary>
        ''' Puts DBNull into Terminal. Afterwards IsTerminalNull returns True and the Terminal
        ''' getter throws until a value is set again.
        ''' </summary>
        Public Sub SetTerminalNull()
            Me(Me.tableRemesas_SubLineas.TerminalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Argument object for the typed SubLineas events. It carries the row cast from the base event
    ''' and the same DataRowAction.
    ''' </summary>
    Public Class Remesas_SubLineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Remesas_SubLineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Remesas_SubLineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Remesas_SubLineasRow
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

    Partial Public Class Remesas_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Remesas_CabeceraRow)
        ''' <summary>
        ''' One field per column, 11 in total. InitClass creates them and InitVars rebinds them by
        ''' the same names.
        ''' </summary>
        Private columnNum_Remesa As Global.System.Data.DataColumn
        Private columnRecibo_Papel_Fichero As Global.System.Data.DataColumn
        Private columnMedio_Cobro As Global.System.Data.DataColumn
        Private columnDesc_Medio_Cobro As Global.System.Data.DataColumn
        Private columnFecha_Confeccion As Global.System.Data.DataColumn
        Private columnFecha_Cargo As Global.System.Data.DataColumn
        Private columnNombre_Fichero As Global.System.Data.DataColumn
        Private columnRemesa_Emitida As Global.System.Data.DataColumn
        Private columnFecha_Emision As Global.System.Data.DataColumn
        Private columnTotal_Remesa As Global.System.Data.DataColumn
        Private columnRemesa_Generada As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets TableName to the name DsRemesas.InitVars looks up, then runs InitClass inside
        ''' BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Remesas_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Follows the same settings-copy rule as the Lineas constructor. CaseSensitive, Locale and
        ''' Namespace are taken only when they differ from the source's DataSet, and table.DataSet
        ''' must not be Nothing.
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
        ''' The accessors return the cached fields, which are Nothing until InitClass or InitVars
        ''' assigns them.
        ''' </summary>
        Public ReadOnly Property Num_RemesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Remesa
            End Get
        End Property

        Public ReadOnly Property Recibo_Papel_FicheroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibo_Papel_Fichero
            End Get
        End Property

        Public ReadOnly Property Medio_CobroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedio_Cobro
            End Get
        End Property

        Public ReadOnly Property Desc_Medio_CobroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Medio_Cobro
            End Get
        End Property

        Public ReadOnly Property Fecha_ConfeccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Confeccion
            End Get
        End Property

        Public ReadOnly Property Fecha_CargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Cargo
            End Get
        End Property

        Public ReadOnly Property Nombre_FicheroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Fichero
            End Get
        End Property

        ''' <summary>
        ''' InitClass creates this column with type Boolean. Remesa_Generada is the table's other
        ''' Boolean column.
        ''' </summary>
        Public ReadOnly Property Remesa_EmitidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemesa_Emitida
            End Get
        End Property

        Public ReadOnly Property Fecha_EmisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Emision
            End Get
        End Property

        ''' <summary>
        ''' InitClass creates this column with type Decimal, at ordinal 9.
        ''' </summary>
        Public ReadOnly Property Total_RemesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Remesa
            End Get
        End Property

        Public ReadOnly Property Remesa_GeneradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemesa_Generada
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not been accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based into Rows, with a cast to the typed header row. An out-of-range
        ''' index throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Remesas_CabeceraRow
            Get
                Return CType(Me.Rows(index),Remesas_CabeceraRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed header events, raised from the OnRow overrides after the base DataTable events,
        ''' with the table as sender.
        ''' </summary>
        Public Event Remesas_CabeceraRowChanging As Remesas_CabeceraRowChangeEventHandler

        Public Event Remesas_CabeceraRowChanged As Remesas_CabeceraRowChangeEventHandler

        Public Event Remesas_CabeceraRowDeleting As Remesas_CabeceraRowChangeEventHandler

        Public Event Remesas_CabeceraRowDeleted As Remesas_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' Appends a row built by NewRemesas_CabeceraRow. Adding a row that already belongs to a
        ''' table throws.
        ''' </summary>
        Public Overloads Sub AddRemesas_CabeceraRow(ByVal row As Remesas_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The 11 arguments go into ItemArray by position, in InitClass order: Num_Remesa at 0,
        ''' Remesa_Emitida at 7, Total_Remesa at 9 and Remesa_Generada at 10. Total_Remesa is stored
        ''' as passed; this method does not compute it from line amounts.
        ''' </summary>
        Public Overloads Function AddRemesas_CabeceraRow( _
                    ByVal Num_Remesa As Decimal,  _
                    ByVal Recibo_Papel_Fichero As Decimal,  _
                    ByVal Medio_Cobro As Decimal,  _
                    ByVal Desc_Medio_Cobro As String,  _
                    ByVal Fecha_Confeccion As Date,  _
                    ByVal Fecha_Cargo As Date,  _
                    ByVal Nombre_Fichero As String,  _
                    ByVal Remesa_Emitida As Boolean,  _
                    ByVal Fecha_Emision As Date,  _
                    ByVal Total_Remesa As Decimal,  _
                    ByVal Remesa_Generada As Boolean) As Remesas_CabeceraRow
            Dim rowRemesas_CabeceraRow As Remesas_CabeceraRow = CType(Me.NewRow,Remesas_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Num_Remesa, Recibo_Papel_Fichero, Medio_Cobro, Desc_Medio_Cobro, Fecha_Confeccion, Fecha_Cargo, Nombre_Fichero, Remesa_Emitida, Fecha_Emision, Total_Remesa, Remesa_Generada}
            rowRemesas_CabeceraRow.ItemArray = columnValuesArray
            ' Adding the row raises RowChanging and RowChanged with action Add, which the
            ' overrides below turn into the typed events.
            Me.Rows.Add(rowRemesas_CabeceraRow)
            Return rowRemesas_CabeceraRow
        End Function

        ''' <summary>
        ''' MyBase.Clone obtains a blank typed table through CreateInstance and copies the schema.
        ''' InitVars then points the column fields at the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Remesas_CabeceraDataTable = CType(MyBase.Clone,Remesas_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives the base class's clone and copy logic a typed blank table. The cast in Clone
        ''' depends on it.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Remesas_CabeceraDataTable()
        End Function

        ''' <summary>
        ''' Rebinds each field by column name. A name missing from Columns leaves that field
        ''' Nothing, so these strings must match InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNum_Remesa = MyBase.Columns("Num_Remesa")
            Me.columnRecibo_Papel_Fichero = MyBase.Columns("Recibo_Papel_Fichero")
            Me.columnMedio_Cobro = MyBase.Columns("Medio_Cobro")
            Me.columnDesc_Medio_Cobro = MyBase.Columns("Desc_Medio_Cobro")
            Me.columnFecha_Confeccion = MyBase.Columns("Fecha_Confeccion")
            Me.columnFecha_Cargo = MyBase.Columns("Fecha_Cargo")
            Me.columnNombre_Fichero = MyBase.Columns("Nombre_Fichero")
            Me.columnRemesa_Emitida = MyBase.Columns("Remesa_Emitida")
            Me.columnFecha_Emision = MyBase.Columns("Fecha_Emision")
            Me.columnTotal_Remesa = MyBase.Columns("Total_Remesa")
            Me.columnRemesa_Generada = MyBase.Columns("Remesa_Generada")
        End Sub

        ''' <summary>
        ''' Defines the 11 columns in the ordinal order that AddRemesas_CabeceraRow depends on. No
        ''' primary key or unique constraint is set here, so two headers with the same Num_Remesa
        ''' can coexist, and every column accepts DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnNum_Remesa = New Global.System.Data.DataColumn("Num_Remesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Remesa)
            Me.columnRecibo_Papel_Fichero = New Global.System.Data.DataColumn("Recibo_Papel_Fichero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibo_Papel_Fichero)
            Me.columnMedio_Cobro = New Global.System.Data.DataColumn("Medio_Cobro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedio_Cobro)
            Me.columnDesc_Medio_Cobro = New Global.System.Data.DataColumn("Desc_Medio_Cobro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Medio_Cobro)
            Me.columnFecha_Confeccion = New Global.System.Data.DataColumn("Fecha_Confeccion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Confeccion)
            Me.columnFecha_Cargo = New Global.System.Data.DataColumn("Fecha_Cargo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Cargo)
            Me.columnNombre_Fichero = New Global.System.Data.DataColumn("Nombre_Fichero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Fichero)
            Me.columnRemesa_Emitida = New Global.System.Data.DataColumn("Remesa_Emitida", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemesa_Emitida)
            Me.columnFecha_Emision = New Global.System.Data.DataColumn("Fecha_Emision", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Emision)
            Me.columnTotal_Remesa = New Global.System.Data.DataColumn("Total_Remesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Remesa)
            Me.columnRemesa_Generada = New Global.System.Data.DataColumn("Remesa_Generada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemesa_Generada)
        End Sub

        ''' <summary>
        ''' Returns a detached header row whose columns all start as DBNull. It joins the table only
        ''' through AddRemesas_CabeceraRow(row).
        ''' </summary>
        Public Function NewRemesas_CabeceraRow() As Remesas_CabeceraRow
            Return CType(Me.NewRow,Remesas_CabeceraRow)
        End Function

        ''' <summary>
        ''' NewRow goes through this override, which is why rows of this table are
        ''' Remesas_CabeceraRow instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Remesas_CabeceraRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class to use when it creates row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Remesas_CabeceraRow)
        End Function

        ''' <summary>
        ''' The base notification runs first, then the typed event with the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Remesas_CabeceraRowChanged(Me, New Remesas_CabeceraRowChangeEvent(CType(e.Row,Remesas_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' A typed handler that throws here makes the exception propagate to the code that changed
        ''' the row.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Remesas_CabeceraRowChanging(Me, New Remesas_CabeceraRowChangeEvent(CType(e.Row,Remesas_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after the deletion, when the row's current values can no longer be read through
        ''' the typed properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Remesas_CabeceraRowDeleted(Me, New Remesas_CabeceraRowChangeEvent(CType(e.Row,Remesas_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the row is deleted, while its values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Remesas_CabeceraRowDeleting(Me, New Remesas_CabeceraRowChangeEvent(CType(e.Row,Remesas_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row from Rows without marking it Deleted, so no pending delete remains for
        ''' an adapter update.
        ''' </summary>
        Public Sub RemoveRemesas_CabeceraRow(ByVal row As Remesas_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Remesas_CabeceraRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached owner table, used by every accessor to reach its column without a name lookup.
        ''' </summary>
        Private tableRemesas_Cabecera As Remesas_CabeceraDataTable

        ''' <summary>
        ''' The builder comes from the table's NewRowFromBuilder, so Me.Table is the typed header
        ''' table by the time this cast runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRemesas_Cabecera = CType(Me.Table,Remesas_CabeceraDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull value makes the VB conversion throw InvalidCastException, which is rethrown as
        ''' a StrongTypingException naming the column. Test IsNum_RemesaNull first.
        ''' </summary>
        Public Property Num_Remesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Cabecera.Num_RemesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Remesa' in table 'Remesas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Cabecera.Num_RemesaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The value is kept as Decimal. This class attaches no meaning to particular numbers; it
        ''' only stores and returns them.
        ''' </summary>
        Public Property Recibo_Papel_Fichero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Cabecera.Recibo_Papel_FicheroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recibo_Papel_Fichero' in table 'Remesas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Cabecera.Recibo_Papel_FicheroColumn) = value
            End Set
        End Property

        Public Property Medio_Cobro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Cabecera.Medio_CobroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Medio_Cobro' in table 'Remesas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Cabecera.Medio_CobroColumn) = value
            End Set
        End Property

        Public Property Desc_Medio_Cobro() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Cabecera.Desc_Medio_CobroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Medio_Cobro' in table 'Remesas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Cabecera.Desc_Medio_CobroColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date getter: DBNull throws, while assigning Nothing from VB stores Date.MinValue rather
        ''' than DBNull.
        ''' </summary>
        Public Property Fecha_Confeccion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Cabecera.Fecha_ConfeccionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Confeccion' in table 'Remesas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Cabecera.Fecha_ConfeccionColumn) = value
            End Set
        End Property

        Public Property Fecha_Cargo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Cabecera.Fecha_CargoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Cargo' in table 'Remesas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Cabecera.Fecha_CargoColumn) = value
            End Set
        End Property

        Public Property Nombre_Fichero() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Cabecera.Nombre_FicheroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Fichero' in table 'Remesas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Cabecera.Nombre_FicheroColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A header that was never given this flag holds DBNull and throws here instead of reading
        ''' as False.
        ''' </summary>
        Public Property Remesa_Emitida() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Cabecera.Remesa_EmitidaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remesa_Emitida' in table 'Remesas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Cabecera.Remesa_EmitidaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Emision may stay DBNull while Remesa_Emitida is False; nothing in this class keeps
        ''' the two columns in step.
        ''' </summary>
        Public Property Fecha_Emision() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Cabecera.Fecha_EmisionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Emision' in table 'Remesas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Cabecera.Fecha_EmisionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored total. The row does not recompute it from any line table.
        ''' </summary>
        Public Property Total_Remesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Cabecera.Total_RemesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Remesa' in table 'Remesas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Cabecera.Total_RemesaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean getter: DBNull throws, and assigning Nothing stores False.
        ''' </summary>
        Public Property Remesa_Generada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Cabecera.Remesa_GeneradaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remesa_Generada' in table 'Remesas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Cabecera.Remesa_GeneradaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True only for DBNull. A stored 0 is an ordinary value.
        ''' </summary>
        Public Function IsNum_RemesaNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Cabecera.Num_RemesaColumn)
        End Function

        ''' <summary>
        ''' Assigns DBNull.Value through the indexer, raising the same change events as a normal
        ''' set.
        ''' </summary>
        Public Sub SetNum_RemesaNull()
            Me(Me.tableRemesas_Cabecera.Num_RemesaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRecibo_Papel_FicheroNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Cabecera.Recibo_Papel_FicheroColumn)
        End Function

        Public Sub SetRecibo_Papel_FicheroNull()
            Me(Me.tableRemesas_Cabecera.Recibo_Papel_FicheroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMedio_CobroNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Cabecera.Medio_CobroColumn)
        End Function

        Public Sub SetMedio_CobroNull()
            Me(Me.tableRemesas_Cabecera.Medio_CobroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc_Medio_CobroNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Cabecera.Desc_Medio_CobroColumn)
        End Function

        Public Sub SetDesc_Medio_CobroNull()
            Me(Me.tableRemesas_Cabecera.Desc_Medio_CobroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_ConfeccionNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Cabecera.Fecha_ConfeccionColumn)
        End Function

        Public Sub SetFecha_ConfeccionNull()
            Me(Me.tableRemesas_Cabecera.Fecha_ConfeccionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_CargoNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Cabecera.Fecha_CargoColumn)
        End Function

        Public Sub SetFecha_CargoNull()
            Me(Me.tableRemesas_Cabecera.Fecha_CargoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_FicheroNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Cabecera.Nombre_FicheroColumn)
        End Function

        Public Sub SetNombre_FicheroNull()
            Me(Me.tableRemesas_Cabecera.Nombre_FicheroColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tells an unset Remesa_Emitida apart from an explicit False.
        ''' </summary>
        Public Function IsRemesa_EmitidaNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Cabecera.Remesa_EmitidaColumn)
        End Function

        Public Sub SetRemesa_EmitidaNull()
            Me(Me.tableRemesas_Cabecera.Remesa_EmitidaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_EmisionNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Cabecera.Fecha_EmisionColumn)
        End Function

        ''' <summary>
        ''' Clears Fecha_Emision to DBNull. Afterwards its getter throws until a date is assigned
        ''' again.
        ''' </summary>
        Public Sub SetFecha_EmisionNull()
            Me(Me.tableRemesas_Cabecera.Fecha_EmisionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check this before reading Total_Remesa, whose getter throws on DBNull.
        ''' </summary>
        Public Function IsTotal_RemesaNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Cabecera.Total_RemesaColumn)
        End Function

        Public Sub SetTotal_RemesaNull()
            Me(Me.tableRemesas_Cabecera.Total_RemesaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tells an unset Remesa_Generada apart from an explicit False.
        ''' </summary>
        Public Function IsRemesa_GeneradaNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Cabecera.Remesa_GeneradaColumn)
        End Function

        Public Sub SetRemesa_GeneradaNull()
            Me(Me.tableRemesas_Cabecera.Remesa_GeneradaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Argument object for the typed header events. It holds the row cast from the base event and
    ''' its DataRowAction, both read-only after construction.
    ''' </summary>
    Public Class Remesas_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Remesas_CabeceraRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Remesas_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Remesas_CabeceraRow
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
