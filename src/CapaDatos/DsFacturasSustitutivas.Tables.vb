Option Strict Off
Option Explicit On

' Typed DataSet DsFacturasSustitutivas: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsFacturasSustitutivas

    ''' <summary>
    ''' Defines a typed ADO.NET DataSet with three tables: a flat table of print sub-lines, an
    ''' invoice header table keyed by (Numero, Serie), and a lines table keyed by (Linea, Numero,
    ''' Serie). A relation ties each line to its header on Serie plus Numero. InitClass builds the
    ''' whole schema once and stores each table, column and relation in a field. InitVars re-reads
    ''' those fields by name after a clone, or after a table or relation is removed, so the typed
    ''' properties never point at stale objects. Row classes read columns through a cached table
    ''' reference and turn cast failures into StrongTypingException. Tables re-raise the base row
    ''' events as typed events.
    ''' </summary>
    Private tableSustitutivasSublineasImpresion As SustitutivasSublineasImpresionDataTable

    ''' <summary>
    ''' Cached header table. The FacturasSustitutivas_Cabecera property returns this field without
    ''' any lookup. InitClass sets it, and InitVars resets it from Tables by name.
    ''' </summary>
    Private tableFacturasSustitutivas_Cabecera As FacturasSustitutivas_CabeceraDataTable

    ''' <summary>
    ''' Cached lines table. It is the child side of the relation built in InitClass. It becomes
    ''' Nothing if the table is removed from the set and SchemaChanged then runs InitVars.
    ''' </summary>
    Private tableFacturasSustitutivas_Lineas As FacturasSustitutivas_LineasDataTable

    ''' <summary>
    ''' Cached header-to-lines relation. The Relations collection owns it; this field is only a
    ''' shortcut to it. InitVars reloads it by its exact name, so renaming the relation in InitClass
    ''' without also changing the name used there would leave the field Nothing.
    ''' </summary>
    Private relationFK_FacturasSustitutivas_Lineas_FacturasSustitutivas_Cabecera As Global.System.Data.DataRelation

    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. The base DataSet never reads it,
    ''' so Clone has to copy it into the new instance by hand.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the schema inside BeginInit/EndInit. The handlers are attached only after InitClass,
    ''' so the three Tables.Add calls and the Relations.Add made during construction never reach
    ''' SchemaChanged. One handler instance serves both the table and relation collections.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' SchemaChanged reacts only to removals. Sharing it between both collections means
        ' dropping either a table or the relation refreshes every cached field, not just the one
        ' that changed.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup, so after a removal it returns whatever
    ''' InitVars last stored, which can be Nothing. Content visibility tells the designer to
    ''' serialize the table's contents rather than the reference; Browsable(false) hides it from
    ''' property grids.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SustitutivasSublineasImpresion() As SustitutivasSublineasImpresionDataTable
        Get
            Return Me.tableSustitutivasSublineasImpresion
        End Get
    End Property

    ''' <summary>
    ''' Typed access to the header table. It is the parent side of the relation, and its rows are
    ''' what FindByNumeroSerie searches.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FacturasSustitutivas_Cabecera() As FacturasSustitutivas_CabeceraDataTable
        Get
            Return Me.tableFacturasSustitutivas_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' Typed access to the lines table. It is the child side of the relation, and its rows are what
    ''' FindByLineaNumeroSerie searches.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FacturasSustitutivas_Lineas() As FacturasSustitutivas_LineasDataTable
        Get
            Return Me.tableFacturasSustitutivas_Lineas
        End Get
    End Property

    ''' <summary>
    ''' Kept in the private field rather than on the base class. The default is IncludeSchema, both
    ''' from the field initializer and from InitClass, which sets it again during construction.
    ''' </summary>
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Shadows the base property but returns the very same collection, so typed and untyped callers
    ''' see identical tables.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Returns the base relation collection unchanged. The header-to-lines relation is added to it
    ''' by InitClass.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Rebuilds the same schema as the constructor, with InitClass inside an init bracket. It does
    ''' not attach the SchemaChanged handlers, so on an instance set up only through this path,
    ''' removals do not refresh the cached fields.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base clone copies schema but not data. InitVars then rebinds the typed fields by name to
    ''' the tables and relation the copy actually holds, so its typed properties do not return stale
    ''' references.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsFacturasSustitutivas = CType(MyBase.Clone,DsFacturasSustitutivas)
        cln.InitVars
        ' Needed because the mode lives in a private field the base clone cannot see. For example,
        ' a source set to ExcludeSchema would otherwise produce a clone reporting IncludeSchema,
        ' its initial value.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Convenience form that refreshes both the set-level fields and every table's column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks up each table by its exact name. A missing table yields Nothing, and its own InitVars
    ''' is then skipped. With initTable False only the set-level table and relation fields are
    ''' reassigned, and each table keeps its current column fields.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSustitutivasSublineasImpresion = CType(MyBase.Tables("SustitutivasSublineasImpresion"),SustitutivasSublineasImpresionDataTable)
        If (initTable = true) Then
            ' The null guard lets InitVars run after a table has been removed. The field simply
            ' becomes Nothing instead of failing on the table's InitVars.
            If (Not (Me.tableSustitutivasSublineasImpresion) Is Nothing) Then
                Me.tableSustitutivasSublineasImpresion.InitVars
            End If
        End If
        ' Same lookup for the header table. Its InitVars rebinds all nineteen column fields, and
        ' the typed row accessors depend on those fields.
        Me.tableFacturasSustitutivas_Cabecera = CType(MyBase.Tables("FacturasSustitutivas_Cabecera"),FacturasSustitutivas_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacturasSustitutivas_Cabecera) Is Nothing) Then
                Me.tableFacturasSustitutivas_Cabecera.InitVars
            End If
        End If
        ' Same lookup for the lines table. Its InitVars rebinds the seven column fields that the
        ' line row accessors and FindByLineaNumeroSerie rely on.
        Me.tableFacturasSustitutivas_Lineas = CType(MyBase.Tables("FacturasSustitutivas_Lineas"),FacturasSustitutivas_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacturasSustitutivas_Lineas) Is Nothing) Then
                Me.tableFacturasSustitutivas_Lineas.InitVars
            End If
        End If
        ' Runs whatever initTable is. After the relation is removed, this lookup by name returns
        ' Nothing and the field follows.
        Me.relationFK_FacturasSustitutivas_Lineas_FacturasSustitutivas_Cabecera = Me.Relations("FK_FacturasSustitutivas_Lineas_FacturasSustitutivas_Cabecera")
    End Sub

    ''' <summary>
    ''' Order matters: the tables must be created and added first, because the relation is built
    ''' from their column fields, and those exist only after each table's own InitClass has run in
    ''' its constructor.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsFacturasSustitutivas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsFacturasSustitutivas.xsd"
        ' With constraints enforced, each table's primary-key UniqueConstraint is checked whenever
        ' rows are added or key values change. A duplicate key raises ConstraintException at that
        ' point.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSustitutivasSublineasImpresion = New SustitutivasSublineasImpresionDataTable()
        MyBase.Tables.Add(Me.tableSustitutivasSublineasImpresion)
        Me.tableFacturasSustitutivas_Cabecera = New FacturasSustitutivas_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableFacturasSustitutivas_Cabecera)
        Me.tableFacturasSustitutivas_Lineas = New FacturasSustitutivas_LineasDataTable()
        MyBase.Tables.Add(Me.tableFacturasSustitutivas_Lineas)
        ' Parent columns are the header's Serie and Numero; child columns are the lines' Serie and
        ' Numero, matched by position, so their types must agree (String, Decimal). The final
        ' False means no ForeignKeyConstraint or extra UniqueConstraint is created. A line ("A",
        ' 1001, 1) relates to header ("A", 1001), but a line ("B", 5, 1) with no header is still
        ' accepted, and deleting a header leaves its lines untouched.
        Me.relationFK_FacturasSustitutivas_Lineas_FacturasSustitutivas_Cabecera = New Global.System.Data.DataRelation("FK_FacturasSustitutivas_Lineas_FacturasSustitutivas_Cabecera", New Global.System.Data.DataColumn() {Me.tableFacturasSustitutivas_Cabecera.SerieColumn, Me.tableFacturasSustitutivas_Cabecera.NumeroColumn}, New Global.System.Data.DataColumn() {Me.tableFacturasSustitutivas_Lineas.SerieColumn, Me.tableFacturasSustitutivas_Lineas.NumeroColumn}, false)
        Me.Relations.Add(Me.relationFK_FacturasSustitutivas_Lineas_FacturasSustitutivas_Cabecera)
    End Sub

    ''' <summary>
    ''' Any Remove on either collection rebuilds all cached fields; Add and Refresh are ignored.
    ''' Example: removing the relation from Relations raises this handler, InitVars runs, and the
    ''' relation field becomes Nothing because the name no longer resolves.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Handler type for typed row events on the sub-line print table. The event argument carries
    ''' the typed row and its DataRowAction.
    ''' </summary>
    Public Delegate Sub SustitutivasSublineasImpresionRowChangeEventHandler(ByVal sender As Object, ByVal e As SustitutivasSublineasImpresionRowChangeEvent)

    ''' <summary>
    ''' Handler type shared by the four header row events. Each delivers the typed header row and
    ''' the action taken.
    ''' </summary>
    Public Delegate Sub FacturasSustitutivas_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As FacturasSustitutivas_CabeceraRowChangeEvent)

    ''' <summary>
    ''' Handler type shared by the four line row events raised from the lines table's overridden
    ''' OnRow* methods.
    ''' </summary>
    Public Delegate Sub FacturasSustitutivas_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As FacturasSustitutivas_LineasRowChangeEvent)

    Partial Public Class SustitutivasSublineasImpresionDataTable

        ''' <summary>
        ''' The table name is set before InitClass runs inside the init bracket. InitVars in the
        ''' DataSet finds this table by exactly this name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "SustitutivasSublineasImpresion"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies the settings of an existing table into a new empty one without columns.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source's
        ''' DataSet, otherwise left to be inherited; this requires table.DataSet to be non-Nothing,
        ''' since it is read unguarded.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string names, so two different CultureInfo
            ' objects for the same culture count as equal and no Locale is copied.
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
        ''' Column accessor used by the row class's Serie property. It returns the field unchanged,
        ''' so it is Nothing until the column fields are bound.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        ''' <summary>
        ''' Column accessor read by the row class's Numero property and stored as a Decimal value.
        ''' </summary>
        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        ''' <summary>
        ''' Column accessor for Linea, read by the row class as Decimal.
        ''' </summary>
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property DocSerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocSerie
            End Get
        End Property

        Public ReadOnly Property DocNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocNumero
            End Get
        End Property

        Public ReadOnly Property DocLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocLinea
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        ''' <summary>
        ''' Backs the row's Fecha property, which casts its value to Date.
        ''' </summary>
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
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

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property SuplementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento
            End Get
        End Property

        Public ReadOnly Property Total_Sin_Dto_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Sin_Dto_Linea
            End Get
        End Property

        Public ReadOnly Property Dto1_PctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1_Pct
            End Get
        End Property

        Public ReadOnly Property Dto1_ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1_Importe
            End Get
        End Property

        Public ReadOnly Property Total_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Linea
            End Get
        End Property

        Public ReadOnly Property IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA
            End Get
        End Property

        Public ReadOnly Property HoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora
            End Get
        End Property

        ''' <summary>
        ''' Boolean column accessor. The row class casts its value directly to Boolean, so a DBNull
        ''' stored here surfaces as StrongTypingException when read.
        ''' </summary>
        Public ReadOnly Property InvitacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvitacion
            End Get
        End Property

        Public ReadOnly Property RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegalo
            End Get
        End Property

        Public ReadOnly Property EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrada
            End Get
        End Property

        Public ReadOnly Property Imprimir_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImprimir_Linea
            End Get
        End Property

        Public ReadOnly Property Descrip_Oferta_TdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrip_Oferta_Tda
            End Get
        End Property

        Public ReadOnly Property Tipo_BonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Bono
            End Get
        End Property

        Public ReadOnly Property Numero_BonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Bono
            End Get
        End Property

        Public ReadOnly Property ConsumicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsumicion
            End Get
        End Property

        ''' <summary>
        ''' Last column accessor of this table. It backs Precio_Teorico_Venta on the row class.
        ''' </summary>
        Public ReadOnly Property Precio_Teorico_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Teorico_Venta
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted but not yet accepted, so it can
        ''' exceed the number of live rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed positional access. An index outside 0 to Count minus 1 throws from the underlying
        ''' Rows indexer before the cast runs.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As SustitutivasSublineasImpresionRow
            Get
                Return CType(Me.Rows(index),SustitutivasSublineasImpresionRow)
            End Get
        End Property
    End Class

    Partial Public Class SustitutivasSublineasImpresionRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed table, set once in the constructor. Every accessor below reads its column
        ''' objects from it instead of recasting Me.Table each time.
        ''' </summary>
        Private tableSustitutivasSublineasImpresion As SustitutivasSublineasImpresionDataTable

        ''' <summary>
        ''' Only the owning table's row builder reaches this constructor. The cast assumes the row
        ''' was created by a SustitutivasSublineasImpresionDataTable, since any other table type
        ''' would fail it.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSustitutivasSublineasImpresion = CType(Me.Table,SustitutivasSublineasImpresionDataTable)
        End Sub

        ''' <summary>
        ''' Reads the raw value and casts it to String. When the cell holds DBNull the cast throws
        ''' InvalidCastException, which is rethrown as StrongTypingException with the original kept
        ''' as inner exception.
        ''' </summary>
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the DataRow indexer, which converts the value to the column's
                ' data type. If the row belongs to a table, the write raises the table's change
                ' events.
                Me(Me.tableSustitutivasSublineasImpresion.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter. DBNull, the default of a fresh row, cannot be cast to Decimal, so
        ''' reading before assigning throws StrongTypingException.
        ''' </summary>
        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.NumeroColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.LineaColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.TipoColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date getter built the same way. Any cast failure, not only DBNull, is reported with the
        ''' DBNull message.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.FechaColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unidades is read as Decimal with the same wrapping. Callers must catch
        ''' StrongTypingException or make sure the cell is set before reading.
        ''' </summary>
        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.UnidadesColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.PrecioColumn) = value
            End Set
        End Property

        Public Property Suplemento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.SuplementoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.SuplementoColumn) = value
            End Set
        End Property

        Public Property Total_Sin_Dto_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.Total_Sin_Dto_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Sin_Dto_Linea' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.Total_Sin_Dto_LineaColumn) = value
            End Set
        End Property

        Public Property Dto1_Pct() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.Dto1_PctColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1_Pct' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.Dto1_PctColumn) = value
            End Set
        End Property

        Public Property Dto1_Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.Dto1_ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1_Importe' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.Dto1_ImporteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Total_Linea is read as stored. Nothing here computes it from Precio, Unidades or the
        ''' discount columns, so it holds only what was assigned.
        ''' </summary>
        Public Property Total_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.Total_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Linea' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.Total_LineaColumn) = value
            End Set
        End Property

        Public Property IVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.IVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.IVAColumn) = value
            End Set
        End Property

        Public Property Hora() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.HoraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.HoraColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean getter. A DBNull cell cannot become False silently: it throws
        ''' StrongTypingException instead.
        ''' </summary>
        Public Property Invitacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.InvitacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invitacion' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.InvitacionColumn) = value
            End Set
        End Property

        Public Property Regalo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.RegaloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Regalo' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.RegaloColumn) = value
            End Set
        End Property

        Public Property Entrada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.EntradaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entrada' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.EntradaColumn) = value
            End Set
        End Property

        Public Property Imprimir_Linea() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.Imprimir_LineaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imprimir_Linea' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.Imprimir_LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String getter for Descrip_Oferta_Tda. Like the others, it throws rather than returning
        ''' Nothing when the cell is DBNull.
        ''' </summary>
        Public Property Descrip_Oferta_Tda() As String
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.Descrip_Oferta_TdaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descrip_Oferta_Tda' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.Descrip_Oferta_TdaColumn) = value
            End Set
        End Property

        Public Property Tipo_Bono() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.Tipo_BonoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Bono' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.Tipo_BonoColumn) = value
            End Set
        End Property

        Public Property Numero_Bono() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.Numero_BonoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Bono' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.Numero_BonoColumn) = value
            End Set
        End Property

        Public Property Consumicion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.ConsumicionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Consumicion' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.ConsumicionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Last typed accessor of this row. It reads Precio_Teorico_Venta as Decimal through the
        ''' same cast-and-wrap pattern.
        ''' </summary>
        Public Property Precio_Teorico_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSustitutivasSublineasImpresion.Precio_Teorico_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Teorico_Venta' in table 'SustitutivasSublineasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSustitutivasSublineasImpresion.Precio_Teorico_VentaColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event argument pairing a sub-line row with the DataRowAction that triggered the event. Both
    ''' are set once in the constructor and exposed read-only.
    ''' </summary>
    Public Class SustitutivasSublineasImpresionRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Row the event refers to. For delete events it is the row being or already marked
        ''' Deleted.
        ''' </summary>
        Private eventRow As SustitutivasSublineasImpresionRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action exactly as passed. No validation is done, so a Nothing row is
        ''' kept as Nothing.
        ''' </summary>
        Public Sub New(ByVal row As SustitutivasSublineasImpresionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SustitutivasSublineasImpresionRow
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

    Partial Public Class FacturasSustitutivas_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasSustitutivas_CabeceraRow)

        ''' <summary>
        ''' Part of the primary key with Numero. Also the first parent column of the header-to-lines
        ''' relation.
        ''' </summary>
        Private columnSerie As Global.System.Data.DataColumn

        ''' <summary>
        ''' Other key column. It is Decimal, so Find and the relation compare it with Decimal values
        ''' from the lines table.
        ''' </summary>
        Private columnNumero As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnNombre_Cliente As Global.System.Data.DataColumn

        Private columnDireccion_Cliente As Global.System.Data.DataColumn

        Private columnCP_Cliente As Global.System.Data.DataColumn

        Private columnPoblacion_Cliente As Global.System.Data.DataColumn

        Private columnNIF_Cliente As Global.System.Data.DataColumn

        ''' <summary>
        ''' TipoDocumento_Cliente is stored as Decimal in this table.
        ''' </summary>
        Private columnTipoDocumento_Cliente As Global.System.Data.DataColumn

        ''' <summary>
        ''' The only Integer column in this table. The Add overload and the row property both type
        ''' it as Integer.
        ''' </summary>
        Private columnCodigoPaisResidencia_Cliente As Global.System.Data.DataColumn

        Private columnControlFiscalIdentificativo As Global.System.Data.DataColumn

        Private columnControlFiscalQR As Global.System.Data.DataColumn

        Private columnControlFiscalIdentificativo1 As Global.System.Data.DataColumn

        Private columnControlFiscalIdentificativo2 As Global.System.Data.DataColumn

        Private columnEmail As Global.System.Data.DataColumn

        Private columnVendedorNIF As Global.System.Data.DataColumn

        Private columnFecha_Sistema As Global.System.Data.DataColumn

        Private columnNombre_Fiscal_Largo As Global.System.Data.DataColumn

        ''' <summary>
        ''' The name set here must match the name InitVars in the DataSet uses, or that lookup would
        ''' return Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "FacturasSustitutivas_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same shallow settings copy as the other tables. It copies no columns or rows, and it
        ''' needs the source table to belong to a DataSet.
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
        ''' Key and relation column. The DataSet's InitClass reads it when building the relation, so
        ''' the column must exist by then.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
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

        Public ReadOnly Property Direccion_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Cliente
            End Get
        End Property

        Public ReadOnly Property CP_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_Cliente
            End Get
        End Property

        Public ReadOnly Property Poblacion_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Cliente
            End Get
        End Property

        Public ReadOnly Property NIF_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIF_Cliente
            End Get
        End Property

        Public ReadOnly Property TipoDocumento_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento_Cliente
            End Get
        End Property

        Public ReadOnly Property CodigoPaisResidencia_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoPaisResidencia_Cliente
            End Get
        End Property

        Public ReadOnly Property ControlFiscalIdentificativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlFiscalIdentificativo
            End Get
        End Property

        Public ReadOnly Property ControlFiscalQRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlFiscalQR
            End Get
        End Property

        Public ReadOnly Property ControlFiscalIdentificativo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlFiscalIdentificativo1
            End Get
        End Property

        Public ReadOnly Property ControlFiscalIdentificativo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlFiscalIdentificativo2
            End Get
        End Property

        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        Public ReadOnly Property VendedorNIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendedorNIF
            End Get
        End Property

        Public ReadOnly Property Fecha_SistemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Sistema
            End Get
        End Property

        Public ReadOnly Property Nombre_Fiscal_LargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Fiscal_Largo
            End Get
        End Property

        ''' <summary>
        ''' Includes rows in Deleted state, since it simply returns Rows.Count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional typed access. Out-of-range indexes throw from Rows before any cast.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As FacturasSustitutivas_CabeceraRow
            Get
                Return CType(Me.Rows(index),FacturasSustitutivas_CabeceraRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the base OnRowChanging runs, for every add or change on a header row,
        ''' before the change is committed.
        ''' </summary>
        Public Event FacturasSustitutivas_CabeceraRowChanging As FacturasSustitutivas_CabeceraRowChangeEventHandler

        Public Event FacturasSustitutivas_CabeceraRowChanged As FacturasSustitutivas_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' Raised before a header row is deleted. Deleting a header does not touch its lines,
        ''' because the relation carries no constraints.
        ''' </summary>
        Public Event FacturasSustitutivas_CabeceraRowDeleting As FacturasSustitutivas_CabeceraRowChangeEventHandler

        Public Event FacturasSustitutivas_CabeceraRowDeleted As FacturasSustitutivas_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by this table's NewRow. A row that already belongs to a table is
        ''' rejected by Rows.Add, and a duplicate (Numero, Serie) raises ConstraintException.
        ''' </summary>
        Public Overloads Sub AddFacturasSustitutivas_CabeceraRow(ByVal row As FacturasSustitutivas_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call, then returns the same row, now attached.
        ''' Values go in by position, so the argument order must match the column order in
        ''' InitClass.
        ''' </summary>
        Public Overloads Function AddFacturasSustitutivas_CabeceraRow(ByVal Serie As String, ByVal Numero As Decimal, ByVal Fecha As Date, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Direccion_Cliente As String, ByVal CP_Cliente As String, ByVal Poblacion_Cliente As String, ByVal NIF_Cliente As String, ByVal TipoDocumento_Cliente As Decimal, ByVal CodigoPaisResidencia_Cliente As Integer, ByVal ControlFiscalIdentificativo As String, ByVal ControlFiscalQR As String, ByVal ControlFiscalIdentificativo1 As String, ByVal ControlFiscalIdentificativo2 As String, ByVal Email As String, ByVal VendedorNIF As String, ByVal Fecha_Sistema As Date, ByVal Nombre_Fiscal_Largo As String) As FacturasSustitutivas_CabeceraRow
            Dim rowFacturasSustitutivas_CabeceraRow As FacturasSustitutivas_CabeceraRow = CType(Me.NewRow,FacturasSustitutivas_CabeceraRow)
            ' Index order: 0 Serie, 1 Numero, 2 Fecha, and so on up to 18 Nombre_Fiscal_Largo. For
            ' example, AddFacturasSustitutivas_CabeceraRow("A", 1001, …) puts "A" in Serie and
            ' 1001 in Numero.
            Dim columnValuesArray() As Object = New Object() {Serie, Numero, Fecha, Codigo_Cliente, Nombre_Cliente, Direccion_Cliente, CP_Cliente, Poblacion_Cliente, NIF_Cliente, TipoDocumento_Cliente, CodigoPaisResidencia_Cliente, ControlFiscalIdentificativo, ControlFiscalQR, ControlFiscalIdentificativo1, ControlFiscalIdentificativo2, Email, VendedorNIF, Fecha_Sistema, Nombre_Fiscal_Largo}
            ' ItemArray is set while the row is still detached, so type conversion errors surface
            ' here, and key uniqueness is only checked by the Rows.Add below.
            rowFacturasSustitutivas_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFacturasSustitutivas_CabeceraRow)
            Return rowFacturasSustitutivas_CabeceraRow
        End Function

        ''' <summary>
        ''' Rows.Find needs the values in primary-key order, which InitClass set as {Numero, Serie}.
        ''' FindByNumeroSerie(1001, "A") matches the row with Numero 1001 and Serie "A". It returns
        ''' Nothing when no row matches.
        ''' </summary>
        Public Function FindByNumeroSerie(ByVal Numero As Decimal, ByVal Serie As String) As FacturasSustitutivas_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Numero, Serie}),FacturasSustitutivas_CabeceraRow)
        End Function

        ''' <summary>
        ''' The base clone copies columns and constraints into a new instance from CreateInstance.
        ''' InitVars then points this table's column fields at the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FacturasSustitutivas_CabeceraDataTable = CType(MyBase.Clone,FacturasSustitutivas_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Called by the base clone machinery so the copy is again a
        ''' FacturasSustitutivas_CabeceraDataTable rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FacturasSustitutivas_CabeceraDataTable()
        End Function

        ''' <summary>
        ''' Rebinds every column field by name. A column missing from Columns leaves its field
        ''' Nothing, and any typed accessor that uses it then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnDireccion_Cliente = MyBase.Columns("Direccion_Cliente")
            Me.columnCP_Cliente = MyBase.Columns("CP_Cliente")
            Me.columnPoblacion_Cliente = MyBase.Columns("Poblacion_Cliente")
            Me.columnNIF_Cliente = MyBase.Columns("NIF_Cliente")
            Me.columnTipoDocumento_Cliente = MyBase.Columns("TipoDocumento_Cliente")
            Me.columnCodigoPaisResidencia_Cliente = MyBase.Columns("CodigoPaisResidencia_Cliente")
            Me.columnControlFiscalIdentificativo = MyBase.Columns("ControlFiscalIdentificativo")
            Me.columnControlFiscalQR = MyBase.Columns("ControlFiscalQR")
            Me.columnControlFiscalIdentificativo1 = MyBase.Columns("ControlFiscalIdentificativo1")
            Me.columnControlFiscalIdentificativo2 = MyBase.Columns("ControlFiscalIdentificativo2")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnVendedorNIF = MyBase.Columns("VendedorNIF")
            Me.columnFecha_Sistema = MyBase.Columns("Fecha_Sistema")
            Me.columnNombre_Fiscal_Largo = MyBase.Columns("Nombre_Fiscal_Largo")
        End Sub

        ''' <summary>
        ''' Creates the nineteen columns in the order the Add overload and ItemArray depend on. It
        ''' then adds the key constraint, which must follow the columns it references.
        ''' </summary>
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnDireccion_Cliente = New Global.System.Data.DataColumn("Direccion_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion_Cliente)
            Me.columnCP_Cliente = New Global.System.Data.DataColumn("CP_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Cliente)
            Me.columnPoblacion_Cliente = New Global.System.Data.DataColumn("Poblacion_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Cliente)
            Me.columnNIF_Cliente = New Global.System.Data.DataColumn("NIF_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIF_Cliente)
            Me.columnTipoDocumento_Cliente = New Global.System.Data.DataColumn("TipoDocumento_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumento_Cliente)
            Me.columnCodigoPaisResidencia_Cliente = New Global.System.Data.DataColumn("CodigoPaisResidencia_Cliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoPaisResidencia_Cliente)
            Me.columnControlFiscalIdentificativo = New Global.System.Data.DataColumn("ControlFiscalIdentificativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlFiscalIdentificativo)
            Me.columnControlFiscalQR = New Global.System.Data.DataColumn("ControlFiscalQR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlFiscalQR)
            Me.columnControlFiscalIdentificativo1 = New Global.System.Data.DataColumn("ControlFiscalIdentificativo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlFiscalIdentificativo1)
            Me.columnControlFiscalIdentificativo2 = New Global.System.Data.DataColumn("ControlFiscalIdentificativo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlFiscalIdentificativo2)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnVendedorNIF = New Global.System.Data.DataColumn("VendedorNIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendedorNIF)
            Me.columnFecha_Sistema = New Global.System.Data.DataColumn("Fecha_Sistema", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Sistema)
            Me.columnNombre_Fiscal_Largo = New Global.System.Data.DataColumn("Nombre_Fiscal_Largo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Fiscal_Largo)
            ' The True flag makes this UniqueConstraint the primary key, with key order Numero
            ' then Serie. FindByNumeroSerie follows that order, and a second row with the same
            ' pair raises ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumero, Me.columnSerie}, true))
            ' Key columns reject DBNull, so a header row cannot be added until both Numero and
            ' Serie hold values.
            Me.columnNumero.AllowDBNull = false
            Me.columnSerie.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with every column DBNull. It is not in Rows, and not
        ''' checked against the key, until it is passed to an Add method.
        ''' </summary>
        Public Function NewFacturasSustitutivas_CabeceraRow() As FacturasSustitutivas_CabeceraRow
            Return CType(Me.NewRow,FacturasSustitutivas_CabeceraRow)
        End Function

        ''' <summary>
        ''' Makes NewRow and loads produce FacturasSustitutivas_CabeceraRow instances instead of
        ''' plain DataRow objects. The typed casts elsewhere rely on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FacturasSustitutivas_CabeceraRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row type to use when it builds typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FacturasSustitutivas_CabeceraRow)
        End Function

        ''' <summary>
        ''' Calls the base method first, so handlers on the untyped RowChanged event run before this
        ''' typed event. The same order holds for the other three overrides.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FacturasSustitutivas_CabeceraRowChanged(Me, New FacturasSustitutivas_CabeceraRowChangeEvent(CType(e.Row,FacturasSustitutivas_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised for adds and changes before they are committed. An exception thrown by a handler
        ''' propagates to the code that made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FacturasSustitutivas_CabeceraRowChanging(Me, New FacturasSustitutivas_CabeceraRowChangeEvent(CType(e.Row,FacturasSustitutivas_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires after a header row is marked Deleted. Its column values can then only be read as
        ''' original values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FacturasSustitutivas_CabeceraRowDeleted(Me, New FacturasSustitutivas_CabeceraRowChangeEvent(CType(e.Row,FacturasSustitutivas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FacturasSustitutivas_CabeceraRowDeleting(Me, New FacturasSustitutivas_CabeceraRowChangeEvent(CType(e.Row,FacturasSustitutivas_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely rather than marking it Deleted, so
        ''' no pending delete remains for a later save.
        ''' </summary>
        Public Sub RemoveFacturasSustitutivas_CabeceraRow(ByVal row As FacturasSustitutivas_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FacturasSustitutivas_CabeceraRow

        ''' <summary>
        ''' Serie is a key column that rejects DBNull once the row is in the table. Only a fresh
        ''' detached row still holding DBNull makes this getter throw StrongTypingException.
        ''' </summary>
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Cabecera.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'FacturasSustitutivas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Cabecera.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal key getter. For a fresh row from NewFacturasSustitutivas_CabeceraRow this throws
        ''' until Numero is assigned.
        ''' </summary>
        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Cabecera.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'FacturasSustitutivas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Cabecera.NumeroColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha may hold DBNull. Calling IsFechaNull first avoids the StrongTypingException this
        ''' getter raises on DBNull.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Cabecera.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'FacturasSustitutivas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Cabecera.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Codigo_Cliente is read as Decimal, so a DBNull cell throws here.
        ''' </summary>
        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Cabecera.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'FacturasSustitutivas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Cabecera.Codigo_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nombre_Cliente may hold DBNull. IsNombre_ClienteNull lets callers test it before
        ''' reading.
        ''' </summary>
        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Cabecera.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'FacturasSustitutivas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Cabecera.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property Direccion_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Cabecera.Direccion_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion_Cliente' in table 'FacturasSustitutivas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Cabecera.Direccion_ClienteColumn) = value
            End Set
        End Property

        Public Property CP_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Cabecera.CP_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_Cliente' in table 'FacturasSustitutivas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Cabecera.CP_ClienteColumn) = value
            End Set
        End Property

        Public Property Poblacion_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Cabecera.Poblacion_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion_Cliente' in table 'FacturasSustitutivas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Cabecera.Poblacion_ClienteColumn) = value
            End Set
        End Property

        Public Property NIF_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Cabecera.NIF_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIF_Cliente' in table 'FacturasSustitutivas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Cabecera.NIF_ClienteColumn) = value
            End Set
        End Property

        Public Property TipoDocumento_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Cabecera.TipoDocumento_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoDocumento_Cliente' in table 'FacturasSustitutivas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Cabecera.TipoDocumento_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer getter. Assigning a value that does not fit the column's Integer type fails in
        ''' the setter's conversion, not here.
        ''' </summary>
        Public Property CodigoPaisResidencia_Cliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Cabecera.CodigoPaisResidencia_ClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoPaisResidencia_Cliente' in table 'FacturasSustitutivas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Cabecera.CodigoPaisResidencia_ClienteColumn) = value
            End Set
        End Property

        Public Property ControlFiscalIdentificativo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Cabecera.ControlFiscalIdentificativoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlFiscalIdentificativo' in table 'FacturasSustitutivas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Cabecera.ControlFiscalIdentificativoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ControlFiscalQR is read as String with the usual DBNull-to-StrongTypingException
        ''' wrapping.
        ''' </summary>
        Public Property ControlFiscalQR() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Cabecera.ControlFiscalQRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlFiscalQR' in table 'FacturasSustitutivas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Cabecera.ControlFiscalQRColumn) = value
            End Set
        End Property

        Public Property ControlFiscalIdentificativo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Cabecera.ControlFiscalIdentificativo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlFiscalIdentificativo1' in table 'FacturasSustitutivas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Cabecera.ControlFiscalIdentificativo1Column) = value
            End Set
        End Property

        Public Property ControlFiscalIdentificativo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Cabecera.ControlFiscalIdentificativo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlFiscalIdentificativo2' in table 'FacturasSustitutivas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Cabecera.ControlFiscalIdentificativo2Column) = value
            End Set
        End Property

        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Cabecera.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'FacturasSustitutivas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Cabecera.EmailColumn) = value
            End Set
        End Property

        Public Property VendedorNIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Cabecera.VendedorNIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendedorNIF' in table 'FacturasSustitutivas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Cabecera.VendedorNIFColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Sistema is a separate Date column from Fecha. Each is read and written
        ''' independently.
        ''' </summary>
        Public Property Fecha_Sistema() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Cabecera.Fecha_SistemaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Sistema' in table 'FacturasSustitutivas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Cabecera.Fecha_SistemaColumn) = value
            End Set
        End Property

        Public Property Nombre_Fiscal_Largo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Cabecera.Nombre_Fiscal_LargoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Fiscal_Largo' in table 'FacturasSustitutivas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Cabecera.Nombre_Fiscal_LargoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Uses DataRow.IsNull on the cached column, which is True only for DBNull. This is the way
        ''' to test Fecha without triggering the getter's exception.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableFacturasSustitutivas_Cabecera.FechaColumn)
        End Function

        ''' <summary>
        ''' Test for Nombre_Cliente before reading it. It returns True both for a fresh row and for
        ''' a value explicitly cleared to DBNull.
        ''' </summary>
        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableFacturasSustitutivas_Cabecera.Nombre_ClienteColumn)
        End Function

        ''' <summary>
        ''' Same DBNull test for CP_Cliente. Callers printing addresses can skip the getter when
        ''' this returns True.
        ''' </summary>
        Public Function IsCP_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableFacturasSustitutivas_Cabecera.CP_ClienteColumn)
        End Function

        ''' <summary>
        ''' DBNull test for Poblacion_Cliente. It reads through the cached table column, so it needs
        ''' the same column binding as the getters.
        ''' </summary>
        Public Function IsPoblacion_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableFacturasSustitutivas_Cabecera.Poblacion_ClienteColumn)
        End Function
    End Class

    ''' <summary>
    ''' Event argument for the four header row events. It pairs the typed row with the DataRowAction
    ''' taken from the base event.
    ''' </summary>
    Public Class FacturasSustitutivas_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As FacturasSustitutivas_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' The row and action come from the base event's arguments, cast to the typed row in the
        ''' table's OnRow* overrides.
        ''' </summary>
        Public Sub New(ByVal row As FacturasSustitutivas_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As FacturasSustitutivas_CabeceraRow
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

    Partial Public Class FacturasSustitutivas_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasSustitutivas_LineasRow)

        ''' <summary>
        ''' Shares its name and String type with the header's Serie. That match lets the relation
        ''' pair the two columns.
        ''' </summary>
        Private columnSerie As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        ''' <summary>
        ''' Third key column. It is what keeps two lines of the same invoice apart under the primary
        ''' key.
        ''' </summary>
        Private columnLinea As Global.System.Data.DataColumn

        ''' <summary>
        ''' Holds the series of another invoice. It is plain data: no relation or constraint in this
        ''' set refers to it.
        ''' </summary>
        Private columnSerie_FacturaSustituida As Global.System.Data.DataColumn

        ''' <summary>
        ''' Numero_FacturaSustituida is stored as Decimal, like Numero.
        ''' </summary>
        Private columnNumero_FacturaSustituida As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnVendedorNIF As Global.System.Data.DataColumn

        ''' <summary>
        ''' The table name must match the one the DataSet's InitVars looks up for this table.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "FacturasSustitutivas_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only settings, not columns or rows. As in the other tables, it requires the
        ''' source table to belong to a DataSet.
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

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property Serie_FacturaSustituidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_FacturaSustituida
            End Get
        End Property

        Public ReadOnly Property Numero_FacturaSustituidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_FacturaSustituida
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property VendedorNIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendedorNIF
            End Get
        End Property

        ''' <summary>
        ''' Counts all rows in Rows, including rows marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed positional access, with out-of-range indexes failing in the Rows indexer.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As FacturasSustitutivas_LineasRow
            Get
                Return CType(Me.Rows(index),FacturasSustitutivas_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the base OnRowChanging for each add or change of a line. Handlers can throw
        ''' to stop the change.
        ''' </summary>
        Public Event FacturasSustitutivas_LineasRowChanging As FacturasSustitutivas_LineasRowChangeEventHandler

        Public Event FacturasSustitutivas_LineasRowChanged As FacturasSustitutivas_LineasRowChangeEventHandler

        Public Event FacturasSustitutivas_LineasRowDeleting As FacturasSustitutivas_LineasRowChangeEventHandler

        Public Event FacturasSustitutivas_LineasRowDeleted As FacturasSustitutivas_LineasRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by this table's NewRow. A duplicate (Linea, Numero, Serie) raises
        ''' ConstraintException. A line whose header is absent is accepted, since the relation adds
        ''' no foreign key.
        ''' </summary>
        Public Overloads Sub AddFacturasSustitutivas_LineasRow(ByVal row As FacturasSustitutivas_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddFacturasSustitutivas_LineasRow(ByVal Serie As String, ByVal Numero As Decimal, ByVal Linea As Decimal, ByVal Serie_FacturaSustituida As String, ByVal Numero_FacturaSustituida As Decimal, ByVal Fecha As Date, ByVal VendedorNIF As String) As FacturasSustitutivas_LineasRow
            Dim rowFacturasSustitutivas_LineasRow As FacturasSustitutivas_LineasRow = CType(Me.NewRow,FacturasSustitutivas_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Numero, Linea, Serie_FacturaSustituida, Numero_FacturaSustituida, Fecha, VendedorNIF}
            rowFacturasSustitutivas_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFacturasSustitutivas_LineasRow)
            Return rowFacturasSustitutivas_LineasRow
        End Function

        Public Function FindByLineaNumeroSerie(ByVal Linea As Decimal, ByVal Numero As Decimal, ByVal Serie As String) As FacturasSustitutivas_LineasRow
            Return CType(Me.Rows.Find(New Object() {Linea, Numero, Serie}),FacturasSustitutivas_LineasRow)
        End Function

        ''' <summary>
        ''' After the base clone, InitVars rebinds the seven column fields to the copy's own
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FacturasSustitutivas_LineasDataTable = CType(MyBase.Clone,FacturasSustitutivas_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Used by the base clone machinery to make the copy a
        ''' FacturasSustitutivas_LineasDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FacturasSustitutivas_LineasDataTable()
        End Function

        ''' <summary>
        ''' Rebinds column fields by name. A column absent from Columns leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSerie_FacturaSustituida = MyBase.Columns("Serie_FacturaSustituida")
            Me.columnNumero_FacturaSustituida = MyBase.Columns("Numero_FacturaSustituida")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnVendedorNIF = MyBase.Columns("VendedorNIF")
        End Sub

        ''' <summary>
        ''' The column order here fixes the positions used by the Add overload. The key constraint
        ''' is added after all seven columns exist.
        ''' </summary>
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSerie_FacturaSustituida = New Global.System.Data.DataColumn("Serie_FacturaSustituida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_FacturaSustituida)
            Me.columnNumero_FacturaSustituida = New Global.System.Data.DataColumn("Numero_FacturaSustituida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_FacturaSustituida)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnVendedorNIF = New Global.System.Data.DataColumn("VendedorNIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendedorNIF)
            ' Makes (Linea, Numero, Serie) the primary key in that order. Two rows for the same
            ' invoice and line number raise ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLinea, Me.columnNumero, Me.columnSerie}, true))
            ' All three key columns reject DBNull, so Linea, Numero and Serie must be set before
            ' the row can join the table.
            Me.columnLinea.AllowDBNull = false
            Me.columnNumero.AllowDBNull = false
            Me.columnSerie.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached row with every column DBNull. It must be filled and passed to an Add
        ''' method to enter the table.
        ''' </summary>
        Public Function NewFacturasSustitutivas_LineasRow() As FacturasSustitutivas_LineasRow
            Return CType(Me.NewRow,FacturasSustitutivas_LineasRow)
        End Function

        ''' <summary>
        ''' Ensures rows created by this table are FacturasSustitutivas_LineasRow, which the typed
        ''' casts in Item, Find and the events require.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FacturasSustitutivas_LineasRow(builder)
        End Function

        ''' <summary>
        ''' Row type reported to the base table for building typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FacturasSustitutivas_LineasRow)
        End Function

        ''' <summary>
        ''' Base handlers run first, then the typed event. The same base-then-typed order holds for
        ''' the other three overrides below.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FacturasSustitutivas_LineasRowChanged(Me, New FacturasSustitutivas_LineasRowChangeEvent(CType(e.Row,FacturasSustitutivas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FacturasSustitutivas_LineasRowChanging(Me, New FacturasSustitutivas_LineasRowChangeEvent(CType(e.Row,FacturasSustitutivas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FacturasSustitutivas_LineasRowDeleted(Me, New FacturasSustitutivas_LineasRowChangeEvent(CType(e.Row,FacturasSustitutivas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FacturasSustitutivas_LineasRowDeleting(Me, New FacturasSustitutivas_LineasRowChangeEvent(CType(e.Row,FacturasSustitutivas_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted. Its header row, if any, is
        ''' unaffected.
        ''' </summary>
        Public Sub RemoveFacturasSustitutivas_LineasRow(ByVal row As FacturasSustitutivas_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FacturasSustitutivas_LineasRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed owner table, set in the constructor. All accessors take their column
        ''' objects from it.
        ''' </summary>
        Private tableFacturasSustitutivas_Lineas As FacturasSustitutivas_LineasDataTable

        ''' <summary>
        ''' The cast assumes the row was built by a FacturasSustitutivas_LineasDataTable, which
        ''' NewRowFromBuilder guarantees for rows it creates.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFacturasSustitutivas_Lineas = CType(Me.Table,FacturasSustitutivas_LineasDataTable)
        End Sub

        ''' <summary>
        ''' Key column that rejects DBNull in the table. This getter throws only on a detached row
        ''' whose Serie was never assigned.
        ''' </summary>
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Lineas.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'FacturasSustitutivas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Lineas.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Also the child column of the relation. Changing it moves the line to a different header,
        ''' or to none, without any check.
        ''' </summary>
        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Lineas.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'FacturasSustitutivas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Lineas.NumeroColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal key getter for the line number within an invoice.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'FacturasSustitutivas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Lineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String getter for the referenced invoice's series. A DBNull value throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property Serie_FacturaSustituida() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Lineas.Serie_FacturaSustituidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_FacturaSustituida' in table 'FacturasSustitutivas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Lineas.Serie_FacturaSustituidaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter for the referenced invoice number, with the same DBNull wrapping.
        ''' </summary>
        Public Property Numero_FacturaSustituida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Lineas.Numero_FacturaSustituidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_FacturaSustituida' in table 'FacturasSustitutivas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Lineas.Numero_FacturaSustituidaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha may hold DBNull. IsFechaNull is the way to test it without triggering this
        ''' getter's exception.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Lineas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'FacturasSustitutivas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Lineas.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' VendedorNIF on a line is stored separately from the header's column of the same name.
        ''' Nothing here keeps the two in step.
        ''' </summary>
        Public Property VendedorNIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasSustitutivas_Lineas.VendedorNIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendedorNIF' in table 'FacturasSustitutivas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasSustitutivas_Lineas.VendedorNIFColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True only when Fecha holds DBNull. Check this before reading Fecha to avoid
        ''' StrongTypingException.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableFacturasSustitutivas_Lineas.FechaColumn)
        End Function
    End Class

    ''' <summary>
    ''' Event argument for the four line row events. It carries the typed line row and the
    ''' DataRowAction.
    ''' </summary>
    Public Class FacturasSustitutivas_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As FacturasSustitutivas_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action passed by the table's overrides. Both stay unchanged for the
        ''' argument's lifetime.
        ''' </summary>
        Public Sub New(ByVal row As FacturasSustitutivas_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As FacturasSustitutivas_LineasRow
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
