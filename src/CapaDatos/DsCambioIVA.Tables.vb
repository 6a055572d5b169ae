Option Strict Off
Option Explicit On

' Typed DataSet DsCambioIVA: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsCambioIVA

    ''' <summary>
    ''' Cached reference to the header table. The typed CambiosIVA_Cabecera property returns this
    ''' field rather than looking in MyBase.Tables, so it is only as current as the last InitVars
    ''' call. It is re-read by name after a clone and after a removal from Tables or Relations.
    ''' Without that, the property could keep returning a table object that is no longer in this
    ''' DataSet's collection.
    ''' </summary>
    Private tableCambiosIVA_Cabecera As CambiosIVA_CabeceraDataTable

    ''' <summary>
    ''' Cached reference to the line table, kept in step with MyBase.Tables the same way as the
    ''' header field. InitClass reads this field's CodigoColumn when it builds the relation, so the
    ''' field must be assigned before the relation is created.
    ''' </summary>
    Private tableCambiosIVA_Lineas As CambiosIVA_LineasDataTable

    ''' <summary>
    ''' Cached header-to-line relation. InitVars fetches it again by name from Relations. The name
    ''' indexer returns Nothing once the relation has been removed, so any code using this field
    ''' after schema edits must allow for Nothing.
    ''' </summary>
    Private relationFK_CambiosIVA_Lineas_CambiosIVA_Cabecera As Global.System.Data.DataRelation

    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode. It starts as IncludeSchema, and
    ''' InitClass assigns the same value again. It only changes through an explicit assignment to
    ''' the property, such as the one Clone performs to carry the source's mode across.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the whole schema when the dataset is constructed. InitClass runs inside a
    ''' BeginInit/EndInit bracket and creates both typed tables and the relation between them. The
    ''' collection-change handler is attached before EndInit, so that tables or relations removed
    ''' later cause the cached fields to be re-read.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate serves both the Tables and the Relations collection. SchemaChanged never
        ' looks at its sender, so a removal from either collection causes the same full re-read of
        ' all three cached references.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' The handlers are attached only after InitClass has run. The Add notifications raised
        ' while the tables and relation were being built therefore never reached SchemaChanged.
        ' Only changes made after construction are seen.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Typed accessor for the header table. Browsable(false) keeps it out of the property grid.
    ''' Content visibility tells a designer serializer to write the table's contents rather than
    ''' replace the table object. The value comes from the cached field, not from a name lookup on
    ''' each call.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CambiosIVA_Cabecera() As CambiosIVA_CabeceraDataTable
        Get
            Return Me.tableCambiosIVA_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' Typed accessor for the line table. It is backed by its cached field and follows the same
    ''' currency rule and designer attributes as the header accessor above.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CambiosIVA_Lineas() As CambiosIVA_LineasDataTable
        Get
            Return Me.tableCambiosIVA_Lineas
        End Get
    End Property

    ''' <summary>
    ''' Overrides the base property so the mode is kept in this class's own field. The base DataSet
    ''' reads this property when serializing. With IncludeSchema the schema travels with the data.
    ''' With ExcludeSchema only data is written, and a receiving DsCambioIVA rebuilds the schema
    ''' itself through InitializeDerivedDataSet.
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
    ''' Shadows the base member but returns the very same collection object. Code typed as
    ''' DsCambioIVA and code typed as DataSet therefore see identical tables, and additions or
    ''' removals made through either one raise the CollectionChanged events hooked in the
    ''' constructor.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Forwards to the base relation collection in the same way as Tables. The collection holds the
    ''' one relation InitClass adds, plus any that callers add later.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' The base DataSet calls this when it is rebuilt from serialized data that carries no schema,
    ''' which is the ExcludeSchema mode. The typed tables and relation then come from InitClass
    ''' instead of from the stream. The same init bracket as the constructor keeps the
    ''' schema-building steps grouped.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Produces a copy of the structure typed as DsCambioIVA. As with any DataSet.Clone, the result
    ''' has the tables, columns, constraints and relations but no rows. The following two steps make
    ''' the typed fields and the serialization mode of the clone match the source.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsCambioIVA = CType(MyBase.Clone,DsCambioIVA)
        ' Rebinds the clone's cached table and relation fields to the objects actually held in its
        ' collections, and through InitVars(True) asks each table to refresh its own fields.
        ' Without this step, the clone's typed properties could resolve to objects outside the
        ' clone's collections.
        cln.InitVars
        ' The mode lives in a private field of this class, so it is copied by hand. Otherwise the
        ' clone keeps the IncludeSchema value set by its own construction, even when the source
        ' had been switched to ExcludeSchema.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand used by Clone and SchemaChanged. It always passes True, so each table present also
    ''' refreshes its own cached column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Re-reads every cached reference by name. The string indexers of Tables and Relations return
    ''' Nothing for a name they do not hold, so after a removal the matching field becomes Nothing
    ''' instead of an exception being thrown. With initTable False, only the three DataSet-level
    ''' fields are refreshed and each table's own column fields are left as they are.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The CType cast fails with InvalidCastException if a plain DataTable named
        ' CambiosIVA_Cabecera has been placed in Tables instead of the typed class. The typed
        ' table class is required here.
        Me.tableCambiosIVA_Cabecera = CType(MyBase.Tables("CambiosIVA_Cabecera"),CambiosIVA_CabeceraDataTable)
        If (initTable = true) Then
            ' The null check lets InitVars run after the header table has been removed from the
            ' collection. Only a table that is still present is asked to refresh its fields.
            If (Not (Me.tableCambiosIVA_Cabecera) Is Nothing) Then
                Me.tableCambiosIVA_Cabecera.InitVars
            End If
        End If
        ' Same lookup and refresh for the line table. The header and line steps do not depend on
        ' each other, so either table can be absent while the other is still bound and refreshed.
        Me.tableCambiosIVA_Lineas = CType(MyBase.Tables("CambiosIVA_Lineas"),CambiosIVA_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCambiosIVA_Lineas) Is Nothing) Then
                Me.tableCambiosIVA_Lineas.InitVars
            End If
        End If
        ' Looked up last. The relation lives in its own collection, so this lookup succeeds or
        ' yields Nothing independently of whether the two table fields are set.
        Me.relationFK_CambiosIVA_Lineas_CambiosIVA_Cabecera = Me.Relations("FK_CambiosIVA_Lineas_CambiosIVA_Cabecera")
    End Sub

    ''' <summary>
    ''' Defines the schema in a fixed order: first the DataSet-level settings, then both tables are
    ''' created and added, and only then the relation. Relations.Add requires the parent and child
    ''' columns to belong to tables already inside this DataSet. Adding the relation before the
    ''' tables would throw.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName, Namespace and Prefix set the root element name and XML namespace that
        ' WriteXml and GetXml write and that ReadXml matches against. An empty prefix means
        ' elements are written without a namespace prefix. Changing any of these changes the XML
        ' shape, so stored XML or XSD files built for the current values would no longer line up
        ' with the dataset.
        Me.DataSetName = "DsCambioIVA"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsCambioIVA.xsd"
        ' With EnforceConstraints True, the unique (Codigo, Nlinea) key of the line table is
        ' checked on every add and edit, and a duplicate raises ConstraintException at once. A
        ' caller that turns this off for a bulk load gets every pending violation checked when it
        ' is switched back on, and the switch itself throws if any violation remains.
        Me.EnforceConstraints = true
        ' Assigned through the overridden property, so the value is stored in the private field
        ' that Clone and serialization read.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each typed table's parameterless constructor calls its InitClass before returning. For
        ' the line table, that is where Codigo and the other columns are created. CodigoColumn
        ' therefore already refers to a real column when the relation below reads it.
        Me.tableCambiosIVA_Cabecera = New CambiosIVA_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableCambiosIVA_Cabecera)
        Me.tableCambiosIVA_Lineas = New CambiosIVA_LineasDataTable()
        MyBase.Tables.Add(Me.tableCambiosIVA_Lineas)
        ' Links header Codigo as parent to line Codigo as child. The final False means no
        ' UniqueConstraint is placed on the parent and no ForeignKeyConstraint on the child. A
        ' line may therefore carry a Codigo with no matching header, and deleting a header leaves
        ' its lines untouched. The relation still supports navigation with GetChildRows and
        ' GetParentRow. Parent and child columns must have the same data type; the child column is
        ' Decimal.
        Me.relationFK_CambiosIVA_Lineas_CambiosIVA_Cabecera = New Global.System.Data.DataRelation("FK_CambiosIVA_Lineas_CambiosIVA_Cabecera", New Global.System.Data.DataColumn() {Me.tableCambiosIVA_Cabecera.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableCambiosIVA_Lineas.CodigoColumn}, false)
        ' Going through Me.Relations reaches the base collection, which raises CollectionChanged
        ' with the Add action. SchemaChanged ignores Add, and during construction the handler is
        ' not attached yet in any case.
        Me.Relations.Add(Me.relationFK_CambiosIVA_Lineas_CambiosIVA_Cabecera)
    End Sub

    ''' <summary>
    ''' Refreshes the cached fields only when something was removed. Example: a table cannot be
    ''' removed while a relation still uses it, so the relation is taken out first, which sets the
    ''' relation field to Nothing. Removing the line table afterwards sets CambiosIVA_Lineas to
    ''' Nothing. Add and Refresh actions leave the fields untouched.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature of the handlers for the four typed header-row events. The argument carries the row
    ''' already cast to CambiosIVA_CabeceraRow, together with the DataRowAction reported by the base
    ''' table.
    ''' </summary>
    Public Delegate Sub CambiosIVA_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As CambiosIVA_CabeceraRowChangeEvent)

    Partial Public Class CambiosIVA_CabeceraDataTable

        ''' <summary>
        ''' Standalone construction path used by the DataSet's InitClass and by CreateInstance. The
        ''' table name set first is the exact key that the DataSet's InitVars looks up, so renaming
        ''' it here would make the typed CambiosIVA_Cabecera property return Nothing after the next
        ''' refresh.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "CambiosIVA_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing DataTable but does not call InitClass, so
        ''' no columns are created by this path. The argument must belong to a DataSet. Each
        ''' comparison dereferences table.DataSet and throws NullReferenceException when it is
        ''' Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting equal to the DataSet's value is left unassigned, so this table keeps
            ' inheriting it from whatever DataSet it joins. Only a value that differs is assigned,
            ' which pins it for this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared through their ToString names. For example, "es-ES" against
            ' "en-US" counts as a difference and the locale is copied, while two objects with the
            ' same name count as equal and the locale stays inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are not inherited from the DataSet, so they are copied
            ' unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The header's Codigo column. The DataSet's relation uses it as the parent column, and
        ''' FindByCodigo takes a value of the same Decimal type. Replacing or renaming this column
        ''' therefore affects both the relation and the key lookups.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property

        ''' <summary>
        ''' Column behind FechaModificacion. The typed row getter casts its content to Date, so a
        ''' DBNull in it raises StrongTypingException rather than returning a default date.
        ''' </summary>
        Public ReadOnly Property FechaModificacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaModificacion
            End Get
        End Property

        ''' <summary>
        ''' P1 to P5 return the columns read by the Boolean row properties of the same names. In
        ''' AddCambiosIVA_CabeceraRow's value list they sit at positions 3 to 7, right after Codigo,
        ''' Password and FechaModificacion.
        ''' </summary>
        Public ReadOnly Property P1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1
            End Get
        End Property

        Public ReadOnly Property P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2
            End Get
        End Property

        Public ReadOnly Property P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3
            End Get
        End Property

        Public ReadOnly Property P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4
            End Get
        End Property

        Public ReadOnly Property P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5
            End Get
        End Property

        ''' <summary>
        ''' Pair columns start here. For each first digit from 1 to 5, the second digit runs from 2
        ''' to 9, giving eight columns per group and forty in total. P1P2 is at value position 8 and
        ''' P5P9 at 47. No pair ends in 1.
        ''' </summary>
        Public ReadOnly Property P1P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1P2
            End Get
        End Property

        Public ReadOnly Property P1P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1P3
            End Get
        End Property

        Public ReadOnly Property P1P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1P4
            End Get
        End Property

        Public ReadOnly Property P1P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1P5
            End Get
        End Property

        Public ReadOnly Property P1P6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1P6
            End Get
        End Property

        Public ReadOnly Property P1P7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1P7
            End Get
        End Property

        Public ReadOnly Property P1P8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1P8
            End Get
        End Property

        Public ReadOnly Property P1P9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1P9
            End Get
        End Property

        ''' <summary>
        ''' Second group of eight, P2P2 to P2P9, at value positions 16 to 23. Every group starts at
        ''' second digit 2, whatever its first digit is.
        ''' </summary>
        Public ReadOnly Property P2P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2P2
            End Get
        End Property

        Public ReadOnly Property P2P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2P3
            End Get
        End Property

        Public ReadOnly Property P2P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2P4
            End Get
        End Property

        Public ReadOnly Property P2P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2P5
            End Get
        End Property

        Public ReadOnly Property P2P6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2P6
            End Get
        End Property

        Public ReadOnly Property P2P7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2P7
            End Get
        End Property

        Public ReadOnly Property P2P8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2P8
            End Get
        End Property

        Public ReadOnly Property P2P9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2P9
            End Get
        End Property

        ''' <summary>
        ''' Third group, P3P2 to P3P9, at value positions 24 to 31.
        ''' </summary>
        Public ReadOnly Property P3P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3P2
            End Get
        End Property

        Public ReadOnly Property P3P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3P3
            End Get
        End Property

        Public ReadOnly Property P3P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3P4
            End Get
        End Property

        Public ReadOnly Property P3P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3P5
            End Get
        End Property

        Public ReadOnly Property P3P6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3P6
            End Get
        End Property

        Public ReadOnly Property P3P7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3P7
            End Get
        End Property

        Public ReadOnly Property P3P8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3P8
            End Get
        End Property

        Public ReadOnly Property P3P9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3P9
            End Get
        End Property

        ''' <summary>
        ''' Fourth group, P4P2 to P4P9, at value positions 32 to 39.
        ''' </summary>
        Public ReadOnly Property P4P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4P2
            End Get
        End Property

        Public ReadOnly Property P4P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4P3
            End Get
        End Property

        Public ReadOnly Property P4P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4P4
            End Get
        End Property

        Public ReadOnly Property P4P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4P5
            End Get
        End Property

        Public ReadOnly Property P4P6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4P6
            End Get
        End Property

        Public ReadOnly Property P4P7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4P7
            End Get
        End Property

        Public ReadOnly Property P4P8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4P8
            End Get
        End Property

        Public ReadOnly Property P4P9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4P9
            End Get
        End Property

        ''' <summary>
        ''' Fifth group, P5P2 to P5P9, at value positions 40 to 47. It closes the forty pair
        ''' columns.
        ''' </summary>
        Public ReadOnly Property P5P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5P2
            End Get
        End Property

        Public ReadOnly Property P5P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5P3
            End Get
        End Property

        Public ReadOnly Property P5P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5P4
            End Get
        End Property

        Public ReadOnly Property P5P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5P5
            End Get
        End Property

        Public ReadOnly Property P5P6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5P6
            End Get
        End Property

        Public ReadOnly Property P5P7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5P7
            End Get
        End Property

        Public ReadOnly Property P5P8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5P8
            End Get
        End Property

        Public ReadOnly Property P5P9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5P9
            End Get
        End Property

        ''' <summary>
        ''' PBC1 to PBC5 come directly after the pair columns, at value positions 48 to 52.
        ''' </summary>
        Public ReadOnly Property PBC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBC1
            End Get
        End Property

        Public ReadOnly Property PBC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBC2
            End Get
        End Property

        Public ReadOnly Property PBC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBC3
            End Get
        End Property

        Public ReadOnly Property PBC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBC4
            End Get
        End Property

        Public ReadOnly Property PBC5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBC5
            End Get
        End Property

        ''' <summary>
        ''' PAC1 to PAC5 follow at value positions 53 to 57.
        ''' </summary>
        Public ReadOnly Property PAC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAC1
            End Get
        End Property

        Public ReadOnly Property PAC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAC2
            End Get
        End Property

        Public ReadOnly Property PAC3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAC3
            End Get
        End Property

        Public ReadOnly Property PAC4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAC4
            End Get
        End Property

        Public ReadOnly Property PAC5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAC5
            End Get
        End Property

        ''' <summary>
        ''' The Perf block repeats the layout of P1 to P5, the forty pairs, PBC and PAC, with a Perf
        ''' suffix. P1Perf to P5Perf sit at value positions 58 to 62.
        ''' </summary>
        Public ReadOnly Property P1PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1Perf
            End Get
        End Property

        Public ReadOnly Property P2PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2Perf
            End Get
        End Property

        Public ReadOnly Property P3PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3Perf
            End Get
        End Property

        Public ReadOnly Property P4PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4Perf
            End Get
        End Property

        Public ReadOnly Property P5PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5Perf
            End Get
        End Property

        ''' <summary>
        ''' Perf pair columns run from P1P2Perf at value position 63 to P5P9Perf at 102, again with
        ''' the second digit going from 2 to 9 in each group.
        ''' </summary>
        Public ReadOnly Property P1P2PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1P2Perf
            End Get
        End Property

        Public ReadOnly Property P1P3PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1P3Perf
            End Get
        End Property

        Public ReadOnly Property P1P4PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1P4Perf
            End Get
        End Property

        Public ReadOnly Property P1P5PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1P5Perf
            End Get
        End Property

        Public ReadOnly Property P1P6PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1P6Perf
            End Get
        End Property

        Public ReadOnly Property P1P7PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1P7Perf
            End Get
        End Property

        Public ReadOnly Property P1P8PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1P8Perf
            End Get
        End Property

        Public ReadOnly Property P1P9PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1P9Perf
            End Get
        End Property

        Public ReadOnly Property P2P2PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2P2Perf
            End Get
        End Property

        Public ReadOnly Property P2P3PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2P3Perf
            End Get
        End Property

        Public ReadOnly Property P2P4PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2P4Perf
            End Get
        End Property

        Public ReadOnly Property P2P5PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2P5Perf
            End Get
        End Property

        Public ReadOnly Property P2P6PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2P6Perf
            End Get
        End Property

        Public ReadOnly Property P2P7PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2P7Perf
            End Get
        End Property

        Public ReadOnly Property P2P8PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2P8Perf
            End Get
        End Property

        Public ReadOnly Property P2P9PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2P9Perf
            End Get
        End Property

        Public ReadOnly Property P3P2PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3P2Perf
            End Get
        End Property

        Public ReadOnly Property P3P3PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3P3Perf
            End Get
        End Property

        Public ReadOnly Property P3P4PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3P4Perf
            End Get
        End Property

        Public ReadOnly Property P3P5PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3P5Perf
            End Get
        End Property

        Public ReadOnly Property P3P6PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3P6Perf
            End Get
        End Property

        Public ReadOnly Property P3P7PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3P7Perf
            End Get
        End Property

        Public ReadOnly Property P3P8PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3P8Perf
            End Get
        End Property

        Public ReadOnly Property P3P9PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3P9Perf
            End Get
        End Property

        Public ReadOnly Property P4P2PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4P2Perf
            End Get
        End Property

        Public ReadOnly Property P4P3PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4P3Perf
            End Get
        End Property

        Public ReadOnly Property P4P4PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4P4Perf
            End Get
        End Property

        Public ReadOnly Property P4P5PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4P5Perf
            End Get
        End Property

        Public ReadOnly Property P4P6PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4P6Perf
            End Get
        End Property

        Public ReadOnly Property P4P7PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4P7Perf
            End Get
        End Property

        Public ReadOnly Property P4P8PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4P8Perf
            End Get
        End Property

        Public ReadOnly Property P4P9PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4P9Perf
            End Get
        End Property

        Public ReadOnly Property P5P2PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5P2Perf
            End Get
        End Property

        Public ReadOnly Property P5P3PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5P3Perf
            End Get
        End Property

        Public ReadOnly Property P5P4PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5P4Perf
            End Get
        End Property

        Public ReadOnly Property P5P5PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5P5Perf
            End Get
        End Property

        Public ReadOnly Property P5P6PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5P6Perf
            End Get
        End Property

        Public ReadOnly Property P5P7PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5P7Perf
            End Get
        End Property

        Public ReadOnly Property P5P8PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5P8Perf
            End Get
        End Property

        Public ReadOnly Property P5P9PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5P9Perf
            End Get
        End Property

        ''' <summary>
        ''' PBC1Perf to PBC5Perf sit at value positions 103 to 107.
        ''' </summary>
        Public ReadOnly Property PBC1PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBC1Perf
            End Get
        End Property

        Public ReadOnly Property PBC2PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBC2Perf
            End Get
        End Property

        Public ReadOnly Property PBC3PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBC3Perf
            End Get
        End Property

        Public ReadOnly Property PBC4PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBC4Perf
            End Get
        End Property

        Public ReadOnly Property PBC5PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBC5Perf
            End Get
        End Property

        ''' <summary>
        ''' PAC1Perf to PAC5Perf sit at value positions 108 to 112.
        ''' </summary>
        Public ReadOnly Property PAC1PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAC1Perf
            End Get
        End Property

        Public ReadOnly Property PAC2PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAC2Perf
            End Get
        End Property

        Public ReadOnly Property PAC3PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAC3Perf
            End Get
        End Property

        Public ReadOnly Property PAC4PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAC4Perf
            End Get
        End Property

        Public ReadOnly Property PAC5PerfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAC5Perf
            End Get
        End Property

        ''' <summary>
        ''' P1Fast to P5Fast sit at value positions 113 to 117. Unlike the Perf block, no pair, PBC
        ''' or PAC columns follow with a Fast suffix.
        ''' </summary>
        Public ReadOnly Property P1FastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1Fast
            End Get
        End Property

        Public ReadOnly Property P2FastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2Fast
            End Get
        End Property

        Public ReadOnly Property P3FastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3Fast
            End Get
        End Property

        Public ReadOnly Property P4FastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4Fast
            End Get
        End Property

        Public ReadOnly Property P5FastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5Fast
            End Get
        End Property

        ''' <summary>
        ''' Six Boolean flags start here: ModPrecioSalonesPLUS, ModPrecioSalonesPAX, ModTarifas,
        ''' ModPreciosPactadosClientes, NoModifPrecios and Activar_Cambio_IVA, at value positions
        ''' 118 to 123.
        ''' </summary>
        Public ReadOnly Property ModPrecioSalonesPLUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModPrecioSalonesPLUS
            End Get
        End Property

        Public ReadOnly Property ModPrecioSalonesPAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModPrecioSalonesPAX
            End Get
        End Property

        Public ReadOnly Property ModTarifasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModTarifas
            End Get
        End Property

        Public ReadOnly Property ModPreciosPactadosClientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModPreciosPactadosClientes
            End Get
        End Property

        Public ReadOnly Property NoModifPreciosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoModifPrecios
            End Get
        End Property

        Public ReadOnly Property Activar_Cambio_IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Cambio_IVA
            End Get
        End Property

        Public ReadOnly Property TipoActualizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoActualizacion
            End Get
        End Property

        ''' <summary>
        ''' AumentoGen and RedondeoGen, at positions 125 and 126, resemble the line table's Aumento
        ''' and Redondear in name. They are separate columns, and nothing in this file copies values
        ''' between them.
        ''' </summary>
        Public ReadOnly Property AumentoGenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAumentoGen
            End Get
        End Property

        Public ReadOnly Property RedondeoGenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedondeoGen
            End Get
        End Property

        ''' <summary>
        ''' The header's PorExceso, at position 127, is Boolean like the line table's column of the
        ''' same name. The two belong to different tables, so setting one never changes the other.
        ''' </summary>
        Public ReadOnly Property PorExcesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorExceso
            End Get
        End Property

        ''' <summary>
        ''' P1Suplemento to P5Suplemento sit at value positions 128 to 132.
        ''' </summary>
        Public ReadOnly Property P1SuplementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1Suplemento
            End Get
        End Property

        Public ReadOnly Property P2SuplementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2Suplemento
            End Get
        End Property

        Public ReadOnly Property P3SuplementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3Suplemento
            End Get
        End Property

        Public ReadOnly Property P4SuplementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4Suplemento
            End Get
        End Property

        Public ReadOnly Property P5SuplementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5Suplemento
            End Get
        End Property

        ''' <summary>
        ''' ImporteBase and ImporteAdicional, at positions 133 and 134, are declared Boolean in both
        ''' AddCambiosIVA_CabeceraRow and the row properties.
        ''' </summary>
        Public ReadOnly Property ImporteBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteBase
            End Get
        End Property

        Public ReadOnly Property ImporteAdicionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteAdicional
            End Get
        End Property

        ''' <summary>
        ''' P1Tratamientos to P5Tratamientos sit at value positions 135 to 139.
        ''' </summary>
        Public ReadOnly Property P1TratamientosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1Tratamientos
            End Get
        End Property

        Public ReadOnly Property P2TratamientosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2Tratamientos
            End Get
        End Property

        Public ReadOnly Property P3TratamientosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3Tratamientos
            End Get
        End Property

        Public ReadOnly Property P4TratamientosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4Tratamientos
            End Get
        End Property

        Public ReadOnly Property P5TratamientosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5Tratamientos
            End Get
        End Property

        ''' <summary>
        ''' P1PerTyC to P5PerTyC sit at value positions 140 to 144.
        ''' </summary>
        Public ReadOnly Property P1PerTyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1PerTyC
            End Get
        End Property

        Public ReadOnly Property P2PerTyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2PerTyC
            End Get
        End Property

        Public ReadOnly Property P3PerTyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3PerTyC
            End Get
        End Property

        Public ReadOnly Property P4PerTyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4PerTyC
            End Get
        End Property

        Public ReadOnly Property P5PerTyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP5PerTyC
            End Get
        End Property

        ''' <summary>
        ''' Last entry in the value list, at position 145, making 146 values in all. Its row
        ''' property is Decimal.
        ''' </summary>
        Public ReadOnly Property TodosSegunSeleccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTodosSegunSeleccion
            End Get
        End Property

        ''' <summary>
        ''' Returns the same number as Rows.Count, which includes rows in the Deleted state until
        ''' AcceptChanges runs. Browsable(false) keeps it off designer property lists.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default indexer, so table(i) yields a typed row. The index counts from 0 over Rows,
        ''' deleted rows included, and a value outside 0 to Count-1 throws from the Rows collection.
        ''' For a deleted row the object is returned, but its typed properties throw
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As CambiosIVA_CabeceraRow
            Get
                Return CType(Me.Rows(index),CambiosIVA_CabeceraRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides further down. Each one fires
        ''' right after the matching untyped DataTable event, with the same row and action.
        ''' </summary>
        Public Event CambiosIVA_CabeceraRowChanging As CambiosIVA_CabeceraRowChangeEventHandler

        Public Event CambiosIVA_CabeceraRowChanged As CambiosIVA_CabeceraRowChangeEventHandler

        Public Event CambiosIVA_CabeceraRowDeleting As CambiosIVA_CabeceraRowChangeEventHandler

        Public Event CambiosIVA_CabeceraRowDeleted As CambiosIVA_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' Appends a row obtained from NewCambiosIVA_CabeceraRow. Rows.Add throws if the row
        ''' already belongs to a table. When the table has a primary key and constraints are
        ''' enforced, a repeated key value raises ConstraintException and the row is not added.
        ''' </summary>
        Public Overloads Sub AddCambiosIVA_CabeceraRow(ByVal row As CambiosIVA_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and appends a header row in one call, then returns it so the caller need
        ''' not search for it. When the table's columns match this list one to one, every column
        ''' gets a value and no cell is left DBNull, so every typed getter on the returned row can
        ''' be read. The Add happens inside this call, so the RowChanging and RowChanged events fire
        ''' with DataRowAction.Add before it returns.
        ''' </summary>
        Public Overloads Function AddCambiosIVA_CabeceraRow(ByVal Codigo As Decimal, ByVal Password As Short, ByVal FechaModificacion As Date, ByVal P1 As Boolean, ByVal P2 As Boolean, ByVal P3 As Boolean, ByVal P4 As Boolean, ByVal P5 As Boolean, ByVal P1P2 As Boolean, ByVal P1P3 As Boolean, ByVal P1P4 As Boolean, ByVal P1P5 As Boolean, ByVal P1P6 As Boolean, ByVal P1P7 As Boolean, ByVal P1P8 As Boolean, ByVal P1P9 As Boolean, ByVal P2P2 As Boolean, ByVal P2P3 As Boolean, ByVal P2P4 As Boolean, ByVal P2P5 As Boolean, ByVal P2P6 As Boolean, ByVal P2P7 As Boolean, ByVal P2P8 As Boolean, ByVal P2P9 As Boolean, ByVal P3P2 As Boolean, ByVal P3P3 As Boolean, ByVal P3P4 As Boolean, ByVal P3P5 As Boolean, ByVal P3P6 As Boolean, ByVal P3P7 As Boolean, ByVal P3P8 As Boolean, ByVal P3P9 As Boolean, ByVal P4P2 As Boolean, ByVal P4P3 As Boolean, ByVal P4P4 As Boolean, ByVal P4P5 As Boolean, ByVal P4P6 As Boolean, ByVal P4P7 As Boolean, ByVal P4P8 As Boolean, ByVal P4P9 As Boolean, ByVal P5P2 As Boolean, ByVal P5P3 As Boolean, ByVal P5P4 As Boolean, ByVal P5P5 As Boolean, ByVal P5P6 As Boolean, ByVal P5P7 As Boolean, ByVal P5P8 As Boolean, ByVal P5P9 As Boolean, ByVal PBC1 As Boolean, ByVal PBC2 As Boolean, ByVal PBC3 As Boolean, ByVal PBC4 As Boolean, ByVal PBC5 As Boolean, ByVal PAC1 As Boolean, ByVal PAC2 As Boolean, ByVal PAC3 As Boolean, ByVal PAC4 As Boolean, ByVal PAC5 As Boolean, ByVal P1Perf As Boolean, ByVal P2Perf As Boolean, ByVal P3Perf As Boolean, ByVal P4Perf As Boolean, ByVal P5Perf As Boolean, ByVal P1P2Perf As Boolean, ByVal P1P3Perf As Boolean, ByVal P1P4Perf As Boolean, ByVal P1P5Perf As Boolean, ByVal P1P6Perf As Boolean, ByVal P1P7Perf As Boolean, ByVal P1P8Perf As Boolean, ByVal P1P9Perf As Boolean, ByVal P2P2Perf As Boolean, ByVal P2P3Perf As Boolean, ByVal P2P4Perf As Boolean, ByVal P2P5Perf As Boolean, ByVal P2P6Perf As Boolean, ByVal P2P7Perf As Boolean, ByVal P2P8Perf As Boolean, ByVal P2P9Perf As Boolean, ByVal P3P2Perf As Boolean, ByVal P3P3Perf As Boolean, ByVal P3P4Perf As Boolean, ByVal P3P5Perf As Boolean, ByVal P3P6Perf As Boolean, ByVal P3P7Perf As Boolean, ByVal P3P8Perf As Boolean, ByVal P3P9Perf As Boolean, ByVal P4P2Perf As Boolean, ByVal P4P3Perf As Boolean, ByVal P4P4Perf As Boolean, ByVal P4P5Perf As Boolean, ByVal P4P6Perf As Boolean, ByVal P4P7Perf As Boolean, ByVal P4P8Perf As Boolean, ByVal P4P9Perf As Boolean, ByVal P5P2Perf As Boolean, ByVal P5P3Perf As Boolean, ByVal P5P4Perf As Boolean, ByVal P5P5Perf As Boolean, ByVal P5P6Perf As Boolean, ByVal P5P7Perf As Boolean, ByVal P5P8Perf As Boolean, ByVal P5P9Perf As Boolean, ByVal PBC1Perf As Boolean, ByVal PBC2Perf As Boolean, ByVal PBC3Perf As Boolean, ByVal PBC4Perf As Boolean, ByVal PBC5Perf As Boolean, ByVal PAC1Perf As Boolean, ByVal PAC2Perf As Boolean, ByVal PAC3Perf As Boolean, ByVal PAC4Perf As Boolean, ByVal PAC5Perf As Boolean, ByVal P1Fast As Boolean, ByVal P2Fast As Boolean, ByVal P3Fast As Boolean, ByVal P4Fast As Boolean, ByVal P5Fast As Boolean, ByVal ModPrecioSalonesPLUS As Boolean, ByVal ModPrecioSalonesPAX As Boolean, ByVal ModTarifas As Boolean, ByVal ModPreciosPactadosClientes As Boolean, ByVal NoModifPrecios As Boolean, ByVal Activar_Cambio_IVA As Boolean, ByVal TipoActualizacion As Decimal, ByVal AumentoGen As Decimal, ByVal RedondeoGen As Decimal, ByVal PorExceso As Boolean, ByVal P1Suplemento As Boolean, ByVal P2Suplemento As Boolean, ByVal P3Suplemento As Boolean, ByVal P4Suplemento As Boolean, ByVal P5Suplemento As Boolean, ByVal ImporteBase As Boolean, ByVal ImporteAdicional As Boolean, ByVal P1Tratamientos As Boolean, ByVal P2Tratamientos As Boolean, ByVal P3Tratamientos As Boolean, ByVal P4Tratamientos As Boolean, ByVal P5Tratamientos As Boolean, ByVal P1PerTyC As Boolean, ByVal P2PerTyC As Boolean, ByVal P3PerTyC As Boolean, ByVal P4PerTyC As Boolean, ByVal P5PerTyC As Boolean, ByVal TodosSegunSeleccion As Decimal) As CambiosIVA_CabeceraRow
            ' The cast cannot fail, because NewRow builds rows through NewRowFromBuilder. The row
            ' stays detached until the Add below.
            Dim rowCambiosIVA_CabeceraRow As CambiosIVA_CabeceraRow = CType(Me.NewRow,CambiosIVA_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Password, FechaModificacion, P1, P2, P3, P4, P5, P1P2, P1P3, P1P4, P1P5, P1P6, P1P7, P1P8, P1P9, P2P2, P2P3, P2P4, P2P5, P2P6, P2P7, P2P8, P2P9, P3P2, P3P3, P3P4, P3P5, P3P6, P3P7, P3P8, P3P9, P4P2, P4P3, P4P4, P4P5, P4P6, P4P7, P4P8, P4P9, P5P2, P5P3, P5P4, P5P5, P5P6, P5P7, P5P8, P5P9, PBC1, PBC2, PBC3, PBC4, PBC5, PAC1, PAC2, PAC3, PAC4, PAC5, P1Perf, P2Perf, P3Perf, P4Perf, P5Perf, P1P2Perf, P1P3Perf, P1P4Perf, P1P5Perf, P1P6Perf, P1P7Perf, P1P8Perf, P1P9Perf, P2P2Perf, P2P3Perf, P2P4Perf, P2P5Perf, P2P6Perf, P2P7Perf, P2P8Perf, P2P9Perf, P3P2Perf, P3P3Perf, P3P4Perf, P3P5Perf, P3P6Perf, P3P7Perf, P3P8Perf, P3P9Perf, P4P2Perf, P4P3Perf, P4P4Perf, P4P5Perf, P4P6Perf, P4P7Perf, P4P8Perf, P4P9Perf, P5P2Perf, P5P3Perf, P5P4Perf, P5P5Perf, P5P6Perf, P5P7Perf, P5P8Perf, P5P9Perf, PBC1Perf, PBC2Perf, PBC3Perf, PBC4Perf, PBC5Perf, PAC1Perf, PAC2Perf, PAC3Perf, PAC4Perf, PAC5Perf, P1Fast, P2Fast, P3Fast, P4Fast, P5Fast, ModPrecioSalonesPLUS, ModPrecioSalonesPAX, ModTarifas, ModPreciosPactadosClientes, NoModifPrecios, Activar_Cambio_IVA, TipoActualizacion, AumentoGen, RedondeoGen, PorExceso, P1Suplemento, P2Suplemento, P3Suplemento, P4Suplemento, P5Suplemento, ImporteBase, ImporteAdicional, P1Tratamientos, P2Tratamientos, P3Tratamientos, P4Tratamientos, P5Tratamientos, P1PerTyC, P2PerTyC, P3PerTyC, P4PerTyC, P5PerTyC, TodosSegunSeleccion}
            ' Setting ItemArray converts each value to its column's type and throws
            ' ArgumentException when the array has more values than the table has columns. A
            ' shorter array would leave the trailing columns at their defaults.
            rowCambiosIVA_CabeceraRow.ItemArray = columnValuesArray
            ' The row is appended only after all values are in place, so constraint checks and
            ' RowChanging handlers see the complete row and not its default values.
            Me.Rows.Add(rowCambiosIVA_CabeceraRow)
            Return rowCambiosIVA_CabeceraRow
        End Function

        ''' <summary>
        ''' Primary-key lookup through Rows.Find. It throws MissingPrimaryKeyException unless the
        ''' table defines a primary key. It returns Nothing when no row matches; for example,
        ''' FindByCodigo(42) on a table without Codigo 42 gives Nothing. The one-element array fits
        ''' a single-column key.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Decimal) As CambiosIVA_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),CambiosIVA_CabeceraRow)
        End Function

        ''' <summary>
        ''' The base Clone copies structure only, never rows. InitVars is then called on the clone,
        ''' as the line table's Clone also does, so the clone's cached state comes from its own
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CambiosIVA_CabeceraDataTable = CType(MyBase.Clone,CambiosIVA_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base DataTable calls this whenever it needs a fresh instance, for example in Clone
        ''' and Copy. The copy is therefore still a CambiosIVA_CabeceraDataTable, which the CType in
        ''' Clone relies on.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CambiosIVA_CabeceraDataTable()
        End Function

        ''' <summary>
        ''' Returns a detached row with this table's schema. It is not in Rows until it is passed to
        ''' AddCambiosIVA_CabeceraRow. Columns without a default value start as DBNull, and their
        ''' typed getters throw until they are set.
        ''' </summary>
        Public Function NewCambiosIVA_CabeceraRow() As CambiosIVA_CabeceraRow
            Return CType(Me.NewRow,CambiosIVA_CabeceraRow)
        End Function

        ''' <summary>
        ''' Every row this table creates, whether through NewRow or while data is loaded, is built
        ''' here as a CambiosIVA_CabeceraRow. The unchecked casts in Item, in the event overrides
        ''' and in NewCambiosIVA_CabeceraRow depend on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CambiosIVA_CabeceraRow(builder)
        End Function

        ''' <summary>
        ''' Lets the base class create arrays of the typed row class, such as the results of Select.
        ''' Those arrays can then be cast to CambiosIVA_CabeceraRow() without copying.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CambiosIVA_CabeceraRow)
        End Function

        ''' <summary>
        ''' The base call comes first, so handlers of the untyped RowChanged event run before the
        ''' typed event. e.Row is cast without a check, which holds because NewRowFromBuilder
        ''' creates every row of this table.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CambiosIVA_CabeceraRowChanged(Me, New CambiosIVA_CabeceraRowChangeEvent(CType(e.Row,CambiosIVA_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before a change is committed. An exception thrown by a handler, untyped or typed,
        ''' propagates out of the add or edit that triggered it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CambiosIVA_CabeceraRowChanging(Me, New CambiosIVA_CabeceraRowChangeEvent(CType(e.Row,CambiosIVA_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires after Delete. By then the row is in the Deleted state and its typed properties
        ''' throw DeletedRowInaccessibleException, so handlers can inspect e.Row.RowState but not
        ''' the current column values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CambiosIVA_CabeceraRowDeleted(Me, New CambiosIVA_CabeceraRowChangeEvent(CType(e.Row,CambiosIVA_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before a delete takes effect, while the row's column values can still be read
        ''' through the typed properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CambiosIVA_CabeceraRowDeleting(Me, New CambiosIVA_CabeceraRowChangeEvent(CType(e.Row,CambiosIVA_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted.
        ''' No pending deletion remains for GetChanges or a table adapter to send. Calling Delete on
        ''' the row keeps it as a pending deletion instead.
        ''' </summary>
        Public Sub RemoveCambiosIVA_CabeceraRow(ByVal row As CambiosIVA_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CambiosIVA_CabeceraRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cached as its typed class, so that each property reaches its column
        ''' object without casting Me.Table on every access.
        ''' </summary>
        Private tableCambiosIVA_Cabecera As CambiosIVA_CabeceraDataTable

        ''' <summary>
        ''' Only the base DataTable creates rows, through NewRowFromBuilder; Friend keeps other
        ''' assemblies from calling this directly. The cast succeeds because this table type is the
        ''' only one that passes its builder here.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCambiosIVA_Cabecera = CType(Me.Table,CambiosIVA_CabeceraDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                ' Every getter follows one rule. The stored object is cast to the property type;
                ' DBNull makes that cast throw InvalidCastException, which is rethrown as
                ' StrongTypingException naming the column. A row filled by
                ' AddCambiosIVA_CabeceraRow avoids this; a row from NewCambiosIVA_CabeceraRow that
                ' is added before all its columns are set does not.
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                ' Every setter writes through the row indexer, which converts the value to the
                ' column's type. For a row already in the table, outside BeginEdit, the indexer
                ' also raises RowChanging and RowChanged with the Change action around the write.
                Me(Me.tableCambiosIVA_Cabecera.CodigoColumn) = value
            End Set
        End Property

        Public Property Password() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PasswordColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PasswordColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the full Date stored in the column, including its time part. No trimming to the
        ''' date alone happens here.
        ''' </summary>
        Public Property FechaModificacion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.FechaModificacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaModificacion' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.FechaModificacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' P1 and every other Boolean property below are read with CType(..., Boolean). A DBNull
        ''' cell does not read as False; it throws. A row whose Boolean columns were never set
        ''' cannot be inspected through these getters.
        ''' </summary>
        Public Property P1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1Column) = value
            End Set
        End Property

        Public Property P2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2Column) = value
            End Set
        End Property

        Public Property P3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3Column) = value
            End Set
        End Property

        Public Property P4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4Column) = value
            End Set
        End Property

        Public Property P5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' P1P2 to P5P9 map one to one onto the pair column accessors of the same names. Each reads
        ''' and writes only its own cell.
        ''' </summary>
        Public Property P1P2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1P2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1P2' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1P2Column) = value
            End Set
        End Property

        Public Property P1P3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1P3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1P3' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1P3Column) = value
            End Set
        End Property

        Public Property P1P4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1P4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1P4' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1P4Column) = value
            End Set
        End Property

        Public Property P1P5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1P5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1P5' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1P5Column) = value
            End Set
        End Property

        Public Property P1P6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1P6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1P6' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1P6Column) = value
            End Set
        End Property

        Public Property P1P7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1P7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1P7' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1P7Column) = value
            End Set
        End Property

        Public Property P1P8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1P8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1P8' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1P8Column) = value
            End Set
        End Property

        Public Property P1P9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1P9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1P9' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1P9Column) = value
            End Set
        End Property

        Public Property P2P2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2P2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2P2' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2P2Column) = value
            End Set
        End Property

        Public Property P2P3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2P3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2P3' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2P3Column) = value
            End Set
        End Property

        Public Property P2P4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2P4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2P4' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2P4Column) = value
            End Set
        End Property

        Public Property P2P5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2P5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2P5' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2P5Column) = value
            End Set
        End Property

        Public Property P2P6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2P6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2P6' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2P6Column) = value
            End Set
        End Property

        Public Property P2P7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2P7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2P7' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2P7Column) = value
            End Set
        End Property

        Public Property P2P8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2P8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2P8' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2P8Column) = value
            End Set
        End Property

        Public Property P2P9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2P9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2P9' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2P9Column) = value
            End Set
        End Property

        Public Property P3P2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3P2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3P2' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3P2Column) = value
            End Set
        End Property

        Public Property P3P3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3P3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3P3' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3P3Column) = value
            End Set
        End Property

        Public Property P3P4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3P4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3P4' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3P4Column) = value
            End Set
        End Property

        Public Property P3P5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3P5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3P5' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3P5Column) = value
            End Set
        End Property

        Public Property P3P6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3P6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3P6' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3P6Column) = value
            End Set
        End Property

        Public Property P3P7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3P7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3P7' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3P7Column) = value
            End Set
        End Property

        Public Property P3P8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3P8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3P8' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3P8Column) = value
            End Set
        End Property

        Public Property P3P9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3P9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3P9' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3P9Column) = value
            End Set
        End Property

        Public Property P4P2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4P2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4P2' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4P2Column) = value
            End Set
        End Property

        Public Property P4P3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4P3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4P3' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4P3Column) = value
            End Set
        End Property

        Public Property P4P4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4P4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4P4' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4P4Column) = value
            End Set
        End Property

        Public Property P4P5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4P5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4P5' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4P5Column) = value
            End Set
        End Property

        Public Property P4P6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4P6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4P6' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4P6Column) = value
            End Set
        End Property

        Public Property P4P7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4P7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4P7' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4P7Column) = value
            End Set
        End Property

        Public Property P4P8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4P8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4P8' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4P8Column) = value
            End Set
        End Property

        Public Property P4P9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4P9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4P9' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4P9Column) = value
            End Set
        End Property

        Public Property P5P2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5P2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5P2' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5P2Column) = value
            End Set
        End Property

        Public Property P5P3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5P3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5P3' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5P3Column) = value
            End Set
        End Property

        Public Property P5P4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5P4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5P4' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5P4Column) = value
            End Set
        End Property

        Public Property P5P5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5P5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5P5' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5P5Column) = value
            End Set
        End Property

        Public Property P5P6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5P6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5P6' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5P6Column) = value
            End Set
        End Property

        Public Property P5P7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5P7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5P7' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5P7Column) = value
            End Set
        End Property

        Public Property P5P8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5P8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5P8' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5P8Column) = value
            End Set
        End Property

        Public Property P5P9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5P9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5P9' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5P9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PBC1 to PBC5 read their Boolean cells the same way. Nothing in this class ties PBCn to
        ''' Pn, so setting one leaves the other unchanged.
        ''' </summary>
        Public Property PBC1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PBC1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PBC1' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PBC1Column) = value
            End Set
        End Property

        Public Property PBC2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PBC2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PBC2' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PBC2Column) = value
            End Set
        End Property

        Public Property PBC3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PBC3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PBC3' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PBC3Column) = value
            End Set
        End Property

        Public Property PBC4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PBC4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PBC4' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PBC4Column) = value
            End Set
        End Property

        Public Property PBC5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PBC5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PBC5' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PBC5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PAC1 to PAC5 follow the same read and write pattern over their own columns.
        ''' </summary>
        Public Property PAC1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PAC1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAC1' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PAC1Column) = value
            End Set
        End Property

        Public Property PAC2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PAC2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAC2' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PAC2Column) = value
            End Set
        End Property

        Public Property PAC3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PAC3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAC3' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PAC3Column) = value
            End Set
        End Property

        Public Property PAC4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PAC4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAC4' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PAC4Column) = value
            End Set
        End Property

        Public Property PAC5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PAC5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAC5' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PAC5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The Perf properties use the Perf block's columns. Setting P1Perf leaves P1 as it was,
        ''' because each property writes only its own column.
        ''' </summary>
        Public Property P1Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1PerfColumn) = value
            End Set
        End Property

        Public Property P2Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2PerfColumn) = value
            End Set
        End Property

        Public Property P3Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3PerfColumn) = value
            End Set
        End Property

        Public Property P4Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4PerfColumn) = value
            End Set
        End Property

        Public Property P5Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5PerfColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' P1P2Perf to P5P9Perf, one property per Perf pair column, with the same DBNull rule as
        ''' the others.
        ''' </summary>
        Public Property P1P2Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1P2PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1P2Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1P2PerfColumn) = value
            End Set
        End Property

        Public Property P1P3Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1P3PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1P3Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1P3PerfColumn) = value
            End Set
        End Property

        Public Property P1P4Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1P4PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1P4Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1P4PerfColumn) = value
            End Set
        End Property

        Public Property P1P5Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1P5PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1P5Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1P5PerfColumn) = value
            End Set
        End Property

        Public Property P1P6Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1P6PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1P6Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1P6PerfColumn) = value
            End Set
        End Property

        Public Property P1P7Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1P7PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1P7Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1P7PerfColumn) = value
            End Set
        End Property

        Public Property P1P8Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1P8PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1P8Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1P8PerfColumn) = value
            End Set
        End Property

        Public Property P1P9Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1P9PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1P9Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1P9PerfColumn) = value
            End Set
        End Property

        Public Property P2P2Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2P2PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2P2Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2P2PerfColumn) = value
            End Set
        End Property

        Public Property P2P3Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2P3PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2P3Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2P3PerfColumn) = value
            End Set
        End Property

        Public Property P2P4Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2P4PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2P4Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2P4PerfColumn) = value
            End Set
        End Property

        Public Property P2P5Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2P5PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2P5Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2P5PerfColumn) = value
            End Set
        End Property

        Public Property P2P6Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2P6PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2P6Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2P6PerfColumn) = value
            End Set
        End Property

        Public Property P2P7Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2P7PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2P7Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2P7PerfColumn) = value
            End Set
        End Property

        Public Property P2P8Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2P8PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2P8Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2P8PerfColumn) = value
            End Set
        End Property

        Public Property P2P9Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2P9PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2P9Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2P9PerfColumn) = value
            End Set
        End Property

        Public Property P3P2Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3P2PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3P2Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3P2PerfColumn) = value
            End Set
        End Property

        Public Property P3P3Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3P3PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3P3Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3P3PerfColumn) = value
            End Set
        End Property

        Public Property P3P4Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3P4PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3P4Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3P4PerfColumn) = value
            End Set
        End Property

        Public Property P3P5Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3P5PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3P5Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3P5PerfColumn) = value
            End Set
        End Property

        Public Property P3P6Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3P6PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3P6Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3P6PerfColumn) = value
            End Set
        End Property

        Public Property P3P7Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3P7PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3P7Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3P7PerfColumn) = value
            End Set
        End Property

        Public Property P3P8Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3P8PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3P8Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3P8PerfColumn) = value
            End Set
        End Property

        Public Property P3P9Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3P9PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3P9Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3P9PerfColumn) = value
            End Set
        End Property

        Public Property P4P2Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4P2PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4P2Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4P2PerfColumn) = value
            End Set
        End Property

        Public Property P4P3Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4P3PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4P3Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4P3PerfColumn) = value
            End Set
        End Property

        Public Property P4P4Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4P4PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4P4Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4P4PerfColumn) = value
            End Set
        End Property

        Public Property P4P5Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4P5PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4P5Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4P5PerfColumn) = value
            End Set
        End Property

        Public Property P4P6Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4P6PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4P6Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4P6PerfColumn) = value
            End Set
        End Property

        Public Property P4P7Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4P7PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4P7Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4P7PerfColumn) = value
            End Set
        End Property

        Public Property P4P8Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4P8PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4P8Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4P8PerfColumn) = value
            End Set
        End Property

        Public Property P4P9Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4P9PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4P9Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4P9PerfColumn) = value
            End Set
        End Property

        Public Property P5P2Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5P2PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5P2Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5P2PerfColumn) = value
            End Set
        End Property

        Public Property P5P3Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5P3PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5P3Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5P3PerfColumn) = value
            End Set
        End Property

        Public Property P5P4Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5P4PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5P4Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5P4PerfColumn) = value
            End Set
        End Property

        Public Property P5P5Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5P5PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5P5Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5P5PerfColumn) = value
            End Set
        End Property

        Public Property P5P6Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5P6PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5P6Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5P6PerfColumn) = value
            End Set
        End Property

        Public Property P5P7Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5P7PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5P7Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5P7PerfColumn) = value
            End Set
        End Property

        Public Property P5P8Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5P8PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5P8Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5P8PerfColumn) = value
            End Set
        End Property

        Public Property P5P9Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5P9PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5P9Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5P9PerfColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PBC1Perf to PBC5Perf, each bound to its own column.
        ''' </summary>
        Public Property PBC1Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PBC1PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PBC1Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PBC1PerfColumn) = value
            End Set
        End Property

        Public Property PBC2Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PBC2PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PBC2Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PBC2PerfColumn) = value
            End Set
        End Property

        Public Property PBC3Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PBC3PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PBC3Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PBC3PerfColumn) = value
            End Set
        End Property

        Public Property PBC4Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PBC4PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PBC4Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PBC4PerfColumn) = value
            End Set
        End Property

        Public Property PBC5Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PBC5PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PBC5Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PBC5PerfColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PAC1Perf to PAC5Perf, each bound to its own column.
        ''' </summary>
        Public Property PAC1Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PAC1PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAC1Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PAC1PerfColumn) = value
            End Set
        End Property

        Public Property PAC2Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PAC2PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAC2Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PAC2PerfColumn) = value
            End Set
        End Property

        Public Property PAC3Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PAC3PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAC3Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PAC3PerfColumn) = value
            End Set
        End Property

        Public Property PAC4Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PAC4PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAC4Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PAC4PerfColumn) = value
            End Set
        End Property

        Public Property PAC5Perf() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PAC5PerfColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAC5Perf' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PAC5PerfColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' P1Fast to P5Fast, each bound to its own Fast column.
        ''' </summary>
        Public Property P1Fast() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1FastColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1Fast' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1FastColumn) = value
            End Set
        End Property

        Public Property P2Fast() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2FastColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2Fast' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2FastColumn) = value
            End Set
        End Property

        Public Property P3Fast() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3FastColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3Fast' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3FastColumn) = value
            End Set
        End Property

        Public Property P4Fast() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4FastColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4Fast' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4FastColumn) = value
            End Set
        End Property

        Public Property P5Fast() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5FastColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5Fast' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5FastColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ModPrecioSalonesPLUS and the flags after it are independent columns. No check here
        ''' relates them, so NoModifPrecios and the Mod flags can all be True at the same time.
        ''' </summary>
        Public Property ModPrecioSalonesPLUS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.ModPrecioSalonesPLUSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModPrecioSalonesPLUS' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.ModPrecioSalonesPLUSColumn) = value
            End Set
        End Property

        Public Property ModPrecioSalonesPAX() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.ModPrecioSalonesPAXColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModPrecioSalonesPAX' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.ModPrecioSalonesPAXColumn) = value
            End Set
        End Property

        Public Property ModTarifas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.ModTarifasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModTarifas' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.ModTarifasColumn) = value
            End Set
        End Property

        Public Property ModPreciosPactadosClientes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.ModPreciosPactadosClientesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModPreciosPactadosClientes' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.ModPreciosPactadosClientesColumn) = value
            End Set
        End Property

        Public Property NoModifPrecios() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.NoModifPreciosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoModifPrecios' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.NoModifPreciosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Activar_Cambio_IVA is a plain Boolean column like the others. Nothing in this row class
        ''' acts on its value when it is set.
        ''' </summary>
        Public Property Activar_Cambio_IVA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.Activar_Cambio_IVAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Cambio_IVA' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.Activar_Cambio_IVAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal property. The setter accepts any Decimal, so this class enforces no range or set
        ''' of allowed values.
        ''' </summary>
        Public Property TipoActualizacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.TipoActualizacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoActualizacion' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.TipoActualizacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AumentoGen and RedondeoGen are stored as Decimal with no rounding or range checks here.
        ''' A value such as 1.2345 keeps all its digits.
        ''' </summary>
        Public Property AumentoGen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.AumentoGenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AumentoGen' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.AumentoGenColumn) = value
            End Set
        End Property

        Public Property RedondeoGen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.RedondeoGenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RedondeoGen' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.RedondeoGenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The header-level PorExceso. Setting it does not touch the PorExceso cell of any line
        ''' row.
        ''' </summary>
        Public Property PorExceso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.PorExcesoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorExceso' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.PorExcesoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' P1Suplemento to P5Suplemento, one column each.
        ''' </summary>
        Public Property P1Suplemento() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1SuplementoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1Suplemento' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1SuplementoColumn) = value
            End Set
        End Property

        Public Property P2Suplemento() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2SuplementoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2Suplemento' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2SuplementoColumn) = value
            End Set
        End Property

        Public Property P3Suplemento() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3SuplementoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3Suplemento' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3SuplementoColumn) = value
            End Set
        End Property

        Public Property P4Suplemento() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4SuplementoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4Suplemento' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4SuplementoColumn) = value
            End Set
        End Property

        Public Property P5Suplemento() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5SuplementoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5Suplemento' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5SuplementoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ImporteBase and ImporteAdicional are read and written as Boolean values.
        ''' </summary>
        Public Property ImporteBase() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.ImporteBaseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporteBase' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.ImporteBaseColumn) = value
            End Set
        End Property

        Public Property ImporteAdicional() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.ImporteAdicionalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporteAdicional' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.ImporteAdicionalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' P1Tratamientos to P5Tratamientos, one column each.
        ''' </summary>
        Public Property P1Tratamientos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1TratamientosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1Tratamientos' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1TratamientosColumn) = value
            End Set
        End Property

        Public Property P2Tratamientos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2TratamientosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2Tratamientos' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2TratamientosColumn) = value
            End Set
        End Property

        Public Property P3Tratamientos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3TratamientosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3Tratamientos' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3TratamientosColumn) = value
            End Set
        End Property

        Public Property P4Tratamientos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4TratamientosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4Tratamientos' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4TratamientosColumn) = value
            End Set
        End Property

        Public Property P5Tratamientos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5TratamientosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5Tratamientos' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5TratamientosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' P1PerTyC to P5PerTyC, one column each.
        ''' </summary>
        Public Property P1PerTyC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P1PerTyCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1PerTyC' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P1PerTyCColumn) = value
            End Set
        End Property

        Public Property P2PerTyC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P2PerTyCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2PerTyC' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P2PerTyCColumn) = value
            End Set
        End Property

        Public Property P3PerTyC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P3PerTyCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3PerTyC' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P3PerTyCColumn) = value
            End Set
        End Property

        Public Property P4PerTyC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P4PerTyCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4PerTyC' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P4PerTyCColumn) = value
            End Set
        End Property

        Public Property P5PerTyC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.P5PerTyCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P5PerTyC' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.P5PerTyCColumn) = value
            End Set
        End Property

        Public Property TodosSegunSeleccion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Cabecera.TodosSegunSeleccionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TodosSegunSeleccion' in table 'CambiosIVA_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Cabecera.TodosSegunSeleccionColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event data for the typed header events. The row and action are fixed at construction and
    ''' exposed only through read-only properties.
    ''' </summary>
    Public Class CambiosIVA_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CambiosIVA_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action exactly as passed. After Rows.Add the action is Add; after an
        ''' edit through a setter it is Change.
        ''' </summary>
        Public Sub New(ByVal row As CambiosIVA_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CambiosIVA_CabeceraRow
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
    ''' <summary>
    ''' Handler signature for the four typed line-row events. It mirrors the header delegate, with
    ''' the row cast to CambiosIVA_LineasRow.
    ''' </summary>
    Public Delegate Sub CambiosIVA_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As CambiosIVA_LineasRowChangeEvent)

    Partial Public Class CambiosIVA_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of CambiosIVA_LineasRow)

        ''' <summary>
        ''' Cached column objects of the line table. InitClass creates them and InitVars re-reads
        ''' them by name, so each accessor below returns whatever column Columns holds under that
        ''' name.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnNlinea As Global.System.Data.DataColumn

        Private columnCodigo_Iva As Global.System.Data.DataColumn

        Private columnIva As Global.System.Data.DataColumn

        Private columnRecargo As Global.System.Data.DataColumn

        Private columnCodigo_IvaNuevo As Global.System.Data.DataColumn

        Private columnIvaNuevo As Global.System.Data.DataColumn

        Private columnRecargoNuevo As Global.System.Data.DataColumn

        Private columnAumento As Global.System.Data.DataColumn

        Private columnRedondear As Global.System.Data.DataColumn

        Private columnPorExceso As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name before InitClass runs. The DataSet's InitVars finds the table by
        ''' this exact name. The columns and the key are then built inside the init bracket.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "CambiosIVA_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same copying rules as the header's Friend constructor: CaseSensitive, Locale and
        ''' Namespace are copied only when they differ from the DataSet's, and Prefix and
        ''' MinimumCapacity always. No columns or key are created on this path.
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
        ''' Codigo is the child column of the DataSet's relation and the first part of this table's
        ''' two-column primary key.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        ''' <summary>
        ''' Nlinea is the second part of the key. The pair of Codigo and Nlinea must be unique
        ''' across the table.
        ''' </summary>
        Public ReadOnly Property NlineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNlinea
            End Get
        End Property

        ''' <summary>
        ''' Codigo_Iva, Iva and Recargo each have a column of the same name ending in Nuevo. All six
        ''' are Decimal and allow DBNull, and the row class offers an IsNull test and a SetNull
        ''' method for each.
        ''' </summary>
        Public ReadOnly Property Codigo_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Iva
            End Get
        End Property

        Public ReadOnly Property IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva
            End Get
        End Property

        Public ReadOnly Property RecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargo
            End Get
        End Property

        Public ReadOnly Property Codigo_IvaNuevoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_IvaNuevo
            End Get
        End Property

        Public ReadOnly Property IvaNuevoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaNuevo
            End Get
        End Property

        Public ReadOnly Property RecargoNuevoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargoNuevo
            End Get
        End Property

        ''' <summary>
        ''' Aumento and Redondear are Decimal, allow DBNull and have no default, so a new line row
        ''' holds DBNull in them until they are assigned.
        ''' </summary>
        Public ReadOnly Property AumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAumento
            End Get
        End Property

        Public ReadOnly Property RedondearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedondear
            End Get
        End Property

        ''' <summary>
        ''' The line table's only Boolean column. Like every column outside the key, it starts as
        ''' DBNull.
        ''' </summary>
        Public ReadOnly Property PorExcesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorExceso
            End Get
        End Property

        ''' <summary>
        ''' Counts rows in the Deleted state as well, until AcceptChanges removes them.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows. For a deleted row the object is returned, but its column values
        ''' cannot be read.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As CambiosIVA_LineasRow
            Get
                Return CType(Me.Rows(index),CambiosIVA_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed line events, raised after the base table's untyped ones from the OnRow overrides
        ''' below.
        ''' </summary>
        Public Event CambiosIVA_LineasRowChanging As CambiosIVA_LineasRowChangeEventHandler

        Public Event CambiosIVA_LineasRowChanged As CambiosIVA_LineasRowChangeEventHandler

        Public Event CambiosIVA_LineasRowDeleting As CambiosIVA_LineasRowChangeEventHandler

        Public Event CambiosIVA_LineasRowDeleted As CambiosIVA_LineasRowChangeEventHandler

        ''' <summary>
        ''' Usual way to add a line: build it with NewCambiosIVA_LineasRow, set at least Codigo and
        ''' Nlinea, then pass it here. Leaving either key column unset raises
        ''' NoNullAllowedException, and repeating an existing pair raises ConstraintException.
        ''' </summary>
        Public Overloads Sub AddCambiosIVA_LineasRow(ByVal row As CambiosIVA_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Key values go in the constraint's column order, Codigo then Nlinea. For example,
        ''' FindByCodigoNlinea(7, 2) returns the line with Codigo 7 and Nlinea 2, or Nothing.
        ''' Swapping the arguments would look for Codigo 2 and Nlinea 7.
        ''' </summary>
        Public Function FindByCodigoNlinea(ByVal Codigo As Decimal, ByVal Nlinea As Decimal) As CambiosIVA_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Nlinea}),CambiosIVA_LineasRow)
        End Function

        ''' <summary>
        ''' After the base clone, InitVars points the eleven column fields at the clone's own
        ''' columns by name. The clone's accessors then never return columns of the source table.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CambiosIVA_LineasDataTable = CType(MyBase.Clone,CambiosIVA_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Used by the base Clone and Copy so that the copy is a CambiosIVA_LineasDataTable. The
        ''' cast in Clone relies on it.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CambiosIVA_LineasDataTable()
        End Function

        ''' <summary>
        ''' Re-reads each column by name. The string indexer of DataColumnCollection returns Nothing
        ''' for an unknown name, so a removed column leaves its field Nothing. Called from Clone
        ''' and, through the DataSet's InitVars, after schema removals.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNlinea = MyBase.Columns("Nlinea")
            Me.columnCodigo_Iva = MyBase.Columns("Codigo_Iva")
            Me.columnIva = MyBase.Columns("Iva")
            Me.columnRecargo = MyBase.Columns("Recargo")
            Me.columnCodigo_IvaNuevo = MyBase.Columns("Codigo_IvaNuevo")
            Me.columnIvaNuevo = MyBase.Columns("IvaNuevo")
            Me.columnRecargoNuevo = MyBase.Columns("RecargoNuevo")
            Me.columnAumento = MyBase.Columns("Aumento")
            Me.columnRedondear = MyBase.Columns("Redondear")
            Me.columnPorExceso = MyBase.Columns("PorExceso")
        End Sub

        ''' <summary>
        ''' Builds the eleven columns, then the key, then the null rules. The key comes after the
        ''' columns because the UniqueConstraint refers to the Codigo and Nlinea objects, which must
        ''' already be in Columns.
        ''' </summary>
        Private Sub InitClass()
            ' Each column maps to an XML element and has no expression. Ten of them are Decimal;
            ' only PorExceso is Boolean.
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNlinea = New Global.System.Data.DataColumn("Nlinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNlinea)
            Me.columnCodigo_Iva = New Global.System.Data.DataColumn("Codigo_Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Iva)
            Me.columnIva = New Global.System.Data.DataColumn("Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva)
            Me.columnRecargo = New Global.System.Data.DataColumn("Recargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargo)
            Me.columnCodigo_IvaNuevo = New Global.System.Data.DataColumn("Codigo_IvaNuevo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_IvaNuevo)
            Me.columnIvaNuevo = New Global.System.Data.DataColumn("IvaNuevo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaNuevo)
            Me.columnRecargoNuevo = New Global.System.Data.DataColumn("RecargoNuevo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargoNuevo)
            Me.columnAumento = New Global.System.Data.DataColumn("Aumento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAumento)
            Me.columnRedondear = New Global.System.Data.DataColumn("Redondear", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedondear)
            Me.columnPorExceso = New Global.System.Data.DataColumn("PorExceso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorExceso)
            ' The third argument, True, makes this constraint the table's primary key, which
            ' Rows.Find in FindByCodigoNlinea searches. Several lines may share a Codigo, such as
            ' (7,1) and (7,2), but a second (7,1) is rejected.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnNlinea}, true))
            ' A primary key already forbids nulls in its columns. These two lines state the same
            ' rule explicitly, and the row class offers no null helpers for Codigo or Nlinea.
            Me.columnCodigo.AllowDBNull = false
            Me.columnNlinea.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached row with the line schema. Every column starts as DBNull until it is
        ''' set.
        ''' </summary>
        Public Function NewCambiosIVA_LineasRow() As CambiosIVA_LineasRow
            Return CType(Me.NewRow,CambiosIVA_LineasRow)
        End Function

        ''' <summary>
        ''' Every line row the base table creates is built here as a CambiosIVA_LineasRow, so the
        ''' unchecked casts in this class hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CambiosIVA_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CambiosIVA_LineasRow)
        End Function

        ''' <summary>
        ''' The untyped RowChanged event fires first, then the typed one with the cast row. The
        ''' three overrides that follow keep the same order.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CambiosIVA_LineasRowChanged(Me, New CambiosIVA_LineasRowChangeEvent(CType(e.Row,CambiosIVA_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CambiosIVA_LineasRowChanging(Me, New CambiosIVA_LineasRowChangeEvent(CType(e.Row,CambiosIVA_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CambiosIVA_LineasRowDeleted(Me, New CambiosIVA_LineasRowChangeEvent(CType(e.Row,CambiosIVA_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CambiosIVA_LineasRowDeleting(Me, New CambiosIVA_LineasRowChangeEvent(CType(e.Row,CambiosIVA_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, leaving no Deleted entry for GetChanges. The header row with
        ''' the same Codigo is unaffected, because the relation carries no constraint.
        ''' </summary>
        Public Sub RemoveCambiosIVA_LineasRow(ByVal row As CambiosIVA_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CambiosIVA_LineasRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The typed owning table, cached once at construction for column access.
        ''' </summary>
        Private tableCambiosIVA_Lineas As CambiosIVA_LineasDataTable

        ''' <summary>
        ''' Rows come only from the table's NewRowFromBuilder, so Me.Table is always a
        ''' CambiosIVA_LineasDataTable here.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCambiosIVA_Lineas = CType(Me.Table,CambiosIVA_LineasDataTable)
        End Sub

        ''' <summary>
        ''' Codigo and Nlinea never hold DBNull in a row that has been added, because Rows.Add
        ''' rejects nulls in them. Their getters can therefore throw only for detached rows that
        ''' have not been filled in.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'CambiosIVA_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Nlinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Lineas.NlineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nlinea' in table 'CambiosIVA_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Lineas.NlineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' For each nullable column, from Codigo_Iva through PorExceso, call the matching IsNull
        ''' method before reading. For example, a line with Iva unset gives IsIvaNull() = True,
        ''' while reading Iva throws StrongTypingException.
        ''' </summary>
        Public Property Codigo_Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Lineas.Codigo_IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Iva' in table 'CambiosIVA_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Lineas.Codigo_IvaColumn) = value
            End Set
        End Property

        Public Property Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Lineas.IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva' in table 'CambiosIVA_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Lineas.IvaColumn) = value
            End Set
        End Property

        Public Property Recargo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Lineas.RecargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recargo' in table 'CambiosIVA_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Lineas.RecargoColumn) = value
            End Set
        End Property

        Public Property Codigo_IvaNuevo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Lineas.Codigo_IvaNuevoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_IvaNuevo' in table 'CambiosIVA_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Lineas.Codigo_IvaNuevoColumn) = value
            End Set
        End Property

        Public Property IvaNuevo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Lineas.IvaNuevoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IvaNuevo' in table 'CambiosIVA_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Lineas.IvaNuevoColumn) = value
            End Set
        End Property

        Public Property RecargoNuevo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Lineas.RecargoNuevoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecargoNuevo' in table 'CambiosIVA_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Lineas.RecargoNuevoColumn) = value
            End Set
        End Property

        Public Property Aumento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Lineas.AumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aumento' in table 'CambiosIVA_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Lineas.AumentoColumn) = value
            End Set
        End Property

        Public Property Redondear() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Lineas.RedondearColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Redondear' in table 'CambiosIVA_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Lineas.RedondearColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The line-level PorExceso, read as Boolean. A DBNull cell throws instead of reading as
        ''' False.
        ''' </summary>
        Public Property PorExceso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCambiosIVA_Lineas.PorExcesoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorExceso' in table 'CambiosIVA_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambiosIVA_Lineas.PorExcesoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Uses DataRow.IsNull on the row's current values. A row in the Deleted state has no
        ''' current values, so this throws for it.
        ''' </summary>
        Public Function IsCodigo_IvaNull() As Boolean
            Return Me.IsNull(Me.tableCambiosIVA_Lineas.Codigo_IvaColumn)
        End Function

        ''' <summary>
        ''' Writes Convert.DBNull, the value a new row starts with. Like any setter, the write
        ''' raises the usual row change events.
        ''' </summary>
        Public Sub SetCodigo_IvaNull()
            Me(Me.tableCambiosIVA_Lineas.Codigo_IvaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIvaNull() As Boolean
            Return Me.IsNull(Me.tableCambiosIVA_Lineas.IvaColumn)
        End Function

        Public Sub SetIvaNull()
            Me(Me.tableCambiosIVA_Lineas.IvaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRecargoNull() As Boolean
            Return Me.IsNull(Me.tableCambiosIVA_Lineas.RecargoColumn)
        End Function

        Public Sub SetRecargoNull()
            Me(Me.tableCambiosIVA_Lineas.RecargoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_IvaNuevoNull() As Boolean
            Return Me.IsNull(Me.tableCambiosIVA_Lineas.Codigo_IvaNuevoColumn)
        End Function

        Public Sub SetCodigo_IvaNuevoNull()
            Me(Me.tableCambiosIVA_Lineas.Codigo_IvaNuevoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIvaNuevoNull() As Boolean
            Return Me.IsNull(Me.tableCambiosIVA_Lineas.IvaNuevoColumn)
        End Function

        Public Sub SetIvaNuevoNull()
            Me(Me.tableCambiosIVA_Lineas.IvaNuevoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRecargoNuevoNull() As Boolean
            Return Me.IsNull(Me.tableCambiosIVA_Lineas.RecargoNuevoColumn)
        End Function

        Public Sub SetRecargoNuevoNull()
            Me(Me.tableCambiosIVA_Lineas.RecargoNuevoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAumentoNull() As Boolean
            Return Me.IsNull(Me.tableCambiosIVA_Lineas.AumentoColumn)
        End Function

        Public Sub SetAumentoNull()
            Me(Me.tableCambiosIVA_Lineas.AumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRedondearNull() As Boolean
            Return Me.IsNull(Me.tableCambiosIVA_Lineas.RedondearColumn)
        End Function

        Public Sub SetRedondearNull()
            Me(Me.tableCambiosIVA_Lineas.RedondearColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Last null-helper pair. Each nullable line column, from Codigo_Iva to PorExceso, has an
        ''' IsNull test and a SetNull method, nine pairs in all.
        ''' </summary>
        Public Function IsPorExcesoNull() As Boolean
            Return Me.IsNull(Me.tableCambiosIVA_Lineas.PorExcesoColumn)
        End Function

        Public Sub SetPorExcesoNull()
            Me(Me.tableCambiosIVA_Lineas.PorExcesoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data for the typed line events. It holds the cast row and the action, both read-only.
    ''' </summary>
    Public Class CambiosIVA_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CambiosIVA_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action unchanged. For the Deleting and Deleted events the action is
        ''' Delete.
        ''' </summary>
        Public Sub New(ByVal row As CambiosIVA_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CambiosIVA_LineasRow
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
